Imports System.Reflection
Imports RechnenmitZundV_neu

Public Class RechnerTests

    <Fact>
    Public Sub RechnerStartsTheCalculator()
        Dim page1 As New Zahlen0()
        Dim calc As Process = Nothing
        Try
            page1.Show()
            ' PerformClick runs the Rechner button's handler, which must store the started process
            ' in the page's private field p, read next by reflection.
            page1.Rechner.PerformClick()
            calc = DirectCast(GetType(Zahlen0).GetField("p", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(page1), Process)
            ' Mono keeps the first name that it reads, from before calc.exe replaced itself with xcalc.
            Dim running = Function() IO.Path.GetFileName(Process.GetProcessById(calc.Id).ProcessName)
            ' Polls every 100 ms for at most 10 seconds, since the name changes only after the
            ' started program replaces itself.
            Dim deadline = DateTime.Now.AddSeconds(10)
            While running() <> "xcalc" AndAlso DateTime.Now < deadline
                Threading.Thread.Sleep(100)
            End While
            Assert.Equal("xcalc", running())
        Finally
            ' Kills the process whether or not the assert passed, so no calculator outlives the
            ' test.
            If calc IsNot Nothing AndAlso Not calc.HasExited Then calc.Kill()
            page1.Close()
        End Try
    End Sub

End Class
