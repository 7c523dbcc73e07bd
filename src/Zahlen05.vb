' Practice form for fraction and word-problem exercises. Each task button writes its problem as
' multi-line text into a text box, disables itself and reveals either a link to a solution PDF or
' an answer box. Answer boxes react only to Enter and compare the typed text with one fixed
' string. On a mismatch they fill in the expected answer, lock the box and reveal the matching
' solution link. Two labels switch to another form and close this one, and a calculator launcher
' keeps the started calculator window above other windows.
Imports System.Runtime.InteropServices
Public Class Zahlen05
    ''' <summary>
    ''' Holds the calculator process started by Rechner_Click so its main window handle can be read
    ''' once the process is input-idle; each start overwrites the previous reference.
    ''' </summary>
    Dim p As Process
  ''' <summary>
  ''' Win32 call used here only to change the z-order of the calculator window; SetLastError lets a
  ''' failure code be read through Marshal.GetLastWin32Error.
  ''' </summary>
  <DllImport("user32.dll", SetLastError:=True)> _
  Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Int32, ByVal Y As Int32, ByVal cx As Int32, ByVal cy As Int32, ByVal uFlags As UInt32) As Boolean
  End Function

  ''' <summary>
  ''' Win32 flag values; combined with Or they make SetWindowPos ignore its X, Y, cx and cy
  ''' arguments.
  ''' </summary>
  Public Const SWP_NOSIZE = &H1
  Public Const SWP_NOMOVE = &H2
    ''' <summary>
    ''' Reset to 0 by the Aufgabe26 through Aufgabe28a handlers and set to 1 only when a wrong
    ''' answer to Aufgabe27a is replaced.
    ''' </summary>
    Private a As Integer

    ''' <summary>
    ''' vbLf separates the numerator row, the fraction bars and the denominator row, and the padding
    ''' spaces are what line numerators up over denominators, so editing the text means re-counting
    ''' them.
    ''' </summary>
    Private Sub Aufgabe26_Click(sender As Object, e As EventArgs) Handles Aufgabe26.Click
        Text1.Text = "     a              b  " & vbLf & "---------- + ---------- " & vbLf & "  2a - b     2b - 4a      "
        ' Disabling the button stops the task from being written and revealed again; no handler
        ' here re-enables it.
        Aufgabe26.Enabled = False
        ' This task has no answer box, so the solution link is shown straight away and receives
        ' focus.
        Loesung1.Visible = True
        Loesung1.Focus()
        a = 0


    End Sub

    Private Sub Aufgabe26a_Click(sender As Object, e As EventArgs) Handles Aufgabe26a.Click
        ' Fill-in task: the blank after the equals sign is answered in Eintrag4, which is shown
        ' and focused so the student can type at once.
        Text1a.Text = "     1            8           5t - 11        4           2" & vbLf & "--------- - --------- + ----------- - ------- = -------" & vbLf & "   t - 1       1 + t          t² - 1       1 - t"
        Aufgabe26a.Enabled = False
        Eintrag4.Visible = True
        Eintrag4.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe27_Click(sender As Object, e As EventArgs) Handles Aufgabe27.Click
        Text2.Text = "   2a + 3        3a - 2            5                        " & vbLf & "------------ - ------------ - ------------ " & vbLf & "   2a - 2        3a + 3        6a² - 6         "
        Aufgabe27.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe27a_Click(sender As Object, e As EventArgs) Handles Aufgabe27a.Click
        Text2a.Text = "   q + 1          q -  1         1           4" & vbLf & "------------ - ------------ + ----- - ---------- = -----   " & vbLf & "   q² - q         q² + q         q       q² - 1        q"
        Aufgabe27a.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe28_Click(sender As Object, e As EventArgs) Handles Aufgabe28.Click
        Text3.Text = "     5              2             3                  " & vbLf & "---------- - ---------- - ---------- " & vbLf & "   x - 1         x - 2         x - 3       "
        Aufgabe28.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe28a_Click(sender As Object, e As EventArgs) Handles Aufgabe28a.Click
        Text3a.Text = "  9ab - 3b²       4a² + 10ab       4ab + 10b²" & vbLf & "--------------- * ----------------- : ---------------- = " & vbLf & "   4ab - 3a          18a - 6b          8ab - 6a"
        Aufgabe28a.Enabled = False
        Eintrag13.Visible = True
        Eintrag13.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe29_Click(sender As Object, e As EventArgs) Handles Aufgabe29.Click
        ' Word problem with no answer box, so its solution link appears immediately; unlike the
        ' fraction tasks it leaves a unchanged.
        Text4.Text = "Eine Firma verpackt pro Tag je 120 kleine, mittlere und große Kartons gefüllt mit " & vbLf & "Schokoladenriegeln und Bonbontüten." & vbLf & "In einen kleinen Karton kommen 8 Tüten und 32 Riegel, in einen mittleren " & vbLf & "36 Tüten und 64 Riegel, in einen großen 54 Tüten und 96 Riegel." & vbLf & "Wie viele Tüten und Riegel werden in 10 Tagen verpackt ?                  "
        Aufgabe29.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub

    Private Sub Aufgabe30_Click(sender As Object, e As EventArgs) Handles Aufgabe30.Click
        ' The blank in the last sentence is answered through Eintrag16; its solution link Loesung5
        ' stays hidden until a wrong answer is entered.
        Text5.Text = "3 Klassen fahren ins Schullandheim." & vbLf & "In einer Klasse sind 16 Mädchen und 14 Jungen, in der zweiten sind" & vbLf & "17 Jungen und 12 Mädchen, in der dritten 20 Mädchen und 11 Jungen." & vbLf & "Die Mädchen sind in 4 Bett Zimmern, die Jungen in 3 Bett Zimmern untergebracht." & vbLf & "Wie viele Zimmer benötigen die Klassen? Es sind         Zimmer."
        Aufgabe30.Enabled = False
        Eintrag16.Visible = True
        Eintrag16.Focus()
    End Sub

  ''' <summary>
  ''' Shows the next exercise form and closes this one.
  ''' </summary>
  Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
    Zahlen06.Visible = True
    Me.Close()
  End Sub

  ''' <summary>
  ''' Goes back to Zahlen0 in the same way Label4 moves forward.
  ''' </summary>
  Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
    Zahlen0.Visible = True
    Me.Close()
  End Sub
  ''' <summary>
  ''' Starts the calculator and makes it topmost; MainWindowHandle is zero until the process has
  ''' created its main window, which is why the wait comes before SetWindowPos.
  ''' </summary>
  Private Sub Rechner_Click(sender As Object, e As EventArgs)
    p = Process.Start("calc.exe")
    ' Initiate to process code to allow for a process to accept input
    p.WaitForInputIdle()
    ' SetWindowPos ( window handle of calculator, the window to place  
    ' Window on top of, Topmost, flags used to leave the windows position and size unchanged.
    ' Only repositions the z-order
    SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
  End Sub

    ''' <summary>
    ''' Only Enter triggers the check and other keys type normally. The comparison is exact and
    ''' case-sensitive, so "t - 1" with spaces or "T-1" counts as wrong and is replaced by "t-1".
    ''' </summary>
    Private Sub Eintrag4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag4.KeyPress
        If e.KeyChar = ControlChars.Cr Then

            If Eintrag4.Text = "t-1" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
            ElseIf Eintrag4.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag4.Text = "t-1"
                Eintrag4.ReadOnly = True
                Loesung1a.Visible = True
                Loesung1a.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = ControlChars.Cr Then

            ' Expected answer is the single character 1, so "01" or " 1" fails the exact match.
            If Eintrag9.Text = "1" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = "1"
                Eintrag9.ReadOnly = True
                Loesung2a.Visible = True
                Loesung2a.Focus()
                a = 1
            End If
        End If
    End Sub

    Private Sub Eintrag13_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag13.KeyPress
        If e.KeyChar = ControlChars.Cr Then

            ' Expected answer is the lower-case letter a; "A" does not match.
            If Eintrag13.Text = "a" Then
                MsgBox("Richtig")
                Eintrag13.ReadOnly = True
            ElseIf Eintrag13.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag13.Text = "a"
                Eintrag13.ReadOnly = True
                Loesung3a.Visible = True
                Loesung3a.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag16_KeyPress(ByVal sender As Object, _
   ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
   Eintrag16.KeyPress
        If e.KeyChar = ControlChars.Cr Then

            ' Worked check of the word problem: girls 16+12+20=48 need 48/4=12 four-bed rooms,
            ' boys 14+17+11=42 need 42/3=14 three-bed rooms, giving 12+14=26.
            If Eintrag16.Text = "26" Then
                MsgBox("Richtig")
                Eintrag16.ReadOnly = True
            ElseIf Eintrag16.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag16.Text = "26"
                Eintrag16.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the solution PDF through the shell's default handler for web addresses; passing an
    ''' address to Process.Start relies on UseShellExecute, which is true by default on .NET
    ''' Framework but false on .NET Core and later.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Zahlen/Zahlen_Aufgabe26.pdf")

    End Sub

    Private Sub Loesung1a_Click(sender As Object, e As EventArgs) Handles Loesung1a.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Zahlen/Zahlen_Aufgabe26a.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Zahlen/Zahlen_Aufgabe27.pdf")
    End Sub

    Private Sub Loesung2a_Click(sender As Object, e As EventArgs) Handles Loesung2a.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Zahlen/Zahlen_Aufgabe27a.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Zahlen/Zahlen_Aufgabe28.pdf")
    End Sub

    Private Sub Loesung3a_Click(sender As Object, e As EventArgs) Handles Loesung3a.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Zahlen/Zahlen_Aufgabe28a.pdf")
    End Sub

    ''' <summary>
    ''' Loesung4 opens the solution for Aufgabe29 and Loesung5 the one for Aufgabe30, so the link
    ''' numbering does not follow the task numbering.
    ''' </summary>
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Zahlen/Zahlen_Aufgabe29.pdf")
    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Zahlen/Zahlen_Aufgabe30.pdf")
    End Sub
End Class
