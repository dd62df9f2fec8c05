Public Class Karte

    Private Sub Karte_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Dieselben Anzeigeoptionen, die Ini_Speichern an die offene Karte gibt
        CheckBox2.Checked = var_FadenkreuzEinblenden
        GMapControl.CanDragMap = var_MapMove
        CheckBox1.Checked = var_PolygoneAktiv
        Label221.Visible = Not var_InkognitoModus
        Label222.Visible = Not var_InkognitoModus
        PositionAnzeigen()
    End Sub

    ''' <summary>
    ''' Zeigt Breite und Länge des aktuellen Datensatzes.
    ''' </summary>
    Private Sub PositionAnzeigen()
        Label221.Text = SatzArray(index_latitude)
        Label222.Text = SatzArray(index_longitude)
    End Sub

    'Play
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Animationsstatus = True
        Timer1.Start()
    End Sub

    'Pause
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Timer1.Stop()
        Animationsstatus = False
    End Sub

    ''' <summary>
    ''' Macht den nächsten Datensatz zum aktuellen; nach dem letzten endet das Abspielen.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If AktuellerDatensatz >= AnzahlDatensaetze Then
            Button10_Click(sender, e)
            Exit Sub
        End If
        AktuellerDatensatz += 1
        SatzArray = Split(slines(AktuellerDatensatz), Trenner)
        PositionAnzeigen()
        If Energie.Visible Then FülleEnergieAnzeige()
    End Sub
End Class
