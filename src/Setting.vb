Public Class Setting

    'OK: Werte übernehmen (schliesst den Dialog) und als Ini speichern
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ObjektwerteDenVariablenZuordnen()
        Ini_Speichern()
    End Sub

    'Stift- und Fadenkreuzfarbe wählen
    Private Sub Label25_Click(sender As Object, e As EventArgs) Handles Label25.Click, Label26.Click
        Dim Farbfeld As Label = sender
        Using Farbwahl As New ColorDialog With {.Color = Farbfeld.BackColor}
            If Farbwahl.ShowDialog() = DialogResult.OK Then Farbfeld.BackColor = Farbwahl.Color
        End Using
    End Sub
End Class
