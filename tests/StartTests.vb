<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    ''' <summary>
    ''' Last is used because a menu can open another FormHeca while one is already open.
    ''' </summary>
    Private Shared Function OpenChild(Of T As Form)(ByVal main As FormMdiStart, ByVal item As ToolStripMenuItem) As T
        item.PerformClick()
        Application.DoEvents()
        Return main.MdiChildren.OfType(Of T)().Last()
    End Function

    <Fact>
    Public Sub StartOpensResearchScreenAndMenusOpenTheirForms()
        Using main As New FormMdiStart
            main.Show()
            Application.DoEvents()
            ' Showing the parent opens a FormHeca by itself.
            Assert.IsType(Of FormHeca)(Assert.Single(main.MdiChildren))

            OpenChild(Of FormHeca)(main, main.ArashdirmaToolStripMenuItem)
            OpenChild(Of FormRecord)(main, main.RecordToolStripMenuItem)
            OpenChild(Of FormQosma)(main, main.QosmaToolStripMenuItem)
            OpenChild(Of FormHeca)(main, main.KelmeDuzetmeToolStripMenuItem)
            OpenChild(Of FormHecalar)(main, main.HecalarToolStripMenuItem)
            OpenChild(Of FormDinle)(main, main.DeToolStripMenuItem)
            ' The startup form plus six menu clicks makes seven, so each click opens a new form
            ' even when its type is already open.
            Assert.Equal(7, main.MdiChildren.Length)

            main.MdiChildren.OfType(Of FormHeca)().First().AboutToolStripMenuItem.PerformClick()
            Application.DoEvents()
            ' FormAbout is not an MDI child, so it is found through Application.OpenForms.
            Dim about As FormAbout = Application.OpenForms.OfType(Of FormAbout)().Single()
            Assert.StartsWith("TurkSpeak 1.0", about.LabelTitle.Text)
            about.Close()
        End Using
    End Sub

End Class
