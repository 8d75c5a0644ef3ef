<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBlank
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.RTFnotes = New System.Windows.Forms.RichTextBox
        Me.LblVersion = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.LblDefault = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.LblConsultDate = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.LblConsultType = New System.Windows.Forms.Label
        Me.CBoxConsult = New System.Windows.Forms.ComboBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.LblNotes = New System.Windows.Forms.Label
        Me.CBoxClinician = New System.Windows.Forms.ComboBox
        Me.ClinicalNotes = New System.Windows.Forms.TextBox
        Me.BtnEnable = New System.Windows.Forms.Button
        Me.BtnDisable = New System.Windows.Forms.Button
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.Combo1 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.Combo2 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.Frame1 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.Label22 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label23 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Picture5 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Picture6 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(831, 25)
        Me.ToolStrip1.TabIndex = 0
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = My.Resources.Resources.saveHS
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Text = "Save and close"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = My.Resources.Resources.NoAction
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Text = "Close"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.green_tick__3_
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "Legend"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.RTFnotes)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LblVersion)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox17)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox18)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Splitter1)
        Me.SplitContainer1.Size = New System.Drawing.Size(831, 628)
        Me.SplitContainer1.SplitterDistance = 206
        Me.SplitContainer1.TabIndex = 1
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.HideSelection = False
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(206, 370)
        Me.TreeView1.TabIndex = 0
        '
        'RTFnotes
        '
        Me.RTFnotes.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RTFnotes.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RTFnotes.Location = New System.Drawing.Point(0, 370)
        Me.RTFnotes.Name = "RTFnotes"
        Me.RTFnotes.ReadOnly = True
        Me.RTFnotes.Size = New System.Drawing.Size(206, 240)
        Me.RTFnotes.TabIndex = 1
        Me.RTFnotes.Text = ""
        '
        'LblVersion
        '
        Me.LblVersion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LblVersion.ForeColor = System.Drawing.Color.DimGray
        Me.LblVersion.Location = New System.Drawing.Point(0, 610)
        Me.LblVersion.Name = "LblVersion"
        Me.LblVersion.Size = New System.Drawing.Size(206, 18)
        Me.LblVersion.TabIndex = 2
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(621, 552)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LblDefault)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(613, 526)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Summary"
        '
        'LblDefault
        '
        Me.LblDefault.AutoSize = True
        Me.LblDefault.Location = New System.Drawing.Point(275, 240)
        Me.LblDefault.Name = "LblDefault"
        Me.LblDefault.Size = New System.Drawing.Size(0, 13)
        Me.LblDefault.TabIndex = 0
        Me.LblDefault.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(613, 526)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Data"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(613, 526)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "History"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Location = New System.Drawing.Point(16, 470)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(580, 44)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Key"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(300, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "The i button beside an item lists its history."
        '
        'GroupBox17
        '
        Me.GroupBox17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox17.Controls.Add(Me.LblConsultDate)
        Me.GroupBox17.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox17.Controls.Add(Me.LblConsultType)
        Me.GroupBox17.Controls.Add(Me.CBoxConsult)
        Me.GroupBox17.Location = New System.Drawing.Point(3, 554)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(260, 72)
        Me.GroupBox17.TabIndex = 1
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Consultation"
        '
        'LblConsultDate
        '
        Me.LblConsultDate.AutoSize = True
        Me.LblConsultDate.Location = New System.Drawing.Point(8, 22)
        Me.LblConsultDate.Name = "LblConsultDate"
        Me.LblConsultDate.Text = "Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(90, 18)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(157, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'LblConsultType
        '
        Me.LblConsultType.AutoSize = True
        Me.LblConsultType.Location = New System.Drawing.Point(8, 47)
        Me.LblConsultType.Name = "LblConsultType"
        Me.LblConsultType.Text = "Type"
        '
        'CBoxConsult
        '
        Me.CBoxConsult.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBoxConsult.Location = New System.Drawing.Point(90, 43)
        Me.CBoxConsult.Name = "CBoxConsult"
        Me.CBoxConsult.Size = New System.Drawing.Size(157, 21)
        Me.CBoxConsult.TabIndex = 1
        '
        'GroupBox18
        '
        Me.GroupBox18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox18.Controls.Add(Me.LblNotes)
        Me.GroupBox18.Controls.Add(Me.CBoxClinician)
        Me.GroupBox18.Controls.Add(Me.ClinicalNotes)
        Me.GroupBox18.Controls.Add(Me.BtnEnable)
        Me.GroupBox18.Controls.Add(Me.BtnDisable)
        Me.GroupBox18.Location = New System.Drawing.Point(268, 554)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(350, 72)
        Me.GroupBox18.TabIndex = 2
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Clinician"
        '
        'LblNotes
        '
        Me.LblNotes.AutoSize = True
        Me.LblNotes.Location = New System.Drawing.Point(8, 47)
        Me.LblNotes.Name = "LblNotes"
        Me.LblNotes.Text = "Notes"
        '
        'CBoxClinician
        '
        Me.CBoxClinician.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBoxClinician.Location = New System.Drawing.Point(8, 18)
        Me.CBoxClinician.Name = "CBoxClinician"
        Me.CBoxClinician.Size = New System.Drawing.Size(157, 21)
        Me.CBoxClinician.TabIndex = 0
        '
        'ClinicalNotes
        '
        Me.ClinicalNotes.Location = New System.Drawing.Point(60, 44)
        Me.ClinicalNotes.Name = "ClinicalNotes"
        Me.ClinicalNotes.Size = New System.Drawing.Size(282, 20)
        Me.ClinicalNotes.TabIndex = 1
        '
        'BtnEnable
        '
        Me.BtnEnable.Location = New System.Drawing.Point(180, 16)
        Me.BtnEnable.Name = "BtnEnable"
        Me.BtnEnable.Size = New System.Drawing.Size(160, 23)
        Me.BtnEnable.TabIndex = 2
        Me.BtnEnable.Text = "Reminder popup off"
        Me.BtnEnable.Visible = False
        '
        'BtnDisable
        '
        Me.BtnDisable.Location = New System.Drawing.Point(180, 16)
        Me.BtnDisable.Name = "BtnDisable"
        Me.BtnDisable.Size = New System.Drawing.Size(160, 23)
        Me.BtnDisable.TabIndex = 3
        Me.BtnDisable.Text = "Reminder popup on"
        Me.BtnDisable.Visible = False
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter1.Enabled = False
        Me.Splitter1.Location = New System.Drawing.Point(0, 552)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(621, 76)
        Me.Splitter1.TabStop = False
        '
        'BackgroundWorker1
        '
        '
        'FrmBlank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 653)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = My.Resources.Resources.talrivik5
        Me.Name = "FrmBlank"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmBlank"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Public WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Public WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Public WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Public WithEvents TreeView1 As System.Windows.Forms.TreeView
    Public WithEvents RTFnotes As System.Windows.Forms.RichTextBox
    Public WithEvents LblVersion As System.Windows.Forms.Label
    Public WithEvents TabControl1 As System.Windows.Forms.TabControl
    Public WithEvents TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents LblDefault As System.Windows.Forms.Label
    Public WithEvents TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Private WithEvents LblConsultDate As System.Windows.Forms.Label
    Public WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Private WithEvents LblConsultType As System.Windows.Forms.Label
    Public WithEvents CBoxConsult As System.Windows.Forms.ComboBox
    Public WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Private WithEvents LblNotes As System.Windows.Forms.Label
    Public WithEvents CBoxClinician As System.Windows.Forms.ComboBox
    Public WithEvents ClinicalNotes As System.Windows.Forms.TextBox
    Public WithEvents BtnEnable As System.Windows.Forms.Button
    Public WithEvents BtnDisable As System.Windows.Forms.Button
    Public WithEvents Splitter1 As System.Windows.Forms.Splitter
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Public WithEvents Combo1 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Combo2 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Frame1 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents Label22 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label23 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Picture5 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Picture6 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
End Class
