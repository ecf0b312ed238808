<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHeca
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormHeca))
        Me.ListHeca = New System.Windows.Forms.ListBox
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTipControl = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButtonEE = New System.Windows.Forms.Button
        Me.ButtonSS = New System.Windows.Forms.Button
        Me.ButtonCC = New System.Windows.Forms.Button
        Me.ButtonGG = New System.Windows.Forms.Button
        Me.ButtonOO = New System.Windows.Forms.Button
        Me.ButtonUU = New System.Windows.Forms.Button
        Me.ButtonII = New System.Windows.Forms.Button
        Me.ButtonsTAR = New System.Windows.Forms.Button
        Me.ButtonLine = New System.Windows.Forms.Button
        Me.ButtonQ = New System.Windows.Forms.Button
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListHeca
        '
        Me.ListHeca.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListHeca.BackColor = System.Drawing.SystemColors.Window
        Me.ListHeca.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListHeca.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ListHeca.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListHeca.ItemHeight = 16
        Me.ListHeca.Location = New System.Drawing.Point(12, 101)
        Me.ListHeca.Name = "ListHeca"
        Me.ListHeca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListHeca.Size = New System.Drawing.Size(125, 356)
        Me.ListHeca.TabIndex = 10
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog1"
        Me.OpenFileDialog.ShowReadOnly = True
        Me.OpenFileDialog.Title = "Turk Sesi"
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox1.Location = New System.Drawing.Point(164, 101)
        Me.TextBox1.MaxLength = 0
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(125, 356)
        Me.TextBox1.TabIndex = 69
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(12, 50)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(277, 22)
        Me.TextBox3.TabIndex = 76
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(12, 73)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(131, 23)
        Me.Button10.TabIndex = 77
        Me.Button10.Text = "Goster"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(149, 73)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(140, 23)
        Me.Button11.TabIndex = 78
        Me.Button11.Text = "Sayi"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(133, 98)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 359)
        Me.Button1.TabIndex = 79
        Me.Button1.Text = ">>"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip1.TabIndex = 80
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpMeToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HelpMeToolStripMenuItem
        '
        Me.HelpMeToolStripMenuItem.Name = "HelpMeToolStripMenuItem"
        Me.HelpMeToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.HelpMeToolStripMenuItem.Text = "Help Me"
        '
        'ToolTipControl
        '
        Me.ToolTipControl.AutoPopDelay = 5000
        Me.ToolTipControl.BackColor = System.Drawing.Color.Cornsilk
        Me.ToolTipControl.ForeColor = System.Drawing.Color.Black
        Me.ToolTipControl.InitialDelay = 1
        Me.ToolTipControl.IsBalloon = True
        Me.ToolTipControl.OwnerDraw = True
        Me.ToolTipControl.ReshowDelay = 1
        Me.ToolTipControl.ShowAlways = True
        Me.ToolTipControl.StripAmpersands = True
        Me.ToolTipControl.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTipControl.ToolTipTitle = "سیستم قورتار"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(302, 185)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(482, 120)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Lavender
        Me.Label2.Location = New System.Drawing.Point(319, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(429, 75)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "Tebriz 2011 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sample Author" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bu yazil" & _
            "ima "".net framework 2.0"" gerekir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ButtonEE
        '
        Me.ButtonEE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonEE.Location = New System.Drawing.Point(12, 27)
        Me.ButtonEE.Name = "ButtonEE"
        Me.ButtonEE.Size = New System.Drawing.Size(24, 23)
        Me.ButtonEE.TabIndex = 83
        Me.ButtonEE.Text = "E"
        Me.ButtonEE.UseVisualStyleBackColor = True
        '
        'ButtonSS
        '
        Me.ButtonSS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonSS.Location = New System.Drawing.Point(38, 27)
        Me.ButtonSS.Name = "ButtonSS"
        Me.ButtonSS.Size = New System.Drawing.Size(24, 23)
        Me.ButtonSS.TabIndex = 84
        Me.ButtonSS.Text = "S"
        Me.ButtonSS.UseVisualStyleBackColor = True
        '
        'ButtonCC
        '
        Me.ButtonCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonCC.Location = New System.Drawing.Point(64, 27)
        Me.ButtonCC.Name = "ButtonCC"
        Me.ButtonCC.Size = New System.Drawing.Size(24, 23)
        Me.ButtonCC.TabIndex = 85
        Me.ButtonCC.Text = "C"
        Me.ButtonCC.UseVisualStyleBackColor = True
        '
        'ButtonGG
        '
        Me.ButtonGG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonGG.Location = New System.Drawing.Point(90, 27)
        Me.ButtonGG.Name = "ButtonGG"
        Me.ButtonGG.Size = New System.Drawing.Size(24, 23)
        Me.ButtonGG.TabIndex = 86
        Me.ButtonGG.Text = "G"
        Me.ButtonGG.UseVisualStyleBackColor = True
        '
        'ButtonOO
        '
        Me.ButtonOO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonOO.Location = New System.Drawing.Point(116, 27)
        Me.ButtonOO.Name = "ButtonOO"
        Me.ButtonOO.Size = New System.Drawing.Size(24, 23)
        Me.ButtonOO.TabIndex = 87
        Me.ButtonOO.Text = "O"
        Me.ButtonOO.UseVisualStyleBackColor = True
        '
        'ButtonUU
        '
        Me.ButtonUU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonUU.Location = New System.Drawing.Point(143, 27)
        Me.ButtonUU.Name = "ButtonUU"
        Me.ButtonUU.Size = New System.Drawing.Size(24, 23)
        Me.ButtonUU.TabIndex = 88
        Me.ButtonUU.Text = "U"
        Me.ButtonUU.UseVisualStyleBackColor = True
        '
        'ButtonII
        '
        Me.ButtonII.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonII.Location = New System.Drawing.Point(169, 27)
        Me.ButtonII.Name = "ButtonII"
        Me.ButtonII.Size = New System.Drawing.Size(24, 23)
        Me.ButtonII.TabIndex = 89
        Me.ButtonII.Text = "I"
        Me.ButtonII.UseVisualStyleBackColor = True
        '
        'ButtonsTAR
        '
        Me.ButtonsTAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonsTAR.Location = New System.Drawing.Point(209, 27)
        Me.ButtonsTAR.Name = "ButtonsTAR"
        Me.ButtonsTAR.Size = New System.Drawing.Size(24, 23)
        Me.ButtonsTAR.TabIndex = 90
        Me.ButtonsTAR.Text = "*"
        Me.ButtonsTAR.UseVisualStyleBackColor = True
        '
        'ButtonLine
        '
        Me.ButtonLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonLine.Location = New System.Drawing.Point(237, 27)
        Me.ButtonLine.Name = "ButtonLine"
        Me.ButtonLine.Size = New System.Drawing.Size(24, 23)
        Me.ButtonLine.TabIndex = 91
        Me.ButtonLine.Text = "-"
        Me.ButtonLine.UseVisualStyleBackColor = True
        '
        'ButtonQ
        '
        Me.ButtonQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonQ.Location = New System.Drawing.Point(265, 27)
        Me.ButtonQ.Name = "ButtonQ"
        Me.ButtonQ.Size = New System.Drawing.Size(24, 23)
        Me.ButtonQ.TabIndex = 92
        Me.ButtonQ.Text = "?"
        Me.ButtonQ.UseVisualStyleBackColor = True
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'FormHeca
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(784, 458)
        Me.Controls.Add(Me.ButtonQ)
        Me.Controls.Add(Me.ButtonLine)
        Me.Controls.Add(Me.ButtonsTAR)
        Me.Controls.Add(Me.ButtonII)
        Me.Controls.Add(Me.ButtonUU)
        Me.Controls.Add(Me.ButtonOO)
        Me.Controls.Add(Me.ButtonGG)
        Me.Controls.Add(Me.ButtonCC)
        Me.Controls.Add(Me.ButtonSS)
        Me.Controls.Add(Me.ButtonEE)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ListHeca)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormHeca"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Arashdirma"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents ListHeca As System.Windows.Forms.ListBox
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTipControl As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonEE As System.Windows.Forms.Button
    Friend WithEvents ButtonSS As System.Windows.Forms.Button
    Friend WithEvents ButtonCC As System.Windows.Forms.Button
    Friend WithEvents ButtonGG As System.Windows.Forms.Button
    Friend WithEvents ButtonOO As System.Windows.Forms.Button
    Friend WithEvents ButtonUU As System.Windows.Forms.Button
    Friend WithEvents ButtonII As System.Windows.Forms.Button
    Friend WithEvents ButtonsTAR As System.Windows.Forms.Button
    Friend WithEvents ButtonLine As System.Windows.Forms.Button
    Friend WithEvents ButtonQ As System.Windows.Forms.Button
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
