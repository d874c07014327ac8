''' <summary>Campaigns, their files and devices to skip, and the SMS text.</summary>
Public Class CampañasTests

    <Fact>
    Public Sub UnaCampañaSeGuardaSeCargaYSeBorra()
        EnUi(Sub()
                 Arrancar()
                 Ctl(Of TextBox)("TextBox2").Text = "promo "
                 Ctl(Of TextBox)("TexCampa").Text = "Rebajas"
                 Ctl(Of ListBox)("lbFiles").Items.Add("folleto.jpg")
                 Ctl(Of ListBox)("lbDevices").Items.Add("(00:11:22:33:44:55)")
                 Pulsar("Button4")
                 Assert.Equal({"PROMO"}, Lista("ListBox1"))
                 Assert.Equal("", Ctl(Of TextBox)("TexCampa").Text)
                 Assert.Empty(Lista("lbFiles"))
                 Assert.Equal("folleto.jpg", File.ReadAllText(Path.Combine(Datos, "Blth-PROMO.BT2")).Trim())

                 Ctl(Of ListBox)("ListBox1").SelectedIndex = 0
                 Assert.Equal("Rebajas", Ctl(Of TextBox)("TexCampa").Text.Trim())
                 Assert.Equal({"folleto.jpg"}, Lista("lbFiles"))
                 Assert.Equal({"(00:11:22:33:44:55)"}, Lista("lbDevices"))

                 Ctl(Of TextBox)("TextBox2").Text = ""
                 Pulsar("Button2")
                 Assert.Equal(3, Directory.GetFiles(Datos, "Blth-*").Length)
                 Ctl(Of TextBox)("TextBox2").Text = "Promo"
                 Pulsar("Button2")
                 Assert.Empty(Directory.GetFiles(Datos, "Blth-*"))
                 Assert.Empty(Lista("ListBox1"))
             End Sub)
    End Sub

    <Fact>
    Public Sub CadaCampañaGuardadaSeListaUnaVez()
        EnUi(Sub()
                 Arrancar()
                 For Each Nombre As String In {"Invierno", "Verano"}
                     Ctl(Of TextBox)("TextBox2").Text = Nombre
                     Ctl(Of TextBox)("TexCampa").Text = "Texto"
                     Ctl(Of ListBox)("lbFiles").Items.AddRange({"a.jpg", "b.jpg"})
                     Ctl(Of ListBox)("lbDevices").Items.Add("(00:11:22:33:44:55)")
                     Pulsar("Button4")
                 Next
                 Assert.Equal({"INVIERNO", "VERANO"}, Lista("ListBox1").OrderBy(Function(Nombre) Nombre))
             End Sub)
    End Sub

    <Fact>
    Public Sub ArchivosYDispositivosSeQuitanUnoAUnoOTodos()
        EnUi(Sub()
                 Arrancar()
                 Dim Archivos As ListBox = Ctl(Of ListBox)("lbFiles")
                 Archivos.Items.AddRange({"a.jpg", "b.jpg"})
                 Assert.Equal(1, CerrandoMensajes(Sub() Pulsar("btDeleteFile")))
                 Archivos.SelectedIndex = 0
                 Pulsar("btDeleteFile")
                 Assert.Equal({"b.jpg"}, Lista("lbFiles"))
                 Pulsar("btCearFiles")
                 Assert.Empty(Lista("lbFiles"))

                 Assert.Equal(1, CerrandoMensajes(Sub() Pulsar("btAddDevice")))
                 Ctl(Of TextBox)("edAddress").Text = "(00:11:22:33:44:55)"
                 Pulsar("btAddDevice")
                 Pulsar("btAddDevice")
                 Assert.Equal(1, CerrandoMensajes(Sub() Pulsar("btDeleteDevice")))
                 Ctl(Of ListBox)("lbDevices").SelectedIndex = 1
                 Pulsar("btDeleteDevice")
                 Assert.Equal({"(00:11:22:33:44:55)"}, Lista("lbDevices"))
                 Pulsar("btClearDevices")
                 Assert.Empty(Lista("lbDevices"))
             End Sub)
    End Sub

    <Fact>
    Public Sub Button13VaciaElTextoSMS()
        EnUi(Sub()
                 Arrancar()
                 Pulsar("Button13")
                 Assert.Equal("", Ctl(Of TextBox)("TextSMS").Text)
             End Sub)
    End Sub
End Class
