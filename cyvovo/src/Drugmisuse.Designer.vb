Partial Class Drugmisuse
    Inherits RenneRio.FrmBlank

    'Required by the Windows Form Designer
    ' Do not modify the contents of this method with the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Drugmisuse))
        Me.HistGridX = New System.Windows.Forms.DataGridView()
        Me.image = New System.Windows.Forms.DataGridViewImageColumn()
        Me.two = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.three = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.four = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubmitFrame1 = New RenneRio.SubmitFrame()
        Me.LinkNESContract = New System.Windows.Forms.LinkLabel()
        Me.BtnNewPat = New System.Windows.Forms.Button()
        Me.RCNotReg = New RenneRio.RCvalue()
        Me.RCOffES = New RenneRio.RCvalue()
        Me.RCOnES = New RenneRio.RCvalue()
        Me.SubmitFrame2 = New RenneRio.SubmitFrame()
        Me.LinkLSMRAdvice = New System.Windows.Forms.LinkLabel()
        Me.DateTimePicker2 = New RenneRio.DTPicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RCSMR = New RenneRio.RCvalue()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.SubmitFrame7 = New RenneRio.SubmitFrame()
        Me.LinkDrugDiary = New System.Windows.Forms.LinkLabel()
        Me.LinkDrugAmnesty = New System.Windows.Forms.LinkLabel()
        Me.RCNotIndicated = New RenneRio.RCvalue()
        Me.RCAmnesty = New RenneRio.RCvalue()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RCMeth = New RenneRio.RCvalue()
        Me.SubmitFrame6 = New RenneRio.SubmitFrame()
        Me.RCTox = New RenneRio.RCvalue()
        Me.SubmitFrame5 = New RenneRio.SubmitFrame()
        Me.LinkMethPrescribing = New System.Windows.Forms.LinkLabel()
        Me.RCECG = New RenneRio.RCvalue()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.LinkSafeStorageMeth = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.CmboDrug2 = New System.Windows.Forms.ComboBox()
        Me.RcCStart2 = New RenneRio.RcCombo()
        Me.CmboDrug1 = New System.Windows.Forms.ComboBox()
        Me.RcCStart1 = New RenneRio.RcCombo()
        Me.LblPrescribing = New System.Windows.Forms.Label()
        Me.DTPickerMedReview = New System.Windows.Forms.DateTimePicker()
        Me.RCMedReview = New RenneRio.RCvalue()
        Me.BtnRegimeHist = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboFreq2 = New System.Windows.Forms.ComboBox()
        Me.ComboFreq1 = New System.Windows.Forms.ComboBox()
        Me.TxtDose2 = New System.Windows.Forms.TextBox()
        Me.TxtDose1 = New System.Windows.Forms.TextBox()
        Me.TxtOther2 = New System.Windows.Forms.TextBox()
        Me.TxtOther1 = New System.Windows.Forms.TextBox()
        Me.RCPrescribing = New RenneRio.RCvalue()
        Me.SubmitFrame4 = New RenneRio.SubmitFrame()
        Me.RCConsult = New RenneRio.RCvalue()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.SubmitFrame19 = New RenneRio.SubmitFrame()
        Me.BtnPlan = New System.Windows.Forms.Button()
        Me.LinkRecoveryPlan = New System.Windows.Forms.LinkLabel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.RCCopy = New RenneRio.RCvalue()
        Me.RCPlan = New RenneRio.RCvalue()
        Me.SubmitFrame18 = New RenneRio.SubmitFrame()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkFamilyAssessment = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.LblDepend = New System.Windows.Forms.Label()
        Me.RCNoDepend = New RenneRio.RCvalue()
        Me.RCYDepend = New RenneRio.RCvalue()
        Me.RCDepend = New RenneRio.RCvalue()
        Me.SubmitFrame17 = New RenneRio.SubmitFrame()
        Me.LinkChristo = New System.Windows.Forms.LinkLabel()
        Me.BtnChristo = New System.Windows.Forms.Button()
        Me.RCChristo = New RenneRio.RCvalue()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.SubmitFrame12 = New RenneRio.SubmitFrame()
        Me.LinkBBVProforma = New System.Windows.Forms.LinkLabel()
        Me.LinkHepCTesting = New System.Windows.Forms.LinkLabel()
        Me.LinkHepCFlowchart = New System.Windows.Forms.LinkLabel()
        Me.LblAntig = New System.Windows.Forms.Label()
        Me.RCAntig = New RenneRio.RCvalue()
        Me.RCAntigNeg = New RenneRio.RCvalue()
        Me.RCAntigPos = New RenneRio.RCvalue()
        Me.LblHIV = New System.Windows.Forms.Label()
        Me.RCChronicHepB = New RenneRio.RCvalue()
        Me.RCvalue1 = New RenneRio.RCvalue()
        Me.RCHIV = New RenneRio.RCvalue()
        Me.LblPCR = New System.Windows.Forms.Label()
        Me.RCvalue12 = New RenneRio.RCvalue()
        Me.LblHepC = New System.Windows.Forms.Label()
        Me.RCvalue13 = New RenneRio.RCvalue()
        Me.RCPCR = New RenneRio.RCvalue()
        Me.RCvalue21 = New RenneRio.RCvalue()
        Me.RCvalue22 = New RenneRio.RCvalue()
        Me.RCvalue24 = New RenneRio.RCvalue()
        Me.RCHepC = New RenneRio.RCvalue()
        Me.RCvalue26 = New RenneRio.RCvalue()
        Me.RCvalue27 = New RenneRio.RCvalue()
        Me.SubmitFrame8 = New RenneRio.SubmitFrame()
        Me.LinkGPMonitoring = New System.Windows.Forms.LinkLabel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.LblReferral = New System.Windows.Forms.Label()
        Me.RCReferral = New RenneRio.RCvalue()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CmboRefer = New System.Windows.Forms.ComboBox()
        Me.RCReview = New RenneRio.RCvalue()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.LinkImmunisation = New System.Windows.Forms.LinkLabel()
        Me.SubmitFrame11 = New RenneRio.SubmitFrame()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.RCvalue17 = New RenneRio.RCvalue()
        Me.RCvalue23 = New RenneRio.RCvalue()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.RCvalue31 = New RenneRio.RCvalue()
        Me.RCvalue36 = New RenneRio.RCvalue()
        Me.RCvalue37 = New RenneRio.RCvalue()
        Me.RCvalue38 = New RenneRio.RCvalue()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.RCvalue40 = New RenneRio.RCvalue()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.RCvalue41 = New RenneRio.RCvalue()
        Me.RCUpToDate = New RenneRio.RCvalue()
        Me.RCvalue43 = New RenneRio.RCvalue()
        Me.RCvalue44 = New RenneRio.RCvalue()
        Me.RCvalue45 = New RenneRio.RCvalue()
        Me.SubmitFrame10 = New RenneRio.SubmitFrame()
        Me.LblHepB = New System.Windows.Forms.Label()
        Me.RCvalue18 = New RenneRio.RCvalue()
        Me.RCvalue15 = New RenneRio.RCvalue()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RCvalue16 = New RenneRio.RCvalue()
        Me.RCHepB = New RenneRio.RCvalue()
        Me.RCvalue19 = New RenneRio.RCvalue()
        Me.RCvalue20 = New RenneRio.RCvalue()
        Me.RCPrevHepB = New RenneRio.RCvalue()
        Me.LblHepA = New System.Windows.Forms.Label()
        Me.RCvalue10 = New RenneRio.RCvalue()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RCvalue8 = New RenneRio.RCvalue()
        Me.RCPrevHepA = New RenneRio.RCvalue()
        Me.RCHepA = New RenneRio.RCvalue()
        Me.RCvalue11 = New RenneRio.RCvalue()
        Me.RCvalue14 = New RenneRio.RCvalue()
        Me.BtnImm = New System.Windows.Forms.Button()
        Me.SubmitFrame15 = New RenneRio.SubmitFrame()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.RcCHepAB = New RenneRio.RcCombo()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.SubmitFrame14 = New RenneRio.SubmitFrame()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.RcCHepB = New RenneRio.RcCombo()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.RCvalue25 = New RenneRio.RCvalue()
        Me.SubmitFrame13 = New RenneRio.SubmitFrame()
        Me.RcCHepA = New RenneRio.RcCombo()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.RCvalue30 = New RenneRio.RCvalue()
        Me.Histgrid = New System.Windows.Forms.DataGridView()
        Me.StartDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubmitFrame16 = New RenneRio.SubmitFrame()
        Me.LinkTreatmentAgreement = New System.Windows.Forms.LinkLabel()
        Me.CmboContract2 = New System.Windows.Forms.ComboBox()
        Me.CmboContract1 = New System.Windows.Forms.ComboBox()
        Me.LblContract = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.RCContract = New RenneRio.RCvalue()
        Me.TxtContract1 = New System.Windows.Forms.TextBox()
        Me.TxtContract2 = New System.Windows.Forms.TextBox()
        Me.HistGrid2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RCSMR2 = New RenneRio.RCvalue()
        Me.RCTox2 = New RenneRio.RCvalue()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.RCChristo2 = New RenneRio.RCvalue()
        Me.RCMeth2 = New RenneRio.RCvalue()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.BtnBack = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RCHepAImmune = New RenneRio.RCvalue()
        Me.RCHepBImmune = New RenneRio.RCvalue()
        Me.RCvalue32 = New RenneRio.RCvalue()
        Me.RCvalue33 = New RenneRio.RCvalue()
        Me.RCvalue29 = New RenneRio.RCvalue()
        Me.RCvalue34 = New RenneRio.RCvalue()
        Me.RCvalue35 = New RenneRio.RCvalue()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.RCvalue28 = New RenneRio.RCvalue()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RCvalue7 = New RenneRio.RCvalue()
        Me.RCvalue9 = New RenneRio.RCvalue()
        Me.RCvalue3 = New RenneRio.RCvalue()
        Me.RCvalue2 = New RenneRio.RCvalue()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.SubmitFrame9 = New RenneRio.SubmitFrame()
        Me.LinkBBVPrevention = New System.Windows.Forms.LinkLabel()
        Me.RCBBVPrevention = New RenneRio.RCvalue()
        Me.LinkIEP = New System.Windows.Forms.LinkLabel()
        Me.LblInjecting = New System.Windows.Forms.Label()
        Me.RCvalue5 = New RenneRio.RCvalue()
        Me.RCBBV = New RenneRio.RCvalue()
        Me.RCInjecting = New RenneRio.RCvalue()
        Me.RCvalue4 = New RenneRio.RCvalue()
        Me.RCvalue6 = New RenneRio.RCvalue()
        Me.SubmitFrame3 = New RenneRio.SubmitFrame()
        Me.LinkLARCLeaflet = New System.Windows.Forms.LinkLabel()
        Me.LinkLSHHowtofindus = New System.Windows.Forms.LinkLabel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.LinkCCard2 = New System.Windows.Forms.LinkLabel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.LinkLSHWellbeing = New System.Windows.Forms.LinkLabel()
        Me.LinkCCard1 = New System.Windows.Forms.LinkLabel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.LinkLSHProfessionals = New System.Windows.Forms.LinkLabel()
        Me.Linkrefhelp = New System.Windows.Forms.LinkLabel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.RCSexHealth = New RenneRio.RCvalue()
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
        Me.SubmitFrame1.SuspendLayout()
        Me.SubmitFrame2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SubmitFrame7.SuspendLayout()
        Me.SubmitFrame6.SuspendLayout()
        Me.SubmitFrame5.SuspendLayout()
        Me.SubmitFrame4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SubmitFrame19.SuspendLayout()
        Me.SubmitFrame18.SuspendLayout()
        Me.SubmitFrame17.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.SubmitFrame12.SuspendLayout()
        Me.SubmitFrame8.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.SubmitFrame11.SuspendLayout()
        Me.SubmitFrame10.SuspendLayout()
        Me.SubmitFrame15.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SubmitFrame14.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SubmitFrame13.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubmitFrame16.SuspendLayout()
        CType(Me.HistGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.SubmitFrame9.SuspendLayout()
        Me.SubmitFrame3.SuspendLayout()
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
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage9, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage8, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage3, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage7, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage6, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage5, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage4, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage2, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage1, 0)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.HistGridX)
        Me.TabPage1.Controls.Add(Me.HistGrid2)
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.Controls.SetChildIndex(Me.LblDefault, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.HistGrid2, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.HistGridX, 0)
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.SubmitFrame16)
        Me.TabPage2.Controls.Add(Me.SubmitFrame2)
        Me.TabPage2.Controls.Add(Me.SubmitFrame1)
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Histgrid)
        Me.TabPage3.Text = "History"
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox6, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.Histgrid, 0)
        '
        'CBoxClinician
        '
        Me.CBoxClinician.Size = New System.Drawing.Size(157, 22)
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
        Me.HistGridX.Location = New System.Drawing.Point(3, 10)
        Me.HistGridX.MultiSelect = False
        Me.HistGridX.Name = "HistGridX"
        Me.HistGridX.ReadOnly = True
        Me.HistGridX.RowHeadersVisible = False
        Me.HistGridX.RowTemplate.Height = 18
        Me.HistGridX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistGridX.Size = New System.Drawing.Size(609, 561)
        Me.HistGridX.TabIndex = 67
        '
        'image
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.NullValue = "System.Drawing.Bitmap"
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.image.DefaultCellStyle = DataGridViewCellStyle1
        Me.image.FillWeight = 75.0!
        Me.image.HeaderText = ""
        Me.image.Image = CType(resources.GetObject("image.Image"), System.Drawing.Image)
        Me.image.Name = "image"
        Me.image.ReadOnly = True
        Me.image.Width = 20
        '
        'two
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.two.DefaultCellStyle = DataGridViewCellStyle2
        Me.two.HeaderText = "Data"
        Me.two.Name = "two"
        Me.two.ReadOnly = True
        Me.two.Width = 220
        '
        'three
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.three.DefaultCellStyle = DataGridViewCellStyle3
        Me.three.HeaderText = "Date"
        Me.three.Name = "three"
        Me.three.ReadOnly = True
        Me.three.Width = 70
        '
        'four
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.four.DefaultCellStyle = DataGridViewCellStyle4
        Me.four.HeaderText = "Comments"
        Me.four.Name = "four"
        Me.four.ReadOnly = True
        Me.four.Width = 560
        '
        'SubmitFrame1
        '
        Me.SubmitFrame1.Controls.Add(Me.LinkNESContract)
        Me.SubmitFrame1.Controls.Add(Me.BtnNewPat)
        Me.SubmitFrame1.Controls.Add(Me.RCNotReg)
        Me.SubmitFrame1.Controls.Add(Me.RCOffES)
        Me.SubmitFrame1.Controls.Add(Me.RCOnES)
        Me.SubmitFrame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame1.Location = New System.Drawing.Point(16, 16)
        Me.SubmitFrame1.Name = "SubmitFrame1"
        Me.SubmitFrame1.Size = New System.Drawing.Size(581, 107)
        Me.SubmitFrame1.TabIndex = 0
        Me.SubmitFrame1.TabStop = False
        Me.SubmitFrame1.Text = "Patients being actively treated at the practice for drug misuse should be include" & _
            "d in the enhanced service"
        '
        'LinkNESContract
        '
        Me.LinkNESContract.AutoSize = True
        Me.LinkNESContract.Location = New System.Drawing.Point(23, 81)
        Me.LinkNESContract.Name = "LinkNESContract"
        Me.LinkNESContract.Size = New System.Drawing.Size(71, 14)
        Me.LinkNESContract.TabIndex = 64
        Me.LinkNESContract.TabStop = True
        Me.LinkNESContract.Text = "NES Contract"
        '
        'BtnNewPat
        '
        Me.BtnNewPat.Location = New System.Drawing.Point(335, 52)
        Me.BtnNewPat.Name = "BtnNewPat"
        Me.BtnNewPat.Size = New System.Drawing.Size(172, 23)
        Me.BtnNewPat.TabIndex = 2
        Me.BtnNewPat.Text = "New Patient Data Entry"
        Me.BtnNewPat.UseVisualStyleBackColor = True
        '
        'RCNotReg
        '
        Me.RCNotReg.BackColor = System.Drawing.Color.Transparent
        Me.RCNotReg.Caption = "Patient not registered at this practice"
        Me.RCNotReg.Description = "Patient not registered"
        Me.RCNotReg.EpisodeType = Nothing
        Me.RCNotReg.EpisodeTypeFlag = False
        Me.RCNotReg.Extension = Nothing
        Me.RCNotReg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNotReg.HiddenExt = ""
        Me.RCNotReg.LabelStatus = Nothing
        Me.RCNotReg.Location = New System.Drawing.Point(317, 29)
        Me.RCNotReg.Name = "RCNotReg"
        Me.RCNotReg.Priority = CType(2, Short)
        Me.RCNotReg.QualifierType = Nothing
        Me.RCNotReg.QualifierValue = Nothing
        Me.RCNotReg.RCtermID = "00iCx"
        Me.RCNotReg.RCtermIDE = "000000"
        Me.RCNotReg.ReadCode = "9121."
        Me.RCNotReg.SetToolTip = Nothing
        Me.RCNotReg.Size = New System.Drawing.Size(238, 20)
        Me.RCNotReg.StartDate = New Date(CType(0, Long))
        Me.RCNotReg.TabIndex = 0
        Me.RCNotReg.Units = Nothing
        Me.RCNotReg.Value = CType(0, Short)
        Me.RCNotReg.Visibility = True
        Me.RCNotReg.vText = ""
        Me.RCNotReg.vTextStatus = True
        '
        'RCOffES
        '
        Me.RCOffES.BackColor = System.Drawing.Color.Transparent
        Me.RCOffES.Caption = "Drug misuse -remove from enhanced service"
        Me.RCOffES.Description = "Drug misuse - enh serv complet"
        Me.RCOffES.EpisodeType = Nothing
        Me.RCOffES.EpisodeTypeFlag = False
        Me.RCOffES.Extension = Nothing
        Me.RCOffES.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOffES.HiddenExt = ""
        Me.RCOffES.LabelStatus = Nothing
        Me.RCOffES.Location = New System.Drawing.Point(6, 55)
        Me.RCOffES.Name = "RCOffES"
        Me.RCOffES.Priority = CType(2, Short)
        Me.RCOffES.QualifierType = Nothing
        Me.RCOffES.QualifierValue = Nothing
        Me.RCOffES.RCtermID = "YanOV"
        Me.RCOffES.RCtermIDE = "000000"
        Me.RCOffES.ReadCode = "9k50."
        Me.RCOffES.SetToolTip = Nothing
        Me.RCOffES.Size = New System.Drawing.Size(280, 20)
        Me.RCOffES.StartDate = New Date(CType(0, Long))
        Me.RCOffES.TabIndex = 1
        Me.RCOffES.Units = Nothing
        Me.RCOffES.Value = CType(0, Short)
        Me.RCOffES.Visibility = True
        Me.RCOffES.vText = ""
        Me.RCOffES.vTextStatus = True
        '
        'RCOnES
        '
        Me.RCOnES.BackColor = System.Drawing.Color.Transparent
        Me.RCOnES.Caption = "Drug misuse -enhanced service commenced"
        Me.RCOnES.Description = "Drug misuse - enhan serv admin"
        Me.RCOnES.EpisodeType = Nothing
        Me.RCOnES.EpisodeTypeFlag = False
        Me.RCOnES.Extension = Nothing
        Me.RCOnES.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOnES.HiddenExt = ""
        Me.RCOnES.LabelStatus = Nothing
        Me.RCOnES.Location = New System.Drawing.Point(6, 29)
        Me.RCOnES.Name = "RCOnES"
        Me.RCOnES.Priority = CType(2, Short)
        Me.RCOnES.QualifierType = Nothing
        Me.RCOnES.QualifierValue = Nothing
        Me.RCOnES.RCtermID = "YanNi"
        Me.RCOnES.RCtermIDE = "000000"
        Me.RCOnES.ReadCode = "9k5.."
        Me.RCOnES.SetToolTip = Nothing
        Me.RCOnES.Size = New System.Drawing.Size(280, 20)
        Me.RCOnES.StartDate = New Date(CType(0, Long))
        Me.RCOnES.TabIndex = 0
        Me.RCOnES.Units = Nothing
        Me.RCOnES.Value = CType(0, Short)
        Me.RCOnES.Visibility = True
        Me.RCOnES.vText = ""
        Me.RCOnES.vTextStatus = True
        '
        'SubmitFrame2
        '
        Me.SubmitFrame2.Controls.Add(Me.LinkLSMRAdvice)
        Me.SubmitFrame2.Controls.Add(Me.DateTimePicker2)
        Me.SubmitFrame2.Controls.Add(Me.Label2)
        Me.SubmitFrame2.Controls.Add(Me.RCSMR)
        Me.SubmitFrame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame2.Location = New System.Drawing.Point(16, 135)
        Me.SubmitFrame2.Name = "SubmitFrame2"
        Me.SubmitFrame2.Size = New System.Drawing.Size(581, 78)
        Me.SubmitFrame2.TabIndex = 1
        Me.SubmitFrame2.TabStop = False
        Me.SubmitFrame2.Text = "Scottish Drug Misuse Database Notification"
        '
        'LinkLSMRAdvice
        '
        Me.LinkLSMRAdvice.AutoSize = True
        Me.LinkLSMRAdvice.Location = New System.Drawing.Point(23, 51)
        Me.LinkLSMRAdvice.Name = "LinkLSMRAdvice"
        Me.LinkLSMRAdvice.Size = New System.Drawing.Size(66, 14)
        Me.LinkLSMRAdvice.TabIndex = 65
        Me.LinkLSMRAdvice.TabStop = True
        Me.LinkLSMRAdvice.Text = "SMR Advice"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(397, 26)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(138, 20)
        Me.DateTimePicker2.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(296, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 14)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Assessment date:"
        '
        'RCSMR
        '
        Me.RCSMR.BackColor = System.Drawing.Color.Transparent
        Me.RCSMR.Caption = "SMR assessment report completed"
        Me.RCSMR.Description = "Drug addiction notification"
        Me.RCSMR.EpisodeType = Nothing
        Me.RCSMR.EpisodeTypeFlag = False
        Me.RCSMR.Extension = ""
        Me.RCSMR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSMR.HiddenExt = "SMR"
        Me.RCSMR.LabelStatus = Nothing
        Me.RCSMR.Location = New System.Drawing.Point(6, 26)
        Me.RCSMR.Name = "RCSMR"
        Me.RCSMR.Priority = CType(2, Short)
        Me.RCSMR.QualifierType = Nothing
        Me.RCSMR.QualifierValue = Nothing
        Me.RCSMR.RCtermID = "00iRk"
        Me.RCSMR.RCtermIDE = "000000"
        Me.RCSMR.ReadCode = "9G2.."
        Me.RCSMR.SetToolTip = Nothing
        Me.RCSMR.Size = New System.Drawing.Size(280, 20)
        Me.RCSMR.StartDate = New Date(CType(0, Long))
        Me.RCSMR.TabIndex = 0
        Me.RCSMR.Units = Nothing
        Me.RCSMR.Value = CType(0, Short)
        Me.RCSMR.Visibility = True
        Me.RCSMR.vText = ""
        Me.RCSMR.vTextStatus = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.SubmitFrame7)
        Me.TabPage4.Controls.Add(Me.SubmitFrame6)
        Me.TabPage4.Controls.Add(Me.SubmitFrame5)
        Me.TabPage4.Controls.Add(Me.SubmitFrame4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(615, 580)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Treatment Monitoring"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'SubmitFrame7
        '
        Me.SubmitFrame7.Controls.Add(Me.LinkDrugDiary)
        Me.SubmitFrame7.Controls.Add(Me.LinkDrugAmnesty)
        Me.SubmitFrame7.Controls.Add(Me.RCNotIndicated)
        Me.SubmitFrame7.Controls.Add(Me.RCAmnesty)
        Me.SubmitFrame7.Controls.Add(Me.Label8)
        Me.SubmitFrame7.Controls.Add(Me.RCMeth)
        Me.SubmitFrame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame7.Location = New System.Drawing.Point(16, 140)
        Me.SubmitFrame7.Name = "SubmitFrame7"
        Me.SubmitFrame7.Size = New System.Drawing.Size(581, 116)
        Me.SubmitFrame7.TabIndex = 4
        Me.SubmitFrame7.TabStop = False
        Me.SubmitFrame7.Text = "Every patient prescribed methadone should have a period of at least 2 weeks super" & _
            "vised consumption at their pharmacy every year."
        '
        'LinkDrugDiary
        '
        Me.LinkDrugDiary.AutoSize = True
        Me.LinkDrugDiary.Location = New System.Drawing.Point(398, 67)
        Me.LinkDrugDiary.Name = "LinkDrugDiary"
        Me.LinkDrugDiary.Size = New System.Drawing.Size(58, 14)
        Me.LinkDrugDiary.TabIndex = 64
        Me.LinkDrugDiary.TabStop = True
        Me.LinkDrugDiary.Text = "Drug Diary"
        '
        'LinkDrugAmnesty
        '
        Me.LinkDrugAmnesty.AutoSize = True
        Me.LinkDrugAmnesty.Location = New System.Drawing.Point(307, 67)
        Me.LinkDrugAmnesty.Name = "LinkDrugAmnesty"
        Me.LinkDrugAmnesty.Size = New System.Drawing.Size(76, 14)
        Me.LinkDrugAmnesty.TabIndex = 63
        Me.LinkDrugAmnesty.TabStop = True
        Me.LinkDrugAmnesty.Text = "Drug Amnesty"
        '
        'RCNotIndicated
        '
        Me.RCNotIndicated.BackColor = System.Drawing.Color.Transparent
        Me.RCNotIndicated.Caption = "Methadone treatment not indicated"
        Me.RCNotIndicated.Description = "Treatment not indicated"
        Me.RCNotIndicated.EpisodeType = Nothing
        Me.RCNotIndicated.EpisodeTypeFlag = False
        Me.RCNotIndicated.Extension = ""
        Me.RCNotIndicated.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNotIndicated.HiddenExt = "Supervised methadone consumption"
        Me.RCNotIndicated.LabelStatus = Nothing
        Me.RCNotIndicated.Location = New System.Drawing.Point(6, 89)
        Me.RCNotIndicated.Name = "RCNotIndicated"
        Me.RCNotIndicated.Priority = CType(2, Short)
        Me.RCNotIndicated.QualifierType = Nothing
        Me.RCNotIndicated.QualifierValue = Nothing
        Me.RCNotIndicated.RCtermID = "00iC1"
        Me.RCNotIndicated.RCtermIDE = "000000"
        Me.RCNotIndicated.ReadCode = "8I6.."
        Me.RCNotIndicated.SetToolTip = Nothing
        Me.RCNotIndicated.Size = New System.Drawing.Size(289, 20)
        Me.RCNotIndicated.StartDate = New Date(CType(0, Long))
        Me.RCNotIndicated.TabIndex = 33
        Me.RCNotIndicated.Units = Nothing
        Me.RCNotIndicated.Value = CType(0, Short)
        Me.RCNotIndicated.Visibility = True
        Me.RCNotIndicated.vText = ""
        Me.RCNotIndicated.vTextStatus = True
        '
        'RCAmnesty
        '
        Me.RCAmnesty.BackColor = System.Drawing.Color.Transparent
        Me.RCAmnesty.Caption = "Drug Amnesty form completed"
        Me.RCAmnesty.Description = "Forms - miscellaneous"
        Me.RCAmnesty.EpisodeType = Nothing
        Me.RCAmnesty.EpisodeTypeFlag = False
        Me.RCAmnesty.Extension = ""
        Me.RCAmnesty.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAmnesty.HiddenExt = "Drug Amnesty form completed"
        Me.RCAmnesty.LabelStatus = Nothing
        Me.RCAmnesty.Location = New System.Drawing.Point(6, 63)
        Me.RCAmnesty.Name = "RCAmnesty"
        Me.RCAmnesty.Priority = CType(2, Short)
        Me.RCAmnesty.QualifierType = Nothing
        Me.RCAmnesty.QualifierValue = Nothing
        Me.RCAmnesty.RCtermID = "00iSG"
        Me.RCAmnesty.RCtermIDE = "000000"
        Me.RCAmnesty.ReadCode = "9K..."
        Me.RCAmnesty.SetToolTip = Nothing
        Me.RCAmnesty.Size = New System.Drawing.Size(289, 20)
        Me.RCAmnesty.StartDate = New Date(CType(0, Long))
        Me.RCAmnesty.TabIndex = 0
        Me.RCAmnesty.Units = Nothing
        Me.RCAmnesty.Value = CType(0, Short)
        Me.RCAmnesty.Visibility = True
        Me.RCAmnesty.vText = ""
        Me.RCAmnesty.vTextStatus = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(363, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(152, 14)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "days supervised consumption"
        '
        'RCMeth
        '
        Me.RCMeth.BackColor = System.Drawing.Color.Transparent
        Me.RCMeth.Caption = "Supervised methadone consumption instigated"
        Me.RCMeth.Description = "Drug intake observed"
        Me.RCMeth.EpisodeType = Nothing
        Me.RCMeth.EpisodeTypeFlag = False
        Me.RCMeth.Extension = Nothing
        Me.RCMeth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMeth.HiddenExt = "days supervised methadone consumption"
        Me.RCMeth.LabelStatus = Nothing
        Me.RCMeth.Location = New System.Drawing.Point(6, 37)
        Me.RCMeth.Name = "RCMeth"
        Me.RCMeth.Priority = CType(2, Short)
        Me.RCMeth.QualifierType = Nothing
        Me.RCMeth.QualifierValue = Nothing
        Me.RCMeth.RCtermID = "00hvj"
        Me.RCMeth.RCtermIDE = "000000"
        Me.RCMeth.ReadCode = "8B3C."
        Me.RCMeth.SetToolTip = Nothing
        Me.RCMeth.Size = New System.Drawing.Size(351, 20)
        Me.RCMeth.StartDate = New Date(CType(0, Long))
        Me.RCMeth.TabIndex = 0
        Me.RCMeth.Units = Nothing
        Me.RCMeth.Value = CType(0, Short)
        Me.RCMeth.Visibility = True
        Me.RCMeth.vText = ""
        Me.RCMeth.vTextStatus = False
        '
        'SubmitFrame6
        '
        Me.SubmitFrame6.Controls.Add(Me.RCTox)
        Me.SubmitFrame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame6.Location = New System.Drawing.Point(16, 78)
        Me.SubmitFrame6.Name = "SubmitFrame6"
        Me.SubmitFrame6.Size = New System.Drawing.Size(581, 51)
        Me.SubmitFrame6.TabIndex = 3
        Me.SubmitFrame6.TabStop = False
        Me.SubmitFrame6.Text = "All drug users should have toxicology testing at a minimum of once per year."
        '
        'RCTox
        '
        Me.RCTox.BackColor = System.Drawing.Color.Transparent
        Me.RCTox.Caption = "Toxicology screening test"
        Me.RCTox.Description = "Toxicology screening test"
        Me.RCTox.EpisodeType = Nothing
        Me.RCTox.EpisodeTypeFlag = False
        Me.RCTox.Extension = Nothing
        Me.RCTox.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCTox.HiddenExt = ""
        Me.RCTox.LabelStatus = Nothing
        Me.RCTox.Location = New System.Drawing.Point(6, 24)
        Me.RCTox.Name = "RCTox"
        Me.RCTox.Priority = CType(2, Short)
        Me.RCTox.QualifierType = "N/A"
        Me.RCTox.QualifierValue = Nothing
        Me.RCTox.RCtermID = "Yaf2h"
        Me.RCTox.RCtermIDE = "000000"
        Me.RCTox.ReadCode = "44qB."
        Me.RCTox.SetToolTip = Nothing
        Me.RCTox.Size = New System.Drawing.Size(226, 20)
        Me.RCTox.StartDate = New Date(CType(0, Long))
        Me.RCTox.TabIndex = 0
        Me.RCTox.Units = Nothing
        Me.RCTox.Value = CType(0, Short)
        Me.RCTox.Visibility = True
        Me.RCTox.vText = ""
        Me.RCTox.vTextStatus = True
        '
        'SubmitFrame5
        '
        Me.SubmitFrame5.Controls.Add(Me.LinkMethPrescribing)
        Me.SubmitFrame5.Controls.Add(Me.RCECG)
        Me.SubmitFrame5.Controls.Add(Me.Label37)
        Me.SubmitFrame5.Controls.Add(Me.LinkSafeStorageMeth)
        Me.SubmitFrame5.Controls.Add(Me.Label4)
        Me.SubmitFrame5.Controls.Add(Me.Label41)
        Me.SubmitFrame5.Controls.Add(Me.CmboDrug2)
        Me.SubmitFrame5.Controls.Add(Me.RcCStart2)
        Me.SubmitFrame5.Controls.Add(Me.CmboDrug1)
        Me.SubmitFrame5.Controls.Add(Me.RcCStart1)
        Me.SubmitFrame5.Controls.Add(Me.LblPrescribing)
        Me.SubmitFrame5.Controls.Add(Me.DTPickerMedReview)
        Me.SubmitFrame5.Controls.Add(Me.RCMedReview)
        Me.SubmitFrame5.Controls.Add(Me.BtnRegimeHist)
        Me.SubmitFrame5.Controls.Add(Me.Label25)
        Me.SubmitFrame5.Controls.Add(Me.Label36)
        Me.SubmitFrame5.Controls.Add(Me.Label35)
        Me.SubmitFrame5.Controls.Add(Me.Label34)
        Me.SubmitFrame5.Controls.Add(Me.Label33)
        Me.SubmitFrame5.Controls.Add(Me.Label32)
        Me.SubmitFrame5.Controls.Add(Me.Label5)
        Me.SubmitFrame5.Controls.Add(Me.ComboFreq2)
        Me.SubmitFrame5.Controls.Add(Me.ComboFreq1)
        Me.SubmitFrame5.Controls.Add(Me.TxtDose2)
        Me.SubmitFrame5.Controls.Add(Me.TxtDose1)
        Me.SubmitFrame5.Controls.Add(Me.TxtOther2)
        Me.SubmitFrame5.Controls.Add(Me.TxtOther1)
        Me.SubmitFrame5.Controls.Add(Me.RCPrescribing)
        Me.SubmitFrame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame5.Location = New System.Drawing.Point(16, 267)
        Me.SubmitFrame5.Name = "SubmitFrame5"
        Me.SubmitFrame5.Size = New System.Drawing.Size(581, 298)
        Me.SubmitFrame5.TabIndex = 2
        Me.SubmitFrame5.TabStop = False
        Me.SubmitFrame5.Text = "Record current drug prescribing regime (this data is required for audit statistic" & _
            "s)."
        '
        'LinkMethPrescribing
        '
        Me.LinkMethPrescribing.AutoSize = True
        Me.LinkMethPrescribing.Location = New System.Drawing.Point(351, 41)
        Me.LinkMethPrescribing.Name = "LinkMethPrescribing"
        Me.LinkMethPrescribing.Size = New System.Drawing.Size(117, 14)
        Me.LinkMethPrescribing.TabIndex = 68
        Me.LinkMethPrescribing.TabStop = True
        Me.LinkMethPrescribing.Text = "Methadone Prescribing"
        '
        'RCECG
        '
        Me.RCECG.BackColor = System.Drawing.Color.Transparent
        Me.RCECG.Caption = "Refer for ECG recording"
        Me.RCECG.Description = "Refer for ECG recording"
        Me.RCECG.EpisodeType = Nothing
        Me.RCECG.EpisodeTypeFlag = False
        Me.RCECG.Extension = Nothing
        Me.RCECG.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCECG.HiddenExt = ""
        Me.RCECG.LabelStatus = Nothing
        Me.RCECG.Location = New System.Drawing.Point(6, 102)
        Me.RCECG.Name = "RCECG"
        Me.RCECG.Priority = CType(2, Short)
        Me.RCECG.QualifierType = Nothing
        Me.RCECG.QualifierValue = Nothing
        Me.RCECG.RCtermID = "00iAO"
        Me.RCECG.RCtermIDE = "000000"
        Me.RCECG.ReadCode = "8HR1."
        Me.RCECG.SetToolTip = Nothing
        Me.RCECG.Size = New System.Drawing.Size(191, 20)
        Me.RCECG.StartDate = New Date(CType(0, Long))
        Me.RCECG.TabIndex = 67
        Me.RCECG.Units = Nothing
        Me.RCECG.Value = CType(0, Short)
        Me.RCECG.Visibility = True
        Me.RCECG.vText = ""
        Me.RCECG.vTextStatus = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(21, 67)
        Me.Label37.MaximumSize = New System.Drawing.Size(550, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(496, 28)
        Me.Label37.TabIndex = 66
        Me.Label37.Text = "QTc INTERVAL PROLONGATION - Consider ECG if methadone dose 100mg, or above, or i" & _
            "f other QTc prolongation risk factors present."
        '
        'LinkSafeStorageMeth
        '
        Me.LinkSafeStorageMeth.AutoSize = True
        Me.LinkSafeStorageMeth.Location = New System.Drawing.Point(22, 41)
        Me.LinkSafeStorageMeth.Name = "LinkSafeStorageMeth"
        Me.LinkSafeStorageMeth.Size = New System.Drawing.Size(290, 14)
        Me.LinkSafeStorageMeth.TabIndex = 65
        Me.LinkSafeStorageMeth.TabStop = True
        Me.LinkSafeStorageMeth.Text = "Keeping Children Safe from Alcohol and Drugs in the Home"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(21, 243)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(466, 14)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "'Medication review due' should be considered a proxy for the date the next prescr" & _
            "iption is due. "
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(22, 22)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(533, 14)
        Me.Label41.TabIndex = 47
        Me.Label41.Text = "SAFE STORAGE - Remember to discuss the safe storage of medication and to record th" & _
            "at you have done so."
        '
        'CmboDrug2
        '
        Me.CmboDrug2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmboDrug2.FormattingEnabled = True
        Me.CmboDrug2.Items.AddRange(New Object() {"", "Methadone", "Dihydrocodeine", "Diazepam", "Suboxone", "Naltrexone", "Other"})
        Me.CmboDrug2.Location = New System.Drawing.Point(203, 199)
        Me.CmboDrug2.Name = "CmboDrug2"
        Me.CmboDrug2.Size = New System.Drawing.Size(100, 22)
        Me.CmboDrug2.TabIndex = 49
        '
        'RcCStart2
        '
        Me.RcCStart2.BackColor = System.Drawing.Color.Transparent
        Me.RcCStart2.Caption = Nothing
        Me.RcCStart2.Description = Nothing
        Me.RcCStart2.EpisodeType = Nothing
        Me.RcCStart2.EpisodeTypeFlag = False
        Me.RcCStart2.Extension = Nothing
        Me.RcCStart2.HiddenExtension = Nothing
        Me.RcCStart2.LabelStatus = Nothing
        Me.RcCStart2.Location = New System.Drawing.Point(85, 199)
        Me.RcCStart2.Name = "RcCStart2"
        Me.RcCStart2.Priority = CType(0, Short)
        Me.RcCStart2.RCtermID = Nothing
        Me.RcCStart2.RCtermIDE = Nothing
        Me.RcCStart2.ReadCode = Nothing
        Me.RcCStart2.SetToolTip = Nothing
        Me.RcCStart2.Size = New System.Drawing.Size(112, 22)
        Me.RcCStart2.StartDate = New Date(CType(0, Long))
        Me.RcCStart2.TabIndex = 48
        Me.RcCStart2.Tag = "Drug regime"
        Me.RcCStart2.Value = CType(0, Short)
        '
        'CmboDrug1
        '
        Me.CmboDrug1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmboDrug1.FormattingEnabled = True
        Me.CmboDrug1.Items.AddRange(New Object() {"", "Methadone", "Dihydrocodeine", "Diazepam", "Suboxone", "Naltrexone", "Other"})
        Me.CmboDrug1.Location = New System.Drawing.Point(203, 171)
        Me.CmboDrug1.Name = "CmboDrug1"
        Me.CmboDrug1.Size = New System.Drawing.Size(100, 22)
        Me.CmboDrug1.TabIndex = 44
        '
        'RcCStart1
        '
        Me.RcCStart1.BackColor = System.Drawing.Color.Transparent
        Me.RcCStart1.Caption = Nothing
        Me.RcCStart1.Description = Nothing
        Me.RcCStart1.EpisodeType = Nothing
        Me.RcCStart1.EpisodeTypeFlag = False
        Me.RcCStart1.Extension = Nothing
        Me.RcCStart1.HiddenExtension = Nothing
        Me.RcCStart1.LabelStatus = Nothing
        Me.RcCStart1.Location = New System.Drawing.Point(85, 171)
        Me.RcCStart1.Name = "RcCStart1"
        Me.RcCStart1.Priority = CType(0, Short)
        Me.RcCStart1.RCtermID = Nothing
        Me.RcCStart1.RCtermIDE = Nothing
        Me.RcCStart1.ReadCode = Nothing
        Me.RcCStart1.SetToolTip = Nothing
        Me.RcCStart1.Size = New System.Drawing.Size(112, 22)
        Me.RcCStart1.StartDate = New Date(CType(0, Long))
        Me.RcCStart1.TabIndex = 43
        Me.RcCStart1.Tag = "Drug regime"
        Me.RcCStart1.Value = CType(0, Short)
        '
        'LblPrescribing
        '
        Me.LblPrescribing.AutoSize = True
        Me.LblPrescribing.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPrescribing.Location = New System.Drawing.Point(22, 134)
        Me.LblPrescribing.Name = "LblPrescribing"
        Me.LblPrescribing.Size = New System.Drawing.Size(137, 14)
        Me.LblPrescribing.TabIndex = 31
        Me.LblPrescribing.Text = "Prescribing Regime Details:"
        '
        'DTPickerMedReview
        '
        Me.DTPickerMedReview.Location = New System.Drawing.Point(206, 264)
        Me.DTPickerMedReview.Name = "DTPickerMedReview"
        Me.DTPickerMedReview.Size = New System.Drawing.Size(135, 20)
        Me.DTPickerMedReview.TabIndex = 0
        '
        'RCMedReview
        '
        Me.RCMedReview.BackColor = System.Drawing.Color.Transparent
        Me.RCMedReview.Caption = "Medication review due"
        Me.RCMedReview.Description = "Medication review due"
        Me.RCMedReview.EpisodeType = Nothing
        Me.RCMedReview.EpisodeTypeFlag = False
        Me.RCMedReview.Extension = Nothing
        Me.RCMedReview.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMedReview.HiddenExt = ""
        Me.RCMedReview.LabelStatus = Nothing
        Me.RCMedReview.Location = New System.Drawing.Point(6, 265)
        Me.RCMedReview.Name = "RCMedReview"
        Me.RCMedReview.Priority = CType(2, Short)
        Me.RCMedReview.QualifierType = Nothing
        Me.RCMedReview.QualifierValue = Nothing
        Me.RCMedReview.RCtermID = "Yag9Y"
        Me.RCMedReview.RCtermIDE = "000000"
        Me.RCMedReview.ReadCode = "8B3U."
        Me.RCMedReview.SetToolTip = Nothing
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
