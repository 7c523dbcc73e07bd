Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            ' Every page shows the next one and then closes itself, so the program ends only when
            ' the last page is closed.
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RechnenmitZundV_neu.Zahlen0
        End Sub

    End Class

End Namespace
