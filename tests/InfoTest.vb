''' <summary>
''' Checks the Info window: the version text without a deployment manifest, and that a failed update
''' check shows one plain message and leaves the window open.
''' </summary>
Public Class InfoTest
    <Fact>
    Public Sub VersionOhneManifest()
        Formen.Info.Show()
        Assert.Equal("Version 1.0.0", Formen.Info.Label2.Text)
        Formen.Info.Close()
    End Sub

    <Fact>
    Public Sub UpdateServerNichtErreichbar()
        ' Die Adresse aus App.config ist nicht erreichbar: eine Fehlermeldung mit OK, keine Frage nach einem Update
        Dim Knöpfe As New List(Of Integer)
        ' PerformClick blocks while the message box is modal. This timer runs inside that message
        ' loop, records the box's button count and closes it.
        Dim Uhr As New Timer With {.Interval = 100}
        AddHandler Uhr.Tick, Sub()
                                 For Each Fenster As Form In Application.OpenForms.Cast(Of Form).Where(Function(F) F.Modal).ToArray()
                                     Knöpfe.Add(Fenster.Controls.OfType(Of Button).Count)
                                     Fenster.Close()
                                 Next
                             End Sub
        Formen.Info.Show()
        Uhr.Start()
        Formen.Info.Button1.PerformClick()
        Uhr.Stop()
        Assert.Equal({1}, Knöpfe)
        Assert.True(Formen.Info.Visible)
        Formen.Info.Close()
    End Sub
End Class
