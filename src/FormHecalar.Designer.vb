<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHecalar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormHecalar))
        Me.ButtonUpdate = New System.Windows.Forms.Button
        Me.ImageListIcon = New System.Windows.Forms.ImageList(Me.components)
        Me.TimerErrorClear = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBoxDataGrid = New System.Windows.Forms.GroupBox
        Me.DataGridUnit = New System.Windows.Forms.DataGrid
        Me.LabelUnitCode = New System.Windows.Forms.Label
        Me.FrameValues = New System.Windows.Forms.GroupBox
        Me.TextBoxHeca = New System.Windows.Forms.TextBox
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.GroupBoxMaster = New System.Windows.Forms.GroupBox
        Me.GroupBoxControl = New System.Windows.Forms.GroupBox
        Me.ButtonRefresh = New System.Windows.Forms.Button
        Me.ButtonDelete = New System.Windows.Forms.Button
        Me.ButtonSearch = New System.Windows.Forms.Button
        Me.ButtonPrint = New System.Windows.Forms.Button
        Me.ButtonExit = New System.Windows.Forms.Button
        Me.ErrorProviderAccept = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProviderMe = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TimerSetColor = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBoxDataGrid.SuspendLayout()
        CType(Me.DataGridUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FrameValues.SuspendLayout()
        Me.GroupBoxMaster.SuspendLayout()
        Me.GroupBoxControl.SuspendLayout()
        CType(Me.ErrorProviderAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProviderMe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonUpdate
        '
        Me.ButtonUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonUpdate.ImageIndex = 12
        Me.ButtonUpdate.ImageList = Me.ImageListIcon
        Me.ButtonUpdate.Location = New System.Drawing.Point(350, 14)
        Me.ButtonUpdate.Name = "ButtonUpdate"
        Me.ButtonUpdate.Size = New System.Drawing.Size(81, 26)
        Me.ButtonUpdate.TabIndex = 3
        Me.ButtonUpdate.Text = "Deyis"
        Me.ButtonUpdate.UseVisualStyleBackColor = True
        '
        'ImageListIcon
        '
        Me.ImageListIcon.ImageStream = CType(resources.GetObject("ImageListIcon.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListIcon.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListIcon.Images.SetKeyName(0, "32 (9).ico")
        Me.ImageListIcon.Images.SetKeyName(1, "")
        Me.ImageListIcon.Images.SetKeyName(2, "")
        Me.ImageListIcon.Images.SetKeyName(3, "")
        Me.ImageListIcon.Images.SetKeyName(4, "")
        Me.ImageListIcon.Images.SetKeyName(5, "")
        Me.ImageListIcon.Images.SetKeyName(6, "")
        Me.ImageListIcon.Images.SetKeyName(7, "")
        Me.ImageListIcon.Images.SetKeyName(8, "")
        Me.ImageListIcon.Images.SetKeyName(9, "")
        Me.ImageListIcon.Images.SetKeyName(10, "")
        Me.ImageListIcon.Images.SetKeyName(11, "")
        Me.ImageListIcon.Images.SetKeyName(12, "11111111.ico")
        '
        'TimerErrorClear
        '
        Me.TimerErrorClear.Interval = 5000
        '
        'GroupBoxDataGrid
        '
        Me.GroupBoxDataGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxDataGrid.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GroupBoxDataGrid.Controls.Add(Me.DataGridUnit)
        Me.GroupBoxDataGrid.Location = New System.Drawing.Point(14, 19)
        Me.GroupBoxDataGrid.Name = "GroupBoxDataGrid"
        Me.GroupBoxDataGrid.Size = New System.Drawing.Size(736, 300)
        Me.GroupBoxDataGrid.TabIndex = 59
        Me.GroupBoxDataGrid.TabStop = False
        '
        'DataGridUnit
        '
        Me.DataGridUnit.AlternatingBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGridUnit.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridUnit.BackColor = System.Drawing.Color.GhostWhite
        Me.DataGridUnit.BackgroundColor = System.Drawing.Color.Lavender
        Me.DataGridUnit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridUnit.CaptionBackColor = System.Drawing.Color.RoyalBlue
        Me.DataGridUnit.CaptionFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DataGridUnit.CaptionForeColor = System.Drawing.Color.White
        Me.DataGridUnit.CaptionText = "Hecalar"
        Me.DataGridUnit.DataMember = ""
        Me.DataGridUnit.FlatMode = True
        Me.DataGridUnit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DataGridUnit.ForeColor = System.Drawing.Color.MidnightBlue
        Me.DataGridUnit.GridLineColor = System.Drawing.Color.RoyalBlue
        Me.DataGridUnit.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.DataGridUnit.HeaderFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DataGridUnit.HeaderForeColor = System.Drawing.Color.Lavender
        Me.DataGridUnit.LinkColor = System.Drawing.Color.Teal
        Me.DataGridUnit.Location = New System.Drawing.Point(8, 16)
        Me.DataGridUnit.Name = "DataGridUnit"
        Me.DataGridUnit.ParentRowsBackColor = System.Drawing.Color.Lavender
        Me.DataGridUnit.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.DataGridUnit.PreferredColumnWidth = 120
        Me.DataGridUnit.ReadOnly = True
        Me.DataGridUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DataGridUnit.SelectionBackColor = System.Drawing.Color.Teal
        Me.DataGridUnit.SelectionForeColor = System.Drawing.Color.PaleGreen
        Me.DataGridUnit.Size = New System.Drawing.Size(720, 276)
        Me.DataGridUnit.TabIndex = 13
        Me.DataGridUnit.TabStop = False
        '
        'LabelUnitCode
        '
        Me.LabelUnitCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelUnitCode.BackColor = System.Drawing.Color.CornflowerBlue
        Me.LabelUnitCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelUnitCode.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelUnitCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelUnitCode.Location = New System.Drawing.Point(661, 24)
        Me.LabelUnitCode.Name = "LabelUnitCode"
        Me.LabelUnitCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelUnitCode.Size = New System.Drawing.Size(54, 20)
        Me.LabelUnitCode.TabIndex = 19
        Me.LabelUnitCode.Text = "Heca"
        '
        'FrameValues
        '
        Me.FrameValues.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FrameValues.BackColor = System.Drawing.Color.CornflowerBlue
        Me.FrameValues.Controls.Add(Me.TextBoxHeca)
        Me.FrameValues.Controls.Add(Me.LabelUnitCode)
        Me.FrameValues.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.FrameValues.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameValues.ForeColor = System.Drawing.SystemColors.Highlight
        Me.FrameValues.Location = New System.Drawing.Point(14, 325)
        Me.FrameValues.Name = "FrameValues"
        Me.FrameValues.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FrameValues.Size = New System.Drawing.Size(736, 60)
        Me.FrameValues.TabIndex = 56
        Me.FrameValues.TabStop = False
        Me.FrameValues.Text = "Heca"
        '
        'TextBoxHeca
        '
        Me.TextBoxHeca.AcceptsReturn = True
        Me.TextBoxHeca.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxHeca.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxHeca.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ErrorProviderMe.SetError(Me.TextBoxHeca, "کد باید وارد شود و حتما وارد شود")
        Me.TextBoxHeca.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBoxHeca.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxHeca.Location = New System.Drawing.Point(574, 24)
        Me.TextBoxHeca.MaxLength = 50
        Me.TextBoxHeca.Name = "TextBoxHeca"
        Me.TextBoxHeca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxHeca.Size = New System.Drawing.Size(81, 20)
        Me.TextBoxHeca.TabIndex = 0
        '
        'ButtonAdd
        '
        Me.ButtonAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonAdd.ImageIndex = 11
        Me.ButtonAdd.ImageList = Me.ImageListIcon
        Me.ButtonAdd.Location = New System.Drawing.Point(437, 13)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(81, 26)
        Me.ButtonAdd.TabIndex = 2
        Me.ButtonAdd.Text = "Artir"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'GroupBoxMaster
        '
        Me.GroupBoxMaster.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxMaster.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GroupBoxMaster.Controls.Add(Me.GroupBoxDataGrid)
        Me.GroupBoxMaster.Controls.Add(Me.GroupBoxControl)
        Me.GroupBoxMaster.Controls.Add(Me.FrameValues)
        Me.GroupBoxMaster.Location = New System.Drawing.Point(9, 7)
        Me.GroupBoxMaster.Name = "GroupBoxMaster"
        Me.GroupBoxMaster.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBoxMaster.Size = New System.Drawing.Size(764, 442)
        Me.GroupBoxMaster.TabIndex = 5
        Me.GroupBoxMaster.TabStop = False
        '
        'GroupBoxControl
        '
        Me.GroupBoxControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxControl.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GroupBoxControl.Controls.Add(Me.ButtonAdd)
        Me.GroupBoxControl.Controls.Add(Me.ButtonUpdate)
        Me.GroupBoxControl.Controls.Add(Me.ButtonRefresh)
        Me.GroupBoxControl.Controls.Add(Me.ButtonDelete)
        Me.GroupBoxControl.Controls.Add(Me.ButtonSearch)
        Me.GroupBoxControl.Controls.Add(Me.ButtonPrint)
        Me.GroupBoxControl.Controls.Add(Me.ButtonExit)
        Me.GroupBoxControl.Location = New System.Drawing.Point(14, 391)
        Me.GroupBoxControl.Name = "GroupBoxControl"
        Me.GroupBoxControl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBoxControl.Size = New System.Drawing.Size(736, 45)
        Me.GroupBoxControl.TabIndex = 58
        Me.GroupBoxControl.TabStop = False
        Me.GroupBoxControl.Text = "Control"
        '
        'ButtonRefresh
        '
        Me.ButtonRefresh.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonRefresh.ImageIndex = 8
        Me.ButtonRefresh.ImageList = Me.ImageListIcon
        Me.ButtonRefresh.Location = New System.Drawing.Point(524, 13)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(81, 26)
        Me.ButtonRefresh.TabIndex = 1
        Me.ButtonRefresh.Text = "Tazala"
        Me.ButtonRefresh.UseVisualStyleBackColor = True
        '
        'ButtonDelete
        '
        Me.ButtonDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonDelete.ImageIndex = 7
        Me.ButtonDelete.ImageList = Me.ImageListIcon
        Me.ButtonDelete.Location = New System.Drawing.Point(263, 13)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(81, 26)
        Me.ButtonDelete.TabIndex = 4
        Me.ButtonDelete.Text = "Sil"
        Me.ButtonDelete.UseVisualStyleBackColor = True
        '
        'ButtonSearch
        '
        Me.ButtonSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonSearch.ImageIndex = 6
        Me.ButtonSearch.ImageList = Me.ImageListIcon
        Me.ButtonSearch.Location = New System.Drawing.Point(179, 13)
        Me.ButtonSearch.Name = "ButtonSearch"
        Me.ButtonSearch.Size = New System.Drawing.Size(81, 26)
        Me.ButtonSearch.TabIndex = 5
        Me.ButtonSearch.Text = "Axtar"
        Me.ButtonSearch.UseVisualStyleBackColor = True
        '
        'ButtonPrint
        '
        Me.ButtonPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonPrint.ImageIndex = 5
        Me.ButtonPrint.ImageList = Me.ImageListIcon
        Me.ButtonPrint.Location = New System.Drawing.Point(92, 13)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(81, 26)
        Me.ButtonPrint.TabIndex = 6
        Me.ButtonPrint.Text = "Cap"
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'ButtonExit
        '
        Me.ButtonExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonExit.ImageIndex = 0
        Me.ButtonExit.ImageList = Me.ImageListIcon
        Me.ButtonExit.Location = New System.Drawing.Point(8, 13)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(81, 26)
        Me.ButtonExit.TabIndex = 7
        Me.ButtonExit.Text = "Cix"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'ErrorProviderAccept
        '
        Me.ErrorProviderAccept.ContainerControl = Me
        Me.ErrorProviderAccept.Icon = CType(resources.GetObject("ErrorProviderAccept.Icon"), System.Drawing.Icon)
        Me.ErrorProviderAccept.RightToLeft = True
        '
        'ErrorProviderMe
        '
        Me.ErrorProviderMe.ContainerControl = Me
        Me.ErrorProviderMe.RightToLeft = True
        '
        'TimerSetColor
        '
        Me.TimerSetColor.Interval = 400
        '
        'FormHecalar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(782, 456)
        Me.Controls.Add(Me.GroupBoxMaster)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormHecalar"
        Me.Text = "FormHecalar"
        Me.GroupBoxDataGrid.ResumeLayout(False)
        CType(Me.DataGridUnit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FrameValues.ResumeLayout(False)
        Me.FrameValues.PerformLayout()
        Me.GroupBoxMaster.ResumeLayout(False)
        Me.GroupBoxControl.ResumeLayout(False)
        CType(Me.ErrorProviderAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProviderMe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonUpdate As System.Windows.Forms.Button
    Friend WithEvents ImageListIcon As System.Windows.Forms.ImageList
    Friend WithEvents TimerErrorClear As System.Windows.Forms.Timer
    Friend WithEvents GroupBoxDataGrid As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridUnit As System.Windows.Forms.DataGrid
    Public WithEvents LabelUnitCode As System.Windows.Forms.Label
    Public WithEvents FrameValues As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxHeca As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProviderMe As System.Windows.Forms.ErrorProvider
    Friend WithEvents GroupBoxMaster As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxControl As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents ButtonRefresh As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents ButtonSearch As System.Windows.Forms.Button
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents ErrorProviderAccept As System.Windows.Forms.ErrorProvider
    Friend WithEvents TimerSetColor As System.Windows.Forms.Timer
End Class
