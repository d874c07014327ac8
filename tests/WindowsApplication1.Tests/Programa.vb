Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one thread of their own, on a data folder and a neighbourhood file
''' of this test run, and starts Form1 as My.Application does: its default instance, shown.
''' </summary>
Public Module Programa
    Public ReadOnly Carpeta As String = Path.Combine(Path.GetTempPath(), "zk-tests-" & Process.GetCurrentProcess().Id)
    Public ReadOnly Datos As String = Path.Combine(Carpeta, "zz")
    Public ReadOnly Vecinos As String = Path.Combine(Carpeta, "vecinos.txt")
    Public ReadOnly Buzon As String = Path.Combine(Carpeta, "inbox")
    Private ReadOnly Trabajo As New BlockingCollection(Of Action)

    Sub New()
        Environment.SetEnvironmentVariable("CARPETA_ZZ", Datos)
        Environment.SetEnvironmentVariable("WCL_DEVICES", Vecinos)
        Dim Hilo As New Thread(Sub()
                                   For Each Paso As Action In Trabajo.GetConsumingEnumerable()
                                       Paso()
                                   Next
                               End Sub)
        Hilo.IsBackground = True
        Hilo.SetApartmentState(ApartmentState.STA)
        Hilo.Start()
    End Sub

    ''' <summary>Runs Paso on the forms' thread and throws again what it threw.</summary>
    Public Sub EnUi(ByVal Paso As Action)
        Dim Fallo As ExceptionDispatchInfo = Nothing
        Using Hecho As New ManualResetEventSlim()
            Trabajo.Add(Sub()
                            Try
                                Paso()
                            Catch ex As Exception
                                Fallo = ExceptionDispatchInfo.Capture(ex)
                            End Try
                            Hecho.Set()
                        End Sub)
            Hecho.Wait()
        End Using
        If Fallo IsNot Nothing Then Fallo.Throw()
    End Sub

    Public ReadOnly Property Principal() As Form1
        Get
            Return WindowsApplication1.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>
    ''' Closes the running Form1, empties the test folder, writes the neighbourhood (one phone a line),
    ''' lets Preparar fill the data folder (without it the start finds none) and shows a new Form1.
    ''' </summary>
    Public Sub Arrancar(Optional ByVal Telefonos As String = "", Optional ByVal Preparar As Action = Nothing)
        Cerrar()
        If Directory.Exists(Carpeta) Then Directory.Delete(Carpeta, True)
        Directory.CreateDirectory(Carpeta)
        File.WriteAllText(Vecinos, Telefonos)
        If Preparar IsNot Nothing Then
            Directory.CreateDirectory(Datos)
            File.WriteAllLines(Path.Combine(Datos, "EoConfigBluetooth.dat"), {"7", "2", "0", "1", "3", "10", "7", "1", "1", "Remitente", "Hola..."})
            File.WriteAllText(Path.Combine(Datos, "Texto-Config.TXT"), "Hola...")
            Preparar()
        End If
        CerrandoMensajes(Sub() Principal.Show())
    End Sub

    ''' <summary>Closes Form1, as its user would, and starts it again on the same data folder.</summary>
    Public Sub Reabrir(Optional ByVal Telefonos As String = Nothing)
        Cerrar()
        If Telefonos IsNot Nothing Then File.WriteAllText(Vecinos, Telefonos)
        Principal.Show()
    End Sub

    Private Sub Cerrar()
        If WindowsApplication1.My.MyProject.Forms.m_Form1 IsNot Nothing Then
            Principal.Close()
            WindowsApplication1.My.MyProject.Forms.Form1 = Nothing
        End If
    End Sub

    ''' <summary>The sender or the authenticator that Form1 keeps to itself.</summary>
    Public Function Interno(ByVal Nombre As String) As Object
        Return GetType(Form1).GetProperty(Nombre, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Principal)
    End Function

    ''' <summary>Column Columna of every device row of the agenda grid.</summary>
    Public Function Agenda(Optional ByVal Columna As Integer = 1) As Object()
        Return Principal.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(Fila) Not Fila.IsNewRow).Select(Function(Fila) Fila.Cells(Columna).Value).ToArray()
    End Function

    ''' <summary>Runs Paso and closes every message box that it shows; gives how many there were.</summary>
    Public Function CerrandoMensajes(ByVal Paso As Action) As Integer
        Dim Cerrados As Integer = 0
        Using Reloj As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler Reloj.Tick, Sub()
                                       For Each Ventana As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                           If Ventana.GetType().Name.Contains("MessageBox") Then
                                               Ventana.Close()
                                               Cerrados += 1
                                           End If
                                       Next
                                   End Sub
            Reloj.Start()
            Paso()
            Esperar(Function() False, 0.3)
        End Using
        Return Cerrados
    End Function

    ''' <summary>Lets the forms run until Condicion holds or the seconds are up; gives Condicion.</summary>
    Public Function Esperar(ByVal Condicion As Func(Of Boolean), Optional ByVal Segundos As Double = 20) As Boolean
        Dim Hasta As DateTime = DateTime.Now.AddSeconds(Segundos)
        While Not Condicion() AndAlso DateTime.Now < Hasta
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        Return Condicion()
    End Function

    Public Function Ctl(Of T As Control)(ByVal Nombre As String) As T
        Return DirectCast(Principal.Controls.Find(Nombre, True)(0), T)
    End Function

    ''' <summary>Brings the button's tab to the front, as a person must, and clicks it.</summary>
    Public Sub Pulsar(ByVal Boton As String)
        Dim Pagina As Control = Ctl(Of Button)(Boton)
        While Pagina IsNot Nothing AndAlso Not TypeOf Pagina Is TabPage
            Pagina = Pagina.Parent
        End While
        If Pagina IsNot Nothing Then DirectCast(Pagina.Parent, TabControl).SelectedTab = Pagina
        Ctl(Of Button)(Boton).PerformClick()
    End Sub

    Public Function Lista(ByVal Nombre As String) As String()
        Return Ctl(Of ListBox)(Nombre).Items.Cast(Of Object).Select(Function(Item) Item.ToString()).ToArray()
    End Function
End Module
