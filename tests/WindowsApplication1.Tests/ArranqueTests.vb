''' <summary>Start, configuration, information window and close.</summary>
Public Class ArranqueTests

    <Fact>
    Public Sub PrimerArranqueCreaLaCarpetaYLaConfiguracion()
        EnUi(Sub()
                 Arrancar()
                 Assert.Equal(11, File.ReadAllLines(Path.Combine(Datos, "EoConfigBluetooth.dat")).Length)
                 Assert.Equal("Hola...", File.ReadAllText(Path.Combine(Datos, "Texto-Config.TXT")).Trim())
                 Assert.Equal("Remitente", Ctl(Of TextBox)("Remite").Text)
                 Assert.Equal(WindowsApplication1.My.MyProject.Application.Info.Version.ToString(), Ctl(Of TextBox)("TextBox19").Text)
                 Assert.Equal(DatoFecha(13), Ctl(Of TextBox)("TextBox22").Text)
                 Assert.Contains("BLUETOOTH", Principal.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub LaConfiguracionGuardadaSeLeeAlArrancar()
        EnUi(Sub()
                 Arrancar()
                 Ctl(Of TextBox)("Remite").Text = "Tienda"
                 Ctl(Of TextBox)("TextSMS").Text = "Oferta de hoy"
                 Ctl(Of TextBox)("edTimeout").Text = "15"
                 Pulsar("btSetProperties")
                 Assert.Equal("Oferta de hoy", File.ReadAllText(Path.Combine(Datos, "Texto-Config.TXT")).Trim())
                 Reabrir()
                 Assert.Equal("Tienda", Ctl(Of TextBox)("Remite").Text)
                 Assert.Equal("15", Ctl(Of TextBox)("edTimeout").Text)
                 Assert.Equal("Oferta de hoy", Ctl(Of TextBox)("TextSMS").Text.Trim())
             End Sub)
    End Sub

    <Fact>
    Public Sub InformacionEscondeForm1HastaQueSeCierra()
        EnUi(Sub()
                 Arrancar()
                 Pulsar("Button8")
                 Dim Informacion As Form = Application.OpenForms.Cast(Of Form).Single(Function(Ventana) TypeOf Ventana Is Form2)
                 Assert.False(Principal.Visible)
                 Assert.Contains(WindowsApplication1.My.MyProject.Application.Info.Version.ToString(), Informacion.Controls(0).Text)
                 Informacion.Close()
                 Assert.True(Principal.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub CerrarParaElEnvioYCierraElAutenticador()
        EnUi(Sub()
                 EnvioTests.EnviarUnaRonda(EnvioTests.Acepta)
                 Dim Emisor As wcl.wclProximitySender = Interno("wclProximitySender")
                 Dim Autenticador As wcl.wclAuthenticator = Interno("wclAuthenticator")
                 Assert.True(Emisor.Active And Autenticador.Active)
                 Principal.Close()
                 Assert.False(Emisor.Active Or Autenticador.Active)
             End Sub)
    End Sub
End Class
