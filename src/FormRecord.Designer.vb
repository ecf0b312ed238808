<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRecord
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRecord))
        Me.TextBoxEnced = New System.Windows.Forms.TextBox()
        Me.TextKeleme = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextBoxEnced
        '
        Me.TextBoxEnced.AcceptsReturn = True
        Me.TextBoxEnced.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxEnced.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxEnced.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBoxEnced.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxEnced.Location = New System.Drawing.Point(43, 100)
        Me.TextBoxEnced.MaxLength = 0
        Me.TextBoxEnced.Multiline = True
        Me.TextBoxEnced.Name = "TextBoxEnced"
        Me.TextBoxEnced.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBoxEnced.Size = New System.Drawing.Size(727, 344)
        Me.TextBoxEnced.TabIndex = 70
        '
        'TextKeleme
        '
        Me.TextKeleme.AcceptsReturn = True
        Me.TextKeleme.BackColor = System.Drawing.SystemColors.Window
        Me.TextKeleme.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextKeleme.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextKeleme.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextKeleme.Location = New System.Drawing.Point(43, 12)
        Me.TextKeleme.MaxLength = 0
        Me.TextKeleme.Multiline = True
        Me.TextKeleme.Name = "TextKeleme"
        Me.TextKeleme.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextKeleme.Size = New System.Drawing.Size(503, 82)
        Me.TextKeleme.TabIndex = 69
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(552, 71)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 71
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FormRecord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(782, 456)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBoxEnced)
        Me.Controls.Add(Me.TextKeleme)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormRecord"
        Me.Text = "FormRecord"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents TextBoxEnced As System.Windows.Forms.TextBox
    Public WithEvents TextKeleme As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
