''' <summary>The agenda of identified devices, kept in DispIdent01.dat.</summary>
Public Class AgendaTests
    Private Const Nuevo As String = "(00:1D:01:02:03:04);Moto;5898756;-80;ACCEPT"

    <Fact>
    Public Sub LaAgendaGuardadaVuelveYLosNuevosSeAñadenDetras()
        EnUi(Sub()
                 EnvioTests.EnviarUnaRonda(EnvioTests.Acepta & vbLf & EnvioTests.Rechaza)
                 Pulsar("Button5")
                 Assert.Equal(2 * 107, New FileInfo(Path.Combine(Datos, "DispIdent01.dat")).Length)

                 Reabrir(EnvioTests.Rechaza & vbLf & EnvioTests.ConPin & vbLf & Nuevo)
                 Assert.Equal({"(00:1A:7D:DA:71:13)", "(00:1B:22:33:44:55)"}, Agenda())
                 Assert.Equal({"1", "0"}, Agenda(7))
                 EnvioTests.Enviar()
                 Assert.Equal({"(00:1A:7D:DA:71:13)", "(00:1B:22:33:44:55)", "(00:1C:AA:BB:CC:DD)", "(00:1D:01:02:03:04)"}, Agenda())
                 Assert.Equal(3, Principal.NDetectados)

                 Pulsar("Button5")
                 Reabrir()
                 Assert.Equal({"(00:1A:7D:DA:71:13)", "(00:1B:22:33:44:55)", "(00:1C:AA:BB:CC:DD)", "(00:1D:01:02:03:04)"}, Agenda())
                 Assert.Equal({"0", "2", "0", "0"}, Agenda(6))
                 Assert.Equal("Moto (T.Movil)", Agenda(3)(3))
             End Sub)
    End Sub

    <Fact>
    Public Sub UnaFilaSinTelefonoNoSeGrabaNiDesplazaALasDemas()
        EnUi(Sub()
                 EnvioTests.EnviarUnaRonda(EnvioTests.Acepta & vbLf & EnvioTests.Rechaza)
                 Principal.DataGridView1.Rows(0).Cells(2).Value = ""
                 Pulsar("Button5")
                 Reabrir()
                 Assert.Equal({"(00:1B:22:33:44:55)"}, Agenda())
             End Sub)
    End Sub

    <Fact>
    Public Sub UnaAgendaQueNoSePuedeGrabarLoAvisa()
        EnUi(Sub()
                 Arrancar()
                 File.Delete(Path.Combine(Datos, "DispIdent01.dat"))
                 Directory.CreateDirectory(Path.Combine(Datos, "DispIdent01.dat"))
                 Assert.Equal(1, CerrandoMensajes(Sub() Pulsar("Button5")))
             End Sub)
    End Sub

    <Fact>
    Public Sub Button1BorraElArchivoYVaciaLaAgenda()
        EnUi(Sub()
                 EnvioTests.EnviarUnaRonda(EnvioTests.Acepta)
                 Pulsar("Button5")
                 Pulsar("Button1")
                 Assert.Empty(Agenda())
                 Assert.False(File.Exists(Path.Combine(Datos, "DispIdent01.dat")))
             End Sub)
    End Sub
End Class
