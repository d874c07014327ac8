Imports System.IO

Partial Public Class Form1

    ''' <summary>
    ''' Holds the day's send count for the current phone: ActualizarAgenda loads it from column 7
    ''' (plus one on an accepted send), AgregarAIdentificados sets it to 0, and both write it back
    ''' to column 7.
    ''' </summary>
    Public NroDeEnviosHoy As Integer
    ''' <summary>
    ''' AgregarAIdentificados sets NFila to one past the row that Rows.Add made and writes that row
    ''' at NFila - 1.
    ''' </summary>
    Public NFila As Integer
    Public NCol As Integer
    Public MaxEnvDiarios, MaxEnvSemanales, MaxEnvMensuales, MaxEnvAnuales As Integer
    ''' <summary>
    ''' Holds the rejection count for the current phone, which ActualizarAgenda and
    ''' AgregarAIdentificados write to column 6.
    ''' </summary>
    Public NRechazadosHoyPorElMismoTelefono As Integer

    ''' <summary>
    ''' The in-memory agenda: columns 0 to 10 hold, in order, Re_CReg, Re_NDevice, Re_NMovil,
    ''' Re_RazonSocial, Re_Fecha, Re_Hora, Re_Rechazados, Re_TDiario, Re_TSemanal, Re_TMensual and
    ''' Re_TAnual, as LeerAgenda loads them and GrabarAgenda writes them.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Finds the grid row whose column 1 equals Label27 (trimmed, case-insensitive) and rewrites
    ''' its counters according to SwRechazadoAceptado. 1 adds one to the day, week, month and year
    ''' sends; 2 or 3 adds one to the rejections. With any other value the week, month and year
    ''' locals stay 0, and the two shared counters keep whatever they held before, yet all are still
    ''' written to the row.
    ''' </summary>
    Public Sub ActualizarAgenda()
        Dim mFecha As Date
        Dim mFecha2 As String
        Dim wEnviosAnuales As Integer
        Dim wEnviosSemanales As Integer
        Dim SwExisteTelefono As Integer
        Dim wEnviosMensuales As Integer

        mFecha = Date.Now
        mFecha2 = TimeString
        ' 999999999 means "no row found"; the test below uses >= 9999999, which no real row index
        ' reaches.
        SwExisteTelefono = 999999999

        Dim mContador As Integer
        For mContador = 0 To DataGridView1.Rows.Count - 1
            ' A blank Label27 never matches, so the grid is left untouched when no device is
            ' shown.
            If UCase(Trim(DataGridView1.Rows(mContador).Cells(1).Value)) = Trim(UCase(Label27.Text)) And Trim(Label27.Text) <> "" Then
                ' Here NFila gets the matched row index itself, not one past it as in
                ' AgregarAIdentificados.
                NFila = mContador
                SwExisteTelefono = mContador : Exit For
            End If
        Next


        ' When no row matches, nothing is written; rows for new devices are created by
        ' AgregarAIdentificados.
        If SwExisteTelefono >= 9999999 Then

        Else
            '21.11.2016 solo se actualizan si los rechazó en la misma jornada
            If SwRechazadoAceptado = 1 Then
                ' Example: a row with 2 rejections, 4 today, 9 this week, 20 this month and 50
                ' this year, on an accepted send, becomes 2, 5, 10, 21 and 51.
                NRechazadosHoyPorElMismoTelefono = Val(DataGridView1.Rows(SwExisteTelefono).Cells(6).Value)
                NroDeEnviosHoy = Val(DataGridView1.Rows(SwExisteTelefono).Cells(7).Value) + 1
                wEnviosSemanales = Val(DataGridView1.Rows(SwExisteTelefono).Cells(8).Value) + 1
                wEnviosMensuales = Val(DataGridView1.Rows(SwExisteTelefono).Cells(9).Value) + 1
                wEnviosAnuales = Val(DataGridView1.Rows(SwExisteTelefono).Cells(10).Value) + 1
            End If

            ' Example: the same row on a rejection becomes 3 rejections, with 4, 9, 20 and 50
            ' unchanged.
            If SwRechazadoAceptado = 2 Or SwRechazadoAceptado = 3 Then
                NRechazadosHoyPorElMismoTelefono = Val(DataGridView1.Rows(SwExisteTelefono).Cells(6).Value) + 1
                NroDeEnviosHoy = Val(DataGridView1.Rows(SwExisteTelefono).Cells(7).Value)
                wEnviosSemanales = Val(DataGridView1.Rows(SwExisteTelefono).Cells(8).Value)
                wEnviosMensuales = Val(DataGridView1.Rows(SwExisteTelefono).Cells(9).Value)
                wEnviosAnuales = Val(DataGridView1.Rows(SwExisteTelefono).Cells(10).Value)
            End If


            ' Column 0 is renumbered to the row index, the same value GrabarAgenda uses to build
            ' Re_CReg.
            DataGridView1.Rows(SwExisteTelefono).Cells(0).Value = SwExisteTelefono
            If Trim(DataGridView1.Rows(SwExisteTelefono).Cells(1).Value) = "" Then
                DataGridView1.Rows(SwExisteTelefono).Cells(1).Value = Trim(Label27.Text)
            End If

            If Trim(DataGridView1.Rows(SwExisteTelefono).Cells(2).Value) = "" Then
                DataGridView1.Rows(SwExisteTelefono).Cells(2).Value = "000 000 000"
            End If
            ' A blank device name leaves the old column 3 text in place; otherwise it holds the
            ' name followed by Label54 in parentheses.
            If Trim(NombreDispositivo) <> "" Then
                DataGridView1.Rows(SwExisteTelefono).Cells(3).Value = NombreDispositivo + " (" + Trim(Label54.Text) + ")"
            End If
            ' The date alone, in the current culture's short form, e.g. "21/11/2016"; the record
            ' keeps 10 characters.
            DataGridView1.Rows(SwExisteTelefono).Cells(4).Value = Mid(mFecha.ToShortDateString, 1, 10)
            ' TimeString is the current time of day as text, saved beside the date in column 4.
            DataGridView1.Rows(SwExisteTelefono).Cells(5).Value = mFecha2
            DataGridView1.Rows(SwExisteTelefono).Cells(6).Value = NRechazadosHoyPorElMismoTelefono
            DataGridView1.Rows(SwExisteTelefono).Cells(7).Value = NroDeEnviosHoy
            DataGridView1.Rows(SwExisteTelefono).Cells(8).Value = wEnviosSemanales
            DataGridView1.Rows(SwExisteTelefono).Cells(9).Value = wEnviosMensuales
            DataGridView1.Rows(SwExisteTelefono).Cells(10).Value = wEnviosAnuales
        End If
    End Sub
    ''' <summary>
    ''' Adds a grid row for the device in Label27 unless a row already has it in column 1. Unlike
    ''' ActualizarAgenda, this compares the cell with the untrimmed label and is case-sensitive, so
    ''' "abc" and "ABC" count as different devices.
    ''' </summary>
    Public Sub AgregarAIdentificados()
        'En este procedimiento queda un dispositivo identificado y se debe de almacenar en la agenda
        Dim mFecha As Date
        Dim mFecha2 As String
        Dim wEnviosMensuales As Integer
        Dim wEnviosSemanales As Integer
        Dim wEnviosAnuales As Integer
        mFecha = Date.Now
        mFecha2 = TimeString

        Dim mContador As Integer
        For mContador = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(mContador).Cells(1).Value = Label27.Text And Trim(Label27.Text) <> "" Then
                Exit Sub
            End If
        Next

        ' A new row starts with every counter at zero; the next ActualizarAgenda call for the same
        ' phone adds to these values.
        NRechazadosHoyPorElMismoTelefono = 0    'Es cero porque se adiciona ahora alguien desconocido
        NroDeEnviosHoy = 0      'Es cero porque se adiciona aquí porque no soló va a rechazar sino aceptar
        wEnviosSemanales = 0     'Para revisar en el final
        wEnviosMensuales = 0 'Para revisar en el final
        wEnviosAnuales = 0   'Para revisar en el final

        ' Rows.Add gives the new row's index: with 5 rows it is 5, and NFila becomes 6.
        NFila = DataGridView1.Rows.Add() + 1
        DataGridView1.Rows(NFila - 1).Cells(0).Value = NFila - 1
        ' On a freshly added row these cells are normally empty, so the label text and the
        ' placeholder phone are filled in.
        If Trim(DataGridView1.Rows(NFila - 1).Cells(1).Value) = "" Then
            DataGridView1.Rows(NFila - 1).Cells(1).Value = Trim(Label27.Text)
        End If
        If Trim(DataGridView1.Rows(NFila - 1).Cells(2).Value) = "" Then
            DataGridView1.Rows(NFila - 1).Cells(2).Value = "000 000 000"
        End If
        ' The same name-and-label format as ActualizarAgenda, so both paths leave column 3 looking
        ' alike.
        If Trim(NombreDispositivo) <> "" Then
            DataGridView1.Rows(NFila - 1).Cells(3).Value = NombreDispositivo + " (" + Trim(Label54.Text) + ")"
        End If
        DataGridView1.Rows(NFila - 1).Cells(4).Value = Mid(mFecha.ToShortDateString, 1, 10)
        DataGridView1.Rows(NFila - 1).Cells(5).Value = mFecha2
        DataGridView1.Rows(NFila - 1).Cells(6).Value = NRechazadosHoyPorElMismoTelefono
        DataGridView1.Rows(NFila - 1).Cells(7).Value = NroDeEnviosHoy  'Primero fue cero antes de hacer el proceso con los mesajes 27.08.2016
        DataGridView1.Rows(NFila - 1).Cells(8).Value = wEnviosSemanales
        DataGridView1.Rows(NFila - 1).Cells(9).Value = wEnviosMensuales
        DataGridView1.Rows(NFila - 1).Cells(10).Value = wEnviosAnuales

    End Sub
    ''' <summary>
    ''' Scans DispIdent01.dat record by record for the first active record whose uppercased, trimmed
    ''' Re_NDevice equals ClaveABuscar, and copies its eleven fields as text into DatoRegistro(0) to
    ''' DatoRegistro(10). ClaveABuscar itself is not uppercased or trimmed here, so a key in lower
    ''' case never matches.
    ''' </summary>
    Public Sub BuscarTelefonoYSacarValores()
        Dim mC1 As Integer
        Dim NroRegWork As Integer
        Dim ArchPant As String

        ' A blank key would match any record with a blank device name, so it is replaced by
        ' non-empty text. The replacement stays in ClaveABuscar after the call.
        If Trim(ClaveABuscar) = "" Then
            ClaveABuscar = "Error:Clave sin datos"
        End If
        ArchPant = CarpetaZZ & "\DispIdent01.dat"

        ' Each record is 107 bytes. All three routines that open this file pass the same length,
        ' so they must change together with RegistroArchivoBluetooth.
        NroRegWork = 107
        ' FreeFile gives an unused file number; the check below falls back to 1 if it returns zero
        ' or less.
        mC1 = FreeFile()

        If mC1 <= 0 Then
            mC1 = 1
        End If

        Dim WorKArchivoDispBluetooth As RegistroArchivoBluetooth
        FileOpen(mC1, ArchPant, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, NroRegWork)
        ' Clears exactly the eleven slots filled below, so DatoRegistro needs at least eleven
        ' elements.
        Array.Clear(DatoRegistro, 0, 11)
        Dim mCont As Integer
        mCont = 0
        Do While Not EOF(mC1)
            Dim mCont2 As Integer
            ' Random-access records are numbered from 1, so the zero-based loop counter is shifted
            ' by one.
            mCont2 = mCont + 1
            FileGet(mC1, WorKArchivoDispBluetooth, mCont2)

            ' Only active records (Re_Baja = "NO") are considered. The first match fills
            ' DatoRegistro and closes the file before returning. With no match, DatoRegistro stays
            ' empty, so a device is never judged by the record of the one before it.
            If WorKArchivoDispBluetooth.Re_Baja = "NO" And ClaveABuscar = Trim(UCase(WorKArchivoDispBluetooth.Re_NDevice)) Then
                DatoRegistro(0) = WorKArchivoDispBluetooth.Re_CReg
                DatoRegistro(1) = Trim(WorKArchivoDispBluetooth.Re_NDevice)
                DatoRegistro(2) = Trim(WorKArchivoDispBluetooth.Re_NMovil)
                DatoRegistro(3) = Trim(WorKArchivoDispBluetooth.Re_RazonSocial)
                DatoRegistro(4) = Trim(WorKArchivoDispBluetooth.Re_Fecha)
                DatoRegistro(5) = Trim(WorKArchivoDispBluetooth.Re_Hora)
                DatoRegistro(6) = Trim(WorKArchivoDispBluetooth.Re_Rechazados)
                DatoRegistro(7) = Trim(WorKArchivoDispBluetooth.Re_TDiario)
                DatoRegistro(8) = Trim(WorKArchivoDispBluetooth.Re_TSemanal)
                DatoRegistro(9) = Trim(WorKArchivoDispBluetooth.Re_TMensual)
                DatoRegistro(10) = Trim(WorKArchivoDispBluetooth.Re_TAnual)
                Application.DoEvents()
                FileClose(mC1)

                Exit Sub
            End If
            mCont = mCont + 1
        Loop
        Application.DoEvents()
        FileClose(mC1)

    End Sub
    ''' <summary>
    ''' Rebuilds the grid from DispIdent01.dat, adding one row per record whose Re_Baja is "NO", in
    ''' file order. Opening in Random mode creates the file if it is absent, in which case the loop
    ''' ends at once and the grid stays empty.
    ''' </summary>
    Public Sub LeerAgenda()
        Dim mC1 As Integer
        Dim NroRegWork As Integer
        Dim ArchPant As String

        ArchPant = CarpetaZZ & "\DispIdent01.dat"

        NroRegWork = 107
        mC1 = FreeFile()

        If mC1 <= 0 Then
            mC1 = 1
        End If

        Dim WorKArchivoDispBluetooth As RegistroArchivoBluetooth
        FileOpen(mC1, ArchPant, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, NroRegWork)
        ' The grid is emptied first, so after this call it holds only what is in the file; unsaved
        ' grid changes are lost.
        DataGridView1.Rows.Clear()
        Dim mCont As Integer
        Dim mFila As Integer
        mCont = 0
        Do While Not EOF(mC1)
            Dim mCont2 As Integer
            mCont2 = mCont + 1
            FileGet(mC1, WorKArchivoDispBluetooth, mCont2)
            If WorKArchivoDispBluetooth.Re_Baja = "NO" Then
                ' Only active records get a row, so the row is the one that Rows.Add gives.
                mFila = DataGridView1.Rows.Add()
                DataGridView1.Rows(mFila).Cells(0).Value = Trim(WorKArchivoDispBluetooth.Re_CReg)
                DataGridView1.Rows(mFila).Cells(1).Value = Trim(WorKArchivoDispBluetooth.Re_NDevice)
                DataGridView1.Rows(mFila).Cells(2).Value = Trim(WorKArchivoDispBluetooth.Re_NMovil)
                DataGridView1.Rows(mFila).Cells(3).Value = Trim(WorKArchivoDispBluetooth.Re_RazonSocial)
                DataGridView1.Rows(mFila).Cells(4).Value = Trim(WorKArchivoDispBluetooth.Re_Fecha)
                DataGridView1.Rows(mFila).Cells(5).Value = Trim(WorKArchivoDispBluetooth.Re_Hora)
                DataGridView1.Rows(mFila).Cells(6).Value = Trim(WorKArchivoDispBluetooth.Re_Rechazados)
                DataGridView1.Rows(mFila).Cells(7).Value = Trim(WorKArchivoDispBluetooth.Re_TDiario)
                DataGridView1.Rows(mFila).Cells(8).Value = Trim(WorKArchivoDispBluetooth.Re_TSemanal)
                DataGridView1.Rows(mFila).Cells(9).Value = Trim(WorKArchivoDispBluetooth.Re_TMensual)
                DataGridView1.Rows(mFila).Cells(10).Value = Trim(WorKArchivoDispBluetooth.Re_TAnual)
            End If

            ' DoEvents runs once per record, so the window keeps repainting while a long file
            ' loads.
            Application.DoEvents()
            mCont = mCont + 1
        Loop
        Application.DoEvents()
        FileClose(mC1)
    End Sub
    ''' <summary>
    ''' Rewrites DispIdent01.dat from the grid, putting row i into record i + 1. Rows whose column 2
    ''' is blank are not written, and their record numbers are left unwritten.
    ''' </summary>
    Public Sub GrabarAgenda()
        ' Errors are skipped, but a failed open or write is reported once the file is closed.
        On Error Resume Next
        Dim NroRegWork As Integer
        Dim ArchPant As String
        Dim mArchivoExiste As Boolean
        Dim NombreDeArchivoGrabado As String
        Dim mP1 As String
        Dim mC1 As Integer
        Dim wIntentosPUT As Integer
        Dim mTimerActivo As Boolean
        ArchPant = CarpetaZZ & "\DispIdent01.dat"

        ' The old file is deleted first, so records beyond the current row count from an earlier,
        ' longer agenda do not survive the rewrite.
        mArchivoExiste = File.Exists(ArchPant)
        If mArchivoExiste = True Then
            Kill(ArchPant)
        End If
        NroRegWork = 107
        mC1 = FreeFile()

        If mC1 <= 0 Then
            mC1 = 1
        End If
        Dim WorKArchivoDispBluetooth As RegistroArchivoBluetooth
        FileOpen(mC1, ArchPant, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, NroRegWork)
        Dim mCont2 As Integer
        For mCont2 = 0 To DataGridView1.Rows.Count - 1
            Application.DoEvents()
            ' Rows created by ActualizarAgenda or AgregarAIdentificados get the "000 000 000"
            ' placeholder in column 2, so they pass this test and are saved.
            If Trim(DataGridView1.Rows(mCont2).Cells(2).Value) <> "" Then
                ' Re_CReg is the row index padded to four digits, e.g. row 7 becomes "0007".
                WorKArchivoDispBluetooth.Re_CReg = Format(mCont2, "0000")
                ' Each value is read by moving CurrentCell across the row, which changes the
                ' grid's selection; it ends on the last saved row until the reset at the end of
                ' this routine.
                DataGridView1.CurrentCell = DataGridView1.Rows(mCont2).Cells(1)
                WorKArchivoDispBluetooth.Re_NDevice = DataGridView1.CurrentCell.Value
                DataGridView1.CurrentCell = DataGridView1.Rows(mCont2).Cells(2)
                WorKArchivoDispBluetooth.Re_NMovil = DataGridView1.CurrentCell.Value
                DataGridView1.CurrentCell = DataGridView1.Rows(mCont2).Cells(3)
                WorKArchivoDispBluetooth.Re_RazonSocial = DataGridView1.CurrentCell.Value
                DataGridView1.CurrentCell = DataGridView1.Rows(mCont2).Cells(4)
                WorKArchivoDispBluetooth.Re_Fecha = DataGridView1.CurrentCell.Value
                DataGridView1.CurrentCell = DataGridView1.Rows(mCont2).Cells(5)
                WorKArchivoDispBluetooth.Re_Hora = DataGridView1.CurrentCell.Value
                DataGridView1.CurrentCell = DataGridView1.Rows(mCont2).Cells(6)
                WorKArchivoDispBluetooth.Re_Rechazados = DataGridView1.CurrentCell.Value
                DataGridView1.CurrentCell = DataGridView1.Rows(mCont2).Cells(7)
                WorKArchivoDispBluetooth.Re_TDiario = DataGridView1.CurrentCell.Value
                DataGridView1.CurrentCell = DataGridView1.Rows(mCont2).Cells(8)
                WorKArchivoDispBluetooth.Re_TSemanal = DataGridView1.CurrentCell.Value
                DataGridView1.CurrentCell = DataGridView1.Rows(mCont2).Cells(9)
                WorKArchivoDispBluetooth.Re_TMensual = DataGridView1.CurrentCell.Value
                DataGridView1.CurrentCell = DataGridView1.Rows(mCont2).Cells(10)
                WorKArchivoDispBluetooth.Re_TAnual = DataGridView1.CurrentCell.Value

                ' Every saved record is marked active with "NO", so LeerAgenda and
                ' BuscarTelefonoYSacarValores will read it back.
                WorKArchivoDispBluetooth.Re_Situacion = "000"
                WorKArchivoDispBluetooth.Re_Baja = "NO"
                Application.DoEvents()
                FilePut(mC1, WorKArchivoDispBluetooth, mCont2 + 1)
                Application.DoEvents()
            End If
            Application.DoEvents()
        Next mCont2
        Application.DoEvents()
        FileClose(mC1)
        ' Under On Error Resume Next, Err.Number keeps the last error raised anywhere above, since
        ' nothing in this routine clears it.
        If Err.Number <> 0 Then
            ' The timer waits while the message shows, so its periodic save does not repeat it.
            mTimerActivo = Timer1.Enabled
            Timer1.Stop()
            MsgBox("No se ha podido grabar la agenda " & ArchPant, MsgBoxStyle.Critical, "Agenda")
            Timer1.Enabled = mTimerActivo
        End If
        ' Rows(1) is the second row; with fewer than two rows this raises an error that On Error
        ' Resume Next passes over.
        DataGridView1.CurrentCell = DataGridView1.Rows(1).Cells(1)
        Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Copies DatoFecha(1) to DatoFecha(25) into their text boxes. Between those copies it works
    ''' out the current week's bounds, the week number, the current month's first and last days, and
    ''' the hours, minutes and seconds from DatoFecha(2) to now, all kept in local variables.
    ''' </summary>
    Public Sub CargarfechasDelSistema()
        Dim per As System.Globalization.CultureInfo
        Dim week1 As Date = Date.Now

        Dim PrimerDiaSemana As Date
        Dim UltimoDiaSemana As Date
        Dim FechaInicial As DateTime
        Dim FechaFinal As DateTime


        ' DayOfWeek counts from Sunday = 0, so on a Wednesday (3) this steps back 4 days to the
        ' previous Saturday, and the next line adds 6 to reach Friday.
        PrimerDiaSemana = week1.AddDays(-(week1.DayOfWeek) - 1)
        UltimoDiaSemana = week1.AddDays(-(week1.DayOfWeek) - 1).AddDays(+6)

        TextBox19.Text = DatoFecha(1)
        TextBox10.Text = DatoFecha(2)
        TextBox13.Text = DatoFecha(3)
        TextBox16.Text = DatoFecha(4)
        TextBox15.Text = DatoFecha(5)
        TextBox18.Text = DatoFecha(6)
        TextBox14.Text = DatoFecha(7)
        TextBox11.Text = DatoFecha(8)
        TextBox12.Text = DatoFecha(9)
        TextBox17.Text = DatoFecha(10)
        TextBox20.Text = DatoFecha(11)
        TextBox21.Text = DatoFecha(12)
        TextBox22.Text = DatoFecha(13)
        TextBox23.Text = DatoFecha(14)
        TextBox24.Text = DatoFecha(15)
        TextBox25.Text = DatoFecha(16)
        TextBox26.Text = DatoFecha(17)
        TextBox27.Text = DatoFecha(18)
        TextBox28.Text = DatoFecha(19)
        TextBox29.Text = DatoFecha(20)

        per = System.Globalization.CultureInfo.CurrentCulture
        Dim WeekNumber As Integer
        ' Weeks start on Monday, and week 1 is the first week with at least four days in the new
        ' year.
        WeekNumber = per.Calendar.GetWeekOfYear(DateTime.Today, System.Globalization.CalendarWeekRule.FirstFourDayWeek, System.DayOfWeek.Monday)
        TextBox30.Text = DatoFecha(21)
        Dim ImesAnterior As Integer
        Dim iAnoAnterior As Integer
        ImesAnterior = Now().Month
        iAnoAnterior = Now().Year
        ' Despite the variable names, this is the first day of the current month; the next date
        ' below is that month's last day, e.g. 29 for February 2016.
        FechaInicial = New Date(iAnoAnterior, ImesAnterior, 1)
        TextBox32.Text = DatoFecha(22)
        FechaFinal = New Date(iAnoAnterior, ImesAnterior, Date.DaysInMonth(iAnoAnterior, ImesAnterior))
        TextBox33.Text = DatoFecha(23)


        Dim WeekNumber1 As Integer
        ' With the Jan1 rule the week holding 1 January is week 1, so after subtracting one, a
        ' month starting in that week gives 0.
        WeekNumber1 = DatePart(DateInterval.WeekOfYear, FechaInicial, FirstDayOfWeek.Monday, FirstWeekOfYear.Jan1)
        WeekNumber1 = WeekNumber1 - 1
        Dim WeekNumber2 As Integer
        WeekNumber2 = DatePart(DateInterval.WeekOfYear, FechaFinal, FirstDayOfWeek.Monday, FirstWeekOfYear.Jan1)

        TextBox31.Text = DatoFecha(24)
        TextBox34.Text = DatoFecha(25)

        Dim DateX As Date
        Dim DateA As Date
        Dim DateB As Date
        Dim diferenciaX As Integer
        Dim diferenciaA As Integer
        Dim diferenciaB As Integer

        ' CDate parses DatoFecha(2) with the current culture, so text that is not a date there
        ' raises an exception. The three differences are negative when that date lies in the
        ' future.
        DateX = CDate(DatoFecha(2))
        DateA = DateTime.Now
        DateB = DateA
        diferenciaX = DateDiff(DateInterval.Hour, DateX, DateB)
        diferenciaA = DateDiff(DateInterval.Minute, DateX, DateB)
        diferenciaB = DateDiff(DateInterval.Second, DateX, DateB)
    End Sub
    ''' <summary>
    ''' Deletes the agenda file and empties the grid; if the file does not exist, the grid is left
    ''' as it is.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim mTitulo As String
        Dim mArchExiste As Boolean
        mTitulo = CarpetaZZ & "\DispIdent01.dat"

        mArchExiste = File.Exists(mTitulo)
        If mArchExiste = True Then
            Kill(mTitulo)
            DataGridView1.Rows.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Puts into TextBox8 the selected log line, uppercased, from its first "(" onward. For
    ''' example, "movil (abc)" gives "(ABC)"; a line without "(" is used whole.
    ''' </summary>
    Private Sub lbLog_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbLog.SelectedIndexChanged
        Dim NPos As Integer
        Dim NNombreDispositivo As String
        NPos = InStr(Trim(UCase(lbLog.Text)), "(")
        If NPos > 0 Then
            NNombreDispositivo = Mid(Trim(UCase(lbLog.Text)), NPos)
        Else
            NNombreDispositivo = Trim(UCase(lbLog.Text))
        End If
        TextBox8.Text = NNombreDispositivo
    End Sub
    ''' <summary>
    ''' Hides this form and shows Form2's default instance; this form stays loaded.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        '10.12.2016
        Me.Hide()
        My.Forms.Form2.Show()
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        GrabarConfiguracion()
    End Sub
    ''' <summary>
    ''' Writes fixed default values, one per line, to EoConfigBluetooth.dat from Aux(1) to Aux(11);
    ''' Aux(0) and Aux(12) to Aux(20) are not written. It then writes Aux(11) alone to
    ''' Texto-Config.TXT. StreamWriter replaces any existing file, so earlier settings in both files
    ''' are lost.
    ''' </summary>
    Public Sub InicializarConfiguracion()
        Dim Ref As System.IO.StreamWriter
        Dim Ref2 As IO.StreamWriter
        Dim NomArchExt As String
        Dim Aux(0 To 20) As String
        Dim a As Integer
        Dim mNomArch, mNomArchExpor As String

        mNomArch = CarpetaZZ & "\EoConfigBluetooth.dat"

        ' The folder is created first because StreamWriter cannot create a file in a missing
        ' directory.
        If Not Directory.Exists(CarpetaZZ) Then
            Directory.CreateDirectory(CarpetaZZ)
        End If

        Ref = New System.IO.StreamWriter(mNomArch)
        Aux(1) = "7"
        Aux(2) = "2"
        Aux(3) = "0"
        Aux(4) = "1"
        Aux(5) = "3"
        Aux(6) = "10"  ' HistorialUltimosRegistros
        Aux(7) = "7"
        Aux(8) = "1"
        Aux(9) = "1"
        Aux(10) = "Remitente"
        Aux(11) = "Hola..."

        For a = 1 To 11
            NomArchExt = Trim(Aux(a))
            Ref.WriteLine(NomArchExt)
        Next a
        Ref.Close()

        mNomArchExpor = "Texto-Config.TXT"
        mNomArch = CarpetaZZ & "\" & mNomArchExpor
        Ref2 = New System.IO.StreamWriter(mNomArch)
        ' Aux(11) is the last line of the settings file, and it is written again as the only line
        ' of the text file.
        NomArchExt = Trim(Aux(11))
        Ref2.WriteLine(NomArchExt)
        Ref2.Close()
        Application.DoEvents()
        MsgBox("Estructura creada en la carpeta local " & CarpetaZZ, MsgBoxStyle.Information, Me.AcceptButton)
    End Sub
End Class
