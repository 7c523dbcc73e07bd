' Turns a Windows Forms page into a set of word problems that a learner unlocks one at a time.
' Clicking a task button writes the problem text into its label and disables that button. For
' tasks 31, 33, 35 and 37 it then shows the solution button at once. For tasks 32, 34, 36 and 38
' it shows an entry box instead; that box's KeyPress handler checks the typed answer on Enter and
' reveals the solution button only after a wrong answer. Solution buttons open a PDF through the
' shell, and two labels switch to other forms.
Imports System.Security 'Rechner
Imports System.Runtime.InteropServices 'Rechner
Imports System.ComponentModel 'Rechner

Public Class Zahlen06
    ''' <summary>
    ''' Holds the calculator process from the last Rechner_Click so that its window handle can be
    ''' read once the process is ready.
    ''' </summary>
    Dim p As Process 'Rechner
    ''' <summary>
    ''' Flag bits for SetWindowPos; combined they make the call ignore the X, Y, cx and cy
    ''' arguments, so only the z-order changes.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1 'Rechner
    Public Const SWP_NOMOVE As Integer = &H2  'Rechner
    Dim a As Integer


    ''' <summary>
    ''' Odd-numbered tasks have no entry box, so the solution button is shown straight away and gets
    ''' focus.
    ''' </summary>
    Private Sub Aufgabe31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe31.Click
        Text1.Text = "Ein Transporter wiegt unbeladen 1623 kg und hat ein zulässiges Gesamtgewicht von 2 t 60 kg." & vbLf & "Eine Familie bepackt ihn mit Koffern zu 98 kg, Kleidung zu 28 kg, Proviant zu 135 kg, einem " & vbLf & "Buggy zu 7000 g und Handgepäck zu 14 kg. " & vbLf & "Wie viel kg darf die Familie höchstens wiegen? "
        ' Disabling the button means each problem text is written only once per opening of the
        ' form.
        Aufgabe31.Enabled = False
        Loesung1.Visible = True
        Loesung1.Focus()
    End Sub

    ''' <summary>
    ''' Expected answer 1: 2×4,50 + 2 + 5×1,20 + 2,80 = 19,80 €, so the change should be 0,20 €, and
    ''' 1,20 − 0,20 = 1 € was given out wrongly.
    ''' </summary>
    Private Sub Aufgabe32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe32.Click
        Text2.Text = "Sie kaufen zwei Bücher zu je 4,50 €, eine Flasche Mineralwasser für 2 €," & vbLf & "fünf Tafeln Schokolade zu je 1,20 € und einen Kamm für 2,80 €." & vbLf & "Sie bezahlen mit einem 20 € Schein und bekommen 1,20 € zurück." & vbLf & "Wie viel € wurden falsch herausgegeben?       €. "
        Aufgabe32.Enabled = False
        ' Even-numbered tasks show an entry box instead of the solution, so the learner has to
        ' answer first.
        Eintrag2.Visible = True
        Eintrag2.Focus()
    End Sub

    Private Sub Aufgabe33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe33.Click
        Text3.Text = "Eine Gondel wiegt 3 t. Ihr Gesamtgewicht einschließlich Ladung darf 6 t 500 kg nicht überschreiten." & vbLf & "Vier Maschinen, die 2 t, 1800 kg, 1550 kg und 1300 kg wiegen, sollen transportiert werden." & vbLf & "Wie viel Fahrten sind nötig, wenn 4 Monteure zu je 80 kg mitfahren wollen? "
        Aufgabe33.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
    End Sub

    ''' <summary>
    ''' Expected answer 19,68: tariff A costs 6,56 + 328×0,11 = 42,64 €. Tariff B's minutes cost
    ''' 328×0,07 = 22,96 €, which leaves 42,64 − 22,96 = 19,68 € for its base fee.
    ''' </summary>
    Private Sub Aufgabe34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe34.Click
        Text4.Text = "Der Handytarif A kostet 11 Cent pro Minute und hat eine Grundgebühr von 6,56 €." & vbLf & "Handytarif B hat auch eine Grundgebühr, die Minute kostet 7 Cent. " & vbLf & "328 Einheiten sind bei beiden Tarifen gleich teuer." & vbLf & "Wie hoch ist die Grundgebühr von Tarif B?                €."
        Aufgabe34.Enabled = False
        Eintrag4.Visible = True
        Eintrag4.Focus()
    End Sub

    Private Sub Aufgabe35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe35.Click
        Text5.Text = "Eine Buche erzeugt pro Stunde 2 kg Sauerstoff. Ein Düsenflugzeug verbraucht" & vbLf & "pro Minute 600 kg Sauerstoff." & vbLf & "Wie viele Buchen braucht man, um den von einem Flugzeug verbrauchten Sauerstoff" & vbLf & "wieder zu erzeugen? "
        Aufgabe35.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
    End Sub

    ''' <summary>
    ''' Expected answer 5,10: 30 seats per row give 300×4 + 150×5 + 150×5,50 + 150×7 = 3825 € of
    ''' takings, spread over 750 seats.
    ''' </summary>
    Private Sub Aufgabe36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe36.Click
        Text6.Text = "Ein Kino verlangt für Reihe 1 - 10 4 €, für Reihe 11 - 15 5 €," & vbLf & "für Reihe 16 - 20 5,50 € und für Reihe 21 - 25 7  €." & vbLf & "Für eine Sonderveranstaltung soll ein Einheitspreis verlangt werden." & vbLf & "Wie hoch müsste der sein, wenn das Kino voll besetzt ist, jede Reihe " & vbLf & "30 Sitzplätze hat und die Einnahmen gleich hoch sein sollen?             €."
        Aufgabe36.Enabled = False
        Eintrag6.Visible = True
        Eintrag6.Focus()
    End Sub

    Private Sub Aufgabe37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe37.Click
        Text7.Text = "30 000 Wassertropfen ergeben 1 l Wasser." & vbLf & "Aus einem undichten Hahn tropft 1 Tropfen pro Sekunde." & vbLf & "Wie viel 1 l Flaschen kann man füllen, wenn der Hahn 1 Jahr (360 Tage)" & vbLf & "ununterbrochen tropft?"
        Aufgabe37.Enabled = False
        Loesung7.Visible = True
        Loesung7.Focus()
    End Sub

    ''' <summary>
    ''' Expected answer for part b is 0,10: 4,20 + 1,40 = 5,60 € a week is 0,80 € a day, and saving
    ''' 0,70 € leaves 0,10 €. This task's entry box is Eintrag9 and its solution button is Loesung8,
    ''' not numbers matching 38.
    ''' </summary>
    Private Sub Aufgabe38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe38.Click
        Text8.Text = "a) Ein Junge erhält jede Woche 4,20 € Taschengeld von den Eltern " & vbLf & "und 1,40 € von seiner Oma. 70 Cent davon spart er. Vom Rest gibt" & vbLf & "er täglich gleich viel aus. Wie viel € gibt er jeden Tag aus? 0,70 €." & vbLf & "b) Ein anderer erhält auch 4,20 € von seinen Eltern und 1,40 € von seiner " & vbLf & "Oma, spart aber täglich 70 Cent. Wie viel kann er täglich ausgeben?             €"
        Aufgabe38.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Shows the Zahlen07 form through its default instance before closing this one, so the learner
    ''' moves on to that page.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Zahlen07.Visible() = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same pattern as Label4_Click, but the target is the Zahlen0 form.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Zahlen0.Visible() = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Win32 SetWindowPos from user32, used here only to change a window's z-order.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)> _
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    End Function

    'Rechner
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Starts the Windows calculator as a separate process.
        p = Process.Start("calc.exe")

        ' Blocks until the calculator is ready for input; before that, MainWindowHandle may not
        ' yet refer to its window.
        p.WaitForInputIdle()
        ' An insert-after handle of −1 is HWND_TOPMOST, which keeps the calculator above other
        ' windows while the learner works the problems.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), _
                     0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
    End Sub
    'Rechner

    Private Sub Eintrag2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag2.KeyPress
        ' Only the Enter key triggers a check; other keys fall through, and the text box handles
        ' them as normal typing.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' The check is an exact string match, so forms such as " 1" or "1,0" count as wrong.
            If Eintrag2.Text = ("1") Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True
            ElseIf Eintrag2.Text = ("") Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' After a wrong answer the correct value is filled in and locked, and the solution
                ' link appears. A correct answer locks the box but leaves the solution hidden.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag2.Text = ("1")
                Eintrag2.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag4.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' Answers use a decimal comma and exactly two decimals, so "19.68" or "19,680" are
            ' treated as wrong.
            If Eintrag4.Text = ("19,68") Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
            ElseIf Eintrag4.Text = ("") Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag4.Text = ("19,68")
                Eintrag4.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag6.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' The trailing zero is required: "5,1" does not match "5,10".
            If Eintrag6.Text = ("5,10") Then
                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
            ElseIf Eintrag6.Text = ("") Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag6.Text = ("5,10")
                Eintrag6.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' Only part b is checked here, because part a's answer, 0,70 €, is already given in
            ' the task text.
            If Eintrag9.Text = ("0,10") Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            ElseIf Eintrag9.Text = ("") Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = ("0,10")
                Eintrag9.ReadOnly = True
                ' A wrong answer to task 38 reveals Loesung8, which opens the sheet for task 38.
                Loesung8.Visible = True
                Loesung8.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Passing a web address to Process.Start lets the shell open the PDF in the default handler.
    ''' Each Loesung button opens the sheet for its own task number.
    ''' </summary>
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        Process.Start("https://www.loesungsblaetter.example/Zahlen/Zahlen_Aufgabe31.pdf")
    End Sub

    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        Process.Start("https://www.loesungsblaetter.example/Zahlen/Zahlen_Aufgabe32.pdf")
    End Sub

    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        Process.Start("https://www.loesungsblaetter.example/Zahlen/Zahlen_Aufgabe33.pdf")
    End Sub

    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        Process.Start("https://www.loesungsblaetter.example/Zahlen/Zahlen_Aufgabe34.pdf")
    End Sub

    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        Process.Start("https://www.loesungsblaetter.example/Zahlen/Zahlen_Aufgabe35.pdf")
    End Sub

    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        Process.Start("https://www.loesungsblaetter.example/Zahlen/Zahlen_Aufgabe36.pdf")
    End Sub

    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        Process.Start("https://www.loesungsblaetter.example/Zahlen/Zahlen_Aufgabe37.pdf")
    End Sub

    ''' <summary>
    ''' Loesung8 is the last solution button, and it is reached only through the Eintrag9 check.
    ''' </summary>
    Private Sub Loesung8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8.Click
        Process.Start("https://www.loesungsblaetter.example/Zahlen/Zahlen_Aufgabe38.pdf")
    End Sub

End Class
