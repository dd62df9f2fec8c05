''' <summary>
''' Main window and starting point. On load it stores the program folder and reads the settings. Its
''' first button loads a chosen log file into the shared state of Module2. The other buttons open
''' the remaining windows through their default instances, and the settings dialog opens modally.
''' </summary>
Public Class Haubtfenster

    Private Sub Haubtfenster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This is set before LoadIni because the settings Ini lies in this program folder.
        sAppPath = My.Application.Info.DirectoryPath
        LoadIni()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        OpenFileDialog1.InitialDirectory = var_Logpfad
        ' Cancelling the dialog keeps the log that was loaded before.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            LogDateiLaden(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Energie.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Stat_Energie.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Stat_Speed.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Stat_Steuerung.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Karte.Show()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Setting.ShowDialog()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Info.Show()
    End Sub
End Class
