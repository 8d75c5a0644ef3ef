<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class RCvalue
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public RcToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents lblRCTermID As System.Windows.Forms.Label
    Friend WithEvents lblReadCode As System.Windows.Forms.Label


    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.RcToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblRCTermID = New System.Windows.Forms.Label
        Me.lblReadCode = New System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.LblvText = New System.Windows.Forms.Label
        Me.Check1 = New System.Windows.Forms.CheckBox
        Me.Command1 = New System.Windows.Forms.Button
        Me.LblStatus = New System.Windows.Forms.Label
        Me.vTextBox = New System.Windows.Forms.TextBox
        Me.lblRCTermIDE = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RcToolTip
        '
        Me.RcToolTip.AutomaticDelay = 50
        Me.RcToolTip.AutoPopDelay = 5000
        Me.RcToolTip.InitialDelay = 50
        Me.RcToolTip.IsBalloon = True
        Me.RcToolTip.ReshowDelay = 10
        '
        'lblRCTermID
        '
        Me.lblRCTermID.BackColor = System.Drawing.Color.Transparent
        Me.lblRCTermID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRCTermID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRCTermID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRCTermID.Location = New System.Drawing.Point(8, 24)
        Me.lblRCTermID.Name = "lblRCTermID"
        Me.lblRCTermID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRCTermID.Size = New System.Drawing.Size(81, 17)
        Me.lblRCTermID.TabIndex = 2
        Me.lblRCTermID.Text = "000000"
        Me.lblRCTermID.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblRCTermID.Visible = False
        '
        'lblReadCode
        '
        Me.lblReadCode.BackColor = System.Drawing.Color.Transparent
        Me.lblReadCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReadCode.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReadCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblReadCode.Location = New System.Drawing.Point(0, 24)
        Me.lblReadCode.Name = "lblReadCode"
        Me.lblReadCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblReadCode.Size = New System.Drawing.Size(65, 17)
        Me.lblReadCode.TabIndex = 1
        Me.lblReadCode.Text = "9N4Z."
        Me.lblReadCode.Visible = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.LblvText)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Check1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Command1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LblStatus)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.vTextBox)
        Me.SplitContainer1.Size = New System.Drawing.Size(268, 20)
        Me.SplitContainer1.SplitterDistance = 221
        Me.SplitContainer1.TabIndex = 3
        '
        'LblvText
        '
        Me.LblvText.BackColor = System.Drawing.Color.Transparent
        Me.LblvText.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblvText.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblvText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblvText.Location = New System.Drawing.Point(124, 3)
        Me.LblvText.Name = "LblvText"
        Me.LblvText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblvText.Size = New System.Drawing.Size(10, 10)
        Me.LblvText.TabIndex = 6
        Me.LblvText.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LblvText.Visible = False
        '
        'Check1
        '
        Me.Check1.BackColor = System.Drawing.Color.Transparent
        Me.Check1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Check1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.Location = New System.Drawing.Point(15, 0)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(187, 20)
        Me.Check1.TabIndex = 6
        Me.Check1.Text = "Check1"
        Me.Check1.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.Color.Transparent
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(202, 0)
        Me.Command1.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(19, 20)
        Me.Command1.TabIndex = 5
        Me.Command1.Text = "i"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'LblStatus
        '
        Me.LblStatus.BackColor = System.Drawing.Color.Transparent
        Me.LblStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblStatus.Dock = System.Windows.Forms.DockStyle.Left
        Me.LblStatus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStatus.ForeColor = System.Drawing.Color.Black
        Me.LblStatus.Image = My.Resources.Resources._14x14__2_
        Me.LblStatus.Location = New System.Drawing.Point(0, 0)
        Me.LblStatus.Margin = New System.Windows.Forms.Padding(0)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblStatus.Size = New System.Drawing.Size(15, 20)
        Me.LblStatus.TabIndex = 7
        Me.LblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vTextBox
        '
        Me.vTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vTextBox.Location = New System.Drawing.Point(0, 0)
        Me.vTextBox.Name = "vTextBox"
        Me.vTextBox.Size = New System.Drawing.Size(43, 20)
        Me.vTextBox.TabIndex = 0
        '
        'lblRCTermIDE
        '
        Me.lblRCTermIDE.BackColor = System.Drawing.Color.Transparent
        Me.lblRCTermIDE.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRCTermIDE.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRCTermIDE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRCTermIDE.Location = New System.Drawing.Point(94, 27)
        Me.lblRCTermIDE.Name = "lblRCTermIDE"
        Me.lblRCTermIDE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRCTermIDE.Size = New System.Drawing.Size(81, 17)
        Me.lblRCTermIDE.TabIndex = 4
        Me.lblRCTermIDE.Text = "000000"
        Me.lblRCTermIDE.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblRCTermIDE.Visible = False
        '
        'RCvalue
        '
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblRCTermIDE)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.lblRCTermID)
        Me.Controls.Add(Me.lblReadCode)
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "RCvalue"
        Me.Size = New System.Drawing.Size(268, 20)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Public WithEvents Check1 As System.Windows.Forms.CheckBox
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents LblStatus As System.Windows.Forms.Label
    Public WithEvents vTextBox As System.Windows.Forms.TextBox
    Public WithEvents LblvText As System.Windows.Forms.Label
    Friend WithEvents lblRCTermIDE As System.Windows.Forms.Label

End Class
