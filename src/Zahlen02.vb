''' <summary>
''' Runs a worksheet form of algebra exercises on multiplying out brackets and binomial squares.
''' Each task button writes its expression into a text control and disables itself. It then reveals
''' and focuses either a solution button or an answer box. An answer box is checked on Enter against
''' one fixed string; a wrong answer is overwritten with that string, and only then does the
''' matching solution button appear. Solution buttons open one PDF per task, two labels switch to
''' other forms, and a separate routine starts the Windows calculator and keeps it above other
''' windows.
''' </summary>
Public Class Zahlen02

    ''' <summary>
    ''' Standard Win32 flags for SetWindowPos: 1 keeps the current size and 2 keeps the current
    ''' position, so together (3) the X, Y, cx and cy arguments are ignored.
    ''' </summary>
    Public Const SWP_NOSIZE = 1
    Public Const SWP_NOMOVE = 2
    ''' <summary>
    ''' Win32 call that changes a window's Z order, size and position; here it is used only to raise
    ''' the calculator window.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, _
                                                 ByVal hWndInsertAfter As IntPtr, _
                                                 ByVal X As Integer, _
                                                 ByVal Y As Integer, _
                                                 ByVal cx As Integer, _
                                                 ByVal cy As Integer, _
                                                 ByVal uFlags As UInt32) As Boolean
    ''' <summary>
    ''' Holds the process started in Rechner_Click, so its main window handle can be read once the
    ''' calculator is ready.
    ''' </summary>
    Dim p As Process
    ''' <summary>
    ''' Set to 0 by every task button, and to 1 by the wrong-answer branches of Eintrag9, Eintrag18
    ''' and Eintrag36.
    ''' </summary>
    Dim a As Integer
    ''' <summary>
    ''' Every task button follows one pattern: show the expression, disable the button, reveal the
    ''' next control and focus it so the student can go on without clicking. This task has no gap to
    ''' fill, so it goes straight to its solution button.
    ''' </summary>
    Private Sub Aufgabe10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe10.Click
        Text1.Text = "(2x + 3y)(5x + 2y) "
        ' Disabling means a second click cannot rewrite the text or move focus back to the next
        ' control.
        Me.Aufgabe10.Enabled = False
        Loesung1.Visible = True
        Loesung1.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' The blank gap is where the answer goes. Expanding gives 121v² - 81w², so Eintrag5 expects
    ''' the coefficient -81.
    ''' </summary>
    Private Sub Aufgabe10a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe10a.Click
        Text1a.Text = "(11v + 9w)(11v - 9w) = 121v²            w²"
        Me.Aufgabe10a.Enabled = False
        Eintrag5.Visible = True
        ' Focus moves to the answer box so the student can type and press Enter at once.
        Eintrag5.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe10b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe10b.Click
        Text1b.Text = "(-13x - 11y)(9x - 14y) "
        Me.Aufgabe10b.Enabled = False
        Loesung1b.Visible = True
        Loesung1b.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' (x + y - z)(x - y - z) = (x - z)² - y² = x² - 2xz + z² - y², so the gap before xz is filled
    ''' by -2 in Eintrag9.
    ''' </summary>
    Private Sub Aufgabe11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe11.Click
        Text2.Text = "(x + y - z)(x - y - z) = x²         xz - y² + z²"
        Me.Aufgabe11.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe11a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe11a.Click
        Text2a.Text = "(2x - 1)(3x + 5)(x + 1) "
        Me.Aufgabe11a.Enabled = False
        Loesung2a.Visible = True
        Loesung2a.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' The first two factors give 20a² - 22ab + 6b². Times (6a + 4b) that is 120a³ - 52a²b - 52ab²
    ''' + 24b³, so the missing ab² coefficient checked in Eintrag18 is also -52.
    ''' </summary>
    Private Sub Aufgabe11b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe11b.Click
        Text2b.Text = "(4a - 2b)(5a - 3b)(6a + 4b) = 120 a³ - 52a²b          ab² + 24b³"
        Me.Aufgabe11b.Enabled = False
        Eintrag18.Visible = True
        Eintrag18.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe12.Click
        Text3.Text = "(a + b)(2a - 3b) - (3a + 2b)(a - b) "
        Me.Aufgabe12.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' The inner brackets give (x² - xy - 2y²) - (x² + xy - 2y²) = -2xy. Times (x + y) that is
    ''' -2x²y - 2xy², which is why Eintrag23 expects -2.
    ''' </summary>
    Private Sub Aufgabe12a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe12a.Click
        Text3a.Text = "(x + y)[(x + y)(x - 2y) - (x + 2y)(x - y)] = - 2x²y         xy²"
        Me.Aufgabe12a.Enabled = False
        Eintrag23.Visible = True
        Eintrag23.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe12b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe12b.Click
        Text3b.Text = "(k + 9)(k + 7) - (k + 4)² - (k + 1)(k - 1) + (k - 2)² "
        Me.Aufgabe12b.Enabled = False
        Loesung3b.Visible = True
        Loesung3b.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' (-1 + x)² and (1 - x)² are the same square, so the difference is 0, the value Eintrag26
    ''' checks.
    ''' </summary>
    Private Sub Aufgabe13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe13.Click
        Text4.Text = "(-1 + x)² - (1 - x)² = "
        Me.Aufgabe13.Enabled = False
        Eintrag26.Visible = True
        Eintrag26.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe13a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe13a.Click
        Text4a.Text = "(4m + 3n)² - (2m - 4n)(2m + 4n) - (3m - 5n)² - 3m² "
        Me.Aufgabe13a.Enabled = False
        Loesung4a.Visible = True
        Loesung4a.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Collecting terms: k² gives 9 - 25 + 16 = 0, kl gives 24 + 20 = 44, and l² gives 16 - 4 - 9 -
    ''' 2 = 1. That leaves l² + 44kl, and the expected entry in Eintrag28 includes the sign: +44.
    ''' </summary>
    Private Sub Aufgabe13b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe13b.Click
        Text4b.Text = "(3k + 4l)² - (2l - 5k)² + (4k - 3l)(3l + 4k) - 2l² = l²            kl"
        Me.Aufgabe13b.Enabled = False
        Eintrag28.Visible = True
        Eintrag28.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe14.Click
        Text5.Text = "(x + y - z)² "
        Me.Aufgabe14.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' The only cross term left out is 2lm, shown as lm after the gap, so Eintrag36 expects +2.
    ''' </summary>
    Private Sub Aufgabe14a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe14a.Click
        Text5a.Text = "(k + l + m + n)² = k² + l² + m² + n² + 2kl + 2km         lm + 2kn + 2ln + 2mn"
        Me.Aufgabe14a.Enabled = False
        Eintrag36.Visible = True
        Eintrag36.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe15.Click
        Text6.Text = "x² + 6x"
        Me.Aufgabe15.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' (3a + 8)² = 9a² + 48a + 64, so the missing middle term +48a, with its sign and variable, is
    ''' what Eintrag40 expects.
    ''' </summary>
    Private Sub Aufgabe15a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe15a.Click
        Text6a.Text = "9a²             + 64"
        Me.Aufgabe15a.Enabled = False
        Eintrag40.Visible = True
        Eintrag40.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe15b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe15b.Click
        Text6b.Text = "9w² - 480w"
        Me.Aufgabe15b.Enabled = False
        Loesung6b.Visible = True
        Loesung6b.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Makes the default instance of Zahlen03 visible before closing this form, so the user lands
    ''' on the other form.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Zahlen03.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same switch as Label1, but to Zahlen0.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Zahlen0.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Waiting for input idle gives the calculator time to create its main window; without it,
    ''' MainWindowHandle can still be empty when SetWindowPos runs.
    ''' </summary>
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        p = Process.Start("calc.exe")
        p.WaitForInputIdle()
        ' New IntPtr(-1) is HWND_TOPMOST. With SWP_NOSIZE Or SWP_NOMOVE the four zero coordinates
        ' are ignored, and only the Z order changes.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
    End Sub

    ''' <summary>
    ''' Each KeyPress handler acts only on Enter (ControlChars.Cr). Empty input only prompts and
    ''' leaves the box editable. A right answer locks the box. A wrong one replaces the text with the
    ''' answer, locks it and reveals the solution button, which a right answer never shows.
    ''' </summary>
    Private Sub Eintrag5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' The check is an exact, case-sensitive string match: 81, -81 with a trailing space,
            ' or -81w all take the wrong-answer branch.
            If Eintrag5.Text = "-81" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            ElseIf Eintrag5.Text = "" Then
                ' Only a box with no characters at all counts as missing input; a box holding only
                ' spaces is graded as wrong and overwritten.
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' The expected value is written in before locking, so the student sees it next to
                ' the task.
                Eintrag5.Text = "-81"
                Eintrag5.ReadOnly = True
                ' Loesung1a can only be reached through a wrong answer, because Aufgabe10a reveals
                ' the answer box rather than this button.
                Loesung1a.Visible = True
                Loesung1a.Focus()
            End If
        End If
    End Sub
    
    Private Sub Eintrag9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag9.Text = "-2" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = "-2"
                Eintrag9.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
                ' Of the answer boxes, only this one, Eintrag18 and Eintrag36 set a to 1 on a
                ' wrong answer; the others leave it at 0.
                a = 1
            End If
        End If
    End Sub
    Private Sub Eintrag18_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag18.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag18.Text = "-52" Then
                MsgBox("Richtig")
                Eintrag18.ReadOnly = True
            ElseIf Eintrag18.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag18.Text = "-52"
                Eintrag18.ReadOnly = True
                Loesung2b.Visible = True
                Loesung2b.Focus()
                a = 1
            End If
        End If
    End Sub

    Private Sub Eintrag23_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag23.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag23.Text = "-2" Then
                MsgBox("Richtig")
                Eintrag23.ReadOnly = True
            ElseIf Eintrag23.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag23.Text = "-2"
                Eintrag23.ReadOnly = True
                Loesung3a.Visible = True
                Loesung3a.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag26_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag26.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' The string must be exactly 0; entries such as -0 or 0x are replaced.
            If Eintrag26.Text = "0" Then
                MsgBox("Richtig")
                Eintrag26.ReadOnly = True
            ElseIf Eintrag26.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag26.Text = "0"
                Eintrag26.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag28_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag28.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' The plus sign is part of the match, so 44 typed without it is treated as wrong and
            ' replaced by +44.
            If Eintrag28.Text = "+44" Then
                MsgBox("Richtig")
                Eintrag28.ReadOnly = True
            ElseIf Eintrag28.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag28.Text = "+44"
                Eintrag28.ReadOnly = True
                Loesung4b.Visible = True
                Loesung4b.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag36_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag36.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' As with Eintrag28, an unsigned 2 fails and is overwritten with +2.
            If Eintrag36.Text = "+2" Then
                MsgBox("Richtig")
                Eintrag36.ReadOnly = True
            ElseIf Eintrag36.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag36.Text = "+2"
                Eintrag36.ReadOnly = True
                Loesung5a.Visible = True
                Loesung5a.Focus()
                a = 1
            End If
        End If
    End Sub

    Private Sub Eintrag40_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag40.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' The sign and variable must be typed exactly; 48a or +48 a fails the comparison.
            If Eintrag40.Text = "+48a" Then
                MsgBox("Richtig")
                Eintrag40.ReadOnly = True
            ElseIf Eintrag40.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag40.Text = "+48a"
                Eintrag40.ReadOnly = True
                Loesung6a.Visible = True
                Loesung6a.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Solution buttons map LoesungN to task 9 + N with the same letter suffix, so Loesung2b opens
    ''' the PDF for Aufgabe11b. Each one hands its address to Process.Start to be opened.
    ''' </summary>
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe10.pdf")

    End Sub

    Private Sub Loesung1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1a.Click
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe10a.pdf")

    End Sub

    Private Sub Loesung1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1b.Click
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe10b.pdf")

    End Sub

    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        ' Loesung2 appears only after a wrong entry in Eintrag9, which sets a to 1 as well.
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe11.pdf")

    End Sub

    Private Sub Loesung2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2a.Click
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe11a.pdf")

    End Sub

    Private Sub Loesung2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2b.Click
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe11b.pdf")

    End Sub

    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe12.pdf")

    End Sub

    Private Sub Loesung3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3a.Click
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe12a.pdf")

    End Sub

    Private Sub Loesung3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3b.Click
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe12b.pdf")

    End Sub

    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe13.pdf")

    End Sub

    Private Sub Loesung4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4a.Click
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe13a.pdf")

    End Sub

    Private Sub Loesung4b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4b.Click
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe13b.pdf")

    End Sub

    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe14.pdf")

    End Sub

    Private Sub Loesung5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5a.Click
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe14a.pdf")

    End Sub

    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe15.pdf")

    End Sub

    Private Sub Loesung6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6a.Click
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe15a.pdf")

    End Sub

    Private Sub Loesung6b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6b.Click
        ' The last mapping: 9 + 6 = 15, suffix b. Aufgabe15b has no answer box, so this button is
        ' revealed directly by the task button.
        System.Diagnostics.Process.Start("https://www.schulportal.example/Zahlen/Zahlen_Aufgabe15b.pdf")

    End Sub

End Class
