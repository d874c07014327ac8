Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Indice")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vista general")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Configuración")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Normas")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Campañas")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Identificados")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Estadisticas")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Primeros pasos")
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btStop = New System.Windows.Forms.Button
        Me.btStart = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.CampPublicidad = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.TexCampa = New System.Windows.Forms.TextBox
        Me.lbFiles = New System.Windows.Forms.ListBox
        Me.btCearFiles = New System.Windows.Forms.Button
        Me.btDeleteFile = New System.Windows.Forms.Button
        Me.btAddFile = New System.Windows.Forms.Button
        Me.lbDevices = New System.Windows.Forms.ListBox
        Me.edAddress = New System.Windows.Forms.TextBox
        Me.laAddress = New System.Windows.Forms.Label
        Me.btClearDevices = New System.Windows.Forms.Button
        Me.btDeleteDevice = New System.Windows.Forms.Button
        Me.btAddDevice = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.N = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Fecha = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rechazados = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TDiarios = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TSemanal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Mensual = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Anual = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.NOmitidos = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.ContNulos = New System.Windows.Forms.Label
        Me.ContDetectados = New System.Windows.Forms.Label
        Me.ContAceptados = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Detectados = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.TextSMS = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Remite = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GrabarEnArchivo = New System.Windows.Forms.CheckBox
        Me.laDiscoverTimeoutSec = New System.Windows.Forms.Label
        Me.edDiscoverTimeout = New System.Windows.Forms.TextBox
        Me.laDiscoverTimeout = New System.Windows.Forms.Label
        Me.cbFilter = New System.Windows.Forms.CheckBox
        Me.edPIN = New System.Windows.Forms.TextBox
        Me.laPIN = New System.Windows.Forms.Label
        Me.cbSecure = New System.Windows.Forms.CheckBox
        Me.btSetProperties = New System.Windows.Forms.Button
        Me.laTimeoutSec = New System.Windows.Forms.Label
        Me.edTimeout = New System.Windows.Forms.TextBox
        Me.laTimeout = New System.Windows.Forms.Label
        Me.laSleepIntervalSec = New System.Windows.Forms.Label
        Me.edSleepInterval = New System.Windows.Forms.TextBox
        Me.laSleepInterval = New System.Windows.Forms.Label
        Me.laSendDelaySec = New System.Windows.Forms.Label
        Me.edSendDelay = New System.Windows.Forms.TextBox
        Me.laSendDelay = New System.Windows.Forms.Label
        Me.edMaxConnections = New System.Windows.Forms.TextBox
        Me.laMaxConnections = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label56 = New System.Windows.Forms.Label
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.lbLog = New System.Windows.Forms.ListBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenDialog
        '
        Me.OpenDialog.FileName = "openFileDialog1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'btStop
        '
        Me.btStop.BackColor = System.Drawing.Color.Red
        Me.btStop.Location = New System.Drawing.Point(751, 71)
        Me.btStop.Name = "btStop"
        Me.btStop.Size = New System.Drawing.Size(113, 30)
        Me.btStop.TabIndex = 126
        Me.btStop.Text = "< Parar >"
        Me.btStop.UseVisualStyleBackColor = False
        Me.btStop.Visible = False
        '
        'btStart
        '
        Me.btStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btStart.Location = New System.Drawing.Point(608, 37)
        Me.btStart.Name = "btStart"
        Me.btStart.Size = New System.Drawing.Size(113, 64)
        Me.btStart.TabIndex = 125
        Me.btStart.Text = "< Comenzar >"
        Me.btStart.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(4, 15)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(602, 625)
        Me.TabControl1.TabIndex = 132
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.ListBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(594, 599)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Campañas"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.CampPublicidad)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.TexCampa)
        Me.Panel1.Controls.Add(Me.lbFiles)
        Me.Panel1.Controls.Add(Me.btCearFiles)
        Me.Panel1.Controls.Add(Me.btDeleteFile)
        Me.Panel1.Controls.Add(Me.btAddFile)
        Me.Panel1.Controls.Add(Me.lbDevices)
        Me.Panel1.Controls.Add(Me.edAddress)
        Me.Panel1.Controls.Add(Me.laAddress)
        Me.Panel1.Controls.Add(Me.btClearDevices)
        Me.Panel1.Controls.Add(Me.btDeleteDevice)
        Me.Panel1.Controls.Add(Me.btAddDevice)
        Me.Panel1.Location = New System.Drawing.Point(274, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(307, 581)
        Me.Panel1.TabIndex = 132
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(69, 366)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(64, 23)
        Me.Button6.TabIndex = 142
        Me.Button6.Text = "Exento"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(4, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 20)
        Me.Label3.TabIndex = 141
        Me.Label3.Text = "Nombre campaña"
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(106, 26)
        Me.TextBox2.MaxLength = 20
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(198, 20)
        Me.TextBox2.TabIndex = 140
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Modern No. 20", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(3, 548)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(303, 30)
        Me.Button4.TabIndex = 139
        Me.Button4.Text = "Grabar Campaña"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'CampPublicidad
        '
        Me.CampPublicidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CampPublicidad.Font = New System.Drawing.Font("Modern No. 20", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CampPublicidad.ForeColor = System.Drawing.Color.White
        Me.CampPublicidad.Location = New System.Drawing.Point(4, 3)
        Me.CampPublicidad.Name = "CampPublicidad"
        Me.CampPublicidad.Size = New System.Drawing.Size(300, 20)
        Me.CampPublicidad.TabIndex = 138
        Me.CampPublicidad.Text = "... CAMPAÑA  PUBLICITARIA ..."
        Me.CampPublicidad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(190, 47)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(114, 20)
        Me.Button2.TabIndex = 137
        Me.Button2.Text = "Borrar Campaña"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TexCampa
        '
        Me.TexCampa.ForeColor = System.Drawing.Color.Blue
        Me.TexCampa.Location = New System.Drawing.Point(4, 70)
        Me.TexCampa.Multiline = True
        Me.TexCampa.Name = "TexCampa"
        Me.TexCampa.Size = New System.Drawing.Size(299, 90)
        Me.TexCampa.TabIndex = 128
        '
        'lbFiles
        '
        Me.lbFiles.FormattingEnabled = True
        Me.lbFiles.Location = New System.Drawing.Point(3, 213)
        Me.lbFiles.Name = "lbFiles"
        Me.lbFiles.Size = New System.Drawing.Size(300, 147)
        Me.lbFiles.TabIndex = 129
        '
        'btCearFiles
        '
        Me.btCearFiles.Location = New System.Drawing.Point(228, 173)
        Me.btCearFiles.Name = "btCearFiles"
        Me.btCearFiles.Size = New System.Drawing.Size(75, 34)
        Me.btCearFiles.TabIndex = 128
        Me.btCearFiles.Text = "Borrar TODO"
        Me.btCearFiles.UseVisualStyleBackColor = True
        '
        'btDeleteFile
        '
        Me.btDeleteFile.Location = New System.Drawing.Point(121, 173)
        Me.btDeleteFile.Name = "btDeleteFile"
        Me.btDeleteFile.Size = New System.Drawing.Size(75, 34)
        Me.btDeleteFile.TabIndex = 127
        Me.btDeleteFile.Text = "Borrar Archivo"
        Me.btDeleteFile.UseVisualStyleBackColor = True
        '
        'btAddFile
        '
        Me.btAddFile.Location = New System.Drawing.Point(3, 173)
        Me.btAddFile.Name = "btAddFile"
        Me.btAddFile.Size = New System.Drawing.Size(75, 34)
        Me.btAddFile.TabIndex = 126
        Me.btAddFile.Text = "Añadir archivo"
        Me.btAddFile.UseVisualStyleBackColor = True
        '
        'lbDevices
        '
        Me.lbDevices.FormattingEnabled = True
        Me.lbDevices.Location = New System.Drawing.Point(7, 420)
        Me.lbDevices.Name = "lbDevices"
        Me.lbDevices.Size = New System.Drawing.Size(296, 121)
        Me.lbDevices.TabIndex = 135
        '
        'edAddress
        '
        Me.edAddress.Location = New System.Drawing.Point(92, 394)
        Me.edAddress.Name = "edAddress"
        Me.edAddress.Size = New System.Drawing.Size(208, 20)
        Me.edAddress.TabIndex = 134
        '
        'laAddress
        '
        Me.laAddress.AutoSize = True
        Me.laAddress.Location = New System.Drawing.Point(8, 397)
        Me.laAddress.Name = "laAddress"
        Me.laAddress.Size = New System.Drawing.Size(79, 13)
        Me.laAddress.TabIndex = 133
        Me.laAddress.Text = "Dispositivo Wifi"
        '
        'btClearDevices
        '
        Me.btClearDevices.BackColor = System.Drawing.Color.Red
        Me.btClearDevices.ForeColor = System.Drawing.Color.White
        Me.btClearDevices.Location = New System.Drawing.Point(228, 366)
        Me.btClearDevices.Name = "btClearDevices"
        Me.btClearDevices.Size = New System.Drawing.Size(75, 23)
        Me.btClearDevices.TabIndex = 132
        Me.btClearDevices.Text = "Borrar todos"
        Me.btClearDevices.UseVisualStyleBackColor = False
        '
        'btDeleteDevice
        '
        Me.btDeleteDevice.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btDeleteDevice.ForeColor = System.Drawing.Color.White
        Me.btDeleteDevice.Location = New System.Drawing.Point(149, 366)
        Me.btDeleteDevice.Name = "btDeleteDevice"
        Me.btDeleteDevice.Size = New System.Drawing.Size(64, 23)
        Me.btDeleteDevice.TabIndex = 131
        Me.btDeleteDevice.Text = "Eliminar"
        Me.btDeleteDevice.UseVisualStyleBackColor = False
        '
        'btAddDevice
        '
        Me.btAddDevice.BackColor = System.Drawing.Color.Green
        Me.btAddDevice.ForeColor = System.Drawing.Color.White
        Me.btAddDevice.Location = New System.Drawing.Point(3, 366)
        Me.btAddDevice.Name = "btAddDevice"
        Me.btAddDevice.Size = New System.Drawing.Size(60, 23)
        Me.btAddDevice.TabIndex = 130
        Me.btAddDevice.Text = "Añadir"
        Me.btAddDevice.UseVisualStyleBackColor = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(6, 5)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(250, 589)
        Me.ListBox1.TabIndex = 131
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TextBox9)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.TextBox7)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.TextBox1)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.Button1)
        Me.TabPage4.Controls.Add(Me.Button3)
        Me.TabPage4.Controls.Add(Me.Button5)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.DataGridView1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(594, 599)
        Me.TabPage4.TabIndex = 5
        Me.TabPage4.Text = "Identificados"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(412, 36)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(284, 20)
        Me.TextBox9.TabIndex = 156
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(370, 39)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(42, 13)
        Me.Label26.TabIndex = 155
        Me.Label26.Text = "Titular :"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(251, 36)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(106, 20)
        Me.TextBox7.TabIndex = 154
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(199, 39)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(53, 13)
        Me.Label23.TabIndex = 153
        Me.Label23.Text = "Nº Movil :"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(67, 36)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(124, 20)
        Me.TextBox1.TabIndex = 152
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 13)
        Me.Label6.TabIndex = 151
        Me.Label6.Text = "Dispositivo :"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(231, 561)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 34)
        Me.Button1.TabIndex = 150
        Me.Button1.Text = "Borrar TODO"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(124, 561)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 34)
        Me.Button3.TabIndex = 149
        Me.Button3.Text = "Borrar Dispositivo"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(6, 561)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 34)
        Me.Button5.TabIndex = 148
        Me.Button5.Text = "Guadar todo"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Blue
        Me.Label5.Font = New System.Drawing.Font("Modern No. 20", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(3, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(695, 18)
        Me.Label5.TabIndex = 147
        Me.Label5.Text = "ARCHIVO DE DISPOSITIVOS IDENTIFICADOS  ( No implementado en esta version )"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.N, Me.Column1, Me.Column4, Me.Column2, Me.Fecha, Me.Column3, Me.Rechazados, Me.TDiarios, Me.TSemanal, Me.Mensual, Me.Anual})
        Me.DataGridView1.Location = New System.Drawing.Point(3, 73)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(587, 482)
        Me.DataGridView1.TabIndex = 133
        '
        'N
        '
        Me.N.HeaderText = "Nº"
        Me.N.Name = "N"
        Me.N.Width = 5
        '
        'Column1
        '
        Me.Column1.HeaderText = "Device"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 130
        '
        'Column4
        '
        Me.Column4.HeaderText = "Nº Movil"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 80
        '
        'Column2
        '
        Me.Column2.HeaderText = "Titular o Nombre dispositivo"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 240
        '
        'Fecha
        '
        Me.Fecha.HeaderText = "Fecha"
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Width = 70
        '
        'Column3
        '
        Me.Column3.HeaderText = "Hora"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 60
        '
        'Rechazados
        '
        Me.Rechazados.HeaderText = "Rech."
        Me.Rechazados.Name = "Rechazados"
        Me.Rechazados.Width = 50
        '
        'TDiarios
        '
        Me.TDiarios.HeaderText = "T.Diarios"
        Me.TDiarios.Name = "TDiarios"
        Me.TDiarios.Width = 50
        '
        'TSemanal
        '
        Me.TSemanal.HeaderText = "T.Semanal"
        Me.TSemanal.Name = "TSemanal"
        Me.TSemanal.Width = 50
        '
        'Mensual
        '
        Me.Mensual.HeaderText = "T.Mes"
        Me.Mensual.Name = "Mensual"
        '
        'Anual
        '
        Me.Anual.HeaderText = "T.Anual"
        Me.Anual.Name = "Anual"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(594, 599)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Estadisticas"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.NOmitidos)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.ContNulos)
        Me.GroupBox2.Controls.Add(Me.ContDetectados)
        Me.GroupBox2.Controls.Add(Me.ContAceptados)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Detectados)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(297, 578)
        Me.GroupBox2.TabIndex = 129
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Estadisticas"
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(197, 133)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 17)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "0"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(66, 133)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(125, 17)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "Total Archivos"
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(197, 112)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 17)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "0"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(66, 112)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(125, 17)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "Total SMS"
        '
        'NOmitidos
        '
        Me.NOmitidos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NOmitidos.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NOmitidos.Location = New System.Drawing.Point(119, 58)
        Me.NOmitidos.Name = "NOmitidos"
        Me.NOmitidos.Size = New System.Drawing.Size(72, 17)
        Me.NOmitidos.TabIndex = 7
        Me.NOmitidos.Text = "0"
        Me.NOmitidos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 17)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Rechazados"
        '
        'ContNulos
        '
        Me.ContNulos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContNulos.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContNulos.Location = New System.Drawing.Point(119, 79)
        Me.ContNulos.Name = "ContNulos"
        Me.ContNulos.Size = New System.Drawing.Size(72, 17)
        Me.ContNulos.TabIndex = 5
        Me.ContNulos.Text = "0"
        Me.ContNulos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ContDetectados
        '
        Me.ContDetectados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContDetectados.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContDetectados.Location = New System.Drawing.Point(119, 14)
        Me.ContDetectados.Name = "ContDetectados"
        Me.ContDetectados.Size = New System.Drawing.Size(72, 17)
        Me.ContDetectados.TabIndex = 4
        Me.ContDetectados.Text = "0"
        Me.ContDetectados.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ContAceptados
        '
        Me.ContAceptados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContAceptados.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContAceptados.Location = New System.Drawing.Point(119, 36)
        Me.ContAceptados.Name = "ContAceptados"
        Me.ContAceptados.Size = New System.Drawing.Size(72, 17)
        Me.ContAceptados.TabIndex = 3
        Me.ContAceptados.Text = "0"
        Me.ContAceptados.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 79)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(107, 17)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Nulos"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Aceptados"
        '
        'Detectados
        '
        Me.Detectados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Detectados.Font = New System.Drawing.Font("OCR A Extended", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Detectados.Location = New System.Drawing.Point(6, 16)
        Me.Detectados.Name = "Detectados"
        Me.Detectados.Size = New System.Drawing.Size(107, 17)
        Me.Detectados.TabIndex = 0
        Me.Detectados.Text = "Detectados"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.TextBox8)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.Button11)
        Me.TabPage2.Controls.Add(Me.Button12)
        Me.TabPage2.Controls.Add(Me.ListBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(594, 599)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Configuracion dispositivo"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(296, 553)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(295, 23)
        Me.Button7.TabIndex = 151
        Me.Button7.Text = "Grabar dispositivos exentos"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Blue
        Me.Label25.Font = New System.Drawing.Font("Modern No. 20", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(293, 3)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(298, 18)
        Me.Label25.TabIndex = 150
        Me.Label25.Text = "Dispositivos exentos de mensajeria"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(390, 61)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(194, 20)
        Me.TextBox8.TabIndex = 149
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(299, 64)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(97, 13)
        Me.Label24.TabIndex = 148
        Me.Label24.Text = "Dispositivo ............"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Red
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(509, 23)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 34)
        Me.Button10.TabIndex = 147
        Me.Button10.Text = "Borrar TODO"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(400, 23)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 34)
        Me.Button11.TabIndex = 146
        Me.Button11.Text = "Borrar dispositivo"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.Location = New System.Drawing.Point(300, 23)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 34)
        Me.Button12.TabIndex = 145
        Me.Button12.Text = "Añadir dispositivo"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(296, 85)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(295, 459)
        Me.ListBox3.TabIndex = 144
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.TextSMS)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Remite)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.GrabarEnArchivo)
        Me.GroupBox1.Controls.Add(Me.laDiscoverTimeoutSec)
        Me.GroupBox1.Controls.Add(Me.edDiscoverTimeout)
        Me.GroupBox1.Controls.Add(Me.laDiscoverTimeout)
        Me.GroupBox1.Controls.Add(Me.cbFilter)
        Me.GroupBox1.Controls.Add(Me.edPIN)
        Me.GroupBox1.Controls.Add(Me.laPIN)
        Me.GroupBox1.Controls.Add(Me.cbSecure)
        Me.GroupBox1.Controls.Add(Me.btSetProperties)
        Me.GroupBox1.Controls.Add(Me.laTimeoutSec)
        Me.GroupBox1.Controls.Add(Me.edTimeout)
        Me.GroupBox1.Controls.Add(Me.laTimeout)
        Me.GroupBox1.Controls.Add(Me.laSleepIntervalSec)
        Me.GroupBox1.Controls.Add(Me.edSleepInterval)
        Me.GroupBox1.Controls.Add(Me.laSleepInterval)
        Me.GroupBox1.Controls.Add(Me.laSendDelaySec)
        Me.GroupBox1.Controls.Add(Me.edSendDelay)
        Me.GroupBox1.Controls.Add(Me.laSendDelay)
        Me.GroupBox1.Controls.Add(Me.edMaxConnections)
        Me.GroupBox1.Controls.Add(Me.laMaxConnections)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(255, 569)
        Me.GroupBox1.TabIndex = 123
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Configuracion"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(5, 400)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(64, 34)
        Me.Button13.TabIndex = 147
        Me.Button13.Text = "Borrar TEXTO"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'TextSMS
        '
        Me.TextSMS.Location = New System.Drawing.Point(72, 331)
        Me.TextSMS.Multiline = True
        Me.TextSMS.Name = "TextSMS"
        Me.TextSMS.Size = New System.Drawing.Size(173, 103)
        Me.TextSMS.TabIndex = 146
        Me.TextSMS.Text = "Texto SMS"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 330)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 145
        Me.Label4.Text = "Texto SMS"
        '
        'Remite
        '
        Me.Remite.Location = New System.Drawing.Point(72, 292)
        Me.Remite.Name = "Remite"
        Me.Remite.Size = New System.Drawing.Size(173, 20)
        Me.Remite.TabIndex = 144
        Me.Remite.Text = "Empresa Ejemplo"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 298)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 143
        Me.Label2.Text = "Remitente..."
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(7, 267)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(132, 17)
        Me.CheckBox1.TabIndex = 142
        Me.CheckBox1.Text = "Grabar las estadisticas"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GrabarEnArchivo
        '
        Me.GrabarEnArchivo.AutoSize = True
        Me.GrabarEnArchivo.Location = New System.Drawing.Point(6, 244)
        Me.GrabarEnArchivo.Name = "GrabarEnArchivo"
        Me.GrabarEnArchivo.Size = New System.Drawing.Size(134, 17)
        Me.GrabarEnArchivo.TabIndex = 141
        Me.GrabarEnArchivo.Text = "Grabar nuevos moviles"
        Me.GrabarEnArchivo.UseVisualStyleBackColor = True
        '
        'laDiscoverTimeoutSec
        '
        Me.laDiscoverTimeoutSec.AutoSize = True
        Me.laDiscoverTimeoutSec.Location = New System.Drawing.Point(149, 209)
        Me.laDiscoverTimeoutSec.Name = "laDiscoverTimeoutSec"
        Me.laDiscoverTimeoutSec.Size = New System.Drawing.Size(30, 13)
        Me.laDiscoverTimeoutSec.TabIndex = 140
        Me.laDiscoverTimeoutSec.Text = "(sec)"
        '
        'edDiscoverTimeout
        '
        Me.edDiscoverTimeout.Location = New System.Drawing.Point(91, 202)
        Me.edDiscoverTimeout.Name = "edDiscoverTimeout"
        Me.edDiscoverTimeout.Size = New System.Drawing.Size(53, 20)
        Me.edDiscoverTimeout.TabIndex = 139
        Me.edDiscoverTimeout.Text = "7"
        '
        'laDiscoverTimeout
        '
        Me.laDiscoverTimeout.AutoSize = True
        Me.laDiscoverTimeout.Location = New System.Drawing.Point(4, 202)
        Me.laDiscoverTimeout.Name = "laDiscoverTimeout"
        Me.laDiscoverTimeout.Size = New System.Drawing.Size(74, 13)
        Me.laDiscoverTimeout.TabIndex = 138
        Me.laDiscoverTimeout.Text = "Tiempo scan.."
        '
        'cbFilter
        '
        Me.cbFilter.AutoSize = True
        Me.cbFilter.Checked = True
        Me.cbFilter.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbFilter.Location = New System.Drawing.Point(16, 100)
        Me.cbFilter.Name = "cbFilter"
        Me.cbFilter.Size = New System.Drawing.Size(116, 17)
        Me.cbFilter.TabIndex = 137
        Me.cbFilter.Text = "Usar solo telefonos"
        Me.cbFilter.UseVisualStyleBackColor = True
        '
        'edPIN
        '
        Me.edPIN.Location = New System.Drawing.Point(44, 117)
        Me.edPIN.Name = "edPIN"
        Me.edPIN.Size = New System.Drawing.Size(100, 20)
        Me.edPIN.TabIndex = 136
        '
        'laPIN
        '
        Me.laPIN.AutoSize = True
        Me.laPIN.Location = New System.Drawing.Point(13, 120)
        Me.laPIN.Name = "laPIN"
        Me.laPIN.Size = New System.Drawing.Size(25, 13)
        Me.laPIN.TabIndex = 135
        Me.laPIN.Text = "PIN"
        '
        'cbSecure
        '
        Me.cbSecure.AutoSize = True
        Me.cbSecure.Location = New System.Drawing.Point(16, 77)
        Me.cbSecure.Name = "cbSecure"
        Me.cbSecure.Size = New System.Drawing.Size(77, 17)
        Me.cbSecure.TabIndex = 134
        Me.cbSecure.Text = "Seguridad "
        Me.cbSecure.UseVisualStyleBackColor = True
        '
        'btSetProperties
        '
        Me.btSetProperties.Location = New System.Drawing.Point(73, 540)
        Me.btSetProperties.Name = "btSetProperties"
        Me.btSetProperties.Size = New System.Drawing.Size(176, 23)
        Me.btSetProperties.TabIndex = 133
        Me.btSetProperties.Text = "Grabar configuracion"
        Me.btSetProperties.UseVisualStyleBackColor = True
        '
        'laTimeoutSec
        '
        Me.laTimeoutSec.AutoSize = True
        Me.laTimeoutSec.Location = New System.Drawing.Point(150, 176)
        Me.laTimeoutSec.Name = "laTimeoutSec"
        Me.laTimeoutSec.Size = New System.Drawing.Size(30, 13)
        Me.laTimeoutSec.TabIndex = 132
        Me.laTimeoutSec.Text = "(sec)"
        '
        'edTimeout
        '
        Me.edTimeout.Location = New System.Drawing.Point(91, 173)
        Me.edTimeout.Name = "edTimeout"
        Me.edTimeout.Size = New System.Drawing.Size(53, 20)
        Me.edTimeout.TabIndex = 131
        Me.edTimeout.Text = "10"
        '
        'laTimeout
        '
        Me.laTimeout.AutoSize = True
        Me.laTimeout.Location = New System.Drawing.Point(27, 176)
        Me.laTimeout.Name = "laTimeout"
        Me.laTimeout.Size = New System.Drawing.Size(57, 13)
        Me.laTimeout.TabIndex = 130
        Me.laTimeout.Text = "Timeout ..."
        '
        'laSleepIntervalSec
        '
        Me.laSleepIntervalSec.AutoSize = True
        Me.laSleepIntervalSec.Location = New System.Drawing.Point(149, 150)
        Me.laSleepIntervalSec.Name = "laSleepIntervalSec"
        Me.laSleepIntervalSec.Size = New System.Drawing.Size(30, 13)
        Me.laSleepIntervalSec.TabIndex = 129
        Me.laSleepIntervalSec.Text = "(sec)"
        '
        'edSleepInterval
        '
        Me.edSleepInterval.Location = New System.Drawing.Point(90, 147)
        Me.edSleepInterval.Name = "edSleepInterval"
        Me.edSleepInterval.Size = New System.Drawing.Size(53, 20)
        Me.edSleepInterval.TabIndex = 128
        Me.edSleepInterval.Text = "3"
        '
        'laSleepInterval
        '
        Me.laSleepInterval.AutoSize = True
        Me.laSleepInterval.Location = New System.Drawing.Point(13, 150)
        Me.laSleepInterval.Name = "laSleepInterval"
        Me.laSleepInterval.Size = New System.Drawing.Size(63, 13)
        Me.laSleepInterval.TabIndex = 127
        Me.laSleepInterval.Text = "Intervalo ...."
        '
        'laSendDelaySec
        '
        Me.laSendDelaySec.AutoSize = True
        Me.laSendDelaySec.Location = New System.Drawing.Point(199, 50)
        Me.laSendDelaySec.Name = "laSendDelaySec"
        Me.laSendDelaySec.Size = New System.Drawing.Size(24, 13)
        Me.laSendDelaySec.TabIndex = 126
        Me.laSendDelaySec.Text = "sec"
        '
        'edSendDelay
        '
        Me.edSendDelay.Location = New System.Drawing.Point(127, 43)
        Me.edSendDelay.Name = "edSendDelay"
        Me.edSendDelay.Size = New System.Drawing.Size(53, 20)
        Me.edSendDelay.TabIndex = 125
        Me.edSendDelay.Text = "2"
        '
        'laSendDelay
        '
        Me.laSendDelay.AutoSize = True
        Me.laSendDelay.Location = New System.Drawing.Point(13, 50)
        Me.laSendDelay.Name = "laSendDelay"
        Me.laSendDelay.Size = New System.Drawing.Size(88, 13)
        Me.laSendDelay.TabIndex = 124
        Me.laSendDelay.Text = "Retraso de envio"
        '
        'edMaxConnections
        '
        Me.edMaxConnections.Location = New System.Drawing.Point(127, 21)
        Me.edMaxConnections.Name = "edMaxConnections"
        Me.edMaxConnections.Size = New System.Drawing.Size(53, 20)
        Me.edMaxConnections.TabIndex = 123
        Me.edMaxConnections.Text = "7"
        '
        'laMaxConnections
        '
        Me.laMaxConnections.AutoSize = True
        Me.laMaxConnections.Location = New System.Drawing.Point(13, 24)
        Me.laMaxConnections.Name = "laMaxConnections"
        Me.laMaxConnections.Size = New System.Drawing.Size(117, 13)
        Me.laMaxConnections.TabIndex = 122
        Me.laMaxConnections.Text = "Nº Max. de conexiones"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox3)
        Me.TabPage5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(594, 599)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Normas"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button9)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.TextBox6)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.TextBox5)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.CheckBox35)
        Me.GroupBox3.Controls.Add(Me.CheckBox34)
        Me.GroupBox3.Controls.Add(Me.CheckBox33)
        Me.GroupBox3.Controls.Add(Me.CheckBox32)
        Me.GroupBox3.Controls.Add(Me.CheckBox31)
        Me.GroupBox3.Controls.Add(Me.CheckBox30)
        Me.GroupBox3.Controls.Add(Me.CheckBox29)
        Me.GroupBox3.Controls.Add(Me.CheckBox28)
        Me.GroupBox3.Controls.Add(Me.CheckBox27)
        Me.GroupBox3.Controls.Add(Me.CheckBox26)
        Me.GroupBox3.Controls.Add(Me.CheckBox25)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.CheckBox24)
        Me.GroupBox3.Controls.Add(Me.CheckBox23)
        Me.GroupBox3.Controls.Add(Me.CheckBox22)
        Me.GroupBox3.Controls.Add(Me.CheckBox21)
        Me.GroupBox3.Controls.Add(Me.CheckBox20)
        Me.GroupBox3.Controls.Add(Me.CheckBox19)
        Me.GroupBox3.Controls.Add(Me.CheckBox18)
        Me.GroupBox3.Controls.Add(Me.CheckBox17)
        Me.GroupBox3.Controls.Add(Me.CheckBox16)
        Me.GroupBox3.Controls.Add(Me.CheckBox15)
        Me.GroupBox3.Controls.Add(Me.CheckBox14)
        Me.GroupBox3.Controls.Add(Me.CheckBox13)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.CheckBox12)
        Me.GroupBox3.Controls.Add(Me.CheckBox11)
        Me.GroupBox3.Controls.Add(Me.CheckBox10)
        Me.GroupBox3.Controls.Add(Me.CheckBox9)
        Me.GroupBox3.Controls.Add(Me.CheckBox8)
        Me.GroupBox3.Controls.Add(Me.CheckBox7)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.CheckBox6)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.CheckBox5)
        Me.GroupBox3.Controls.Add(Me.CheckBox4)
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Controls.Add(Me.TextBox4)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(581, 574)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Normas de envio / reenvio / repeticiones de campañas"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(399, 545)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(176, 23)
        Me.Button9.TabIndex = 186
        Me.Button9.Text = "Grabar configuracion"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(334, 47)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(38, 13)
        Me.Label17.TabIndex = 185
        Me.Label17.Text = "Horas."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(298, 44)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(31, 20)
        Me.TextBox6.TabIndex = 184
        Me.TextBox6.Text = "24"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(255, 47)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 13)
        Me.Label18.TabIndex = 183
        Me.Label18.Text = "Hasta"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(334, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 13)
        Me.Label16.TabIndex = 182
        Me.Label16.Text = "Horas."
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(298, 23)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(31, 20)
        Me.TextBox5.TabIndex = 181
        Me.TextBox5.Text = "8"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(255, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(44, 13)
        Me.Label15.TabIndex = 180
        Me.Label15.Text = "Desde.."
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Checked = True
        Me.CheckBox35.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox35.Location = New System.Drawing.Point(102, 534)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox35.TabIndex = 179
        Me.CheckBox35.Text = "Noche Vieja"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Checked = True
        Me.CheckBox34.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox34.Location = New System.Drawing.Point(265, 511)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox34.TabIndex = 178
        Me.CheckBox34.Text = "Dia de la Inmaculada"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Checked = True
        Me.CheckBox33.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox33.Location = New System.Drawing.Point(151, 511)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(108, 17)
        Me.CheckBox33.TabIndex = 177
        Me.CheckBox33.Text = "Todos los Santos"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Checked = True
        Me.CheckBox32.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox32.Location = New System.Drawing.Point(6, 511)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(124, 17)
        Me.CheckBox32.TabIndex = 176
        Me.CheckBox32.Text = "Dia de la Hispanidad"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Checked = True
        Me.CheckBox31.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox31.Location = New System.Drawing.Point(102, 488)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(134, 17)
        Me.CheckBox31.TabIndex = 175
        Me.CheckBox31.Text = "Ascension de la Virgen"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Checked = True
        Me.CheckBox30.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox30.Location = New System.Drawing.Point(6, 488)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox30.TabIndex = 174
        Me.CheckBox30.Text = "San Fermin"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Checked = True
        Me.CheckBox29.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox29.Location = New System.Drawing.Point(217, 465)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(141, 17)
        Me.CheckBox29.TabIndex = 173
        Me.CheckBox29.Text = "Domingo de resurección"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Checked = True
        Me.CheckBox28.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox28.Location = New System.Drawing.Point(103, 465)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(92, 17)
        Me.CheckBox28.TabIndex = 172
        Me.CheckBox28.Text = "Viernes Santo"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Checked = True
        Me.CheckBox27.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox27.Location = New System.Drawing.Point(6, 465)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox27.TabIndex = 171
        Me.CheckBox27.Text = "Jueves Santo"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Checked = True
        Me.CheckBox26.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox26.Location = New System.Drawing.Point(103, 442)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox26.TabIndex = 170
        Me.CheckBox26.Text = "Reyes"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Checked = True
        Me.CheckBox25.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox25.Location = New System.Drawing.Point(6, 442)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox25.TabIndex = 169
        Me.CheckBox25.Text = "Año nuevo"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Blue
        Me.Label14.Font = New System.Drawing.Font("Modern No. 20", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(6, 421)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(298, 18)
        Me.Label14.TabIndex = 168
        Me.Label14.Text = "Dias señalados o importantes"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Checked = True
        Me.CheckBox24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox24.Location = New System.Drawing.Point(150, 379)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(73, 17)
        Me.CheckBox24.TabIndex = 167
        Me.CheckBox24.Text = "Diciembre"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Checked = True
        Me.CheckBox23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox23.Location = New System.Drawing.Point(73, 379)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(77, 17)
        Me.CheckBox23.TabIndex = 166
        Me.CheckBox23.Text = "Noviembre"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Checked = True
        Me.CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox22.Location = New System.Drawing.Point(9, 379)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox22.TabIndex = 165
        Me.CheckBox22.Text = "Octubre"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Checked = True
        Me.CheckBox21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox21.Location = New System.Drawing.Point(150, 356)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox21.TabIndex = 164
        Me.CheckBox21.Text = "Septiembre"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Checked = True
        Me.CheckBox20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox20.Location = New System.Drawing.Point(73, 356)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox20.TabIndex = 163
        Me.CheckBox20.Text = "Agosto"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Checked = True
        Me.CheckBox19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox19.Location = New System.Drawing.Point(9, 356)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox19.TabIndex = 162
        Me.CheckBox19.Text = "Julio"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Checked = True
        Me.CheckBox18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox18.Location = New System.Drawing.Point(150, 333)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(51, 17)
        Me.CheckBox18.TabIndex = 161
        Me.CheckBox18.Text = "Junio"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Checked = True
        Me.CheckBox17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox17.Location = New System.Drawing.Point(73, 333)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(52, 17)
        Me.CheckBox17.TabIndex = 160
        Me.CheckBox17.Text = "Mayo"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Checked = True
        Me.CheckBox16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox16.Location = New System.Drawing.Point(9, 333)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(46, 17)
        Me.CheckBox16.TabIndex = 159
        Me.CheckBox16.Text = "Abril"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Checked = True
        Me.CheckBox15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox15.Location = New System.Drawing.Point(150, 310)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(55, 17)
        Me.CheckBox15.TabIndex = 158
        Me.CheckBox15.Text = "Marzo"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.Location = New System.Drawing.Point(73, 310)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(62, 17)
        Me.CheckBox14.TabIndex = 157
        Me.CheckBox14.Text = "Febrero"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Checked = True
        Me.CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox13.Location = New System.Drawing.Point(9, 310)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox13.TabIndex = 156
        Me.CheckBox13.Text = "Enero"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Blue
        Me.Label13.Font = New System.Drawing.Font("Modern No. 20", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(6, 280)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(298, 18)
        Me.Label13.TabIndex = 155
        Me.Label13.Text = "Normas mensuales ...."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Checked = True
        Me.CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox12.Location = New System.Drawing.Point(413, 233)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(68, 17)
        Me.CheckBox12.TabIndex = 154
        Me.CheckBox12.Text = "Domingo"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Location = New System.Drawing.Point(344, 233)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(63, 17)
        Me.CheckBox11.TabIndex = 153
        Me.CheckBox11.Text = "Sabado"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Location = New System.Drawing.Point(277, 233)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(61, 17)
        Me.CheckBox10.TabIndex = 152
        Me.CheckBox10.Text = "Viernes"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Location = New System.Drawing.Point(211, 233)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox9.TabIndex = 151
        Me.CheckBox9.Text = "Jueves"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Location = New System.Drawing.Point(134, 233)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(71, 17)
        Me.CheckBox8.TabIndex = 150
        Me.CheckBox8.Text = "Miercoles"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Location = New System.Drawing.Point(70, 233)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(58, 17)
        Me.CheckBox7.TabIndex = 149
        Me.CheckBox7.Text = "Martes"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Blue
        Me.Label12.Font = New System.Drawing.Font("Modern No. 20", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(6, 211)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(298, 18)
        Me.Label12.TabIndex = 148
        Me.Label12.Text = "Normas semanales ....."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Location = New System.Drawing.Point(9, 233)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(55, 17)
        Me.CheckBox6.TabIndex = 147
        Me.CheckBox6.Text = "Lunes"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Blue
        Me.Label9.Font = New System.Drawing.Font("Modern No. 20", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(6, 91)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(298, 18)
        Me.Label9.TabIndex = 146
        Me.Label9.Text = "Normas diarias ....."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(9, 181)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(158, 17)
        Me.CheckBox5.TabIndex = 145
        Me.CheckBox5.Text = "Intervalo 4º ... 24:00h-6:59h"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(9, 158)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(149, 17)
        Me.CheckBox4.TabIndex = 144
        Me.CheckBox4.Text = "Intervalo 3º ... 20h-23:59h"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(9, 135)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(158, 17)
        Me.CheckBox3.TabIndex = 143
        Me.CheckBox3.Text = "Intervalo 2º ... 14 h - 19:59h"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(9, 112)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(143, 17)
        Me.CheckBox2.TabIndex = 142
        Me.CheckBox2.Text = "Intervalo 1º ... 7h-13:59h"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(126, 55)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(53, 20)
        Me.TextBox4.TabIndex = 127
        Me.TextBox4.Text = "3"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(121, 13)
        Me.Label8.TabIndex = 126
        Me.Label8.Text = "Max.Envios semanales.."
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(126, 27)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(53, 20)
        Me.TextBox3.TabIndex = 125
        Me.TextBox3.Text = "1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 13)
        Me.Label7.TabIndex = 124
        Me.Label7.Text = "Max. Envios diarios ..."
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TreeView1)
        Me.TabPage6.Controls.Add(Me.Label56)
        Me.TabPage6.Controls.Add(Me.RichTextBox1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(594, 599)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "Documentación"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TreeView1
        '
        Me.TreeView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView1.ImageIndex = 7
        Me.TreeView1.ImageList = Me.ImageList1
        Me.TreeView1.Location = New System.Drawing.Point(3, 46)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.ImageIndex = 1
        TreeNode1.Name = "Nodo0"
        TreeNode1.Text = "Indice"
        TreeNode2.ImageIndex = 2
        TreeNode2.Name = "Nodo2"
        TreeNode2.Text = "Vista general"
        TreeNode3.ImageIndex = 6
        TreeNode3.Name = "Nodo3"
        TreeNode3.Text = "Configuración"
        TreeNode4.ImageIndex = 5
        TreeNode4.Name = "Nodo4"
        TreeNode4.Text = "Normas"
        TreeNode5.ImageIndex = 4
        TreeNode5.Name = "Nodo5"
        TreeNode5.Text = "Campañas"
        TreeNode6.ImageIndex = 3
        TreeNode6.Name = "Nodo6"
        TreeNode6.Text = "Identificados"
        TreeNode7.ImageIndex = 2
        TreeNode7.Name = "Nodo7"
        TreeNode7.Text = "Estadisticas"
        TreeNode8.ImageIndex = 1
        TreeNode8.Name = "Nodo0"
        TreeNode8.Text = "Primeros pasos"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8})
        Me.TreeView1.SelectedImageIndex = 7
        Me.TreeView1.Size = New System.Drawing.Size(201, 275)
        Me.TreeView1.TabIndex = 221
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "3D Documents.ico")
        Me.ImageList1.Images.SetKeyName(1, "Control Mouse.ico")
        Me.ImageList1.Images.SetKeyName(2, "BOOKS02.ICO")
        Me.ImageList1.Images.SetKeyName(3, "Note16.ico")
        Me.ImageList1.Images.SetKeyName(4, "Pencil14.ico")
        Me.ImageList1.Images.SetKeyName(5, "GRAPH16.ICO")
        Me.ImageList1.Images.SetKeyName(6, "Dynamic Link Library DLL.ico")
        Me.ImageList1.Images.SetKeyName(7, "Bot008.jpg")
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(213, 19)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(456, 24)
        Me.Label56.TabIndex = 220
        Me.Label56.Text = "Opcion"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Modern No. 20", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(210, 46)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(378, 546)
        Me.RichTextBox1.TabIndex = 219
        Me.RichTextBox1.Text = ""
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Location = New System.Drawing.Point(1027, 91)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(206, 16)
        Me.Label27.TabIndex = 158
        Me.Label27.Text = "MAC"
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Location = New System.Drawing.Point(1027, 116)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(206, 16)
        Me.Label28.TabIndex = 159
        Me.Label28.Text = "NOMBRE"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(282, 760)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(183, 20)
        Me.TextBox10.TabIndex = 161
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(560, 803)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(41, 20)
        Me.TextBox11.TabIndex = 162
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(607, 804)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(41, 20)
        Me.TextBox12.TabIndex = 163
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(472, 760)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(75, 20)
        Me.TextBox13.TabIndex = 164
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(472, 803)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(75, 20)
        Me.TextBox14.TabIndex = 165
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(607, 761)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(39, 20)
        Me.TextBox15.TabIndex = 166
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(560, 760)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(41, 20)
        Me.TextBox16.TabIndex = 167
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(654, 804)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(54, 20)
        Me.TextBox17.TabIndex = 168
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(654, 760)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(56, 20)
        Me.TextBox18.TabIndex = 169
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(27, 803)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(165, 20)
        Me.TextBox19.TabIndex = 170
        Me.TextBox19.Text = "Version"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(282, 742)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(184, 17)
        Me.Label29.TabIndex = 171
        Me.Label29.Text = "Fecha y hora"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(472, 742)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(75, 17)
        Me.Label30.TabIndex = 172
        Me.Label30.Text = "Hora"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(560, 742)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(41, 17)
        Me.Label31.TabIndex = 173
        Me.Label31.Text = "Hora"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(607, 742)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(41, 17)
        Me.Label32.TabIndex = 174
        Me.Label32.Text = "Minuto"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(654, 742)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(56, 17)
        Me.Label33.TabIndex = 175
        Me.Label33.Text = "Segundo"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(560, 784)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 17)
        Me.Label34.TabIndex = 176
        Me.Label34.Text = "Año"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(607, 783)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(41, 17)
        Me.Label35.TabIndex = 177
        Me.Label35.Text = "Mes"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(654, 784)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 17)
        Me.Label36.TabIndex = 178
        Me.Label36.Text = "Dia"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(472, 783)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(75, 17)
        Me.Label37.TabIndex = 179
        Me.Label37.Text = "Fecha"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Teal
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(282, 784)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(86, 17)
        Me.Label38.TabIndex = 180
        Me.Label38.Text = "Nº Semana Año"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(810, 784)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(77, 17)
        Me.Label39.TabIndex = 181
        Me.Label39.Text = "1º dia semana"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Green
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(7, 744)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(153, 17)
        Me.Label40.TabIndex = 183
        Me.Label40.Text = "Fecha larga formateada"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(7, 762)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(152, 20)
        Me.TextBox20.TabIndex = 182
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(812, 804)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(73, 20)
        Me.TextBox21.TabIndex = 184
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(892, 804)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(69, 20)
        Me.TextBox22.TabIndex = 186
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(891, 784)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(73, 17)
        Me.Label41.TabIndex = 185
        Me.Label41.Text = "Ult.º dia Sem."
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(973, 803)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(24, 20)
        Me.TextBox23.TabIndex = 187
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(970, 783)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(30, 17)
        Me.Label42.TabIndex = 188
        Me.Label42.Text = "Lunes"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(1005, 784)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(30, 17)
        Me.Label43.TabIndex = 190
        Me.Label43.Text = "Mart"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(1008, 804)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(24, 20)
        Me.TextBox24.TabIndex = 189
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(1039, 783)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(30, 17)
        Me.Label44.TabIndex = 192
        Me.Label44.Text = "Miercoles"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(1042, 803)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(24, 20)
        Me.TextBox25.TabIndex = 191
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(1074, 783)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(30, 17)
        Me.Label45.TabIndex = 194
        Me.Label45.Text = "Jueves"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(1077, 803)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(24, 20)
        Me.TextBox26.TabIndex = 193
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(1108, 783)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(30, 17)
        Me.Label46.TabIndex = 196
        Me.Label46.Text = "Viernes"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(1111, 803)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(24, 20)
        Me.TextBox27.TabIndex = 195
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(1142, 783)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(30, 17)
        Me.Label47.TabIndex = 198
        Me.Label47.Text = "Sabado"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(1145, 803)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(24, 20)
        Me.TextBox28.TabIndex = 197
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(1178, 783)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(30, 17)
        Me.Label48.TabIndex = 200
        Me.Label48.Text = "Domingo"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(1181, 803)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(24, 20)
        Me.TextBox29.TabIndex = 199
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(282, 804)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(86, 20)
        Me.TextBox30.TabIndex = 201
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(374, 804)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(93, 20)
        Me.TextBox31.TabIndex = 203
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Teal
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(374, 784)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(93, 17)
        Me.Label49.TabIndex = 202
        Me.Label49.Text = "Nº sem. este mes"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(723, 764)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(73, 20)
        Me.TextBox32.TabIndex = 205
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(721, 744)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(77, 17)
        Me.Label50.TabIndex = 204
        Me.Label50.Text = "1º dia MES"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(814, 762)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(73, 20)
        Me.TextBox33.TabIndex = 207
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(812, 742)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(77, 17)
        Me.Label51.TabIndex = 206
        Me.Label51.Text = "Ult.Dia Mes"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(915, 740)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(114, 21)
        Me.Label52.TabIndex = 209
        Me.Label52.Text = "Tarde o mañana"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(918, 760)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(114, 20)
        Me.TextBox34.TabIndex = 208
        '
        'Label53
        '
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Location = New System.Drawing.Point(1027, 168)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(206, 16)
        Me.Label53.TabIndex = 211
        Me.Label53.Text = "RSSI"
        '
        'Label54
        '
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Location = New System.Drawing.Point(1027, 143)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(206, 16)
        Me.Label54.TabIndex = 210
        Me.Label54.Text = "CLASE"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(1040, 41)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(209, 36)
        Me.Label55.TabIndex = 212
        Me.Label55.Text = "Tiempo transcurrido  hasta grabar movimientos"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbLog
        '
        Me.lbLog.BackColor = System.Drawing.Color.Black
        Me.lbLog.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLog.ForeColor = System.Drawing.Color.Red
        Me.lbLog.FormattingEnabled = True
        Me.lbLog.ItemHeight = 14
        Me.lbLog.Location = New System.Drawing.Point(608, 105)
        Me.lbLog.Name = "lbLog"
        Me.lbLog.Size = New System.Drawing.Size(260, 298)
        Me.lbLog.TabIndex = 213
        Me.lbLog.Visible = False
        '
        'Button8
        '
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(751, 4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(113, 61)
        Me.Button8.TabIndex = 214
        Me.Button8.Text = "Información"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button8.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(608, 404)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(260, 234)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 216
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(869, 641)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.lbLog)
        Me.Controls.Add(Me.btStart)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "JalroRex Bluetooth                 Vers: 26.5.16"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Private WithEvents btSetProperties As System.Windows.Forms.Button
    Private WithEvents laDiscoverTimeout As System.Windows.Forms.Label
    Private WithEvents laDiscoverTimeoutSec As System.Windows.Forms.Label
    Private WithEvents laMaxConnections As System.Windows.Forms.Label
    Private WithEvents laPIN As System.Windows.Forms.Label
    Private WithEvents laSendDelay As System.Windows.Forms.Label
    Private WithEvents laSendDelaySec As System.Windows.Forms.Label
    Private WithEvents laSleepInterval As System.Windows.Forms.Label
    Private WithEvents laSleepIntervalSec As System.Windows.Forms.Label
    Private WithEvents laTimeout As System.Windows.Forms.Label
    Private WithEvents laTimeoutSec As System.Windows.Forms.Label
End Class
