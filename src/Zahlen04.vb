' Runs one exercise page of algebraic-fraction tasks. Each task button writes its term as
' multi-line text, disables itself so the term is shown only once, and reveals either a solution
' link or an entry box for a missing part of the result. Entry boxes are checked when Enter is
' pressed, by comparing the text with one fixed string. A wrong answer is replaced by the expected
' one, the box is locked and the solution link appears. Solution links open a PDF through the
' shell, and two labels switch to neighbouring pages.
Imports System.Runtime.InteropServices

Public Class Zahlen04

    ''' <summary>
    ''' Keeps the calculator process started by Rechner_Click so its main window handle can be read
    ''' after start-up.
    ''' </summary>
    Dim p As Process
    ''' <summary>
    ''' SWP flag values are passed to SetWindowPos together, so the X, Y, cx and cy arguments are
    ''' ignored and only the Z-order changes.
    ''' </summary>
    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOMOVE = &H2
    ''' <summary>
    ''' Marker shared by the handlers. Each task button resets it to 0. The Eintrag3, Eintrag15 and
    ''' Eintrag24 checks set it to 1 when they replace a wrong answer; the other checks leave it
    ''' unchanged.
    ''' </summary>
    Dim a As Integer

    ''' <summary>
    ''' Win32 call, declared with SetLastError so a failure code can be read through
    ''' Marshal.GetLastWin32Error.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)> _
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, _
 ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    End Function


    ''' <summary>
    ''' Every Aufgabe handler follows this pattern: write the term with vbLf line breaks so the
    ''' fraction bars line up, disable the button, show the next control and give it focus. The
    ''' column alignment depends on the spaces in the strings and on the text control's font.
    ''' </summary>
    Private Sub Aufgabe22_Click(sender As Object, e As EventArgs) Handles Aufgabe22.Click
        Text1.Text = " ab - b      " & vbLf & _
                     "--------- " & vbLf & _
                     "ab + b"
        ' Disabling the button stops a second click from rewriting the text and resetting a after
        ' an answer was checked.
        Aufgabe22.Enabled = False
        Loesung1.Visible = True
        ' Focus goes to the newly shown control so the user can act on it at once, by typing into
        ' an entry box or pressing a link.
        Loesung1.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe22a_Click(sender As Object, e As EventArgs) Handles Aufgabe22a.Click
        Text1a.Text = " a² b - ab²              (a-b)   " & vbLf & _
                      "---------------- = ---------------" & vbLf & _
                      " a² c - ac²           c(a - c)"
        Aufgabe22a.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe22b_Click(sender As Object, e As EventArgs) Handles Aufgabe22b.Click
        Text1b.Text = " (u - v)²      " & vbLf & _
                      "---------- " & vbLf & _
                      " u² - v²    "
        Aufgabe22b.Enabled = False
        Loesung1b.Visible = True
        Loesung1b.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe22c_Click(sender As Object, e As EventArgs) Handles Aufgabe22c.Click
        Text1c.Text = " 9a² + 6a + 1" & vbLf & _
                      "----------------- =   " & vbLf & _
                      "     1 + 3a   "
        Aufgabe22c.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe23_Click(sender As Object, e As EventArgs) Handles Aufgabe23.Click
        Text3.Text = " 3a - b     3a + b" & vbLf & _
                     "--------- - ---------- " & vbLf & _
                     "     2             2"
        Aufgabe23.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe23a_Click(sender As Object, e As EventArgs) Handles Aufgabe23a.Click
        Text3a.Text = "  (a + b)²       (a - b)² " & vbLf & _
                      "------------ - ------------ = " & vbLf & _
                      "      4                 4"
        Aufgabe23a.Enabled = False
        Eintrag11.Visible = True
        Eintrag11.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe23b_Click(sender As Object, e As EventArgs) Handles Aufgabe23b.Click
        Text3b.Text = "  x - 2     3(x - 1)        2(3x - 4)      5(2x - 1)       x - 9             " & vbLf & _
                      "-------- - ----------- - -------------- + ------------- + -------- " & vbLf & _
                      "    6             8                  9                 12            18          "
        Aufgabe23b.Enabled = False
        Loesung3b.Visible = True
        Loesung3b.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' The expected entry is traced in Eintrag15_KeyPress.
    ''' </summary>
    Private Sub Aufgabe24_Click(sender As Object, e As EventArgs) Handles Aufgabe24.Click
        ' The extra lines add the answer row. Eintrag15 is placed over the blank between "25a² -"
        ' and "- 4b²".
        Text4.Text = "  (5a - 2b)²       (5a + 2b)²        (5a + 2b)(5a - 2b)   " & vbLf & _
                     "-------------- - ---------------- + ---------------------------- " & vbLf & _
                     "       12                  12                           12" & vbLf & _
                     "    25a² -             - 4b²" & vbLf & _
                     "= ----------------------------" & vbLf & _
                     "                    12"
        ' Only the entry box is shown here. Loesung4 appears only after a wrong answer in
        ' Eintrag15.
        Aufgabe24.Enabled = False
        Eintrag15.Visible = True
        Eintrag15.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe24a_Click(sender As Object, e As EventArgs) Handles Aufgabe24a.Click
        Text4a.Text = "  5a - 2x        3b - 4x         4a² - 5b        a² - x        a - b        2" & vbLf & _
                      "----------- - -------------- + -------------- - ----------- - ---------- + ----- " & vbLf & _
                      "   10ax          12bx            20a² b          4a² x         5ab        3b        "
        Aufgabe24a.Enabled = False
        Loesung4a.Visible = True
        Loesung4a.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe25_Click(sender As Object, e As EventArgs) Handles Aufgabe25.Click
        Text5.Text = "         1          x +         + 1 " & vbLf & _
                     "1 + ------- = -------------------      " & vbLf & _
                     "       x + y            x + y "
        Aufgabe25.Enabled = False
        Eintrag21.Visible = True
        Eintrag21.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe25a_Click(sender As Object, e As EventArgs) Handles Aufgabe25a.Click
        Text5a.Text = "    m   " & vbLf & _
                      "--------- + 1 " & vbLf & _
                      " n - m   "
        Aufgabe25a.Enabled = False
        Loesung5a.Visible = True
        Loesung5a.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe25b_Click(sender As Object, e As EventArgs) Handles Aufgabe25b.Click
        Text5b.Text = "   1                       a² -        + 10" & vbLf & _
                      "-------- + a - 3 = ---------------------" & vbLf & _
                      " a - 3                          a - 3"
        Aufgabe25b.Enabled = False
        Eintrag24.Visible = True
        Eintrag24.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Makes the other form visible through its default instance before closing this one, so the
    ''' application keeps a visible window.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Zahlen05.Visible = True
        Me.Close()
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Zahlen0.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts the Windows calculator and keeps it above other windows so it stays visible over the
    ''' exercise form.
    ''' </summary>
    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        p = Process.Start("calc.exe")
        ' WaitForInputIdle blocks until the new process has an idle message loop, so that
        ' MainWindowHandle refers to a created window.
        p.WaitForInputIdle()
        ' An insert-after handle of -1 puts the window in the topmost Z-order band.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
    End Sub

    ''' <summary>
    ''' The check runs only on Enter. Other keys pass through as normal typing, and the answer is
    ''' compared as an exact, case-sensitive string with no trimming, so "B" or " b" counts as
    ''' wrong. Example: (a²b − ab²)/(a²c − ac²) = ab(a−b)/(ac(a−c)) = b(a−b)/(c(a−c)), so the
    ''' missing factor is "b".
    ''' </summary>
    Private Sub Eintrag3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag3.Text = "b" Then
                MsgBox("Richtig")
                ' A correct answer only locks the box. The solution link stays hidden in this
                ' case.
                Eintrag3.ReadOnly = True
            Else
                ' Empty input is not graded and the box stays editable, so the user can try again.
                If Eintrag3.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    ' The expected answer is written in before the box is locked, so the finished
                    ' equation stays on screen.
                    Eintrag3.Text = "b"
                    Eintrag3.ReadOnly = True
                    Loesung1a.Visible = True
                    Loesung1a.Focus()
                    a = 1
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Example: 9a² + 6a + 1 = (3a + 1)², and dividing by 1 + 3a leaves "3a+1". It must be typed
    ''' without spaces, because "3a + 1" does not match.
    ''' </summary>
    Private Sub Eintrag9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag9.Text = "3a+1" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            Else
                If Eintrag9.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag9.Text = "3a+1"
                    Eintrag9.ReadOnly = True
                    Loesung1c.Visible = True
                    Loesung1c.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Example: (a+b)² − (a−b)² = 4ab, and 4ab/4 gives "ab".
    ''' </summary>
    Private Sub Eintrag11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag11.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag11.Text = "ab" Then
                MsgBox("Richtig")
                Eintrag11.ReadOnly = True
            Else
                If Eintrag11.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag11.Text = "ab"
                    Eintrag11.ReadOnly = True
                    Loesung3a.Visible = True
                    Loesung3a.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Example: (5a−2b)² − (5a+2b)² + (25a² − 4b²) = (25a² − 20ab + 4b²) − (25a² + 20ab + 4b²) +
    ''' 25a² − 4b² = 25a² − 40ab − 4b², so the blank holds "40ab".
    ''' </summary>
    Private Sub Eintrag15_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag15.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag15.Text = "40ab" Then
                MsgBox("Richtig")
                Eintrag15.ReadOnly = True
            Else
                If Eintrag15.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag15.Text = "40ab"
                    Eintrag15.ReadOnly = True
                    Loesung4.Visible = True
                    Loesung4.Focus()
                    a = 1
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Example: 1 + 1/(x+y) = (x + y + 1)/(x+y), so the gap after "x +" is "y".
    ''' </summary>
    Private Sub Eintrag21_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag21.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag21.Text = "y" Then
                MsgBox("Richtig")
                Eintrag21.ReadOnly = True
            Else
                If Eintrag21.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag21.Text = "y"
                    Eintrag21.ReadOnly = True
                    Loesung5.Visible = True
                    Loesung5.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Example: 1/(a−3) + a − 3 = (1 + (a−3)²)/(a−3) = (a² − 6a + 10)/(a−3), so the gap after "a²
    ''' −" is "6a".
    ''' </summary>
    Private Sub Eintrag24_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag24.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag24.Text = "6a" Then
                MsgBox("Richtig")
                Eintrag24.ReadOnly = True
            Else
                If Eintrag24.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag24.Text = "6a"
                    Eintrag24.ReadOnly = True
                    Loesung5b.Visible = True
                    Loesung5b.Focus()
                    a = 1
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Each Loesung handler passes a web address to Process.Start. The shell opens it with the
    ''' default handler for the address, which is usually the browser, and shows the PDF with the
    ''' worked solution for the matching task.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.pdf-archiv.example/Zahlen/Zahlen_Aufgabe22.pdf")
    End Sub

    Private Sub Loesung1a_Click(sender As Object, e As EventArgs) Handles Loesung1a.Click
        System.Diagnostics.Process.Start("https://www.pdf-archiv.example/Zahlen/Zahlen_Aufgabe22a.pdf")
    End Sub
    Private Sub Loesung1b_Click(sender As Object, e As EventArgs) Handles Loesung1b.Click
        System.Diagnostics.Process.Start("https://www.pdf-archiv.example/Zahlen/Zahlen_Aufgabe22b.pdf")
    End Sub
    Private Sub Loesung1c_Click(sender As Object, e As EventArgs) Handles Loesung1c.Click
        System.Diagnostics.Process.Start("https://www.pdf-archiv.example/Zahlen/Zahlen_Aufgabe22c.pdf")
    End Sub
    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.pdf-archiv.example/Zahlen/Zahlen_Aufgabe23.pdf")
    End Sub

    Private Sub Loesung3a_Click(sender As Object, e As EventArgs) Handles Loesung3a.Click
        System.Diagnostics.Process.Start("https://www.pdf-archiv.example/Zahlen/Zahlen_Aufgabe23a.pdf")
    End Sub

    Private Sub Loesung3b_Click(sender As Object, e As EventArgs) Handles Loesung3b.Click
        System.Diagnostics.Process.Start("https://www.pdf-archiv.example/Zahlen/Zahlen_Aufgabe23b.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.pdf-archiv.example/Zahlen/Zahlen_Aufgabe24.pdf")
    End Sub

    Private Sub Loesung4a_Click(sender As Object, e As EventArgs) Handles Loesung4a.Click
        System.Diagnostics.Process.Start("https://www.pdf-archiv.example/Zahlen/Zahlen_Aufgabe24a.pdf")
    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.pdf-archiv.example/Zahlen/Zahlen_Aufgabe25.pdf")
    End Sub

    Private Sub Loesung5a_Click(sender As Object, e As EventArgs) Handles Loesung5a.Click
        System.Diagnostics.Process.Start("https://www.pdf-archiv.example/Zahlen/Zahlen_Aufgabe25a.pdf")
    End Sub

    Private Sub Loesung5b_Click(sender As Object, e As EventArgs) Handles Loesung5b.Click
        System.Diagnostics.Process.Start("https://www.pdf-archiv.example/Zahlen/Zahlen_Aufgabe25b.pdf")
    End Sub

End Class
