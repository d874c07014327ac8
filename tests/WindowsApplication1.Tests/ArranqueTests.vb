''' <summary>Jobs 1, 2, 19 and 20: start, configuration, information window and close.</summary>
Public Class ArranqueTests

    <Fact>
    Public Sub PrimerArranqueCreaLaCarpetaYLaConfiguracion()
        EnUi(Sub()
                 Arrancar()
                 Assert.Equal(11, File.ReadAllLines(Path.Combine(Datos, "EoConfigBluetooth.dat")).Length)
                 Assert.Equal("Hola...", File.ReadAllText(Path.Combine(Datos, "Texto-Config.TXT")).Trim())
                 Assert.Equal("Remitente", Ctl(Of TextBox)("Remite").Text)
                 Assert.Equal(WindowsApplication1.My.MyProject.Application.Info.Version.ToString(), Ctl(Of TextBox)("TextBox19").Text)
                 Assert.Contains("BLUETOOTH", Principal.Text)
             End Sub)
    End Sub
End Class
