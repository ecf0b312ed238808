''' <summary>
''' Shows the application's title followed by its version number when the form loads.
''' </summary>
Public Class FormAbout

    Private Sub FormAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelTitle.Text = My.Application.Info.Title & " " & My.Application.Info.Version.ToString
    End Sub
End Class
