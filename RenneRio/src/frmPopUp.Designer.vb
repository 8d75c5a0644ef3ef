<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPopUp
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents BtnOK As System.Windows.Forms.Button
	Public WithEvents BtnCancel As System.Windows.Forms.Button
    Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents lblReadCode As System.Windows.Forms.Label
	Public WithEvents LblDate As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.BtnOK = New System.Windows.Forms.Button
Me.BtnCancel = New System.Windows.Forms.Button
Me.Text1 = New System.Windows.Forms.TextBox
Me.Label4 = New System.Windows.Forms.Label
Me.lblReadCode = New System.Windows.Forms.Label
Me.LblDate = New System.Windows.Forms.Label
Me.PB1 = New System.Windows.Forms.ProgressBar
Me.DTPicker1 = New System.Windows.Forms.DateTimePicker
Me.CmboVPriority = New System.Windows.Forms.ComboBox
Me.LblPriority = New System.Windows.Forms.Label
Me.CmboGPPriority = New System.Windows.Forms.ComboBox
Me.Label2 = New System.Windows.Forms.Label
Me.Label3 = New System.Windows.Forms.Label
Me.LblDescription = New System.Windows.Forms.Label
Me.Label1 = New System.Windows.Forms.Label
Me.LstHistory = New System.Windows.Forms.ListBox
Me.LblValue = New System.Windows.Forms.Label
Me.TxtValue = New System.Windows.Forms.TextBox
Me.Label5 = New System.Windows.Forms.Label
Me.TxtHidden = New System.Windows.Forms.TextBox
Me.CmboQualifier = New System.Windows.Forms.ComboBox
Me.LblQualifier = New System.Windows.Forms.Label
Me.LblUnits = New System.Windows.Forms.Label
Me.LblType = New System.Windows.Forms.Label
Me.CmboType = New System.Windows.Forms.ComboBox
Me.SuspendLayout()
'
'BtnOK
'
Me.BtnOK.Anchor = System.Windows.Forms.AnchorStyles.Bottom
Me.BtnOK.BackColor = System.Drawing.Color.WhiteSmoke
Me.BtnOK.Cursor = System.Windows.Forms.Cursors.Default
Me.BtnOK.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BtnOK.ForeColor = System.Drawing.SystemColors.ControlText
Me.BtnOK.Location = New System.Drawing.Point(256, 323)
Me.BtnOK.Name = "BtnOK"
Me.BtnOK.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.BtnOK.Size = New System.Drawing.Size(65, 25)
Me.BtnOK.TabIndex = 9
Me.BtnOK.Text = "OK"
Me.BtnOK.UseVisualStyleBackColor = False
'
'BtnCancel
'
Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.BtnCancel.BackColor = System.Drawing.Color.WhiteSmoke
Me.BtnCancel.Cursor = System.Windows.Forms.Cursors.Default
Me.BtnCancel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BtnCancel.ForeColor = System.Drawing.SystemColors.ControlText
Me.BtnCancel.Location = New System.Drawing.Point(337, 323)
Me.BtnCancel.Name = "BtnCancel"
Me.BtnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.BtnCancel.Size = New System.Drawing.Size(65, 25)
Me.BtnCancel.TabIndex = 8
Me.BtnCancel.Text = "Cancel"
Me.BtnCancel.UseVisualStyleBackColor = False
'
'Text1
'
Me.Text1.AcceptsReturn = True
Me.Text1.BackColor = System.Drawing.SystemColors.Window
Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
Me.Text1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
Me.Text1.Location = New System.Drawing.Point(16, 161)
Me.Text1.Multiline = True
Me.Text1.Name = "Text1"
Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Text1.Size = New System.Drawing.Size(386, 55)
Me.Text1.TabIndex = 0
'
'Label4
'
Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label4.Location = New System.Drawing.Point(17, 2)
Me.Label4.Name = "Label4"
Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label4.Size = New System.Drawing.Size(64, 19)
Me.Label4.TabIndex = 15
Me.Label4.Text = "Read Code:"
Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'lblReadCode
'
Me.lblReadCode.BackColor = System.Drawing.Color.WhiteSmoke
Me.lblReadCode.Cursor = System.Windows.Forms.Cursors.Default
Me.lblReadCode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblReadCode.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblReadCode.Location = New System.Drawing.Point(17, 22)
Me.lblReadCode.Name = "lblReadCode"
Me.lblReadCode.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblReadCode.Size = New System.Drawing.Size(66, 21)
Me.lblReadCode.TabIndex = 14
Me.lblReadCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'LblDate
'
Me.LblDate.BackColor = System.Drawing.Color.WhiteSmoke
Me.LblDate.Cursor = System.Windows.Forms.Cursors.Default
Me.LblDate.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.LblDate.ForeColor = System.Drawing.SystemColors.ControlText
Me.LblDate.Location = New System.Drawing.Point(17, 50)
Me.LblDate.Name = "LblDate"
Me.LblDate.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.LblDate.Size = New System.Drawing.Size(81, 17)
Me.LblDate.TabIndex = 11
Me.LblDate.Text = "Start Date:"
Me.LblDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'PB1
'
Me.PB1.Location = New System.Drawing.Point(16, 218)
Me.PB1.Maximum = 1000
Me.PB1.Name = "PB1"
Me.PB1.Size = New System.Drawing.Size(386, 10)
Me.PB1.TabIndex = 16
'
'DTPicker1
'
Me.DTPicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
Me.DTPicker1.Location = New System.Drawing.Point(16, 69)
Me.DTPicker1.Name = "DTPicker1"
Me.DTPicker1.Size = New System.Drawing.Size(84, 20)
Me.DTPicker1.TabIndex = 17
'
'CmboVPriority
'
Me.CmboVPriority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.CmboVPriority.FormattingEnabled = True
Me.CmboVPriority.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
Me.CmboVPriority.Location = New System.Drawing.Point(117, 68)
Me.CmboVPriority.Name = "CmboVPriority"
Me.CmboVPriority.Size = New System.Drawing.Size(60, 22)
Me.CmboVPriority.TabIndex = 20
'
'LblPriority
'
Me.LblPriority.BackColor = System.Drawing.Color.WhiteSmoke
Me.LblPriority.Cursor = System.Windows.Forms.Cursors.Default
Me.LblPriority.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.LblPriority.ForeColor = System.Drawing.SystemColors.ControlText
Me.LblPriority.Location = New System.Drawing.Point(117, 48)
Me.LblPriority.Name = "LblPriority"
Me.LblPriority.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.LblPriority.Size = New System.Drawing.Size(47, 19)
Me.LblPriority.TabIndex = 21
Me.LblPriority.Text = "Priority:"
Me.LblPriority.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'CmboGPPriority
'
Me.CmboGPPriority.FormattingEnabled = True
Me.CmboGPPriority.Items.AddRange(New Object() {"Low", "Medium", "High"})
Me.CmboGPPriority.Location = New System.Drawing.Point(117, 68)
Me.CmboGPPriority.Name = "CmboGPPriority"
Me.CmboGPPriority.Size = New System.Drawing.Size(60, 22)
Me.CmboGPPriority.TabIndex = 22
'
'Label2
'
Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label2.Location = New System.Drawing.Point(117, 2)
Me.Label2.Name = "Label2"
Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label2.Size = New System.Drawing.Size(64, 19)
Me.Label2.TabIndex = 23
Me.Label2.Text = "Description:"
Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Label3
'
Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label3.Location = New System.Drawing.Point(17, 141)
Me.Label3.Name = "Label3"
Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label3.Size = New System.Drawing.Size(121, 19)
Me.Label3.TabIndex = 24
Me.Label3.Text = "Free Text/Comments:"
Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'LblDescription
'
Me.LblDescription.BackColor = System.Drawing.Color.WhiteSmoke
Me.LblDescription.Cursor = System.Windows.Forms.Cursors.Default
Me.LblDescription.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.LblDescription.ForeColor = System.Drawing.SystemColors.ControlText
Me.LblDescription.Location = New System.Drawing.Point(117, 22)
Me.LblDescription.Name = "LblDescription"
Me.LblDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.LblDescription.Size = New System.Drawing.Size(289, 21)
Me.LblDescription.TabIndex = 25
Me.LblDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Label1
'
Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label1.Location = New System.Drawing.Point(17, 233)
Me.Label1.Name = "Label1"
Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label1.Size = New System.Drawing.Size(111, 17)
Me.Label1.TabIndex = 26
Me.Label1.Text = "Previous Entries:"
Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'LstHistory
'
Me.LstHistory.FormattingEnabled = True
Me.LstHistory.HorizontalScrollbar = True
Me.LstHistory.ItemHeight = 14
Me.LstHistory.Items.AddRange(New Object() {"None"})
Me.LstHistory.Location = New System.Drawing.Point(16, 253)
Me.LstHistory.Name = "LstHistory"
Me.LstHistory.Size = New System.Drawing.Size(386, 60)
Me.LstHistory.TabIndex = 27
'
'LblValue
'
Me.LblValue.BackColor = System.Drawing.Color.WhiteSmoke
Me.LblValue.Cursor = System.Windows.Forms.Cursors.Default
Me.LblValue.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.LblValue.ForeColor = System.Drawing.SystemColors.ControlText
Me.LblValue.Location = New System.Drawing.Point(193, 48)
Me.LblValue.Name = "LblValue"
Me.LblValue.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.LblValue.Size = New System.Drawing.Size(47, 19)
Me.LblValue.TabIndex = 28
Me.LblValue.Text = "Value:"
Me.LblValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
Me.LblValue.Visible = False
'
'TxtValue
'
Me.TxtValue.Location = New System.Drawing.Point(193, 70)
Me.TxtValue.Name = "TxtValue"
Me.TxtValue.Size = New System.Drawing.Size(51, 20)
Me.TxtValue.TabIndex = 29
Me.TxtValue.Visible = False
'
'Label5
'
Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label5.Location = New System.Drawing.Point(17, 97)
Me.Label5.Name = "Label5"
Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label5.Size = New System.Drawing.Size(178, 19)
Me.Label5.TabIndex = 30
Me.Label5.Text = "Mandatory Text (non-editable):"
Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'TxtHidden
'
Me.TxtHidden.Location = New System.Drawing.Point(16, 115)
Me.TxtHidden.Name = "TxtHidden"
Me.TxtHidden.ReadOnly = True
Me.TxtHidden.Size = New System.Drawing.Size(386, 20)
Me.TxtHidden.TabIndex = 31
'
'CmboQualifier
'
Me.CmboQualifier.FormattingEnabled = True
Me.CmboQualifier.Location = New System.Drawing.Point(286, 68)
Me.CmboQualifier.Name = "CmboQualifier"
Me.CmboQualifier.Size = New System.Drawing.Size(116, 22)
Me.CmboQualifier.TabIndex = 32
Me.CmboQualifier.Visible = False
'
'LblQualifier
'
Me.LblQualifier.BackColor = System.Drawing.Color.WhiteSmoke
Me.LblQualifier.Cursor = System.Windows.Forms.Cursors.Default
Me.LblQualifier.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.LblQualifier.ForeColor = System.Drawing.SystemColors.ControlText
Me.LblQualifier.Location = New System.Drawing.Point(286, 48)
Me.LblQualifier.Name = "LblQualifier"
Me.LblQualifier.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.LblQualifier.Size = New System.Drawing.Size(54, 19)
Me.LblQualifier.TabIndex = 33
Me.LblQualifier.Text = "Qualifier:"
Me.LblQualifier.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
Me.LblQualifier.Visible = False
'
'LblUnits
'
Me.LblUnits.AutoSize = True
Me.LblUnits.Location = New System.Drawing.Point(246, 74)
Me.LblUnits.Name = "LblUnits"
Me.LblUnits.Size = New System.Drawing.Size(14, 14)
Me.LblUnits.TabIndex = 34
Me.LblUnits.Text = "U"
'
'LblType
'
Me.LblType.BackColor = System.Drawing.Color.WhiteSmoke
Me.LblType.Cursor = System.Windows.Forms.Cursors.Default
Me.LblType.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.LblType.ForeColor = System.Drawing.SystemColors.ControlText
Me.LblType.Location = New System.Drawing.Point(193, 48)
Me.LblType.Name = "LblType"
Me.LblType.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.LblType.Size = New System.Drawing.Size(92, 19)
Me.LblType.TabIndex = 37
Me.LblType.Text = "Episode Type:"
Me.LblType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
Me.LblType.Visible = False
'
'CmboType
'
Me.CmboType.FormattingEnabled = True
Me.CmboType.Items.AddRange(New Object() {"", "First ever", "New event", "Continuing", "Other"})
Me.CmboType.Location = New System.Drawing.Point(193, 69)
Me.CmboType.Name = "CmboType"
Me.CmboType.Size = New System.Drawing.Size(121, 22)
Me.CmboType.TabIndex = 36
Me.CmboType.Visible = False
'
'FrmPopUp
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 14!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.WhiteSmoke
Me.ClientSize = New System.Drawing.Size(403, 350)
Me.ControlBox = False
Me.Controls.Add(Me.LblQualifier)
Me.Controls.Add(Me.CmboQualifier)
Me.Controls.Add(Me.TxtValue)
Me.Controls.Add(Me.LblValue)
Me.Controls.Add(Me.LblUnits)
Me.Controls.Add(Me.TxtHidden)
Me.Controls.Add(Me.Label5)
Me.Controls.Add(Me.LstHistory)
Me.Controls.Add(Me.Label1)
Me.Controls.Add(Me.LblDescription)
Me.Controls.Add(Me.Label3)
Me.Controls.Add(Me.Label2)
Me.Controls.Add(Me.CmboGPPriority)
Me.Controls.Add(Me.LblPriority)
Me.Controls.Add(Me.CmboVPriority)
Me.Controls.Add(Me.DTPicker1)
Me.Controls.Add(Me.PB1)
Me.Controls.Add(Me.BtnOK)
Me.Controls.Add(Me.BtnCancel)
Me.Controls.Add(Me.Text1)
Me.Controls.Add(Me.Label4)
Me.Controls.Add(Me.lblReadCode)
Me.Controls.Add(Me.LblDate)
Me.Controls.Add(Me.LblType)
Me.Controls.Add(Me.CmboType)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.Location = New System.Drawing.Point(4, 30)
Me.MaximizeBox = False
Me.MinimizeBox = False
Me.Name = "FrmPopUp"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.ShowIcon = False
Me.ShowInTaskbar = False
Me.Text = "Additional Information"
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
    Friend WithEvents PB1 As System.Windows.Forms.ProgressBar
    Friend WithEvents DTPicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CmboVPriority As System.Windows.Forms.ComboBox
    Public WithEvents LblPriority As System.Windows.Forms.Label
    Friend WithEvents CmboGPPriority As System.Windows.Forms.ComboBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents LblDescription As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LstHistory As System.Windows.Forms.ListBox
    Public WithEvents LblValue As System.Windows.Forms.Label
    Friend WithEvents TxtValue As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtHidden As System.Windows.Forms.TextBox
    Friend WithEvents CmboQualifier As System.Windows.Forms.ComboBox
    Public WithEvents LblQualifier As System.Windows.Forms.Label
    Friend WithEvents LblUnits As System.Windows.Forms.Label
    Public WithEvents LblType As System.Windows.Forms.Label
    Friend WithEvents CmboType As System.Windows.Forms.ComboBox
#End Region
End Class
