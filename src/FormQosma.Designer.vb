<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormQosma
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
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBoxEnced = New System.Windows.Forms.TextBox()
        Me.TextKeleme = New System.Windows.Forms.TextBox()
        Me.TextBoxRedif = New System.Windows.Forms.TextBox()
        Me.TextBoxQafiye = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonConvert = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsReturn = True
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox2.Location = New System.Drawing.Point(28, 305)
        Me.TextBox2.MaxLength = 0
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.Size = New System.Drawing.Size(300, 150)
        Me.TextBox2.TabIndex = 75
        '
        'TextBoxEnced
        '
        Me.TextBoxEnced.AcceptsReturn = True
        Me.TextBoxEnced.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxEnced.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxEnced.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBoxEnced.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxEnced.Location = New System.Drawing.Point(28, 154)
        Me.TextBoxEnced.MaxLength = 0
        Me.TextBoxEnced.Multiline = True
        Me.TextBoxEnced.Name = "TextBoxEnced"
        Me.TextBoxEnced.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBoxEnced.Size = New System.Drawing.Size(300, 150)
        Me.TextBoxEnced.TabIndex = 74
        '
        'TextKeleme
        '
        Me.TextKeleme.AcceptsReturn = True
        Me.TextKeleme.BackColor = System.Drawing.SystemColors.Window
        Me.TextKeleme.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextKeleme.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextKeleme.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextKeleme.Location = New System.Drawing.Point(28, 3)
        Me.TextKeleme.MaxLength = 0
        Me.TextKeleme.Multiline = True
        Me.TextKeleme.Name = "TextKeleme"
        Me.TextKeleme.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextKeleme.Size = New System.Drawing.Size(300, 150)
        Me.TextKeleme.TabIndex = 73
        '
        'TextBoxRedif
        '
        Me.TextBoxRedif.Location = New System.Drawing.Point(636, 38)
        Me.TextBoxRedif.Name = "TextBoxRedif"
        Me.TextBoxRedif.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRedif.TabIndex = 76
        '
        'TextBoxQafiye
        '
        Me.TextBoxQafiye.Location = New System.Drawing.Point(636, 64)
        Me.TextBoxQafiye.Name = "TextBoxQafiye"
        Me.TextBoxQafiye.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxQafiye.TabIndex = 77
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(591, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "Redif"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(591, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "Qafiye"
        '
        'ButtonConvert
        '
        Me.ButtonConvert.Location = New System.Drawing.Point(334, 35)
        Me.ButtonConvert.Name = "ButtonConvert"
        Me.ButtonConvert.Size = New System.Drawing.Size(75, 23)
        Me.ButtonConvert.TabIndex = 80
        Me.ButtonConvert.Text = "Button1"
        Me.ButtonConvert.UseVisualStyleBackColor = True
        '
        'FormQosma
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(782, 456)
        Me.Controls.Add(Me.ButtonConvert)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxQafiye)
        Me.Controls.Add(Me.TextBoxRedif)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBoxEnced)
        Me.Controls.Add(Me.TextKeleme)
        Me.Name = "FormQosma"
        Me.Text = "FormQosma"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents TextBox2 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxEnced As System.Windows.Forms.TextBox
    Public WithEvents TextKeleme As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRedif As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxQafiye As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonConvert As System.Windows.Forms.Button
End Class
