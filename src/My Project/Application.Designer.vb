Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TurkSpeak.FormMdiStart
        End Sub

    End Class

End Namespace
