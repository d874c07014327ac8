' Stand-in for the Bluetooth library's proximity sender: on a Windows Forms timer it runs rounds of
' discovery and pushes over the simulated phones of WCL_DEVICES until Stop. A push really copies each
' file into inbox\<phone>\ and adds a line to inbox\received.log.

Public Class wclDeviceEventArgs
    Inherits EventArgs
    Public Device As wclBluetoothDevice
End Class

Public Class wclDevicesFoundEventArgs
    Inherits EventArgs
    Public Devices As wclBluetoothDevices
End Class

Public Class wclAcceptDeviceEventArgs
    Inherits wclDeviceEventArgs
    Public Accept As Boolean = True
End Class

Public Class wclSendStartedEventArgs
    Inherits wclDeviceEventArgs
End Class

Public Class wclGetFilesEventArgs
    Inherits wclDeviceEventArgs
    Public Files As New List(Of String)
End Class

Public Class wclFileSendStartedEventArgs
    Inherits wclDeviceEventArgs
    Public FileName As String
End Class

Public Class wclFileSendCompleteEventArgs
    Inherits wclFileSendStartedEventArgs
    Public [Error] As Integer
End Class

Public Class wclSendCompleteEventArgs
    Inherits wclDeviceEventArgs
    Public [Error] As Integer
End Class

