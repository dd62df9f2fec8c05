''' <summary>
''' Checks the settings round trip and the effect of Ini_Speichern on the map. The OK button writes
''' the Ini into a temporary program folder, and LoadIni reads it back into the variables and the
''' dialog. Display options reach only a visible map, and a colour entry that is not a number ends
''' the reading at that entry.
''' </summary>
Public Class SettingTest
    Private Function IniOrdner() As String
        ' Showing the main window first lets its Load handler set sAppPath now, so it cannot
        ' overwrite the temporary folder set next.
        Formen.Haubtfenster.Show()
        sAppPath = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(sAppPath)
        ' Each call gives a new random folder, so no test reads another test's Ini.
        Return sAppPath & "\GPSLogAnalyzerLitchi.Ini"
    End Function

    <Fact>
    Public Sub OkSchreibtDieIniUndLoadIniLiestSie()
        Dim Ini As String = IniOrdner()
        Formen.Setting.Show()
        With Formen.Setting
            .TextBox6.Text = "0.5"
            .TextBox32.Text = "120"
            .TextBox15.Text = "40"
            .TextBox29.Text = "15"
            .CheckBox2.Checked = True
            .CheckBox1.Checked = True
            .NumericUpDown1.Value = 4
            .Label25.BackColor = Color.Green
            .Button1.PerformClick()
        End With
        ' OK also closes the dialog.
        Assert.False(Formen.Setting.Visible)
        Dim Text As String = IO.File.ReadAllText(Ini)
        Assert.Contains("Feetfaktor=0.5", Text)
        Assert.Contains("Limits_maxHöhe=120", Text)
        Assert.Contains("InkognitoModus=True", Text)
        Assert.Contains("PfadBreite=4", Text)
        Assert.Contains("PenFarbe=" & Color.Green.ToArgb(), Text)

        ' Cleared so that the following asserts can only pass if LoadIni restores the values from
        ' the file.
        var_feet_faktor = "" : var_Limits_maxHöhe = "" : var_InkognitoModus = False : var_PfadBreite = "" : var_PenFarbe = Color.Empty
        var_Fahrenheit_faktor = "" : var_Limits_CriticalBatteryLevel = "" : var_FadenkreuzEinblenden = False
        LoadIni()
        Assert.Equal({"0.5", "120", "4", "40", "15"}, {var_feet_faktor, var_Limits_maxHöhe, var_PfadBreite, var_Fahrenheit_faktor, var_Limits_CriticalBatteryLevel})
        Assert.True(var_InkognitoModus And var_FadenkreuzEinblenden)
        Assert.Equal(Color.Green.ToArgb(), var_PenFarbe.ToArgb())
        With Formen.Setting
            ' LoadIni also writes the values back into the dialog's controls.
            Assert.Equal({"0.5", "120"}, { .TextBox6.Text, .TextBox32.Text})
            Assert.True(.CheckBox1.Checked)
            Assert.Equal(4D, .NumericUpDown1.Value)
        End With
        ' Reset so that later tests don't inherit these display options.
        var_InkognitoModus = False : var_FadenkreuzEinblenden = False
    End Sub

    <Fact>
    Public Sub AnzeigeoptionenNurAnDieSichtbareKarte()
        IniOrdner()
        Flug()
        var_MapDoppelklick = False
        Formen.Karte.Show()
        var_PolygoneAktiv = True : var_FadenkreuzEinblenden = True : var_MapMove = True : var_InkognitoModus = True
        ' Ini_Speichern passes the display options to the map because the map is visible.
        Ini_Speichern()
        With Formen.Karte
            Assert.True(.CheckBox1.Checked And .CheckBox2.Checked And .GMapControl.CanDragMap)
            Assert.False(.Label221.Visible Or .Label222.Visible)
            ' MapDoppelklick: Play, wenn nichts läuft, sonst Pause
            var_MapDoppelklick = True
            ' With MapDoppelklick set, each save toggles play: first Play, then Pause.
            Ini_Speichern()
            Assert.True(Animationsstatus And .Timer1.Enabled)
            Ini_Speichern()
            Assert.False(Animationsstatus Or .Timer1.Enabled)
            var_MapDoppelklick = False
            .Hide()
            var_PolygoneAktiv = False : var_InkognitoModus = False
            ' The hidden map keeps its earlier options.
            Ini_Speichern()
            Assert.True(.CheckBox1.Checked)
            Assert.False(.Label221.Visible)
            .Close()
        End With
    End Sub

    <Fact>
    Public Sub PenFarbeOhneZahlBrichtLoadIniAb()
        Dim Ini As String = IniOrdner()
        Formen.Setting.TextBox6.Text = "1"
        Formen.Setting.TextBox7.Text = "2"
        var_mph_faktor = "2"
        ' Reading stops at the colour that is not a number: Feetfaktor before it is taken,
        ' Speedfaktor after it is not, and the dialog's boxes stay unchanged.
        IO.File.WriteAllText(Ini, "Feetfaktor=0.7" & vbCrLf & "PenFarbe=rot" & vbCrLf & "Speedfaktor=9" & vbCrLf)
        LoadIni()
        Assert.Equal("0.7", var_feet_faktor)
        Assert.Equal("2", var_mph_faktor)
        Assert.Equal({"1", "2"}, {Formen.Setting.TextBox6.Text, Formen.Setting.TextBox7.Text})
    End Sub
End Class
