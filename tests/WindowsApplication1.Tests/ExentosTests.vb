''' <summary>The exempt devices, kept in Bl-Exentos01.BT3.</summary>
Public Class ExentosTests

    <Fact>
    Public Sub LaListaDeExentosSeGuardaSeLeeYSeBorra()
        EnUi(Sub()
                 Arrancar()
                 Assert.Equal(1, CerrandoMensajes(Sub() Pulsar("Button12")))
                 Ctl(Of TextBox)("TextBox8").Text = "(00:aa:bb:cc:dd:ee)"
                 Pulsar("Button12")
                 Ctl(Of TextBox)("TextBox8").Text = "(00:11:22:33:44:55)"
                 Pulsar("Button12")
                 Pulsar("Button7")
                 Reabrir()
                 Assert.Equal({"(00:AA:BB:CC:DD:EE)", "(00:11:22:33:44:55)"}, Lista("ListBox3"))
                 Assert.Equal(1, CerrandoMensajes(Sub() Pulsar("Button11")))
                 Ctl(Of ListBox)("ListBox3").SelectedIndex = 0
                 Pulsar("Button11")
                 Assert.Equal({"(00:11:22:33:44:55)"}, Lista("ListBox3"))
                 Pulsar("Button10")
                 Assert.Empty(Lista("ListBox3"))
                 Assert.False(File.Exists(Path.Combine(Datos, "Bl-Exentos01.BT3")))
             End Sub)
    End Sub

    <Fact>
    Public Sub ElegirUnaLineaDelLogDejaSuDireccionEnTextBox8()
        EnUi(Sub()
                 EnvioTests.EnviarUnaRonda(EnvioTests.Acepta)
                 Ctl(Of ListBox)("lbLog").SelectedItem = "Comenzando envio :: (00:1A:7D:DA:71:13)"
                 Assert.Equal("(00:1A:7D:DA:71:13)", Ctl(Of TextBox)("TextBox8").Text)
             End Sub)
    End Sub
End Class
