<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Haubtfenster
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.LogDateiBehälter = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Size = New System.Drawing.Size(104, 27)
        Me.Button1.Text = "Log öffnen"
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(122, 12)
        Me.Button2.Size = New System.Drawing.Size(104, 27)
        Me.Button2.Text = "Energie"
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(232, 12)
        Me.Button3.Size = New System.Drawing.Size(104, 27)
        Me.Button3.Text = "Stat. Energie"
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 2
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(342, 12)
        Me.Button4.Size = New System.Drawing.Size(104, 27)
        Me.Button4.Text = "Stat. Speed"
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 3
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(452, 12)
        Me.Button5.Size = New System.Drawing.Size(104, 27)
        Me.Button5.Text = "Stat. Steuerung"
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 4
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(562, 12)
        Me.Button6.Size = New System.Drawing.Size(104, 27)
        Me.Button6.Text = "Karte"
        Me.Button6.Name = "Button6"
        Me.Button6.TabIndex = 5
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(672, 12)
        Me.Button7.Size = New System.Drawing.Size(104, 27)
        Me.Button7.Text = "Einstellungen"
        Me.Button7.Name = "Button7"
        Me.Button7.TabIndex = 6
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(782, 12)
        Me.Button8.Size = New System.Drawing.Size(104, 27)
        Me.Button8.Text = "Info"
        Me.Button8.Name = "Button8"
        Me.Button8.TabIndex = 7
        '
        'LogDateiBehälter
        '
        Me.LogDateiBehälter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LogDateiBehälter.Location = New System.Drawing.Point(12, 48)
        Me.LogDateiBehälter.Multiline = True
        Me.LogDateiBehälter.ReadOnly = True
        Me.LogDateiBehälter.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.LogDateiBehälter.Size = New System.Drawing.Size(872, 400)
        Me.LogDateiBehälter.WordWrap = False
        Me.LogDateiBehälter.Name = "LogDateiBehälter"
        Me.LogDateiBehälter.TabIndex = 8
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "CSV-Dateien (*.csv)|*.csv|Alle Dateien (*.*)|*.*"
        '
        'Haubtfenster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(896, 460)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.LogDateiBehälter)
        Me.Name = "Haubtfenster"
        Me.Text = "Hauptfenster"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents LogDateiBehälter As TextBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
End Class
