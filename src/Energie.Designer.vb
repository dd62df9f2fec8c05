<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Energie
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Energie))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Spannungszusammenbruch = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TempZeiger = New System.Windows.Forms.Label()
        Me.Label368 = New System.Windows.Forms.Label()
        Me.Label378 = New System.Windows.Forms.Label()
        Me.Volt5 = New System.Windows.Forms.ProgressBar()
        Me.Volt6 = New System.Windows.Forms.ProgressBar()
        Me.Label379 = New System.Windows.Forms.Label()
        Me.Label380 = New System.Windows.Forms.Label()
        Me.Label381 = New System.Windows.Forms.Label()
        Me.Label382 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Volt2 = New System.Windows.Forms.ProgressBar()
        Me.Volt3 = New System.Windows.Forms.ProgressBar()
        Me.Volt4 = New System.Windows.Forms.ProgressBar()
        Me.Volt1 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar8 = New System.Windows.Forms.ProgressBar()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Spannungszusammenbruch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Goldenrod
        Me.GroupBox4.Controls.Add(Me.Spannungszusammenbruch)
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.TempZeiger)
        Me.GroupBox4.Controls.Add(Me.Label368)
        Me.GroupBox4.Controls.Add(Me.Label378)
        Me.GroupBox4.Controls.Add(Me.Volt5)
        Me.GroupBox4.Controls.Add(Me.Volt6)
        Me.GroupBox4.Controls.Add(Me.Label379)
        Me.GroupBox4.Controls.Add(Me.Label380)
        Me.GroupBox4.Controls.Add(Me.Label381)
        Me.GroupBox4.Controls.Add(Me.Label382)
        Me.GroupBox4.Controls.Add(Me.Panel1)
        Me.GroupBox4.Controls.Add(Me.Panel2)
        Me.GroupBox4.Controls.Add(Me.Panel3)
        Me.GroupBox4.Controls.Add(Me.Panel4)
        Me.GroupBox4.Controls.Add(Me.Panel6)
        Me.GroupBox4.Controls.Add(Me.Panel7)
        Me.GroupBox4.Controls.Add(Me.Panel8)
        Me.GroupBox4.Controls.Add(Me.Panel9)
        Me.GroupBox4.Controls.Add(Me.Panel10)
        Me.GroupBox4.Controls.Add(Me.Panel11)
        Me.GroupBox4.Controls.Add(Me.Label288)
        Me.GroupBox4.Controls.Add(Me.Label287)
        Me.GroupBox4.Controls.Add(Me.Label270)
        Me.GroupBox4.Controls.Add(Me.Label269)
        Me.GroupBox4.Controls.Add(Me.Label166)
        Me.GroupBox4.Controls.Add(Me.Label167)
        Me.GroupBox4.Controls.Add(Me.PictureBox8)
        Me.GroupBox4.Controls.Add(Me.Volt2)
        Me.GroupBox4.Controls.Add(Me.Volt3)
        Me.GroupBox4.Controls.Add(Me.Volt4)
        Me.GroupBox4.Controls.Add(Me.Volt1)
        Me.GroupBox4.Controls.Add(Me.ProgressBar8)
        Me.GroupBox4.Controls.Add(Me.Label201)
        Me.GroupBox4.Controls.Add(Me.Panel34)
        Me.GroupBox4.Controls.Add(Me.Label200)
        Me.GroupBox4.Controls.Add(Me.Panel35)
        Me.GroupBox4.Controls.Add(Me.Label199)
        Me.GroupBox4.Controls.Add(Me.Panel36)
        Me.GroupBox4.Controls.Add(Me.Label198)
        Me.GroupBox4.Controls.Add(Me.PictureBox6)
        Me.GroupBox4.Controls.Add(Me.Panel37)
        Me.GroupBox4.Controls.Add(Me.Label197)
        Me.GroupBox4.Controls.Add(Me.Panel29)
        Me.GroupBox4.Controls.Add(Me.Label196)
        Me.GroupBox4.Controls.Add(Me.Panel30)
        Me.GroupBox4.Controls.Add(Me.Label193)
        Me.GroupBox4.Controls.Add(Me.Panel31)
        Me.GroupBox4.Controls.Add(Me.Label192)
        Me.GroupBox4.Controls.Add(Me.Panel32)
        Me.GroupBox4.Controls.Add(Me.Panel14)
        Me.GroupBox4.Controls.Add(Me.Panel24)
        Me.GroupBox4.Controls.Add(Me.Panel23)
        Me.GroupBox4.Controls.Add(Me.Panel25)
        Me.GroupBox4.Controls.Add(Me.Panel26)
        Me.GroupBox4.Controls.Add(Me.Panel28)
        Me.GroupBox4.Controls.Add(Me.Panel27)
        Me.GroupBox4.Controls.Add(Me.Panel19)
        Me.GroupBox4.Controls.Add(Me.Panel33)
        Me.GroupBox4.Controls.Add(Me.Panel20)
        Me.GroupBox4.Controls.Add(Me.Panel21)
        Me.GroupBox4.Controls.Add(Me.Panel22)
        Me.GroupBox4.Controls.Add(Me.Label194)
        Me.GroupBox4.Controls.Add(Me.Label195)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(340, 9)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(450, 287)
        Me.GroupBox4.TabIndex = 318
        Me.GroupBox4.TabStop = False
        '
        'Spannungszusammenbruch
        '
        Me.Spannungszusammenbruch.BackColor = System.Drawing.Color.Transparent
        Me.Spannungszusammenbruch.BackgroundImage = Global.WindowsApp1.My.Resources.Resources.Spannung_klein_rot
        Me.Spannungszusammenbruch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Spannungszusammenbruch.Location = New System.Drawing.Point(380, 21)
        Me.Spannungszusammenbruch.Name = "Spannungszusammenbruch"
        Me.Spannungszusammenbruch.Size = New System.Drawing.Size(32, 32)
        Me.Spannungszusammenbruch.TabIndex = 322
        Me.Spannungszusammenbruch.TabStop = False
        Me.Spannungszusammenbruch.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = Global.WindowsApp1.My.Resources.Resources.Tuer_Trans_transp
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(401, 241)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(36, 35)
        Me.Button1.TabIndex = 319
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TempZeiger
        '
        Me.TempZeiger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TempZeiger.Location = New System.Drawing.Point(264, 124)
        Me.TempZeiger.Name = "TempZeiger"
        Me.TempZeiger.Size = New System.Drawing.Size(2, 46)
        Me.TempZeiger.TabIndex = 320
        '
        'Label368
        '
        Me.Label368.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Label368.Location = New System.Drawing.Point(14, 221)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(14, 12)
        Me.Label368.TabIndex = 319
        '
        'Label378
        '
        Me.Label378.BackColor = System.Drawing.Color.Yellow
        Me.Label378.Location = New System.Drawing.Point(14, 187)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(14, 12)
        Me.Label378.TabIndex = 318
        '
        'Volt5
        '
        Me.Volt5.BackColor = System.Drawing.Color.DimGray
        Me.Volt5.ForeColor = System.Drawing.Color.Lime
        Me.Volt5.Location = New System.Drawing.Point(111, 181)
        Me.Volt5.Maximum = 4400
        Me.Volt5.Minimum = 3000
        Me.Volt5.Name = "Volt5"
        Me.Volt5.Size = New System.Drawing.Size(105, 22)
        Me.Volt5.Step = 1
        Me.Volt5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Volt5.TabIndex = 306
        Me.Volt5.Value = 3000
        '
        'Volt6
        '
        Me.Volt6.BackColor = System.Drawing.Color.DimGray
        Me.Volt6.ForeColor = System.Drawing.Color.Lime
        Me.Volt6.Location = New System.Drawing.Point(111, 215)
        Me.Volt6.Maximum = 4400
        Me.Volt6.Minimum = 3000
        Me.Volt6.Name = "Volt6"
        Me.Volt6.Size = New System.Drawing.Size(105, 22)
        Me.Volt6.Step = 1
        Me.Volt6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Volt6.TabIndex = 308
        Me.Volt6.Value = 3000
        '
        'Label379
        '
        Me.Label379.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.ForeColor = System.Drawing.Color.Black
        Me.Label379.Location = New System.Drawing.Point(28, 186)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(37, 13)
        Me.Label379.TabIndex = 302
        Me.Label379.Text = "Volt5"
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label380
        '
        Me.Label380.BackColor = System.Drawing.Color.Transparent
        Me.Label380.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label380.Location = New System.Drawing.Point(63, 187)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(46, 13)
        Me.Label380.TabIndex = 303
        Me.Label380.Text = "0,00"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label381
        '
        Me.Label381.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.ForeColor = System.Drawing.Color.Black
        Me.Label381.Location = New System.Drawing.Point(28, 221)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(37, 13)
        Me.Label381.TabIndex = 304
        Me.Label381.Text = "Volt6"
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label382
        '
        Me.Label382.BackColor = System.Drawing.Color.Transparent
        Me.Label382.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label382.Location = New System.Drawing.Point(63, 222)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(46, 13)
        Me.Label382.TabIndex = 305
        Me.Label382.Text = "0,00"
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Orange
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel1.Location = New System.Drawing.Point(148, 204)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(10, 5)
        Me.Panel1.TabIndex = 317
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Lime
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel2.Location = New System.Drawing.Point(176, 204)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(39, 5)
        Me.Panel2.TabIndex = 316
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Green
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel3.Location = New System.Drawing.Point(157, 204)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(20, 5)
        Me.Panel3.TabIndex = 315
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gray
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel4.Location = New System.Drawing.Point(212, 188)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(10, 11)
        Me.Panel4.TabIndex = 307
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Red
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel6.Location = New System.Drawing.Point(111, 204)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(39, 5)
        Me.Panel6.TabIndex = 314
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Orange
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel7.Location = New System.Drawing.Point(148, 237)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(10, 5)
        Me.Panel7.TabIndex = 313
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Gray
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel8.Location = New System.Drawing.Point(212, 222)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(10, 11)
        Me.Panel8.TabIndex = 309
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Lime
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel9.Location = New System.Drawing.Point(176, 237)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(39, 5)
        Me.Panel9.TabIndex = 312
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Green
        Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel10.Location = New System.Drawing.Point(157, 237)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(20, 5)
        Me.Panel10.TabIndex = 311
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Red
        Me.Panel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel11.Location = New System.Drawing.Point(111, 237)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(39, 5)
        Me.Panel11.TabIndex = 310
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label288.Location = New System.Drawing.Point(14, 154)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(14, 12)
        Me.Label288.TabIndex = 300
        '
        'Label287
        '
        Me.Label287.BackColor = System.Drawing.Color.Red
        Me.Label287.Location = New System.Drawing.Point(14, 120)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(14, 12)
        Me.Label287.TabIndex = 299
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.Color.Orange
        Me.Label270.Location = New System.Drawing.Point(14, 86)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(14, 12)
        Me.Label270.TabIndex = 298
        '
        'Label269
        '
        Me.Label269.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label269.Location = New System.Drawing.Point(14, 56)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(14, 12)
        Me.Label269.TabIndex = 297
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label166.Location = New System.Drawing.Point(359, 88)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(49, 13)
        Me.Label166.TabIndex = 291
        Me.Label166.Text = "0"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label167
        '
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Location = New System.Drawing.Point(288, 87)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(66, 13)
        Me.Label167.TabIndex = 290
        Me.Label167.Text = "totalVolts"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Location = New System.Drawing.Point(253, 125)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(184, 74)
        Me.PictureBox8.TabIndex = 287
        Me.PictureBox8.TabStop = False
        '
        'Volt2
        '
        Me.Volt2.BackColor = System.Drawing.Color.DimGray
        Me.Volt2.ForeColor = System.Drawing.Color.Lime
        Me.Volt2.Location = New System.Drawing.Point(111, 82)
        Me.Volt2.Maximum = 4400
        Me.Volt2.Minimum = 3000
        Me.Volt2.Name = "Volt2"
        Me.Volt2.Size = New System.Drawing.Size(105, 22)
        Me.Volt2.Step = 1
        Me.Volt2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Volt2.TabIndex = 259
        Me.Volt2.Value = 3000
        '
        'Volt3
        '
        Me.Volt3.BackColor = System.Drawing.Color.DimGray
        Me.Volt3.ForeColor = System.Drawing.Color.Lime
        Me.Volt3.Location = New System.Drawing.Point(111, 114)
        Me.Volt3.Maximum = 4400
        Me.Volt3.Minimum = 3000
        Me.Volt3.Name = "Volt3"
        Me.Volt3.Size = New System.Drawing.Size(105, 22)
        Me.Volt3.Step = 1
        Me.Volt3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Volt3.TabIndex = 263
        Me.Volt3.Value = 3000
        '
        'Volt4
        '
        Me.Volt4.BackColor = System.Drawing.Color.DimGray
        Me.Volt4.ForeColor = System.Drawing.Color.Lime
        Me.Volt4.Location = New System.Drawing.Point(111, 148)
        Me.Volt4.Maximum = 4400
        Me.Volt4.Minimum = 3000
        Me.Volt4.Name = "Volt4"
        Me.Volt4.Size = New System.Drawing.Size(105, 22)
        Me.Volt4.Step = 1
        Me.Volt4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Volt4.TabIndex = 267
        Me.Volt4.Value = 3000
        '
        'Volt1
        '
        Me.Volt1.BackColor = System.Drawing.Color.DimGray
        Me.Volt1.ForeColor = System.Drawing.Color.Lime
        Me.Volt1.Location = New System.Drawing.Point(111, 50)
        Me.Volt1.Maximum = 4400
        Me.Volt1.Minimum = 3000
        Me.Volt1.Name = "Volt1"
        Me.Volt1.Size = New System.Drawing.Size(105, 22)
        Me.Volt1.Step = 1
        Me.Volt1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Volt1.TabIndex = 255
        Me.Volt1.Value = 3000
        '
        'ProgressBar8
        '
        Me.ProgressBar8.BackColor = System.Drawing.Color.Silver
        Me.ProgressBar8.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar8.Location = New System.Drawing.Point(305, 43)
        Me.ProgressBar8.Maximum = 4550
        Me.ProgressBar8.Name = "ProgressBar8"
        Me.ProgressBar8.Size = New System.Drawing.Size(85, 27)
        Me.ProgressBar8.Step = 1
        Me.ProgressBar8.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar8.TabIndex = 286
        Me.ProgressBar8.Value = 4480
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.Black
        Me.Label201.Location = New System.Drawing.Point(28, 56)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(37, 13)
        Me.Label201.TabIndex = 183
        Me.Label201.Text = "Volt1"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Orange
        Me.Panel34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel34.Location = New System.Drawing.Point(149, 72)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(10, 5)
        Me.Panel34.TabIndex = 285
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label200.Location = New System.Drawing.Point(63, 56)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(46, 13)
        Me.Label200.TabIndex = 184
        Me.Label200.Text = "0,00"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Lime
        Me.Panel35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel35.Location = New System.Drawing.Point(177, 72)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(39, 5)
        Me.Panel35.TabIndex = 284
        '
        'Label199
        '
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.Black
        Me.Label199.Location = New System.Drawing.Point(28, 87)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(37, 13)
        Me.Label199.TabIndex = 185
        Me.Label199.Text = "Volt2"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Green
        Me.Panel36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel36.Location = New System.Drawing.Point(158, 72)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(20, 5)
        Me.Panel36.TabIndex = 283
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label198.Location = New System.Drawing.Point(63, 88)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(46, 13)
        Me.Label198.TabIndex = 186
        Me.Label198.Text = "0,00"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(269, 20)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(131, 66)
        Me.PictureBox6.TabIndex = 232
        Me.PictureBox6.TabStop = False
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Red
        Me.Panel37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel37.Location = New System.Drawing.Point(112, 72)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(39, 5)
        Me.Panel37.TabIndex = 282
        '
        'Label197
        '
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.Black
        Me.Label197.Location = New System.Drawing.Point(28, 119)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(37, 13)
        Me.Label197.TabIndex = 187
        Me.Label197.Text = "Volt3"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Orange
        Me.Panel29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel29.Location = New System.Drawing.Point(149, 104)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(10, 5)
        Me.Panel29.TabIndex = 281
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label196.Location = New System.Drawing.Point(63, 120)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(46, 13)
        Me.Label196.TabIndex = 188
        Me.Label196.Text = "0,00"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Lime
        Me.Panel30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel30.Location = New System.Drawing.Point(177, 104)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(39, 5)
        Me.Panel30.TabIndex = 280
        '
        'Label193
        '
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.Location = New System.Drawing.Point(28, 154)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(37, 13)
        Me.Label193.TabIndex = 191
        Me.Label193.Text = "Volt4"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Green
        Me.Panel31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel31.Location = New System.Drawing.Point(158, 104)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(20, 5)
        Me.Panel31.TabIndex = 279
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label192.Location = New System.Drawing.Point(63, 155)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(46, 13)
        Me.Label192.TabIndex = 192
        Me.Label192.Text = "0,00"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Red
        Me.Panel32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel32.Location = New System.Drawing.Point(112, 104)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(39, 5)
        Me.Panel32.TabIndex = 278
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Gray
        Me.Panel14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel14.Location = New System.Drawing.Point(212, 57)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(10, 11)
        Me.Panel14.TabIndex = 256
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Orange
        Me.Panel24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel24.Location = New System.Drawing.Point(148, 137)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(10, 5)
        Me.Panel24.TabIndex = 277
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Gray
        Me.Panel23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel23.Location = New System.Drawing.Point(212, 89)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(10, 11)
        Me.Panel23.TabIndex = 260
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Lime
        Me.Panel25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel25.Location = New System.Drawing.Point(176, 137)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(39, 5)
        Me.Panel25.TabIndex = 276
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Green
        Me.Panel26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel26.Location = New System.Drawing.Point(157, 137)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(20, 5)
        Me.Panel26.TabIndex = 275
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Gray
        Me.Panel28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel28.Location = New System.Drawing.Point(212, 121)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(10, 11)
        Me.Panel28.TabIndex = 264
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Red
        Me.Panel27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel27.Location = New System.Drawing.Point(111, 137)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(39, 5)
        Me.Panel27.TabIndex = 274
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Orange
        Me.Panel19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel19.Location = New System.Drawing.Point(148, 170)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(10, 5)
        Me.Panel19.TabIndex = 273
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Gray
        Me.Panel33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel33.Location = New System.Drawing.Point(212, 155)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(10, 11)
        Me.Panel33.TabIndex = 268
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Lime
        Me.Panel20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel20.Location = New System.Drawing.Point(176, 170)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(39, 5)
        Me.Panel20.TabIndex = 272
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Green
        Me.Panel21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel21.Location = New System.Drawing.Point(157, 170)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(20, 5)
        Me.Panel21.TabIndex = 271
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Red
        Me.Panel22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel22.Location = New System.Drawing.Point(111, 170)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(39, 5)
        Me.Panel22.TabIndex = 270
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label194.Location = New System.Drawing.Point(377, 202)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(70, 13)
        Me.Label194.TabIndex = 190
        Me.Label194.Text = "0"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label195
        '
        Me.Label195.ForeColor = System.Drawing.Color.Black
        Me.Label195.Location = New System.Drawing.Point(263, 202)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(108, 13)
        Me.Label195.TabIndex = 189
        Me.Label195.Text = "batteryTemp(C)"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label148.Location = New System.Drawing.Point(172, 137)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(162, 13)
        Me.Label148.TabIndex = 311
        Me.Label148.Text = "0"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label228.Location = New System.Drawing.Point(172, 46)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(162, 13)
        Me.Label228.TabIndex = 317
        Me.Label228.Text = "0"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Me.Label149.ForeColor = System.Drawing.Color.Black
        Me.Label149.Location = New System.Drawing.Point(22, 137)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(145, 13)
        Me.Label149.TabIndex = 310
        Me.Label149.Text = "Batterie Vollkapazität"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label229
        '
        Me.Label229.ForeColor = System.Drawing.Color.Black
        Me.Label229.Location = New System.Drawing.Point(22, 46)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(143, 13)
        Me.Label229.TabIndex = 316
        Me.Label229.Text = "Akku Lebensdauer in %"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label152.Location = New System.Drawing.Point(172, 211)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(162, 13)
        Me.Label152.TabIndex = 307
        Me.Label152.Text = "0"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Location = New System.Drawing.Point(65, 211)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(102, 13)
        Me.Label153.TabIndex = 306
        Me.Label153.Text = "maxVolts (V)"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label154.Location = New System.Drawing.Point(172, 62)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(162, 13)
        Me.Label154.TabIndex = 305
        Me.Label154.Text = "0"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label155
        '
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Location = New System.Drawing.Point(54, 62)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(113, 13)
        Me.Label155.TabIndex = 304
        Me.Label155.Text = "Akku Seriennummer 1"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label158.Location = New System.Drawing.Point(172, 195)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(162, 13)
        Me.Label158.TabIndex = 301
        Me.Label158.Text = "0"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label159
        '
        Me.Label159.ForeColor = System.Drawing.Color.Black
        Me.Label159.Location = New System.Drawing.Point(22, 195)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(145, 13)
        Me.Label159.TabIndex = 300
        Me.Label159.Text = "Akku Produktionsdatum"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label164.Location = New System.Drawing.Point(172, 30)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(158, 13)
        Me.Label164.TabIndex = 295
        Me.Label164.Text = "0"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label165
        '
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Location = New System.Drawing.Point(22, 30)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(145, 13)
        Me.Label165.TabIndex = 294
        Me.Label165.Text = "Anzahl Akku Ladezyklen"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label168.Location = New System.Drawing.Point(172, 78)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(162, 13)
        Me.Label168.TabIndex = 293
        Me.Label168.Text = "0"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label169
        '
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.Location = New System.Drawing.Point(25, 78)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(142, 13)
        Me.Label169.TabIndex = 292
        Me.Label169.Text = "Akku Seriennummer 2"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label1.Location = New System.Drawing.Point(172, 241)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 13)
        Me.Label1.TabIndex = 320
        Me.Label1.Text = "0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(65, 241)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 13)
        Me.Label2.TabIndex = 319
        Me.Label2.Tag = "Watt (Leistung) ???"
        Me.Label2.Text = "Stromstärke (A)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label3.Location = New System.Drawing.Point(172, 258)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(162, 13)
        Me.Label3.TabIndex = 322
        Me.Label3.Text = "0"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(65, 258)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 13)
        Me.Label4.TabIndex = 321
        Me.Label4.Tag = ""
        Me.Label4.Text = "Strom (V)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label5.Location = New System.Drawing.Point(172, 178)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(162, 13)
        Me.Label5.TabIndex = 324
        Me.Label5.Text = "0"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(1, 178)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(166, 13)
        Me.Label6.TabIndex = 323
        Me.Label6.Text = "Akku Produktionsdatum (RAW)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label7.Location = New System.Drawing.Point(172, 94)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(162, 13)
        Me.Label7.TabIndex = 328
        Me.Label7.Text = "0"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(12, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(155, 13)
        Me.Label8.TabIndex = 327
        Me.Label8.Text = "Akku Seriennummer 1 (Legacy)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label9.Location = New System.Drawing.Point(172, 276)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(162, 13)
        Me.Label9.TabIndex = 330
        Me.Label9.Text = "0"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(65, 276)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(102, 13)
        Me.Label10.TabIndex = 329
        Me.Label10.Tag = ""
        Me.Label10.Text = "Leistung (Watt)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Energie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Goldenrod
        Me.ClientSize = New System.Drawing.Size(804, 308)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.Label228)
        Me.Controls.Add(Me.Label149)
        Me.Controls.Add(Me.Label229)
        Me.Controls.Add(Me.Label152)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.Label154)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.Label158)
        Me.Controls.Add(Me.Label159)
        Me.Controls.Add(Me.Label164)
        Me.Controls.Add(Me.Label165)
        Me.Controls.Add(Me.Label168)
        Me.Controls.Add(Me.Label169)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Energie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Energie"
        Me.TopMost = True
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.Spannungszusammenbruch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents TempZeiger As Label
    Friend WithEvents Label368 As Label
    Friend WithEvents Label378 As Label
    Friend WithEvents Volt5 As ProgressBar
    Friend WithEvents Volt6 As ProgressBar
    Friend WithEvents Label379 As Label
    Friend WithEvents Label380 As Label
    Friend WithEvents Label381 As Label
    Friend WithEvents Label382 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Label288 As Label
    Friend WithEvents Label287 As Label
    Friend WithEvents Label270 As Label
    Friend WithEvents Label269 As Label
    Friend WithEvents Label166 As Label
    Friend WithEvents Label167 As Label
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents Volt2 As ProgressBar
    Friend WithEvents Volt3 As ProgressBar
    Friend WithEvents Volt4 As ProgressBar
    Friend WithEvents Volt1 As ProgressBar
    Friend WithEvents ProgressBar8 As ProgressBar
    Friend WithEvents Label201 As Label
    Friend WithEvents Panel34 As Panel
    Friend WithEvents Label200 As Label
    Friend WithEvents Panel35 As Panel
    Friend WithEvents Label199 As Label
    Friend WithEvents Panel36 As Panel
    Friend WithEvents Label198 As Label
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents Panel37 As Panel
    Friend WithEvents Label197 As Label
    Friend WithEvents Panel29 As Panel
    Friend WithEvents Label196 As Label
    Friend WithEvents Panel30 As Panel
    Friend WithEvents Label193 As Label
    Friend WithEvents Panel31 As Panel
    Friend WithEvents Label192 As Label
    Friend WithEvents Panel32 As Panel
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Panel24 As Panel
    Friend WithEvents Panel23 As Panel
    Friend WithEvents Panel25 As Panel
    Friend WithEvents Panel26 As Panel
    Friend WithEvents Panel28 As Panel
    Friend WithEvents Panel27 As Panel
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Panel33 As Panel
    Friend WithEvents Panel20 As Panel
    Friend WithEvents Panel21 As Panel
    Friend WithEvents Panel22 As Panel
    Friend WithEvents Label194 As Label
    Friend WithEvents Label195 As Label
    Friend WithEvents Label148 As Label
    Friend WithEvents Label228 As Label
    Friend WithEvents Label149 As Label
    Friend WithEvents Label229 As Label
    Friend WithEvents Label152 As Label
    Friend WithEvents Label153 As Label
    Friend WithEvents Label154 As Label
    Friend WithEvents Label155 As Label
    Friend WithEvents Label158 As Label
    Friend WithEvents Label159 As Label
    Friend WithEvents Label164 As Label
    Friend WithEvents Label165 As Label
    Friend WithEvents Label168 As Label
    Friend WithEvents Label169 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Spannungszusammenbruch As PictureBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
End Class
