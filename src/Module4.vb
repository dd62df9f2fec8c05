''' <summary>
''' Keeps the program's settings in step across three places: a key=value INI file in the
''' application folder, a set of shared variables, and the controls of the settings dialog
''' `Setting`. LoadIni reads the file into the variables and then calls
''' VariablenwerteDenObjektenZuordnen to copy them into the dialog. ObjektwerteDenVariablenZuordnen
''' copies the dialog back into the variables, closes the dialog and raises IniSpeichernFlag.
''' Ini_Speichern writes the variables to the file and, when the map window `Karte` is visible,
''' applies some of them to it at once. IniSpeichernFlag is True while the variables hold values the
''' file does not have yet.
''' </summary>
Module Module4

    ''' <summary>
    ''' Rewrites the whole INI file from the current variables and, on success, pushes the
    ''' map-related settings to the open map window.
    ''' </summary>
    Public Sub Ini_Speichern()
        'eventuelle lücken mit Standardwerten auffüllen
        If var_feet_faktor = "" Then var_feet_faktor = "0.3048"
        If var_mph_faktor = "" Then var_mph_faktor = "1.6093"
        If var_Fahrenheit_faktor = "" Then var_Fahrenheit_faktor = "33.8"

        Try

            ''------ als ini speichern-------------------------

            'Feetfaktor=0.3048    'wird benötigt um die Höhe der Aufstiegsrate (in Feet pro Sekunde) anzeigen zu können
            Debug.WriteLine(sAppPath & "\GPSLogAnalyzerLitchi.Ini")
            ' FileMode.Create creates the file or truncates an existing one, so every key is
            ' written again on each save and nothing from the old file is kept.
            Dim zeFilestreamout As New System.IO.FileStream(sAppPath & "\GPSLogAnalyzerLitchi.Ini",
                                                IO.FileMode.Create)
            Dim zeWriter As New IO.StreamWriter(zeFilestreamout)
            ' The layout is a title line, bracketed section headers and key=value lines; LoadIni
            ' looks only for the keys, so the title, headers, blank lines and key order have no
            ' effect when reading.
            zeWriter.WriteLine("GPS LogAnalyzer Einstellungen.")
            zeWriter.WriteLine("")
            zeWriter.WriteLine("[Verzeichnisse]")
            zeWriter.WriteLine("Logverzeichnis=" & (var_Logpfad))
            zeWriter.WriteLine("KMLGPXVerzeichnis=" & (var_KMLGPXpfad))
            zeWriter.WriteLine("DBVerzeichnis=" & (var_Datenbankpfad))
            zeWriter.WriteLine("Fenstergroesse=" & (Var_FGr))
            zeWriter.WriteLine("")
            zeWriter.WriteLine("[Umrechnungsfaktoren]")
            ' LoadIni reads this back by cutting off the key's length: "FEETFAKTOR=0.3048" has 17
            ' characters, the key has 11, so the last 6 give "0.3048".
            zeWriter.WriteLine("Feetfaktor=" & (var_feet_faktor))
            zeWriter.WriteLine("Speedfaktor=" & (var_mph_faktor))
            zeWriter.WriteLine("Fahrenheitsfaktor=" & (var_Fahrenheit_faktor))
            zeWriter.WriteLine("")
            zeWriter.WriteLine("[Limits]")
            zeWriter.WriteLine("Limits_maxHöhe=" & (var_Limits_maxHöhe))
            zeWriter.WriteLine("Limits_maxWeite=" & (var_Limits_maxWeite))
            zeWriter.WriteLine("Limits_GoHoHöhe=" & (var_Limits_GoHoHöhe))
            zeWriter.WriteLine("Limits_LowBatteryLevel=" & (var_Limits_LowBatteryLevel))
            zeWriter.WriteLine("Limits_CriticalBatteryLevel=" & (var_Limits_CriticalBatteryLevel))
            zeWriter.WriteLine("Limits_CriticalBatteryTemperatur=" & (var_Limits_CriticalBatteryTemperatur))
            zeWriter.WriteLine("")
            zeWriter.WriteLine("[Marker]")
            zeWriter.WriteLine("Marker2=" & (var_Marker_WeitesteEntf))
            zeWriter.WriteLine("Marker3=" & (var_Marker_HoechsteHoehe))
            zeWriter.WriteLine("Marker4=" & (var_Marker_SchnellsteSpeed))
            zeWriter.WriteLine("")
            ' These two keys sit under the [Marker] header but are read by key name alone, so the
            ' section they appear in does not matter.
            zeWriter.WriteLine("PlayMap=" & (var_MapMove))
            zeWriter.WriteLine("MapDoppelklick=" & (var_MapDoppelklick))
            zeWriter.WriteLine("")
            zeWriter.WriteLine("[Fadenkreuz]")
            zeWriter.WriteLine("FlugPfadAktive=" & (var_PolygoneAktiv))
            zeWriter.WriteLine("PfadBreite=" & (var_PfadBreite))
            ' ToArgb gives a signed 32-bit integer (opaque red is -65536), which LoadIni turns
            ' back into a colour with Color.FromArgb(CInt(...)).
            zeWriter.WriteLine("PenFarbe=" & (var_PenFarbe.ToArgb().ToString()))
            zeWriter.WriteLine("KreuzFarbe=" & (var_KreuzFarbe.ToArgb().ToString))
            zeWriter.WriteLine("FadenkreuzEinblenden=" & (var_FadenkreuzEinblenden))
            zeWriter.WriteLine("")
            zeWriter.WriteLine("StartOrt=" & (var_ort))
            zeWriter.WriteLine("InkognitoModus=" & (var_InkognitoModus))
            zeWriter.WriteLine("GermanFormat=" & (var_Germanformat))
            zeWriter.WriteLine("")
            zeWriter.WriteLine("[Warnungen]")
            zeWriter.WriteLine("W_AkkuTemp1=" & (var_W_AkkuTemp1))
            zeWriter.WriteLine("W_AkkuTemp2=" & (var_W_AkkuTemp2))
            zeWriter.WriteLine("K_AkkuTemp1=" & (var_K_AkkuTemp1))
            zeWriter.WriteLine("K_AkkuTemp2=" & (var_K_AkkuTemp2))
            zeWriter.WriteLine("WK_AkkuTemp=" & (var_Wk_AkkuTemp))
            zeWriter.WriteLine("KK_AkkuTemp=" & (var_Kk_AkkuTemp))
            zeWriter.WriteLine("K_Sats=" & (var_minSatelliten))
            zeWriter.WriteLine("W_AkkuLebenszyk1=" & (var_W_AkkuLebenszyk1))
            zeWriter.WriteLine("W_AkkuLebenszyk2=" & (var_W_AkkuLebenszyk2))
            zeWriter.WriteLine("K_AkkuLebenszyk1=" & (var_K_AkkuLebenszyk1))
            zeWriter.WriteLine("W_VoltSpread1=" & (var_W_VoltSpread1))
            zeWriter.WriteLine("W_VoltSpread2=" & (var_W_VoltSpread2))
            zeWriter.WriteLine("K_VoltSpread1=" & (var_K_VoltSpread1))
            zeWriter.WriteLine("K_VoltSpread2=" & (var_K_VoltSpread2))
            zeWriter.WriteLine("W_AkkuCapacity=" & (var_W_AkkuCapacity))
            zeWriter.WriteLine("K_AkkuCapacity=" & (var_K_AkkuCapacity))
            zeWriter.WriteLine("W_AkkuCellSp=" & (var_W_AkkuCellSp))
            zeWriter.WriteLine("K_AkkuCellSp=" & (var_K_AkkuCellSp))

            ' Closing the StreamWriter flushes its buffer and closes the underlying FileStream;
            ' until this line the text may not be on disk.
            zeWriter.Close()

            ' Changes reach the map window only while it is shown; otherwise it sees the new
            ' values only when it reads the variables itself.
            If Karte.Visible = True Then
                With Karte
                    .CheckBox2.Checked = var_FadenkreuzEinblenden
                    .GMapControl.CanDragMap = var_MapMove
                    .CheckBox1.Checked = var_PolygoneAktiv
                    ' With double-click enabled, one of two map buttons is clicked in code, chosen
                    ' by Animationsstatus: Button1 when it is False, Button10 when it is True.
                    If var_MapDoppelklick = True Then
                        If Animationsstatus = False Then
                            .Button1.PerformClick()
                        Else
                            .Button10.PerformClick()

                        End If
                    End If
                    ' Incognito mode hides both labels and turning it off shows them again, so the
                    ' labels always match the current setting after a save.
                    If var_InkognitoModus = True Then
                        .Label221.Visible = False
                        .Label222.Visible = False
                    Else
                        .Label221.Visible = True
                        .Label222.Visible = True
                    End If
                End With
            End If
            ' Reached only when the file was written and the map updated, so the flag is cleared
            ' only after a complete save.
            IniSpeichernFlag = False
        Catch ex As Exception
            MsgBox("Fehler beim schreiben der Ini-Datei!" & vbNewLine & ex.ToString, MsgBoxStyle.Exclamation)

            Debug.WriteLine(ex.ToString)
            ' On any failure, including one in the map update after the file was closed, the flag
            ' stays True and the settings still count as unsaved.
            IniSpeichernFlag = True
        End Try
    End Sub

    ''' <summary>
    ''' Reads the INI file line by line into the shared variables and then copies them into the
    ''' settings dialog; keys missing from the file leave their variables unchanged.
    ''' </summary>
    Public Sub LoadIni()
        ' Einstellungen aus Ini laden

        Try
            Dim strZeile As String

            ' FileMode.Open throws when the file does not exist; the empty Catch then ends the
            ' method quietly, so the variables and the dialog keep their earlier values.
            Dim ini As New System.IO.FileStream(sAppPath & "\GPSLogAnalyzerLitchi.Ini", System.IO.FileMode.Open)
            Dim iniR As New System.IO.StreamReader(ini)
            strZeile = ""
            ' Peek returns -1 once no characters are left, so every line, including the last, is
            ' read.
            Do Until iniR.Peek = -1
                ' Both the line and each key are upper-cased before matching, so key case in the
                ' file does not matter; the values come back upper-cased too, including paths and
                ' StartOrt.
                strZeile = UCase(iniR.ReadLine())   'und alles in Grossbuchstaben

                ' InStr finds the key anywhere in the line and the first matching branch wins, so
                ' a new key whose text contains an existing key must be tested before that key.
                If InStr(strZeile, UCase("KMLGPXVerzeichnis=")) Then
                    ' Right keeps the last Len(line) minus Len(key) characters, which is the value
                    ' when the key starts the line: "KMLGPXVERZEICHNIS=C:\KML" has 24 characters,
                    ' minus 18 gives "C:\KML".
                    var_KMLGPXpfad = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("KMLGPXVerzeichnis="))
                ElseIf InStr(strZeile, UCase("Logverzeichnis=")) Then
                    var_Logpfad = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("Logverzeichnis="))
                ElseIf InStr(strZeile, UCase("DBverzeichnis=")) Then
                    var_Datenbankpfad = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("DBverzeichnis="))
                ElseIf InStr(strZeile, UCase("Speedfaktor=")) Then
                    var_mph_faktor = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("Speedfaktor="))
                ElseIf InStr(strZeile, UCase("Feetfaktor=")) Then
                    var_feet_faktor = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("Feetfaktor="))
                ElseIf InStr(strZeile, UCase("Fahrenheitsfaktor=")) Then
                    var_Fahrenheit_faktor = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("Fahrenheitsfaktor="))

                ElseIf InStr(strZeile, UCase("Limits_maxHöhe=")) Then
                    ' UCase maps "ö" to "Ö" without changing the length, so the cut-off length
                    ' from the mixed-case key still fits the upper-cased line.
                    var_Limits_maxHöhe = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("Limits_maxHöhe="))
                ElseIf InStr(strZeile, UCase("Limits_maxWeite=")) Then
                    var_Limits_maxWeite = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("Limits_maxWeite="))
                ElseIf InStr(strZeile, UCase("Limits_GoHoHöhe=")) Then
                    var_Limits_GoHoHöhe = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("Limits_GoHoHöhe="))
                ElseIf InStr(strZeile, UCase("Limits_LowBatteryLevel=")) Then
                    var_Limits_LowBatteryLevel = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("Limits_LowBatteryLevel="))
                ElseIf InStr(strZeile, UCase("Limits_CriticalBatteryLevel=")) Then
                    var_Limits_CriticalBatteryLevel = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("Limits_CriticalBatteryLevel="))

                ElseIf InStr(strZeile, UCase("Marker2=")) Then
                    var_Marker_WeitesteEntf = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("Marker2="))
                ElseIf InStr(strZeile, UCase("Marker3=")) Then
                    var_Marker_HoechsteHoehe = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("Marker3="))
                ElseIf InStr(strZeile, UCase("Marker4=")) Then
                    var_Marker_SchnellsteSpeed = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("Marker4="))
                ElseIf InStr(strZeile, UCase("PlayMap=")) Then
                    var_MapMove = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("PlayMap="))
                ElseIf InStr(strZeile, UCase("MapDoppelklick=")) Then
                    var_MapDoppelklick = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("MapDoppelklick="))
                ElseIf InStr(strZeile, UCase("InkognitoModus=")) Then
                    var_InkognitoModus = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("InkognitoModus="))
                ElseIf InStr(strZeile, UCase("GermanFormat=")) Then
                    var_Germanformat = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("GermanFormat="))

                ElseIf InStr(strZeile, UCase("FlugPfadAktive=")) Then
                    var_PolygoneAktiv = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("FlugPfadAktive="))

                ElseIf InStr(strZeile, UCase("Fenstergroesse=")) Then
                    Var_FGr = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("Fenstergroesse="))
                ElseIf InStr(strZeile, UCase("PfadBreite=")) Then
                    var_PfadBreite = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("PfadBreite="))

                ElseIf InStr(strZeile, UCase("PenFarbe=")) Then
                    Dim Tmp_strZeile As String = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("PenFarbe="))
                    ' CInt throws on a value that is not a whole number; the exception leaves the
                    ' loop, so later lines are not read and the dialog is not updated.
                    var_PenFarbe = Color.FromArgb(CInt(Tmp_strZeile))
                ElseIf InStr(strZeile, UCase("KreuzFarbe=")) Then
                    Dim Tmp_strZeile As String = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("KreuzFarbe="))
                    var_KreuzFarbe = Color.FromArgb(CInt(Tmp_strZeile))
                ElseIf InStr(strZeile, UCase("FadenkreuzEinblenden=")) Then
                    var_FadenkreuzEinblenden = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("FadenkreuzEinblenden="))

                ElseIf InStr(strZeile, UCase("Limits_CriticalBatteryTemperatur=")) Then
                    var_Limits_CriticalBatteryTemperatur = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("Limits_CriticalBatteryTemperatur="))

                ElseIf InStr(strZeile, UCase("StartOrt=")) Then
                    var_ort = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("StartOrt="))

                ElseIf InStr(strZeile, UCase("W_AkkuTemp1=")) Then
                    var_W_AkkuTemp1 = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("W_AkkuTemp1="))
                ElseIf InStr(strZeile, UCase("K_AkkuTemp1=")) Then
                    var_K_AkkuTemp1 = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("K_AkkuTemp1="))
                ElseIf InStr(strZeile, UCase("W_AkkuTemp2=")) Then
                    var_W_AkkuTemp2 = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("W_AkkuTemp2="))
                ElseIf InStr(strZeile, UCase("K_AkkuTemp2=")) Then
                    var_K_AkkuTemp2 = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("K_AkkuTemp2="))

                ElseIf InStr(strZeile, UCase("WK_AkkuTemp=")) Then
                    var_Wk_AkkuTemp = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("WK_AkkuTemp="))
                ElseIf InStr(strZeile, UCase("KK_AkkuTemp=")) Then
                    var_Kk_AkkuTemp = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("KK_AkkuTemp="))

                ElseIf InStr(strZeile, UCase("K_Sats=")) Then
                    var_minSatelliten = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("K_Sats="))

                ElseIf InStr(strZeile, UCase("W_AkkuLebenszyk1=")) Then
                    var_W_AkkuLebenszyk1 = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("W_AkkuLebenszyk1="))
                ElseIf InStr(strZeile, UCase("W_AkkuLebenszyk2=")) Then
                    var_W_AkkuLebenszyk2 = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("W_AkkuLebenszyk2="))
                ElseIf InStr(strZeile, UCase("K_AkkuLebenszyk1=")) Then
                    var_K_AkkuLebenszyk1 = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("K_AkkuLebenszyk1="))

                ElseIf InStr(strZeile, UCase("W_VoltSpread1=")) Then
                    var_W_VoltSpread1 = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("W_VoltSpread1="))
                ElseIf InStr(strZeile, UCase("K_VoltSpread1=")) Then
                    var_K_VoltSpread1 = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("K_VoltSpread1="))
                ElseIf InStr(strZeile, UCase("W_VoltSpread2=")) Then
                    var_W_VoltSpread2 = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("W_VoltSpread2="))
                ElseIf InStr(strZeile, UCase("K_VoltSpread2=")) Then
                    var_K_VoltSpread2 = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("K_VoltSpread2="))

                ElseIf InStr(strZeile, UCase("W_AkkuCapacity=")) Then
                    var_W_AkkuCapacity = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("W_AkkuCapacity="))
                ElseIf InStr(strZeile, UCase("K_AkkuCapacity=")) Then
                    var_K_AkkuCapacity = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("K_AkkuCapacity="))

                ElseIf InStr(strZeile, UCase("W_AkkuCellSp=")) Then
                    var_W_AkkuCellSp = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("W_AkkuCellSp="))
                ElseIf InStr(strZeile, UCase("K_AkkuCellSp=")) Then
                    var_K_AkkuCellSp = Microsoft.VisualBasic.Right(strZeile, Len(strZeile) - Len("K_AkkuCellSp="))

                End If
            Loop
            iniR.Close()
            ' Runs only when the whole file was read without an exception, so the dialog shows
            ' exactly what was loaded plus the defaults filled in there.
            VariablenwerteDenObjektenZuordnen()

        Catch ex As Exception
            'An exception has been thrown
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Copies every settings-dialog control into its shared variable, then closes the dialog and
    ''' marks the settings as not yet saved.
    ''' </summary>
    Public Sub ObjektwerteDenVariablenZuordnen()
        'Wird aktiv wenn die einstell dialog fenster beendet wird,
        'die Werte in die Objekte eingetragen wurden
        'oder die Ini geladen wurde, deswegen leicht string etnfernen.
        With Setting  'wir übertragen die Werte in unsere Variablen bevor wir sie prüfen oder eintragen.
            Try
                var_Logpfad = .TextBox1.Text
                var_KMLGPXpfad = .TextBox8.Text
                var_Datenbankpfad = .TextBox2.Text
                var_feet_faktor = .TextBox6.Text
                var_mph_faktor = .TextBox7.Text
                var_Fahrenheit_faktor = .TextBox15.Text

                var_MapDoppelklick = .CheckBox16.Checked
                var_MapMove = .CheckBox13.Checked
                ' Check boxes give Booleans, which Ini_Speichern writes as "True" or "False".
                Var_FGr = .Fenstergroesse.Checked

                var_Marker_WeitesteEntf = .CheckBox5.Checked
                var_Marker_HoechsteHoehe = .CheckBox6.Checked
                var_Marker_SchnellsteSpeed = .CheckBox7.Checked

                ' The "#0" format gives a whole number with at least one digit, for example 3
                ' gives "3"; VariablenwerteDenObjektenZuordnen reads it back with Val.
                var_PfadBreite = Format(.NumericUpDown1.Value, "#0")
                ' Both colours are kept as the BackColor of a label in the dialog rather than in a
                ' separate field.
                var_PenFarbe = .Label25.BackColor
                var_PolygoneAktiv = .CheckBox15.Checked
                var_KreuzFarbe = .Label26.BackColor
                var_FadenkreuzEinblenden = .CheckBox2.Checked

                var_InkognitoModus = .CheckBox1.Checked
                var_Germanformat = .CheckBox3.Checked

                var_W_AkkuTemp1 = .TextBox10.Text
                var_K_AkkuTemp1 = .TextBox34.Text
                var_W_AkkuTemp2 = .TextBox18.Text
                var_K_AkkuTemp2 = .TextBox23.Text
                var_Wk_AkkuTemp = .TextBox43.Text
                var_Kk_AkkuTemp = .TextBox42.Text
                var_W_AkkuLebenszyk1 = .TextBox13.Text
                var_W_AkkuLebenszyk2 = .TextBox36.Text
                var_K_AkkuLebenszyk1 = .TextBox35.Text
                var_W_VoltSpread1 = .TextBox14.Text
                var_W_VoltSpread2 = .TextBox40.Text
                var_K_VoltSpread1 = .TextBox45.Text
                var_K_VoltSpread2 = .TextBox44.Text

                var_W_AkkuCapacity = .TextBox20.Text
                var_K_AkkuCapacity = .TextBox39.Text
                var_W_AkkuCellSp = .TextBox21.Text
                var_K_AkkuCellSp = .TextBox38.Text

                var_Limits_CriticalBatteryTemperatur = .TextBox28.Text
                var_Limits_CriticalBatteryLevel = .TextBox29.Text
                var_Limits_LowBatteryLevel = .TextBox30.Text
                var_Limits_GoHoHöhe = .TextBox31.Text
                var_Limits_maxHöhe = .TextBox32.Text
                var_Limits_maxWeite = .TextBox33.Text
                ' Set only after every control was copied, so a failure part-way leaves the flag
                ' False; Ini_Speichern clears it again after writing the file.
                IniSpeichernFlag = True
                ' The dialog closes only when the copy succeeded; on an exception it stays open.
                .Close()    'danach schliessen
            Catch ex As Exception
                IniSpeichernFlag = False
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Fills empty paths and factors with defaults, then copies the shared variables into the
    ''' controls of the settings dialog; the control-to-variable pairs must match those in
    ''' ObjektwerteDenVariablenZuordnen, or values swap fields on the round trip.
    ''' </summary>
    Public Sub VariablenwerteDenObjektenZuordnen()
        'Wird aktiv wenn die einstell dialog fenster beendet wird,
        'die Werte in die Objekte eingetragen wurden
        'oder die Ini geladen wurde, deswegen leicht string etnfernen.
        With Setting
            Try
                ' An empty log or KML/GPX path becomes the application folder with a trailing
                ' backslash; the database path gets no default and can stay empty.
                If var_Logpfad = "" Then var_Logpfad = sAppPath & "\"
                If var_KMLGPXpfad = "" Then var_KMLGPXpfad = sAppPath & "\"

                ' Filling the defaults here also changes the variables themselves, so a following
                ' Ini_Speichern writes the defaults even if the file lacked them.
                If var_feet_faktor = "" Then var_feet_faktor = "0.3048"
                If var_mph_faktor = "" Then var_mph_faktor = "1.6093"
                If var_Fahrenheit_faktor = "" Then var_Fahrenheit_faktor = "33.8"

                'nun übertragen wir die variableninhalte in die objekte
                .TextBox1.Text = var_Logpfad
                .TextBox6.Text = var_feet_faktor
                .TextBox7.Text = var_mph_faktor
                .TextBox8.Text = var_KMLGPXpfad
                .TextBox2.Text = var_Datenbankpfad
                .TextBox15.Text = var_Fahrenheit_faktor

                .CheckBox5.Checked = var_Marker_WeitesteEntf
                .CheckBox6.Checked = var_Marker_HoechsteHoehe
                .CheckBox7.Checked = var_Marker_SchnellsteSpeed

                .CheckBox2.Checked = var_FadenkreuzEinblenden

                .CheckBox1.Checked = var_InkognitoModus
                .CheckBox3.Checked = var_Germanformat

                .CheckBox13.Checked = var_MapMove
                .CheckBox15.Checked = var_PolygoneAktiv
                .CheckBox16.Checked = var_MapDoppelklick
                .Fenstergroesse.Checked = Var_FGr

                .Label25.BackColor = var_PenFarbe
                .Label26.BackColor = var_KreuzFarbe
                ' Val reads the leading number and gives 0 for an empty or non-numeric string, for
                ' example Val("4") is 4; a value outside the control's Minimum..Maximum makes
                ' NumericUpDown throw, and the Catch then skips all later assignments.
                .NumericUpDown1.Value = Val(var_PfadBreite)

                ' The warning and critical thresholds are copied as plain text with no check, so
                ' whatever LoadIni read, upper-cased, shows in these boxes.
                .TextBox10.Text = var_W_AkkuTemp1
                .TextBox34.Text = var_K_AkkuTemp1
                .TextBox18.Text = var_W_AkkuTemp2
                .TextBox23.Text = var_K_AkkuTemp2
                .TextBox43.Text = var_Wk_AkkuTemp
                .TextBox42.Text = var_Kk_AkkuTemp
                .TextBox13.Text = var_W_AkkuLebenszyk1
                .TextBox36.Text = var_W_AkkuLebenszyk2
                .TextBox35.Text = var_K_AkkuLebenszyk1
                .TextBox14.Text = var_W_VoltSpread1
                .TextBox40.Text = var_W_VoltSpread2
                .TextBox45.Text = var_K_VoltSpread1
                .TextBox44.Text = var_K_VoltSpread2

                .TextBox20.Text = var_W_AkkuCapacity
                .TextBox39.Text = var_K_AkkuCapacity
                .TextBox21.Text = var_W_AkkuCellSp
                .TextBox38.Text = var_K_AkkuCellSp

                ' Limit values are shown as text too; the dialog turns them into numbers only
                ' where other code reads them.
                .TextBox28.Text = var_Limits_CriticalBatteryTemperatur
                .TextBox29.Text = var_Limits_CriticalBatteryLevel
                .TextBox30.Text = var_Limits_LowBatteryLevel
                .TextBox31.Text = var_Limits_GoHoHöhe
                .TextBox32.Text = var_Limits_maxHöhe
                .TextBox33.Text = var_Limits_maxWeite

            Catch ex As Exception
            End Try
        End With
    End Sub

End Module
