<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Setting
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
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Fenstergroesse = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(12, 15)
        Me.Label50.Text = "Logverzeichnis"
        Me.Label50.Name = "Label50"
        Me.Label50.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(182, 12)
        Me.TextBox1.Size = New System.Drawing.Size(230, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.TabIndex = 1
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(12, 42)
        Me.Label51.Text = "KML/GPX-Verzeichnis"
        Me.Label51.Name = "Label51"
        Me.Label51.TabIndex = 2
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(182, 39)
        Me.TextBox8.Size = New System.Drawing.Size(230, 20)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.TabIndex = 3
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(12, 69)
        Me.Label52.Text = "Datenbankverzeichnis"
        Me.Label52.Name = "Label52"
        Me.Label52.TabIndex = 4
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(182, 66)
        Me.TextBox2.Size = New System.Drawing.Size(230, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.TabIndex = 5
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(12, 96)
        Me.Label53.Text = "Feetfaktor"
        Me.Label53.Name = "Label53"
        Me.Label53.TabIndex = 6
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(182, 93)
        Me.TextBox6.Size = New System.Drawing.Size(230, 20)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.TabIndex = 7
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(12, 123)
        Me.Label54.Text = "Speedfaktor (mph)"
        Me.Label54.Name = "Label54"
        Me.Label54.TabIndex = 8
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(182, 120)
        Me.TextBox7.Size = New System.Drawing.Size(230, 20)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.TabIndex = 9
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(12, 150)
        Me.Label55.Text = "Fahrenheitsfaktor"
        Me.Label55.Name = "Label55"
        Me.Label55.TabIndex = 10
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(182, 147)
        Me.TextBox15.Size = New System.Drawing.Size(230, 20)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.TabIndex = 11
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(12, 177)
        Me.Label56.Text = "Limit max. Höhe"
        Me.Label56.Name = "Label56"
        Me.Label56.TabIndex = 12
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(182, 174)
        Me.TextBox32.Size = New System.Drawing.Size(230, 20)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.TabIndex = 13
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(12, 204)
        Me.Label57.Text = "Limit max. Weite"
        Me.Label57.Name = "Label57"
        Me.Label57.TabIndex = 14
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(182, 201)
        Me.TextBox33.Size = New System.Drawing.Size(230, 20)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.TabIndex = 15
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(12, 231)
        Me.Label58.Text = "Limit GoHome-Höhe"
        Me.Label58.Name = "Label58"
        Me.Label58.TabIndex = 16
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(182, 228)
        Me.TextBox31.Size = New System.Drawing.Size(230, 20)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.TabIndex = 17
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(12, 258)
        Me.Label59.Text = "Limit Akku niedrig"
        Me.Label59.Name = "Label59"
        Me.Label59.TabIndex = 18
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(182, 255)
        Me.TextBox30.Size = New System.Drawing.Size(230, 20)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.TabIndex = 19
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(12, 285)
        Me.Label60.Text = "Limit Akku kritisch"
        Me.Label60.Name = "Label60"
        Me.Label60.TabIndex = 20
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(182, 282)
        Me.TextBox29.Size = New System.Drawing.Size(230, 20)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.TabIndex = 21
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(12, 312)
        Me.Label61.Text = "Limit Akkutemperatur kritisch"
        Me.Label61.Name = "Label61"
        Me.Label61.TabIndex = 22
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(182, 309)
        Me.TextBox28.Size = New System.Drawing.Size(230, 20)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.TabIndex = 23
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(12, 339)
        Me.Label62.Text = "Pfadbreite"
        Me.Label62.Name = "Label62"
        Me.Label62.TabIndex = 24
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(182, 336)
        Me.NumericUpDown1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.TabIndex = 25
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(12, 366)
        Me.Label63.Text = "Pfadfarbe (Klick)"
        Me.Label63.Name = "Label63"
        Me.Label63.TabIndex = 26
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Red
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(182, 363)
        Me.Label25.Size = New System.Drawing.Size(40, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 27
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(12, 393)
        Me.Label64.Text = "Fadenkreuzfarbe (Klick)"
        Me.Label64.Name = "Label64"
        Me.Label64.TabIndex = 28
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Blue
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(182, 390)
        Me.Label26.Size = New System.Drawing.Size(40, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 29
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(12, 420)
        Me.Label65.Text = "Warnung Akkutemp. 1"
        Me.Label65.Name = "Label65"
        Me.Label65.TabIndex = 30
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(182, 417)
        Me.TextBox10.Size = New System.Drawing.Size(230, 20)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.TabIndex = 31
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(432, 15)
        Me.Label66.Text = "Warnung Akkutemp. 2"
        Me.Label66.Name = "Label66"
        Me.Label66.TabIndex = 32
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(602, 12)
        Me.TextBox18.Size = New System.Drawing.Size(230, 20)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.TabIndex = 33
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(432, 42)
        Me.Label67.Text = "Kritisch Akkutemp. 1"
        Me.Label67.Name = "Label67"
        Me.Label67.TabIndex = 34
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(602, 39)
        Me.TextBox34.Size = New System.Drawing.Size(230, 20)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.TabIndex = 35
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(432, 69)
        Me.Label68.Text = "Kritisch Akkutemp. 2"
        Me.Label68.Name = "Label68"
        Me.Label68.TabIndex = 36
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(602, 66)
        Me.TextBox23.Size = New System.Drawing.Size(230, 20)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.TabIndex = 37
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(432, 96)
        Me.Label69.Text = "Warnung kalter Akku"
        Me.Label69.Name = "Label69"
        Me.Label69.TabIndex = 38
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(602, 93)
        Me.TextBox43.Size = New System.Drawing.Size(230, 20)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.TabIndex = 39
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(432, 123)
        Me.Label70.Text = "Kritisch kalter Akku"
        Me.Label70.Name = "Label70"
        Me.Label70.TabIndex = 40
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(602, 120)
        Me.TextBox42.Size = New System.Drawing.Size(230, 20)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.TabIndex = 41
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(432, 150)
        Me.Label71.Text = "Warnung Ladezyklen 1"
        Me.Label71.Name = "Label71"
        Me.Label71.TabIndex = 42
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(602, 147)
        Me.TextBox13.Size = New System.Drawing.Size(230, 20)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.TabIndex = 43
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(432, 177)
        Me.Label72.Text = "Warnung Ladezyklen 2"
        Me.Label72.Name = "Label72"
        Me.Label72.TabIndex = 44
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(602, 174)
        Me.TextBox36.Size = New System.Drawing.Size(230, 20)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.TabIndex = 45
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(432, 204)
        Me.Label73.Text = "Kritisch Ladezyklen"
        Me.Label73.Name = "Label73"
        Me.Label73.TabIndex = 46
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(602, 201)
        Me.TextBox35.Size = New System.Drawing.Size(230, 20)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.TabIndex = 47
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(432, 231)
        Me.Label74.Text = "Warnung Spannungsdiff. 1"
        Me.Label74.Name = "Label74"
        Me.Label74.TabIndex = 48
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(602, 228)
        Me.TextBox14.Size = New System.Drawing.Size(230, 20)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.TabIndex = 49
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(432, 258)
        Me.Label75.Text = "Warnung Spannungsdiff. 2"
        Me.Label75.Name = "Label75"
        Me.Label75.TabIndex = 50
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(602, 255)
        Me.TextBox40.Size = New System.Drawing.Size(230, 20)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.TabIndex = 51
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(432, 285)
        Me.Label76.Text = "Kritisch Spannungsdiff. 1"
        Me.Label76.Name = "Label76"
        Me.Label76.TabIndex = 52
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(602, 282)
        Me.TextBox45.Size = New System.Drawing.Size(230, 20)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.TabIndex = 53
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(432, 312)
        Me.Label77.Text = "Kritisch Spannungsdiff. 2"
        Me.Label77.Name = "Label77"
        Me.Label77.TabIndex = 54
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(602, 309)
        Me.TextBox44.Size = New System.Drawing.Size(230, 20)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.TabIndex = 55
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(432, 339)
        Me.Label78.Text = "Warnung Akkukapazität"
        Me.Label78.Name = "Label78"
        Me.Label78.TabIndex = 56
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(602, 336)
        Me.TextBox20.Size = New System.Drawing.Size(230, 20)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.TabIndex = 57
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(432, 366)
        Me.Label79.Text = "Kritisch Akkukapazität"
        Me.Label79.Name = "Label79"
        Me.Label79.TabIndex = 58
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(602, 363)
        Me.TextBox39.Size = New System.Drawing.Size(230, 20)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.TabIndex = 59
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(432, 393)
        Me.Label80.Text = "Warnung Zellspannung"
        Me.Label80.Name = "Label80"
        Me.Label80.TabIndex = 60
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(602, 390)
        Me.TextBox21.Size = New System.Drawing.Size(230, 20)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.TabIndex = 61
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(432, 420)
        Me.Label81.Text = "Kritisch Zellspannung"
        Me.Label81.Name = "Label81"
        Me.Label81.TabIndex = 62
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(602, 417)
        Me.TextBox38.Size = New System.Drawing.Size(230, 20)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.TabIndex = 63
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(12, 452)
        Me.CheckBox13.Text = "Karte verschieben (PlayMap)"
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.TabIndex = 64
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(432, 452)
        Me.CheckBox16.Text = "Play/Pause beim Speichern (MapDoppelklick)"
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.TabIndex = 65
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(12, 476)
        Me.CheckBox15.Text = "Flugpfad aktiv"
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.TabIndex = 66
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(432, 476)
        Me.CheckBox2.Text = "Fadenkreuz einblenden"
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 67
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(12, 500)
        Me.CheckBox5.Text = "Marker weiteste Entfernung"
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.TabIndex = 68
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(432, 500)
        Me.CheckBox6.Text = "Marker höchste Höhe"
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.TabIndex = 69
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(12, 524)
        Me.CheckBox7.Text = "Marker schnellste Geschwindigkeit"
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.TabIndex = 70
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(432, 524)
        Me.CheckBox1.Text = "Inkognito-Modus"
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 71
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(12, 548)
        Me.CheckBox3.Text = "Deutsches Format"
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 72
        '
        'Fenstergroesse
        '
        Me.Fenstergroesse.AutoSize = True
        Me.Fenstergroesse.Location = New System.Drawing.Point(432, 548)
        Me.Fenstergroesse.Text = "Fenstergröße merken"
        Me.Fenstergroesse.Name = "Fenstergroesse"
        Me.Fenstergroesse.TabIndex = 73
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(752, 580)
        Me.Button1.Size = New System.Drawing.Size(80, 27)
        Me.Button1.Text = "OK"
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 74
        '
        'Setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(844, 620)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.CheckBox16)
        Me.Controls.Add(Me.CheckBox15)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.Fenstergroesse)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "Setting"
        Me.Text = "Einstellungen"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label50 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label51 As Label
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents Label52 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label53 As Label
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents Label54 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents Label55 As Label
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents Label56 As Label
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents Label57 As Label
    Friend WithEvents TextBox33 As TextBox
    Friend WithEvents Label58 As Label
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents Label59 As Label
    Friend WithEvents TextBox30 As TextBox
    Friend WithEvents Label60 As Label
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents Label61 As Label
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents Label62 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Label63 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents Label66 As Label
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents Label67 As Label
    Friend WithEvents TextBox34 As TextBox
    Friend WithEvents Label68 As Label
    Friend WithEvents TextBox23 As TextBox
    Friend WithEvents Label69 As Label
    Friend WithEvents TextBox43 As TextBox
    Friend WithEvents Label70 As Label
    Friend WithEvents TextBox42 As TextBox
    Friend WithEvents Label71 As Label
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents Label72 As Label
    Friend WithEvents TextBox36 As TextBox
    Friend WithEvents Label73 As Label
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents Label74 As Label
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents Label75 As Label
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents Label76 As Label
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents Label77 As Label
    Friend WithEvents TextBox44 As TextBox
    Friend WithEvents Label78 As Label
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents Label79 As Label
    Friend WithEvents TextBox39 As TextBox
    Friend WithEvents Label80 As Label
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents Label81 As Label
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents CheckBox13 As CheckBox
    Friend WithEvents CheckBox16 As CheckBox
    Friend WithEvents CheckBox15 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents CheckBox7 As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents Fenstergroesse As CheckBox
    Friend WithEvents Button1 As Button
End Class
