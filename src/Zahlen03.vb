' Presents algebra exercises on polynomial division and factoring, each revealed by its own task
' button. A task button writes the exercise into its label and disables itself. It then either
' shows an entry box for one missing term, or shows the solution link directly. Pressing Enter in
' an entry box compares the text with one fixed answer; a wrong answer is replaced by the right
' one and the solution link is revealed. Solution links open a PDF of the worked solution, two
' labels switch to neighbouring forms, and the field a is reset on every reveal and set by some
' wrong-answer branches.
Imports System.Runtime.InteropServices

''' <summary>
''' Diese Form enthält Textdokumente, die Aufgaben zum Themenbereich Zahlen dargestellt
''' </summary>
''' <remarks></remarks>
Public Class Zahlen03
    ''' <summary>
    ''' Variable, die allen Prozeduren zur Verfügung steht
    ''' </summary>
    ''' <remarks>Wird für den Aufruf des Windowsrechners benötigt.</remarks>
    Dim p As Process
    ''' <summary>
    ''' Win32 SetWindowPos flags; OR'd together they give 3, so the zero position and size passed in
    ''' Rechner_Click are ignored and only the z-order changes.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = 1
    Public Const SWP_NOMOVE As Integer = 2
    ''' <summary>
    ''' Set to 0 whenever a task button reveals its exercise, and set to 1 only by the wrong-answer
    ''' branches of Eintrag1_KeyPress, Eintrag12_KeyPress and Eintrag37_KeyPress.
    ''' </summary>
    Private a As Integer

    ''' <summary>
    ''' P/Invoke of user32 SetWindowPos; SetLastError lets Marshal.GetLastWin32Error report why a
    ''' False return happened.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)> _
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    End Function

