<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMdiStart
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMdiStart))
        Me.MenuStripMaster = New System.Windows.Forms.MenuStrip()
        Me.BaslanisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArashdirmaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HecalarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QosmaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStripMaster = New System.Windows.Forms.StatusStrip()
        Me.KelmeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KelmeDuzetmeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStripMaster.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStripMaster
        '
        Me.MenuStripMaster.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BaslanisToolStripMenuItem, Me.DeToolStripMenuItem, Me.KelmeToolStripMenuItem})
        Me.MenuStripMaster.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripMaster.Name = "MenuStripMaster"
        Me.MenuStripMaster.Size = New System.Drawing.Size(292, 24)
        Me.MenuStripMaster.TabIndex = 1
        Me.MenuStripMaster.Text = "MenuStrip1"
        '
        'BaslanisToolStripMenuItem
        '
        Me.BaslanisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArashdirmaToolStripMenuItem, Me.RecordToolStripMenuItem, Me.HecalarToolStripMenuItem, Me.QosmaToolStripMenuItem})
        Me.BaslanisToolStripMenuItem.Name = "BaslanisToolStripMenuItem"
        Me.BaslanisToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.BaslanisToolStripMenuItem.Text = "Baslanis"
        '
        'ArashdirmaToolStripMenuItem
        '
        Me.ArashdirmaToolStripMenuItem.Name = "ArashdirmaToolStripMenuItem"
        Me.ArashdirmaToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.ArashdirmaToolStripMenuItem.Text = "Arashdirma"
        '
        'RecordToolStripMenuItem
        '
        Me.RecordToolStripMenuItem.Name = "RecordToolStripMenuItem"
        Me.RecordToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.RecordToolStripMenuItem.Text = "Record"
        '
        'HecalarToolStripMenuItem
        '
        Me.HecalarToolStripMenuItem.Name = "HecalarToolStripMenuItem"
        Me.HecalarToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.HecalarToolStripMenuItem.Text = "Hecalar"
        '
        'QosmaToolStripMenuItem
        '
        Me.QosmaToolStripMenuItem.Name = "QosmaToolStripMenuItem"
        Me.QosmaToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.QosmaToolStripMenuItem.Text = "Qosma"
        '
        'DeToolStripMenuItem
        '
        Me.DeToolStripMenuItem.Name = "DeToolStripMenuItem"
        Me.DeToolStripMenuItem.Size = New System.Drawing.Size(32, 20)
        Me.DeToolStripMenuItem.Text = "De"
        '
        'StatusStripMaster
        '
        Me.StatusStripMaster.Location = New System.Drawing.Point(0, 244)
        Me.StatusStripMaster.Name = "StatusStripMaster"
        Me.StatusStripMaster.Size = New System.Drawing.Size(292, 22)
        Me.StatusStripMaster.TabIndex = 3
        Me.StatusStripMaster.Text = "StatusStrip1"
        '
        'KelmeToolStripMenuItem
        '
        Me.KelmeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KelmeDuzetmeToolStripMenuItem})
        Me.KelmeToolStripMenuItem.Name = "KelmeToolStripMenuItem"
        Me.KelmeToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.KelmeToolStripMenuItem.Text = "Kelme"
        '
        'KelmeDuzetmeToolStripMenuItem
        '
        Me.KelmeDuzetmeToolStripMenuItem.Name = "KelmeDuzetmeToolStripMenuItem"
        Me.KelmeDuzetmeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.KelmeDuzetmeToolStripMenuItem.Text = "Kelme Duzetme"
        '
        'FormMdiStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.StatusStripMaster)
        Me.Controls.Add(Me.MenuStripMaster)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "FormMdiStart"
        Me.Text = "FormMdiStart"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStripMaster.ResumeLayout(False)
        Me.MenuStripMaster.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStripMaster As System.Windows.Forms.MenuStrip
    Friend WithEvents BaslanisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArashdirmaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStripMaster As System.Windows.Forms.StatusStrip
    Friend WithEvents HecalarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QosmaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KelmeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KelmeDuzetmeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
