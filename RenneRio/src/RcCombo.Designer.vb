<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RcCombo
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
	Me.ComboBox1 = New System.Windows.Forms.ComboBox
	Me.BtnInfo = New System.Windows.Forms.Button
	Me.LblStatus = New System.Windows.Forms.Label
	Me.RcToolTip = New System.Windows.Forms.ToolTip(Me.components)
	Me.SuspendLayout()
	'
	'ComboBox1
	'
	Me.ComboBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
				Or System.Windows.Forms.AnchorStyles.Left) _
				Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
	Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
	Me.ComboBox1.FormattingEnabled = True
	Me.ComboBox1.Location = New System.Drawing.Point(16, 0)
	Me.ComboBox1.Name = "ComboBox1"
	Me.ComboBox1.Size = New System.Drawing.Size(159, 21)
	Me.ComboBox1.TabIndex = 0
	'
	'BtnInfo
	'
	Me.BtnInfo.Dock = System.Windows.Forms.DockStyle.Right
	Me.BtnInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	Me.BtnInfo.Location = New System.Drawing.Point(176, 0)
	Me.BtnInfo.Name = "BtnInfo"
	Me.BtnInfo.Size = New System.Drawing.Size(20, 22)
	Me.BtnInfo.TabIndex = 1
	Me.BtnInfo.Text = "i"
	Me.BtnInfo.UseVisualStyleBackColor = True
	'
	'LblStatus
	'
	Me.LblStatus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
				Or System.Windows.Forms.AnchorStyles.Left) _
				Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
	Me.LblStatus.AutoSize = True
	Me.LblStatus.Image = My.Resources.Resources._14x14__2_
	Me.LblStatus.Location = New System.Drawing.Point(0, 0)
	Me.LblStatus.MinimumSize = New System.Drawing.Size(14, 20)
	Me.LblStatus.Name = "LblStatus"
	Me.LblStatus.Size = New System.Drawing.Size(14, 20)
	Me.LblStatus.TabIndex = 2
	'
	'RcToolTip
	'
	Me.RcToolTip.AutomaticDelay = 50
	Me.RcToolTip.AutoPopDelay = 5000
	Me.RcToolTip.InitialDelay = 50
	Me.RcToolTip.IsBalloon = True
	Me.RcToolTip.ReshowDelay = 10
	'
	'RcCombo
	'
	Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
	Me.BackColor = System.Drawing.Color.Transparent
	Me.Controls.Add(Me.LblStatus)
	Me.Controls.Add(Me.BtnInfo)
	Me.Controls.Add(Me.ComboBox1)
	Me.Name = "RcCombo"
	Me.Size = New System.Drawing.Size(196, 22)
	Me.ResumeLayout(False)
	Me.PerformLayout()

End Sub
	Public WithEvents RcToolTip As System.Windows.Forms.ToolTip
	Public WithEvents LblStatus As System.Windows.Forms.Label
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
	Public WithEvents BtnInfo As System.Windows.Forms.Button

End Class
