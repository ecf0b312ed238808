<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDinle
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDinle))
        Me.TextBoxString = New System.Windows.Forms.TextBox
        Me.ButtonE = New System.Windows.Forms.Button
        Me.ButtonS = New System.Windows.Forms.Button
        Me.ButtonC = New System.Windows.Forms.Button
        Me.ButtonG = New System.Windows.Forms.Button
        Me.ButtonO = New System.Windows.Forms.Button
        Me.ButtonU = New System.Windows.Forms.Button
        Me.ButtonI = New System.Windows.Forms.Button
        Me.ButtonDinle = New System.Windows.Forms.Button
        Me.TextBoxEnced = New System.Windows.Forms.TextBox
        Me.ButtonStop = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'TextBoxString
        '
        Me.TextBoxString.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxString.Location = New System.Drawing.Point(0, 82)
        Me.TextBoxString.Multiline = True
        Me.TextBoxString.Name = "TextBoxString"
        Me.TextBoxString.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxString.Size = New System.Drawing.Size(724, 188)
        Me.TextBoxString.TabIndex = 0
        '
        'ButtonE
        '
        Me.ButtonE.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonE.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonE.Image = CType(resources.GetObject("ButtonE.Image"), System.Drawing.Image)
        Me.ButtonE.Location = New System.Drawing.Point(344, 2)
        Me.ButtonE.Name = "ButtonE"
        Me.ButtonE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonE.Size = New System.Drawing.Size(56, 56)
        Me.ButtonE.TabIndex = 28
        Me.ButtonE.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonE.UseVisualStyleBackColor = False
        '
        'ButtonS
        '
        Me.ButtonS.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonS.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonS.Image = CType(resources.GetObject("ButtonS.Image"), System.Drawing.Image)
        Me.ButtonS.Location = New System.Drawing.Point(286, 3)
        Me.ButtonS.Name = "ButtonS"
        Me.ButtonS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonS.Size = New System.Drawing.Size(56, 56)
        Me.ButtonS.TabIndex = 27
        Me.ButtonS.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonS.UseVisualStyleBackColor = False
        '
        'ButtonC
        '
        Me.ButtonC.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonC.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonC.Image = CType(resources.GetObject("ButtonC.Image"), System.Drawing.Image)
        Me.ButtonC.Location = New System.Drawing.Point(230, 3)
        Me.ButtonC.Name = "ButtonC"
        Me.ButtonC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonC.Size = New System.Drawing.Size(56, 56)
        Me.ButtonC.TabIndex = 26
        Me.ButtonC.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonC.UseVisualStyleBackColor = False
        '
        'ButtonG
        '
        Me.ButtonG.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonG.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonG.Image = CType(resources.GetObject("ButtonG.Image"), System.Drawing.Image)
        Me.ButtonG.Location = New System.Drawing.Point(174, 3)
        Me.ButtonG.Name = "ButtonG"
        Me.ButtonG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonG.Size = New System.Drawing.Size(56, 56)
        Me.ButtonG.TabIndex = 25
        Me.ButtonG.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonG.UseVisualStyleBackColor = False
        '
        'ButtonO
        '
        Me.ButtonO.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonO.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonO.Image = CType(resources.GetObject("ButtonO.Image"), System.Drawing.Image)
        Me.ButtonO.Location = New System.Drawing.Point(118, 3)
        Me.ButtonO.Name = "ButtonO"
        Me.ButtonO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonO.Size = New System.Drawing.Size(56, 56)
        Me.ButtonO.TabIndex = 24
        Me.ButtonO.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonO.UseVisualStyleBackColor = False
        '
        'ButtonU
        '
        Me.ButtonU.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonU.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonU.Image = CType(resources.GetObject("ButtonU.Image"), System.Drawing.Image)
        Me.ButtonU.Location = New System.Drawing.Point(62, 3)
        Me.ButtonU.Name = "ButtonU"
        Me.ButtonU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonU.Size = New System.Drawing.Size(56, 56)
        Me.ButtonU.TabIndex = 23
        Me.ButtonU.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonU.UseVisualStyleBackColor = False
        '
        'ButtonI
        '
        Me.ButtonI.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonI.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonI.Image = CType(resources.GetObject("ButtonI.Image"), System.Drawing.Image)
        Me.ButtonI.Location = New System.Drawing.Point(6, 3)
        Me.ButtonI.Name = "ButtonI"
        Me.ButtonI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonI.Size = New System.Drawing.Size(56, 56)
        Me.ButtonI.TabIndex = 22
        Me.ButtonI.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonI.UseVisualStyleBackColor = False
        '
        'ButtonDinle
        '
        Me.ButtonDinle.Location = New System.Drawing.Point(421, 3)
        Me.ButtonDinle.Name = "ButtonDinle"
        Me.ButtonDinle.Size = New System.Drawing.Size(139, 55)
        Me.ButtonDinle.TabIndex = 29
        Me.ButtonDinle.Text = "Dinle"
        Me.ButtonDinle.UseVisualStyleBackColor = True
        '
        'TextBoxEnced
        '
        Me.TextBoxEnced.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxEnced.Location = New System.Drawing.Point(0, 279)
        Me.TextBoxEnced.Multiline = True
        Me.TextBoxEnced.Name = "TextBoxEnced"
        Me.TextBoxEnced.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxEnced.Size = New System.Drawing.Size(724, 147)
        Me.TextBoxEnced.TabIndex = 30
        '
        'ButtonStop
        '
        Me.ButtonStop.Location = New System.Drawing.Point(603, 58)
        Me.ButtonStop.Name = "ButtonStop"
        Me.ButtonStop.Size = New System.Drawing.Size(75, 23)
        Me.ButtonStop.TabIndex = 31
        Me.ButtonStop.Text = "Dur"
        Me.ButtonStop.UseVisualStyleBackColor = True
        Me.ButtonStop.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(6, 58)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(581, 23)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 32
        '
        'FormDinle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(723, 425)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ButtonStop)
        Me.Controls.Add(Me.TextBoxEnced)
        Me.Controls.Add(Me.ButtonDinle)
        Me.Controls.Add(Me.ButtonE)
        Me.Controls.Add(Me.ButtonS)
        Me.Controls.Add(Me.ButtonC)
        Me.Controls.Add(Me.ButtonG)
        Me.Controls.Add(Me.ButtonO)
        Me.Controls.Add(Me.ButtonU)
        Me.Controls.Add(Me.ButtonI)
        Me.Controls.Add(Me.TextBoxString)
        Me.Name = "FormDinle"
        Me.Text = "FormDinle"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxString As System.Windows.Forms.TextBox
    Public WithEvents ButtonE As System.Windows.Forms.Button
    Public WithEvents ButtonS As System.Windows.Forms.Button
    Public WithEvents ButtonC As System.Windows.Forms.Button
    Public WithEvents ButtonG As System.Windows.Forms.Button
    Public WithEvents ButtonO As System.Windows.Forms.Button
    Public WithEvents ButtonU As System.Windows.Forms.Button
    Public WithEvents ButtonI As System.Windows.Forms.Button
    Friend WithEvents ButtonDinle As System.Windows.Forms.Button
    Friend WithEvents TextBoxEnced As System.Windows.Forms.TextBox
    Friend WithEvents ButtonStop As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
