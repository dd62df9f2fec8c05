''' <summary>
''' Form that plots speed and altitude against elapsed time, reading records from shared state. On
''' load it builds both charts and then shows and repaints itself. Each record line is split by
''' Trenner into SatzArray. Its time field is scaled to seconds and formatted by SecToTime into the
''' X label that both charts share. Errors are reported in a message box.
''' </summary>
Public Class Stat_Speed
    Dim rs As New Resizer
    '--------------------------------------------------------------------------------------------------------
    Private Sub Stat_Speed_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Forms.Haubtfenster.Icon

        StatistikSpeedAufbau()
        Me.Show()
        Me.Update()
    End Sub
    '--------------------------------------------------------------------------------------------------------
    Private Sub StatistikSpeedAufbau()
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Clearing first keeps a rebuild from appending duplicate points.
            Chart1.Series(0).Points.Clear()
            Chart2.Series(0).Points.Clear()
            'Multipoints
            If AnzahlDatensaetze > 0 Then
                Dim i As Integer
                Dim s As String
                Dim ts As Long
                ' Starts at 1, so slines(0) is never plotted.
                For i = 1 To AnzahlDatensaetze
                    SatzArray = Split(slines(i), Trenner)
                    ' Val divides to a Double and the Long assignment rounds half to even, e.g.
                    ' 90500 becomes 90.5 and then 90 seconds.
                    ts = Val(SatzArray(index_time)) / 1000
                    s = SecToTime(ts)
                    'add Multipoints
                    Chart1.Series(0).Points.AddXY(s, Val(SatzArray(index_Speed)))
                    Chart2.Series(0).Points.AddXY(s, Val(SatzArray(index_altitude)))
                Next
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally
        End Try

        ' Runs even after a caught error, so the charts keep whatever points were added before the
        ' failure.
        Chart1.ChartAreas(0).AxisY.Title = LaeG
        Chart2.Update()
        Chart1.Update()
        Me.Cursor = Cursors.Default

    End Sub
    '--------------------------------------------------------------------------------------------------------

    Private Sub Chart2_Click(sender As Object, e As EventArgs) Handles Chart2.Click

    End Sub
    '--------------------------------------------------------------------------------------------------------
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        DGZFH.Visible = CheckBox1.Checked
        Label1.Visible = CheckBox1.Checked
    End Sub
End Class
