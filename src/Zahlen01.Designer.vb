<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Zahlen01
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Aufgabe8 = New System.Windows.Forms.Label()
        Me.Aufgabe7 = New System.Windows.Forms.Label()
        Me.Aufgabe6 = New System.Windows.Forms.Label()
        Me.Aufgabe5 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Aufgabe9 = New System.Windows.Forms.Label()
        Me.Eintrag11 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag7 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag5 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag1 = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Eintrag16 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag22 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag26 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag30 = New System.Windows.Forms.RichTextBox()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Aufgabe5b = New System.Windows.Forms.Label()
        Me.Aufgabe5a = New System.Windows.Forms.Label()
        Me.Text1b = New System.Windows.Forms.Label()
        Me.Text1a = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Loesung1b = New System.Windows.Forms.Button()
        Me.Loesung1a = New System.Windows.Forms.Button()
        Me.Aufgabe6b = New System.Windows.Forms.Label()
        Me.Aufgabe6a = New System.Windows.Forms.Label()
        Me.Text2b = New System.Windows.Forms.Label()
        Me.Text2a = New System.Windows.Forms.Label()
        Me.Loesung2b = New System.Windows.Forms.Button()
        Me.Loesung2a = New System.Windows.Forms.Button()
        Me.Aufgabe7b = New System.Windows.Forms.Label()
        Me.Aufgabe7a = New System.Windows.Forms.Label()
        Me.Text3a = New System.Windows.Forms.Label()
        Me.Text3b = New System.Windows.Forms.Label()
        Me.Loesung3b = New System.Windows.Forms.Button()
        Me.Loesung3a = New System.Windows.Forms.Button()
        Me.Aufgabe8b = New System.Windows.Forms.Label()
        Me.Aufgabe8a = New System.Windows.Forms.Label()
        Me.Text4b = New System.Windows.Forms.Label()
        Me.Text4a = New System.Windows.Forms.Label()
        Me.Loesung4b = New System.Windows.Forms.Button()
        Me.Loesung4a = New System.Windows.Forms.Button()
        Me.Aufgabe9b = New System.Windows.Forms.Label()
        Me.Aufgabe9a = New System.Windows.Forms.Label()
        Me.Text5b = New System.Windows.Forms.Label()
        Me.Text5a = New System.Windows.Forms.Label()
        Me.Loesung5b = New System.Windows.Forms.Button()
        Me.Loesung5a = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(1140, 730)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(58, 16)
        Me.Label22.TabIndex = 331
        Me.Label22.Text = "mehr ..."
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(290, 500)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(496, 16)
        Me.Text4.TabIndex = 1067
        Me.Text4.Text = "200m - {30n + 75p + (15n - 90m) + [7p + n - (3p + 2q) - 47q) + 15n} + 25p   "
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(290, 409)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(348, 16)
        Me.Text3.TabIndex = 1066
        Me.Text3.Text = "3u - v - {[3v - (2u - v)] - [(5u + 4v) + w)]}                    "
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(290, 280)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(384, 16)
        Me.Text2.TabIndex = 1065
        Me.Text2.Text = "[34 a³ b² : (+2a)(- b)] - [54 a   b³ : (- a² )(9 b² )]                  "
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(290, 135)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(175, 16)
        Me.Text1.TabIndex = 1064
        Me.Text1.Text = "(+15ab : (-3b)                   "
        '
        'Aufgabe8
        '
        Me.Aufgabe8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8.AutoSize = True
        Me.Aufgabe8.BackColor = System.Drawing.Color.White
        Me.Aufgabe8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8.Location = New System.Drawing.Point(168, 500)
        Me.Aufgabe8.Name = "Aufgabe8"
        Me.Aufgabe8.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe8.TabIndex = 1063
        Me.Aufgabe8.Text = "Aufgabe 22"
        '
        'Aufgabe7
        '
        Me.Aufgabe7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7.AutoSize = True
        Me.Aufgabe7.BackColor = System.Drawing.Color.White
        Me.Aufgabe7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7.Location = New System.Drawing.Point(168, 410)
        Me.Aufgabe7.Name = "Aufgabe7"
        Me.Aufgabe7.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe7.TabIndex = 1062
        Me.Aufgabe7.Text = "Aufgabe 19"
        '
        'Aufgabe6
        '
        Me.Aufgabe6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6.AutoSize = True
        Me.Aufgabe6.BackColor = System.Drawing.Color.White
        Me.Aufgabe6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6.Location = New System.Drawing.Point(168, 280)
        Me.Aufgabe6.Name = "Aufgabe6"
        Me.Aufgabe6.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe6.TabIndex = 1061
        Me.Aufgabe6.Text = "Aufgabe 16"
        '
        'Aufgabe5
        '
        Me.Aufgabe5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5.AutoSize = True
        Me.Aufgabe5.BackColor = System.Drawing.Color.White
        Me.Aufgabe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5.Location = New System.Drawing.Point(168, 135)
        Me.Aufgabe5.Name = "Aufgabe5"
        Me.Aufgabe5.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe5.TabIndex = 1060
        Me.Aufgabe5.Text = "Aufgabe 13"
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(290, 590)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(368, 16)
        Me.Text5.TabIndex = 1069
        Me.Text5.Text = "2[18 - 3(7w - 5)] - 3[5w + 2(9 - 4w)] + 4[2w - 5(2w - 3)]   "
        '
        'Aufgabe9
        '
        Me.Aufgabe9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe9.AutoSize = True
        Me.Aufgabe9.BackColor = System.Drawing.Color.White
        Me.Aufgabe9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe9.Location = New System.Drawing.Point(168, 590)
        Me.Aufgabe9.Name = "Aufgabe9"
        Me.Aufgabe9.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe9.TabIndex = 1068
        Me.Aufgabe9.Text = "Aufgabe 25"
        '
        'Eintrag11
        '
        Me.Eintrag11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag11.Location = New System.Drawing.Point(573, 408)
        Me.Eintrag11.MaxLength = 2
        Me.Eintrag11.Multiline = False
        Me.Eintrag11.Name = "Eintrag11"
        Me.Eintrag11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag11.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag11.TabIndex = 1271
        Me.Eintrag11.Text = ""
        Me.Eintrag11.Visible = False
        Me.Eintrag11.WordWrap = False
        '
        'Eintrag7
        '
        Me.Eintrag7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag7.Location = New System.Drawing.Point(780, 299)
        Me.Eintrag7.MaxLength = 3
        Me.Eintrag7.Multiline = False
        Me.Eintrag7.Name = "Eintrag7"
        Me.Eintrag7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag7.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag7.TabIndex = 1265
        Me.Eintrag7.Text = ""
        Me.Eintrag7.Visible = False
        Me.Eintrag7.WordWrap = False
        '
        'Eintrag5
        '
        Me.Eintrag5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag5.Location = New System.Drawing.Point(492, 251)
        Me.Eintrag5.MaxLength = 2
        Me.Eintrag5.Multiline = False
        Me.Eintrag5.Name = "Eintrag5"
        Me.Eintrag5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag5.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag5.TabIndex = 1262
        Me.Eintrag5.Text = ""
        Me.Eintrag5.Visible = False
        Me.Eintrag5.WordWrap = False
        '
        'Eintrag1
        '
        Me.Eintrag1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag1.Location = New System.Drawing.Point(405, 133)
        Me.Eintrag1.MaxLength = 3
        Me.Eintrag1.Multiline = False
        Me.Eintrag1.Name = "Eintrag1"
        Me.Eintrag1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag1.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag1.TabIndex = 1255
        Me.Eintrag1.Text = ""
        Me.Eintrag1.Visible = False
        Me.Eintrag1.WordWrap = False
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
        Me.Label2.TabIndex = 1274
        Me.Label2.Text = "zurück"
        '
        'Eintrag16
        '
        Me.Eintrag16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag16.Location = New System.Drawing.Point(644, 467)
        Me.Eintrag16.MaxLength = 2
        Me.Eintrag16.Multiline = False
        Me.Eintrag16.Name = "Eintrag16"
        Me.Eintrag16.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag16.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag16.TabIndex = 1278
        Me.Eintrag16.Text = ""
        Me.Eintrag16.Visible = False
        Me.Eintrag16.WordWrap = False
        '
        'Eintrag22
        '
        Me.Eintrag22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag22.Location = New System.Drawing.Point(554, 528)
        Me.Eintrag22.MaxLength = 5
        Me.Eintrag22.Multiline = False
        Me.Eintrag22.Name = "Eintrag22"
        Me.Eintrag22.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag22.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag22.TabIndex = 1284
        Me.Eintrag22.Text = ""
        Me.Eintrag22.Visible = False
        Me.Eintrag22.WordWrap = False
        '
        'Eintrag26
        '
        Me.Eintrag26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag26.Location = New System.Drawing.Point(685, 588)
        Me.Eintrag26.MaxLength = 2
        Me.Eintrag26.Multiline = False
        Me.Eintrag26.Name = "Eintrag26"
        Me.Eintrag26.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag26.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag26.TabIndex = 1288
        Me.Eintrag26.Text = ""
        Me.Eintrag26.Visible = False
        Me.Eintrag26.WordWrap = False
        '
        'Eintrag30
        '
        Me.Eintrag30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag30.Location = New System.Drawing.Point(882, 648)
        Me.Eintrag30.MaxLength = 7
        Me.Eintrag30.Multiline = False
        Me.Eintrag30.Name = "Eintrag30"
        Me.Eintrag30.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag30.Size = New System.Drawing.Size(70, 20)
        Me.Eintrag30.TabIndex = 1292
        Me.Eintrag30.Text = ""
        Me.Eintrag30.Visible = False
        Me.Eintrag30.WordWrap = False
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(1040, 590)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 1303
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
        Me.Loesung4.Location = New System.Drawing.Point(1040, 499)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 1302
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
        Me.Loesung3.Location = New System.Drawing.Point(1040, 409)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 1301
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
        Me.Loesung2.Location = New System.Drawing.Point(1040, 280)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 1300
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
        Me.Loesung1.Location = New System.Drawing.Point(1040, 129)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1299
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Aufgabe5b
        '
        Me.Aufgabe5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5b.AutoSize = True
        Me.Aufgabe5b.BackColor = System.Drawing.Color.White
        Me.Aufgabe5b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5b.Location = New System.Drawing.Point(168, 240)
        Me.Aufgabe5b.Name = "Aufgabe5b"
        Me.Aufgabe5b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe5b.TabIndex = 1304
        Me.Aufgabe5b.Text = "Aufgabe 15"
        '
        'Aufgabe5a
        '
        Me.Aufgabe5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5a.AutoSize = True
        Me.Aufgabe5a.BackColor = System.Drawing.Color.White
        Me.Aufgabe5a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5a.Location = New System.Drawing.Point(168, 185)
        Me.Aufgabe5a.Name = "Aufgabe5a"
        Me.Aufgabe5a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe5a.TabIndex = 1305
        Me.Aufgabe5a.Text = "Aufgabe 14"
        '
        'Text1b
        '
        Me.Text1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1b.Location = New System.Drawing.Point(290, 225)
        Me.Text1b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1b.Name = "Text1b"
        Me.Text1b.Size = New System.Drawing.Size(415, 50)
        Me.Text1b.TabIndex = 1306
        Me.Text1b.Text = "       3                     5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(- ----- ab² x) : (- ----- a² bx)  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       4                     8"
        '
        'Text1a
        '
        Me.Text1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1a.AutoSize = True
        Me.Text1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1a.Location = New System.Drawing.Point(290, 185)
        Me.Text1a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1a.Name = "Text1a"
        Me.Text1a.Size = New System.Drawing.Size(180, 16)
        Me.Text1a.TabIndex = 1307
        Me.Text1a.Text = "(-7a² b) : (-21ab²)              "
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Yellow
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(290, 95)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 16)
        Me.Label5.TabIndex = 1308
        Me.Label5.Text = "Berechnen Sie:"
        '
        'Loesung1b
        '
        Me.Loesung1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1b.AutoSize = True
        Me.Loesung1b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1b.BackColor = System.Drawing.Color.White
        Me.Loesung1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1b.Location = New System.Drawing.Point(1040, 235)
        Me.Loesung1b.Name = "Loesung1b"
        Me.Loesung1b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1b.TabIndex = 1309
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
        Me.Loesung1a.Location = New System.Drawing.Point(1040, 180)
        Me.Loesung1a.Name = "Loesung1a"
        Me.Loesung1a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1a.TabIndex = 1310
        Me.Loesung1a.Text = "Lösung"
        Me.Loesung1a.UseVisualStyleBackColor = False
        Me.Loesung1a.Visible = False
        '
        'Aufgabe6b
        '
        Me.Aufgabe6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6b.AutoSize = True
        Me.Aufgabe6b.BackColor = System.Drawing.Color.White
        Me.Aufgabe6b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6b.Location = New System.Drawing.Point(168, 355)
        Me.Aufgabe6b.Name = "Aufgabe6b"
        Me.Aufgabe6b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe6b.TabIndex = 1311
        Me.Aufgabe6b.Text = "Aufgabe 18"
        '
        'Aufgabe6a
        '
        Me.Aufgabe6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6a.AutoSize = True
        Me.Aufgabe6a.BackColor = System.Drawing.Color.White
        Me.Aufgabe6a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6a.Location = New System.Drawing.Point(168, 315)
        Me.Aufgabe6a.Name = "Aufgabe6a"
        Me.Aufgabe6a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe6a.TabIndex = 1312
        Me.Aufgabe6a.Text = "Aufgabe 17"
        '
        'Text2b
        '
        Me.Text2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2b.AutoSize = True
        Me.Text2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2b.Location = New System.Drawing.Point(290, 355)
        Me.Text2b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2b.Name = "Text2b"
        Me.Text2b.Size = New System.Drawing.Size(481, 32)
        Me.Text2b.TabIndex = 1314
        Me.Text2b.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[(-a ²b) : (+5a³b²)] * 7ab - 14a³ b² : [(- 3ab) * (7a² b)]                " & _
            "                "
        '
        'Text2a
        '
        Me.Text2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2a.AutoSize = True
        Me.Text2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2a.Location = New System.Drawing.Point(290, 315)
        Me.Text2a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2a.Name = "Text2a"
        Me.Text2a.Size = New System.Drawing.Size(489, 16)
        Me.Text2a.TabIndex = 1315
        Me.Text2a.Text = "[(- 63 rs² t) : (+3 r² s³ t² )] * (- 2rs) - (+ 29 rs² t) : [(+ 7r³ s³ t³) : (- 14" & _
            "r² s t )]   "
        '
        'Loesung2b
        '
        Me.Loesung2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2b.AutoSize = True
        Me.Loesung2b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2b.BackColor = System.Drawing.Color.White
        Me.Loesung2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2b.Location = New System.Drawing.Point(1040, 355)
        Me.Loesung2b.Name = "Loesung2b"
        Me.Loesung2b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2b.TabIndex = 1316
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
        Me.Loesung2a.Location = New System.Drawing.Point(1040, 315)
        Me.Loesung2a.Name = "Loesung2a"
        Me.Loesung2a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2a.TabIndex = 1317
        Me.Loesung2a.Text = "Lösung"
        Me.Loesung2a.UseVisualStyleBackColor = False
        Me.Loesung2a.Visible = False
        '
        'Aufgabe7b
        '
        Me.Aufgabe7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7b.AutoSize = True
        Me.Aufgabe7b.BackColor = System.Drawing.Color.White
        Me.Aufgabe7b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7b.Location = New System.Drawing.Point(168, 470)
        Me.Aufgabe7b.Name = "Aufgabe7b"
        Me.Aufgabe7b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe7b.TabIndex = 1318
        Me.Aufgabe7b.Text = "Aufgabe 21"
        '
        'Aufgabe7a
        '
        Me.Aufgabe7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7a.AutoSize = True
        Me.Aufgabe7a.BackColor = System.Drawing.Color.White
        Me.Aufgabe7a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7a.Location = New System.Drawing.Point(168, 440)
        Me.Aufgabe7a.Name = "Aufgabe7a"
        Me.Aufgabe7a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe7a.TabIndex = 1319
        Me.Aufgabe7a.Text = "Aufgabe 20"
        '
        'Text3a
        '
        Me.Text3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3a.AutoSize = True
        Me.Text3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3a.Location = New System.Drawing.Point(290, 440)
        Me.Text3a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3a.Name = "Text3a"
        Me.Text3a.Size = New System.Drawing.Size(354, 16)
        Me.Text3a.TabIndex = 1320
        Me.Text3a.Text = "5x - 7y - {3z + 3y + [-4x + 11z - (10y - z) - (-3x + 8z)]} "
        '
        'Text3b
        '
        Me.Text3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3b.AutoSize = True
        Me.Text3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3b.Location = New System.Drawing.Point(290, 470)
        Me.Text3b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3b.Name = "Text3b"
        Me.Text3b.Size = New System.Drawing.Size(359, 16)
        Me.Text3b.TabIndex = 1321
        Me.Text3b.Text = "5a + 3b + [(12a - 6b) - {(10a - 2b) - (3a - 4b)} - 5b]     "
        '
        'Loesung3b
        '
        Me.Loesung3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3b.AutoSize = True
        Me.Loesung3b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3b.BackColor = System.Drawing.Color.White
        Me.Loesung3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3b.Location = New System.Drawing.Point(1040, 470)
        Me.Loesung3b.Name = "Loesung3b"
        Me.Loesung3b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3b.TabIndex = 1322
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
        Me.Loesung3a.Location = New System.Drawing.Point(1040, 440)
        Me.Loesung3a.Name = "Loesung3a"
        Me.Loesung3a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3a.TabIndex = 1323
        Me.Loesung3a.Text = "Lösung"
        Me.Loesung3a.UseVisualStyleBackColor = False
        Me.Loesung3a.Visible = False
        '
        'Aufgabe8b
        '
        Me.Aufgabe8b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8b.AutoSize = True
        Me.Aufgabe8b.BackColor = System.Drawing.Color.White
        Me.Aufgabe8b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8b.Location = New System.Drawing.Point(168, 560)
        Me.Aufgabe8b.Name = "Aufgabe8b"
        Me.Aufgabe8b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe8b.TabIndex = 1324
        Me.Aufgabe8b.Text = "Aufgabe 24"
        '
        'Aufgabe8a
        '
        Me.Aufgabe8a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8a.AutoSize = True
        Me.Aufgabe8a.BackColor = System.Drawing.Color.White
        Me.Aufgabe8a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8a.Location = New System.Drawing.Point(168, 530)
        Me.Aufgabe8a.Name = "Aufgabe8a"
        Me.Aufgabe8a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe8a.TabIndex = 1325
        Me.Aufgabe8a.Text = "Aufgabe 23"
        '
        'Text4b
        '
        Me.Text4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4b.AutoSize = True
        Me.Text4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4b.Location = New System.Drawing.Point(290, 560)
        Me.Text4b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4b.Name = "Text4b"
        Me.Text4b.Size = New System.Drawing.Size(363, 16)
        Me.Text4b.TabIndex = 1326
        Me.Text4b.Text = "18a² - {24a² + [- 36 b² - (- 18a² + 4b²) + 48b²] - 20a²}   "
        '
        'Text4a
        '
        Me.Text4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4a.AutoSize = True
        Me.Text4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4a.Location = New System.Drawing.Point(290, 530)
        Me.Text4a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4a.Name = "Text4a"
        Me.Text4a.Size = New System.Drawing.Size(256, 16)
        Me.Text4a.TabIndex = 1327
        Me.Text4a.Text = "17 + 5 - {18 - [9 - (3 + 2,5) - 17] + 25}  "
        '
        'Loesung4b
        '
        Me.Loesung4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4b.AutoSize = True
        Me.Loesung4b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4b.BackColor = System.Drawing.Color.White
        Me.Loesung4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4b.Location = New System.Drawing.Point(1040, 560)
        Me.Loesung4b.Name = "Loesung4b"
        Me.Loesung4b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4b.TabIndex = 1328
        Me.Loesung4b.Text = "Lösung"
        Me.Loesung4b.UseVisualStyleBackColor = False
        Me.Loesung4b.Visible = False
        '
        'Loesung4a
        '
        Me.Loesung4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4a.AutoSize = True
        Me.Loesung4a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4a.BackColor = System.Drawing.Color.White
        Me.Loesung4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4a.Location = New System.Drawing.Point(1040, 530)
        Me.Loesung4a.Name = "Loesung4a"
        Me.Loesung4a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4a.TabIndex = 1329
        Me.Loesung4a.Text = "Lösung"
        Me.Loesung4a.UseVisualStyleBackColor = False
        Me.Loesung4a.Visible = False
        '
        'Aufgabe9b
        '
        Me.Aufgabe9b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe9b.AutoSize = True
        Me.Aufgabe9b.BackColor = System.Drawing.Color.White
        Me.Aufgabe9b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe9b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe9b.Location = New System.Drawing.Point(168, 650)
        Me.Aufgabe9b.Name = "Aufgabe9b"
        Me.Aufgabe9b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe9b.TabIndex = 1330
        Me.Aufgabe9b.Text = "Aufgabe 27"
        '
        'Aufgabe9a
        '
        Me.Aufgabe9a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe9a.AutoSize = True
        Me.Aufgabe9a.BackColor = System.Drawing.Color.White
        Me.Aufgabe9a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe9a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe9a.Location = New System.Drawing.Point(168, 620)
        Me.Aufgabe9a.Name = "Aufgabe9a"
        Me.Aufgabe9a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe9a.TabIndex = 1331
        Me.Aufgabe9a.Text = "Aufgabe 26"
        '
        'Text5b
        '
        Me.Text5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5b.AutoSize = True
        Me.Text5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5b.Location = New System.Drawing.Point(290, 650)
        Me.Text5b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5b.Name = "Text5b"
        Me.Text5b.Size = New System.Drawing.Size(442, 16)
        Me.Text5b.TabIndex = 1332
        Me.Text5b.Text = "0,4a(0,16b - 0,61c) - 0,72b(0,91a + 0,43c) + 0,81c(0,33b + 0,29a)  "
        '
        'Text5a
        '
        Me.Text5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5a.AutoSize = True
        Me.Text5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5a.Location = New System.Drawing.Point(290, 620)
        Me.Text5a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5a.Name = "Text5a"
        Me.Text5a.Size = New System.Drawing.Size(368, 16)
        Me.Text5a.TabIndex = 1333
        Me.Text5a.Text = "x(2 - 7x) + 4x(3x + 2) - 5x(3x - 1) + (2x - 3)5x                   "
        '
        'Loesung5b
        '
        Me.Loesung5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5b.AutoSize = True
        Me.Loesung5b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5b.BackColor = System.Drawing.Color.White
        Me.Loesung5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5b.Location = New System.Drawing.Point(1040, 652)
        Me.Loesung5b.Name = "Loesung5b"
        Me.Loesung5b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5b.TabIndex = 1334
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
        Me.Loesung5a.Location = New System.Drawing.Point(1040, 620)
        Me.Loesung5a.Name = "Loesung5a"
        Me.Loesung5a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5a.TabIndex = 1335
        Me.Loesung5a.Text = "Lösung"
        Me.Loesung5a.UseVisualStyleBackColor = False
        Me.Loesung5a.Visible = False
        '
        'Zahlen01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Loesung5a)
        Me.Controls.Add(Me.Loesung5b)
        Me.Controls.Add(Me.Aufgabe9a)
        Me.Controls.Add(Me.Aufgabe9b)
        Me.Controls.Add(Me.Loesung4a)
        Me.Controls.Add(Me.Loesung4b)
        Me.Controls.Add(Me.Aufgabe8a)
        Me.Controls.Add(Me.Aufgabe8b)
        Me.Controls.Add(Me.Loesung3a)
        Me.Controls.Add(Me.Loesung3b)
        Me.Controls.Add(Me.Aufgabe7a)
        Me.Controls.Add(Me.Aufgabe7b)
        Me.Controls.Add(Me.Loesung2a)
        Me.Controls.Add(Me.Loesung2b)
        Me.Controls.Add(Me.Aufgabe6a)
        Me.Controls.Add(Me.Aufgabe6b)
        Me.Controls.Add(Me.Loesung1a)
        Me.Controls.Add(Me.Loesung1b)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Aufgabe5a)
        Me.Controls.Add(Me.Aufgabe5b)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Eintrag30)
        Me.Controls.Add(Me.Eintrag26)
        Me.Controls.Add(Me.Eintrag22)
        Me.Controls.Add(Me.Eintrag16)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Eintrag11)
        Me.Controls.Add(Me.Eintrag7)
        Me.Controls.Add(Me.Eintrag5)
        Me.Controls.Add(Me.Eintrag1)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Aufgabe9)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Aufgabe8)
        Me.Controls.Add(Me.Aufgabe7)
        Me.Controls.Add(Me.Aufgabe6)
        Me.Controls.Add(Me.Aufgabe5)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Text1a)
        Me.Controls.Add(Me.Text1b)
        Me.Controls.Add(Me.Text2b)
        Me.Controls.Add(Me.Text2a)
        Me.Controls.Add(Me.Text3a)
        Me.Controls.Add(Me.Text3b)
        Me.Controls.Add(Me.Text4a)
        Me.Controls.Add(Me.Text4b)
        Me.Controls.Add(Me.Text5a)
        Me.Controls.Add(Me.Text5b)
        Me.Name = "Zahlen01"
        Me.Text = "Rechnen mit Zahlen und Variablen Inhalt Seite 2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe8 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe7 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe6 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe5 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe9 As System.Windows.Forms.Label
    Friend WithEvents Eintrag11 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag7 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Eintrag16 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag22 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag26 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag30 As System.Windows.Forms.RichTextBox

    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe5b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe5a As System.Windows.Forms.Label
    Friend WithEvents Text1b As System.Windows.Forms.Label
    Friend WithEvents Text1a As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Loesung1b As System.Windows.Forms.Button
    Friend WithEvents Loesung1a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe6b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe6a As System.Windows.Forms.Label
    Friend WithEvents Text2b As System.Windows.Forms.Label
    Friend WithEvents Text2a As System.Windows.Forms.Label
    Friend WithEvents Loesung2b As System.Windows.Forms.Button
    Friend WithEvents Loesung2a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe7b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe7a As System.Windows.Forms.Label
    Friend WithEvents Text3a As System.Windows.Forms.Label
    Friend WithEvents Text3b As System.Windows.Forms.Label
    Friend WithEvents Loesung3b As System.Windows.Forms.Button
    Friend WithEvents Loesung3a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe8b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe8a As System.Windows.Forms.Label
    Friend WithEvents Text4b As System.Windows.Forms.Label
    Friend WithEvents Text4a As System.Windows.Forms.Label
    Friend WithEvents Loesung4b As System.Windows.Forms.Button
    Friend WithEvents Loesung4a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe9b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe9a As System.Windows.Forms.Label
    Friend WithEvents Text5b As System.Windows.Forms.Label
    Friend WithEvents Text5a As System.Windows.Forms.Label
    Friend WithEvents Loesung5b As System.Windows.Forms.Button
    Friend WithEvents Loesung5a As System.Windows.Forms.Button
End Class