#Region "Sichtbarmachen der Antragsfelder für den Aufgabentext und der Aufgabenlösungen"
    ''' <summary>
    ''' Shows the exercise with a run of spaces where 3x belongs. Disabling the button makes the
    ''' reveal a one-time action, and focusing Eintrag1 lets the student type at once so that Enter
    ''' reaches Eintrag1_KeyPress.
    ''' </summary>
    Private Sub Aufgabe16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe16.Click
        Text1.Text = "(21x - 14y) : 7 =         - 2y"
        Aufgabe16.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
        ' a goes back to 0 on every reveal, even after an earlier wrong answer elsewhere set it to
        ' 1.
        a = 0
    End Sub
    ''' <summary>
    ''' Exercises without an entry box skip any check and make the solution link visible straight
    ''' away.
    ''' </summary>
    Private Sub Aufgabe16a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe16a.Click
        Text1a.Text = "(12uvw - 2uvz + 6uvwz) : 9uv "
        Aufgabe16a.Enabled = False
        Loesung1a.Visible = True
        Loesung1a.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe16b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe16b.Click
        ' The gap holds the third quotient term: 11,44lmn² : 2,6ln = 4,4mn, because 11,44 / 2,6 =
        ' 4,4. That is what Eintrag8_KeyPress expects.
        Text1b.Text = "(6,24l²mn - 8,84l²n² + 11,44lmn²) : 2,6ln = 2,4lm - 3,4ln +           mn        "
        Aufgabe16b.Enabled = False
        Eintrag8.Visible = True
        Eintrag8.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe17.Click
        Text2.Text = "(2,7x - 2,7y) : (x - y) "
        Aufgabe17.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe17a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe17a.Click
        ' Nothing follows the equals sign, so the whole quotient is asked for: (2u - 3v) · 19u =
        ' 38u² - 57uv gives the expected 19u.
        Text2a.Text = "(38u² - 57uv) : (2u - 3v) = "
        Aufgabe17a.Enabled = False
        Eintrag10.Visible = True
        Eintrag10.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe17b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe17b.Click
        Text2b.Text = "(u² - 10u + 25) : (u - 5) "
        Aufgabe17b.Enabled = False
        Loesung2b.Visible = True
        Loesung2b.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe18.Click
        ' The gap before x² is the leading coefficient: 12x³ : 3x = 4x², and (3x + 1)(4x² - 7x +
        ' 3) multiplies back to 12x³ - 17x² + 2x + 3.
        Text3.Text = "(12x³ - 17x² + 2x + 3) : (3x + 1) =        x² - 7x + 3"
        Aufgabe18.Enabled = False
        Eintrag12.Visible = True
        Eintrag12.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe18a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe18a.Click
        Text3a.Text = "(9x³ - 7xy² + 3y³) : (3x - 2y) "
        Aufgabe18a.Enabled = False
        Loesung3a.Visible = True
        Loesung3a.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe19.Click
        ' The gap is the sign before y², since x³ + y³ = (x + y)(x² - xy + y²).
        Text4.Text = "(x³ + y³) : (x + y) = x² - xy        y²"
        Aufgabe19.Enabled = False
        Eintrag20.Visible = True
        Eintrag20.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe19a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe19a.Click
        Text4a.Text = "(a³ - b³) : (a - b) "
        Aufgabe19a.Enabled = False
        Loesung4a.Visible = True
        Loesung4a.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe20.Click
        ' The empty parenthesis takes the remaining factor, because x² - 3x = x(x - 3).
        Text5.Text = "x² - 3x = x(          )"
        Aufgabe20.Enabled = False
        Eintrag25.Visible = True
        Eintrag25.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe20a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe20a.Click
        Text5a.Text = "2u(5v - w) + 6(w - 5v) "
        Aufgabe20a.Enabled = False
        Loesung5a.Visible = True
        Loesung5a.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe20b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe20b.Click
        ' 9a² + 6ab + b² = (3a + b)², so the left side is (2x)² - (3a + b)². Both factors of this
        ' difference of squares contain 3a + b, and the second one is the gap.
        Text5b.Text = "4x² - 9a² - 6ab - b² = (2x + (3a + b))( 2x - (            ))"
        Aufgabe20b.Enabled = False
        Eintrag29.Visible = True
        Eintrag29.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe21.Click
        Text6.Text = "a² - 1 "
        Aufgabe21.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe21a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe21a.Click
        ' Difference of squares: 4b² - 9 = (2b - 3)(2b + 3), so the missing factor is 2b + 3.
        Text6a.Text = "4b² - 9 = (2b - 3)(            )"
        Aufgabe21a.Enabled = False
        Eintrag33.Visible = True
        Eintrag33.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe21b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe21b.Click
        Text6b.Text = "c³ + 2c² + c "
        Aufgabe21b.Enabled = False
        Loesung6b.Visible = True
        Loesung6b.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe21c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe21c.Click
        ' 4b - 12b² + 9b³ = b(9b² - 12b + 4) = b(2 - 3b)², so only the common factor b is missing
        ' before the product.
        Text6c.Text = "4b - 12b² + 9b³ =         (2 - 3b)(2 - 3b)"
        Aufgabe21c.Enabled = False
        Eintrag37.Visible = True
        Eintrag37.Focus()
        a = 0
    End Sub
#End Region
#Region "Weiterspringen und unterstützende Funktionen"
    ''' <summary>
    ''' Makes the next form visible before closing this one, so the student moves forward to
    ''' Zahlen04 without a gap.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Zahlen04.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Same pattern as Label1_Click, but it returns to Zahlen0.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Zahlen0.Visible = True
        Me.Close()
    End Sub
#End Region
#Region "Windowsrechner"
    ''' <summary>
    ''' Starts the calculator and pins it above all other windows so it stays usable next to the
    ''' exercises.
    ''' </summary>
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '************************  Windowsrechner ***********************************
        p = Process.Start("calc.exe")
        ' Waits until the new process can take input, so that MainWindowHandle refers to a created
        ' window. Without the wait the handle can still be zero, and SetWindowPos would have no
        ' window to act on.
        p.WaitForInputIdle()
        ' New IntPtr(-1) is HWND_TOPMOST, which keeps the calculator in front even when this form
        ' gets the focus back. The zero coordinates and sizes are ignored because of SWP_NOSIZE Or
        ' SWP_NOMOVE.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
    End Sub
