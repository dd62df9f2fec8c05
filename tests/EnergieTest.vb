''' <summary>
''' Drives the Energie window through the program's own loading code and checks what
''' FülleEnergieAnzeige writes. It covers the first record of the sample flight, the
''' voltage-collapse timer and the clamping of the summed voltage bar.
''' </summary>
Public Class EnergieTest
    <Fact>
    Public Sub EnergieZeigtDenErstenDatensatz()
        Flug()
        Formen.Haubtfenster.Button2.PerformClick()
        With Formen.Energie
            ' Replacing commas keeps the check independent of the culture's decimal separator.
            Assert.Equal({"4.10", "4.11", "4.12", "4.13", "4.14", "4.15"}, { .Label200.Text, .Label198.Text, .Label196.Text, .Label192.Text, .Label380.Text, .Label382.Text}.Select(Function(T) T.Replace(",", ".")))
            Assert.Equal({4100, 4110, 4120, 4130, 4140, 4150}, { .Volt1.Value, .Volt2.Value, .Volt3.Value, .Volt4.Value, .Volt5.Value, .Volt6.Value})
            ' Format builds the expected text in the current culture; cells of 4.10 to 4.15 V sum
            ' to 24.75.
            Assert.Equal(Format(24.75, "0.00"), .Label166.Text)
            Assert.Equal(25, .ProgressBar8.Value)
            Assert.Equal(Format(4.15, "0.00"), .Label152.Text)
            Assert.Equal(Format(24.75, "0.00"), .Label3.Text)
            Assert.Equal(Format(-2.0, "0.00"), .Label1.Text)
            ' 24.75 V times -2.00 A.
            Assert.Equal(Format(-49.5, "0.00"), .Label9.Text)
            Assert.Equal({"31", "4500", "88", "17", "S1", "S2", "S3", "20207"}, { .Label194.Text, .Label148.Text, .Label228.Text, .Label164.Text, .Label154.Text, .Label168.Text, .Label7.Text, .Label5.Text})
            Assert.Equal("15.07.2019", .Label158.Text)
            ' No cell of record 1 is below 3.3 V, so the blink timer is stopped.
            Assert.False(.Timer1.Enabled)
            Assert.NotNull(.Spannungszusammenbruch.BackgroundImage)
            .Button1.PerformClick()
            Assert.False(.Visible)
        End With
    End Sub

    <Fact>
    Public Sub SpannungszusammenbruchUndGrenzen()
        LogLaden("time,voltageCell1,voltageCell2,voltageCell3,voltageCell4",
                 "0,4400,4400,3200,4400",
                 "1000,4000,4000,3400,4000")
        Formen.Energie.Show()
        With Formen.Energie
            ' eine Zelle unter 3,3 V: das Symbol blinkt
            Assert.True(.Timer1.Enabled)
            ' 16,4 V gerundet 16, Maximum 4,2 * 4 = 17: im Bereich; Spalten ohne Log bleiben
            Assert.Equal(16, .ProgressBar8.Value)
            ' This log has no temperature or date column, so those labels keep what the window
            ' shows on its own.
            Assert.Equal("0", .Label194.Text)
            Assert.Equal("0", .Label158.Text)
            ' Moves to record 2 by hand, as Karte's timer does; that record's lowest cell is 3.4
            ' V.
            SatzArray = Split(slines(2), Trenner)
            FülleEnergieAnzeige()
            Assert.False(.Timer1.Enabled)
            Assert.False(.Spannungszusammenbruch.Visible)
            .Close()
        End With
        LogLaden("time,voltageCell1,voltageCell2", "0,4400,4400")
        Formen.Energie.Show()
        ' 8,8 V gerundet 9 über dem Maximum CInt(4,2 * 2) = 8
        Assert.Equal(8, Formen.Energie.ProgressBar8.Value)
        Formen.Energie.Close()
    End Sub
End Class
