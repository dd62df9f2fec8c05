Imports System.IO
Imports System.Threading
Imports System.Runtime.InteropServices
Module Module1
    Sub Main()
        ' The handler is registered before Run so exceptions on the Windows Forms UI thread reach
        ' it; exceptions on other threads do not.
        AddHandler System.Windows.Forms.Application.ThreadException, AddressOf GeneralErrorHandler
        System.Windows.Forms.Application.Run(Haubtfenster)
    End Sub
    Private Sub GeneralErrorHandler(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        Dim result As MsgBoxResult
        Dim msg As String

        msg = "Unerwarteter Anwendungsfehler: " + vbNewLine + e.Exception.Message.ToString() + vbNewLine + vbNewLine + "Source: " + e.Exception.StackTrace.ToString() + vbNewLine + vbNewLine + "Bitte kontaktieren Sie den Hersteller" + vbNewLine + vbNewLine + "JA=Weiter  NEIN=Programm beenden"

        result = MsgBox(msg, vbYesNo + vbCritical, "Fehler...")
        ' Yes keeps the application running after the error; No closes the main form and exits.
        If result = MsgBoxResult.No Then
            Try
                ' Versuch, Cleanup durchzuführen, z.B. Datenbanken schließen 
                Haubtfenster.Close()
            Catch
            End Try
            ' Anwendung beenden 
            Application.Exit()
        End If
    End Sub
    Const EM_FMTLINES As Integer = &HC8
    Public X, Y As Single
    Private Declare Function SendMessage Lib "user32.dll" Alias "SendMessageW" (ByVal hWnd As IntPtr, ByVal wMsg As Int32, ByVal wParam As Int32, ByVal lParam As Int32) As Int32

    Private DesktopSize As Size = SystemInformation.PrimaryMonitorSize
    Private StartSCREEN_Y As Short = DesktopSize.Height
    Private StartSCREEN_X As Short = DesktopSize.Width
    Public Class WinApi
        <DllImport("user32.dll", EntryPoint:="SetWindowPos")>
        Public Shared Sub SetWindowPos(ByVal hwnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer)
        End Sub

        Public Enum Flags
            SWP_NOMOVE = &H2
            SWP_NOSIZE = &H1
            HWND_TOPMOST = -1
        End Enum
    End Class
    Public MerkeFensterBreite As Int64 = 1260, MerkeFensterHoehe As Int64 = 768
    Public X_RESOLUTION As Short = StartSCREEN_X
    Public Y_RESOLUTION As Short = StartSCREEN_Y

    Public Function StartApplication(ByVal ApplicationName As String) As IntPtr
        Dim p As Process
        Dim pi As ProcessStartInfo
        Dim i As IntPtr
        Try
            p = New Process()
            pi = p.StartInfo
            pi.FileName = ApplicationName
            pi.WindowStyle = ProcessWindowStyle.Normal

            p.Start()
            ' WaitForInputIdle throws for a process without a message loop; that and any start
            ' failure return IntPtr.Zero. MainWindowHandle can also be Zero if no main window
            ' exists yet.
            p.WaitForInputIdle()
            i = p.MainWindowHandle
        Catch
            i = IntPtr.Zero
        End Try
        Return i
    End Function

    Public Sub SetDeviceIndependentWindow(ByRef FormName As Object)
        Dim delta_hight, delta_width, fHeigth, fWidth As Integer
        On Error GoTo Err_
        ' X and Y are the ratio of the current primary screen to X_RESOLUTION/Y_RESOLUTION, which
        ' are taken from the primary monitor size at module load. Example: with X_RESOLUTION at
        ' 1280 on a 1920 wide screen, X = 1.5.
        X = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width / X_RESOLUTION
        Y = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height / Y_RESOLUTION

        ' Both ratios at 1 means the screen still matches the stored resolution, so nothing is
        ' rescaled.
        If X = 1 And Y = 1 Then Exit Sub

        fHeigth = FormName.Height
        fWidth = FormName.Width
        FormName.Height = FormName.Height * Y
        FormName.Width = FormName.Width * X
        delta_hight = FormName.Height - fHeigth
        delta_width = FormName.Width - fWidth
        ' Shifting by half the growth keeps the form centred. Example: an 800 wide form at X = 1.5
        ' becomes 1200, so Left moves 200 to the left.
        FormName.Left = FormName.Left - delta_width / 2
        FormName.Top = FormName.Top - delta_hight / 2
        ' Only direct children of the form are scaled; controls inside a GroupBox, Panel or
        ' TabPage keep their size and position.
        For Each Control As Control In FormName.Controls
            If TypeOf (Control) Is TextBox Then
                ControlResize1(Control, X, Y)
            ElseIf TypeOf (Control) Is Label Then
                ControlResize1(Control, X, Y)
            ElseIf TypeOf (Control) Is CheckBox Then
                ControlResize1(Control, X, Y)
            ElseIf TypeOf (Control) Is Button Then
                ControlResize1(Control, X, Y)
            ElseIf TypeOf (Control) Is ListBox Then
                ControlResize1(Control, X, Y)
            ElseIf TypeOf (Control) Is PictureBox Then
                ControlResize2(Control, X, Y) 'Schriftart wird geändert, wenn man die PicBox als Label verwendet
            ElseIf TypeOf (Control) Is GroupBox Then
                ControlResize1(Control, X, Y)
            ElseIf TypeOf (Control) Is RadioButton Then
                ControlResize1(Control, X, Y)
            ElseIf TypeOf (Control) Is Form Then
                ControlResize1(Control, X, Y)
            ElseIf TypeOf (Control) Is Panel Then
                ControlResize1(Control, X, Y)
            ElseIf TypeOf (Control) Is TabControl Then
                ControlResize1(Control, X, Y)
            ElseIf TypeOf (Control) Is TabPage Then
                ControlResize1(Control, X, Y)
            ElseIf TypeOf (Control) Is HScrollBar Then
                ControlResize1(Control, X, Y)
            ElseIf TypeOf (Control) Is ComboBox Then
                ControlResize1(Control, X, Y)
            ElseIf TypeOf (Control) Is MenuStrip Then
                ControlResize1(Control, X, Y)
            ElseIf TypeOf (Control) Is NumericUpDown Then
                ControlResize1(Control, X, Y)
            ElseIf TypeOf (Control) Is ProgressBar Then
                ControlResize1(Control, X, Y)
            ElseIf TypeOf (Control) Is GMap.NET.WindowsForms.GMapControl Then
                ControlResize1(Control, X, Y)
            Else
                ControlResize1(Control, X, Y)
            End If
        Next

        Exit Sub
' Resume Next skips any statement that fails, so one control that rejects new bounds or a font
' does not stop the rest of the form from scaling.
Err_:
        Resume Next
    End Sub
    Public Function Veröffentlichungsversion() As String
        Dim ai As Microsoft.VisualBasic.ApplicationServices.AssemblyInfo
        Dim sVersion As String
        Dim sFileName As String
        Dim sManifest As String
        Dim iStart As Integer
        Dim iMid As Integer
        Dim iEnd As Integer
        ai = My.Application.Info
        sVersion = ai.Version.ToString
        sVersion = sVersion.Substring(0, sVersion.LastIndexOf("."))
        sFileName = ai.DirectoryPath & "\" & ai.AssemblyName & ".exe.manifest"
        If Not My.Computer.FileSystem.FileExists(sFileName) Then
            Veröffentlichungsversion = sVersion
            Exit Function
        End If

        Try
            sManifest = My.Computer.FileSystem.ReadAllText(sFileName)
        Catch ex As Exception
            Veröffentlichungsversion = sVersion
            Exit Function
        End Try
        iStart = sManifest.IndexOf("<asmv1:assemblyIdentity version=")
        If iStart = -1 Then
            Veröffentlichungsversion = sVersion
            Exit Function
        End If
        ' The first quote after the tag is taken as the start of the version attribute value, so
        ' version must be the first quoted value there.
        iMid = sManifest.IndexOf("""", iStart)
        iEnd = sManifest.IndexOf("""", iMid + 1)
        ' IndexOf returns -1 when no closing quote exists, which is less than iMid and falls back
        ' to the assembly version.
        If iEnd < iMid Then
            Veröffentlichungsversion = sVersion
            Exit Function
        End If
        Veröffentlichungsversion = sManifest.Substring(iMid + 1, iEnd - iMid - 1)
    End Function

    ' Funktion AppPrevInstance:
    ' Prüfung auf bereis laufende Instanz
    '  optional mit Fenster aktivieren
    Public Function AppPrevInstance(Optional bShowMsg As Boolean = True, Optional bAppActivate As Boolean = True) As Boolean
        ' The current process is counted too, so more than one process with this name means
        ' another instance is running.
        If Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName).Length > 1 Then
            If bShowMsg Then MsgBox("Anwendung wird bereits ausgeführt!")
            If bAppActivate Then AppActivate(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName).First(Function(p) p.Id <> Process.GetCurrentProcess.Id).Id)
            Return True
        Else
            Return False
        End If
    End Function

    Public Sub ControlResize1(ByRef Control As Control, ByRef X As Single, ByRef Y As Single)
        With Control
            ' The font size follows the horizontal factor only; the vertical factor affects bounds
            ' alone.
            .Font = New Font(.Font.FontFamily, .Font.Size * X, .Font.Style, GraphicsUnit.Point)
            .SetBounds(.Left * X, .Top * Y, .Width * X, .Height * Y)
        End With
    End Sub
    Public Sub ControlResize2(ByRef Control As Control, ByRef X As Single, ByRef Y As Single)
        With Control
            .SetBounds(.Left * X, .Top * Y, .Width * X, .Height * Y)
        End With
    End Sub
