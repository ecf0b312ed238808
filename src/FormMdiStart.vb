''' <summary>
''' Acts as the MDI container: each menu handler, and Load, creates a new child form, attaches it
''' with MdiParent, shows it, then sizes it from the parent's current size and pins it to the
''' top-left corner. Every click opens another instance even if one is already open, and the
''' Arashdirma and KelmeDuzetme entries as well as Load all open FormHeca.
''' </summary>
Public Class FormMdiStart

    Private Sub ArashdirmaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArashdirmaToolStripMenuItem.Click
        Dim fArasdirma As New FormHeca
        ' MdiParent is set before Show so the child opens inside the container rather than as a
        ' separate top-level window.
        fArasdirma.MdiParent = Me
        fArasdirma.Show()
        ' Size is read from the parent at click time, e.g. a 1024x768 parent gives a 1009x683
        ' child; resizing the parent later does not update it.
        fArasdirma.Width = Me.Width - 15
        fArasdirma.Height = Me.Height - 85
        fArasdirma.Top = 0
        fArasdirma.Left = 0
    End Sub

    Private Sub RecordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecordToolStripMenuItem.Click
        Dim fRecord As New FormRecord
        fRecord.MdiParent = Me
        fRecord.Show()
        fRecord.Width = Me.Width - 15
        fRecord.Height = Me.Height - 85
        fRecord.Top = 0
        fRecord.Left = 0
    End Sub

    Private Sub HecalarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HecalarToolStripMenuItem.Click
        Dim fHecalar As New FormHecalar
        fHecalar.MdiParent = Me
        fHecalar.Show()
        fHecalar.Width = Me.Width - 15
        fHecalar.Height = Me.Height - 85
        fHecalar.Top = 0
        fHecalar.Left = 0
    End Sub

    Private Sub FormMdiStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Repeats the Arashdirma handler so a FormHeca child is already open at startup.
        Dim fArasdirma As New FormHeca
        fArasdirma.MdiParent = Me
        fArasdirma.Show()
        fArasdirma.Width = Me.Width - 15
        fArasdirma.Height = Me.Height - 85
        fArasdirma.Top = 0
        fArasdirma.Left = 0
    End Sub

    Private Sub QosmaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QosmaToolStripMenuItem.Click
        Dim fQosma As New FormQosma
        fQosma.MdiParent = Me
        fQosma.Show()
        fQosma.Width = Me.Width - 15
        fQosma.Height = Me.Height - 85
        fQosma.Top = 0
        fQosma.Left = 0
    End Sub

    Private Sub DeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeToolStripMenuItem.Click
        Dim fDinle As New FormDinle
        fDinle.MdiParent = Me
        fDinle.Show()
        fDinle.Width = Me.Width - 15
        fDinle.Height = Me.Height - 85
        fDinle.Top = 0
        fDinle.Left = 0
    End Sub

    Private Sub KelmeDuzetmeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KelmeDuzetmeToolStripMenuItem.Click
        Dim fHeca As New FormHeca
        fHeca.MdiParent = Me
        fHeca.Show()
        fHeca.Width = Me.Width - 15
        fHeca.Height = Me.Height - 85
        fHeca.Top = 0
        fHeca.Left = 0
    End Sub

End Class
