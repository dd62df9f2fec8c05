''' <summary>
''' Shows cell voltages and other energy values on a form. On load it sets the upper limit of
''' ProgressBar8 from Module2.Multiplikator and calls Module2.FülleEnergieAnzeige to fill the
''' display. Six label TextChanged handlers act only as triggers: each reads its own cell entry from
''' SatzArray, not from the label, and copies it into the matching Volt control. Timer1 makes
''' Spannungszusammenbruch blink.
''' </summary>
Public Class Energie
    Private rs As New Resizer

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()

    End Sub
    Private Sub Energie_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ProgressBar8.Minimum = 1
        ' CInt rounds the scaled limit; with a Multiplikator of 1000 the maximum becomes 4200.
        ProgressBar8.Maximum = CInt(4.2 * Module2.Multiplikator)

        Module2.FülleEnergieAnzeige()


    End Sub
    Private Sub Label200_TextChanged(sender As Object, e As EventArgs) Handles Label200.TextChanged
        ' Values below 3000 leave the control unchanged. Val returns 0 for text that is not
        ' numeric, so such entries are skipped as well.
        If Val(SatzArray(index_battery_cell1)) >= 3000 Then
            Volt1.Value = CInt(Val(SatzArray(index_battery_cell1)))
        End If

    End Sub

    Private Sub Label198_TextChanged(sender As Object, e As EventArgs) Handles Label198.TextChanged
        If Val(SatzArray(index_battery_cell2)) >= 3000 Then
            Volt2.Value = CInt(Val(SatzArray(index_battery_cell2)))
        End If

    End Sub

    Private Sub Label196_TextChanged(sender As Object, e As EventArgs) Handles Label196.TextChanged
        If Val(SatzArray(index_battery_cell3)) >= 3000 Then
            Volt3.Value = CInt(Val(SatzArray(index_battery_cell3)))
        End If
    End Sub

    Private Sub Label192_TextChanged(sender As Object, e As EventArgs) Handles Label192.TextChanged
        If Val(SatzArray(index_battery_cell4)) >= 3000 Then
            Volt4.Value = CInt(Val(SatzArray(index_battery_cell4)))
        End If

    End Sub

    Private Sub Label380_TextChanged(sender As Object, e As EventArgs) Handles Label380.TextChanged
        If Val(SatzArray(index_battery_cell5)) >= 3000 Then
            Volt5.Value = CInt(Val(SatzArray(index_battery_cell5)))
        End If
    End Sub

    Private Sub Label382_TextChanged(sender As Object, e As EventArgs) Handles Label382.TextChanged
        If Val(SatzArray(index_battery_cell6)) >= 3000 Then
            Volt6.Value = CInt(Val(SatzArray(index_battery_cell6)))
        End If

    End Sub

    Private Sub Label172_TextChanged(sender As Object, e As EventArgs)
    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick flips the visibility, so the control blinks at the timer interval.
        Spannungszusammenbruch.Visible = Not Spannungszusammenbruch.Visible
    End Sub
End Class