#Region " Funktionen "

    ''' <summary>
    ''' On an empty name the function returns Nothing. Only the first Chr(0) is removed; later ones
    ''' stay. Example: "ab" &amp; Chr(0) &amp; "cd" gives "abcd".
    ''' </summary>
    Public Function GetFileContents(ByVal file_name As String) As String
        On Error Resume Next
        If file_name = "" Then
            Exit Function
        End If

        ' Open the file.
        Dim txt_in As _
            New StreamReader(file_name, System.Text.Encoding.Default)

        ' Read the file's contents.
        Dim file_contents As String = txt_in.ReadToEnd

        ' See if a Chr(0) is in the string.
        Dim zero_pos As Long = InStr(file_contents, Chr(0))
        If zero_pos > 0 Then
            ' Get just the part before the Chr(0).
            Dim pre_string As String = Microsoft.VisualBasic.Left$(file_contents, zero_pos - 1)

            ' Get the part after the Chr(0).
            Dim post_string As String = Microsoft.VisualBasic.Right$( _
                file_contents, _
                Microsoft.VisualBasic.Len(file_contents) - _
                    (Microsoft.VisualBasic.Len(pre_string) + 1))

            ' Concatentate to form a new string.
            file_contents = pre_string & post_string

            ' Close the file.
            txt_in.Close()

            ' Return the result.
            GetFileContents = file_contents
        Else
            ' There's no Chr(0) in the string.
            ' Close the file.
            txt_in.Close()

            ' Return the result.
            GetFileContents = file_contents
        End If
    End Function

    Public Function GetTxTLines(ByVal oTextBox As TextBox) As String()

        Try

            ' EM_FMTLINES with wParam 1 makes the edit control insert a soft-break marker (CR CR
            ' LF) at every word-wrap point, so the Text read next holds one line per displayed row
            ' rather than per hard line break.
            SendMessage(oTextBox.Handle, EM_FMTLINES, 1, 0)
            Dim TxTInhalt As String = Nothing

            'Der gesamte Inhalt
            TxTInhalt = oTextBox.Text

            '** Dies ermoeglicht wieder Zeilenumbruch bei eingefuegten Daten. 
            SendMessage(oTextBox.Handle, EM_FMTLINES, 0, 0)

            'Wenn Zeilenkeine KNZ.konvention hat kann man diese hier umbrechen
            TxTInhalt = TxTInhalt.Replace(ChrW(&HD), "")

            Dim Zeilen As String() = Nothing 'Array mit den einzelnen Zeilen 
            Zeilen = TxTInhalt.Split(ControlChars.Lf) 'Das Text umbrechen und in Array aufteilen
            Return Zeilen

        Catch


        End Try

    End Function

    Public Sub UpdateCheck()
        Dim WebClient1 As New System.Net.WebClient
        Dim WebClient2 As New System.Net.WebClient
        Dim VersionInfo As String = ""
        Dim TextInfo As String = ""
        Dim UpdateAdress As String = System.Configuration.ConfigurationManager.AppSettings("UpdateAdress")
        Dim UpdateWindow As Integer = 0

        Try
            VersionInfo = WebClient1.DownloadString(UpdateAdress & "VersionsUpdateLALitchi.txt")
        Catch
            MessageBox.Show("Fehler beim UpdateCheck!" & vbCrLf & "Der Update-Server ist nicht erreichbar." & vbCrLf, "GPS LogAnalyzer(Litchi) UpdateCheck", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try

        ' The comparison is an exact match against the full four-part version string, so any
        ' difference leads to the update prompt.
        If VersionInfo = My.Application.Info.Version.ToString Then
            MessageBox.Show("Es liegt kein neues Update vor." & vbCrLf & "Sie besitzen bereits die neuste Version!" & vbCrLf, "GPS LogAnalyzer(Litchi) UpdateCheck", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If VersionInfo <> My.Application.Info.Version.ToString Then
            Try
                TextInfo = WebClient2.DownloadString(UpdateAdress & "VersionsTextUpdateLALitchi.txt")
            Catch
            End Try

            UpdateWindow = MsgBox("Es liegt ein neues Update vor!" & vbCrLf & vbCrLf & "Server Version = " & VersionInfo & vbCrLf & "Client Version = " & My.Application.Info.Version.ToString & vbCrLf & vbCrLf & TextInfo & vbCrLf & vbCrLf & "Neue Version downloaden?", vbOKCancel + vbInformation, "GPS LogAnalyzer(Litchi) UpdateCheck")

            If UpdateWindow = vbOK Then
                ' The Info form is closed before the download address is handed to the default
                ' browser.
                Info.Close()
                Try
                    Process.Start("https://www.updates.example/NewAnalyzerUpdate/GPS LogAnalyzer Litchi.exe")
                Catch
                    MessageBox.Show("Fehler beim downloaden der aktuellen Version!" & vbCrLf & "Fehler" & vbCrLf, "GPS LogAnalyzer(Litchi) UpdateCheck", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
                Exit Sub
            End If
        End If
    End Sub

    Public Sub Sleep(Seconds As Integer)
        Dim ms As Integer

        ' Blocks the calling thread; on the UI thread the window stops responding for that time.
        ' Seconds above 2147483 overflow the Integer.
        ms = Seconds * 1000
        Thread.Sleep(ms)

    End Sub
    ''' <summary>
    ''' Ermittelt einen Sonderordner von Windows.
    ''' </summary>
    ''' <param name="mFolder">Der Sonderordner.</param>
    ''' <returns>Der Ordner als String, der mit einem Backslash endet.</returns>
    ''' <remarks></remarks>
    Public Function GetSpecialFolder(ByVal mFolder As Environment.SpecialFolder) As String
        ' GetFolderPath returns the path without a trailing backslash.
        Return System.Environment.GetFolderPath(mFolder)
    End Function
    ''' <summary>
    ''' Ermittelt das Installationsverzeichnis von Windows.
    ''' </summary>
    ''' <returns>Das Installationsverzeichnis als String, der mit einem Backslash endet.</returns>
    ''' <remarks></remarks>
    Public Function GetWindowsFolder() As String
        Return System.Environment.GetEnvironmentVariable("windir")
    End Function
    ''' <summary>
    ''' Ermittelt das Verzeichnis SYSTEM32 im Windows-Verzeichnis.
    ''' </summary>
    ''' <returns>Das Systemverzeichnis als String, der mit einem Backslash endet.</returns>
    ''' <remarks></remarks>
    Public Function GetSystemFolder() As String
        Return System.Environment.SystemDirectory
    End Function
    ''' <summary>
    ''' Ermittelt den Temp-Ordner von Windows.
    ''' </summary>
    ''' <returns>Der Temp-Ordner als String, der mit einem Backslash endet.</returns>
    ''' <remarks></remarks>
    Public Function GetTempFolder() As String
        Return System.IO.Path.GetTempPath()
    End Function
    ''' <summary>
    ''' Gibt das Verzeichnis der laufenden Anwendung zurück.
    ''' </summary>
    ''' <returns>Der Pfad als String, der mit einem Backslash endet.</returns>
    ''' <remarks></remarks>
    Public Function AppPath() As String
        Return AddBackSlash(Application.StartupPath)
    End Function
    ''' <summary>
    ''' Überprüft, ob eine Datei existiert.
    ''' </summary>
    ''' <param name="mPath">Die zu prüfende Datei.</param>
    ''' <returns>True, wenn die Datei existiert, sonst False.</returns>
    ''' <remarks></remarks>
    Public Function FileExists(ByVal mPath As String) As Boolean
        Return System.IO.File.Exists(mPath)
    End Function
    ''' <summary>
    ''' Überprüft, ob ein Verzeichnis existiert.
    ''' </summary>
    ''' <param name="mPath">Das zu prüfende Verzeichnis.</param>
    ''' <returns>True, wenn das Verzeichnis existiert, sonst False.</returns>
    ''' <remarks></remarks>
    Public Function FolderExists(ByVal mPath As String) As Boolean
        Return System.IO.Directory.Exists(mPath)
    End Function
    ''' <summary>
    ''' Ermittelt den Dateinamen ohne Pfadangabe.
    ''' </summary>
    ''' <param name="mPath">Der vollständige Pfad einer Datei.</param>
    ''' <param name="WithoutExtension"></param>
    ''' <returns>Der Dateiname als String.</returns>
    ''' <remarks></remarks>
    Public Function FileOnly(ByVal mPath As String, Optional ByVal WithoutExtension As Boolean = False) As String
        If WithoutExtension Then
            Return System.IO.Path.GetFileNameWithoutExtension(mPath)
        Else
            Return System.IO.Path.GetFileName(mPath)
        End If
    End Function
    ''' <summary>
    ''' Gibt den Pfad einer Datei zurück.
    ''' </summary>
    ''' <param name="mPath">Der vollständige Pfad einer Datei.</param>
    ''' <returns>Das Verzeichnis als String, das auf einen Backslash endet.</returns>
    ''' <remarks></remarks>
    Public Function PathOnly(ByVal mPath As String) As String
        ' GetDirectoryName returns no trailing backslash, and Nothing for a root path.
        Return System.IO.Path.GetDirectoryName(mPath)
    End Function
    ''' <summary>
    ''' Gibt den Namen eines Ordners zurück, der in der Hierarchie der oberste ist.
    ''' </summary>
    ''' <param name="mPath">Der vollständige Pfad einer Datei.</param>
    ''' <returns>Der Ordnername als String, der auf einen Backslash endet.</returns>
    ''' <remarks></remarks>
    Public Function FolderNameOnly(ByVal mPath As String) As String
        ' Returns the immediate parent folder name, e.g. "C:\Logs\Flug\a.csv" gives "Flug".
        Return FileOnly(System.IO.Path.GetDirectoryName(mPath))
    End Function
    ''' <summary>
    ''' Ermittelt die Extension einer Datei inklusive dem Punkt.
    ''' </summary>
    ''' <param name="mPath">Der vollständige Pfad einer Datei.</param>
    ''' <param name="WithoutDot"></param>
    ''' <returns>Die Extension als String, die mit einem Punkt beginnt.</returns>
    ''' <remarks></remarks>
    Public Function ExtOnly(ByVal mPath As String, Optional ByVal WithoutDot As Boolean = False) As String
        Dim Ext As String = System.IO.Path.GetExtension(mPath)
        ' TrimStart removes every leading dot; a path without extension gives an empty string.
        If WithoutDot Then Ext = Ext.TrimStart(".")
        Return Ext
    End Function
    ''' <summary>
    ''' Fügt einen neuen Namen für die Extension hinzu, ohne den ab dem letzten Punkt beginnenden vorhandenen Text zu berücksichtigen.
    ''' </summary>
    ''' <param name="mPath">Der vollständige Pfad einer Datei.</param>
    ''' <param name="NewExt">Die neue Extension.</param>
    ''' <returns>Der Pfad der Datei als String.</returns>
    ''' <remarks></remarks>
    Public Function ChangeExt(ByVal mPath As String, Optional ByVal NewExt As String = "") As String
        ' With the default empty NewExt the result keeps a trailing dot, e.g. "a.csv" becomes
        ' "a.".
        Return System.IO.Path.ChangeExtension(mPath, NewExt)
    End Function
    ''' <summary>
    ''' Gibt den Teil eines String zurück, der vor einem Nullzeichen steht.
    ''' </summary>
    ''' <param name="mString">Der zu bearbeitende String.</param>
    ''' <returns>Den auf den Nullzeichen verkürzten String.</returns>
    ''' <remarks></remarks>
    Public Function StripTerminator(ByVal mString As String) As String
        ' Unlike GetFileContents, everything from the first Chr(0) onward is dropped, not just
        ' that one character.
        Dim pos As Integer = mString.IndexOf(ChrW(0))
        If pos > -1 Then
            Return mString.Remove(pos, (mString.Length - pos))
        Else
            Return mString
        End If
    End Function
    ''' <summary>
    ''' Ein mit einem Backslash endender Name wird um diesen Backslash verkürzt.
    ''' </summary>
    ''' <param name="mPath">Der zu bearbeitende String.</param>
    ''' <returns>Der verkürzte String.</returns>
    ''' <remarks></remarks>
    Public Function RemoveBackSlash(ByVal mPath As String) As String
        If mPath.EndsWith("\") Then
            ' Only one trailing backslash is removed.
            Return mPath.Remove(mPath.Length - 1, 1)
        Else
            Return mPath
        End If
    End Function
    ''' <summary>
    ''' Fügt einem Namen, der nicht mit einem Backslash endet, diesen hinzu.
    ''' </summary>
    ''' <param name="mPath">Der zu bearbeitende String.</param>
    ''' <returns>Der String mit dem hinzugefügten Backslash.</returns>
    ''' <remarks></remarks>
    Public Function AddBackSlash(ByVal mPath As String) As String
        If mPath.EndsWith("\") Then
            Return mPath
        Else
            ' An empty string becomes "\".
            Return mPath & "\"
        End If
    End Function

    Public Function SecToTime(Seconds As Long, Optional ByRef rHour As Long = 0, Optional ByRef rMinute As Long = 0, Optional ByRef rSecond As Long = 0) As String
        Dim Hour As Long, Minute As Long, Second As Long
        ' Seconds in Zeit umwandeln MM:ss
        Hour = Seconds \ 3600
        ' Example: 3725 seconds gives 1 hour, 2 minutes, 5 seconds and returns "02:05"; hours
        ' appear only through rHour.
        Minute = (Seconds - Hour * 3600) \ 60
        Second = (Seconds - Hour * 3600 - Minute * 60)
        rHour = Hour : rMinute = Minute : rSecond = Second
        Return Format(Minute, "00") & ":" & Format(Second, "00")
    End Function

    Public Function TimeDiff(sTime1 As String, sTime2 As String) As Integer
        'Zeitdifferenz in Sekunden
        Dim dTime1 As TimeSpan = TimeSpan.Parse(Left(sTime1, 8))
        Dim dTime2 As TimeSpan = TimeSpan.Parse(Left(sTime2, 8))
        Dim iResult As Integer = 0
        Dim Diff As TimeSpan = dTime2.Subtract(dTime1)
        iResult = Diff.Hours * 60 * 60 + Diff.Minutes * 60 + Diff.Seconds
        ' A negative difference is taken as crossing midnight. Example: 23:59:50 to 00:00:10 gives
        ' -86380, plus 86400 is 20 seconds.
        If iResult < 0 Then iResult += 86400
        Return iResult
    End Function

    ''' <summary>
    ''' Keeps the first occurrence of each item and the original order. A Nothing item of a
    ''' reference type makes ContainsKey throw.
    ''' </summary>
    Function DeleteDoublicates(Of Type)(oList As List(Of Type)) As List(Of Type)
        Dim NewList As New List(Of Type)
        Dim oHashSet As New Dictionary(Of Type, Type)
        With oHashSet
            For Each Item As Type In oList
                If Not .ContainsKey(Item) Then
                    .Add(Item, Nothing)
                    NewList.Add(Item)
                End If
            Next
        End With
        Return NewList
    End Function

    Public Function ListBoxSave(ListBox As ListBox, Filename As String) As Boolean
        Dim sw As System.IO.StreamWriter = Nothing
        Dim bResult As Boolean = False
        Try
            ' Encoding.Default matches the encoding ListBoxRead uses, so non-ASCII items survive
            ' the round trip.
            sw = New System.IO.StreamWriter(Filename, False, System.Text.Encoding.Default)
            With ListBox.Items
                For i As Integer = 0 To .Count - 1
                    ' CRLF goes only between items, so ListBoxRead gets the same item count back;
                    ' an empty list writes an empty file, which reads back as an empty list.
                    sw.Write(.Item(i) & IIf(i < .Count - 1, vbCrLf, ""))
                Next
            End With
            bResult = True
        Catch Ex As Exception
        Finally
            ' Returns False on any write error; the file may then be partly written.
            If Not IsNothing(sw) Then sw.Close()
        End Try
        Return bResult
    End Function

    Public Function ListBoxRead(ListBox As ListBox, Filename As String) As Boolean
        Dim bResult As Boolean = False
        If IO.File.Exists(Filename) Then
            Try
                With ListBox.Items
                    ' The list is cleared before the file is read, so a read error leaves it empty
                    ' and returns False.
                    .Clear()
                    Dim Inhalt As String = My.Computer.FileSystem.ReadAllText(Filename, System.Text.Encoding.Default)
                    If Inhalt <> "" Then .AddRange(Inhalt.Split(New String() {vbCrLf}, StringSplitOptions.None))
                End With
                bResult = True
            Catch Ex As Exception
            End Try
        End If
        Return bResult
    End Function

    Public Function ZipFile(sFile As String, Optional sZipFile As String = "") As Boolean
        ' create a GZipStream
        ' using gzip
        Dim xdestion As IO.FileStream = Nothing

        Try

            If IO.File.Exists(sFile) Then
                If sZipFile.Length = 0 Then
                    Dim d As IO.FileInfo
                    d = New System.IO.FileInfo(sFile)
                    sZipFile = d.DirectoryName
                    If Not sZipFile.EndsWith("\") Then sZipFile += "\"
                    ' Without a target, the gzip file goes beside the source with its extension
                    ' replaced, e.g. "C:\Logs\flug.csv" becomes "C:\Logs\flug.gzip".
                    sZipFile += d.Name.Substring(0, d.Name.Length - d.Extension.Length) & ".gzip"
                    d = Nothing
                End If
                Dim xorg As IO.FileStream = New IO.FileStream(sFile, IO.FileMode.Open, IO.FileAccess.Read)

                ' read the file data

                Dim xorgData(xorg.Length - 1) As Byte

                With xorg
                    .Read(xorgData, 0, xorgData.Length)
                    .Close()
                End With

                ' Create the compressor

                xdestion = New IO.FileStream(sZipFile, IO.FileMode.Create)

                Dim xCompress As Compression.GZipStream = New Compression.GZipStream(xdestion, Compression.CompressionMode.Compress)

                ' Read data in to the compressor

                With xCompress
                    .Write(xorgData, 0, xorgData.Length)
                    .Flush()
                    ' Closing the GZipStream writes the gzip trailer; by default it also closes
                    ' xdestion.
                    .Close()
                End With

                xdestion.Close()
            End If
            ' True is also returned when sFile does not exist, although nothing is written.
            Return True

        Catch
            ' The target is closed even if its last flush fails again, so no handle stays open.
            Try
                If Not IsNothing(xdestion) Then xdestion.Close()
            Catch
            End Try
            Return False

        End Try

    End Function


    ''' <summary>
    ''' Prints the three timestamps of the file to debug output, then overwrites all three with
    ''' fixed values; the name is returned unchanged.
    ''' </summary>
    Public Function DateiEigenschaften(ByVal Datei) As String
        Dim sName As String = CStr(Datei)
        ' stellt die Instanz einer Dateiinfo
        Dim myFile As New IO.FileInfo(sName)
        ' gibt die Erstellzeit aus
        Debug.Print("Erstellungsdatum: " & myFile.CreationTime)
        ' Gibt den letzten Zugriff aus
        Debug.Print("Letzter Zugriff: " & myFile.LastAccessTime)
        ' Gibt den letzten Schreibzugriff aus
        Debug.Print("Letzte Änderung: " & myFile.LastWriteTime)

        ' setzt die Erstellzeit
        myFile.CreationTime = #5/15/2009 1:12:11 PM#
        ' setzt die letzte Zugriffszeit
        myFile.LastAccessTime = #5/16/2009 1:12:11 PM#
        ' setzt die letzte Schreibzeit
        myFile.LastWriteTime = #5/17/2009 1:12:11 PM#
        myFile = Nothing
        ' Rückgabe
        Return CStr(Datei)

    End Function

#End Region

End Module
