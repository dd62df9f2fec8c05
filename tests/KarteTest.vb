''' <summary>
''' Plays the sample flight on the map window. Play advances the records through Karte's timer and
''' Pause freezes them. A second Play runs to the last record and stops by itself, while the open
''' Energie window is refilled on each step.
''' </summary>
Public Class KarteTest
    <Fact>
    Public Sub PlaySchreitetDurchDieDatensätze()
        Flug()
        Formen.Haubtfenster.Button2.PerformClick()
        Formen.Haubtfenster.Button6.PerformClick()
        With Formen.Karte
            Assert.Equal("52.1", .Label221.Text)
            .Button1.PerformClick()
            Assert.True(Animationsstatus)
            Warten(Function() AktuellerDatensatz = 2)
            .Button10.PerformClick()
            Assert.False(Animationsstatus)
            Assert.Equal(2, AktuellerDatensatz)
            Assert.Equal({"52.2", "13.2"}, { .Label221.Text, .Label222.Text})
            Assert.Equal("4000", SatzArray(index_battery_cell1))
            Assert.Equal(Format(4.0, "0.00"), Formen.Energie.Label200.Text)
            ' Waits five seconds with no condition to show that after Pause the record does not
            ' move.
            Warten(Function() False)
            Assert.Equal(2, AktuellerDatensatz)

            .Button1.PerformClick()
            Warten(Function() Not Animationsstatus)
            Assert.False(Animationsstatus)
            Assert.Equal(3, AktuellerDatensatz)
            Assert.Equal("52.3", .Label221.Text)
            .Close()
        End With
        Formen.Energie.Close()
    End Sub
End Class
