<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Zahlen04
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Zahlen04))
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Aufgabe24 = New System.Windows.Forms.Label()
        Me.Aufgabe23 = New System.Windows.Forms.Label()
        Me.Aufgabe22 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Aufgabe25 = New System.Windows.Forms.Label()
        Me.Text1a = New System.Windows.Forms.Label()
        Me.Eintrag24 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag21 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag15 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag11 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag9 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag3 = New System.Windows.Forms.RichTextBox()
        Me.Text5a = New System.Windows.Forms.Label()
        Me.Text5b = New System.Windows.Forms.Label()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Aufgabe22c = New System.Windows.Forms.Label()
        Me.Aufgabe22b = New System.Windows.Forms.Label()
        Me.Aufgabe22a = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Text1b = New System.Windows.Forms.Label()
        Me.Text1c = New System.Windows.Forms.Label()
        Me.Loesung1c = New System.Windows.Forms.Button()
        Me.Loesung1b = New System.Windows.Forms.Button()
        Me.Loesung1a = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Aufgabe23b = New System.Windows.Forms.Label()
        Me.Aufgabe23a = New System.Windows.Forms.Label()
        Me.Text3b = New System.Windows.Forms.Label()
        Me.Text3a = New System.Windows.Forms.Label()
        Me.Loesung3b = New System.Windows.Forms.Button()
        Me.Loesung3a = New System.Windows.Forms.Button()
        Me.Aufgabe24a = New System.Windows.Forms.Label()
        Me.Text4a = New System.Windows.Forms.Label()
        Me.Loesung4a = New System.Windows.Forms.Button()
        Me.Aufgabe25b = New System.Windows.Forms.Label()
        Me.Aufgabe25a = New System.Windows.Forms.Label()
        Me.Loesung5b = New System.Windows.Forms.Button()
        Me.Loesung5a = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(785, 177)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(339, 48)
        Me.Text4.TabIndex = 422
        Me.Text4.Text = "  (5a - 2b)²       (5a + 2b)²        (5a + 2b)(5a - 2b)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-------------- - ---------------- + ----------------------------   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       12                  12                           12"
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(176, 457)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(128, 48)
        Me.Text3.TabIndex = 421
        Me.Text3.Text = " 3a - b     3a + b" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "--------- - ----------   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     2             2"
        '
        'Aufgabe24
        '
        Me.Aufgabe24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe24.AutoSize = True
        Me.Aufgabe24.BackColor = System.Drawing.Color.White
        Me.Aufgabe24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe24.Location = New System.Drawing.Point(686, 187)
        Me.Aufgabe24.Name = "Aufgabe24"
        Me.Aufgabe24.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe24.TabIndex = 419
        Me.Aufgabe24.Text = "Aufgabe 69"
        '
        'Aufgabe23
        '
        Me.Aufgabe23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe23.AutoSize = True
        Me.Aufgabe23.BackColor = System.Drawing.Color.White
        Me.Aufgabe23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe23.Location = New System.Drawing.Point(76, 467)
        Me.Aufgabe23.Name = "Aufgabe23"
        Me.Aufgabe23.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe23.TabIndex = 418
        Me.Aufgabe23.Text = "Aufgabe 66"
        '
        'Aufgabe22
        '
        Me.Aufgabe22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe22.AutoSize = True
        Me.Aufgabe22.BackColor = System.Drawing.Color.White
        Me.Aufgabe22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe22.Location = New System.Drawing.Point(76, 187)
        Me.Aufgabe22.Name = "Aufgabe22"
        Me.Aufgabe22.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe22.TabIndex = 417
        Me.Aufgabe22.Text = "Aufgabe 62"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1070, 730)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 16)
        Me.Label3.TabIndex = 1289
        Me.Label3.Text = "zurück"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(1140, 730)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 16)
        Me.Label4.TabIndex = 1285
        Me.Label4.Text = "mehr ..."
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(785, 377)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(79, 48)
        Me.Text5.TabIndex = 1291
        Me.Text5.Text = "         1     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 + -------   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       x + y  "
        '
        'Aufgabe25
        '
        Me.Aufgabe25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe25.AutoSize = True
        Me.Aufgabe25.BackColor = System.Drawing.Color.White
        Me.Aufgabe25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe25.Location = New System.Drawing.Point(686, 387)
        Me.Aufgabe25.Name = "Aufgabe25"
        Me.Aufgabe25.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe25.TabIndex = 1290
        Me.Aufgabe25.Text = "Aufgabe 71"
        '
        'Text1a
        '
        Me.Text1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1a.AutoSize = True
        Me.Text1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1a.Location = New System.Drawing.Point(176, 244)
        Me.Text1a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1a.Name = "Text1a"
        Me.Text1a.Size = New System.Drawing.Size(187, 48)
        Me.Text1a.TabIndex = 1292
        Me.Text1a.Text = " a² b - ab²                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-------------   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " a² c - ac²  "
        '
        'Eintrag24
        '
        Me.Eintrag24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag24.Location = New System.Drawing.Point(926, 506)
        Me.Eintrag24.MaxLength = 2
        Me.Eintrag24.Multiline = False
        Me.Eintrag24.Name = "Eintrag24"
        Me.Eintrag24.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag24.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag24.TabIndex = 1408
        Me.Eintrag24.Text = ""
        Me.Eintrag24.Visible = False
        Me.Eintrag24.WordWrap = False
        '
        'Eintrag21
        '
        Me.Eintrag21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag21.Location = New System.Drawing.Point(898, 376)
        Me.Eintrag21.MaxLength = 1
        Me.Eintrag21.Multiline = False
        Me.Eintrag21.Name = "Eintrag21"
        Me.Eintrag21.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag21.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag21.TabIndex = 1405
        Me.Eintrag21.Text = ""
        Me.Eintrag21.Visible = False
        Me.Eintrag21.WordWrap = False
        '
        'Eintrag15
        '
        Me.Eintrag15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag15.Location = New System.Drawing.Point(847, 224)
        Me.Eintrag15.MaxLength = 4
        Me.Eintrag15.Multiline = False
        Me.Eintrag15.Name = "Eintrag15"
        Me.Eintrag15.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag15.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag15.TabIndex = 1399
        Me.Eintrag15.Text = ""
        Me.Eintrag15.Visible = False
        Me.Eintrag15.WordWrap = False
        '
        'Eintrag11
        '
        Me.Eintrag11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag11.Location = New System.Drawing.Point(335, 532)
        Me.Eintrag11.MaxLength = 2
        Me.Eintrag11.Multiline = False
        Me.Eintrag11.Name = "Eintrag11"
        Me.Eintrag11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag11.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag11.TabIndex = 1395
        Me.Eintrag11.Text = ""
        Me.Eintrag11.Visible = False
        Me.Eintrag11.WordWrap = False
        '
        'Eintrag9
        '
        Me.Eintrag9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag9.Location = New System.Drawing.Point(289, 380)
        Me.Eintrag9.MaxLength = 4
        Me.Eintrag9.Multiline = False
        Me.Eintrag9.Name = "Eintrag9"
        Me.Eintrag9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag9.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag9.TabIndex = 1393
        Me.Eintrag9.Text = ""
        Me.Eintrag9.Visible = False
        Me.Eintrag9.WordWrap = False
        '
        'Eintrag3
        '
        Me.Eintrag3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag3.Location = New System.Drawing.Point(278, 244)
        Me.Eintrag3.MaxLength = 1
        Me.Eintrag3.Multiline = False
        Me.Eintrag3.Name = "Eintrag3"
        Me.Eintrag3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag3.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag3.TabIndex = 1383
        Me.Eintrag3.Text = ""
        Me.Eintrag3.Visible = False
        Me.Eintrag3.WordWrap = False
        '
        'Text5a
        '
        Me.Text5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5a.AutoSize = True
        Me.Text5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5a.Location = New System.Drawing.Point(785, 437)
        Me.Text5a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5a.Name = "Text5a"
        Me.Text5a.Size = New System.Drawing.Size(89, 48)
        Me.Text5a.TabIndex = 1425
        Me.Text5a.Text = "    m   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "--------- + 1   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " n - m        "
        '
        'Text5b
        '
        Me.Text5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5b.AutoSize = True
        Me.Text5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5b.Location = New System.Drawing.Point(785, 507)
        Me.Text5b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5b.Name = "Text5b"
        Me.Text5b.Size = New System.Drawing.Size(102, 48)
        Me.Text5b.TabIndex = 1426
        Me.Text5b.Text = "   1                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-------- + a - 3  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " a - 3             "
        '
        'Loesung4
        '
        Me.Loesung4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4.AutoSize = True
        Me.Loesung4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4.BackColor = System.Drawing.Color.White
        Me.Loesung4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4.Location = New System.Drawing.Point(1085, 246)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 1435
        Me.Loesung4.Text = "Lösung"
        Me.Loesung4.UseVisualStyleBackColor = False
        Me.Loesung4.Visible = False
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(1085, 389)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 1434
        Me.Loesung5.Text = "Lösung"
        Me.Loesung5.UseVisualStyleBackColor = False
        Me.Loesung5.Visible = False
        '
        'Loesung3
        '
        Me.Loesung3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3.AutoSize = True
        Me.Loesung3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3.BackColor = System.Drawing.Color.White
        Me.Loesung3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3.Location = New System.Drawing.Point(586, 462)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 1433
        Me.Loesung3.Text = "Lösung"
        Me.Loesung3.UseVisualStyleBackColor = False
        Me.Loesung3.Visible = False
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = True
        Me.Loesung1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1.Location = New System.Drawing.Point(586, 192)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1432
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Aufgabe22c
        '
        Me.Aufgabe22c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe22c.AutoSize = True
        Me.Aufgabe22c.BackColor = System.Drawing.Color.White
        Me.Aufgabe22c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe22c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe22c.Location = New System.Drawing.Point(76, 377)
        Me.Aufgabe22c.Name = "Aufgabe22c"
        Me.Aufgabe22c.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe22c.TabIndex = 1436
        Me.Aufgabe22c.Text = "Aufgabe 65"
        '
        'Aufgabe22b
        '
        Me.Aufgabe22b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe22b.AutoSize = True
        Me.Aufgabe22b.BackColor = System.Drawing.Color.White
        Me.Aufgabe22b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe22b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe22b.Location = New System.Drawing.Point(76, 321)
        Me.Aufgabe22b.Name = "Aufgabe22b"
        Me.Aufgabe22b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe22b.TabIndex = 1437
        Me.Aufgabe22b.Text = "Aufgabe 64"
        '
        'Aufgabe22a
        '
        Me.Aufgabe22a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe22a.AutoSize = True
        Me.Aufgabe22a.BackColor = System.Drawing.Color.White
        Me.Aufgabe22a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe22a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe22a.Location = New System.Drawing.Point(76, 257)
        Me.Aufgabe22a.Name = "Aufgabe22a"
        Me.Aufgabe22a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe22a.TabIndex = 1438
        Me.Aufgabe22a.Text = "Aufgabe 63"
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(176, 177)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(68, 48)
        Me.Text1.TabIndex = 420
        Me.Text1.Text = " ab - b    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---------   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ab + b    "
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(176, 147)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 16)
        Me.Label1.TabIndex = 1439
        Me.Label1.Text = "Kürzen Sie die Brüche so weit wie möglich:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text1b
        '
        Me.Text1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1b.AutoSize = True
        Me.Text1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1b.Location = New System.Drawing.Point(176, 308)
        Me.Text1b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1b.Name = "Text1b"
        Me.Text1b.Size = New System.Drawing.Size(72, 48)
        Me.Text1b.TabIndex = 1440
        Me.Text1b.Text = " (u - v)²    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "----------   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " u² - v²    "
        '
        'Text1c
        '
        Me.Text1c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1c.AutoSize = True
        Me.Text1c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1c.Location = New System.Drawing.Point(176, 367)
        Me.Text1c.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1c.Name = "Text1c"
        Me.Text1c.Size = New System.Drawing.Size(105, 48)
        Me.Text1c.TabIndex = 1441
        Me.Text1c.Text = " 9a² + 6a + 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-----------------   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     1 + 3a   "
        '
        'Loesung1c
        '
        Me.Loesung1c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1c.AutoSize = True
        Me.Loesung1c.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1c.BackColor = System.Drawing.Color.White
        Me.Loesung1c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1c.Location = New System.Drawing.Point(586, 377)
        Me.Loesung1c.Name = "Loesung1c"
        Me.Loesung1c.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1c.TabIndex = 1442
        Me.Loesung1c.Text = "Lösung"
        Me.Loesung1c.UseVisualStyleBackColor = False
        Me.Loesung1c.Visible = False
        '
        'Loesung1b
        '
        Me.Loesung1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1b.AutoSize = True
        Me.Loesung1b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1b.BackColor = System.Drawing.Color.White
        Me.Loesung1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1b.Location = New System.Drawing.Point(586, 311)
        Me.Loesung1b.Name = "Loesung1b"
        Me.Loesung1b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1b.TabIndex = 1443
        Me.Loesung1b.Text = "Lösung"
        Me.Loesung1b.UseVisualStyleBackColor = False
        Me.Loesung1b.Visible = False
        '
        'Loesung1a
        '
        Me.Loesung1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1a.AutoSize = True
        Me.Loesung1a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1a.BackColor = System.Drawing.Color.White
        Me.Loesung1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1a.Location = New System.Drawing.Point(586, 252)
        Me.Loesung1a.Name = "Loesung1a"
        Me.Loesung1a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1a.TabIndex = 1444
        Me.Loesung1a.Text = "Lösung"
        Me.Loesung1a.UseVisualStyleBackColor = False
        Me.Loesung1a.Visible = False
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Yellow
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(176, 427)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 16)
        Me.Label5.TabIndex = 1445
        Me.Label5.Text = "Berechnen Sie:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe23b
        '
        Me.Aufgabe23b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe23b.AutoSize = True
        Me.Aufgabe23b.BackColor = System.Drawing.Color.White
        Me.Aufgabe23b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe23b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe23b.Location = New System.Drawing.Point(76, 592)
        Me.Aufgabe23b.Name = "Aufgabe23b"
        Me.Aufgabe23b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe23b.TabIndex = 1446
        Me.Aufgabe23b.Text = "Aufgabe 68"
        '
        'Aufgabe23a
        '
        Me.Aufgabe23a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe23a.AutoSize = True
        Me.Aufgabe23a.BackColor = System.Drawing.Color.White
        Me.Aufgabe23a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe23a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe23a.Location = New System.Drawing.Point(76, 527)
        Me.Aufgabe23a.Name = "Aufgabe23a"
        Me.Aufgabe23a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe23a.TabIndex = 1447
        Me.Aufgabe23a.Text = "Aufgabe 67"
        '
        'Text3b
        '
        Me.Text3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3b.AutoSize = True
        Me.Text3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3b.Location = New System.Drawing.Point(176, 577)
        Me.Text3b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3b.Name = "Text3b"
        Me.Text3b.Size = New System.Drawing.Size(382, 48)
        Me.Text3b.TabIndex = 1448
        Me.Text3b.Text = resources.GetString("Text3b.Text")
        '
        'Text3a
        '
        Me.Text3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3a.AutoSize = True
        Me.Text3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3a.Location = New System.Drawing.Point(176, 517)
        Me.Text3a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3a.Name = "Text3a"
        Me.Text3a.Size = New System.Drawing.Size(153, 48)
        Me.Text3a.TabIndex = 1449
        Me.Text3a.Text = "  (a + b)²       (a - b)² " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "------------ - ------------   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      4                 4"
        '
        'Loesung3b
        '
        Me.Loesung3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3b.AutoSize = True
        Me.Loesung3b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3b.BackColor = System.Drawing.Color.White
        Me.Loesung3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3b.Location = New System.Drawing.Point(586, 584)
        Me.Loesung3b.Name = "Loesung3b"
        Me.Loesung3b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3b.TabIndex = 1450
        Me.Loesung3b.Text = "Lösung"
        Me.Loesung3b.UseVisualStyleBackColor = False
        Me.Loesung3b.Visible = False
        '
        'Loesung3a
        '
        Me.Loesung3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3a.AutoSize = True
        Me.Loesung3a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3a.BackColor = System.Drawing.Color.White
        Me.Loesung3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3a.Location = New System.Drawing.Point(586, 529)
        Me.Loesung3a.Name = "Loesung3a"
        Me.Loesung3a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3a.TabIndex = 1451
        Me.Loesung3a.Text = "Lösung"
        Me.Loesung3a.UseVisualStyleBackColor = False
        Me.Loesung3a.Visible = False
        '
        'Aufgabe24a
        '
        Me.Aufgabe24a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe24a.AutoSize = True
        Me.Aufgabe24a.BackColor = System.Drawing.Color.White
        Me.Aufgabe24a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe24a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe24a.Location = New System.Drawing.Point(686, 311)
        Me.Aufgabe24a.Name = "Aufgabe24a"
        Me.Aufgabe24a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe24a.TabIndex = 1452
        Me.Aufgabe24a.Text = "Aufgabe 70"
        '
        'Text4a
        '
        Me.Text4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4a.AutoSize = True
        Me.Text4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4a.Location = New System.Drawing.Point(785, 297)
        Me.Text4a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4a.Name = "Text4a"
        Me.Text4a.Size = New System.Drawing.Size(416, 48)
        Me.Text4a.TabIndex = 1453
        Me.Text4a.Text = resources.GetString("Text4a.Text")
        '
        'Loesung4a
        '
        Me.Loesung4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4a.AutoSize = True
        Me.Loesung4a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4a.BackColor = System.Drawing.Color.White
        Me.Loesung4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4a.Location = New System.Drawing.Point(1085, 353)
        Me.Loesung4a.Name = "Loesung4a"
        Me.Loesung4a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4a.TabIndex = 1454
        Me.Loesung4a.Text = "Lösung"
        Me.Loesung4a.UseVisualStyleBackColor = False
        Me.Loesung4a.Visible = False
        '
        'Aufgabe25b
        '
        Me.Aufgabe25b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe25b.AutoSize = True
        Me.Aufgabe25b.BackColor = System.Drawing.Color.White
        Me.Aufgabe25b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe25b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe25b.Location = New System.Drawing.Point(689, 517)
        Me.Aufgabe25b.Name = "Aufgabe25b"
        Me.Aufgabe25b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe25b.TabIndex = 1455
        Me.Aufgabe25b.Text = "Aufgabe 73"
        '
        'Aufgabe25a
        '
        Me.Aufgabe25a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe25a.AutoSize = True
        Me.Aufgabe25a.BackColor = System.Drawing.Color.White
        Me.Aufgabe25a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe25a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe25a.Location = New System.Drawing.Point(686, 447)
        Me.Aufgabe25a.Name = "Aufgabe25a"
        Me.Aufgabe25a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe25a.TabIndex = 1456
        Me.Aufgabe25a.Text = "Aufgabe 72"
        '
        'Loesung5b
        '
        Me.Loesung5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5b.AutoSize = True
        Me.Loesung5b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5b.BackColor = System.Drawing.Color.White
        Me.Loesung5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5b.Location = New System.Drawing.Point(1085, 519)
        Me.Loesung5b.Name = "Loesung5b"
        Me.Loesung5b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5b.TabIndex = 1457
        Me.Loesung5b.Text = "Lösung"
        Me.Loesung5b.UseVisualStyleBackColor = False
        Me.Loesung5b.Visible = False
        '
        'Loesung5a
        '
        Me.Loesung5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5a.AutoSize = True
        Me.Loesung5a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5a.BackColor = System.Drawing.Color.White
        Me.Loesung5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5a.Location = New System.Drawing.Point(1085, 447)
        Me.Loesung5a.Name = "Loesung5a"
        Me.Loesung5a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5a.TabIndex = 1458
        Me.Loesung5a.Text = "Lösung"
        Me.Loesung5a.UseVisualStyleBackColor = False
        Me.Loesung5a.Visible = False
        '
        'Zahlen04
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Loesung5a)
        Me.Controls.Add(Me.Loesung5b)
        Me.Controls.Add(Me.Aufgabe25a)
        Me.Controls.Add(Me.Aufgabe25b)
        Me.Controls.Add(Me.Loesung4a)
        Me.Controls.Add(Me.Aufgabe24a)
        Me.Controls.Add(Me.Loesung3a)
        Me.Controls.Add(Me.Loesung3b)
        Me.Controls.Add(Me.Aufgabe23a)
        Me.Controls.Add(Me.Aufgabe23b)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Loesung1a)
        Me.Controls.Add(Me.Loesung1b)
        Me.Controls.Add(Me.Loesung1c)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Aufgabe22a)
        Me.Controls.Add(Me.Aufgabe22b)
        Me.Controls.Add(Me.Aufgabe22c)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Eintrag24)
        Me.Controls.Add(Me.Eintrag21)
        Me.Controls.Add(Me.Eintrag15)
        Me.Controls.Add(Me.Eintrag11)
        Me.Controls.Add(Me.Eintrag9)
        Me.Controls.Add(Me.Eintrag3)
        Me.Controls.Add(Me.Text1a)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Aufgabe25)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Aufgabe24)
        Me.Controls.Add(Me.Aufgabe23)
        Me.Controls.Add(Me.Aufgabe22)
        Me.Controls.Add(Me.Text5a)
        Me.Controls.Add(Me.Text5b)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text1b)
        Me.Controls.Add(Me.Text1c)
        Me.Controls.Add(Me.Text3b)
        Me.Controls.Add(Me.Text3a)
        Me.Controls.Add(Me.Text4a)
        Me.Name = "Zahlen04"
        Me.Text = "Rechnen mit Zahlen und Variablen Inhalt Seite 5"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Text4 As Label
    Friend WithEvents Text3 As Label
    Friend WithEvents Aufgabe24 As Label
    Friend WithEvents Aufgabe23 As Label
    Friend WithEvents Aufgabe22 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Text5 As Label
    Friend WithEvents Aufgabe25 As Label
    Friend WithEvents Text1a As Label
    Friend WithEvents Eintrag24 As RichTextBox
    Friend WithEvents Eintrag21 As RichTextBox
    Friend WithEvents Eintrag15 As RichTextBox
    Friend WithEvents Eintrag11 As RichTextBox
    Friend WithEvents Eintrag9 As RichTextBox
    Friend WithEvents Eintrag3 As RichTextBox
    Friend WithEvents Text5a As Label
    Friend WithEvents Text5b As Label
    Friend WithEvents Loesung4 As Button
    Friend WithEvents Loesung5 As Button
    Friend WithEvents Loesung3 As Button
    Friend WithEvents Loesung1 As Button
    Friend WithEvents Aufgabe22c As Label
    Friend WithEvents Aufgabe22b As Label
    Friend WithEvents Aufgabe22a As Label
    Friend WithEvents Text1 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Text1b As Label
    Friend WithEvents Text1c As Label
    Friend WithEvents Loesung1c As Button
    Friend WithEvents Loesung1b As Button
    Friend WithEvents Loesung1a As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Aufgabe23b As Label
    Friend WithEvents Aufgabe23a As Label
    Friend WithEvents Text3b As Label
    Friend WithEvents Text3a As Label
    Friend WithEvents Loesung3b As Button
    Friend WithEvents Loesung3a As Button
    Friend WithEvents Aufgabe24a As Label
    Friend WithEvents Text4a As Label
    Friend WithEvents Loesung4a As Button
    Friend WithEvents Aufgabe25b As Label
    Friend WithEvents Aufgabe25a As Label
    Friend WithEvents Loesung5b As Button
    Friend WithEvents Loesung5a As Button
End Class
