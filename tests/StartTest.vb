''' <summary>
''' Checks that the application's shared forms start up and scale correctly. The first test writes
''' an Ini beside the assembly, closes and reopens the main window through Formen, and checks the
''' application path and the setting it reads. It then clicks the main window's buttons and expects
''' each opened window to be visible. The second test scales a form and compares a TabControl with a
''' Button.
''' </summary>
Public Class StartTest
    <Fact>
    Public Sub HauptfensterLädtDieIniUndÖffnetJedesFenster()
        Dim Programmordner As String = IO.Path.GetDirectoryName(GetType(Haubtfenster).Assembly.Location)
        Dim Ini As String = IO.Path.Combine(Programmordner, "GPSLogAnalyzerLitchi.Ini")
        ' The Ini must exist before Show and is deleted right after it.
        IO.File.WriteAllText(Ini, "Feetfaktor=0.25" & vbCrLf)
        Formen.Haubtfenster.Close()
        Formen.Haubtfenster.Show()
        IO.File.Delete(Ini)
        Assert.Equal(Programmordner, sAppPath)
        Assert.Equal("0.25", Formen.Setting.TextBox6.Text)

        With Formen.Haubtfenster
            For Each Knopf As Button In { .Button2, .Button3, .Button4, .Button5, .Button6, .Button8}
                Knopf.PerformClick()
            Next
        End With
        Formen.Setting.Show()
        For Each Fenster As Form In {Formen.Energie, Formen.Stat_Energie, Formen.Stat_Speed, Formen.Stat_Steuerung, Formen.Karte, Formen.Info, Formen.Setting}
            Assert.True(Fenster.Visible, Fenster.Name)
            Fenster.Close()
        Next
    End Sub

    <Fact>
    Public Sub BildschirmanpassungSkaliertTabControlWieAndere()
        Dim Alt As Short = X_RESOLUTION
        ' Half the screen width differs from the real width, so scaling has to change sizes; the
        ' old value is put back afterwards.
        X_RESOLUTION = Screen.PrimaryScreen.Bounds.Width \ 2
        Dim Knopf As New Button With {.Left = 10, .Width = 100}
        Dim Reiter As New TabControl With {.Left = 10, .Width = 100}
        Dim Fenster As New Form
        Fenster.Controls.AddRange({Knopf, Reiter})
        SetDeviceIndependentWindow(Fenster)
        X_RESOLUTION = Alt
        Fenster.Dispose()
        Assert.NotEqual(100, Knopf.Width)
        ' Both controls start with Left 10 and Width 100, so the TabControl must end with exactly
        ' the button's scaled values.
        Assert.Equal({Knopf.Left, Knopf.Width}, {Reiter.Left, Reiter.Width})
    End Sub
End Class