#End Region
#Region "Auswerteprozeduren für Aufgabe 1"
    ''' <summary>
    ''' ControlChars.Cr is Enter, so other keys pass through to the box untouched. The check is an
    ''' exact string compare: "3x" from (21x - 14y) : 7 = 3x - 2y. "3X" and " 3x" are wrong.
    ''' MaxLength 2 matches the answer's length, so a longer answer also needs a larger MaxLength in
    ''' the designer.
    ''' </summary>
    Private Sub Eintrag1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        'Auswerteprozeduren für Aufgabe 1
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag1.Text = "3x" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                ' Only a truly empty box gets this prompt and stays editable. Whitespace, such as
                ' a single space, falls to the Else branch and is marked wrong.
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' The right answer overwrites the input and ReadOnly locks the box, so a wrong
                ' entry cannot be retried. Focus then moves to the newly shown solution link.
                Eintrag1.Text = "3x"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
                ' Marks that this exercise was answered wrongly; the next task reveal sets a back
                ' to 0.
                a = 1
            End If
        End If
    End Sub
#End Region
#Region "Auswerteprozeduren für Aufgabe 2"
    Private Sub Eintrag8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag8.KeyPress
        'Auswerteprozeduren für Aufgabe 2
        If e.KeyChar = ControlChars.Cr Then
            ' Exact compare with a decimal comma: 4,4 is right, while 4.4 or 4,40 are marked
            ' wrong.
            If Eintrag8.Text = "4,4" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
            ElseIf Eintrag8.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag8.Text = "4,4"
                Eintrag8.ReadOnly = True
                ' Loesung1b is made visible in this class only here, so its PDF link appears only
                ' after a wrong answer.
                Loesung1b.Visible = True
                Loesung1b.Focus()
            End If
        End If
    End Sub
#End Region
#Region "Auswerteprozeduren für Aufgabe 3"
    Private Sub Eintrag10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag10.KeyPress
        'Auswerteprozeduren für Aufgabe 3
        If e.KeyChar = ControlChars.Cr Then
            ' Case and spacing count: 19U or 19 u are marked wrong and replaced by 19u.
            If Eintrag10.Text = "19u" Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
            ElseIf Eintrag10.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag10.Text = "19u"
                Eintrag10.ReadOnly = True
                Loesung2a.Visible = True
                Loesung2a.Focus()
            End If
        End If
    End Sub
#End Region

#Region "Auswerteprozeduren für Aufgabe 4"
    Private Sub Eintrag12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag12.KeyPress
        'Auswerteprozeduren für Aufgabe 4
        If e.KeyChar = ControlChars.Cr Then
            ' Only the coefficient is entered because the task text already shows x², so typing
            ' 4x² is marked wrong.
            If Eintrag12.Text = "4" Then
                MsgBox("Richtig")
                Eintrag12.ReadOnly = True
            ElseIf Eintrag12.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag12.Text = "4"
                Eintrag12.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
                ' a = 1 here as well, as in Aufgabe 1 and Aufgabe 10.
                a = 1
            End If
        End If
    End Sub
#End Region
#Region "Auswerteprozeduren für Aufgabe 5"
    Private Sub Eintrag20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag20.KeyPress
        'Auswerteprozeduren für Aufgabe 5
        If e.KeyChar = ControlChars.Cr Then
            ' The answer is the single sign character; typing +y² or a spaced + fails the exact
            ' compare.
            If Eintrag20.Text = "+" Then
                MsgBox("Richtig")
                Eintrag20.ReadOnly = True
            ElseIf Eintrag20.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag20.Text = "+"
                Eintrag20.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            End If
        End If
    End Sub
#End Region
#Region "Auswerteprozeduren für Aufgabe 6"
    Private Sub Eintrag25_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag25.KeyPress
        'Auswerteprozeduren für Aufgabe 6
        If e.KeyChar = ControlChars.Cr Then
            ' Spaces are not allowed: x - 3 fails the compare even though it is equal in value.
            If Eintrag25.Text = "x-3" Then
                MsgBox("Richtig")
                Eintrag25.ReadOnly = True
            ElseIf Eintrag25.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag25.Text = "x-3"
                Eintrag25.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If
    End Sub
