' Plots per-record battery cell voltages and a total-voltage value from the shared, already loaded
' log lines (slines, split by Trenner) as time-based line charts, one chart per cell plus Chart4
' for the total. Loading the form builds the charts once, but only when AnzahlDatensaetze shows
' there are records. Which charts are cleared first depends on the shared Multiplikator, and each
' cell is plotted only if its column index is above zero. Double-clicking any chart toggles it
' between filling the form and its normal place.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class Stat_Energie
    'Resizer
    Dim rs As New Resizer

    Private Sub Stat_Energie_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = Haubtfenster.Icon 'Hauptfeneter Icon
        ' With no records the charts stay as designed and nothing is parsed.
        If AnzahlDatensaetze > 0 Then
            StatistikEnergieAufbau()
        End If
    End Sub

    Private Sub StatistikEnergieAufbau()

        Cursor = Cursors.WaitCursor

        Try
            ' Chart1, Chart7 and Chart3 are cleared for a Multiplikator up to 4, Chart5 only when
            ' it lies between 3 and 5, and Chart6, Chart2 and Chart4 only from 5 upward.
            If Multiplikator <= 4 Then
                Chart1.Series(0).Points.Clear()
                Chart1.Series(1).Points.Clear()

                Chart7.Series(0).Points.Clear()
                Chart7.Series(1).Points.Clear()
                Chart3.Series(0).Points.Clear()
                Chart3.Series(1).Points.Clear()
            End If

            If Multiplikator > 3 And Multiplikator < 5 Then
                Chart5.Series(0).Points.Clear()
                Chart5.Series(1).Points.Clear()
            End If
            If Multiplikator >= 5 Then

                Chart6.Series(0).Points.Clear()
                Chart6.Series(1).Points.Clear()

                Chart2.Series(0).Points.Clear()
                Chart2.Series(1).Points.Clear()

                Chart4.Series(0).Points.Clear()
                Chart4.Series(1).Points.Clear()

            End If
            Dim zeitString As String

            If AnzahlDatensaetze > 0 Then
                ' Records are read from slines(1) up to slines(AnzahlDatensaetze), and each split
                ' overwrites the shared SatzArray.
                For dsz As Integer = 1 To AnzahlDatensaetze
                    SatzArray = Split(slines(dsz), Trenner)
                    ' The time column is divided by 1000 and rounded to whole seconds by CLng,
                    ' e.g. 125400 becomes 125.
                    Dim zeitZahl As Long = CLng(Val(SatzArray(index_time)) / 1000)
                    Dim st As Long = 0
                    Dim mi As Long = 0
                    Dim se As Long = 0

                    ' The hour, minute and second variables start at zero for each record and are
                    ' handed to SecToTime along with the seconds; its returned string is the X
                    ' value for every chart.
                    zeitString = SecToTime(zeitZahl, st, mi, se)

                    ' An index of zero or below skips that cell. Values are divided by 1000, e.g.
                    ' 3712 plots as 3.712, and series 1 gets a constant 3.3 line at the same time
                    ' point.
                    If index_battery_cell1 > 0 Then
                        Chart1.Series(0).Points.AddXY(zeitString, Val(SatzArray(index_battery_cell1)) / 1000)
                        Chart1.Series(1).Points.AddXY(zeitString, 3.3)
                    End If

                    If index_battery_cell2 > 0 Then
                        ' Cells map to charts as cell1 to Chart1, cell2 to Chart7, cell3 to
                        ' Chart3, cell4 to Chart5, cell5 to Chart6 and cell6 to Chart2.
                        Chart7.Series(0).Points.AddXY(zeitString, Val(SatzArray(index_battery_cell2)) / 1000)
                        Chart7.Series(1).Points.AddXY(zeitString, 3.3)
                    End If

                    If index_battery_cell3 > 0 Then
                        Chart3.Series(0).Points.AddXY(zeitString, Val(SatzArray(index_battery_cell3)) / 1000)
                        Chart3.Series(1).Points.AddXY(zeitString, 3.3)
                    End If

                    If index_battery_cell4 > 0 Then
                        Chart5.Series(0).Points.AddXY(zeitString, Val(SatzArray(index_battery_cell4)) / 1000)
                        Chart5.Series(1).Points.AddXY(zeitString, 3.3)
                    End If

                    If index_battery_cell5 > 0 Then
                        Chart6.Series(0).Points.AddXY(zeitString, Val(SatzArray(index_battery_cell5)) / 1000)
                        Chart6.Series(1).Points.AddXY(zeitString, 3.3)
                    End If

                    If index_battery_cell6 > 0 Then
                        Chart2.Series(0).Points.AddXY(zeitString, Val(SatzArray(index_battery_cell6)) / 1000)
                        Chart2.Series(1).Points.AddXY(zeitString, 3.3)
                    End If

                    ' The total is plotted with no index check. Its reference line scales with
                    ' Multiplikator, e.g. 4 gives 3.3 * 4 = 13.2.
                    Chart4.Series(0).Points.AddXY(zeitString, Val(SatzArray(index_currentVoltage)) / 1000)
                    Chart4.Series(1).Points.AddXY(zeitString, 3.3 * Multiplikator)

                Next
            End If
        Catch ex As Exception
            ' A failing record ends the loop there. Points added before it remain, the cursor is
            ' reset and the exception text is shown.
            Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally

        End Try

        ' These steps run after success or failure, so the charts are redrawn and the form is
        ' shown either way.
        Chart1.Update()
        Chart2.Update()
        Chart3.Update()
        Chart4.Update()
        Chart5.Update()
        Chart6.Update()
        Chart7.Update()

        Cursor = Cursors.Default
        Show()
        Update()

    End Sub

    ''' <summary>
    ''' BringToFront is called in both branches so that a chart set to Fill is drawn above the other
    ''' charts rather than behind them.
    ''' </summary>
    Private Sub Chart4_DoubleClick(sender As Object, e As EventArgs) Handles Chart4.DoubleClick
        If Chart4.Dock = DockStyle.Fill Then
            Chart4.BringToFront()
            Chart4.Dock = DockStyle.None
        Else
            Chart4.BringToFront()
            Chart4.Dock = DockStyle.Fill
        End If
    End Sub


    Private Sub Chart1_DoubleClick(sender As Object, e As EventArgs) Handles Chart1.DoubleClick
        If Chart1.Dock = DockStyle.Fill Then
            Chart1.BringToFront()
            Chart1.Dock = DockStyle.None
        Else
            Chart1.BringToFront()
            Chart1.Dock = DockStyle.Fill
        End If
    End Sub


    Private Sub Chart7_DoubleClick(sender As Object, e As EventArgs) Handles Chart7.DoubleClick
        If Chart7.Dock = DockStyle.Fill Then
            Chart7.BringToFront()
            Chart7.Dock = DockStyle.None
        Else
            Chart7.BringToFront()
            Chart7.Dock = DockStyle.Fill
        End If
    End Sub

    Private Sub Chart3_DoubleClick(sender As Object, e As EventArgs) Handles Chart3.DoubleClick
        If Chart3.Dock = DockStyle.Fill Then
            Chart3.BringToFront()
            Chart3.Dock = DockStyle.None
        Else
            Chart3.BringToFront()
            Chart3.Dock = DockStyle.Fill
        End If
    End Sub

    Private Sub Chart5_DoubleClick(sender As Object, e As EventArgs) Handles Chart5.DoubleClick
        If Chart5.Dock = DockStyle.Fill Then
            Chart5.BringToFront()
            Chart5.Dock = DockStyle.None
        Else
            Chart5.BringToFront()
            Chart5.Dock = DockStyle.Fill
        End If
    End Sub

    Private Sub Chart6_DoubleClick(sender As Object, e As EventArgs) Handles Chart6.DoubleClick
        If Chart6.Dock = DockStyle.Fill Then
            Chart6.BringToFront()
            Chart6.Dock = DockStyle.None
        Else
            Chart6.BringToFront()
            Chart6.Dock = DockStyle.Fill
        End If
    End Sub

    Private Sub Chart2_DoubleClick(sender As Object, e As EventArgs) Handles Chart2.DoubleClick
        If Chart2.Dock = DockStyle.Fill Then
            Chart2.BringToFront()
            Chart2.Dock = DockStyle.None
        Else
            Chart2.BringToFront()
            Chart2.Dock = DockStyle.Fill
        End If
    End Sub
End Class
