Imports System.Reflection
Imports RechnenmitZundV_neu

Public Class RechnerTests

    <Fact>
    Public Sub RechnerStartsTheCalculator()
        Dim page1 As New Zahlen0()
        Dim calc As Process = Nothing
        Try
            page1.Show()
            page1.Rechner.PerformClick()
            calc = DirectCast(GetType(Zahlen0).GetField("p", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(page1), Process)
            Dim deadline = DateTime.Now.AddSeconds(10)
            While IO.Path.GetFileName(calc.ProcessName) <> "xcalc" AndAlso Not calc.HasExited AndAlso DateTime.Now < deadline
                Threading.Thread.Sleep(100)
            End While
            Assert.Equal("xcalc", IO.Path.GetFileName(calc.ProcessName))
        Finally
            If calc IsNot Nothing AndAlso Not calc.HasExited Then calc.Kill()
            page1.Close()
        End Try
    End Sub

End Class