#End Region
#Region "Auswerteprozeduren für Aufgabe 8"
    Private Sub Eintrag29_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag29.KeyPress
        'Auswerteprozeduren für Aufgabe 8
        If e.KeyChar = ControlChars.Cr Then
            ' 3a+b must be typed without spaces and in this order, so b+3a is marked wrong.
            If Eintrag29.Text = "3a+b" Then
                MsgBox("Richtig")
                Eintrag29.ReadOnly = True
            ElseIf Eintrag29.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag29.Text = "3a+b"
                Eintrag29.ReadOnly = True
                Loesung5b.Visible = True
                Loesung5b.Focus()
            End If
        End If
    End Sub
#End Region
#Region "Auswerteprozeduren für Aufgabe 9"
    Private Sub Eintrag33_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag33.KeyPress
        'Auswerteprozeduren für Aufgabe 9
        If e.KeyChar = ControlChars.Cr Then
            ' Order matters here too: 3+2b is rejected although the factors are equal.
            If Eintrag33.Text = "2b+3" Then
                MsgBox("Richtig")
                Eintrag33.ReadOnly = True
            ElseIf Eintrag33.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag33.Text = "2b+3"
                Eintrag33.ReadOnly = True
                Loesung6a.Visible = True
                Loesung6a.Focus()
            End If
        End If
    End Sub
#End Region
#Region "Auswerteprozeduren für Aufgabe 10"
    Private Sub Eintrag37_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag37.KeyPress
        'Auswerteprozeduren für Aufgabe 10
        If e.KeyChar = ControlChars.Cr Then
            ' The answer is just the common factor b, because the task text already contains (2 -
            ' 3b)(2 - 3b).
            If Eintrag37.Text = "b" Then
                MsgBox("Richtig")
                Eintrag37.ReadOnly = True
            ElseIf Eintrag37.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag37.Text = "b"
                Eintrag37.ReadOnly = True
                Loesung6c.Visible = True
                Loesung6c.Focus()
                ' Of the ten checks, only the Aufgabe 1, 4 and 10 handlers set a.
                a = 1
            End If
        End If
    End Sub
#End Region
#Region "Lösungsprozeduren"
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        ' Each solution link passes the address of a worked-solution PDF to Process.Start. Link
        ' number N maps to task 15 + N with its letter suffix kept, e.g. Loesung1 to Aufgabe16 and
        ' Loesung6c to Aufgabe21c.
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe16.pdf")
    End Sub
    Private Sub Loesung1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1a.Click
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe16a.pdf")
    End Sub
    Private Sub Loesung1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1b.Click
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe16b.pdf")
    End Sub
    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe17.pdf")
    End Sub
    Private Sub Loesung2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2a.Click
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe17a.pdf")
    End Sub
    Private Sub Loesung2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2b.Click
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe17b.pdf")
    End Sub
    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe18.pdf")
    End Sub
    ''' <summary>
    ''' The Handles clause binds this handler to Loesung3a, so the method name plays no part in
    ''' which control triggers it; it opens task 18a.
    ''' </summary>
    Private Sub Loesunga3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3a.Click
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe18a.pdf")
    End Sub
    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe19.pdf")
    End Sub
    Private Sub Loesung4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4a.Click
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe19a.pdf")
    End Sub
    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe20.pdf")
    End Sub
    Private Sub Loesung5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5a.Click
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe20a.pdf")
    End Sub
    Private Sub Loesung5b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5b.Click
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe20b.pdf")
    End Sub
    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe21.pdf")
    End Sub
    Private Sub Loesung6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6a.Click
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe21a.pdf")
    End Sub

    Private Sub Loesung6b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6b.Click
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe21b.pdf")
    End Sub
    Private Sub Loesung6c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6c.Click
        ' Loesung6c is shown in this class only by the wrong-answer branch of Eintrag37_KeyPress,
        ' so the PDF for task 21c is reachable only after a wrong entry there.
        Process.Start("https://www.uebungsportal.example/Zahlen/Zahlen_Aufgabe21c.pdf")
    End Sub
#End Region
#Region "Nicht benötigte Prozeduren"
    Private Sub Eintrag3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    End Sub
    Private Sub Eintrag14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    End Sub
    Private Sub Eintrag13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    End Sub
#End Region

End Class
