Imports RechnenmitZundV_neu

Public Class StartTests

    <Fact>
    Public Sub StartShowsPage1AndRunsOnWhenPage1Closes()
        ' Runs the application object itself, so its startup form and shutdown rule are what get
        ' tested.
        Dim app As New RechnenmitZundV_neu.My.MyApplication()
        Dim seen As New List(Of Form)
        Dim ticks As Integer = 0
        Using timer As New Timer With {.Interval = 200}
            ' First the main form's "mehr ...", which shows page 2 and closes page 1; then whatever
            ' is still open, which must be page 2.
            AddHandler timer.Tick,
                Sub()
                    ticks += 1
                    Dim open = Application.OpenForms.Cast(Of Form)().ToList()
                    ' Each tick records the first open form: seen(0) comes from tick one and
                    ' seen(1) from tick two.
                    If open.Count > 0 Then seen.Add(open(0))
                    If ticks = 1 Then
                        Pages.Click(DirectCast(open(0), Zahlen0).Label22)
                    Else
                        ' Closing every remaining form ends Run. Had the application stopped when
                        ' page 1 closed, Run would return before a second tick, and seen(1) would
                        ' be missing.
                        open.ForEach(Sub(f) f.Close())
                    End If
                End Sub
            timer.Start()
            app.Run(New String() {})
        End Using
        Assert.IsType(Of Zahlen0)(seen(0))
        Assert.IsType(Of Zahlen01)(seen(1))
    End Sub

End Class
