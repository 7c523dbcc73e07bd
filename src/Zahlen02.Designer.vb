<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Zahlen02
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Text6 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Aufgabe15 = New System.Windows.Forms.Label()
        Me.Aufgabe14 = New System.Windows.Forms.Label()
        Me.Aufgabe13 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Aufgabe12 = New System.Windows.Forms.Label()
        Me.Aufgabe11 = New System.Windows.Forms.Label()
        Me.Aufgabe10 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Eintrag28 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag26 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag23 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag18 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag9 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag5 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag36 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag40 = New System.Windows.Forms.RichTextBox()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung1b = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Aufgabe10b = New System.Windows.Forms.Label()
        Me.Aufgabe10a = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Text1b = New System.Windows.Forms.Label()
        Me.Text1a = New System.Windows.Forms.Label()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung1a = New System.Windows.Forms.Button()
        Me.Aufgabe11b = New System.Windows.Forms.Label()
        Me.Aufgabe11a = New System.Windows.Forms.Label()
        Me.Text2b = New System.Windows.Forms.Label()
        Me.Text2a = New System.Windows.Forms.Label()
        Me.Loesung2b = New System.Windows.Forms.Button()
        Me.Loesung2a = New System.Windows.Forms.Button()
        Me.Aufgabe12b = New System.Windows.Forms.Label()
        Me.Aufgabe12a = New System.Windows.Forms.Label()
        Me.Text3b = New System.Windows.Forms.Label()
        Me.Text3a = New System.Windows.Forms.Label()
        Me.Loesung3b = New System.Windows.Forms.Button()
        Me.Loesung3a = New System.Windows.Forms.Button()
        Me.Aufgabe13b = New System.Windows.Forms.Label()
        Me.Aufgabe13a = New System.Windows.Forms.Label()
        Me.Text4b = New System.Windows.Forms.Label()
        Me.Text4a = New System.Windows.Forms.Label()
        Me.Loesung4b = New System.Windows.Forms.Button()
        Me.Loesung4a = New System.Windows.Forms.Button()
        Me.Aufgabe14a = New System.Windows.Forms.Label()
        Me.Text5a = New System.Windows.Forms.Label()
        Me.Loesung5a = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Aufgabe15b = New System.Windows.Forms.Label()
        Me.Aufgabe15a = New System.Windows.Forms.Label()
        Me.Text6b = New System.Windows.Forms.Label()
        Me.Text6a = New System.Windows.Forms.Label()
        Me.Loesung6b = New System.Windows.Forms.Button()
        Me.Loesung6a = New System.Windows.Forms.Button()
        Me.SuspendLayout
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = true
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text6.Location = New System.Drawing.Point(394, 595)
        Me.Text6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(51, 16)
        Me.Text6.TabIndex = 373
        Me.Text6.Text = "x² + 6x"
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = true
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text5.Location = New System.Drawing.Point(394, 501)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(86, 16)
        Me.Text5.TabIndex = 372
        Me.Text5.Text = "(x + y - z)²   "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = true
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text4.Location = New System.Drawing.Point(394, 411)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(123, 16)
        Me.Text4.TabIndex = 371
        Me.Text4.Text = "(-1 + x)² - (1 - x)²  "
        '
        'Aufgabe15
        '
        Me.Aufgabe15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe15.AutoSize = true
        Me.Aufgabe15.BackColor = System.Drawing.Color.White
        Me.Aufgabe15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe15.Location = New System.Drawing.Point(285, 591)
        Me.Aufgabe15.Name = "Aufgabe15"
        Me.Aufgabe15.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe15.TabIndex = 370
        Me.Aufgabe15.Text = "Aufgabe 42"
        '
        'Aufgabe14
        '
        Me.Aufgabe14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe14.AutoSize = true
        Me.Aufgabe14.BackColor = System.Drawing.Color.White
        Me.Aufgabe14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe14.Location = New System.Drawing.Point(285, 501)
        Me.Aufgabe14.Name = "Aufgabe14"
        Me.Aufgabe14.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe14.TabIndex = 369
        Me.Aufgabe14.Text = "Aufgabe 40"
        '
        'Aufgabe13
        '
        Me.Aufgabe13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe13.AutoSize = true
        Me.Aufgabe13.BackColor = System.Drawing.Color.White
        Me.Aufgabe13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe13.Location = New System.Drawing.Point(285, 411)
        Me.Aufgabe13.Name = "Aufgabe13"
        Me.Aufgabe13.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe13.TabIndex = 368
        Me.Aufgabe13.Text = "Aufgabe 37"
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = true
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text3.Location = New System.Drawing.Point(394, 321)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(227, 16)
        Me.Text3.TabIndex = 367
        Me.Text3.Text = "(a + b)(2a - 3b) - (3a + 2b)(a - b) "
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = true
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text1.Location = New System.Drawing.Point(394, 141)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(158, 16)
        Me.Text1.TabIndex = 365
        Me.Text1.Text = "(2x + 3y)(5x + 2y)         "
        '
        'Aufgabe12
        '
        Me.Aufgabe12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe12.AutoSize = true
        Me.Aufgabe12.BackColor = System.Drawing.Color.White
        Me.Aufgabe12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe12.Location = New System.Drawing.Point(285, 321)
        Me.Aufgabe12.Name = "Aufgabe12"
        Me.Aufgabe12.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe12.TabIndex = 364
        Me.Aufgabe12.Text = "Aufgabe 34"
        '
        'Aufgabe11
        '
        Me.Aufgabe11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe11.AutoSize = true
        Me.Aufgabe11.BackColor = System.Drawing.Color.White
        Me.Aufgabe11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe11.Location = New System.Drawing.Point(285, 231)
        Me.Aufgabe11.Name = "Aufgabe11"
        Me.Aufgabe11.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe11.TabIndex = 363
        Me.Aufgabe11.Text = "Aufgabe 31"
        '
        'Aufgabe10
        '
        Me.Aufgabe10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe10.AutoSize = true
        Me.Aufgabe10.BackColor = System.Drawing.Color.White
        Me.Aufgabe10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe10.Location = New System.Drawing.Point(285, 141)
        Me.Aufgabe10.Name = "Aufgabe10"
        Me.Aufgabe10.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe10.TabIndex = 362
        Me.Aufgabe10.Text = "Aufgabe 28"
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = true
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text2.Location = New System.Drawing.Point(394, 231)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(159, 16)
        Me.Text2.TabIndex = 366
        Me.Text2.Text = "(x + y - z)(x - y - z)        "
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = true
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.Location = New System.Drawing.Point(1070, 730)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 16)
        Me.Label2.TabIndex = 1279
        Me.Label2.Text = "zurück"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = true
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.Location = New System.Drawing.Point(1140, 730)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 16)
        Me.Label1.TabIndex = 1275
        Me.Label1.Text = "mehr ..."
        '
        'Eintrag28
        '
        Me.Eintrag28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Eintrag28.Location = New System.Drawing.Point(714, 468)
        Me.Eintrag28.MaxLength = 3
        Me.Eintrag28.Multiline = false
        Me.Eintrag28.Name = "Eintrag28"
        Me.Eintrag28.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag28.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag28.TabIndex = 1325
        Me.Eintrag28.Text = ""
        Me.Eintrag28.Visible = false
        Me.Eintrag28.WordWrap = false
        '
        'Eintrag26
        '
        Me.Eintrag26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Eintrag26.Location = New System.Drawing.Point(520, 410)
        Me.Eintrag26.MaxLength = 1
        Me.Eintrag26.Multiline = false
        Me.Eintrag26.Name = "Eintrag26"
        Me.Eintrag26.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag26.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag26.TabIndex = 1323
        Me.Eintrag26.Text = ""
        Me.Eintrag26.Visible = false
        Me.Eintrag26.WordWrap = false
        '
        'Eintrag23
        '
        Me.Eintrag23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Eintrag23.Location = New System.Drawing.Point(695, 350)
        Me.Eintrag23.MaxLength = 2
        Me.Eintrag23.Multiline = false
        Me.Eintrag23.Name = "Eintrag23"
        Me.Eintrag23.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag23.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag23.TabIndex = 1320
        Me.Eintrag23.Text = ""
        Me.Eintrag23.Visible = false
        Me.Eintrag23.WordWrap = false
        '
        'Eintrag18
        '
        Me.Eintrag18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Eintrag18.Location = New System.Drawing.Point(687, 289)
        Me.Eintrag18.MaxLength = 3
        Me.Eintrag18.Multiline = false
        Me.Eintrag18.Name = "Eintrag18"
        Me.Eintrag18.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag18.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag18.TabIndex = 1315
        Me.Eintrag18.Text = ""
        Me.Eintrag18.Visible = false
        Me.Eintrag18.WordWrap = false
        '
        'Eintrag9
        '
        Me.Eintrag9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Eintrag9.Location = New System.Drawing.Point(550, 230)
        Me.Eintrag9.MaxLength = 2
        Me.Eintrag9.Multiline = false
        Me.Eintrag9.Name = "Eintrag9"
        Me.Eintrag9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag9.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag9.TabIndex = 1306
        Me.Eintrag9.Text = ""
        Me.Eintrag9.Visible = false
        Me.Eintrag9.WordWrap = false
        '
        'Eintrag5
        '
        Me.Eintrag5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Eintrag5.Location = New System.Drawing.Point(592, 169)
        Me.Eintrag5.MaxLength = 3
        Me.Eintrag5.Multiline = false
        Me.Eintrag5.Name = "Eintrag5"
        Me.Eintrag5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag5.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag5.TabIndex = 1301
        Me.Eintrag5.Text = ""
        Me.Eintrag5.Visible = false
        Me.Eintrag5.WordWrap = false
        '
        'Eintrag36
        '
        Me.Eintrag36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Eintrag36.Location = New System.Drawing.Point(695, 529)
        Me.Eintrag36.MaxLength = 2
        Me.Eintrag36.Multiline = false
        Me.Eintrag36.Name = "Eintrag36"
        Me.Eintrag36.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag36.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag36.TabIndex = 1335
        Me.Eintrag36.Text = ""
        Me.Eintrag36.Visible = false
        Me.Eintrag36.WordWrap = false
        '
        'Eintrag40
        '
        Me.Eintrag40.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Eintrag40.Location = New System.Drawing.Point(426, 619)
        Me.Eintrag40.MaxLength = 4
        Me.Eintrag40.Multiline = false
        Me.Eintrag40.Name = "Eintrag40"
        Me.Eintrag40.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag40.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag40.TabIndex = 1339
        Me.Eintrag40.Text = ""
        Me.Eintrag40.Visible = false
        Me.Eintrag40.WordWrap = false
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = true
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung6.Location = New System.Drawing.Point(924, 586)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 1356
        Me.Loesung6.Text = "Lösung"
        Me.Loesung6.UseVisualStyleBackColor = false
        Me.Loesung6.Visible = false
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = true
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung5.Location = New System.Drawing.Point(924, 496)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 1353
        Me.Loesung5.Text = "Lösung"
        Me.Loesung5.UseVisualStyleBackColor = false
        Me.Loesung5.Visible = false
        '
        'Loesung4
        '
        Me.Loesung4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4.AutoSize = true
        Me.Loesung4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4.BackColor = System.Drawing.Color.White
        Me.Loesung4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung4.Location = New System.Drawing.Point(924, 406)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 1352
        Me.Loesung4.Text = "Lösung"
        Me.Loesung4.UseVisualStyleBackColor = false
        Me.Loesung4.Visible = false
        '
        'Loesung3
        '
        Me.Loesung3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3.AutoSize = true
        Me.Loesung3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3.BackColor = System.Drawing.Color.White
        Me.Loesung3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung3.Location = New System.Drawing.Point(924, 316)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 1351
        Me.Loesung3.Text = "Lösung"
        Me.Loesung3.UseVisualStyleBackColor = false
        Me.Loesung3.Visible = false
        '
        'Loesung1b
        '
        Me.Loesung1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1b.AutoSize = true
        Me.Loesung1b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1b.BackColor = System.Drawing.Color.White
        Me.Loesung1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung1b.Location = New System.Drawing.Point(924, 197)
        Me.Loesung1b.Name = "Loesung1b"
        Me.Loesung1b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1b.TabIndex = 1350
        Me.Loesung1b.Text = "Lösung"
        Me.Loesung1b.UseVisualStyleBackColor = false
        Me.Loesung1b.Visible = false
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = true
        Me.Loesung1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung1.Location = New System.Drawing.Point(924, 136)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1349
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = false
        Me.Loesung1.Visible = false
        '
        'Aufgabe10b
        '
        Me.Aufgabe10b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe10b.AutoSize = true
        Me.Aufgabe10b.BackColor = System.Drawing.Color.White
        Me.Aufgabe10b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe10b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe10b.Location = New System.Drawing.Point(285, 201)
        Me.Aufgabe10b.Name = "Aufgabe10b"
        Me.Aufgabe10b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe10b.TabIndex = 1357
        Me.Aufgabe10b.Text = "Aufgabe 30"
        '
        'Aufgabe10a
        '
        Me.Aufgabe10a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe10a.AutoSize = true
        Me.Aufgabe10a.BackColor = System.Drawing.Color.White
        Me.Aufgabe10a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe10a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe10a.Location = New System.Drawing.Point(285, 171)
        Me.Aufgabe10a.Name = "Aufgabe10a"
        Me.Aufgabe10a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe10a.TabIndex = 1358
        Me.Aufgabe10a.Text = "Aufgabe 29"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = true
        Me.Label5.BackColor = System.Drawing.Color.Yellow
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label5.Location = New System.Drawing.Point(394, 101)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 16)
        Me.Label5.TabIndex = 1359
        Me.Label5.Text = "Berechnen Sie:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text1b
        '
        Me.Text1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1b.AutoSize = true
        Me.Text1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text1b.Location = New System.Drawing.Point(394, 201)
        Me.Text1b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1b.Name = "Text1b"
        Me.Text1b.Size = New System.Drawing.Size(165, 16)
        Me.Text1b.TabIndex = 1360
        Me.Text1b.Text = "(-13x - 11y)(9x - 14y)     "
        '
        'Text1a
        '
        Me.Text1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1a.AutoSize = true
        Me.Text1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text1a.Location = New System.Drawing.Point(394, 171)
        Me.Text1a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1a.Name = "Text1a"
        Me.Text1a.Size = New System.Drawing.Size(157, 16)
        Me.Text1a.TabIndex = 1361
        Me.Text1a.Text = "(11v + 9w)(11v - 9w)    "
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = true
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung2.Location = New System.Drawing.Point(924, 226)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 1362
        Me.Loesung2.Text = "Lösung"
        Me.Loesung2.UseVisualStyleBackColor = false
        Me.Loesung2.Visible = false
        '
        'Loesung1a
        '
        Me.Loesung1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1a.AutoSize = true
        Me.Loesung1a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1a.BackColor = System.Drawing.Color.White
        Me.Loesung1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung1a.Location = New System.Drawing.Point(924, 166)
        Me.Loesung1a.Name = "Loesung1a"
        Me.Loesung1a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1a.TabIndex = 1363
        Me.Loesung1a.Text = "Lösung"
        Me.Loesung1a.UseVisualStyleBackColor = false
        Me.Loesung1a.Visible = false
        '
        'Aufgabe11b
        '
        Me.Aufgabe11b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe11b.AutoSize = true
        Me.Aufgabe11b.BackColor = System.Drawing.Color.White
        Me.Aufgabe11b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe11b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe11b.Location = New System.Drawing.Point(285, 291)
        Me.Aufgabe11b.Name = "Aufgabe11b"
        Me.Aufgabe11b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe11b.TabIndex = 1364
        Me.Aufgabe11b.Text = "Aufgabe 33"
        '
        'Aufgabe11a
        '
        Me.Aufgabe11a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe11a.AutoSize = true
        Me.Aufgabe11a.BackColor = System.Drawing.Color.White
        Me.Aufgabe11a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe11a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe11a.Location = New System.Drawing.Point(285, 261)
        Me.Aufgabe11a.Name = "Aufgabe11a"
        Me.Aufgabe11a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe11a.TabIndex = 1365
        Me.Aufgabe11a.Text = "Aufgabe 32"
        '
        'Text2b
        '
        Me.Text2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2b.AutoSize = true
        Me.Text2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text2b.Location = New System.Drawing.Point(394, 291)
        Me.Text2b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2b.Name = "Text2b"
        Me.Text2b.Size = New System.Drawing.Size(186, 16)
        Me.Text2b.TabIndex = 1366
        Me.Text2b.Text = "(4a - 2b)(5a - 3b)(6a + 4b) "
        '
        'Text2a
        '
        Me.Text2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2a.AutoSize = true
        Me.Text2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text2a.Location = New System.Drawing.Point(394, 261)
        Me.Text2a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2a.Name = "Text2a"
        Me.Text2a.Size = New System.Drawing.Size(156, 16)
        Me.Text2a.TabIndex = 1367
        Me.Text2a.Text = "(2x - 1)(3x + 5)(x + 1)   "
        '
        'Loesung2b
        '
        Me.Loesung2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2b.AutoSize = true
        Me.Loesung2b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2b.BackColor = System.Drawing.Color.White
        Me.Loesung2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung2b.Location = New System.Drawing.Point(924, 286)
        Me.Loesung2b.Name = "Loesung2b"
        Me.Loesung2b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2b.TabIndex = 1368
        Me.Loesung2b.Text = "Lösung"
        Me.Loesung2b.UseVisualStyleBackColor = false
        Me.Loesung2b.Visible = false
        '
        'Loesung2a
        '
        Me.Loesung2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2a.AutoSize = true
        Me.Loesung2a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2a.BackColor = System.Drawing.Color.White
        Me.Loesung2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung2a.Location = New System.Drawing.Point(924, 257)
        Me.Loesung2a.Name = "Loesung2a"
        Me.Loesung2a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2a.TabIndex = 1369
        Me.Loesung2a.Text = "Lösung"
        Me.Loesung2a.UseVisualStyleBackColor = false
        Me.Loesung2a.Visible = false
        '
        'Aufgabe12b
        '
        Me.Aufgabe12b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe12b.AutoSize = true
        Me.Aufgabe12b.BackColor = System.Drawing.Color.White
        Me.Aufgabe12b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe12b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe12b.Location = New System.Drawing.Point(285, 381)
        Me.Aufgabe12b.Name = "Aufgabe12b"
        Me.Aufgabe12b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe12b.TabIndex = 1370
        Me.Aufgabe12b.Text = "Aufgabe 36"
        '
        'Aufgabe12a
        '
        Me.Aufgabe12a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe12a.AutoSize = true
        Me.Aufgabe12a.BackColor = System.Drawing.Color.White
        Me.Aufgabe12a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe12a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe12a.Location = New System.Drawing.Point(285, 351)
        Me.Aufgabe12a.Name = "Aufgabe12a"
        Me.Aufgabe12a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe12a.TabIndex = 1371
        Me.Aufgabe12a.Text = "Aufgabe 35"
        '
        'Text3b
        '
        Me.Text3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3b.AutoSize = true
        Me.Text3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text3b.Location = New System.Drawing.Point(394, 381)
        Me.Text3b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3b.Name = "Text3b"
        Me.Text3b.Size = New System.Drawing.Size(314, 16)
        Me.Text3b.TabIndex = 1372
        Me.Text3b.Text = "(k + 9)(k + 7) - (k + 4)² - (k + 1)(k - 1) + (k - 2)²  "
        '
        'Text3a
        '
        Me.Text3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3a.AutoSize = true
        Me.Text3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text3a.Location = New System.Drawing.Point(394, 351)
        Me.Text3a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3a.Name = "Text3a"
        Me.Text3a.Size = New System.Drawing.Size(250, 16)
        Me.Text3a.TabIndex = 1373
        Me.Text3a.Text = "(x + y)[(x + y)(x - 2y) - (x + 2y)(x - y)] "
        '
        'Loesung3b
        '
        Me.Loesung3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3b.AutoSize = true
        Me.Loesung3b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3b.BackColor = System.Drawing.Color.White
        Me.Loesung3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung3b.Location = New System.Drawing.Point(924, 376)
        Me.Loesung3b.Name = "Loesung3b"
        Me.Loesung3b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3b.TabIndex = 1374
        Me.Loesung3b.Text = "Lösung"
        Me.Loesung3b.UseVisualStyleBackColor = false
        Me.Loesung3b.Visible = false
        '
        'Loesung3a
        '
        Me.Loesung3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3a.AutoSize = true
        Me.Loesung3a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3a.BackColor = System.Drawing.Color.White
        Me.Loesung3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung3a.Location = New System.Drawing.Point(924, 346)
        Me.Loesung3a.Name = "Loesung3a"
        Me.Loesung3a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3a.TabIndex = 1375
        Me.Loesung3a.Text = "Lösung"
        Me.Loesung3a.UseVisualStyleBackColor = false
        Me.Loesung3a.Visible = false
        '
        'Aufgabe13b
        '
        Me.Aufgabe13b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe13b.AutoSize = true
        Me.Aufgabe13b.BackColor = System.Drawing.Color.White
        Me.Aufgabe13b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe13b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe13b.Location = New System.Drawing.Point(285, 471)
        Me.Aufgabe13b.Name = "Aufgabe13b"
        Me.Aufgabe13b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe13b.TabIndex = 1376
        Me.Aufgabe13b.Text = "Aufgabe 39"
        '
        'Aufgabe13a
        '
        Me.Aufgabe13a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe13a.AutoSize = true
        Me.Aufgabe13a.BackColor = System.Drawing.Color.White
        Me.Aufgabe13a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe13a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe13a.Location = New System.Drawing.Point(285, 441)
        Me.Aufgabe13a.Name = "Aufgabe13a"
        Me.Aufgabe13a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe13a.TabIndex = 1377
        Me.Aufgabe13a.Text = "Aufgabe 38"
        '
        'Text4b
        '
        Me.Text4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4b.AutoSize = true
        Me.Text4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text4b.Location = New System.Drawing.Point(394, 471)
        Me.Text4b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4b.Name = "Text4b"
        Me.Text4b.Size = New System.Drawing.Size(299, 16)
        Me.Text4b.TabIndex = 1378
        Me.Text4b.Text = "(3k + 4l)² - (2l - 5k)² + (4k - 3l)(3l + 4k) - 2l²   "
        '
        'Text4a
        '
        Me.Text4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4a.AutoSize = true
        Me.Text4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text4a.Location = New System.Drawing.Point(394, 441)
        Me.Text4a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4a.Name = "Text4a"
        Me.Text4a.Size = New System.Drawing.Size(332, 16)
        Me.Text4a.TabIndex = 1379
        Me.Text4a.Text = "(4m + 3n)² - (2m - 4n)(2m + 4n) - (3m - 5n)² - 3m²  "
        '
        'Loesung4b
        '
        Me.Loesung4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4b.AutoSize = true
        Me.Loesung4b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4b.BackColor = System.Drawing.Color.White
        Me.Loesung4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung4b.Location = New System.Drawing.Point(924, 466)
        Me.Loesung4b.Name = "Loesung4b"
        Me.Loesung4b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4b.TabIndex = 1380
        Me.Loesung4b.Text = "Lösung"
        Me.Loesung4b.UseVisualStyleBackColor = false
        Me.Loesung4b.Visible = false
        '
        'Loesung4a
        '
        Me.Loesung4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4a.AutoSize = true
        Me.Loesung4a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4a.BackColor = System.Drawing.Color.White
        Me.Loesung4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung4a.Location = New System.Drawing.Point(924, 436)
        Me.Loesung4a.Name = "Loesung4a"
        Me.Loesung4a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4a.TabIndex = 1381
        Me.Loesung4a.Text = "Lösung"
        Me.Loesung4a.UseVisualStyleBackColor = false
        Me.Loesung4a.Visible = false
        '
        'Aufgabe14a
        '
        Me.Aufgabe14a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe14a.AutoSize = true
        Me.Aufgabe14a.BackColor = System.Drawing.Color.White
        Me.Aufgabe14a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe14a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe14a.Location = New System.Drawing.Point(285, 531)
        Me.Aufgabe14a.Name = "Aufgabe14a"
        Me.Aufgabe14a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe14a.TabIndex = 1382
        Me.Aufgabe14a.Text = "Aufgabe 41"
        '
        'Text5a
        '
        Me.Text5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5a.AutoSize = true
        Me.Text5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text5a.Location = New System.Drawing.Point(394, 531)
        Me.Text5a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5a.Name = "Text5a"
        Me.Text5a.Size = New System.Drawing.Size(111, 16)
        Me.Text5a.TabIndex = 1383
        Me.Text5a.Text = "(k + l + m + n)²  "
        '
        'Loesung5a
        '
        Me.Loesung5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5a.AutoSize = true
        Me.Loesung5a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5a.BackColor = System.Drawing.Color.White
        Me.Loesung5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung5a.Location = New System.Drawing.Point(924, 526)
        Me.Loesung5a.Name = "Loesung5a"
        Me.Loesung5a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5a.TabIndex = 1384
        Me.Loesung5a.Text = "Lösung"
        Me.Loesung5a.UseVisualStyleBackColor = false
        Me.Loesung5a.Visible = false
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = true
        Me.Label4.BackColor = System.Drawing.Color.Yellow
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label4.Location = New System.Drawing.Point(394, 561)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 16)
        Me.Label4.TabIndex = 1385
        Me.Label4.Text = "Ergänzen Sie die Terme zu einem vollständigen Quadrat:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe15b
        '
        Me.Aufgabe15b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe15b.AutoSize = true
        Me.Aufgabe15b.BackColor = System.Drawing.Color.White
        Me.Aufgabe15b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe15b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe15b.Location = New System.Drawing.Point(285, 651)
        Me.Aufgabe15b.Name = "Aufgabe15b"
        Me.Aufgabe15b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe15b.TabIndex = 1386
        Me.Aufgabe15b.Text = "Aufgabe 44"
        '
        'Aufgabe15a
        '
        Me.Aufgabe15a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe15a.AutoSize = true
        Me.Aufgabe15a.BackColor = System.Drawing.Color.White
        Me.Aufgabe15a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe15a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Aufgabe15a.Location = New System.Drawing.Point(285, 621)
        Me.Aufgabe15a.Name = "Aufgabe15a"
        Me.Aufgabe15a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe15a.TabIndex = 1387
        Me.Aufgabe15a.Text = "Aufgabe 43"
        '
        'Text6b
        '
        Me.Text6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6b.AutoSize = true
        Me.Text6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text6b.Location = New System.Drawing.Point(394, 651)
        Me.Text6b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6b.Name = "Text6b"
        Me.Text6b.Size = New System.Drawing.Size(78, 16)
        Me.Text6b.TabIndex = 1388
        Me.Text6b.Text = "9w² - 480w"
        '
        'Text6a
        '
        Me.Text6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6a.AutoSize = true
        Me.Text6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Text6a.Location = New System.Drawing.Point(394, 621)
        Me.Text6a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6a.Name = "Text6a"
        Me.Text6a.Size = New System.Drawing.Size(110, 16)
        Me.Text6a.TabIndex = 1389
        Me.Text6a.Text = "9a²             + 64"
        '
        'Loesung6b
        '
        Me.Loesung6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6b.AutoSize = true
        Me.Loesung6b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6b.BackColor = System.Drawing.Color.White
        Me.Loesung6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung6b.Location = New System.Drawing.Point(924, 646)
        Me.Loesung6b.Name = "Loesung6b"
        Me.Loesung6b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6b.TabIndex = 1390
        Me.Loesung6b.Text = "Lösung"
        Me.Loesung6b.UseVisualStyleBackColor = false
        Me.Loesung6b.Visible = false
        '
        'Loesung6a
        '
        Me.Loesung6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6a.AutoSize = true
        Me.Loesung6a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6a.BackColor = System.Drawing.Color.White
        Me.Loesung6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Loesung6a.Location = New System.Drawing.Point(924, 616)
        Me.Loesung6a.Name = "Loesung6a"
        Me.Loesung6a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6a.TabIndex = 1391
        Me.Loesung6a.Text = "Lösung"
        Me.Loesung6a.UseVisualStyleBackColor = false
        Me.Loesung6a.Visible = false
        '
        'Zahlen02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Loesung6a)
        Me.Controls.Add(Me.Loesung6b)
        Me.Controls.Add(Me.Aufgabe15a)
        Me.Controls.Add(Me.Aufgabe15b)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Loesung5a)
        Me.Controls.Add(Me.Aufgabe14a)
        Me.Controls.Add(Me.Loesung4a)
        Me.Controls.Add(Me.Loesung4b)
        Me.Controls.Add(Me.Aufgabe13a)
        Me.Controls.Add(Me.Aufgabe13b)
        Me.Controls.Add(Me.Loesung3a)
        Me.Controls.Add(Me.Loesung3b)
        Me.Controls.Add(Me.Aufgabe12a)
        Me.Controls.Add(Me.Aufgabe12b)
        Me.Controls.Add(Me.Loesung2a)
        Me.Controls.Add(Me.Loesung2b)
        Me.Controls.Add(Me.Aufgabe11a)
        Me.Controls.Add(Me.Aufgabe11b)
        Me.Controls.Add(Me.Loesung1a)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Aufgabe10a)
        Me.Controls.Add(Me.Aufgabe10b)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung1b)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Eintrag40)
        Me.Controls.Add(Me.Eintrag36)
        Me.Controls.Add(Me.Eintrag28)
        Me.Controls.Add(Me.Eintrag26)
        Me.Controls.Add(Me.Eintrag23)
        Me.Controls.Add(Me.Eintrag18)
        Me.Controls.Add(Me.Eintrag9)
        Me.Controls.Add(Me.Eintrag5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Aufgabe15)
        Me.Controls.Add(Me.Aufgabe14)
        Me.Controls.Add(Me.Aufgabe13)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Aufgabe12)
        Me.Controls.Add(Me.Aufgabe11)
        Me.Controls.Add(Me.Aufgabe10)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1a)
        Me.Controls.Add(Me.Text1b)
        Me.Controls.Add(Me.Text2a)
        Me.Controls.Add(Me.Text2b)
        Me.Controls.Add(Me.Text3a)
        Me.Controls.Add(Me.Text3b)
        Me.Controls.Add(Me.Text4a)
        Me.Controls.Add(Me.Text4b)
        Me.Controls.Add(Me.Text5a)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text6a)
        Me.Controls.Add(Me.Text6b)
        Me.Name = "Zahlen02"
        Me.Text = "Rechnen mit Zahlen und Variablen Inhalt Seite 3"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents Text6 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe15 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe14 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe13 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe12 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe11 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe10 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Eintrag28 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag26 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag23 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag18 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag9 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag36 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag40 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung1b As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe10b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe10a As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Text1b As System.Windows.Forms.Label
    Friend WithEvents Text1a As System.Windows.Forms.Label
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung1a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe11b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe11a As System.Windows.Forms.Label
    Friend WithEvents Text2b As System.Windows.Forms.Label
    Friend WithEvents Text2a As System.Windows.Forms.Label
    Friend WithEvents Loesung2b As System.Windows.Forms.Button
    Friend WithEvents Loesung2a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe12b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe12a As System.Windows.Forms.Label
    Friend WithEvents Text3b As System.Windows.Forms.Label
    Friend WithEvents Text3a As System.Windows.Forms.Label
    Friend WithEvents Loesung3b As System.Windows.Forms.Button
    Friend WithEvents Loesung3a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe13b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe13a As System.Windows.Forms.Label
    Friend WithEvents Text4b As System.Windows.Forms.Label
    Friend WithEvents Text4a As System.Windows.Forms.Label
    Friend WithEvents Loesung4b As System.Windows.Forms.Button
    Friend WithEvents Loesung4a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe14a As System.Windows.Forms.Label
    Friend WithEvents Text5a As System.Windows.Forms.Label
    Friend WithEvents Loesung5a As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe15b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe15a As System.Windows.Forms.Label
    Friend WithEvents Text6b As System.Windows.Forms.Label
    Friend WithEvents Text6a As System.Windows.Forms.Label
    Friend WithEvents Loesung6b As System.Windows.Forms.Button
    Friend WithEvents Loesung6a As System.Windows.Forms.Button
End Class
