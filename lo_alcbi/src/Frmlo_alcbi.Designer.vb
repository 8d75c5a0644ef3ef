Partial Class Frmlo_alcbi
    Inherits RenneRio.FrmBlank

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frmlo_alcbi))
        Me.HistGridX = New System.Windows.Forms.DataGridView
        Me.image = New System.Windows.Forms.DataGridViewImageColumn
        Me.two = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.three = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.four = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Histgrid = New System.Windows.Forms.DataGridView
        Me.StartDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label5 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.BtnBack1 = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.BtnBack2 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.BtnBack3 = New System.Windows.Forms.Button
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.LblCage = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.SubmitFrame1 = New RenneRio.SubmitFrame
        Me.CboWMeasure = New System.Windows.Forms.ComboBox
        Me.BtnTotal = New System.Windows.Forms.Button
        Me.BtnAnother = New System.Windows.Forms.Button
        Me.LblDrinkSmarter = New System.Windows.Forms.LinkLabel
        Me.LblSensibleLeaflet = New System.Windows.Forms.LinkLabel
        Me.Label37 = New System.Windows.Forms.Label
        Me.LblDaily = New System.Windows.Forms.Label
        Me.LblWeekly = New System.Windows.Forms.Label
        Me.TxtTotal = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextTotalDay = New System.Windows.Forms.TextBox
        Me.CboNStrength = New System.Windows.Forms.ComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.CboDrink = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.NumericPerDay = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.NumericPerWeek = New System.Windows.Forms.NumericUpDown
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.RCWeek = New RenneRio.RCvalue
        Me.CboWStrength = New System.Windows.Forms.ComboBox
        Me.CboCStrength = New System.Windows.Forms.ComboBox
        Me.CboBStrength = New System.Windows.Forms.ComboBox
        Me.CboSMeasure = New System.Windows.Forms.ComboBox
        Me.CboAMeasure = New System.Windows.Forms.ComboBox
        Me.CboCMeasure = New System.Windows.Forms.ComboBox
        Me.CboBMeasure = New System.Windows.Forms.ComboBox
        Me.RCDaily = New RenneRio.RCvalue
        Me.SubmitFrame3 = New RenneRio.SubmitFrame
        Me.RCScreening = New RenneRio.RCvalue
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.RCFollowup = New RenneRio.RCvalue
        Me.BtnCalcultor2 = New System.Windows.Forms.Button
        Me.RCDaily2 = New RenneRio.RCvalue
        Me.RCWeek2 = New RenneRio.RCvalue
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.SubmitFrame2 = New RenneRio.SubmitFrame
        Me.BtnFast = New System.Windows.Forms.Button
        Me.Btn5Shot = New System.Windows.Forms.Button
        Me.RCBIOther = New RenneRio.RCvalue
        Me.RCBIDeclined = New RenneRio.RCvalue
        Me.RcCReferral = New RenneRio.RcCombo
        Me.BtnFollowup = New System.Windows.Forms.Button
        Me.RCConsent = New RenneRio.RCvalue
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.RCOtherAg = New RenneRio.RCvalue
        Me.RcCScreening = New RenneRio.RcCombo
        Me.BtnCage = New System.Windows.Forms.Button
        Me.LblScreening = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtScreening = New System.Windows.Forms.TextBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.RCExDrinker = New RenneRio.RCvalue
        Me.RCTTotal = New RenneRio.RCvalue
        Me.BtnBI = New System.Windows.Forms.Button
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.LblABICribSheet = New System.Windows.Forms.LinkLabel
        Me.LblReferral = New System.Windows.Forms.LinkLabel
        Me.LblBI = New System.Windows.Forms.Label
        Me.RCBI = New RenneRio.RCvalue
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.LblShot = New System.Windows.Forms.Label
        Me.RCShot = New RenneRio.RCvalue
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.RadioButton23 = New System.Windows.Forms.RadioButton
        Me.RadioButton24 = New System.Windows.Forms.RadioButton
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.LblFast = New System.Windows.Forms.Label
        Me.RCFast = New RenneRio.RCvalue
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.RadioButton32 = New System.Windows.Forms.RadioButton
        Me.RadioButton34 = New System.Windows.Forms.RadioButton
        Me.RadioButton36 = New System.Windows.Forms.RadioButton
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.RadioButton27 = New System.Windows.Forms.RadioButton
        Me.RadioButton28 = New System.Windows.Forms.RadioButton
        Me.RadioButton29 = New System.Windows.Forms.RadioButton
        Me.RadioButton30 = New System.Windows.Forms.RadioButton
        Me.RadioButton31 = New System.Windows.Forms.RadioButton
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.RadioButton25 = New System.Windows.Forms.RadioButton
        Me.RadioButton26 = New System.Windows.Forms.RadioButton
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.TabControl2 = New System.Windows.Forms.TabControl
        CType(Me.Combo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Combo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frame1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.HistGridX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.SubmitFrame1.SuspendLayout()
        CType(Me.NumericPerDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericPerWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubmitFrame3.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SubmitFrame2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.LineColor = System.Drawing.Color.Black
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage7, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage6, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage5, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage4, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage2, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage3, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage1, 0)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Histgrid)
        Me.TabPage1.Controls.Add(Me.HistGridX)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Text = "History"
        Me.TabPage1.Controls.SetChildIndex(Me.Label5, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.LblDefault, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.HistGridX, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.Histgrid, 0)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TabControl2)
        Me.TabPage2.Controls.Add(Me.GroupBox22)
        Me.TabPage2.Controls.Add(Me.SubmitFrame1)
        Me.TabPage2.Controls.Add(Me.RCDaily)
        Me.TabPage2.Text = "Alcohol Brief Intervention"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.BtnBI)
        Me.TabPage3.Controls.Add(Me.GroupBox23)
        Me.TabPage3.Controls.Add(Me.RCOtherAg)
        Me.TabPage3.Controls.Add(Me.RcCScreening)
        Me.TabPage3.Controls.Add(Me.BtnCage)
        Me.TabPage3.Controls.Add(Me.LblScreening)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.TxtScreening)
        Me.TabPage3.Controls.Add(Me.SubmitFrame3)
        Me.TabPage3.Text = "Follow Up"
        Me.TabPage3.Controls.SetChildIndex(Me.SubmitFrame3, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox6, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.TxtScreening, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.Label1, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.LblScreening, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.BtnCage, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.RcCScreening, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.RCOtherAg, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox23, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.BtnBI, 0)
        '
        'CBoxClinician
        '
        Me.CBoxClinician.Size = New System.Drawing.Size(157, 22)
        '
        'GroupBox6
        '
        Me.GroupBox6.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox6.Location = New System.Drawing.Point(16, 477)
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.MediumBlue
        '
        'LblDefault
        '
        Me.LblDefault.Location = New System.Drawing.Point(275, 240)
        '
        'CBoxConsult
        '
        Me.CBoxConsult.Size = New System.Drawing.Size(157, 22)
        '
        'HistGridX
        '
        Me.HistGridX.AllowUserToAddRows = False
        Me.HistGridX.AllowUserToDeleteRows = False
        Me.HistGridX.AllowUserToResizeRows = False
        Me.HistGridX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HistGridX.ColumnHeadersVisible = False
        Me.HistGridX.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.image, Me.two, Me.three, Me.four})
        Me.HistGridX.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.HistGridX.Location = New System.Drawing.Point(16, 492)
        Me.HistGridX.MultiSelect = False
        Me.HistGridX.Name = "HistGridX"
        Me.HistGridX.ReadOnly = True
        Me.HistGridX.RowHeadersVisible = False
        Me.HistGridX.RowTemplate.Height = 18
        Me.HistGridX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistGridX.Size = New System.Drawing.Size(582, 58)
        Me.HistGridX.TabIndex = 67
        Me.HistGridX.Visible = False
        '
        'image
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle9.NullValue = "System.Drawing.Bitmap"
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.image.DefaultCellStyle = DataGridViewCellStyle9
        Me.image.FillWeight = 75.0!
        Me.image.HeaderText = ""
        Me.image.Image = CType(resources.GetObject("image.Image"), System.Drawing.Image)
        Me.image.Name = "image"
        Me.image.ReadOnly = True
        Me.image.Width = 20
        '
        'two
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.two.DefaultCellStyle = DataGridViewCellStyle10
        Me.two.HeaderText = "Data"
        Me.two.Name = "two"
        Me.two.ReadOnly = True
        Me.two.Width = 180
        '
        'three
        '
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.three.DefaultCellStyle = DataGridViewCellStyle11
        Me.three.HeaderText = "Date"
        Me.three.Name = "three"
        Me.three.ReadOnly = True
        Me.three.Width = 70
        '
        'four
        '
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.four.DefaultCellStyle = DataGridViewCellStyle12
        Me.four.HeaderText = "Comments"
        Me.four.Name = "four"
        Me.four.ReadOnly = True
        Me.four.Width = 600
        '
        'Histgrid
        '
        Me.Histgrid.AllowUserToAddRows = False
        Me.Histgrid.AllowUserToDeleteRows = False
        DataGridViewCellStyle13 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Histgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.Histgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Histgrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StartDate, Me.Description, Me.Comments})
        Me.Histgrid.Location = New System.Drawing.Point(16, 18)
        Me.Histgrid.Name = "Histgrid"
        Me.Histgrid.ReadOnly = True
        Me.Histgrid.RowTemplate.Height = 18
        Me.Histgrid.ShowEditingIcon = False
        Me.Histgrid.Size = New System.Drawing.Size(584, 543)
        Me.Histgrid.TabIndex = 68
        '
        'StartDate
        '
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.StartDate.DefaultCellStyle = DataGridViewCellStyle4
        Me.StartDate.HeaderText = "Date"
        Me.StartDate.Name = "StartDate"
        Me.StartDate.ReadOnly = True
        Me.StartDate.Width = 75
        '
        'Description
        '
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        Me.Description.Width = 275
        '
        'Comments
        '
        Me.Comments.HeaderText = "Comments"
        Me.Comments.Name = "Comments"
        Me.Comments.ReadOnly = True
        Me.Comments.Width = 600
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(16, 473)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(161, 17)
        Me.Label5.TabIndex = 70
        Me.Label5.Text = "Contract data:"
        Me.Label5.Visible = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.BtnBack1)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.Button4)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Controls.Add(Me.Label12)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(615, 580)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "5 Shot"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'BtnBack1
        '
        Me.BtnBack1.Location = New System.Drawing.Point(480, 436)
        Me.BtnBack1.Name = "BtnBack1"
        Me.BtnBack1.Size = New System.Drawing.Size(107, 23)
        Me.BtnBack1.TabIndex = 35
        Me.BtnBack1.Text = "Back to Screening"
        Me.BtnBack1.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(140, 440)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 16)
        Me.Label21.TabIndex = 28
        Me.Label21.Text = "Result"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(23, 436)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(107, 23)
        Me.Button4.TabIndex = 27
        Me.Button4.Text = "Record Result"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(186, 440)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(87, 16)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Not Recorded"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(21, 462)
        Me.Label12.MaximumSize = New System.Drawing.Size(400, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(299, 14)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "(A score of 2.5 or greater indicates possible alcohol misuse)"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label20)
        Me.TabPage5.Controls.Add(Me.Label16)
        Me.TabPage5.Controls.Add(Me.BtnBack2)
        Me.TabPage5.Controls.Add(Me.Button5)
        Me.TabPage5.Controls.Add(Me.Label15)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(615, 580)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "FAST"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(242, 282)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 16)
        Me.Label20.TabIndex = 67
        Me.Label20.Text = "Result"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(285, 282)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(87, 16)
        Me.Label16.TabIndex = 66
        Me.Label16.Text = "Not Recorded"
        '
        'BtnBack2
        '
        Me.BtnBack2.Location = New System.Drawing.Point(482, 313)
        Me.BtnBack2.Name = "BtnBack2"
        Me.BtnBack2.Size = New System.Drawing.Size(107, 23)
        Me.BtnBack2.TabIndex = 36
        Me.BtnBack2.Text = "Back to Screening"
        Me.BtnBack2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(27, 313)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(107, 23)
        Me.Button5.TabIndex = 28
        Me.Button5.Text = "Record Result"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(26, 347)
        Me.Label15.MaximumSize = New System.Drawing.Size(570, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(559, 126)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = resources.GetString("Label15.Text")
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.BtnBack3)
        Me.TabPage6.Controls.Add(Me.GroupBox19)
        Me.TabPage6.Controls.Add(Me.Label19)
        Me.TabPage6.Controls.Add(Me.Button6)
        Me.TabPage6.Controls.Add(Me.LblCage)
        Me.TabPage6.Controls.Add(Me.Label18)
        Me.TabPage6.Controls.Add(Me.GroupBox16)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(615, 580)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "CAGE"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'BtnBack3
        '
        Me.BtnBack3.Location = New System.Drawing.Point(482, 249)
        Me.BtnBack3.Name = "BtnBack3"
        Me.BtnBack3.Size = New System.Drawing.Size(107, 23)
        Me.BtnBack3.TabIndex = 37
        Me.BtnBack3.Text = "Back to Screening"
        Me.BtnBack3.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label26)
        Me.GroupBox19.Controls.Add(Me.Label27)
        Me.GroupBox19.Controls.Add(Me.Label28)
        Me.GroupBox19.Controls.Add(Me.Label29)
        Me.GroupBox19.ForeColor = System.Drawing.Color.Red
        Me.GroupBox19.Location = New System.Drawing.Point(25, 8)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(564, 57)
        Me.GroupBox19.TabIndex = 34
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Remember:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(336, 19)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 28)
        Me.Label26.TabIndex = 36
        Me.Label26.Text = "50ml spirit (37.5%) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "= 2 units"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(178, 19)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(140, 28)
        Me.Label27.TabIndex = 35
        Me.Label27.Text = "330ml bottle of lager (4.5%)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " = 1.4 units"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(8, 19)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(152, 28)
        Me.Label28.TabIndex = 34
        Me.Label28.Text = "250ml large white wine (12%)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " = 3 units"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(454, 19)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 28)
        Me.Label29.TabIndex = 33
        Me.Label29.Text = "Pint of lager (4.1%)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " = 2.3 units"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(135, 255)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 16)
        Me.Label19.TabIndex = 23
        Me.Label19.Text = "Result"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(25, 251)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(107, 23)
        Me.Button6.TabIndex = 22
        Me.Button6.Text = "Record Result"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'LblCage
        '
        Me.LblCage.AutoSize = True
        Me.LblCage.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCage.Location = New System.Drawing.Point(178, 255)
        Me.LblCage.Name = "LblCage"
        Me.LblCage.Size = New System.Drawing.Size(87, 16)
        Me.LblCage.TabIndex = 21
        Me.LblCage.Text = "Not Recorded"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(22, 281)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(473, 28)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Two positive responses are considered a positive result and indicate that further" & _
            " assessment is " & Global.Microsoft.VisualBasic.vbCrLf & "warranted.  (Nilssen & Cone, 1994 – taken from Mayfield et al 1974) "
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.CheckBox4)
        Me.GroupBox16.Controls.Add(Me.CheckBox3)
        Me.GroupBox16.Controls.Add(Me.CheckBox2)
        Me.GroupBox16.Controls.Add(Me.CheckBox1)
        Me.GroupBox16.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox16.Location = New System.Drawing.Point(25, 74)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(564, 158)
        Me.GroupBox16.TabIndex = 19
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "CAGE - Ask all four questions and tick where the answer is yes."
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox4.Location = New System.Drawing.Point(21, 111)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(440, 30)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "E Eye opener: Have you ever had a drink first thing in the morning to steady your" & _
            " nerves" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or to get rid of a hangover? "
        Me.CheckBox4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox3.Location = New System.Drawing.Point(21, 78)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(285, 17)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "G Have you ever felt bad or Guilty about your drinking?"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox2.Location = New System.Drawing.Point(21, 49)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(294, 17)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "A Have people Annoyed you by criticising your drinking? "
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox1.Location = New System.Drawing.Point(21, 25)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(312, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "C Have you ever felt you should Cut down on your drinking? "
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'SubmitFrame1
        '
        Me.SubmitFrame1.Controls.Add(Me.CboWMeasure)
        Me.SubmitFrame1.Controls.Add(Me.BtnTotal)
        Me.SubmitFrame1.Controls.Add(Me.BtnAnother)
        Me.SubmitFrame1.Controls.Add(Me.LblDrinkSmarter)
        Me.SubmitFrame1.Controls.Add(Me.LblSensibleLeaflet)
        Me.SubmitFrame1.Controls.Add(Me.Label37)
        Me.SubmitFrame1.Controls.Add(Me.LblDaily)
        Me.SubmitFrame1.Controls.Add(Me.LblWeekly)
        Me.SubmitFrame1.Controls.Add(Me.TxtTotal)
        Me.SubmitFrame1.Controls.Add(Me.Label38)
        Me.SubmitFrame1.Controls.Add(Me.TextTotalDay)
        Me.SubmitFrame1.Controls.Add(Me.CboNStrength)
        Me.SubmitFrame1.Controls.Add(Me.Label39)
        Me.SubmitFrame1.Controls.Add(Me.CboDrink)
        Me.SubmitFrame1.Controls.Add(Me.Label40)
        Me.SubmitFrame1.Controls.Add(Me.NumericPerDay)
        Me.SubmitFrame1.Controls.Add(Me.Label3)
        Me.SubmitFrame1.Controls.Add(Me.NumericPerWeek)
        Me.SubmitFrame1.Controls.Add(Me.Label35)
        Me.SubmitFrame1.Controls.Add(Me.Label36)
        Me.SubmitFrame1.Controls.Add(Me.RCWeek)
        Me.SubmitFrame1.Controls.Add(Me.CboWStrength)
        Me.SubmitFrame1.Controls.Add(Me.CboCStrength)
        Me.SubmitFrame1.Controls.Add(Me.CboBStrength)
        Me.SubmitFrame1.Controls.Add(Me.CboSMeasure)
        Me.SubmitFrame1.Controls.Add(Me.CboAMeasure)
        Me.SubmitFrame1.Controls.Add(Me.CboCMeasure)
        Me.SubmitFrame1.Controls.Add(Me.CboBMeasure)
        Me.SubmitFrame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame1.Location = New System.Drawing.Point(10, 10)
        Me.SubmitFrame1.Name = "SubmitFrame1"
        Me.SubmitFrame1.Size = New System.Drawing.Size(595, 152)
        Me.SubmitFrame1.TabIndex = 0
        Me.SubmitFrame1.TabStop = False
        Me.SubmitFrame1.Text = "Alcohol Consumption"
        '
        'CboWMeasure
        '
        Me.CboWMeasure.FormattingEnabled = True
        Me.CboWMeasure.Items.AddRange(New Object() {"", "Small glass (125ml)", "Large glass (250ml)", "Bottle (750ml)"})
        Me.CboWMeasure.Location = New System.Drawing.Point(16, 117)
        Me.CboWMeasure.Name = "CboWMeasure"
        Me.CboWMeasure.Size = New System.Drawing.Size(128, 22)
        Me.CboWMeasure.TabIndex = 126
        Me.CboWMeasure.Visible = False
        '
        'BtnTotal
        '
        Me.BtnTotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BtnTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTotal.ForeColor = System.Drawing.Color.SlateGray
        Me.BtnTotal.Location = New System.Drawing.Point(219, 80)
        Me.BtnTotal.Name = "BtnTotal"
        Me.BtnTotal.Size = New System.Drawing.Size(101, 25)
        Me.BtnTotal.TabIndex = 121
        Me.BtnTotal.Text = "calculate total"
        Me.BtnTotal.UseVisualStyleBackColor = False
        '
        'BtnAnother
        '
        Me.BtnAnother.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BtnAnother.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAnother.ForeColor = System.Drawing.Color.SlateGray
        Me.BtnAnother.Location = New System.Drawing.Point(219, 114)
        Me.BtnAnother.Name = "BtnAnother"
        Me.BtnAnother.Size = New System.Drawing.Size(101, 25)
        Me.BtnAnother.TabIndex = 120
        Me.BtnAnother.Text = "+ another drink"
        Me.BtnAnother.UseVisualStyleBackColor = False
        '
        'LblDrinkSmarter
        '
        Me.LblDrinkSmarter.AutoSize = True
        Me.LblDrinkSmarter.Location = New System.Drawing.Point(474, 120)
        Me.LblDrinkSmarter.Name = "LblDrinkSmarter"
        Me.LblDrinkSmarter.Size = New System.Drawing.Size(114, 14)
        Me.LblDrinkSmarter.TabIndex = 98
        Me.LblDrinkSmarter.TabStop = True
        Me.LblDrinkSmarter.Text = "Drink Smarter Website"
        '
        'LblSensibleLeaflet
        '
        Me.LblSensibleLeaflet.AutoSize = True
        Me.LblSensibleLeaflet.Location = New System.Drawing.Point(340, 120)
        Me.LblSensibleLeaflet.Name = "LblSensibleLeaflet"
        Me.LblSensibleLeaflet.Size = New System.Drawing.Size(125, 14)
        Me.LblSensibleLeaflet.TabIndex = 97
        Me.LblSensibleLeaflet.TabStop = True
        Me.LblSensibleLeaflet.Text = "Sensible Drinking Leaflet"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label37.Location = New System.Drawing.Point(339, 23)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(94, 13)
        Me.Label37.TabIndex = 118
        Me.Label37.Text = "Total units per day"
        '
        'LblDaily
        '
        Me.LblDaily.AutoSize = True
        Me.LblDaily.Location = New System.Drawing.Point(412, 42)
        Me.LblDaily.Name = "LblDaily"
        Me.LblDaily.Size = New System.Drawing.Size(100, 14)
        Me.LblDaily.TabIndex = 113
        Me.LblDaily.Text = "Last daily consump"
        '
        'LblWeekly
        '
        Me.LblWeekly.AutoSize = True
        Me.LblWeekly.Location = New System.Drawing.Point(412, 81)
        Me.LblWeekly.Name = "LblWeekly"
        Me.LblWeekly.Size = New System.Drawing.Size(113, 14)
        Me.LblWeekly.TabIndex = 114
        Me.LblWeekly.Text = "Last weekly consump"
        '
        'TxtTotal
        '
        Me.TxtTotal.Location = New System.Drawing.Point(341, 78)
        Me.TxtTotal.Name = "TxtTotal"
        Me.TxtTotal.Size = New System.Drawing.Size(57, 20)
        Me.TxtTotal.TabIndex = 115
        Me.TxtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label38.Location = New System.Drawing.Point(339, 63)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(103, 13)
        Me.Label38.TabIndex = 116
        Me.Label38.Text = "Total units per week"
        '
        'TextTotalDay
        '
        Me.TextTotalDay.Location = New System.Drawing.Point(341, 39)
        Me.TextTotalDay.Name = "TextTotalDay"
        Me.TextTotalDay.Size = New System.Drawing.Size(57, 20)
        Me.TextTotalDay.TabIndex = 117
        Me.TextTotalDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CboNStrength
        '
        Me.CboNStrength.Enabled = False
        Me.CboNStrength.FormattingEnabled = True
        Me.CboNStrength.Location = New System.Drawing.Point(16, 77)
        Me.CboNStrength.Name = "CboNStrength"
        Me.CboNStrength.Size = New System.Drawing.Size(128, 22)
        Me.CboNStrength.TabIndex = 112
        Me.CboNStrength.Text = "Not Required"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label39.Location = New System.Drawing.Point(14, 61)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(50, 13)
        Me.Label39.TabIndex = 111
        Me.Label39.Text = "Strength:"
        '
        'CboDrink
        '
        Me.CboDrink.FormattingEnabled = True
        Me.CboDrink.Items.AddRange(New Object() {"", "Beer/lager", "Cider", "Wines", "Spirits", "Alcopops"})
        Me.CboDrink.Location = New System.Drawing.Point(16, 37)
        Me.CboDrink.Name = "CboDrink"
        Me.CboDrink.Size = New System.Drawing.Size(128, 22)
        Me.CboDrink.TabIndex = 109
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label40.Location = New System.Drawing.Point(14, 21)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(77, 13)
        Me.Label40.TabIndex = 110
        Me.Label40.Text = "Select a Drink:"
        '
        'NumericPerDay
        '
        Me.NumericPerDay.BackColor = System.Drawing.Color.Tomato
        Me.NumericPerDay.Location = New System.Drawing.Point(162, 39)
        Me.NumericPerDay.Name = "NumericPerDay"
        Me.NumericPerDay.Size = New System.Drawing.Size(43, 20)
        Me.NumericPerDay.TabIndex = 104
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label3.Location = New System.Drawing.Point(159, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(151, 13)
        Me.Label3.TabIndex = 103
        Me.Label3.Text = "Max measures in a single day?"
        '
        'NumericPerWeek
        '
        Me.NumericPerWeek.BackColor = System.Drawing.Color.Tomato
        Me.NumericPerWeek.Location = New System.Drawing.Point(162, 78)
        Me.NumericPerWeek.Name = "NumericPerWeek"
        Me.NumericPerWeek.Size = New System.Drawing.Size(43, 20)
        Me.NumericPerWeek.TabIndex = 101
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label35.Location = New System.Drawing.Point(159, 63)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(129, 13)
        Me.Label35.TabIndex = 100
        Me.Label35.Text = "No. consumed per week?"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label36.Location = New System.Drawing.Point(14, 101)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(51, 13)
        Me.Label36.TabIndex = 99
        Me.Label36.Text = "Measure:"
        '
        'RCWeek
        '
        Me.RCWeek.BackColor = System.Drawing.Color.Transparent
        Me.RCWeek.Caption = "Alcohol consumption (per week)"
        Me.RCWeek.Description = "Alcohol consumption"
        Me.RCWeek.EpisodeType = Nothing
        Me.RCWeek.EpisodeTypeFlag = False
        Me.RCWeek.Extension = Nothing
        Me.RCWeek.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCWeek.HiddenExt = ""
        Me.RCWeek.LabelStatus = Nothing
        Me.RCWeek.Location = New System.Drawing.Point(234, 140)
        Me.RCWeek.Name = "RCWeek"
        Me.RCWeek.Priority = CType(2, Short)
        Me.RCWeek.QualifierType = Nothing
        Me.RCWeek.QualifierValue = Nothing
        Me.RCWeek.RCtermID = "00cF9"
        Me.RCWeek.RCtermIDE = "000000"
        Me.RCWeek.ReadCode = "136.."
        Me.RCWeek.SetToolTip = Nothing
        Me.RCWeek.Size = New System.Drawing.Size(141, 20)
        Me.RCWeek.StartDate = New Date(CType(0, Long))
        Me.RCWeek.TabIndex = 45
        Me.RCWeek.Units = "U/week"
        Me.RCWeek.Value = CType(0, Short)
        Me.RCWeek.Visibility = False
        Me.RCWeek.vText = ""
        Me.RCWeek.vTextStatus = False
        '
        'CboWStrength
        '
        Me.CboWStrength.FormattingEnabled = True
        Me.CboWStrength.Items.AddRange(New Object() {"", "9%", "10%", "11%", "12%", "13%", "14%"})
        Me.CboWStrength.Location = New System.Drawing.Point(16, 77)
        Me.CboWStrength.Name = "CboWStrength"
        Me.CboWStrength.Size = New System.Drawing.Size(128, 22)
        Me.CboWStrength.TabIndex = 122
        Me.CboWStrength.Visible = False
        '
        'CboCStrength
        '
        Me.CboCStrength.FormattingEnabled = True
        Me.CboCStrength.Items.AddRange(New Object() {"", "Medium", "Strong"})
        Me.CboCStrength.Location = New System.Drawing.Point(16, 77)
        Me.CboCStrength.Name = "CboCStrength"
        Me.CboCStrength.Size = New System.Drawing.Size(128, 22)
        Me.CboCStrength.TabIndex = 123
        Me.CboCStrength.Visible = False
        '
        'CboBStrength
        '
        Me.CboBStrength.FormattingEnabled = True
        Me.CboBStrength.Items.AddRange(New Object() {"", "Mild", "Medium", "Strong"})
        Me.CboBStrength.Location = New System.Drawing.Point(16, 77)
        Me.CboBStrength.Name = "CboBStrength"
        Me.CboBStrength.Size = New System.Drawing.Size(128, 22)
        Me.CboBStrength.TabIndex = 124
        '
        'CboSMeasure
        '
        Me.CboSMeasure.FormattingEnabled = True
        Me.CboSMeasure.Items.AddRange(New Object() {"", "Single measure", "Double measure", "Bottle (700ml)", "Bottle (1L)"})
        Me.CboSMeasure.Location = New System.Drawing.Point(16, 117)
        Me.CboSMeasure.Name = "CboSMeasure"
        Me.CboSMeasure.Size = New System.Drawing.Size(128, 22)
        Me.CboSMeasure.TabIndex = 125
        Me.CboSMeasure.Visible = False
        '
        'CboAMeasure
        '
        Me.CboAMeasure.FormattingEnabled = True
        Me.CboAMeasure.Items.AddRange(New Object() {"", "Small bottle (275ml)", "Large bottle (700ml)"})
        Me.CboAMeasure.Location = New System.Drawing.Point(16, 117)
        Me.CboAMeasure.Name = "CboAMeasure"
        Me.CboAMeasure.Size = New System.Drawing.Size(128, 22)
        Me.CboAMeasure.TabIndex = 102
        '
        'CboCMeasure
        '
        Me.CboCMeasure.FormattingEnabled = True
        Me.CboCMeasure.Items.AddRange(New Object() {"", "Pint", "440ml can", "1 litre bottle"})
        Me.CboCMeasure.Location = New System.Drawing.Point(16, 117)
        Me.CboCMeasure.Name = "CboCMeasure"
        Me.CboCMeasure.Size = New System.Drawing.Size(128, 22)
        Me.CboCMeasure.TabIndex = 127
        Me.CboCMeasure.Visible = False
        '
        'CboBMeasure
        '
        Me.CboBMeasure.FormattingEnabled = True
        Me.CboBMeasure.Items.AddRange(New Object() {"", "Pint", "440ml can", "330ml bottle"})
        Me.CboBMeasure.Location = New System.Drawing.Point(16, 117)
        Me.CboBMeasure.Name = "CboBMeasure"
        Me.CboBMeasure.Size = New System.Drawing.Size(128, 22)
        Me.CboBMeasure.TabIndex = 128
        '
        'RCDaily
        '
        Me.RCDaily.BackColor = System.Drawing.Color.Transparent
        Me.RCDaily.Caption = "Alcohol consumption (heaviest drinking day)"
        Me.RCDaily.Description = "Alcohol consumption NOS"
        Me.RCDaily.EpisodeType = Nothing
        Me.RCDaily.EpisodeTypeFlag = False
        Me.RCDaily.Extension = Nothing
        Me.RCDaily.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDaily.HiddenExt = "units on heaviest drinking day"
        Me.RCDaily.LabelStatus = Nothing
        Me.RCDaily.Location = New System.Drawing.Point(109, 152)
        Me.RCDaily.Name = "RCDaily"
        Me.RCDaily.Priority = CType(2, Short)
        Me.RCDaily.QualifierType = Nothing
        Me.RCDaily.QualifierValue = Nothing
        Me.RCDaily.RCtermID = "00cFV"
        Me.RCDaily.RCtermIDE = "000000"
        Me.RCDaily.ReadCode = "136Z."
        Me.RCDaily.SetToolTip = Nothing
        Me.RCDaily.Size = New System.Drawing.Size(101, 20)
        Me.RCDaily.StartDate = New Date(CType(0, Long))
        Me.RCDaily.TabIndex = 46
        Me.RCDaily.Units = "U/day"
        Me.RCDaily.Value = CType(0, Short)
        Me.RCDaily.Visibility = False
        Me.RCDaily.vText = ""
        Me.RCDaily.vTextStatus = False
        '
        'SubmitFrame3
        '
        Me.SubmitFrame3.Controls.Add(Me.RCScreening)
        Me.SubmitFrame3.Controls.Add(Me.GroupBox21)
        Me.SubmitFrame3.Controls.Add(Me.RCFollowup)
        Me.SubmitFrame3.Controls.Add(Me.BtnCalcultor2)
        Me.SubmitFrame3.Controls.Add(Me.RCDaily2)
        Me.SubmitFrame3.Controls.Add(Me.RCWeek2)
        Me.SubmitFrame3.Controls.Add(Me.GroupBox5)
        Me.SubmitFrame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame3.Location = New System.Drawing.Point(16, 16)
        Me.SubmitFrame3.Name = "SubmitFrame3"
        Me.SubmitFrame3.Size = New System.Drawing.Size(585, 327)
        Me.SubmitFrame3.TabIndex = 56
        Me.SubmitFrame3.TabStop = False
        Me.SubmitFrame3.Text = "Follow Up"
        '
        'RCScreening
        '
        Me.RCScreening.BackColor = System.Drawing.Color.Transparent
        Me.RCScreening.Caption = "Screening tool"
        Me.RCScreening.Description = Nothing
        Me.RCScreening.EpisodeType = Nothing
        Me.RCScreening.EpisodeTypeFlag = False
        Me.RCScreening.Extension = Nothing
        Me.RCScreening.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCScreening.HiddenExt = ""
        Me.RCScreening.LabelStatus = Nothing
        Me.RCScreening.Location = New System.Drawing.Point(436, 177)
        Me.RCScreening.Name = "RCScreening"
        Me.RCScreening.Priority = CType(2, Short)
        Me.RCScreening.QualifierType = Nothing
        Me.RCScreening.QualifierValue = Nothing
        Me.RCScreening.RCtermID = "000000"
        Me.RCScreening.RCtermIDE = "000000"
        Me.RCScreening.ReadCode = "9N4Z."
        Me.RCScreening.SetToolTip = Nothing
        Me.RCScreening.Size = New System.Drawing.Size(101, 20)
        Me.RCScreening.StartDate = New Date(CType(0, Long))
        Me.RCScreening.TabIndex = 67
        Me.RCScreening.Units = Nothing
        Me.RCScreening.Value = CType(0, Short)
        Me.RCScreening.Visibility = True
        Me.RCScreening.vText = ""
        Me.RCScreening.vTextStatus = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label34)
        Me.GroupBox21.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox21.Location = New System.Drawing.Point(17, 162)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(392, 149)
        Me.GroupBox21.TabIndex = 66
        Me.GroupBox21.TabStop = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label34.Location = New System.Drawing.Point(11, 15)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(371, 126)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = resources.GetString("Label34.Text")
        '
        'RCFollowup
        '
        Me.RCFollowup.BackColor = System.Drawing.Color.Transparent
        Me.RCFollowup.Caption = "Brief Intervention follow up"
        Me.RCFollowup.Description = "Extended interv for excessive alc cons complt"
        Me.RCFollowup.EpisodeType = Nothing
        Me.RCFollowup.EpisodeTypeFlag = False
        Me.RCFollowup.Extension = Nothing
        Me.RCFollowup.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFollowup.HiddenExt = ""
        Me.RCFollowup.LabelStatus = Nothing
        Me.RCFollowup.Location = New System.Drawing.Point(6, 28)
        Me.RCFollowup.Name = "RCFollowup"
        Me.RCFollowup.Priority = CType(2, Short)
        Me.RCFollowup.QualifierType = Nothing
        Me.RCFollowup.QualifierValue = Nothing
        Me.RCFollowup.RCtermID = "Yas6y"
        Me.RCFollowup.RCtermIDE = "000000"
        Me.RCFollowup.ReadCode = "9k1B."
        Me.RCFollowup.SetToolTip = Nothing
        Me.RCFollowup.Size = New System.Drawing.Size(193, 20)
        Me.RCFollowup.StartDate = New Date(CType(0, Long))
        Me.RCFollowup.TabIndex = 65
        Me.RCFollowup.Units = Nothing
        Me.RCFollowup.Value = CType(0, Short)
        Me.RCFollowup.Visibility = True
        Me.RCFollowup.vText = ""
        Me.RCFollowup.vTextStatus = True
        '
        'BtnCalcultor2
        '
        Me.BtnCalcultor2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCalcultor2.Location = New System.Drawing.Point(363, 116)
        Me.BtnCalcultor2.Name = "BtnCalcultor2"
        Me.BtnCalcultor2.Size = New System.Drawing.Size(164, 25)
        Me.BtnCalcultor2.TabIndex = 64
        Me.BtnCalcultor2.Text = "Calculate daily + weekly units"
        Me.BtnCalcultor2.UseVisualStyleBackColor = True
        '
        'RCDaily2
        '
        Me.RCDaily2.BackColor = System.Drawing.Color.Transparent
        Me.RCDaily2.Caption = "Alcohol consumption (heaviest drinking day)"
        Me.RCDaily2.Description = "Alcohol consumption NOS"
        Me.RCDaily2.EpisodeType = Nothing
        Me.RCDaily2.EpisodeTypeFlag = False
        Me.RCDaily2.Extension = Nothing
        Me.RCDaily2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDaily2.HiddenExt = "units on heaviest drinking day"
        Me.RCDaily2.LabelStatus = Nothing
        Me.RCDaily2.Location = New System.Drawing.Point(6, 107)
        Me.RCDaily2.Name = "RCDaily2"
        Me.RCDaily2.Priority = CType(2, Short)
        Me.RCDaily2.QualifierType = Nothing
        Me.RCDaily2.QualifierValue = Nothing
        Me.RCDaily2.RCtermID = "00cFV"
        Me.RCDaily2.RCtermIDE = "000000"
        Me.RCDaily2.ReadCode = "136Z."
        Me.RCDaily2.SetToolTip = Nothing
        Me.RCDaily2.Size = New System.Drawing.Size(340, 20)
        Me.RCDaily2.StartDate = New Date(CType(0, Long))
        Me.RCDaily2.TabIndex = 63
        Me.RCDaily2.Units = "U/day"
        Me.RCDaily2.Value = CType(0, Short)
        Me.RCDaily2.Visibility = True
        Me.RCDaily2.vText = ""
        Me.RCDaily2.vTextStatus = False
        '
        'RCWeek2
        '
        Me.RCWeek2.BackColor = System.Drawing.Color.Transparent
        Me.RCWeek2.Caption = "Alcohol consumption (per week)"
        Me.RCWeek2.Description = "Alcohol consumption"
        Me.RCWeek2.EpisodeType = Nothing
        Me.RCWeek2.EpisodeTypeFlag = False
        Me.RCWeek2.Extension = Nothing
        Me.RCWeek2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCWeek2.HiddenExt = ""
        Me.RCWeek2.LabelStatus = Nothing
        Me.RCWeek2.Location = New System.Drawing.Point(6, 133)
        Me.RCWeek2.Name = "RCWeek2"
        Me.RCWeek2.Priority = CType(2, Short)
        Me.RCWeek2.QualifierType = Nothing
        Me.RCWeek2.QualifierValue = Nothing
        Me.RCWeek2.RCtermID = "00cF9"
        Me.RCWeek2.RCtermIDE = "000000"
        Me.RCWeek2.ReadCode = "136X."
        Me.RCWeek2.SetToolTip = Nothing
        Me.RCWeek2.Size = New System.Drawing.Size(340, 20)
        Me.RCWeek2.StartDate = New Date(CType(0, Long))
        Me.RCWeek2.TabIndex = 62
        Me.RCWeek2.Units = "U/week"
        Me.RCWeek2.Value = CType(0, Short)
        Me.RCWeek2.Visibility = True
        Me.RCWeek2.vText = ""
        Me.RCWeek2.vTextStatus = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox5.Location = New System.Drawing.Point(17, 55)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(551, 37)
        Me.GroupBox5.TabIndex = 61
        Me.GroupBox5.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label10.Location = New System.Drawing.Point(4, 15)
        Me.Label10.MaximumSize = New System.Drawing.Size(550, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(545, 14)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Patients should be asked about their current alcohol use and offered further supp" & _
            "ort and advice as appropriate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox1)
        Me.TabPage7.Controls.Add(Me.SubmitFrame2)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(615, 580)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Brief Intervention"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(22, 400)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(570, 156)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Offer patient a Brief Intervention if drinking above recommended levels:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label6.Location = New System.Drawing.Point(11, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(371, 126)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'SubmitFrame2
        '
        Me.SubmitFrame2.Controls.Add(Me.BtnFast)
        Me.SubmitFrame2.Controls.Add(Me.Btn5Shot)
        Me.SubmitFrame2.Controls.Add(Me.RCBIOther)
        Me.SubmitFrame2.Controls.Add(Me.RCBIDeclined)
        Me.SubmitFrame2.Controls.Add(Me.RcCReferral)
        Me.SubmitFrame2.Controls.Add(Me.BtnFollowup)
        Me.SubmitFrame2.Controls.Add(Me.RCConsent)
        Me.SubmitFrame2.Controls.Add(Me.Label7)
        Me.SubmitFrame2.Controls.Add(Me.GroupBox3)
        Me.SubmitFrame2.Controls.Add(Me.GroupBox2)
        Me.SubmitFrame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame2.Location = New System.Drawing.Point(16, 16)
        Me.SubmitFrame2.Name = "SubmitFrame2"
        Me.SubmitFrame2.Size = New System.Drawing.Size(585, 451)
        Me.SubmitFrame2.TabIndex = 2
        Me.SubmitFrame2.TabStop = False
        Me.SubmitFrame2.Text = "Brief Intervention"
        '
        'BtnFast
        '
        Me.BtnFast.Location = New System.Drawing.Point(342, 274)
        Me.BtnFast.Name = "BtnFast"
        Me.BtnFast.Size = New System.Drawing.Size(157, 23)
        Me.BtnFast.TabIndex = 102
        Me.BtnFast.Text = "FAST Questionnaire"
        Me.BtnFast.UseVisualStyleBackColor = True
        '
        'Btn5Shot
        '
        Me.Btn5Shot.Location = New System.Drawing.Point(342, 303)
        Me.Btn5Shot.Name = "Btn5Shot"
        Me.Btn5Shot.Size = New System.Drawing.Size(157, 23)
        Me.Btn5Shot.TabIndex = 101
        Me.Btn5Shot.Text = "5 SHOT Questionnaire"
        Me.Btn5Shot.UseVisualStyleBackColor = True
        '
        'RCBIOther
        '
        Me.RCBIOther.BackColor = System.Drawing.Color.Transparent
        Me.RCBIOther.Caption = "Brief Intervention provided by other agency"
        Me.RCBIOther.Description = "Alco counsel by other agencies"
        Me.RCBIOther.EpisodeType = Nothing
        Me.RCBIOther.EpisodeTypeFlag = False
        Me.RCBIOther.Extension = Nothing
        Me.RCBIOther.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBIOther.HiddenExt = ""
        Me.RCBIOther.LabelStatus = Nothing
        Me.RCBIOther.Location = New System.Drawing.Point(38, 218)
        Me.RCBIOther.Name = "RCBIOther"
        Me.RCBIOther.Priority = CType(2, Short)
        Me.RCBIOther.QualifierType = Nothing
        Me.RCBIOther.QualifierValue = Nothing
        Me.RCBIOther.RCtermID = "YanOz"
        Me.RCBIOther.RCtermIDE = "000000"
        Me.RCBIOther.ReadCode = "9k14."
        Me.RCBIOther.SetToolTip = Nothing
        Me.RCBIOther.Size = New System.Drawing.Size(269, 20)
        Me.RCBIOther.StartDate = New Date(CType(0, Long))
        Me.RCBIOther.TabIndex = 100
        Me.RCBIOther.Units = Nothing
        Me.RCBIOther.Value = CType(0, Short)
        Me.RCBIOther.Visibility = True
        Me.RCBIOther.vText = ""
        Me.RCBIOther.vTextStatus = True
        '
        'RCBIDeclined
        '
        Me.RCBIDeclined.BackColor = System.Drawing.Color.Transparent
        Me.RCBIDeclined.Caption = "Brief Intervention declined"
        Me.RCBIDeclined.Description = "Brief interv for excessive alc consump decl"
        Me.RCBIDeclined.EpisodeType = Nothing
        Me.RCBIDeclined.EpisodeTypeFlag = False
        Me.RCBIDeclined.Extension = Nothing
        Me.RCBIDeclined.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBIDeclined.HiddenExt = ""
        Me.RCBIDeclined.LabelStatus = Nothing
        Me.RCBIDeclined.Location = New System.Drawing.Point(38, 243)
        Me.RCBIDeclined.Name = "RCBIDeclined"
        Me.RCBIDeclined.Priority = CType(2, Short)
        Me.RCBIDeclined.QualifierType = Nothing
        Me.RCBIDeclined.QualifierValue = Nothing
        Me.RCBIDeclined.RCtermID = "YasXU"
        Me.RCBIDeclined.RCtermIDE = "000000"
        Me.RCBIDeclined.ReadCode = "8IAF."
        Me.RCBIDeclined.SetToolTip = Nothing
        Me.RCBIDeclined.Size = New System.Drawing.Size(269, 20)
        Me.RCBIDeclined.StartDate = New Date(CType(0, Long))
        Me.RCBIDeclined.TabIndex = 99
        Me.RCBIDeclined.Units = Nothing
        Me.RCBIDeclined.Value = CType(0, Short)
        Me.RCBIDeclined.Visibility = True
        Me.RCBIDeclined.vText = ""
        Me.RCBIDeclined.vTextStatus = True
        '
        'RcCReferral
        '
        Me.RcCReferral.BackColor = System.Drawing.Color.Transparent
        Me.RcCReferral.Caption = Nothing
        Me.RcCReferral.Description = Nothing
        Me.RcCReferral.EpisodeType = Nothing
        Me.RcCReferral.EpisodeTypeFlag = False
        Me.RcCReferral.Extension = Nothing
        Me.RcCReferral.HiddenExtension = Nothing
        Me.RcCReferral.LabelStatus = Nothing
        Me.RcCReferral.Location = New System.Drawing.Point(72, 320)
        Me.RcCReferral.Name = "RcCReferral"
        Me.RcCReferral.Priority = CType(0, Short)
        Me.RcCReferral.RCtermID = Nothing
        Me.RcCReferral.RCtermIDE = Nothing
        Me.RcCReferral.ReadCode = Nothing
        Me.RcCReferral.SetToolTip = Nothing
        Me.RcCReferral.Size = New System.Drawing.Size(203, 22)
        Me.RcCReferral.StartDate = New Date(CType(0, Long))
        Me.RcCReferral.TabIndex = 61
        Me.RcCReferral.Tag = "Referrals"
        Me.RcCReferral.Value = CType(-1, Short)
        '
        'BtnFollowup
        '
        Me.BtnFollowup.Location = New System.Drawing.Point(418, 417)
        Me.BtnFollowup.Name = "BtnFollowup"
        Me.BtnFollowup.Size = New System.Drawing.Size(149, 23)
        Me.BtnFollowup.TabIndex = 60
        Me.BtnFollowup.Text = "Follow up screen >"
        Me.BtnFollowup.UseVisualStyleBackColor = True
        '
        'RCConsent
        '
        Me.RCConsent.BackColor = System.Drawing.Color.Transparent
        Me.RCConsent.Caption = "Consent to follow up agreed"
        Me.RCConsent.Description = "Patient ""recall"" admin."
        Me.RCConsent.EpisodeType = Nothing
        Me.RCConsent.EpisodeTypeFlag = False
        Me.RCConsent.Extension = ""
        Me.RCConsent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCConsent.HiddenExt = "Consent to follow up Brief Intervention"
        Me.RCConsent.LabelStatus = Nothing
        Me.RCConsent.Location = New System.Drawing.Point(6, 420)
        Me.RCConsent.Name = "RCConsent"
        Me.RCConsent.Priority = CType(2, Short)
        Me.RCConsent.QualifierType = Nothing
        Me.RCConsent.QualifierValue = Nothing
        Me.RCConsent.RCtermID = "00iXX"
        Me.RCConsent.RCtermIDE = "000000"
        Me.RCConsent.ReadCode = "9O4.."
        Me.RCConsent.SetToolTip = Nothing
        Me.RCConsent.Size = New System.Drawing.Size(215, 20)
        Me.RCConsent.StartDate = New Date(CType(0, Long))
        Me.RCConsent.TabIndex = 52
        Me.RCConsent.Units = Nothing
        Me.RCConsent.Value = CType(0, Short)
        Me.RCConsent.Visibility = True
        Me.RCConsent.vText = ""
        Me.RCConsent.vTextStatus = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(23, 326)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 14)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "Referrals:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox3.Location = New System.Drawing.Point(18, 353)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(549, 51)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Follow up would usually take place on an opportunistic basis within a subsequent c" & _
            "onsultation."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label8.Location = New System.Drawing.Point(3, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(528, 28)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = resources.GetString("Label8.Text")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(17, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(550, 177)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Please Note: A Brief Intervention should include some or all of the following:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Location = New System.Drawing.Point(10, 21)
        Me.Label4.MaximumSize = New System.Drawing.Size(530, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(530, 144)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'RCOtherAg
        '
        Me.RCOtherAg.BackColor = System.Drawing.Color.Transparent
        Me.RCOtherAg.Caption = "Alcohol screening positive at other agency"
        Me.RCOtherAg.Description = "Prevention/screening admin."
        Me.RCOtherAg.EpisodeType = Nothing
        Me.RCOtherAg.EpisodeTypeFlag = False
        Me.RCOtherAg.Extension = ""
        Me.RCOtherAg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOtherAg.HiddenExt = "FAST screening positive at another agency"
        Me.RCOtherAg.LabelStatus = Nothing
        Me.RCOtherAg.Location = New System.Drawing.Point(33, 451)
        Me.RCOtherAg.Name = "RCOtherAg"
        Me.RCOtherAg.Priority = CType(2, Short)
        Me.RCOtherAg.QualifierType = Nothing
        Me.RCOtherAg.QualifierValue = Nothing
        Me.RCOtherAg.RCtermID = "00iXC"
        Me.RCOtherAg.RCtermIDE = "000000"
        Me.RCOtherAg.ReadCode = "9O..."
        Me.RCOtherAg.SetToolTip = Nothing
        Me.RCOtherAg.Size = New System.Drawing.Size(275, 20)
        Me.RCOtherAg.StartDate = New Date(CType(0, Long))
        Me.RCOtherAg.TabIndex = 87
        Me.RCOtherAg.Units = Nothing
        Me.RCOtherAg.Value = CType(0, Short)
        Me.RCOtherAg.Visibility = True
        Me.RCOtherAg.vText = ""
        Me.RCOtherAg.vTextStatus = True
        '
        'RcCScreening
        '
        Me.RcCScreening.BackColor = System.Drawing.Color.Transparent
        Me.RcCScreening.Caption = Nothing
        Me.RcCScreening.Description = Nothing
        Me.RcCScreening.EpisodeType = Nothing
        Me.RcCScreening.EpisodeTypeFlag = False
        Me.RcCScreening.Extension = Nothing
        Me.RcCScreening.HiddenExtension = Nothing
        Me.RcCScreening.LabelStatus = Nothing
        Me.RcCScreening.Location = New System.Drawing.Point(148, 418)
        Me.RcCScreening.Name = "RcCScreening"
        Me.RcCScreening.Priority = CType(0, Short)
        Me.RcCScreening.RCtermID = Nothing
        Me.RcCScreening.RCtermIDE = Nothing
        Me.RcCScreening.ReadCode = Nothing
        Me.RcCScreening.SetToolTip = Nothing
        Me.RcCScreening.Size = New System.Drawing.Size(160, 22)
        Me.RcCScreening.StartDate = New Date(CType(0, Long))
        Me.RcCScreening.TabIndex = 86
        Me.RcCScreening.Tag = "Screening tool"
        Me.RcCScreening.Value = CType(-1, Short)
        '
        'BtnCage
        '
        Me.BtnCage.Location = New System.Drawing.Point(463, 455)
        Me.BtnCage.Name = "BtnCage"
        Me.BtnCage.Size = New System.Drawing.Size(131, 23)
        Me.BtnCage.TabIndex = 85
        Me.BtnCage.Text = "CAGE Questionnaire"
        Me.BtnCage.UseVisualStyleBackColor = True
        '
        'LblScreening
        '
        Me.LblScreening.AutoSize = True
        Me.LblScreening.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblScreening.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblScreening.Location = New System.Drawing.Point(48, 422)
        Me.LblScreening.Name = "LblScreening"
        Me.LblScreening.Size = New System.Drawing.Size(106, 14)
        Me.LblScreening.TabIndex = 82
        Me.LblScreening.Text = "Screening tool used:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(312, 423)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 14)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Score:"
        '
        'TxtScreening
        '
        Me.TxtScreening.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtScreening.Location = New System.Drawing.Point(351, 420)
        Me.TxtScreening.Name = "TxtScreening"
        Me.TxtScreening.Size = New System.Drawing.Size(85, 20)
        Me.TxtScreening.TabIndex = 80
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.RCExDrinker)
        Me.GroupBox23.Controls.Add(Me.RCTTotal)
        Me.GroupBox23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox23.Location = New System.Drawing.Point(111, 339)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(393, 81)
        Me.GroupBox23.TabIndex = 88
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Non Drinker"
        '
        'RCExDrinker
        '
        Me.RCExDrinker.BackColor = System.Drawing.Color.Transparent
        Me.RCExDrinker.Caption = "Stopped drinking alcohol (ex drinker)"
        Me.RCExDrinker.Description = "Stopped drinking alcohol"
        Me.RCExDrinker.EpisodeType = Nothing
        Me.RCExDrinker.EpisodeTypeFlag = False
        Me.RCExDrinker.Extension = Nothing
        Me.RCExDrinker.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCExDrinker.HiddenExt = ""
        Me.RCExDrinker.LabelStatus = Nothing
        Me.RCExDrinker.Location = New System.Drawing.Point(6, 50)
        Me.RCExDrinker.Name = "RCExDrinker"
        Me.RCExDrinker.Priority = CType(2, Short)
        Me.RCExDrinker.QualifierType = Nothing
        Me.RCExDrinker.QualifierValue = Nothing
        Me.RCExDrinker.RCtermID = "00cFG"
        Me.RCExDrinker.RCtermIDE = "000000"
        Me.RCExDrinker.ReadCode = "1367."
        Me.RCExDrinker.SetToolTip = Nothing
        Me.RCExDrinker.Size = New System.Drawing.Size(258, 20)
        Me.RCExDrinker.StartDate = New Date(CType(0, Long))
        Me.RCExDrinker.TabIndex = 47
        Me.RCExDrinker.Units = ""
        Me.RCExDrinker.Value = CType(0, Short)
        Me.RCExDrinker.Visibility = True
        Me.RCExDrinker.vText = ""
        Me.RCExDrinker.vTextStatus = True
        '
        'RCTTotal
        '
        Me.RCTTotal.BackColor = System.Drawing.Color.Transparent
        Me.RCTTotal.Caption = "Teetotaller"
        Me.RCTTotal.Description = "Teetotaller"
        Me.RCTTotal.EpisodeType = Nothing
        Me.RCTTotal.EpisodeTypeFlag = False
        Me.RCTTotal.Extension = Nothing
        Me.RCTTotal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCTTotal.HiddenExt = ""
        Me.RCTTotal.LabelStatus = Nothing
        Me.RCTTotal.Location = New System.Drawing.Point(6, 24)
        Me.RCTTotal.Name = "RCTTotal"
        Me.RCTTotal.Priority = CType(2, Short)
        Me.RCTTotal.QualifierType = Nothing
        Me.RCTTotal.QualifierValue = Nothing
        Me.RCTTotal.RCtermID = "00cFA"
        Me.RCTTotal.RCtermIDE = "000000"
        Me.RCTTotal.ReadCode = "1361."
        Me.RCTTotal.SetToolTip = Nothing
        Me.RCTTotal.Size = New System.Drawing.Size(116, 20)
        Me.RCTTotal.StartDate = New Date(CType(0, Long))
        Me.RCTTotal.TabIndex = 46
        Me.RCTTotal.Units = ""
        Me.RCTTotal.Value = CType(0, Short)
        Me.RCTTotal.Visibility = True
        Me.RCTTotal.vText = ""
        Me.RCTTotal.vTextStatus = True
        '
        'BtnBI
        '
        Me.BtnBI.Location = New System.Drawing.Point(452, 426)
        Me.BtnBI.Name = "BtnBI"
        Me.BtnBI.Size = New System.Drawing.Size(149, 23)
        Me.BtnBI.TabIndex = 89
        Me.BtnBI.Text = "Brief Intervention screen >"
        Me.BtnBI.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.LblABICribSheet)
        Me.GroupBox22.Controls.Add(Me.LblReferral)
        Me.GroupBox22.Controls.Add(Me.LblBI)
        Me.GroupBox22.Controls.Add(Me.RCBI)
        Me.GroupBox22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox22.Location = New System.Drawing.Point(10, 520)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(595, 50)
        Me.GroupBox22.TabIndex = 1
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Brief Intervention"
        '
        'LblABICribSheet
        '
        Me.LblABICribSheet.AutoSize = True
        Me.LblABICribSheet.Location = New System.Drawing.Point(370, 23)
        Me.LblABICribSheet.Name = "LblABICribSheet"
        Me.LblABICribSheet.Size = New System.Drawing.Size(73, 14)
        Me.LblABICribSheet.TabIndex = 99
        Me.LblABICribSheet.TabStop = True
        Me.LblABICribSheet.Text = "ABI Guidance"
        '
        'LblReferral
        '
        Me.LblReferral.AutoSize = True
        Me.LblReferral.Location = New System.Drawing.Point(482, 23)
        Me.LblReferral.Name = "LblReferral"
        Me.LblReferral.Size = New System.Drawing.Size(98, 14)
        Me.LblReferral.TabIndex = 98
        Me.LblReferral.TabStop = True
        Me.LblReferral.Text = "Referral Pathways"
        '
        'LblBI
        '
        Me.LblBI.AutoSize = True
        Me.LblBI.Location = New System.Drawing.Point(207, 24)
        Me.LblBI.Name = "LblBI"
        Me.LblBI.Size = New System.Drawing.Size(40, 14)
        Me.LblBI.TabIndex = 94
        Me.LblBI.Text = "Last BI"
        '
        'RCBI
        '
        Me.RCBI.BackColor = System.Drawing.Color.Transparent
        Me.RCBI.Caption = "Brief Intervention completed"
        Me.RCBI.Description = "Brief interv for excessive alc consump completd"
        Me.RCBI.EpisodeType = Nothing
        Me.RCBI.EpisodeTypeFlag = False
        Me.RCBI.Extension = Nothing
        Me.RCBI.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBI.HiddenExt = ""
        Me.RCBI.LabelStatus = Nothing
        Me.RCBI.Location = New System.Drawing.Point(6, 20)
        Me.RCBI.Name = "RCBI"
        Me.RCBI.Priority = CType(2, Short)
        Me.RCBI.QualifierType = Nothing
        Me.RCBI.QualifierValue = Nothing
        Me.RCBI.RCtermID = "Yas6w"
        Me.RCBI.RCtermIDE = "000000"
        Me.RCBI.ReadCode = "9k1A."
        Me.RCBI.SetToolTip = Nothing
        Me.RCBI.Size = New System.Drawing.Size(199, 20)
        Me.RCBI.StartDate = New Date(CType(0, Long))
        Me.RCBI.TabIndex = 93
        Me.RCBI.Units = Nothing
        Me.RCBI.Value = CType(0, Short)
        Me.RCBI.Visibility = True
        Me.RCBI.vText = ""
        Me.RCBI.vTextStatus = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.LblShot)
        Me.TabPage9.Controls.Add(Me.RCShot)
        Me.TabPage9.Controls.Add(Me.GroupBox20)
        Me.TabPage9.Controls.Add(Me.GroupBox11)
        Me.TabPage9.Controls.Add(Me.GroupBox10)
        Me.TabPage9.Controls.Add(Me.GroupBox9)
        Me.TabPage9.Controls.Add(Me.GroupBox8)
        Me.TabPage9.Controls.Add(Me.GroupBox7)
        Me.TabPage9.Location = New System.Drawing.Point(4, 23)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(587, 322)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "5 Shot"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'LblShot
        '
        Me.LblShot.AutoSize = True
        Me.LblShot.Location = New System.Drawing.Point(246, 298)
        Me.LblShot.Name = "LblShot"
        Me.LblShot.Size = New System.Drawing.Size(61, 14)
        Me.LblShot.TabIndex = 95
        Me.LblShot.Text = "Last 5 shot"
        '
        'RCShot
        '
        Me.RCShot.BackColor = System.Drawing.Color.Transparent
        Me.RCShot.Caption = "5 Shot questionnaire score"
        Me.RCShot.Description = "Alcohol consumption screen"
        Me.RCShot.EpisodeType = Nothing
        Me.RCShot.EpisodeTypeFlag = False
        Me.RCShot.Extension = Nothing
        Me.RCShot.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCShot.HiddenExt = "5 shot questionnaire"
        Me.RCShot.LabelStatus = Nothing
        Me.RCShot.Location = New System.Drawing.Point(1, 295)
        Me.RCShot.Name = "RCShot"
        Me.RCShot.Priority = CType(2, Short)
        Me.RCShot.QualifierType = Nothing
        Me.RCShot.QualifierValue = Nothing
        Me.RCShot.RCtermID = "00cF9"
        Me.RCShot.RCtermIDE = "000000"
        Me.RCShot.ReadCode = "6892."
        Me.RCShot.SetToolTip = Nothing
        Me.RCShot.Size = New System.Drawing.Size(242, 20)
        Me.RCShot.StartDate = New Date(CType(0, Long))
        Me.RCShot.TabIndex = 64
        Me.RCShot.Units = ""
        Me.RCShot.Value = CType(0, Short)
        Me.RCShot.Visibility = True
        Me.RCShot.vText = ""
        Me.RCShot.vTextStatus = False
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label30)
        Me.GroupBox20.Controls.Add(Me.Label31)
        Me.GroupBox20.Controls.Add(Me.Label32)
        Me.GroupBox20.Controls.Add(Me.Label33)
        Me.GroupBox20.ForeColor = System.Drawing.Color.Red
        Me.GroupBox20.Location = New System.Drawing.Point(12, 1)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(564, 53)
        Me.GroupBox20.TabIndex = 35
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Remember:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(336, 19)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(91, 28)
        Me.Label30.TabIndex = 36
        Me.Label30.Text = "25ml spirit (40%) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "= 1 units"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(178, 19)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(140, 28)
        Me.Label31.TabIndex = 35
        Me.Label31.Text = "330ml bottle of lager (4.5%)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " = 1.4 units"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(8, 19)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(152, 28)
        Me.Label32.TabIndex = 34
        Me.Label32.Text = "250ml large white wine (12%)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " = 3 units"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(454, 19)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 28)
        Me.Label33.TabIndex = 33
        Me.Label33.Text = "Pint of lager (4.1%)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " = 2.3 units"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RadioButton4)
        Me.GroupBox11.Controls.Add(Me.RadioButton7)
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.Desktop
        Me.GroupBox11.Location = New System.Drawing.Point(12, 251)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(564, 39)
        Me.GroupBox11.TabIndex = 29
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "5. Have you ever had a drink first thing in the morning to steady your nerves or g" & _
            "et rid of a hang-over? "
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton4.Location = New System.Drawing.Point(120, 16)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(70, 17)
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Tag = "1.0"
        Me.RadioButton4.Text = "(1.0) Yes "
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton7.Location = New System.Drawing.Point(28, 16)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton7.TabIndex = 0
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Tag = "0.0"
        Me.RadioButton7.Text = "(0.0) No "
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RadioButton23)
        Me.GroupBox10.Controls.Add(Me.RadioButton24)
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.Desktop
        Me.GroupBox10.Location = New System.Drawing.Point(13, 211)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(564, 39)
        Me.GroupBox10.TabIndex = 28
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "4. Have you ever felt bad or guilty about your drinking?"
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton23.Location = New System.Drawing.Point(120, 16)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(70, 17)
        Me.RadioButton23.TabIndex = 1
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Tag = "1.0"
        Me.RadioButton23.Text = "(1.0) Yes "
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton24.Location = New System.Drawing.Point(28, 16)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton24.TabIndex = 0
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.Tag = "0.0"
        Me.RadioButton24.Text = "(0.0) No "
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RadioButton17)
        Me.GroupBox9.Controls.Add(Me.RadioButton18)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.Desktop
        Me.GroupBox9.Location = New System.Drawing.Point(13, 171)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(564, 39)
        Me.GroupBox9.TabIndex = 27
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "3. Have people annoyed you by criticising your drinking?"
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton17.Location = New System.Drawing.Point(120, 16)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton17.TabIndex = 1
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Tag = "1.0"
        Me.RadioButton17.Text = "(1.0) Yes"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton18.Location = New System.Drawing.Point(28, 16)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(63, 17)
        Me.RadioButton18.TabIndex = 0
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Tag = "0.0"
        Me.RadioButton18.Text = "(0.0) No"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioButton8)
        Me.GroupBox8.Controls.Add(Me.RadioButton9)
        Me.GroupBox8.Controls.Add(Me.RadioButton10)
        Me.GroupBox8.Controls.Add(Me.RadioButton11)
        Me.GroupBox8.Controls.Add(Me.RadioButton12)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.Desktop
        Me.GroupBox8.Location = New System.Drawing.Point(13, 115)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(564, 55)
        Me.GroupBox8.TabIndex = 26
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "2. How many drinks containing alcohol do you have on a typical day when you are d" & _
            "rinking?"
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton8.Location = New System.Drawing.Point(378, 19)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(99, 17)
        Me.RadioButton8.TabIndex = 4
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Tag = "2.0"
        Me.RadioButton8.Text = "(2.0) 10 or more"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton9.Location = New System.Drawing.Point(180, 34)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(76, 17)
        Me.RadioButton9.TabIndex = 3
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Tag = "1.5"
        Me.RadioButton9.Text = "(1.5) 7 to 9"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton10.Location = New System.Drawing.Point(180, 16)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(76, 17)
        Me.RadioButton10.TabIndex = 2
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Tag = "1.0"
        Me.RadioButton10.Text = "(1.0) 5 or 6"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton11.Location = New System.Drawing.Point(28, 34)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(76, 17)
        Me.RadioButton11.TabIndex = 1
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Tag = "0.5"
        Me.RadioButton11.Text = "(0.5) 3 or 4"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton12.Location = New System.Drawing.Point(28, 16)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(76, 17)
        Me.RadioButton12.TabIndex = 0
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Tag = "0.0"
        Me.RadioButton12.Text = "(0.0) 1 or 2"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButton5)
        Me.GroupBox7.Controls.Add(Me.RadioButton6)
        Me.GroupBox7.Controls.Add(Me.RadioButton3)
        Me.GroupBox7.Controls.Add(Me.RadioButton2)
        Me.GroupBox7.Controls.Add(Me.RadioButton1)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.Desktop
        Me.GroupBox7.Location = New System.Drawing.Point(13, 55)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(564, 58)
        Me.GroupBox7.TabIndex = 25
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "1. How often do you have a drink containing alcohol? "
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton5.Location = New System.Drawing.Point(378, 16)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(173, 17)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Tag = "2.0"
        Me.RadioButton5.Text = "(2.0) Four or more times a week"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton6.Location = New System.Drawing.Point(180, 34)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(174, 17)
        Me.RadioButton6.TabIndex = 3
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Tag = "1.5"
        Me.RadioButton6.Text = "(1.5) Two to three times a week"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton3.Location = New System.Drawing.Point(180, 16)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(171, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Tag = "1.0"
        Me.RadioButton3.Text = "(1.0) Two to four times a month"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(28, 34)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(119, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Tag = "0.5"
        Me.RadioButton2.Text = "(0.5) Monthly or less"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton1.Location = New System.Drawing.Point(28, 16)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(78, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Tag = "0.0"
        Me.RadioButton1.Text = "(0.0) Never"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.LblFast)
        Me.TabPage8.Controls.Add(Me.RCFast)
        Me.TabPage8.Controls.Add(Me.GroupBox4)
        Me.TabPage8.Controls.Add(Me.GroupBox15)
        Me.TabPage8.Controls.Add(Me.GroupBox14)
        Me.TabPage8.Controls.Add(Me.GroupBox13)
        Me.TabPage8.Controls.Add(Me.GroupBox12)
        Me.TabPage8.Location = New System.Drawing.Point(4, 23)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(587, 322)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "FAST"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'LblFast
        '
        Me.LblFast.AutoSize = True
        Me.LblFast.Location = New System.Drawing.Point(246, 298)
        Me.LblFast.Name = "LblFast"
        Me.LblFast.Size = New System.Drawing.Size(58, 14)
        Me.LblFast.TabIndex = 95
        Me.LblFast.Text = "Last FAST"
        '
        'RCFast
        '
        Me.RCFast.BackColor = System.Drawing.Color.Transparent
        Me.RCFast.Caption = "FAST Questionnaire score"
        Me.RCFast.Description = "Alcohol screen - fast alcohol screening test completed"
        Me.RCFast.EpisodeType = Nothing
        Me.RCFast.EpisodeTypeFlag = False
        Me.RCFast.Extension = Nothing
        Me.RCFast.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFast.HiddenExt = ""
        Me.RCFast.LabelStatus = Nothing
        Me.RCFast.Location = New System.Drawing.Point(1, 295)
        Me.RCFast.Name = "RCFast"
        Me.RCFast.Priority = CType(2, Short)
        Me.RCFast.QualifierType = Nothing
        Me.RCFast.QualifierValue = Nothing
        Me.RCFast.RCtermID = "00cF9"
        Me.RCFast.RCtermIDE = "000000"
        Me.RCFast.ReadCode = "9k16."
        Me.RCFast.SetToolTip = Nothing
        Me.RCFast.Size = New System.Drawing.Size(242, 20)
        Me.RCFast.StartDate = New Date(CType(0, Long))
        Me.RCFast.TabIndex = 63
        Me.RCFast.Units = ""
        Me.RCFast.Value = CType(0, Short)
        Me.RCFast.Visibility = True
        Me.RCFast.vText = ""
        Me.RCFast.vTextStatus = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Red
        Me.GroupBox4.Location = New System.Drawing.Point(12, 1)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(564, 53)
        Me.GroupBox4.TabIndex = 34
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Remember:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(336, 19)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(91, 28)
        Me.Label25.TabIndex = 36
        Me.Label25.Text = "25ml spirit (40%) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "= 1 units"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(178, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(140, 28)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "330ml bottle of lager (4.5%)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " = 1.4 units"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 28)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "250ml large white wine (12%)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " = 3 units"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(454, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 28)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "Pint of lager (4.1%)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " = 2.3 units"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.RadioButton32)
        Me.GroupBox15.Controls.Add(Me.RadioButton34)
        Me.GroupBox15.Controls.Add(Me.RadioButton36)
        Me.GroupBox15.Enabled = False
        Me.GroupBox15.ForeColor = System.Drawing.SystemColors.Desktop
        Me.GroupBox15.Location = New System.Drawing.Point(12, 227)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(564, 54)
        Me.GroupBox15.TabIndex = 28
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "4. Has a relative or friend, or a doctor or other health worker been concerned ab" & _
            "out your drinking or suggested you cut down? "
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton32.Location = New System.Drawing.Point(390, 30)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(153, 17)
        Me.RadioButton32.TabIndex = 4
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.Tag = "4"
        Me.RadioButton32.Text = "Yes, during the last year (4)"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton34.Location = New System.Drawing.Point(160, 30)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(168, 17)
        Me.RadioButton34.TabIndex = 2
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.Tag = "2"
        Me.RadioButton34.Text = "Yes, but not in the last year (2)"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton36.Location = New System.Drawing.Point(28, 30)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton36.TabIndex = 0
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.Tag = "0"
        Me.RadioButton36.Text = "No (0)"
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RadioButton27)
        Me.GroupBox14.Controls.Add(Me.RadioButton28)
        Me.GroupBox14.Controls.Add(Me.RadioButton29)
        Me.GroupBox14.Controls.Add(Me.RadioButton30)
        Me.GroupBox14.Controls.Add(Me.RadioButton31)
        Me.GroupBox14.Enabled = False
        Me.GroupBox14.ForeColor = System.Drawing.SystemColors.Desktop
        Me.GroupBox14.Location = New System.Drawing.Point(12, 165)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(564, 56)
        Me.GroupBox14.TabIndex = 26
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "3. How often during the last year have you failed to do what was normally expecte" & _
            "d of you because of your drinking? "
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton27.Location = New System.Drawing.Point(412, 30)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(132, 17)
        Me.RadioButton27.TabIndex = 4
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Tag = "4"
        Me.RadioButton27.Text = "Daily or almost daily (4)"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton28.Location = New System.Drawing.Point(326, 30)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(79, 17)
        Me.RadioButton28.TabIndex = 3
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.Tag = "3"
        Me.RadioButton28.Text = "Weekly (3) "
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton29.Location = New System.Drawing.Point(241, 30)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton29.TabIndex = 2
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.Tag = "2"
        Me.RadioButton29.Text = "Monthly (2)"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton30.Location = New System.Drawing.Point(105, 30)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(125, 17)
        Me.RadioButton30.TabIndex = 1
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.Tag = "1"
        Me.RadioButton30.Text = "Less than monthly (1)"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton31.Location = New System.Drawing.Point(28, 30)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(69, 17)
        Me.RadioButton31.TabIndex = 0
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.Tag = "0"
        Me.RadioButton31.Text = "Never (0)"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.RadioButton20)
        Me.GroupBox13.Controls.Add(Me.RadioButton21)
        Me.GroupBox13.Controls.Add(Me.RadioButton22)
        Me.GroupBox13.Controls.Add(Me.RadioButton25)
        Me.GroupBox13.Controls.Add(Me.RadioButton26)
        Me.GroupBox13.Enabled = False
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.Desktop
        Me.GroupBox13.Location = New System.Drawing.Point(12, 103)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(564, 56)
        Me.GroupBox13.TabIndex = 27
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "2. How often during the last year have you been unable to remember what happened " & _
            "the night before because you had been drinking? "
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton20.Location = New System.Drawing.Point(412, 30)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(132, 17)
        Me.RadioButton20.TabIndex = 4
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Tag = "4"
        Me.RadioButton20.Text = "Daily or almost daily (4)"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton21.Location = New System.Drawing.Point(326, 30)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(76, 17)
        Me.RadioButton21.TabIndex = 3
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Tag = "3"
        Me.RadioButton21.Text = "Weekly (3)"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton22.Location = New System.Drawing.Point(241, 30)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton22.TabIndex = 2
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Tag = "2"
        Me.RadioButton22.Text = "Monthly (2)"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton25.Location = New System.Drawing.Point(105, 30)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(125, 17)
        Me.RadioButton25.TabIndex = 1
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Tag = "1"
        Me.RadioButton25.Text = "Less than monthly (1)"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton26.Location = New System.Drawing.Point(28, 30)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(69, 17)
        Me.RadioButton26.TabIndex = 0
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.Tag = "0"
        Me.RadioButton26.Text = "Never (0)"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.RadioButton13)
        Me.GroupBox12.Controls.Add(Me.RadioButton14)
        Me.GroupBox12.Controls.Add(Me.RadioButton15)
        Me.GroupBox12.Controls.Add(Me.RadioButton16)
        Me.GroupBox12.Controls.Add(Me.RadioButton19)
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.Desktop
        Me.GroupBox12.Location = New System.Drawing.Point(12, 58)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(564, 39)
        Me.GroupBox12.TabIndex = 25
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "1. How often do you have eight (men) / six (women) or more units on one occasion?"
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton13.Location = New System.Drawing.Point(412, 16)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(132, 17)
        Me.RadioButton13.TabIndex = 4
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Tag = "4"
        Me.RadioButton13.Text = "Daily or almost daily (4)"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton14.Location = New System.Drawing.Point(326, 16)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(76, 17)
        Me.RadioButton14.TabIndex = 3
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Tag = "3"
        Me.RadioButton14.Text = "Weekly (3)"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton15.Location = New System.Drawing.Point(241, 16)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton15.TabIndex = 2
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Tag = "2"
        Me.RadioButton15.Text = "Monthly (2)"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton16.Location = New System.Drawing.Point(105, 16)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(125, 17)
        Me.RadioButton16.TabIndex = 1
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Tag = "1"
        Me.RadioButton16.Text = "Less than monthly (1)"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton19.Location = New System.Drawing.Point(28, 16)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(69, 17)
        Me.RadioButton19.TabIndex = 0
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Tag = "0"
        Me.RadioButton19.Text = "Never (0)"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Location = New System.Drawing.Point(10, 169)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(595, 349)
        Me.TabControl2.TabIndex = 2
        '
        'Frmlo_alcbi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 653)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Frmlo_alcbi"
        Me.Text = "Alcohol BI"
        CType(Me.Combo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Combo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frame1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.HistGridX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.SubmitFrame1.ResumeLayout(False)
        Me.SubmitFrame1.PerformLayout()
        CType(Me.NumericPerDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericPerWeek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubmitFrame3.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.SubmitFrame2.ResumeLayout(False)
        Me.SubmitFrame2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
