' Stand-in for the Bluetooth library (namespace wcl): one simulated local radio and the phones near it,
' read afresh from the plain text file that WCL_DEVICES names. Only the members that the program calls.
'
' One phone a line, fields separated by ";":
'   address;name;class of device;RSSI;ACCEPT or REJECT[;PIN=digits or PASSKEY=number]
' Blank lines and lines starting with "#" are skipped.

Public Class wclErrors
    Public Const WCL_E_SUCCESS As Integer = 0

    ' Shows the code and returns True when it is an error.
    Public Shared Function wclShowError(ByVal ErrorCode As Integer) As Boolean
        If ErrorCode = WCL_E_SUCCESS Then Return False
        MessageBox.Show("Bluetooth error " & ErrorCode.ToString())
        Return True
    End Function
End Class

Public Class wclAPI
    Public Function Load() As Integer
        Return wclErrors.WCL_E_SUCCESS
    End Function

    Public Function Unload() As Integer
        Return wclErrors.WCL_E_SUCCESS
    End Function

    Public Sub Dispose()
    End Sub
End Class

Public Class wclBluetoothRadio
    Friend Name As String = "Local radio"
    ' The authenticator that is open on this radio, if any.
    Friend Authenticator As wclAuthenticator

    Public Sub Assign(ByVal Source As wclBluetoothRadio)
        Name = Source.Name
    End Sub

    Public Function SetName(ByVal NewName As String) As Integer
        Name = NewName
        Return wclErrors.WCL_E_SUCCESS
    End Function
End Class

Public Class wclBluetoothRadios
    Inherits List(Of wclBluetoothRadio)
End Class

Public Class wclBluetoothDiscovery
    ' The simulated radio is there only while the neighbourhood file is.
    Public Function EnumRadios(ByVal Radios As wclBluetoothRadios) As Integer
        Radios.Clear()
        If Neighbourhood.FileName <> "" AndAlso File.Exists(Neighbourhood.FileName) Then
            Radios.Add(New wclBluetoothRadio())
        End If
        Return wclErrors.WCL_E_SUCCESS
    End Function

    Public Sub Dispose()
    End Sub
End Class

Public Class wclBluetoothDevice
    Public Address As String
    Friend Name As String
    Friend ClassOfDevice As UInt32
    Friend Rssi As Integer
    Friend Accepts As Boolean
    Friend Pin As String = ""
    Friend Passkey As String = ""

    Public Function GetName(ByVal Radio As wclBluetoothRadio, ByRef DeviceName As String) As Integer
        DeviceName = Name
        Return wclErrors.WCL_E_SUCCESS
    End Function

    Public Function GetClassOfDevice(ByVal Radio As wclBluetoothRadio, ByRef DeviceClass As UInt32) As Integer
        DeviceClass = ClassOfDevice
        Return wclErrors.WCL_E_SUCCESS
    End Function

    Public Function GetRSSI(ByVal Radio As wclBluetoothRadio, ByRef DeviceRssi As Integer) As Integer
        DeviceRssi = Rssi
        Return wclErrors.WCL_E_SUCCESS
    End Function

    ' The simulated phones keep no connection open between pushes.
    Public Function GetConnected(ByVal Radio As wclBluetoothRadio, ByRef Connected As Boolean) As Integer
        Connected = False
        Return wclErrors.WCL_E_SUCCESS
    End Function
End Class

Public Class wclBluetoothDevices
    Inherits List(Of wclBluetoothDevice)
End Class

Public Class wclPINRequestEventArgs
    Inherits wclDeviceEventArgs
    Public PIN As String = ""
End Class

Public Class wclNumericComparisonEventArgs
    Inherits wclDeviceEventArgs
End Class

Public Class wclPasskeyEventArgs
    Inherits wclNumericComparisonEventArgs
    Public Value As UInt32
End Class

Public Class wclAuthenticator
    Public Radio As wclBluetoothRadio
    Public Event OnPINRequest(ByVal sender As Object, ByVal e As wclPINRequestEventArgs)
    Public Event OnPasskey(ByVal sender As Object, ByVal e As wclNumericComparisonEventArgs)

    Public ReadOnly Property Active() As Boolean
        Get
            Return Radio IsNot Nothing AndAlso Radio.Authenticator Is Me
        End Get
    End Property

    Public Function Open() As Integer
        Radio.Authenticator = Me
        Return wclErrors.WCL_E_SUCCESS
    End Function

    Public Function Close() As Integer
        If Active Then Radio.Authenticator = Nothing
        Return wclErrors.WCL_E_SUCCESS
    End Function

    ' Asks the program for the PIN or passkey that the phone wants; True when the answer matches.
    Friend Function Pair(ByVal Device As wclBluetoothDevice) As Boolean
        If Device.Pin <> "" Then
            Dim Request As New wclPINRequestEventArgs With {.Device = Device}
            RaiseEvent OnPINRequest(Me, Request)
            Return Request.PIN = Device.Pin
        End If
        Dim Passkey As New wclPasskeyEventArgs With {.Device = Device}
        RaiseEvent OnPasskey(Me, Passkey)
        Return Passkey.Value.ToString() = Device.Passkey
    End Function

    Public Sub Dispose()
        Close()
    End Sub
End Class

Friend Module Neighbourhood
    Public ReadOnly Property FileName() As String
        Get
            Return If(Environment.GetEnvironmentVariable("WCL_DEVICES"), "")
        End Get
    End Property

    ' Where delivered files go: WCL_INBOX, else "inbox" beside the neighbourhood file.
    Public ReadOnly Property Inbox() As String
        Get
            Dim Folder As String = Environment.GetEnvironmentVariable("WCL_INBOX")
            If String.IsNullOrEmpty(Folder) Then
                Folder = Path.Combine(Path.GetDirectoryName(Path.GetFullPath(FileName)), "inbox")
            End If
            Return Folder
        End Get
    End Property

    Public Function Phones() As wclBluetoothDevices
        Dim Found As New wclBluetoothDevices()
        If FileName = "" OrElse Not File.Exists(FileName) Then Return Found
        For Each Line As String In File.ReadAllLines(FileName)
            Line = Line.Trim()
            If Line = "" OrElse Line.StartsWith("#") Then Continue For
            Dim Fields() As String = Line.Split(";"c)
            Dim Phone As New wclBluetoothDevice With {
                .Address = Fields(0).Trim(),
                .Name = Fields(1).Trim(),
                .ClassOfDevice = UInt32.Parse(Fields(2).Trim()),
                .Rssi = Integer.Parse(Fields(3).Trim()),
                .Accepts = Fields(4).Trim().ToUpperInvariant() = "ACCEPT"}
            If Fields.Length > 5 Then
                Dim Secret() As String = Fields(5).Trim().Split("="c)
                If Secret(0).ToUpperInvariant() = "PIN" Then Phone.Pin = Secret(1) Else Phone.Passkey = Secret(1)
            End If
            Found.Add(Phone)
        Next
        Return Found
    End Function
End Module
