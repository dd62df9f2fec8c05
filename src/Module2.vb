''' <summary>
''' Holds the state the windows share: the lines of the loaded log, the current record split into
''' fields, the header column positions and the settings. LogDateiLaden must run first; it resets
''' and fills the column indexes, picks the separator and makes record 1 current. Other code moves
''' to another record by changing AktuellerDatensatz and splitting SatzArray again, as Karte's timer
''' does. FülleEnergieAnzeige then writes SatzArray into the Energie window, treating a column index
''' of 0 as a missing column.
''' </summary>
Module Module2
    ' Die Logdatei: Zeilen (0 = Kopfzeile), Anzahl der Datensätze und der aktuelle Datensatz
    Public slines() As String
    ''' <summary>
    ''' Every index field starts at 0, so lookups made before any log is loaded all land on this one
    ''' empty field instead of running out of range.
    ''' </summary>
    Public SatzArray() As String = {""}   'vor dem ersten Log ein leerer Datensatz
    ''' <summary>
    ''' Count of data lines, slines(1) to slines(AnzahlDatensaetze), without the header and without
    ''' one trailing empty line.
    ''' </summary>
    Public AnzahlDatensaetze As Integer
    ''' <summary>
    ''' Index into slines, so 1 is the first record.
    ''' </summary>
    Public AktuellerDatensatz As Integer
    Public Trenner As String = ","
    ' Anzahl der Akkuzellen und Einheit der Geschwindigkeit
    Public Multiplikator As Integer
    ''' <summary>
    ''' Unit taken from the parentheses of the speed column, e.g. "mph". It keeps its previous value
    ''' when a log has no speed column.
    ''' </summary>
    Public LaeG As String = ""

    ' Spaltennummern in der Kopfzeile, 0 = Spalte fehlt
    Public index_time, index_Speed, index_altitude, index_latitude, index_longitude As Integer
    Public index_battery_cell1, index_battery_cell2, index_battery_cell3, index_battery_cell4, index_battery_cell5, index_battery_cell6 As Integer
    Public index_currentVoltage, index_currentCurrent, index_batteryTemperature, index_fullChargeCapacity, index_lifetimeRemaining As Integer
    Public index_numberOfDischarges, index_serialNumber, index_serialNumber2, index_serialNumberLegacy, index_productDate As Integer

    Public sAppPath As String   'Programmordner ohne "\" am Ende
    ''' <summary>
    ''' True while Karte plays. Play sets it; Pause clears it, including the pause its timer
    ''' triggers after the last record.
    ''' </summary>
    Public Animationsstatus As Boolean
    Public IniSpeichernFlag As Boolean

    ' Einstellungen (Ini-Datei im Programmordner und Dialog Setting)
    Public var_Logpfad, var_KMLGPXpfad, var_Datenbankpfad As String
    ''' <summary>
    ''' Kept as text, as they stand in the Ini file and in the settings text boxes.
    ''' </summary>
    Public var_feet_faktor, var_mph_faktor, var_Fahrenheit_faktor As String
    Public var_Limits_maxHöhe, var_Limits_maxWeite, var_Limits_GoHoHöhe, var_Limits_LowBatteryLevel, var_Limits_CriticalBatteryLevel, var_Limits_CriticalBatteryTemperatur As String
    Public var_Marker_WeitesteEntf, var_Marker_HoechsteHoehe, var_Marker_SchnellsteSpeed As Boolean
    Public var_MapMove, var_MapDoppelklick, var_PolygoneAktiv, var_FadenkreuzEinblenden, var_InkognitoModus, var_Germanformat, Var_FGr As Boolean
    Public var_PfadBreite, var_ort, var_minSatelliten As String
    ''' <summary>
    ''' Stored in the Ini as ToArgb integers.
    ''' </summary>
    Public var_PenFarbe, var_KreuzFarbe As Color
    Public var_W_AkkuTemp1, var_W_AkkuTemp2, var_K_AkkuTemp1, var_K_AkkuTemp2, var_Wk_AkkuTemp, var_Kk_AkkuTemp As String
    Public var_W_AkkuLebenszyk1, var_W_AkkuLebenszyk2, var_K_AkkuLebenszyk1 As String
    Public var_W_VoltSpread1, var_W_VoltSpread2, var_K_VoltSpread1, var_K_VoltSpread2 As String
    Public var_W_AkkuCapacity, var_K_AkkuCapacity, var_W_AkkuCellSp, var_K_AkkuCellSp As String

    ''' <summary>
    ''' Liest eine Logdatei über das Hauptfenster ein und ermittelt Trenner, Spalten, Zellenzahl
    ''' und den ersten Datensatz.
    ''' </summary>
    Public Sub LogDateiLaden(ByVal Datei As String)
        ' The text goes through the main window's text box, and GetTxTLines then returns that
        ' box's lines. Accessing Haubtfenster creates its default instance if needed.
        Haubtfenster.LogDateiBehälter.Text = GetFileContents(Datei)
        slines = GetTxTLines(Haubtfenster.LogDateiBehälter)
        AnzahlDatensaetze = slines.Length - 1
        ' Drops one trailing empty line, so a header-only file that ends in a line break gives 0.
        If slines(AnzahlDatensaetze).Trim = "" Then AnzahlDatensaetze -= 1
        Trenner = If(slines(0).Contains(";"), ";", ",")

        ' Reset so that columns of a previous log don't stay set when the new header lacks them.
        index_time = 0 : index_Speed = 0 : index_altitude = 0 : index_latitude = 0 : index_longitude = 0
        index_battery_cell1 = 0 : index_battery_cell2 = 0 : index_battery_cell3 = 0 : index_battery_cell4 = 0 : index_battery_cell5 = 0 : index_battery_cell6 = 0
        index_currentVoltage = 0 : index_currentCurrent = 0 : index_batteryTemperature = 0 : index_fullChargeCapacity = 0 : index_lifetimeRemaining = 0
        index_numberOfDischarges = 0 : index_serialNumber = 0 : index_serialNumber2 = 0 : index_serialNumberLegacy = 0 : index_productDate = 0

        Dim Spalten() As String = Split(slines(0), Trenner)
        For i As Integer = 0 To Spalten.Length - 1
            ' "speed(mph)" -> Name "speed", Einheit "mph"
            Dim Teile() As String = Spalten(i).Split("("c, ")"c)
            ' Names match regardless of case or surrounding spaces, so "SPEED(km/h)" is found. If
            ' a name repeats, the last column wins.
            Select Case Teile(0).Trim.ToLower
                Case "time" : index_time = i
                ' The unit keeps its case. A name without parentheses gives a single part and an
                ' empty unit.
                Case "speed" : index_Speed = i : LaeG = If(Teile.Length > 1, Teile(1), "")
                Case "altitude" : index_altitude = i
                Case "latitude" : index_latitude = i
                Case "longitude" : index_longitude = i
                Case "voltagecell1" : index_battery_cell1 = i
                Case "voltagecell2" : index_battery_cell2 = i
                Case "voltagecell3" : index_battery_cell3 = i
                Case "voltagecell4" : index_battery_cell4 = i
                Case "voltagecell5" : index_battery_cell5 = i
                Case "voltagecell6" : index_battery_cell6 = i
                Case "currentvoltage" : index_currentVoltage = i
                Case "currentcurrent" : index_currentCurrent = i
                Case "batterytemperature" : index_batteryTemperature = i
                Case "fullchargecapacity" : index_fullChargeCapacity = i
                Case "lifetimeremaining" : index_lifetimeRemaining = i
                Case "numberofdischarges" : index_numberOfDischarges = i
                Case "serialnumber" : index_serialNumber = i
                Case "serialnumber2" : index_serialNumber2 = i
                Case "serialnumberlegacy" : index_serialNumberLegacy = i
                Case "productdate" : index_productDate = i
            End Select
        Next

        ' Der erste Datensatz ist der aktuelle (ohne Datensätze ein leerer); seine Zellen mit
        ' Spannung ergeben den Multiplikator.
        Multiplikator = 0
        AktuellerDatensatz = 1
        ' Sized to the header so that every index found is in range even without records; its
        ' elements are Nothing.
        ReDim SatzArray(Spalten.Length - 1)
        If AnzahlDatensaetze > 0 Then
            SatzArray = Split(slines(1), Trenner)
            For Each Zelle As Integer In {index_battery_cell1, index_battery_cell2, index_battery_cell3, index_battery_cell4, index_battery_cell5, index_battery_cell6}
                ' Counts the cell columns whose value in record 1 is above 0; for
                ' 3800;3810;3820;3830;0;0 that is 4.
                If Zelle > 0 AndAlso Val(SatzArray(Zelle)) > 0 Then Multiplikator += 1
            Next
        End If
    End Sub

    ''' <summary>
    ''' Füllt das Fenster Energie mit den Akkuwerten des aktuellen Datensatzes. Fehlt eine Spalte,
    ''' bleibt ihr Label wie es ist.
    ''' </summary>
    Public Sub FülleEnergieAnzeige()
        ' Without records nothing is written, and the labels keep what the window itself shows.
        If AnzahlDatensaetze = 0 Then Exit Sub
        With Energie
            ' Zellen and Spalten run in parallel: position z pairs the label of cell z+1 with that
            ' cell's column.
            Dim Zellen() As Label = {.Label200, .Label198, .Label196, .Label192, .Label380, .Label382}
            Dim Spalten() As Integer = {index_battery_cell1, index_battery_cell2, index_battery_cell3, index_battery_cell4, index_battery_cell5, index_battery_cell6}
            Dim Summe, MaxZelle As Double
            Dim Zusammenbruch As Boolean = False
            ' A missing column leaves its label unchanged and adds nothing to the sum or maximum.
            ' A 0 V reading counts as an unused cell, not a collapse.
            For z As Integer = 0 To 5
                If Spalten(z) > 0 Then
                    ' Log values are in millivolts, so 4100 gives 4.10 V.
                    Dim Volt As Double = Val(SatzArray(Spalten(z))) / 1000
                    Zellen(z).Text = Format(Volt, "0.00")
                    Summe += Volt
                    MaxZelle = Math.Max(MaxZelle, Volt)
                    ' Unter 3,3 V, der kritischen Linie von Stat_Energie, bricht die Spannung zusammen
                    If Volt > 0 And Volt < 3.3 Then Zusammenbruch = True
                End If
            Next
            ' For cells of 4.10 to 4.15 V the pack sum is 24.75.
            .Label166.Text = Format(Summe, "0.00")
            ' The sum is rounded and clamped into the bar's range: 24.75 shows 25, while 8.8
            ' rounds to 9 and is cut to a maximum of 8.
            .ProgressBar8.Value = Math.Max(.ProgressBar8.Minimum, Math.Min(.ProgressBar8.Maximum, CInt(Math.Round(Summe))))
            .Label152.Text = Format(MaxZelle, "0.00")

            ' Converts mV to V; the next line converts mA to A, e.g. -2000 becomes -2.00.
            If index_currentVoltage > 0 Then .Label3.Text = Format(Val(SatzArray(index_currentVoltage)) / 1000, "0.00")
            If index_currentCurrent > 0 Then .Label1.Text = Format(Val(SatzArray(index_currentCurrent)) / 1000, "0.00")
            If index_currentVoltage > 0 And index_currentCurrent > 0 Then
                ' Power in W: 24.75 V times -2.00 A gives -49.50, with the sign following the
                ' current.
                .Label9.Text = Format(Val(SatzArray(index_currentVoltage)) / 1000 * Val(SatzArray(index_currentCurrent)) / 1000, "0.00")
            End If
            If index_batteryTemperature > 0 Then .Label194.Text = SatzArray(index_batteryTemperature)
            If index_fullChargeCapacity > 0 Then .Label148.Text = SatzArray(index_fullChargeCapacity)
            If index_lifetimeRemaining > 0 Then .Label228.Text = SatzArray(index_lifetimeRemaining)
            If index_numberOfDischarges > 0 Then .Label164.Text = SatzArray(index_numberOfDischarges)
            If index_serialNumber > 0 Then .Label154.Text = SatzArray(index_serialNumber)
            If index_serialNumber2 > 0 Then .Label168.Text = SatzArray(index_serialNumber2)
            If index_serialNumberLegacy > 0 Then .Label7.Text = SatzArray(index_serialNumberLegacy)
            If index_productDate > 0 Then
                ' Gepackt: Tag + Monat * 32 + (Jahr - 1980) * 512
                Dim Datum As Long = Val(SatzArray(index_productDate))
                .Label5.Text = SatzArray(index_productDate)
                ' 20207 Mod 32 = 15 is the day, (20207 \ 32) Mod 16 = 631 Mod 16 = 7 is the month,
                ' and 20207 \ 512 = 39 plus 1980 is the year, giving 15.07.2019.
                .Label158.Text = Format(Datum Mod 32, "00") & "." & Format((Datum \ 32) Mod 16, "00") & "." & (Datum \ 512 + 1980)
            End If

            ' This runs for every record shown, so the symbol is hidden again as soon as the
            ' current record has no cell below 3.3 V.
            If Zusammenbruch Then
                .Timer1.Start()
            Else
                .Timer1.Stop()
                .Spannungszusammenbruch.Visible = False
            End If
        End With
    End Sub

End Module
