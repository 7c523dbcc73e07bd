Imports RechnenmitZundV_neu

Public Class TaskTests

    <Fact>
    Public Sub AufgabeRevealsItsTaskWithItsAnswerBoxOrLoesungButton()
        Using page1 As New Zahlen0()
            page1.Show()
            ' Clicking Aufgabe1 must put the task into Text1, disable the button and show the
            ' Eintrag1 answer box, while Loesung1 stays hidden.
            Pages.Click(page1.Aufgabe1)
            Assert.Equal("(-3) + (+2) – (+5) – (-11) + (-6)                    Ergebnis:", page1.Text1.Text)
            Assert.False(page1.Aufgabe1.Enabled)
            Assert.True(page1.Eintrag1.Visible)
            Assert.False(page1.Loesung1.Visible)
            ' Aufgabe1a is the other kind of task: it shows its Loesung1a button instead of an
            ' answer box.
            Pages.Click(page1.Aufgabe1a)
            Assert.Equal("418 – (69 – 83) + (116 – 327)                     ", page1.Text1a.Text)
            Assert.False(page1.Aufgabe1a.Enabled)
            Assert.True(page1.Loesung1a.Visible)
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(Zahlen01), "Aufgabe6a", "Text2a", "[(+ 7r³ s³ t³) : (- 14r² s t )] = --------")>
    <InlineData(GetType(Zahlen02), "Aufgabe11", "Text2", "= x²         xz - y² + z²")>
    <InlineData(GetType(Zahlen02), "Aufgabe14a", "Text5a", "+ 2km         lm + 2kn + 2ln + 2mn")>
    <InlineData(GetType(Zahlen04), "Aufgabe24", "Text4", "    25a² -             - 4b²")>
    Public Sub RevealedTaskAgreesWithItsAnswer(page As Type, aufgabe As String, text As String, part As String)
        ' Each case makes a fresh page from its type and finds controls by name, searching nested
        ' containers too, since the names differ per page.
        Using form = DirectCast(Activator.CreateInstance(page), Form)
            form.Show()
            Pages.Click(form.Controls.Find(aufgabe, True)(0))
            ' Contains checks only a fragment, so the rest of the text, spacing included, may
            ' differ.
            Assert.Contains(part, form.Controls.Find(text, True)(0).Text)
        End Using
    End Sub

    ''' <summary>
    ''' Enter with the right answer locks the box. An empty box only warns. A wrong answer is
    ''' replaced by -1 and locked, and Loesung1 is shown. Any other key opens no message and leaves
    ''' the text as typed.
    ''' </summary>
    <Theory>
    <InlineData("-1", vbCr, "Richtig", "-1", True, False)>
    <InlineData("", vbCr, "Bitte eíne Eingabe machen!", "", False, False)>
    <InlineData("5", vbCr, "Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", "-1", True, True)>
    <InlineData("5", "5", Nothing, "5", False, False)>
    Public Sub OnlyEnterChecksTheAnswer(typed As String, key As Char, message As String, textAfter As String, locked As Boolean, loesungShown As Boolean)
        Using page1 As New Zahlen0()
            page1.Show()
            Pages.Click(page1.Aufgabe1)
            ' The text is set directly, so the key press that follows is the only keystroke the
            ' box receives.
            page1.Eintrag1.Text = typed
            ' MessageShownBy returns Nothing when no message box opens, which matches the last
            ' case's expected message.
            Assert.Equal(message, Pages.MessageShownBy(Sub() Pages.Press(page1.Eintrag1, key)))
            Assert.Equal(textAfter, page1.Eintrag1.Text)
            Assert.Equal(locked, page1.Eintrag1.ReadOnly)
            Assert.Equal(loesungShown, page1.Loesung1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LoesungHandsItsPdfAddressToTheSystem()
        ' Mono runs an executable that stands at the address's path under the working directory,
        ' with that path as its $0.
        Dim address = "https://www.rechenhilfe.example/Zahlen/Zahlen_Aufgabe1a.pdf"
        ' A random temp folder keeps the fake program and its record apart from other runs.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim recorder = IO.Path.Combine(folder, address.Replace("//", "/"))
        Dim record = IO.Path.Combine(folder, "opened")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(recorder))
        ' The script writes its $0 under a temporary name and then renames it, so the polling loop
        ' never reads a half-written record.
        IO.File.WriteAllText(recorder, "#!/bin/sh" & vbLf & "printf %s ""$0"" > '" & record & ".new' && mv '" & record & ".new' '" & record & "'" & vbLf)
        Process.Start("chmod", "+x """ & recorder & """").WaitForExit()
        Dim before = Environment.CurrentDirectory
        Using page1 As New Zahlen0()
            Try
                ' The working directory is switched inside Try, so Finally restores it before the
                ' folder is deleted.
                Environment.CurrentDirectory = folder
                page1.Show()
                Pages.Click(page1.Aufgabe1a)
                page1.Loesung1a.PerformClick()
                Dim deadline = DateTime.Now.AddSeconds(10)
                While Not IO.File.Exists(record) AndAlso DateTime.Now < deadline
                    Threading.Thread.Sleep(100)
                End While
                ' The expected value is the folder joined to the unchanged address, as the script
                ' receives it in $0.
                Assert.Equal(folder & "/" & address, IO.File.ReadAllText(record))
            Finally
                Environment.CurrentDirectory = before
                IO.Directory.Delete(folder, True)
            End Try
        End Using
    End Sub

End Class
