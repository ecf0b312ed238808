Option Compare Text

Public Class FormQosma

    Private Sub TextKeleme_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextKeleme.TextChanged
        Dim testVar As Object
        ' The segment before the first "@" fills TextBoxEnced, the next segment fills TextBox2.
        testVar = Split(ConvertAll(Join(TextKeleme.Lines, vbCrLf)), "@")
        TextBoxEnced.Text = testVar(0)
        TextBox2.Text = testVar(1)
    End Sub
End Class
