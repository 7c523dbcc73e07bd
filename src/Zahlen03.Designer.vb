<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Zahlen03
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Text5 = New System.Windows.Forms.Label
        Me.Text4 = New System.Windows.Forms.Label
        Me.Text2 = New System.Windows.Forms.Label
        Me.Aufgabe20 = New System.Windows.Forms.Label
        Me.Aufgabe19 = New System.Windows.Forms.Label
        Me.Aufgabe18 = New System.Windows.Forms.Label
        Me.Aufgabe17 = New System.Windows.Forms.Label
        Me.Text3 = New System.Windows.Forms.Label
        Me.Text1 = New System.Windows.Forms.Label
        Me.Aufgabe16 = New System.Windows.Forms.Label
        Me.Eintrag8 = New System.Windows.Forms.RichTextBox
        Me.Eintrag1 = New System.Windows.Forms.RichTextBox
        Me.Eintrag37 = New System.Windows.Forms.RichTextBox
        Me.Eintrag29 = New System.Windows.Forms.RichTextBox
        Me.Eintrag25 = New System.Windows.Forms.RichTextBox
        Me.Eintrag12 = New System.Windows.Forms.RichTextBox
        Me.Eintrag10 = New System.Windows.Forms.RichTextBox
        Me.Text6 = New System.Windows.Forms.Label
        Me.Aufgabe21 = New System.Windows.Forms.Label
        Me.Loesung6 = New System.Windows.Forms.Button
        Me.Loesung5 = New System.Windows.Forms.Button
        Me.Loesung4 = New System.Windows.Forms.Button
        Me.Loesung3 = New System.Windows.Forms.Button
        Me.Loesung2 = New System.Windows.Forms.Button
        Me.Loesung1 = New System.Windows.Forms.Button
        Me.Aufgabe16b = New System.Windows.Forms.Label
        Me.Aufgabe16a = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Text1b = New System.Windows.Forms.Label
        Me.Text1a = New System.Windows.Forms.Label
        Me.Loesung1b = New System.Windows.Forms.Button
        Me.Loesung1a = New System.Windows.Forms.Button
        Me.Aufgabe17b = New System.Windows.Forms.Label
        Me.Aufgabe17a = New System.Windows.Forms.Label
        Me.Text2b = New System.Windows.Forms.Label
        Me.Text2a = New System.Windows.Forms.Label
        Me.Loesung2b = New System.Windows.Forms.Button
        Me.Loesung2a = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Text3a = New System.Windows.Forms.Label
        Me.Aufgabe18a = New System.Windows.Forms.Label
        Me.Loesung3a = New System.Windows.Forms.Button
        Me.Aufgabe19a = New System.Windows.Forms.Label
        Me.Text4a = New System.Windows.Forms.Label
        Me.Loesung4a = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Aufgabe20b = New System.Windows.Forms.Label
        Me.Aufgabe20a = New System.Windows.Forms.Label
        Me.Text5b = New System.Windows.Forms.Label
        Me.Text5a = New System.Windows.Forms.Label
        Me.Loesung5b = New System.Windows.Forms.Button
        Me.Loesung5a = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Text6c = New System.Windows.Forms.Label
        Me.Text6b = New System.Windows.Forms.Label
        Me.Text6a = New System.Windows.Forms.Label
        Me.Aufgabe21c = New System.Windows.Forms.Label
        Me.Aufgabe21b = New System.Windows.Forms.Label
        Me.Aufgabe21a = New System.Windows.Forms.Label
        Me.Loesung6c = New System.Windows.Forms.Button
        Me.Loesung6b = New System.Windows.Forms.Button
        Me.Loesung6a = New System.Windows.Forms.Button
        Me.Eintrag20 = New System.Windows.Forms.RichTextBox
        Me.Eintrag33 = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1070, 730)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 16)
        Me.Label2.TabIndex = 1284
        Me.Label2.Text = "zurück"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1140, 730)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 16)
        Me.Label1.TabIndex = 1280
        Me.Label1.Text = "mehr ..."
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(309, 510)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(60, 16)
        Me.Text5.TabIndex = 1294
        Me.Text5.Text = "x² - 3x   "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(309, 420)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(124, 16)
        Me.Text4.TabIndex = 1292
        Me.Text4.Text = "(x³ + y³) : (x + y)   "
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(309, 230)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(148, 16)
        Me.Text2.TabIndex = 1291
        Me.Text2.Text = "(2,7x - 2,7y) : (x - y)   "
        '
        'Aufgabe20
        '
        Me.Aufgabe20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe20.AutoSize = True
        Me.Aufgabe20.BackColor = System.Drawing.Color.White
        Me.Aufgabe20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe20.Location = New System.Drawing.Point(210, 510)
        Me.Aufgabe20.Name = "Aufgabe20"
        Me.Aufgabe20.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe20.TabIndex = 1290
        Me.Aufgabe20.Text = "Aufgabe 55"
        '
        'Aufgabe19
        '
        Me.Aufgabe19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe19.AutoSize = True
        Me.Aufgabe19.BackColor = System.Drawing.Color.White
        Me.Aufgabe19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe19.Location = New System.Drawing.Point(210, 420)
        Me.Aufgabe19.Name = "Aufgabe19"
        Me.Aufgabe19.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe19.TabIndex = 1289
        Me.Aufgabe19.Text = "Aufgabe 53"
        '
        'Aufgabe18
        '
        Me.Aufgabe18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe18.AutoSize = True
        Me.Aufgabe18.BackColor = System.Drawing.Color.White
        Me.Aufgabe18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe18.Location = New System.Drawing.Point(210, 350)
        Me.Aufgabe18.Name = "Aufgabe18"
        Me.Aufgabe18.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe18.TabIndex = 1288
        Me.Aufgabe18.Text = "Aufgabe 51"
        '
        'Aufgabe17
        '
        Me.Aufgabe17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe17.AutoSize = True
        Me.Aufgabe17.BackColor = System.Drawing.Color.White
        Me.Aufgabe17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe17.Location = New System.Drawing.Point(210, 230)
        Me.Aufgabe17.Name = "Aufgabe17"
        Me.Aufgabe17.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe17.TabIndex = 1287
        Me.Aufgabe17.Text = "Aufgabe 48"
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(309, 350)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(215, 16)
        Me.Text3.TabIndex = 1293
        Me.Text3.Text = "(12x³ - 17x² + 2x + 3) : (3x + 1)   "
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(309, 120)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(110, 16)
        Me.Text1.TabIndex = 1286
        Me.Text1.Text = "(21x - 14y) : 7   "
        '
        'Aufgabe16
        '
        Me.Aufgabe16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe16.AutoSize = True
        Me.Aufgabe16.BackColor = System.Drawing.Color.White
        Me.Aufgabe16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe16.Location = New System.Drawing.Point(210, 120)
        Me.Aufgabe16.Name = "Aufgabe16"
        Me.Aufgabe16.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe16.TabIndex = 1285
        Me.Aufgabe16.Text = "Aufgabe 45"
        '
        'Eintrag8
        '
        Me.Eintrag8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag8.Location = New System.Drawing.Point(685, 197)
        Me.Eintrag8.MaxLength = 3
        Me.Eintrag8.Multiline = False
        Me.Eintrag8.Name = "Eintrag8"
        Me.Eintrag8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag8.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag8.TabIndex = 1314
        Me.Eintrag8.Text = ""
        Me.Eintrag8.Visible = False
        Me.Eintrag8.WordWrap = False
        '
        'Eintrag1
        '
        Me.Eintrag1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag1.Location = New System.Drawing.Point(423, 117)
        Me.Eintrag1.MaxLength = 2
        Me.Eintrag1.Multiline = False
        Me.Eintrag1.Name = "Eintrag1"
        Me.Eintrag1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag1.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag1.TabIndex = 1307
        Me.Eintrag1.Text = ""
        Me.Eintrag1.Visible = False
        Me.Eintrag1.WordWrap = False
        '
        'Eintrag37
        '
        Me.Eintrag37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag37.Location = New System.Drawing.Point(832, 659)
        Me.Eintrag37.MaxLength = 1
        Me.Eintrag37.Multiline = False
        Me.Eintrag37.Name = "Eintrag37"
        Me.Eintrag37.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag37.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag37.TabIndex = 1374
        Me.Eintrag37.Text = ""
        Me.Eintrag37.Visible = False
        Me.Eintrag37.WordWrap = False
        '
        'Eintrag29
        '
        Me.Eintrag29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag29.Location = New System.Drawing.Point(584, 569)
        Me.Eintrag29.MaxLength = 4
        Me.Eintrag29.Multiline = False
        Me.Eintrag29.Name = "Eintrag29"
        Me.Eintrag29.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag29.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag29.TabIndex = 1366
        Me.Eintrag29.Text = ""
        Me.Eintrag29.Visible = False
        Me.Eintrag29.WordWrap = False
        '
        'Eintrag25
        '
        Me.Eintrag25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag25.Location = New System.Drawing.Point(385, 509)
        Me.Eintrag25.MaxLength = 3
        Me.Eintrag25.Multiline = False
        Me.Eintrag25.Name = "Eintrag25"
        Me.Eintrag25.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag25.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag25.TabIndex = 1362
        Me.Eintrag25.Text = ""
        Me.Eintrag25.Visible = False
        Me.Eintrag25.WordWrap = False
        '
        'Eintrag12
        '
        Me.Eintrag12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag12.Location = New System.Drawing.Point(525, 349)
        Me.Eintrag12.MaxLength = 1
        Me.Eintrag12.Multiline = False
        Me.Eintrag12.Name = "Eintrag12"
        Me.Eintrag12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag12.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag12.TabIndex = 1349
        Me.Eintrag12.Text = ""
        Me.Eintrag12.Visible = False
        Me.Eintrag12.WordWrap = False
        '
        'Eintrag10
        '
        Me.Eintrag10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag10.Location = New System.Drawing.Point(482, 258)
        Me.Eintrag10.MaxLength = 3
        Me.Eintrag10.Multiline = False
        Me.Eintrag10.Name = "Eintrag10"
        Me.Eintrag10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag10.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag10.TabIndex = 1347
        Me.Eintrag10.Text = ""
        Me.Eintrag10.Visible = False
        Me.Eintrag10.WordWrap = False
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = True
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(309, 630)
        Me.Text6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(59, 16)
        Me.Text6.TabIndex = 1381
        Me.Text6.Text = "a² - 1    "
        '
        'Aufgabe21
        '
        Me.Aufgabe21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe21.AutoSize = True
        Me.Aufgabe21.BackColor = System.Drawing.Color.White
        Me.Aufgabe21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe21.Location = New System.Drawing.Point(210, 630)
        Me.Aufgabe21.Name = "Aufgabe21"
        Me.Aufgabe21.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe21.TabIndex = 1380
        Me.Aufgabe21.Text = "Aufgabe 58"
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(509, 630)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 1396
        Me.Loesung6.Text = "Lösung"
        Me.Loesung6.UseVisualStyleBackColor = False
        Me.Loesung6.Visible = False
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(859, 505)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 1393
        Me.Loesung5.Text = "Lösung"
        Me.Loesung5.UseVisualStyleBackColor = False
        Me.Loesung5.Visible = False
        '
        'Loesung4
        '
        Me.Loesung4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4.AutoSize = True
        Me.Loesung4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4.BackColor = System.Drawing.Color.White
        Me.Loesung4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4.Location = New System.Drawing.Point(859, 415)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 1392
        Me.Loesung4.Text = "Lösung"
        Me.Loesung4.UseVisualStyleBackColor = False
        Me.Loesung4.Visible = False
        '
        'Loesung3
        '
        Me.Loesung3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3.AutoSize = True
        Me.Loesung3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3.BackColor = System.Drawing.Color.White
        Me.Loesung3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3.Location = New System.Drawing.Point(859, 345)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 1391
        Me.Loesung3.Text = "Lösung"
        Me.Loesung3.UseVisualStyleBackColor = False
        Me.Loesung3.Visible = False
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(859, 225)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 1390
        Me.Loesung2.Text = "Lösung"
        Me.Loesung2.UseVisualStyleBackColor = False
        Me.Loesung2.Visible = False
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = True
        Me.Loesung1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1.Location = New System.Drawing.Point(859, 114)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1389
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Aufgabe16b
        '
        Me.Aufgabe16b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe16b.AutoSize = True
        Me.Aufgabe16b.BackColor = System.Drawing.Color.White
        Me.Aufgabe16b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe16b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe16b.Location = New System.Drawing.Point(210, 200)
        Me.Aufgabe16b.Name = "Aufgabe16b"
        Me.Aufgabe16b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe16b.TabIndex = 1397
        Me.Aufgabe16b.Text = "Aufgabe 47"
        '
        'Aufgabe16a
        '
        Me.Aufgabe16a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe16a.AutoSize = True
        Me.Aufgabe16a.BackColor = System.Drawing.Color.White
        Me.Aufgabe16a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe16a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe16a.Location = New System.Drawing.Point(210, 160)
        Me.Aufgabe16a.Name = "Aufgabe16a"
        Me.Aufgabe16a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe16a.TabIndex = 1398
        Me.Aufgabe16a.Text = "Aufgabe 46"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Yellow
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(309, 90)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 16)
        Me.Label5.TabIndex = 1399
        Me.Label5.Text = "Berechnen Sie:"
        '
        'Text1b
        '
        Me.Text1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1b.AutoSize = True
        Me.Text1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1b.Location = New System.Drawing.Point(309, 200)
        Me.Text1b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1b.Name = "Text1b"
        Me.Text1b.Size = New System.Drawing.Size(267, 16)
        Me.Text1b.TabIndex = 1400
        Me.Text1b.Text = "(6,24l²mn - 8,84l²n² + 11,44lmn²) : 2,6ln "
        '
        'Text1a
        '
        Me.Text1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1a.AutoSize = True
        Me.Text1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1a.Location = New System.Drawing.Point(309, 160)
        Me.Text1a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1a.Name = "Text1a"
        Me.Text1a.Size = New System.Drawing.Size(201, 16)
        Me.Text1a.TabIndex = 1401
        Me.Text1a.Text = "(12uvw - 2uvz + 6uvwz) : 9uv "
        '
        'Loesung1b
        '
        Me.Loesung1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1b.AutoSize = True
        Me.Loesung1b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1b.BackColor = System.Drawing.Color.White
        Me.Loesung1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1b.Location = New System.Drawing.Point(859, 195)
        Me.Loesung1b.Name = "Loesung1b"
        Me.Loesung1b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1b.TabIndex = 1402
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
        Me.Loesung1a.Location = New System.Drawing.Point(859, 150)
        Me.Loesung1a.Name = "Loesung1a"
        Me.Loesung1a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1a.TabIndex = 1403
        Me.Loesung1a.Text = "Lösung"
        Me.Loesung1a.UseVisualStyleBackColor = False
        Me.Loesung1a.Visible = False
        '
        'Aufgabe17b
        '
        Me.Aufgabe17b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe17b.AutoSize = True
        Me.Aufgabe17b.BackColor = System.Drawing.Color.White
        Me.Aufgabe17b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe17b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe17b.Location = New System.Drawing.Point(210, 290)
        Me.Aufgabe17b.Name = "Aufgabe17b"
        Me.Aufgabe17b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe17b.TabIndex = 1404
        Me.Aufgabe17b.Text = "Aufgabe 50"
        '
        'Aufgabe17a
        '
        Me.Aufgabe17a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe17a.AutoSize = True
        Me.Aufgabe17a.BackColor = System.Drawing.Color.White
        Me.Aufgabe17a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe17a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe17a.Location = New System.Drawing.Point(210, 260)
        Me.Aufgabe17a.Name = "Aufgabe17a"
        Me.Aufgabe17a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe17a.TabIndex = 1405
        Me.Aufgabe17a.Text = "Aufgabe 49"
        '
        'Text2b
        '
        Me.Text2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2b.AutoSize = True
        Me.Text2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2b.Location = New System.Drawing.Point(309, 290)
        Me.Text2b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2b.Name = "Text2b"
        Me.Text2b.Size = New System.Drawing.Size(159, 16)
        Me.Text2b.TabIndex = 1406
        Me.Text2b.Text = "(u² - 10u + 25) : (u - 5)  "
        '
        'Text2a
        '
        Me.Text2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2a.AutoSize = True
        Me.Text2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2a.Location = New System.Drawing.Point(309, 260)
        Me.Text2a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2a.Name = "Text2a"
        Me.Text2a.Size = New System.Drawing.Size(163, 16)
        Me.Text2a.TabIndex = 1407
        Me.Text2a.Text = "(38u² - 57uv) : (2u - 3v) "
        '
        'Loesung2b
        '
        Me.Loesung2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2b.AutoSize = True
        Me.Loesung2b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2b.BackColor = System.Drawing.Color.White
        Me.Loesung2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2b.Location = New System.Drawing.Point(859, 285)
        Me.Loesung2b.Name = "Loesung2b"
        Me.Loesung2b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2b.TabIndex = 1408
        Me.Loesung2b.Text = "Lösung"
        Me.Loesung2b.UseVisualStyleBackColor = False
        Me.Loesung2b.Visible = False
        '
        'Loesung2a
        '
        Me.Loesung2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2a.AutoSize = True
        Me.Loesung2a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2a.BackColor = System.Drawing.Color.White
        Me.Loesung2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2a.Location = New System.Drawing.Point(859, 255)
        Me.Loesung2a.Name = "Loesung2a"
        Me.Loesung2a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2a.TabIndex = 1409
        Me.Loesung2a.Text = "Lösung"
        Me.Loesung2a.UseVisualStyleBackColor = False
        Me.Loesung2a.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Yellow
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(309, 320)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 16)
        Me.Label4.TabIndex = 1410
        Me.Label4.Text = "Polynomdivision:"
        '
        'Text3a
        '
        Me.Text3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3a.AutoSize = True
        Me.Text3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3a.Location = New System.Drawing.Point(309, 390)
        Me.Text3a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3a.Name = "Text3a"
        Me.Text3a.Size = New System.Drawing.Size(194, 16)
        Me.Text3a.TabIndex = 1411
        Me.Text3a.Text = "(9x³ - 7xy² + 3y³) : (3x - 2y)   "
        '
        'Aufgabe18a
        '
        Me.Aufgabe18a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe18a.AutoSize = True
        Me.Aufgabe18a.BackColor = System.Drawing.Color.White
        Me.Aufgabe18a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe18a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe18a.Location = New System.Drawing.Point(210, 390)
        Me.Aufgabe18a.Name = "Aufgabe18a"
        Me.Aufgabe18a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe18a.TabIndex = 1412
        Me.Aufgabe18a.Text = "Aufgabe 52"
        '
        'Loesung3a
        '
        Me.Loesung3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3a.AutoSize = True
        Me.Loesung3a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3a.BackColor = System.Drawing.Color.White
        Me.Loesung3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3a.Location = New System.Drawing.Point(859, 385)
        Me.Loesung3a.Name = "Loesung3a"
        Me.Loesung3a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3a.TabIndex = 1413
        Me.Loesung3a.Text = "Lösung"
        Me.Loesung3a.UseVisualStyleBackColor = False
        Me.Loesung3a.Visible = False
        '
        'Aufgabe19a
        '
        Me.Aufgabe19a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe19a.AutoSize = True
        Me.Aufgabe19a.BackColor = System.Drawing.Color.White
        Me.Aufgabe19a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe19a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe19a.Location = New System.Drawing.Point(210, 450)
        Me.Aufgabe19a.Name = "Aufgabe19a"
        Me.Aufgabe19a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe19a.TabIndex = 1414
        Me.Aufgabe19a.Text = "Aufgabe 54"
        '
        'Text4a
        '
        Me.Text4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4a.AutoSize = True
        Me.Text4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4a.Location = New System.Drawing.Point(311, 450)
        Me.Text4a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4a.Name = "Text4a"
        Me.Text4a.Size = New System.Drawing.Size(124, 16)
        Me.Text4a.TabIndex = 1415
        Me.Text4a.Text = "(a³ - b³) : (a - b)   "
        '
        'Loesung4a
        '
        Me.Loesung4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4a.AutoSize = True
        Me.Loesung4a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4a.BackColor = System.Drawing.Color.White
        Me.Loesung4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4a.Location = New System.Drawing.Point(859, 447)
        Me.Loesung4a.Name = "Loesung4a"
        Me.Loesung4a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4a.TabIndex = 1416
        Me.Loesung4a.Text = "Lösung"
        Me.Loesung4a.UseVisualStyleBackColor = False
        Me.Loesung4a.Visible = False
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Yellow
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(309, 485)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(285, 16)
        Me.Label6.TabIndex = 1417
        Me.Label6.Text = "Zerlegen Sie die Ausdrücke in Faktoren:"
        '
        'Aufgabe20b
        '
        Me.Aufgabe20b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe20b.AutoSize = True
        Me.Aufgabe20b.BackColor = System.Drawing.Color.White
        Me.Aufgabe20b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe20b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe20b.Location = New System.Drawing.Point(210, 570)
        Me.Aufgabe20b.Name = "Aufgabe20b"
        Me.Aufgabe20b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe20b.TabIndex = 1418
        Me.Aufgabe20b.Text = "Aufgabe 57"
        '
        'Aufgabe20a
        '
        Me.Aufgabe20a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe20a.AutoSize = True
        Me.Aufgabe20a.BackColor = System.Drawing.Color.White
        Me.Aufgabe20a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe20a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe20a.Location = New System.Drawing.Point(210, 540)
        Me.Aufgabe20a.Name = "Aufgabe20a"
        Me.Aufgabe20a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe20a.TabIndex = 1419
        Me.Aufgabe20a.Text = "Aufgabe 56"
        '
        'Text5b
        '
        Me.Text5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5b.AutoSize = True
        Me.Text5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5b.Location = New System.Drawing.Point(309, 570)
        Me.Text5b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5b.Name = "Text5b"
        Me.Text5b.Size = New System.Drawing.Size(141, 16)
        Me.Text5b.TabIndex = 1420
        Me.Text5b.Text = "4x² - 9a² - 6ab - b²   "
        '
        'Text5a
        '
        Me.Text5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5a.AutoSize = True
        Me.Text5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5a.Location = New System.Drawing.Point(309, 540)
        Me.Text5a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5a.Name = "Text5a"
        Me.Text5a.Size = New System.Drawing.Size(158, 16)
        Me.Text5a.TabIndex = 1421
        Me.Text5a.Text = "2u(5v - w) + 6(w - 5v)   "
        '
        'Loesung5b
        '
        Me.Loesung5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5b.AutoSize = True
        Me.Loesung5b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5b.BackColor = System.Drawing.Color.White
        Me.Loesung5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5b.Location = New System.Drawing.Point(859, 565)
        Me.Loesung5b.Name = "Loesung5b"
        Me.Loesung5b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5b.TabIndex = 1422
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
        Me.Loesung5a.Location = New System.Drawing.Point(859, 535)
        Me.Loesung5a.Name = "Loesung5a"
        Me.Loesung5a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5a.TabIndex = 1423
        Me.Loesung5a.Text = "Lösung"
        Me.Loesung5a.UseVisualStyleBackColor = False
        Me.Loesung5a.Visible = False
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Yellow
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(309, 600)
        Me.Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(590, 16)
        Me.Label7.TabIndex = 1424
        Me.Label7.Text = "Zerlegen Sie unter Verwendung der binomischen Formeln die Ausdrücke in Faktoren:"
        '
        'Text6c
        '
        Me.Text6c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6c.AutoSize = True
        Me.Text6c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6c.Location = New System.Drawing.Point(709, 661)
        Me.Text6c.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6c.Name = "Text6c"
        Me.Text6c.Size = New System.Drawing.Size(110, 16)
        Me.Text6c.TabIndex = 1425
        Me.Text6c.Text = "4b - 12b² + 9b³ "
        '
        'Text6b
        '
        Me.Text6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6b.AutoSize = True
        Me.Text6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6b.Location = New System.Drawing.Point(709, 631)
        Me.Text6b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6b.Name = "Text6b"
        Me.Text6b.Size = New System.Drawing.Size(86, 16)
        Me.Text6b.TabIndex = 1426
        Me.Text6b.Text = "c³ + 2c² + c "
        '
        'Text6a
        '
        Me.Text6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6a.AutoSize = True
        Me.Text6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6a.Location = New System.Drawing.Point(309, 660)
        Me.Text6a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6a.Name = "Text6a"
        Me.Text6a.Size = New System.Drawing.Size(63, 16)
        Me.Text6a.TabIndex = 1427
        Me.Text6a.Text = "4b² - 9   "
        '
        'Aufgabe21c
        '
        Me.Aufgabe21c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe21c.AutoSize = True
        Me.Aufgabe21c.BackColor = System.Drawing.Color.White
        Me.Aufgabe21c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe21c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe21c.Location = New System.Drawing.Point(609, 661)
        Me.Aufgabe21c.Name = "Aufgabe21c"
        Me.Aufgabe21c.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe21c.TabIndex = 1428
        Me.Aufgabe21c.Text = "Aufgabe 61"
        '
        'Aufgabe21b
        '
        Me.Aufgabe21b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe21b.AutoSize = True
        Me.Aufgabe21b.BackColor = System.Drawing.Color.White
        Me.Aufgabe21b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe21b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe21b.Location = New System.Drawing.Point(609, 630)
        Me.Aufgabe21b.Name = "Aufgabe21b"
        Me.Aufgabe21b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe21b.TabIndex = 1429
        Me.Aufgabe21b.Text = "Aufgabe 60"
        '
        'Aufgabe21a
        '
        Me.Aufgabe21a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe21a.AutoSize = True
        Me.Aufgabe21a.BackColor = System.Drawing.Color.White
        Me.Aufgabe21a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe21a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe21a.Location = New System.Drawing.Point(210, 660)
        Me.Aufgabe21a.Name = "Aufgabe21a"
        Me.Aufgabe21a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe21a.TabIndex = 1430
        Me.Aufgabe21a.Text = "Aufgabe 59"
        '
        'Loesung6c
        '
        Me.Loesung6c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6c.AutoSize = True
        Me.Loesung6c.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6c.BackColor = System.Drawing.Color.White
        Me.Loesung6c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6c.Location = New System.Drawing.Point(999, 656)
        Me.Loesung6c.Name = "Loesung6c"
        Me.Loesung6c.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6c.TabIndex = 1431
        Me.Loesung6c.Text = "Lösung"
        Me.Loesung6c.UseVisualStyleBackColor = False
        Me.Loesung6c.Visible = False
        '
        'Loesung6b
        '
        Me.Loesung6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6b.AutoSize = True
        Me.Loesung6b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6b.BackColor = System.Drawing.Color.White
        Me.Loesung6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6b.Location = New System.Drawing.Point(999, 625)
        Me.Loesung6b.Name = "Loesung6b"
        Me.Loesung6b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6b.TabIndex = 1432
        Me.Loesung6b.Text = "Lösung"
        Me.Loesung6b.UseVisualStyleBackColor = False
        Me.Loesung6b.Visible = False
        '
        'Loesung6a
        '
        Me.Loesung6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6a.AutoSize = True
        Me.Loesung6a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6a.BackColor = System.Drawing.Color.White
        Me.Loesung6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6a.Location = New System.Drawing.Point(509, 655)
        Me.Loesung6a.Name = "Loesung6a"
        Me.Loesung6a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6a.TabIndex = 1433
        Me.Loesung6a.Text = "Lösung"
        Me.Loesung6a.UseVisualStyleBackColor = False
        Me.Loesung6a.Visible = False
        '
        'Eintrag20
        '
        Me.Eintrag20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag20.Location = New System.Drawing.Point(480, 418)
        Me.Eintrag20.MaxLength = 1
        Me.Eintrag20.Multiline = False
        Me.Eintrag20.Name = "Eintrag20"
        Me.Eintrag20.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag20.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag20.TabIndex = 1357
        Me.Eintrag20.Text = ""
        Me.Eintrag20.Visible = False
        Me.Eintrag20.WordWrap = False
        '
        'Eintrag33
        '
        Me.Eintrag33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag33.Location = New System.Drawing.Point(426, 658)
        Me.Eintrag33.MaxLength = 4
        Me.Eintrag33.Multiline = False
        Me.Eintrag33.Name = "Eintrag33"
        Me.Eintrag33.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag33.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag33.TabIndex = 1370
        Me.Eintrag33.Text = ""
        Me.Eintrag33.Visible = False
        Me.Eintrag33.WordWrap = False
        '
        'Zahlen03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Loesung6a)
        Me.Controls.Add(Me.Loesung6b)
        Me.Controls.Add(Me.Loesung6c)
        Me.Controls.Add(Me.Aufgabe21a)
        Me.Controls.Add(Me.Aufgabe21b)
        Me.Controls.Add(Me.Aufgabe21c)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Loesung5a)
        Me.Controls.Add(Me.Loesung5b)
        Me.Controls.Add(Me.Aufgabe20a)
        Me.Controls.Add(Me.Aufgabe20b)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Loesung4a)
        Me.Controls.Add(Me.Aufgabe19a)
        Me.Controls.Add(Me.Loesung3a)
        Me.Controls.Add(Me.Aufgabe18a)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Loesung2a)
        Me.Controls.Add(Me.Loesung2b)
        Me.Controls.Add(Me.Aufgabe17a)
        Me.Controls.Add(Me.Aufgabe17b)
        Me.Controls.Add(Me.Loesung1a)
        Me.Controls.Add(Me.Loesung1b)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Aufgabe16a)
        Me.Controls.Add(Me.Aufgabe16b)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Aufgabe21)
        Me.Controls.Add(Me.Eintrag37)
        Me.Controls.Add(Me.Eintrag33)
        Me.Controls.Add(Me.Eintrag29)
        Me.Controls.Add(Me.Eintrag25)
        Me.Controls.Add(Me.Eintrag20)
        Me.Controls.Add(Me.Eintrag12)
        Me.Controls.Add(Me.Eintrag10)
        Me.Controls.Add(Me.Eintrag8)
        Me.Controls.Add(Me.Eintrag1)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Aufgabe20)
        Me.Controls.Add(Me.Aufgabe19)
        Me.Controls.Add(Me.Aufgabe18)
        Me.Controls.Add(Me.Aufgabe17)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Aufgabe16)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text1b)
        Me.Controls.Add(Me.Text1a)
        Me.Controls.Add(Me.Text2a)
        Me.Controls.Add(Me.Text2b)
        Me.Controls.Add(Me.Text3a)
        Me.Controls.Add(Me.Text4a)
        Me.Controls.Add(Me.Text5a)
        Me.Controls.Add(Me.Text5b)
        Me.Controls.Add(Me.Text6a)
        Me.Controls.Add(Me.Text6b)
        Me.Controls.Add(Me.Text6c)
        Me.Name = "Zahlen03"
        Me.Text = " Rechnen mit Zahlen und Variablen Inhalt Seite 4"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe20 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe19 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe18 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe17 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe16 As System.Windows.Forms.Label
    Friend WithEvents Eintrag8 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag37 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag29 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag25 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag12 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag10 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text6 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe21 As System.Windows.Forms.Label
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe16b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe16a As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Text1b As System.Windows.Forms.Label
    Friend WithEvents Text1a As System.Windows.Forms.Label
    Friend WithEvents Loesung1b As System.Windows.Forms.Button
    Friend WithEvents Loesung1a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe17b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe17a As System.Windows.Forms.Label
    Friend WithEvents Text2b As System.Windows.Forms.Label
    Friend WithEvents Text2a As System.Windows.Forms.Label
    Friend WithEvents Loesung2b As System.Windows.Forms.Button
    Friend WithEvents Loesung2a As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Text3a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe18a As System.Windows.Forms.Label
    Friend WithEvents Loesung3a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe19a As System.Windows.Forms.Label
    Friend WithEvents Text4a As System.Windows.Forms.Label
    Friend WithEvents Loesung4a As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe20b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe20a As System.Windows.Forms.Label
    Friend WithEvents Text5b As System.Windows.Forms.Label
    Friend WithEvents Text5a As System.Windows.Forms.Label
    Friend WithEvents Loesung5b As System.Windows.Forms.Button
    Friend WithEvents Loesung5a As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Text6c As System.Windows.Forms.Label
    Friend WithEvents Text6b As System.Windows.Forms.Label
    Friend WithEvents Text6a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe21c As System.Windows.Forms.Label
    Friend WithEvents Aufgabe21b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe21a As System.Windows.Forms.Label
    Friend WithEvents Loesung6c As System.Windows.Forms.Button
    Friend WithEvents Loesung6b As System.Windows.Forms.Button
    Friend WithEvents Loesung6a As System.Windows.Forms.Button
    Friend WithEvents Eintrag20 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag33 As System.Windows.Forms.RichTextBox
End Class
