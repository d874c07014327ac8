''' <summary>Sending to the phones of the neighbourhood, its rules, counters and stop.</summary>
Public Class EnvioTests
    Friend Const Acepta As String = "(00:1A:7D:DA:71:13);Nokia 6300;5898756;-60;ACCEPT"
    Friend Const Rechaza As String = "(00:1B:22:33:44:55);Galaxy S;5898764;-70;REJECT"
    Friend Const ConPin As String = "(00:1C:AA:BB:CC:DD);Xperia;5374476;-55;ACCEPT;PIN=1234"

    ''' <summary>Starts on a prepared data folder and sends one round.</summary>
    Friend Shared Sub EnviarUnaRonda(ByVal Telefonos As String, Optional ByVal Ajustar As Action = Nothing)
        Arrancar(Telefonos, Sub() Return)
        Enviar(Ajustar)
    End Sub

    ''' <summary>Sends all day long with the PIN 1234 and waits for the first round to end.</summary>
    Friend Shared Sub Enviar(Optional ByVal Ajustar As Action = Nothing)
        Ctl(Of TextBox)("TextBox5").Text = "0"
        Ctl(Of TextBox)("TextBox6").Text = "23"
        Ctl(Of TextBox)("edPIN").Text = "1234"
        If Ajustar IsNot Nothing Then Ajustar()
        Pulsar("btStart")
        Assert.True(Esperar(Function() Lista("lbLog").Contains("Comienzo de salto .....")))
    End Sub

    <Fact>
    Public Sub UnaRondaEnviaLaCampañaYCuentaElResultado()
        Dim Folleto As String = Path.Combine(Carpeta, "folleto.txt")
        EnUi(Sub()
                 EnviarUnaRonda(Acepta & vbLf & Rechaza & vbLf & ConPin,
                                Sub()
                                    File.WriteAllText(Folleto, "oferta")
                                    Ctl(Of TextBox)("Remite").Text = "  Tienda  "
                                    Ctl(Of ListBox)("lbFiles").Items.Add(Folleto)
                                End Sub)
                 Dim Log As String() = Lista("lbLog")
                 Assert.Contains("Deteccion completada ...", Log)
                 Assert.Contains("Comenzando a enviar archivo .:: (00:1A:7D:DA:71:13) :: " & Folleto, Log)
                 Assert.Contains("Envio completado :: (00:1B:22:33:44:55) :: 46", Log)
                 Assert.Equal(3, Principal.NDetectados)
                 Assert.Equal(2, Principal.NAceptados)
                 Assert.Equal(1, Principal.NRechazados)
                 Dim Agenda As DataGridView = Principal.DataGridView1
                 Assert.Equal("(00:1A:7D:DA:71:13)", Agenda.Rows(0).Cells(1).Value)
                 Assert.Equal("Nokia 6300 (T.Movil)", Agenda.Rows(0).Cells(3).Value)
                 Assert.Equal(1, Agenda.Rows(0).Cells(7).Value)
                 Assert.Equal(1, Agenda.Rows(1).Cells(6).Value)
             End Sub)
        Dim Recibido As String = Path.Combine(Buzon, "00-1C-AA-BB-CC-DD", "Texto-Config.TXT")
        Assert.Equal("oferta", File.ReadAllText(Path.Combine(Buzon, "00-1A-7D-DA-71-13", "folleto.txt")))
        Assert.True(File.Exists(Recibido))
        Assert.False(Directory.Exists(Path.Combine(Buzon, "00-1B-22-33-44-55")))
        Assert.Contains(":: Tienda", File.ReadAllText(Path.Combine(Buzon, "received.log")))
    End Sub

    <Theory>
    <InlineData("campaña")>
    <InlineData("exento")>
    <InlineData("horas")>
    Public Sub CadaNormaRechazaAlTelefono(ByVal Norma As String)
        EnUi(Sub()
                 EnviarUnaRonda(Acepta, Sub()
                                            Select Case Norma
                                                Case "campaña" : Ctl(Of ListBox)("lbDevices").Items.Add("(00:1A:7D:DA:71:13)")
                                                Case "exento" : File.WriteAllText(Path.Combine(Datos, "Bl-Exentos01.BT3"), "(00:1a:7d:da:71:13)")
                                                Case "horas"
                                                    Ctl(Of TextBox)("TextBox5").Text = (DateTime.Now.Hour + 1).ToString()
                                                    Ctl(Of TextBox)("TextBox6").Text = (DateTime.Now.Hour + 1).ToString()
                                            End Select
                                        End Sub)
                 Assert.Contains("... (00:1A:7D:DA:71:13) :: No aceptado para envio ..", Lista("lbLog"))
                 Assert.Equal(0, Principal.NAceptados)
             End Sub)
    End Sub

    <Fact>
    Public Sub ElMaximoDiarioCuentaLosEnviosDeLaAgenda()
        EnUi(Sub()
                 EnviarUnaRonda(Acepta)
                 Pulsar("Button5")
                 Reabrir(Acepta & vbLf & ConPin)
                 Enviar(Sub() Ctl(Of TextBox)("TextBox3").Text = "0")
                 Assert.Contains("... (00:1A:7D:DA:71:13) :: No aceptado para envio ..", Lista("lbLog"))
                 Assert.Contains("Envio completado :: (00:1C:AA:BB:CC:DD) :: 0", Lista("lbLog"))
                 Assert.Equal(1, Principal.NAceptados)
             End Sub)
    End Sub

    <Fact>
    Public Sub ElEmparejamientoSeContestaConEdPINYSuFalloCuentaComoNulo()
        EnUi(Sub()
                 EnviarUnaRonda("(00:1C:AA:BB:CC:DD);Xperia;5374476;-55;ACCEPT;PIN=4321" & vbLf &
                                "(00:1E:01:02:03:04);Lumia;5898764;-65;ACCEPT;PASSKEY=1234")
                 Assert.Contains("Envio completado :: (00:1C:AA:BB:CC:DD) :: 43", Lista("lbLog"))
                 Assert.Contains("Envio completado :: (00:1E:01:02:03:04) :: 0", Lista("lbLog"))
                 Assert.Equal(1, Principal.NNulosOErroneos)
                 Assert.Equal(1, Principal.NAceptados)
                 Assert.Equal({0, 0}, Agenda(6))
                 EnviarUnaRonda("(00:1E:01:02:03:04);Lumia;5898764;-65;ACCEPT;PASSKEY=1234",
                                Sub() Ctl(Of TextBox)("edPIN").Text = "")
                 Assert.Contains("Envio completado :: (00:1E:01:02:03:04) :: 43", Lista("lbLog"))
                 Assert.Equal(1, Principal.NNulosOErroneos)
             End Sub)
    End Sub

    <Fact>
    Public Sub ElRelojMuestraLosContadoresYGuardaLaAgendaPasadaMediaHora()
        EnUi(Sub()
                 EnviarUnaRonda(Acepta & vbLf & Rechaza)
                 FechaHoraInial = DateTime.Now.AddMinutes(-31)
                 Assert.True(Esperar(Function() Ctl(Of Label)("Label55").Text = "1"))
                 Assert.Equal(" 2", Ctl(Of Label)("ContDetectados").Text)
                 Assert.Equal(" 1", Ctl(Of Label)("NOmitidos").Text)
                 Assert.Equal(2 * 107, New FileInfo(Path.Combine(Datos, "DispIdent01.dat")).Length)
             End Sub)
    End Sub

    <Fact>
    Public Sub BtStopParaElEnvioYTerminaElPrograma()
        EnUi(Sub()
                 EnviarUnaRonda(Acepta)
                 Dim Emisor As wcl.wclProximitySender = Interno("wclProximitySender")
                 Dim Autenticador As wcl.wclAuthenticator = Interno("wclAuthenticator")
                 Pulsar("btStop")
                 Assert.False(Emisor.Active Or Autenticador.Active)
                 Assert.True(WindowsApplication1.My.MyProject.Forms.m_Form1.IsDisposed)
             End Sub)
    End Sub
End Class
