' Runs a German arithmetic exercise form. Each task button writes its expression into a label,
' disables itself so it runs once, and shows either an answer box or a solution link. An answer
' box is graded when Enter is pressed, by comparing the typed text with a fixed answer string. A
' wrong answer is replaced by the correct one and locked, and that task's solution link is then
' shown and focused. A further button starts the calculator and keeps it above other windows, and
' a label switches back to the Zahlen01 form.
Imports System.Runtime.InteropServices

Public Class Zahlen0
    ''' <summary>
    ''' Holds the calculator process from the latest Rechner click; each click overwrites it.
    ''' </summary>
    Private p As Process
    ''' <summary>
    ''' Win32 call used only to change the calculator's z-order.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)> _
Private Shared Function SetWindowPos(hWnd As IntPtr, _
hWndInsertAfter As IntPtr, X As Int32, Y As Int32, _
cx As Int32, cy As Int32, uFlags As UInt32) As Boolean
    End Function

    ''' <summary>
    ''' Rechner_Click combines these as NOSIZE Or NOMOVE = &amp;H3, which makes SetWindowPos ignore
    ''' its X, Y, cx and cy arguments so that only the z-order changes.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2


    Private a As Integer
    ''' <summary>
    ''' Task 1 works out as -3 + 2 - 5 + 11 - 6 = -1, the string Eintrag1_KeyPress expects. The
    ''' entry box is made visible before Focus is called, because a hidden control cannot take
    ''' focus.
    ''' </summary>
    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        Text1.Text = "(-3) + (+2) – (+5) – (-11) + (-6)                    Ergebnis:"
        Aufgabe1.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
        a = 0
    End Sub
    ''' <summary>
    ''' Tasks that show a solution control instead of an answer box, such as this one, take no
    ''' input: the student works the task out and then opens the solution document.
    ''' </summary>
    Private Sub Aufgabe1a_Click(sender As Object, e As EventArgs) Handles Aufgabe1a.Click
        Text1a.Text = "418 – (69 – 83) + (116 – 327)                     "
        Aufgabe1a.Enabled = False
        Loesung1a.Visible = True
        Loesung1a.Focus()
        a = 0
    End Sub
    ''' <summary>
    ''' Task 1b works out as 89,7 + 24,3 + (37,2 - 52,6) - 44,1 = 114 - 15,4 - 44,1 = 54,5, written
    ''' with a decimal comma to match Eintrag3_KeyPress.
    ''' </summary>
    Private Sub Aufgabe1b_Click(sender As Object, e As EventArgs) Handles Aufgabe1b.Click
        Text1b.Text = "(+89,7) – (-24,3) + (37,2 – 52,6) – (44,1)    Ergebnis: "
        Aufgabe1b.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Text2.Text = "|+4| + |-19| - |-31| + |-10| - |+2|                                "
        Aufgabe2.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
        a = 0
    End Sub
    ''' <summary>
    ''' Task 2a works out as 4 + 4 - 4 + 4 - 4 - 4 - 4 + 4 = 0, because every |±4| and (±4) has size
    ''' 4 and the signs cancel out.
    ''' </summary>
    Private Sub Aufgabe2a_Click(sender As Object, e As EventArgs) Handles Aufgabe2a.Click
        Text2a.Text = "(+4) + |-4| - |+4| - (-4) – (+4) - |-4| + (-4) + |+4|        Ergebnis:"
        Aufgabe2a.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe2b_Click(sender As Object, e As EventArgs) Handles Aufgabe2b.Click
        Text2b.Text = "(16 – 108) – (73 – 147) – (89 + 13) + (186 – 41)       "
        Aufgabe2b.Enabled = False
        Loesung2b.Visible = True
        Loesung2b.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Tasks 3, 3a, 3b, 4 and 4b write no expression text here; they only disable their button and
    ''' show their solution control.
    ''' </summary>
    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        Aufgabe3.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
    End Sub
    Private Sub Aufgabe3a_Click(sender As Object, e As EventArgs) Handles Aufgabe3a.Click
        Aufgabe3a.Enabled = False
        Loesung3a.Visible = True
        Loesung3a.Focus()
    End Sub
    Private Sub Aufgabe3b_Click(sender As Object, e As EventArgs) Handles Aufgabe3b.Click
        Aufgabe3b.Enabled = False
        Loesung3b.Visible = True
        Loesung3b.Focus()
    End Sub

    Private Sub Aufgabe4_Click(sender As Object, e As EventArgs) Handles Aufgabe4.Click
        Aufgabe4.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub
    ''' <summary>
    ''' Task 4a works out as -6xy - 20xy - 6xy + 36xy = 4xy, which Eintrag7_KeyPress matches as the
    ''' literal text "4xy".
    ''' </summary>
    Private Sub Aufgabe4a_Click(sender As Object, e As EventArgs) Handles Aufgabe4a.Click
        Text4a.Text = "(+3x)(-2y) - (-5x)(-4y) + (-y)(6x) - (+4x)(-9y) = "
        Aufgabe4a.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
    End Sub
    Private Sub Aufgabe4b_Click(sender As Object, e As EventArgs) Handles Aufgabe4b.Click
        Aufgabe4b.Enabled = False
        Loesung4b.Visible = True
        Loesung4b.Focus()
    End Sub
    ''' <summary>
    ''' The Zahlen01 default instance is made visible before this form closes, so one form stays on
    ''' screen.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        My.Forms.Zahlen01.Visible = True
        Close()
    End Sub
    Private Sub Rechner_Click(sender As Object, e As EventArgs) Handles Rechner.Click
        p = Process.Start("calc.exe")

        ' MainWindowHandle can still be zero until the new process has built its window and
        ' reached idle, and SetWindowPos would then have no window to act on.
        ' A launcher that has already exited, or has no window, cannot be waited on: the calculator
        ' then stays where it opens.
        Try
            p.WaitForInputIdle()
            ' New IntPtr(-1) is HWND_TOPMOST, so the calculator stays above all non-topmost
            ' windows, including this form.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, (SWP_NOMOVE Or SWP_NOSIZE))
        Catch ex As InvalidOperationException
        End Try

    End Sub


    ''' <summary>
    ''' Runs on every keystroke, but only Enter (Cr) starts grading. The text must equal "-1"
    ''' exactly, so " -1" or "- 1" counts as wrong. Empty input only prompts and leaves the box
    ''' editable. Any other input is overwritten with the answer, locked, and the task 1 solution
    ''' link is shown.
    ''' </summary>
    Private Sub Eintrag1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag1.Text = "-1" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            Else
                If Eintrag1.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag1.Text = "-1"
                    Eintrag1.ReadOnly = True
                    Loesung1.Visible = True
                    Loesung1.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Grades the same way as Eintrag1_KeyPress; an answer typed with a decimal point, such as
    ''' "54.5", does not match "54,5" and is treated as wrong.
    ''' </summary>
    Private Sub Eintrag3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag3.Text = "54,5" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            Else
                If Eintrag3.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag3.Text = "54,5"
                    Eintrag3.ReadOnly = True
                    Loesung1b.Visible = True
                    Loesung1b.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the text "0" is accepted; entries such as "00" or "-0" are graded wrong and replaced.
    ''' </summary>
    Private Sub Eintrag5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag5.Text = "0" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            Else
                If Eintrag5.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag5.Text = "0"
                    Eintrag5.ReadOnly = True
                    Loesung2a.Visible = True
                    Loesung2a.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' "4xy" is compared literally, so equal forms such as "4yx" or "4*x*y" are graded wrong and
    ''' replaced.
    ''' </summary>
    Private Sub Eintrag7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag7.Text = "4xy" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
            Else
                If Eintrag7.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag7.Text = "4xy"
                    Eintrag7.ReadOnly = True
                    Loesung4a.Visible = True
                    Loesung4a.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each solution handler passes the fixed address of its task's solution document to
    ''' Process.Start.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        Process.Start("https://www.rechenhilfe.example/Zahlen/Zahlen_Aufgabe1.pdf")
    End Sub
    Private Sub Loesung1a_Click(sender As Object, e As EventArgs) Handles Loesung1a.Click
        Process.Start("https://www.rechenhilfe.example/Zahlen/Zahlen_Aufgabe1a.pdf")
    End Sub
    Private Sub Loesung1b_Click(sender As Object, e As EventArgs) Handles Loesung1b.Click
        Process.Start("https://www.rechenhilfe.example/Zahlen/Zahlen_Aufgabe1b.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.rechenhilfe.example/Zahlen/Zahlen_Aufgabe2.pdf")
    End Sub
    Private Sub Loesung2a_Click(sender As Object, e As EventArgs) Handles Loesung2a.Click
        Process.Start("https://www.rechenhilfe.example/Zahlen/Zahlen_Aufgabe2a.pdf")
    End Sub
    Private Sub Loesung2b_Click(sender As Object, e As EventArgs) Handles Loesung2b.Click
        Process.Start("https://www.rechenhilfe.example/Zahlen/Zahlen_Aufgabe2b.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.rechenhilfe.example/Zahlen/Zahlen_Aufgabe3.pdf")
    End Sub
    Private Sub Loesung3a_Click(sender As Object, e As EventArgs) Handles Loesung3a.Click
        Process.Start("https://www.rechenhilfe.example/Zahlen/Zahlen_Aufgabe3a.pdf")
    End Sub
    Private Sub Loesung3b_Click(sender As Object, e As EventArgs) Handles Loesung3b.Click
        Process.Start("https://www.rechenhilfe.example/Zahlen/Zahlen_Aufgabe3b.pdf")
    End Sub

    ''' <summary>
    ''' Loesung4 is made visible only by Aufgabe4_Click.
    ''' </summary>
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.rechenhilfe.example/Zahlen/Zahlen_Aufgabe4.pdf")
    End Sub
    ''' <summary>
    ''' Loesung4a is made visible only when Eintrag7_KeyPress grades an answer as wrong.
    ''' </summary>
    Private Sub Loesung4a_Click(sender As Object, e As EventArgs) Handles Loesung4a.Click
        Process.Start("https://www.rechenhilfe.example/Zahlen/Zahlen_Aufgabe4a.pdf")
    End Sub
    Private Sub Loesung4b_Click(sender As Object, e As EventArgs) Handles Loesung4b.Click
        Process.Start("https://www.rechenhilfe.example/Zahlen/Zahlen_Aufgabe4b.pdf")
    End Sub

End Class
