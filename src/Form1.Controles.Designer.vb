Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Private WithEvents btStop As System.Windows.Forms.Button
    Private WithEvents btStart As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Private WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CampPublicidad As System.Windows.Forms.Label
    Private WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TexCampa As System.Windows.Forms.TextBox

    Private WithEvents lbFiles As System.Windows.Forms.ListBox
    Private WithEvents btCearFiles As System.Windows.Forms.Button
    Private WithEvents btDeleteFile As System.Windows.Forms.Button
    Private WithEvents btAddFile As System.Windows.Forms.Button

    Private WithEvents lbDevices As System.Windows.Forms.ListBox
    Private WithEvents edAddress As System.Windows.Forms.TextBox
    Private WithEvents laAddress As System.Windows.Forms.Label
    Private WithEvents btClearDevices As System.Windows.Forms.Button
    Private WithEvents btDeleteDevice As System.Windows.Forms.Button
    Private WithEvents btAddDevice As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents NOmitidos As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ContNulos As System.Windows.Forms.Label
    Friend WithEvents ContDetectados As System.Windows.Forms.Label
    Friend WithEvents ContAceptados As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Detectados As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents Label17 As System.Windows.Forms.Label
    Private WithEvents TextBox6 As System.Windows.Forms.TextBox
    Private WithEvents Label18 As System.Windows.Forms.Label
    Private WithEvents Label16 As System.Windows.Forms.Label
    Private WithEvents TextBox5 As System.Windows.Forms.TextBox
    Private WithEvents Label15 As System.Windows.Forms.Label
    Private WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Private WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Private WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox7 As System.Windows.Forms.CheckBox

End Class