Public Class wclProximitySender
    Private Const ERROR_REJECTED As Integer = 46
    Private Const ERROR_FAILED As Integer = 43
    Private Const SleepMs As Integer = 3000

    Public SendRadio As wclBluetoothRadio
    Public DiscoveryRadio As wclBluetoothRadio
    Private WithEvents RoundTimer As New Timer()
    Private InRound, Sleeping As Boolean
    Private mActive As Boolean

    Public Event OnStarted(ByVal sender As Object, ByVal e As EventArgs)
    Public Event OnStopped(ByVal sender As Object, ByVal e As EventArgs)
    Public Event OnDiscoveryStarted(ByVal sender As Object, ByVal e As EventArgs)
    Public Event OnDevicesFound(ByVal sender As Object, ByVal e As wclDevicesFoundEventArgs)
    Public Event OnDiscoveryComplete(ByVal sender As Object, ByVal e As EventArgs)
    Public Event OnAcceptDevice(ByVal sender As Object, ByVal e As wclAcceptDeviceEventArgs)
    Public Event OnStartDelay(ByVal sender As Object, ByVal e As EventArgs)
    Public Event OnStopDelay(ByVal sender As Object, ByVal e As EventArgs)
    Public Event OnSendStarted(ByVal sender As Object, ByVal e As wclSendStartedEventArgs)
    Public Event OnGetFiles(ByVal sender As Object, ByVal e As wclGetFilesEventArgs)
    Public Event OnFileSendStarted(ByVal sender As Object, ByVal e As wclFileSendStartedEventArgs)
    Public Event OnFileSendComplete(ByVal sender As Object, ByVal e As wclFileSendCompleteEventArgs)
    Public Event OnSendComplete(ByVal sender As Object, ByVal e As wclSendCompleteEventArgs)
    Public Event OnStartSleep(ByVal sender As Object, ByVal e As EventArgs)
    Public Event OnStopSleep(ByVal sender As Object, ByVal e As EventArgs)

    Public ReadOnly Property Active() As Boolean
        Get
            Return mActive
        End Get
    End Property

    Public Function Start() As Integer
        mActive = True
        Sleeping = False
        RaiseEvent OnStarted(Me, EventArgs.Empty)
        RoundTimer.Interval = 100
        RoundTimer.Start()
        Return wclErrors.WCL_E_SUCCESS
    End Function

    Public Function [Stop]() As Integer
        RoundTimer.Stop()
        If mActive Then
            mActive = False
            RaiseEvent OnStopped(Me, EventArgs.Empty)
        End If
        Return wclErrors.WCL_E_SUCCESS
    End Function

    Public Sub Dispose()
        [Stop]()
        RoundTimer.Dispose()
    End Sub

    ' The handlers call Application.DoEvents, so a tick that comes while a round runs is skipped.
    Private Sub RoundTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles RoundTimer.Tick
        If InRound Then Return
        InRound = True
        RoundTimer.Stop()
        If Sleeping Then
            Sleeping = False
            RaiseEvent OnStopSleep(Me, EventArgs.Empty)
        End If
        If mActive Then RunRound()
        If mActive Then
            Sleeping = True
            RaiseEvent OnStartSleep(Me, EventArgs.Empty)
            RoundTimer.Interval = SleepMs
            RoundTimer.Start()
        End If
        InRound = False
    End Sub

    Private Sub RunRound()
        RaiseEvent OnDiscoveryStarted(Me, EventArgs.Empty)
        Dim Phones As wclBluetoothDevices = Neighbourhood.Phones()
        RaiseEvent OnDevicesFound(Me, New wclDevicesFoundEventArgs With {.Devices = Phones})
        RaiseEvent OnDiscoveryComplete(Me, EventArgs.Empty)
        For Each Phone As wclBluetoothDevice In Phones
            If Not mActive Then Exit For
            Dim Acceptance As New wclAcceptDeviceEventArgs With {.Device = Phone}
            RaiseEvent OnAcceptDevice(Me, Acceptance)
            If Acceptance.Accept Then Push(Phone)
        Next
    End Sub

    Private Sub Push(ByVal Phone As wclBluetoothDevice)
        RaiseEvent OnStartDelay(Me, EventArgs.Empty)
        RaiseEvent OnStopDelay(Me, EventArgs.Empty)
        RaiseEvent OnSendStarted(Me, New wclSendStartedEventArgs With {.Device = Phone})
        Dim Result As Integer = wclErrors.WCL_E_SUCCESS
        If Phone.Pin <> "" OrElse Phone.Passkey <> "" Then
            If SendRadio Is Nothing OrElse SendRadio.Authenticator Is Nothing OrElse Not SendRadio.Authenticator.Pair(Phone) Then
                Result = ERROR_FAILED
            End If
        End If
        If Result = wclErrors.WCL_E_SUCCESS Then
            Dim Request As New wclGetFilesEventArgs With {.Device = Phone}
            RaiseEvent OnGetFiles(Me, Request)
            For Each FileName As String In Request.Files
                RaiseEvent OnFileSendStarted(Me, New wclFileSendStartedEventArgs With {.Device = Phone, .FileName = FileName})
                Dim FileResult As Integer = Deliver(Phone, FileName)
                RaiseEvent OnFileSendComplete(Me, New wclFileSendCompleteEventArgs With {.Device = Phone, .FileName = FileName, .Error = FileResult})
                If FileResult <> wclErrors.WCL_E_SUCCESS Then
                    Result = FileResult
                    If FileResult = ERROR_REJECTED Then Exit For
                End If
            Next
        End If
        RaiseEvent OnSendComplete(Me, New wclSendCompleteEventArgs With {.Device = Phone, .Error = Result})
    End Sub

    ' Copies the file into the phone's folder and logs it; 46 when the user refuses, 43 when it can't be read.
    Private Function Deliver(ByVal Phone As wclBluetoothDevice, ByVal FileName As String) As Integer
        If Not Phone.Accepts Then Return ERROR_REJECTED
        If Not File.Exists(FileName) Then Return ERROR_FAILED
        Dim Folder As String = Path.Combine(Neighbourhood.Inbox, Phone.Address.Trim("("c, ")"c).Replace(":", "-"))
        Dim ShortName As String = FileName.Substring(FileName.LastIndexOfAny({"/"c, "\"c}) + 1)
        Directory.CreateDirectory(Folder)
        File.Copy(FileName, Path.Combine(Folder, ShortName), True)
        File.AppendAllText(Path.Combine(Neighbourhood.Inbox, "received.log"),
            Phone.Address & " " & Phone.Name & " :: " & ShortName & " :: " & SendRadio.Name & Environment.NewLine)
        Return wclErrors.WCL_E_SUCCESS
    End Function
End Class
