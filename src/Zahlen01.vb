''' <summary>
''' Runs an algebra exercise form in which each task button writes a term into its label, locks
''' itself and reveals either an answer box or a solution button. An answer box checks the typed
''' text against one fixed string when Return is pressed. On a wrong answer it fills in the correct
''' text, locks the box and only then reveals the matching solution button. A right answer just
''' locks the box. Solution buttons open a worked document with Process.Start, two labels switch to
''' other forms, and a calculator helper pins the calculator window above other windows.
''' </summary>
Public Class Zahlen01

    ''' <summary>
    ''' Tasks whose printed equation leaves a gap, here the whole result of 15ab : (-3b), get an
    ''' answer box; tasks without a gap show their solution button at once.
    ''' </summary>
    Private Sub Aufgabe5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5.Click
        Text1.Text = "(+15ab : (-3b) = "
        ' Disabling the button stops a second click from rewriting the label or refocusing a box
        ' that may already be locked.
        Aufgabe5.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
        ' Each task start resets the form-wide flag a to 0; three answer handlers later set it to
        ' 1 after a wrong answer.
        a = 0
    End Sub

    ''' <summary>
    ''' Unlike Aufgabe5, no answer is checked here, so the solution button is made visible and
    ''' focused directly.
    ''' </summary>
    Private Sub Aufgabe5a_Click(sender As Object, e As EventArgs) Handles Aufgabe5a.Click
        Text1a.Text = "(-7a² b) : (-21ab²) "
        Aufgabe5a.Enabled = False
        Loesung1a.Visible = True
        Loesung1a.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe5b_Click(sender As Object, e As EventArgs) Handles Aufgabe5b.Click
        ' vbLf splits the label into three rows so the fractions 3/4 and 5/8 sit as stacked
        ' numerators and denominators; the answer box supplies the missing denominator under 6b.
        Text1b.Text = "       3                     5                  6b" & vbLf & "(- ----- ab² x) : (- ----- a² bx) = -------" & vbLf & "       4                     8"
        Aufgabe5b.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6.Click
        Text2.Text = "[34 a³ b² : (+2a)(- b)] - [54 a   b³ : (- a² )(9 b² )] "
        Aufgabe6.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe6a_Click(sender As Object, e As EventArgs) Handles Aufgabe6a.Click
        ' The fraction bar and the t on the second row leave the numerator open: -63rs²t : 3r²s³t²
        ' times -2rs gives 42/t, and 29rs²t : (-rs²t²/2) gives -58/t, so 42/t - (-58/t) = 100/t.
        Text2a.Text = "[(- 63 rs² t) : (+3 r² s³ t² )] * (- 2rs) - (+ 29 rs² t) : [(+ 7r³ s³ t³) : (- 14r² s t )] = --------" & vbLf & "                                                                                                                             t"
        Aufgabe6a.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe6b_Click(sender As Object, e As EventArgs) Handles Aufgabe6b.Click
        Text2b.Text = "[(-a ²b) : (+5a³b²)] * 7ab - 14a³ b² : [(- 3ab) * (7a² b)]"
        Aufgabe6b.Enabled = False
        Loesung2b.Visible = True
        Loesung2b.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe7.Click
        ' The blank before u is the coefficient to enter: the brace simplifies to -7u - w, so 3u -
        ' v + 7u + w = 10u - v + w.
        Text3.Text = "3u - v - {[3v - (2u - v)] - [(5u + 4v) + w)]} =         u - v + w"
        Aufgabe7.Enabled = False
        Eintrag11.Visible = True
        Eintrag11.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe7a_Click(sender As Object, e As EventArgs) Handles Aufgabe7a.Click
        Text3a.Text = "5x - 7y - {3z + 3y + [-4x + 11z - (10y - z) - (-3x + 8z)]} "
        Aufgabe7a.Enabled = False
        Loesung3a.Visible = True
        Loesung3a.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe7b_Click(sender As Object, e As EventArgs) Handles Aufgabe7b.Click
        ' Here the blank is the coefficient of a: the inner brace is 7a + 2b, the square bracket
        ' becomes 5a - 13b, and 5a + 3b + 5a - 13b = 10a - 10b.
        Text3b.Text = "5a + 3b + [(12a - 6b) - {(10a - 2b) - (3a - 4b)} - 5b] =          a -10b"
        Aufgabe7b.Enabled = False
        Eintrag16.Visible = True
        Eintrag16.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe8.Click
        Text4.Text = "200m - {30n + 75p + (15n - 90m) + [7p + n - (3p + 2q) - 47q) + 15n} + 25p "
        Aufgabe8.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe8a_Click(sender As Object, e As EventArgs) Handles Aufgabe8a.Click
        Aufgabe8a.Enabled = False
        ' Numbers use a decimal comma, and so does the stored answer: 3 + 2,5 = 5,5, 9 - 5,5 - 17
        ' = -13,5, 18 + 13,5 + 25 = 56,5, and 22 - 56,5 = -34,5.
        Text4a.Text = "17 + 5 - {18 - [9 - (3 + 2,5) - 17] + 25} = "
        Eintrag22.Visible = True
        Eintrag22.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe8b_Click(sender As Object, e As EventArgs) Handles Aufgabe8b.Click
        Text4b.Text = "18a² - {24a² + [- 36 b² - (- 18a² + 4b²) + 48b²] - 20a²} "
        Aufgabe8b.Enabled = False
        Loesung4b.Visible = True
        Loesung4b.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe9.Click
        ' The blank is the coefficient of w: the brackets expand to 66 - 42w, -54 + 9w and 60 -
        ' 32w, which sum to 72 - 65w.
        Text5.Text = "2[18 - 3(7w - 5)] - 3[5w + 2(9 - 4w)] + 4[2w - 5(2w - 3)] = 72 -        w"
        Aufgabe9.Enabled = False
        Eintrag26.Visible = True
        Eintrag26.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe9a_Click(sender As Object, e As EventArgs) Handles Aufgabe9a.Click
        Text5a.Text = "x(2 - 7x) + 4x(3x + 2) - 5x(3x - 1) + (2x - 3)5x "
        Aufgabe9a.Enabled = False
        Loesung5a.Visible = True
        Loesung5a.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe9b_Click(sender As Object, e As EventArgs) Handles Aufgabe9b.Click
        ' The gap before ac takes its coefficient: -0,244 from the first product plus +0,2349 from
        ' the last gives -0,0091.
        Text5b.Text = "0,4a(0,16b - 0,61c) - 0,72b(0,91a + 0,43c) + 0,81c(0,33b + 0,29a) = -0,5912ab - 0,0423bc                    ac"
        Aufgabe9b.Enabled = False
        Eintrag30.Visible = True
        Eintrag30.Focus()
        a = 0
    End Sub

 

    ''' <summary>
    ''' Shows the Zahlen02 form before closing this one, so the user moves to it instead of being
    ''' left with no window.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        Zahlen02.Visible = True
        Me.Close()
    End Sub


    ''' <summary>
    ''' Same hand-over as Label22_Click, but the target is Zahlen0.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Zahlen0.Visible = True
        Me.Close()
    End Sub

 
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The started process is kept in p so its main window handle can be read after startup.
        p = Process.Start("calc.exe")
        ' MainWindowHandle is only usable once the process has created its window, so the call
        ' blocks until the process is ready for input.
        p.WaitForInputIdle()
        ' IntPtr(-1) is the Win32 HWND_TOPMOST value, which keeps the window above non-topmost
        ' windows; SWP_NOSIZE + SWP_NOMOVE is 3, so the zero position and size are ignored and
        ' only the z-order changes.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE + SWP_NOMOVE)
    End Sub

    '--------Eintrag ab hier-------------------------------

    Private Sub Eintrag1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        ' Only Return triggers a check; every other key passes through to the text box unchanged.
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return)) Then
            ' The comparison is on the exact text, so spacing counts: "-5a" passes, while "- 5a"
            ' or "-5 a" go to the wrong-answer branch.
            If Eintrag1.Text = "-5a" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' The correct text is written in and the box locked, so the task ends either way;
                ' only this path reveals and focuses the solution button.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "-5a"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag5.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return)) Then
            ' The expected text is just the denominator: (3/4) : (5/8) = 6/5 and ab²x : a²bx =
            ' b/a, so the result is 6b/(5a) and the box holds 5a.
            If Eintrag5.Text = "5a" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "5a"
                Eintrag5.ReadOnly = True
                Loesung1b.Visible = True
                Loesung1b.Focus()
            End If
        End If
    End Sub


    Private Sub Eintrag7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag7.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return)) Then
            If Eintrag7.Text = "100" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag7.Text = "100"
                Eintrag7.ReadOnly = True
                Loesung2a.Visible = True
                Loesung2a.Focus()
                ' Only this handler and those for Eintrag11 and Eintrag16 set a to 1 on a wrong
                ' answer; the Aufgabe click handlers set it back to 0.
                a = 1
            End If
        End If
    End Sub

    Private Sub Eintrag11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag11.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return)) Then
            If Eintrag11.Text = "10" Then
                MsgBox("Richtig")
                Eintrag11.ReadOnly = True
            ElseIf Eintrag11.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag11.Text = "10"
                Eintrag11.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
                a = 1
            End If
        End If
    End Sub

    Private Sub Eintrag16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag16.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return)) Then
            If Eintrag16.Text = "10" Then
                MsgBox("Richtig")
                Eintrag16.ReadOnly = True
            ElseIf Eintrag16.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag16.Text = "10"
                Eintrag16.ReadOnly = True
                Loesung3b.Visible = True
                Loesung3b.Focus()
                a = 1
            End If
        End If
    End Sub

    Private Sub Eintrag22_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag22.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return)) Then
            ' The match is textual, so "-34.5" with a decimal point counts as wrong even though it
            ' means the same number.
            If Eintrag22.Text = "-34,5" Then
                MsgBox("Richtig")
                Eintrag22.ReadOnly = True
            ElseIf Eintrag22.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag22.Text = "-34,5"
                Eintrag22.ReadOnly = True
                Loesung4a.Visible = True
                Loesung4a.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag26_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag26.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return)) Then
            If Eintrag26.Text = "65" Then
                MsgBox("Richtig")
                Eintrag26.ReadOnly = True
            ElseIf Eintrag26.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag26.Text = "65"
                Eintrag26.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag30_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag30.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return)) Then
            ' Compared character by character, so "-0,00910" or ",0091" with no leading zero are
            ' graded wrong.
            If Eintrag30.Text = "-0,0091" Then
                MsgBox("Richtig")
                Eintrag30.ReadOnly = True
            ElseIf Eintrag30.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag30.Text = "-0,0091"
                Eintrag30.ReadOnly = True
                Loesung5b.Visible = True
                Loesung5b.Focus()
            End If
        End If
    End Sub

    '--------Lösung ab hier -----------------------------------

    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        ' Process.Start is handed an address rather than a program path, so the worked solution
        ' opens through whatever handler the system has for it; any error from that call is not
        ' caught here.
        Process.Start("https://www.rechenblatt.example/Zahlen/Zahlen_Aufgabe5.pdf")
    End Sub
	
	
	''' <summary>
	''' Reached without an answer check, because Aufgabe5a makes this button visible as soon as its
	''' term is shown.
	''' </summary>
	Private Sub Loesung1a_Click(sender As Object, e As EventArgs) Handles Loesung1a.Click
        Process.Start("https://www.rechenblatt.example/Zahlen/Zahlen_Aufgabe5a.pdf")
    End Sub
	
	
	Private Sub Loesung1b_Click(sender As Object, e As EventArgs) Handles Loesung1b.Click
        Process.Start("https://www.rechenblatt.example/Zahlen/Zahlen_Aufgabe5b.pdf")
    End Sub

    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        Process.Start("https://www.rechenblatt.example/Zahlen/Zahlen_Aufgabe6.pdf")
    End Sub
	
	Private Sub Loesung2a_Click(sender As Object, e As EventArgs) Handles Loesung2a.Click
        Process.Start("https://www.rechenblatt.example/Zahlen/Zahlen_Aufgabe6a.pdf")
    End Sub
	
	Private Sub Loesung2b_Click(sender As Object, e As EventArgs) Handles Loesung2b.Click
        Process.Start("https://www.rechenblatt.example/Zahlen/Zahlen_Aufgabe6b.pdf")
    End Sub

    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        Process.Start("https://www.rechenblatt.example/Zahlen/Zahlen_Aufgabe7.pdf")
    End Sub
	
	
	Private Sub Loesung3a_Click(sender As Object, e As EventArgs) Handles Loesung3a.Click
        Process.Start("https://www.rechenblatt.example/Zahlen/Zahlen_Aufgabe7a.pdf")
    End Sub
	
	''' <summary>
	''' Only reachable after a wrong answer in Eintrag16, because a correct answer locks the box
	''' without revealing this button.
	''' </summary>
	Private Sub Loesung3b_Click(sender As Object, e As EventArgs) Handles Loesung3b.Click
        Process.Start("https://www.rechenblatt.example/Zahlen/Zahlen_Aufgabe7b.pdf")
    End Sub

    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        Process.Start("https://www.rechenblatt.example/Zahlen/Zahlen_Aufgabe8.pdf")
    End Sub
	
	Private Sub Loesung4a_Click(sender As Object, e As EventArgs) Handles Loesung4a.Click
        Process.Start("https://www.rechenblatt.example/Zahlen/Zahlen_Aufgabe8a.pdf")
    End Sub
	
	Private Sub Loesung4b_Click(sender As Object, e As EventArgs) Handles Loesung4b.Click
        Process.Start("https://www.rechenblatt.example/Zahlen/Zahlen_Aufgabe8b.pdf")
    End Sub

    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        Process.Start("https://www.rechenblatt.example/Zahlen/Zahlen_Aufgabe9.pdf")
    End Sub
	
	Private Sub Loesung5a_Click(sender As Object, e As EventArgs) Handles Loesung5a.Click
        Process.Start("https://www.rechenblatt.example/Zahlen/Zahlen_Aufgabe9a.pdf")
    End Sub
	
	''' <summary>
	''' Only reachable after a wrong entry in Eintrag30 reveals the button.
	''' </summary>
	Private Sub Loesung5b_Click(sender As Object, e As EventArgs) Handles Loesung5b.Click
        Process.Start("https://www.rechenblatt.example/Zahlen/Zahlen_Aufgabe9b.pdf")
    End Sub


#Region "Programmcode"

    ''' <summary>
    ''' Win32 SetWindowPos flag telling the call to keep the current width and height.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = 1
    ''' <summary>
    ''' Win32 SetWindowPos flag telling the call to keep the current position; its bit does not
    ''' overlap SWP_NOSIZE, so adding the two equals combining them with Or.
    ''' </summary>
    Public Const SWP_NOMOVE As Integer = 2

    ''' <summary>
    ''' Declare Auto binds the user32 export at runtime; the Boolean result is ignored by the
    ''' calculator handler.
    ''' </summary>
    Private Declare Auto Function SetWindowPos Lib "user32.DLL" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    ''' <summary>
    ''' Holds the most recently started calculator process; each Rechner_Click replaces it.
    ''' </summary>
    Private p As Process
    ''' <summary>
    ''' Form-wide flag written by the Aufgabe and Eintrag handlers: 0 when a task starts, 1 after a
    ''' wrong answer in three of the boxes.
    ''' </summary>
    Private a As Integer

#End Region
End Class
