' Rejoins the input lines with CRLF, passes them through ConvertAll, and shows the two
' "@"-separated parts.
Option Compare Text

Public Class FormQosma

    Private Sub TextKeleme_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextKeleme.TextChanged
        Dim Segments As Object
        Segments = Split(ConvertAll(Join(TextKeleme.Lines, vbCrLf)), "@")
        TextBoxEnced.Text = Segments(0)
        TextBox2.Text = Segments(1)
    End Sub
End Class
