''' <summary>
''' Shows a set of arithmetic word problems, each started by its own Aufgabe button. A click writes
''' the problem text into its label and disables the button so it fires only once. It then reveals
''' either a solution link or an answer box and moves focus there. Pressing Enter in an answer box
''' compares the text with a fixed string. A wrong answer is overwritten with the expected value,
''' the box is locked, and the matching solution link is shown. Solution links open a PDF per
''' problem in an external process.
''' </summary>
Public Class Zahlen07

    Private Sub Aufgabe39_Click(sender As Object, e As EventArgs) Handles Aufgabe39.Click

        Text1.Text = "Zwei Kinder pflücken Erdbeeren. Das erste hat 4,2 kg gepflückt und isst" & vbLf &
                     "700 g selbst. Das zweite pflückt 1,4 kg. Das erste verteilt den Rest, " & vbLf &
                     "das zweite alles an 7 Freunde." & vbLf &
                     "Wie viel g bekommt jeder Freund?"

        ' Disabling the button keeps a second click from re-running the setup, including the reset
        ' of a in the later handlers.
        Aufgabe39.Enabled = False
        Loesung1.Visible = True
        ' Aufgabe39 has no answer box, so the solution link is offered straight away.
        Loesung1.Focus()

    End Sub

    Private Sub Aufgabe40_Click(sender As Object, e As EventArgs) Handles Aufgabe40.Click

        Text2.Text = "Ein rechteckiges Waldstück ist 4,4 km lang und 1,4 km breit." & vbLf &
                     "Die Wege in dem Wald überdecken eine Fläche von 70 ha." & vbLf &
                     "7 Wölfe haben sich die Restfläche gleichmäßig aufgeteilt." & vbLf &
                     "Wie viel m² entfallen auf jeden Wolf?                   m²."

        Aufgabe40.Enabled = False
        Eintrag2.Visible = True
        ' Focus goes to the answer box so the user can type at once and confirm with Enter.
        Eintrag2.Focus()

    End Sub

    Private Sub Aufgabe41_Click(sender As Object, e As EventArgs) Handles Aufgabe41.Click

        Text3.Text = "Ein Kunde kauft einen Fernseher, Listenpreis 597,60 €. Ein Drittel " & vbLf &
                     "lässt der Verkäufer nach, da der Fernseher einen Kratzer hat. " & vbLf &
                     "Der Kunde zahlt 30 % vom Restpreis als Anzahlung, das " & vbLf &
                     "übrige in 16 Monatsraten." & vbLf &
                     "Wie hoch ist eine Monatsrate in €?"

        Aufgabe41.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()

    End Sub

    Private Sub Aufgabe42_Click(sender As Object, e As EventArgs) Handles Aufgabe42.Click

        Text4.Text = "Eine Betonmischung besteht aus 1/5 Zement, 2/5 Sand, 2/7 Kies, der Rest ist Wasser." & vbLf &
                     vbLf &
                     "a) Wie viel kg Sand benötigt man für 3,5 t Beton?             kg." & vbLf &
                     vbLf &
                     "b) Wie viel l Wasser gehören in die Mischung? 400 l. "

        Aufgabe42.Enabled = False
        Eintrag4.Visible = True
        Eintrag4.Focus()
        ' a is cleared each time this problem is opened; only a wrong answer in Eintrag4 sets it
        ' to 1.
        a = 0

    End Sub

    Private Sub Aufgabe43_Click(sender As Object, e As EventArgs) Handles Aufgabe43.Click

        Text5.Text = "Eine Einzelfahrkarte kostet 2,70 €, eine 4-Fahrten-Karte 10,20 €, " & vbLf &
                     "eine Wochenkarte 24,10 € und eine Monatskarte (30 Tage)  75 €." & vbLf &
                     "a) Wie teuer ist eine Einzelfahrt bei einer 4-Fahrten-Karte?" & vbLf & vbLf &
                     "b) Wie teuer ist eine Einzelfahrt, wenn man mit einer Wochenkarte 11mal fährt?" & vbLf & vbLf &
                     "c) Ab wie viel Fahrten lohnt sich eine Monatskarte?"

        Aufgabe43.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
        ' a is shared with Aufgabe42, so opening either problem resets the same flag to 0.
        a = 0
    End Sub

    Private Sub Aufgabe44_Click(sender As Object, e As EventArgs) Handles Aufgabe44.Click

        Text6.Text = "Ein Telefonanschluss kostet 18,60 € Grundgebühr." & vbLf &
                     "1 Einheit Cityverbindung kostet 0,0259 €." & vbLf &
                     "1 Einheit Deutschlandverbindung kostet 0,039 €." & vbLf &
                     "1 Einheit Mobilfunk kostet 0,1943 €." & vbLf &
                     "Der Kunde hat 70 Einheiten City, 16 Deutschland und 19 Mobil verbraucht." & vbLf &
                     "Wie hoch sind seine Kosten inklusive Mehrwertsteuer in €?                €."

        Aufgabe44.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()
    End Sub


    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

        ' Zahlen0 is made visible before this form closes.
        Zahlen0.Visible = True
        Close()

    End Sub

    ''' <summary>
    ''' Holds the calculator process so its main window handle can be passed to SetWindowPos.
    ''' </summary>
    Dim p As Process
    ''' <summary>
    ''' SetWindowPos flags that ignore the size and position arguments, which is why all four are
    ''' passed as 0.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2


    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        p = Process.Start("calc.exe")
        ' Waits until the calculator can accept input, so that MainWindowHandle refers to its
        ' window when read on the next line.
        p.WaitForInputIdle()
        ' An insert-after handle of -1 is HWND_TOPMOST, so the calculator stays above other
        ' windows with its position and size unchanged.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)


    End Sub
    <System.Runtime.InteropServices.DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)>
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    End Function

    ''' <summary>
    ''' Set to 0 when Aufgabe42 or Aufgabe43 is shown and to 1 when a wrong sand answer is replaced.
    ''' </summary>
    Private a As Integer

    Private Sub Eintrag2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag2.KeyPress

        ' Only Enter triggers a check; other keys reach the text box as normal typing.
        If e.KeyChar = ChrW(Keys.Return) Then

            ' The check is an exact string compare: 4,4 km × 1,4 km = 616 ha, minus 70 ha = 546 ha
            ' = 5.460.000 m², divided by 7 gives 780000. Spaces or thousands separators count as
            ' wrong.
            If Eintrag2.Text = "780000" Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True
            ElseIf Eintrag2.Text = "" Then
                ' Empty input only prompts; the box stays editable and no solution is revealed.
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag2.Text = "780000"
                ' After a wrong answer the box is locked and the solution link for problem 40
                ' appears.
                Eintrag2.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
            End If
        End If

    End Sub

    Private Sub Eintrag4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag4.KeyPress

        If e.KeyChar = ChrW(Keys.Return) Then

            ' Expected sand mass is 2/5 of 3,5 t = 1,4 t = 1400 kg, written without a unit or
            ' separator.
            If Eintrag4.Text = "1400" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
            ElseIf Eintrag4.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag4.Text = "1400"
                Eintrag4.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
                ' Records that the sand answer had to be replaced.
                a = 1
            End If
        End If

    End Sub

    Private Sub Eintrag9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag9.KeyPress

        If e.KeyChar = ChrW(Keys.Return) Then

            ' Net cost is 18,60 + 70 × 0,0259 + 16 × 0,039 + 19 × 0,1943 = 24,7287 €; times 1,19
            ' this is 29,427. Only the comma form 29,43 is accepted, so 29.43 is treated as wrong.
            If Eintrag9.Text = "29,43" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = "29,43"
                Eintrag9.ReadOnly = True
                ' The solution link for Eintrag9 is Loesung6, which opens the PDF for problem 44.
                Loesung6.Visible = True
                Loesung6.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Solution link n opens the PDF for problem 38 + n; for example, Loesung4 opens the file for
    ''' Aufgabe42.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        'erstellt einen neuen Task mit URL als Argument, der Standartbrowser wird geöffnet 
        Process.Start("https://www.rechenuebungen.example/Zahlen/Zahlen_Aufgabe39.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        'erstellt einen neuen Task mit URL als Argument, der Standartbrowser wird geöffnet 
        Process.Start("https://www.rechenuebungen.example/Zahlen/Zahlen_Aufgabe40.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        'erstellt einen neuen Task mit URL als Argument, der Standartbrowser wird geöffnet 
        Process.Start("https://www.rechenuebungen.example/Zahlen/Zahlen_Aufgabe41.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        'erstellt einen neuen Task mit URL als Argument, der Standartbrowser wird geöffnet 
        Process.Start("https://www.rechenuebungen.example/Zahlen/Zahlen_Aufgabe42.pdf")
    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        'erstellt einen neuen Task mit URL als Argument, der Standartbrowser wird geöffnet 
        Process.Start("https://www.rechenuebungen.example/Zahlen/Zahlen_Aufgabe43.pdf")
    End Sub

    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        'erstellt einen neuen Task mit URL als Argument, der Standartbrowser wird geöffnet 
        Process.Start("https://www.rechenuebungen.example/Zahlen/Zahlen_Aufgabe44.pdf")
    End Sub

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub
End Class
