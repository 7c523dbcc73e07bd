Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            ' Every page shows the next one and then closes itself, so the program ends only when
            ' the last page is closed.
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        ' Under Mono, the bordered, auto-sized "Aufgabe" labels paint their text only in compatible text rendering.
        Protected Shared ReadOnly Shadows Property UseCompatibleTextRendering() As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RechnenmitZundV_neu.Zahlen0
        End Sub

    End Class

End Namespace
