' Shared program state lives here: the data folder, the fixed-width record layout for the device
' file, and string arrays read elsewhere. FechasDelSistemaGlobal fills DatoFecha with the current
' date and time, week figures, a time-of-day band and the OS version, then puts slot 24 into the
' main form's title. Callers must run it before reading DatoFecha.
Imports System.Globalization
Module Module1
    ' The data folder: C:\ZZ unless the environment variable CARPETA_ZZ names another one.
    Public CarpetaZZ As String = IIf(Environ("CARPETA_ZZ") = "", "C:\ZZ", Environ("CARPETA_ZZ"))

    ' One record of DispIdent01.dat: 107 bytes, read and written with FileGet/FilePut.
    Public Structure RegistroArchivoBluetooth
        ''' <summary>
        ''' Each fixed width pads or truncates its field, so every record occupies the same bytes
        ''' and a record number alone locates it in the file.
        ''' </summary>
        <VBFixedString(4)> Public Re_CReg As String
        <VBFixedString(19)> Public Re_NDevice As String
        <VBFixedString(11)> Public Re_NMovil As String
        <VBFixedString(30)> Public Re_RazonSocial As String
        <VBFixedString(10)> Public Re_Fecha As String
        <VBFixedString(8)> Public Re_Hora As String
        <VBFixedString(4)> Public Re_Rechazados As String
        <VBFixedString(4)> Public Re_TDiario As String
        <VBFixedString(4)> Public Re_TSemanal As String
        <VBFixedString(4)> Public Re_TMensual As String
        <VBFixedString(4)> Public Re_TAnual As String
        <VBFixedString(3)> Public Re_Situacion As String
        <VBFixedString(2)> Public Re_Baja As String
    End Structure

    Public ClaveABuscar As String
    ''' <summary>
    ''' Slots 1 to 25 are used; slot 0 stays empty.
    ''' </summary>
    Public DatoFecha(50) As String
    Public FechaHoraInial As DateTime = DateTime.Now
    Public FechaHoraFinal As DateTime = DateTime.Now
    Public DatoRegistro(50) As String
    Public Sub FechasDelSistemaGlobal()
        Dim p As DateTime = DateTime.Now 'Gets Current Date And Time.
        Dim p0 As DateTime = p.AddDays(-p.DayOfWeek - 1) 'Gets Start Of The Week
        Dim p1 As DateTime = p.AddDays(-p.DayOfWeek - 1).AddDays(6) 'Gets End Of The Week
        Dim cultura As CultureInfo = CultureInfo.CurrentCulture
        Dim calendario As Calendar = cultura.Calendar
        Dim weekNumber As Integer = calendario.GetWeekOfYear(DateTime.Today, CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Monday)

        Dim iw As Integer
        Dim iML As Integer

        Dim Mno As Integer = Now.Month
        Dim anio As Integer = Now.Year
        Dim ANtes As New DateTime(anio, Mno, 1)
        Dim hasta As New DateTime(anio, Mno, DateTime.DaysInMonth(anio, Mno))

        ' iw ends as the week before the month's first day, so iML - iw counts the calendar weeks
        ' the month touches; a month running from week 9 to week 13 gives 13 - 8 = 5.
        iw = DatePart(DateInterval.WeekOfYear, ANtes, vbMonday, vbFirstJan1)
        iw = iw - 1
        iML = DatePart(DateInterval.WeekOfYear, hasta, vbMonday, vbFirstJan1)

        DatoFecha(1) = My.Application.Info.Version.ToString
        ' The DateTime is converted to a string using the current culture's format.
        DatoFecha(2) = p
        DatoFecha(3) = TimeString
        DatoFecha(4) = Now.Hour
        DatoFecha(5) = Now.Minute
        DatoFecha(6) = Now.Second
        DatoFecha(7) = DateString
        DatoFecha(8) = Now.Year
        DatoFecha(9) = Now.Month
        DatoFecha(10) = Now.Day
        DatoFecha(11) = Format(Now, "dddd, d MMM yyyy")
        DatoFecha(12) = 2
        DatoFecha(13) = ""
        DatoFecha(14) = 2
        DatoFecha(15) = 3
        DatoFecha(16) = 4
        DatoFecha(17) = 5
        DatoFecha(18) = 6
        DatoFecha(19) = 7
        DatoFecha(20) = 8
        ' The week number is stored one higher than the Calendar reports under the Monday,
        ' first-four-day rule.
        DatoFecha(21) = weekNumber + 1
        DatoFecha(22) = ANtes
        DatoFecha(23) = hasta
        DatoFecha(24) = iML - iw
        DatoFecha(25) = "*"
        ' Hours 0 to 6 are Madrugada; Hour never reaches 24.
        If DateTime.Now.Hour >= 0 And DateTime.Now.Hour < 7 Then DatoFecha(25) = "Madrugada"
        ' The remaining bands are 7 to 13 Mañana, 14 to 19 Tarde and 20 to 23 Noche.
        If DateTime.Now.Hour >= 7 And DateTime.Now.Hour < 14 Then DatoFecha(25) = "Mañana"
        If DateTime.Now.Hour >= 14 And DateTime.Now.Hour < 20 Then DatoFecha(25) = "Tarde"
        If DateTime.Now.Hour >= 20 And DateTime.Now.Hour <= 24 Then DatoFecha(25) = "Noche"

        Dim os As OperatingSystem
        os = Environment.OSVersion
        Dim v As Version
        v = os.Version
        ' This replaces the week count stored in slot 24, so the title shows the OS version.
        DatoFecha(24) = "Vers:" & v.ToString

        Form1.Text = "Z.K. Publicidad de proximidad BLUETOOTH                                    " & DatoFecha(24)

    End Sub
End Module
