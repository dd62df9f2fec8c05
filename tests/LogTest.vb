''' <summary>
''' Loads logs through the program's own code and checks what LogDateiLaden derives: record count,
''' cell count, separator, column indexes and first record. It also checks what the statistics
''' windows plot from this, down to a log without records.
''' </summary>
Public Class LogTest
    <Fact>
    Public Sub LogÖffnenFülltDieStatistiken()
        Flug()
        Assert.Equal(3, AnzahlDatensaetze)
        ' Every cell of record 1 carries a voltage.
        Assert.Equal(6, Multiplikator)
        Assert.Equal("52.1", SatzArray(index_latitude))
        Formen.Haubtfenster.Button3.PerformClick()
        Formen.Haubtfenster.Button4.PerformClick()

        With Formen.Stat_Energie
            Assert.Equal({4.1, 4.0, 3.9}, Werte(.Chart1.Series(0)))
            Assert.Equal({4.15, 4.05, 3.95}, Werte(.Chart2.Series(0)))
            Assert.Equal({3.3, 3.3, 3.3}, Werte(.Chart5.Series(1)))
            Assert.Equal({24.75, 24.15, 23.55}, Werte(.Chart4.Series(0)))
            ' The critical line is 3.3 V per cell times a Multiplikator of 6.
            Assert.Equal(3.3 * 6, .Chart4.Series(1).Points(0).YValues(0), 6)
            .Close()
        End With
        With Formen.Stat_Speed
            Assert.Equal({10.5, 12.5, 14.5}, Werte(.Chart1.Series(0)))
            Assert.Equal({100.0, 110.0, 120.0}, Werte(.Chart2.Series(0)))
            ' Times of 61500, 62500 and 125400 ms are shown as minutes and seconds.
            Assert.Equal({"01:02", "01:02", "02:05"}, .Chart1.Series(0).Points.Select(Function(P) P.AxisLabel))
            Assert.Equal("mph", .Chart1.ChartAreas(0).AxisY.Title)
            .CheckBox1.Checked = True
            Assert.True(.DGZFH.Visible And .Label1.Visible)
            .CheckBox1.Checked = False
            Assert.False(.DGZFH.Visible Or .Label1.Visible)
            .Close()
        End With
    End Sub

    <Fact>
    Public Sub SpaltenTrennerUndZellenzahl()
        Flug()
        ' Replaces the flight just loaded with a header that has mixed case, units in parentheses
        ' and ';' as the separator.
        LogLaden("Time(ms);SPEED(km/h);voltageCell1;VoltageCell2(mV);voltageCell3;voltageCell4;voltageCell5;voltageCell6;currentVoltage",
                 "1000;5;3800;3810;3820;3830;0;0;15260",
                 "2000;6;3700;3710;3720;3730;0;0;14860")
        Assert.Equal(";", Trenner)
        Assert.Equal(2, AnzahlDatensaetze)
        Assert.Equal(1, index_Speed)
        Assert.Equal("km/h", LaeG)
        Assert.Equal(3, index_battery_cell2)
        ' currentVoltage is column 8, counting from 0.
        Assert.Equal(8, index_currentVoltage)
        ' Spalten, die dieses Log nicht hat, stehen wieder auf 0
        Assert.Equal(0, index_altitude)
        Assert.Equal(0, index_batteryTemperature)
        ' nur Zellen mit Spannung im ersten Datensatz zählen
        Assert.Equal(4, Multiplikator)
        Assert.Equal({"1000", "5", "3800", "3810", "3820", "3830", "0", "0", "15260"}, SatzArray)
        ' GetTxTLines liest das übergebene Textfeld
        Assert.Equal({"a", "b"}, GetTxTLines(New TextBox With {.Multiline = True, .Text = "a" & vbCrLf & "b"}))
    End Sub

    <Fact>
    Public Sub LogOhneDatensätzeÖffnetLeereFenster()
        ' A header-only log that ends in a line break has no records, yet every window must still
        ' open.
        LogLaden(Kopf)
        Assert.Equal(0, AnzahlDatensaetze)
        For Each Fenster As Form In {Formen.Stat_Energie, Formen.Stat_Speed, Formen.Energie, Formen.Karte}
            Fenster.Show()
        Next
        Assert.Empty(Formen.Stat_Energie.Chart4.Series(0).Points)
        Assert.Empty(Formen.Stat_Speed.Chart1.Series(0).Points)
        ' FülleEnergieAnzeige returns early, so the label keeps the window's own text.
        Assert.Equal("0,00", Formen.Energie.Label200.Text)
        For Each Fenster As Form In {Formen.Stat_Energie, Formen.Stat_Speed, Formen.Energie, Formen.Karte}
            Fenster.Close()
        Next
    End Sub
End Class
