<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Karte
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
        Me.components = New System.ComponentModel.Container()
        Me.GMapControl = New GMap.NET.WindowsForms.GMapControl()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'GMapControl
        '
        Me.GMapControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GMapControl.Location = New System.Drawing.Point(0, 40)
        Me.GMapControl.Size = New System.Drawing.Size(800, 460)
        Me.GMapControl.Name = "GMapControl"
        Me.GMapControl.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 8)
        Me.Button1.Size = New System.Drawing.Size(75, 25)
        Me.Button1.Text = "Play"
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 1
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(93, 8)
        Me.Button10.Size = New System.Drawing.Size(75, 25)
        Me.Button10.Text = "Pause"
        Me.Button10.Name = "Button10"
        Me.Button10.TabIndex = 2
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(185, 12)
        Me.CheckBox1.Text = "Flugpfad"
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 3
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(280, 12)
        Me.CheckBox2.Text = "Fadenkreuz"
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 4
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(400, 13)
        Me.Label221.Text = "0"
        Me.Label221.Name = "Label221"
        Me.Label221.TabIndex = 5
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(520, 13)
        Me.Label222.Text = "0"
        Me.Label222.Name = "Label222"
        Me.Label222.TabIndex = 6
        '
        'Timer1
        '
        Me.Timer1.Interval = 100
        '
        'Karte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.GMapControl)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Label221)
        Me.Controls.Add(Me.Label222)
        Me.Name = "Karte"
        Me.Text = "Karte"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GMapControl As GMap.NET.WindowsForms.GMapControl
    Friend WithEvents Button1 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents Label221 As Label
    Friend WithEvents Label222 As Label
    Friend WithEvents Timer1 As Timer
End Class
