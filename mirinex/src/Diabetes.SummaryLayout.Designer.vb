Partial Class Diabetes
    Inherits RenneRio.FrmBlank

    'NOTE: The following procedure is required by the Windows Form Designer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.BtnDiagnosis = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RcCEthnicity = New RenneRio.RcCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RCSubcut = New RenneRio.RCvalue
        Me.LblTreatment = New System.Windows.Forms.Label
        Me.RCInsulinOral = New RenneRio.RCvalue
        Me.RCInsulin = New RenneRio.RCvalue
        Me.RCOral = New RenneRio.RCvalue
        Me.RCDiet = New RenneRio.RCvalue
        Me.RCTreatment = New RenneRio.RCvalue
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LblLocus = New System.Windows.Forms.Label
        Me.RCSharedCare = New RenneRio.RCvalue
        Me.RCHospCare = New RenneRio.RCvalue
        Me.RCPractCare = New RenneRio.RCvalue
        Me.RCLocus = New RenneRio.RCvalue
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LblDiagnosis = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.RCDiagnosis = New RenneRio.RCvalue
        Me.RCOther = New RenneRio.RCvalue
        Me.RCMaturity = New RenneRio.RCvalue
        Me.RCType2 = New RenneRio.RCvalue
        Me.RCType1 = New RenneRio.RCvalue
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.BtnObs = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.RCBPRefused = New RenneRio.RCvalue
        Me.RCMaxBP = New RenneRio.RCvalue
        Me.RCDiastolic = New RenneRio.RCvalue
        Me.RCSystolic = New RenneRio.RCvalue
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.RCBMI = New RenneRio.RCvalue
        Me.RCWaist = New RenneRio.RCvalue
        Me.RCWeight = New RenneRio.RCvalue
        Me.RCHeight = New RenneRio.RCvalue
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RcCUrine = New RenneRio.RcCombo
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.BtnLifestyle = New System.Windows.Forms.Button
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.RCEdProg = New RenneRio.RCvalue
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.RCType2DDR = New RenneRio.RCvalue
        Me.RCType1DDR = New RenneRio.RCvalue
        Me.RCDDR = New RenneRio.RCvalue
        Me.Label31 = New System.Windows.Forms.Label
        Me.RCSmokingCess = New RenneRio.RCvalue
        Me.RCAlcohol = New RenneRio.RCvalue
        Me.RCExercise = New RenneRio.RCvalue
        Me.RCWeightAdvice = New RenneRio.RCvalue
        Me.RCDietAdvice = New RenneRio.RCvalue
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.RcCActivity = New RenneRio.RcCombo
        Me.RcCSmokingStat = New RenneRio.RcCombo
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.RCDepression = New RenneRio.RCvalue
        Me.RCAlcConsump = New RenneRio.RCvalue
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.BtnSCI = New System.Windows.Forms.Button
        Me.BtnPassword = New System.Windows.Forms.Button
        Me.BtnFoot = New System.Windows.Forms.Button
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.RcCRRisk = New RenneRio.RcCombo
        Me.RcCLRisk = New RenneRio.RcCombo
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.RCRSAbnormal = New RenneRio.RCvalue
        Me.RCRSNormal = New RenneRio.RCvalue
        Me.RCLSAbnormal = New RenneRio.RCvalue
        Me.RCLSNormal = New RenneRio.RCvalue
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.RCRPAbsent = New RenneRio.RCvalue
        Me.RCRPPresent = New RenneRio.RCvalue
        Me.RCLPAbsent = New RenneRio.RCvalue
        Me.RCLPPresent = New RenneRio.RCvalue
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.BtnStatins = New System.Windows.Forms.Button
        Me.BtnBlood = New System.Windows.Forms.Button
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TxtSample = New System.Windows.Forms.TextBox
        Me.RCSample = New RenneRio.RCvalue
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.RCMaxLipids = New RenneRio.RCvalue
        Me.RCSDeclined = New RenneRio.RCvalue
        Me.RCSTolerated = New RenneRio.RCvalue
        Me.RCSAdverse = New RenneRio.RCvalue
        Me.RCSContra = New RenneRio.RCvalue
        Me.RCSNotInd = New RenneRio.RCvalue
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.RCSerumChol = New RenneRio.RCvalue
        Me.RCTotChol = New RenneRio.RCvalue
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.RCCreatinine = New RenneRio.RCvalue
        Me.RCeGFR = New RenneRio.RCvalue
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.RCHbA1cStandard = New RenneRio.RCvalue
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.RCMaxHbA1c = New RenneRio.RCvalue
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.BtnUrine = New System.Windows.Forms.Button
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.LblMicroResult = New System.Windows.Forms.Label
        Me.RCPCR = New RenneRio.RCvalue
        Me.Label50 = New System.Windows.Forms.Label
        Me.RCRatio = New RenneRio.RCvalue
        Me.RCMicroResult = New RenneRio.RCvalue
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.RCMicroTest = New RenneRio.RCvalue
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.LblAlbumin = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.RCMicroAlb = New RenneRio.RCvalue
        Me.RCNormal = New RenneRio.RCvalue
        Me.RCAlbuminuria = New RenneRio.RCvalue
        Me.RCAlbumin = New RenneRio.RCvalue
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.BtnAces = New System.Windows.Forms.Button
        Me.BtnACE = New System.Windows.Forms.Button
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.LblA2 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.RCA2Declined = New RenneRio.RCvalue
        Me.RCA2Contra = New RenneRio.RCvalue
        Me.RCA2Adverse = New RenneRio.RCvalue
        Me.RCA2Proph = New RenneRio.RCvalue
        Me.RCA2 = New RenneRio.RCvalue
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.LblACE = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.RCACEDeclined = New RenneRio.RCvalue
        Me.RCACEContra = New RenneRio.RCvalue
        Me.RCACEAdverse = New RenneRio.RCvalue
        Me.RCACEProph = New RenneRio.RCvalue
        Me.RCACE = New RenneRio.RCvalue
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.GroupBox39 = New System.Windows.Forms.GroupBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.TxtConsultant = New System.Windows.Forms.TextBox
        Me.RCConsultant = New RenneRio.RCvalue
        Me.BtnManagement = New System.Windows.Forms.Button
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TxtMedReview = New System.Windows.Forms.TextBox
        Me.RCMedReview = New RenneRio.RCvalue
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TxtManPlan = New System.Windows.Forms.TextBox
        Me.RCManPlan = New RenneRio.RCvalue
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.BtnRetinal = New System.Windows.Forms.Button
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.RCFluDeclined = New RenneRio.RCvalue
        Me.RCFluContra = New RenneRio.RCvalue
        Me.RCFluAllergy = New RenneRio.RCvalue
        Me.RCFluVac = New RenneRio.RCvalue
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.RCRetRefused = New RenneRio.RCvalue
        Me.RCRetNotInd = New RenneRio.RCvalue
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.RCOpthalmologist = New RenneRio.RCvalue
        Me.RCRetScreen = New RenneRio.RCvalue
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.BtnException = New System.Windows.Forms.Button
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.RCDissent = New RenneRio.RCvalue
        Me.RCUnsuitable = New RenneRio.RCvalue
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.BtnSexual = New System.Windows.Forms.Button
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.RCNoErectileDysf = New RenneRio.RCvalue
        Me.RCErectileDysf = New RenneRio.RCvalue
        Me.RCPsychosexual = New RenneRio.RCvalue
        Me.RCImpotence = New RenneRio.RCvalue
        Me.RCDysfuncAssess = New RenneRio.RCvalue
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.BtnCardio = New System.Windows.Forms.Button
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.RCPVD = New RenneRio.RCvalue
        Me.RCIHD = New RenneRio.RCvalue
        Me.RCCVA = New RenneRio.RCvalue
        Me.RCMI = New RenneRio.RCvalue
        Me.RCIntraHaem = New RenneRio.RCvalue
        Me.RCCI = New RenneRio.RCvalue
        Me.RCArteryOp = New RenneRio.RCvalue
        Me.RCHypertension = New RenneRio.RCvalue
        Me.HistGridX = New System.Windows.Forms.DataGridView
        Me.image = New System.Windows.Forms.DataGridViewImageColumn
        Me.two = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.three = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.four = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.BtnRenal = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.RCRenal = New RenneRio.RCvalue
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.RCAlbumin2 = New RenneRio.RCvalue
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.RCMicroAlb2 = New RenneRio.RCvalue
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.BtnFeet = New System.Windows.Forms.Button
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.RcCLAmp = New RenneRio.RcCombo
        Me.RcCRAmp = New RenneRio.RcCombo
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.RCPVD2 = New RenneRio.RCvalue
        Me.RCUlcer = New RenneRio.RCvalue
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.BtnEyes = New System.Windows.Forms.Button
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.RcCBlind = New RenneRio.RcCombo
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.RCBRetinopathy = New RenneRio.RCvalue
        Me.RCPRetinopathy = New RenneRio.RCvalue
        Me.RCDRetinopathy = New RenneRio.RCvalue
        Me.Histgrid = New System.Windows.Forms.DataGridView
        Me.StartDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BPChart = New AxMSChart20Lib.AxMSChart
        Me.HbA1cChart = New AxMSChart20Lib.AxMSChart
        Me.CholesterolChart = New AxMSChart20Lib.AxMSChart
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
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
        Me.TabPage4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        CType(Me.HistGridX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BPChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbA1cChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CholesterolChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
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
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Controls.Add(Me.TabPage16)
        Me.TabControl1.Controls.Add(Me.TabPage17)
        Me.TabControl1.Controls.Add(Me.TabPage18)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage18, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage17, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage16, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage15, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage14, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage13, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage12, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage11, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage10, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage9, 0)
        Me.TabControl1.Controls.SetChildIndex(Me.TabPage8, 0)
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
        Me.TabPage1.Controls.Add(Me.HistGridX)
        Me.TabPage1.Controls.SetChildIndex(Me.LblDefault, 0)
        Me.TabPage1.Controls.SetChildIndex(Me.HistGridX, 0)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label78)
        Me.TabPage2.Controls.Add(Me.Label77)
        Me.TabPage2.Controls.Add(Me.Label76)
        Me.TabPage2.Controls.Add(Me.CholesterolChart)
        Me.TabPage2.Controls.Add(Me.HbA1cChart)
        Me.TabPage2.Controls.Add(Me.BPChart)
        Me.TabPage2.Text = "Trend Graphs"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Histgrid)
        Me.TabPage3.Text = "History"
        Me.TabPage3.Controls.SetChildIndex(Me.GroupBox6, 0)
        Me.TabPage3.Controls.SetChildIndex(Me.Histgrid, 0)
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(0, 530)
        Me.Splitter1.Size = New System.Drawing.Size(621, 76)
        '
        'CBoxClinician
        '
        Me.CBoxClinician.Size = New System.Drawing.Size(157, 22)
        '
        'CBoxConsult
        '
        Me.CBoxConsult.Size = New System.Drawing.Size(157, 22)
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.BtnDiagnosis)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(615, 580)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Diagnosis and Care"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'BtnDiagnosis
        '
        Me.BtnDiagnosis.Location = New System.Drawing.Point(203, 428)
        Me.BtnDiagnosis.Name = "BtnDiagnosis"
        Me.BtnDiagnosis.Size = New System.Drawing.Size(208, 23)
        Me.BtnDiagnosis.TabIndex = 4
        Me.BtnDiagnosis.Text = "Show historical data for this screen"
        Me.BtnDiagnosis.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RcCEthnicity)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(16, 347)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(582, 70)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ethnicity"
        '
        'RcCEthnicity
        '
        Me.RcCEthnicity.BackColor = System.Drawing.Color.Transparent
        Me.RcCEthnicity.Caption = Nothing
        Me.RcCEthnicity.Description = Nothing
        Me.RcCEthnicity.EpisodeType = Nothing
        Me.RcCEthnicity.EpisodeTypeFlag = False
        Me.RcCEthnicity.Extension = Nothing
        Me.RcCEthnicity.HiddenExtension = Nothing
        Me.RcCEthnicity.LabelStatus = Nothing
        Me.RcCEthnicity.Location = New System.Drawing.Point(6, 36)
        Me.RcCEthnicity.Name = "RcCEthnicity"
        Me.RcCEthnicity.Priority = CType(0, Short)
        Me.RcCEthnicity.RCtermID = Nothing
        Me.RcCEthnicity.RCtermIDE = Nothing
        Me.RcCEthnicity.ReadCode = Nothing
        Me.RcCEthnicity.SetToolTip = Nothing
        Me.RcCEthnicity.Size = New System.Drawing.Size(332, 22)
        Me.RcCEthnicity.StartDate = New Date(CType(0, Long))
        Me.RcCEthnicity.TabIndex = 7
        Me.RcCEthnicity.Tag = "Ethnicity"
        Me.RcCEthnicity.Value = CType(0, Short)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 14)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Please specifiy:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RCSubcut)
        Me.GroupBox3.Controls.Add(Me.LblTreatment)
        Me.GroupBox3.Controls.Add(Me.RCInsulinOral)
        Me.GroupBox3.Controls.Add(Me.RCInsulin)
        Me.GroupBox3.Controls.Add(Me.RCOral)
        Me.GroupBox3.Controls.Add(Me.RCDiet)
        Me.GroupBox3.Controls.Add(Me.RCTreatment)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(16, 206)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(582, 134)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Current Treatment"
        '
        'RCSubcut
        '
        Me.RCSubcut.BackColor = System.Drawing.Color.Transparent
        Me.RCSubcut.Caption = "On non-insulin subcut treatment"
        Me.RCSubcut.Description = "Diabetic on subcutaneous treatment"
        Me.RCSubcut.EpisodeType = Nothing
        Me.RCSubcut.EpisodeTypeFlag = False
        Me.RCSubcut.Extension = Nothing
        Me.RCSubcut.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSubcut.HiddenExt = "Non-insulin injectable therapy"
        Me.RCSubcut.LabelStatus = Nothing
        Me.RCSubcut.Location = New System.Drawing.Point(6, 101)
        Me.RCSubcut.Name = "RCSubcut"
        Me.RCSubcut.Priority = CType(2, Short)
        Me.RCSubcut.QualifierType = Nothing
        Me.RCSubcut.QualifierValue = Nothing
        Me.RCSubcut.RCtermID = "00eac"
        Me.RCSubcut.RCtermIDE = "000000"
        Me.RCSubcut.ReadCode = "66As."
        Me.RCSubcut.SetToolTip = Nothing
        Me.RCSubcut.Size = New System.Drawing.Size(224, 20)
        Me.RCSubcut.StartDate = New Date(CType(0, Long))
        Me.RCSubcut.TabIndex = 6
        Me.RCSubcut.Units = Nothing
        Me.RCSubcut.Value = CType(0, Short)
        Me.RCSubcut.Visibility = True
        Me.RCSubcut.vText = ""
        Me.RCSubcut.vTextStatus = True
        '
        'LblTreatment
        '
        Me.LblTreatment.AutoSize = True
        Me.LblTreatment.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTreatment.Location = New System.Drawing.Point(23, 26)
        Me.LblTreatment.Name = "LblTreatment"
        Me.LblTreatment.Size = New System.Drawing.Size(93, 14)
        Me.LblTreatment.TabIndex = 5
        Me.LblTreatment.Text = "Treatment Details:"
        '
        'RCInsulinOral
        '
        Me.RCInsulinOral.BackColor = System.Drawing.Color.Transparent
        Me.RCInsulinOral.Caption = "On insulin + oral treatment"
        Me.RCInsulinOral.Description = "Diabetic on insulin+oral treat"
        Me.RCInsulinOral.EpisodeType = Nothing
        Me.RCInsulinOral.EpisodeTypeFlag = False
        Me.RCInsulinOral.Extension = Nothing
        Me.RCInsulinOral.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCInsulinOral.HiddenExt = ""
        Me.RCInsulinOral.LabelStatus = Nothing
        Me.RCInsulinOral.Location = New System.Drawing.Point(331, 75)
        Me.RCInsulinOral.Name = "RCInsulinOral"
        Me.RCInsulinOral.Priority = CType(2, Short)
        Me.RCInsulinOral.QualifierType = Nothing
        Me.RCInsulinOral.QualifierValue = Nothing
        Me.RCInsulinOral.RCtermID = "YafEG"
        Me.RCInsulinOral.RCtermIDE = "000000"
        Me.RCInsulinOral.ReadCode = "66AV."
        Me.RCInsulinOral.SetToolTip = Nothing
        Me.RCInsulinOral.Size = New System.Drawing.Size(224, 20)
        Me.RCInsulinOral.StartDate = New Date(CType(0, Long))
        Me.RCInsulinOral.TabIndex = 3
        Me.RCInsulinOral.Units = Nothing
        Me.RCInsulinOral.Value = CType(0, Short)
        Me.RCInsulinOral.Visibility = True
        Me.RCInsulinOral.vText = ""
        Me.RCInsulinOral.vTextStatus = True
        '
        'RCInsulin
        '
        Me.RCInsulin.BackColor = System.Drawing.Color.Transparent
        Me.RCInsulin.Caption = "On insulin"
        Me.RCInsulin.Description = "Diabetic on insulin"
        Me.RCInsulin.EpisodeType = Nothing
        Me.RCInsulin.EpisodeTypeFlag = False
        Me.RCInsulin.Extension = Nothing
        Me.RCInsulin.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCInsulin.HiddenExt = ""
        Me.RCInsulin.LabelStatus = Nothing
        Me.RCInsulin.Location = New System.Drawing.Point(331, 49)
        Me.RCInsulin.Name = "RCInsulin"
        Me.RCInsulin.Priority = CType(2, Short)
        Me.RCInsulin.QualifierType = Nothing
        Me.RCInsulin.QualifierValue = Nothing
        Me.RCInsulin.RCtermID = "00ead"
        Me.RCInsulin.RCtermIDE = "000000"
        Me.RCInsulin.ReadCode = "66A5."
        Me.RCInsulin.SetToolTip = Nothing
        Me.RCInsulin.Size = New System.Drawing.Size(224, 20)
        Me.RCInsulin.StartDate = New Date(CType(0, Long))
        Me.RCInsulin.TabIndex = 2
        Me.RCInsulin.Units = Nothing
        Me.RCInsulin.Value = CType(0, Short)
        Me.RCInsulin.Visibility = True
        Me.RCInsulin.vText = ""
        Me.RCInsulin.vTextStatus = True
        '
        'RCOral
        '
        Me.RCOral.BackColor = System.Drawing.Color.Transparent
        Me.RCOral.Caption = "[LES] On oral treatment"
        Me.RCOral.Description = "Diabetic on oral treatment"
        Me.RCOral.EpisodeType = Nothing
        Me.RCOral.EpisodeTypeFlag = False
        Me.RCOral.Extension = Nothing
        Me.RCOral.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOral.HiddenExt = ""
        Me.RCOral.LabelStatus = Nothing
        Me.RCOral.Location = New System.Drawing.Point(6, 75)
        Me.RCOral.Name = "RCOral"
        Me.RCOral.Priority = CType(2, Short)
        Me.RCOral.QualifierType = Nothing
        Me.RCOral.QualifierValue = Nothing
        Me.RCOral.RCtermID = "00eac"
        Me.RCOral.RCtermIDE = "000000"
        Me.RCOral.ReadCode = "66A4."
        Me.RCOral.SetToolTip = Nothing
        Me.RCOral.Size = New System.Drawing.Size(224, 20)
        Me.RCOral.StartDate = New Date(CType(0, Long))
        Me.RCOral.TabIndex = 1
        Me.RCOral.Units = Nothing
        Me.RCOral.Value = CType(0, Short)
        Me.RCOral.Visibility = True
        Me.RCOral.vText = ""
        Me.RCOral.vTextStatus = True
        '
        'RCDiet
        '
        Me.RCDiet.BackColor = System.Drawing.Color.Transparent
        Me.RCDiet.Caption = "[LES] On diet only"
        Me.RCDiet.Description = "Diabetic on diet only"
        Me.RCDiet.EpisodeType = Nothing
        Me.RCDiet.EpisodeTypeFlag = False
        Me.RCDiet.Extension = Nothing
        Me.RCDiet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDiet.HiddenExt = ""
        Me.RCDiet.LabelStatus = Nothing
        Me.RCDiet.Location = New System.Drawing.Point(6, 49)
        Me.RCDiet.Name = "RCDiet"
        Me.RCDiet.Priority = CType(2, Short)
        Me.RCDiet.QualifierType = Nothing
        Me.RCDiet.QualifierValue = Nothing
        Me.RCDiet.RCtermID = "00eab"
        Me.RCDiet.RCtermIDE = "000000"
        Me.RCDiet.ReadCode = "66A3."
        Me.RCDiet.SetToolTip = Nothing
        Me.RCDiet.Size = New System.Drawing.Size(224, 20)
        Me.RCDiet.StartDate = New Date(CType(0, Long))
        Me.RCDiet.TabIndex = 0
        Me.RCDiet.Units = Nothing
        Me.RCDiet.Value = CType(0, Short)
        Me.RCDiet.Visibility = True
        Me.RCDiet.vText = ""
        Me.RCDiet.vTextStatus = True
        '
        'RCTreatment
        '
        Me.RCTreatment.BackColor = System.Drawing.Color.Transparent
        Me.RCTreatment.Caption = "Current treatment"
        Me.RCTreatment.Description = Nothing
        Me.RCTreatment.EpisodeType = Nothing
        Me.RCTreatment.EpisodeTypeFlag = False
        Me.RCTreatment.Extension = Nothing
        Me.RCTreatment.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCTreatment.HiddenExt = ""
        Me.RCTreatment.LabelStatus = Nothing
        Me.RCTreatment.Location = New System.Drawing.Point(6, 23)
        Me.RCTreatment.Name = "RCTreatment"
        Me.RCTreatment.Priority = CType(0, Short)
        Me.RCTreatment.QualifierType = Nothing
        Me.RCTreatment.QualifierValue = Nothing
        Me.RCTreatment.RCtermID = "000000"
        Me.RCTreatment.RCtermIDE = "000000"
        Me.RCTreatment.ReadCode = "9N4Z."
        Me.RCTreatment.SetToolTip = Nothing
        Me.RCTreatment.Size = New System.Drawing.Size(55, 20)
        Me.RCTreatment.StartDate = New Date(CType(0, Long))
        Me.RCTreatment.TabIndex = 4
        Me.RCTreatment.Units = Nothing
        Me.RCTreatment.Value = CType(0, Short)
        Me.RCTreatment.Visibility = True
        Me.RCTreatment.Visible = False
        Me.RCTreatment.vText = ""
        Me.RCTreatment.vTextStatus = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LblLocus)
        Me.GroupBox2.Controls.Add(Me.RCSharedCare)
        Me.GroupBox2.Controls.Add(Me.RCHospCare)
        Me.GroupBox2.Controls.Add(Me.RCPractCare)
        Me.GroupBox2.Controls.Add(Me.RCLocus)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(16, 122)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(582, 77)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Locus of Care"
        '
        'LblLocus
        '
        Me.LblLocus.AutoSize = True
        Me.LblLocus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLocus.Location = New System.Drawing.Point(23, 26)
        Me.LblLocus.Name = "LblLocus"
        Me.LblLocus.Size = New System.Drawing.Size(114, 14)
        Me.LblLocus.TabIndex = 5
        Me.LblLocus.Text = "Locus of Care Details:"
        '
        'RCSharedCare
        '
        Me.RCSharedCare.BackColor = System.Drawing.Color.Transparent
        Me.RCSharedCare.Caption = "Shared care programme"
        Me.RCSharedCare.Description = "Diabetes: shared care programme"
        Me.RCSharedCare.EpisodeType = Nothing
        Me.RCSharedCare.EpisodeTypeFlag = False
        Me.RCSharedCare.Extension = Nothing
        Me.RCSharedCare.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSharedCare.HiddenExt = ""
        Me.RCSharedCare.LabelStatus = Nothing
        Me.RCSharedCare.Location = New System.Drawing.Point(331, 49)
        Me.RCSharedCare.Name = "RCSharedCare"
        Me.RCSharedCare.Priority = CType(2, Short)
        Me.RCSharedCare.QualifierType = Nothing
        Me.RCSharedCare.QualifierValue = Nothing
        Me.RCSharedCare.RCtermID = "00eb4"
        Me.RCSharedCare.RCtermIDE = "000000"
        Me.RCSharedCare.ReadCode = "66AQ."
        Me.RCSharedCare.SetToolTip = Nothing
        Me.RCSharedCare.Size = New System.Drawing.Size(223, 20)
        Me.RCSharedCare.StartDate = New Date(CType(0, Long))
        Me.RCSharedCare.TabIndex = 2
        Me.RCSharedCare.Units = Nothing
        Me.RCSharedCare.Value = CType(0, Short)
        Me.RCSharedCare.Visibility = True
        Me.RCSharedCare.vText = ""
        Me.RCSharedCare.vTextStatus = True
        '
        'RCHospCare
        '
        Me.RCHospCare.BackColor = System.Drawing.Color.Transparent
        Me.RCHospCare.Caption = "Care by hospital only"
        Me.RCHospCare.Description = Nothing
        Me.RCHospCare.EpisodeType = Nothing
        Me.RCHospCare.EpisodeTypeFlag = False
        Me.RCHospCare.Extension = Nothing
        Me.RCHospCare.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHospCare.HiddenExt = ""
        Me.RCHospCare.LabelStatus = Nothing
        Me.RCHospCare.Location = New System.Drawing.Point(392, 19)
        Me.RCHospCare.Name = "RCHospCare"
        Me.RCHospCare.Priority = CType(2, Short)
        Me.RCHospCare.QualifierType = Nothing
        Me.RCHospCare.QualifierValue = Nothing
        Me.RCHospCare.RCtermID = "Yakh4"
        Me.RCHospCare.RCtermIDE = "000000"
        Me.RCHospCare.ReadCode = "66AU."
        Me.RCHospCare.SetToolTip = Nothing
        Me.RCHospCare.Size = New System.Drawing.Size(162, 20)
        Me.RCHospCare.StartDate = New Date(CType(0, Long))
        Me.RCHospCare.TabIndex = 1
        Me.RCHospCare.Units = Nothing
        Me.RCHospCare.Value = CType(0, Short)
        Me.RCHospCare.Visibility = False
        Me.RCHospCare.vText = ""
        Me.RCHospCare.vTextStatus = False
        '
        'RCPractCare
        '
        Me.RCPractCare.BackColor = System.Drawing.Color.Transparent
        Me.RCPractCare.Caption = "[LES] Practice programme"
        Me.RCPractCare.Description = "Diabetes: practice programme"
        Me.RCPractCare.EpisodeType = Nothing
        Me.RCPractCare.EpisodeTypeFlag = False
        Me.RCPractCare.Extension = Nothing
        Me.RCPractCare.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPractCare.HiddenExt = ""
        Me.RCPractCare.LabelStatus = Nothing
        Me.RCPractCare.Location = New System.Drawing.Point(6, 49)
        Me.RCPractCare.Name = "RCPractCare"
        Me.RCPractCare.Priority = CType(2, Short)
        Me.RCPractCare.QualifierType = Nothing
        Me.RCPractCare.QualifierValue = Nothing
        Me.RCPractCare.RCtermID = "00eb3"
        Me.RCPractCare.RCtermIDE = "000000"
        Me.RCPractCare.ReadCode = "66AP."
        Me.RCPractCare.SetToolTip = Nothing
        Me.RCPractCare.Size = New System.Drawing.Size(224, 20)
        Me.RCPractCare.StartDate = New Date(CType(0, Long))
        Me.RCPractCare.TabIndex = 0
        Me.RCPractCare.Units = Nothing
        Me.RCPractCare.Value = CType(0, Short)
        Me.RCPractCare.Visibility = True
        Me.RCPractCare.vText = ""
        Me.RCPractCare.vTextStatus = True
        '
        'RCLocus
        '
        Me.RCLocus.BackColor = System.Drawing.Color.Transparent
        Me.RCLocus.Caption = "Locus of care"
        Me.RCLocus.Description = Nothing
        Me.RCLocus.EpisodeType = Nothing
        Me.RCLocus.EpisodeTypeFlag = False
        Me.RCLocus.Extension = Nothing
        Me.RCLocus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLocus.HiddenExt = ""
        Me.RCLocus.LabelStatus = Nothing
        Me.RCLocus.Location = New System.Drawing.Point(6, 23)
        Me.RCLocus.Name = "RCLocus"
        Me.RCLocus.Priority = CType(0, Short)
        Me.RCLocus.QualifierType = Nothing
        Me.RCLocus.QualifierValue = Nothing
        Me.RCLocus.RCtermID = "000000"
        Me.RCLocus.RCtermIDE = "000000"
        Me.RCLocus.ReadCode = "9N4Z."
        Me.RCLocus.SetToolTip = Nothing
        Me.RCLocus.Size = New System.Drawing.Size(55, 20)
        Me.RCLocus.StartDate = New Date(CType(0, Long))
        Me.RCLocus.TabIndex = 4
        Me.RCLocus.Units = Nothing
        Me.RCLocus.Value = CType(0, Short)
        Me.RCLocus.Visibility = True
        Me.RCLocus.Visible = False
        Me.RCLocus.vText = ""
        Me.RCLocus.vTextStatus = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LblDiagnosis)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.RCDiagnosis)
        Me.GroupBox1.Controls.Add(Me.RCOther)
        Me.GroupBox1.Controls.Add(Me.RCMaturity)
        Me.GroupBox1.Controls.Add(Me.RCType2)
        Me.GroupBox1.Controls.Add(Me.RCType1)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(582, 99)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Diagnosis - change all dates to date of clinical events or date of original diagn" & _
            "osis"
        '
        'LblDiagnosis
        '
        Me.LblDiagnosis.AutoSize = True
        Me.LblDiagnosis.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiagnosis.Location = New System.Drawing.Point(23, 24)
        Me.LblDiagnosis.Name = "LblDiagnosis"
        Me.LblDiagnosis.Size = New System.Drawing.Size(92, 14)
        Me.LblDiagnosis.TabIndex = 5
        Me.LblDiagnosis.Text = "Diagnosis Details:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Yellow
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(231, 76)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(17, 16)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "C"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Yellow
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(231, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(17, 16)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "C"
        '
        'RCDiagnosis
        '
        Me.RCDiagnosis.BackColor = System.Drawing.Color.Transparent
        Me.RCDiagnosis.Caption = "Diagnosis"
        Me.RCDiagnosis.Description = Nothing
        Me.RCDiagnosis.EpisodeType = Nothing
        Me.RCDiagnosis.EpisodeTypeFlag = False
        Me.RCDiagnosis.Extension = Nothing
        Me.RCDiagnosis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDiagnosis.HiddenExt = ""
        Me.RCDiagnosis.LabelStatus = Nothing
        Me.RCDiagnosis.Location = New System.Drawing.Point(6, 21)
        Me.RCDiagnosis.Name = "RCDiagnosis"
        Me.RCDiagnosis.Priority = CType(0, Short)
        Me.RCDiagnosis.QualifierType = Nothing
        Me.RCDiagnosis.QualifierValue = Nothing
        Me.RCDiagnosis.RCtermID = "000000"
        Me.RCDiagnosis.RCtermIDE = "000000"
        Me.RCDiagnosis.ReadCode = "9N4Z."
        Me.RCDiagnosis.SetToolTip = Nothing
        Me.RCDiagnosis.Size = New System.Drawing.Size(55, 20)
        Me.RCDiagnosis.StartDate = New Date(CType(0, Long))
        Me.RCDiagnosis.TabIndex = 4
        Me.RCDiagnosis.Units = Nothing
        Me.RCDiagnosis.Value = CType(0, Short)
        Me.RCDiagnosis.Visibility = True
        Me.RCDiagnosis.Visible = False
        Me.RCDiagnosis.vText = ""
        Me.RCDiagnosis.vTextStatus = True
        '
        'RCOther
        '
        Me.RCOther.BackColor = System.Drawing.Color.Transparent
        Me.RCOther.Caption = "Diabetes mellitus - other/unknown"
        Me.RCOther.Description = "Diabetes mellitus"
        Me.RCOther.EpisodeType = Nothing
        Me.RCOther.EpisodeTypeFlag = False
        Me.RCOther.Extension = Nothing
        Me.RCOther.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOther.HiddenExt = ""
        Me.RCOther.LabelStatus = Nothing
        Me.RCOther.Location = New System.Drawing.Point(331, 73)
        Me.RCOther.Name = "RCOther"
        Me.RCOther.Priority = CType(2, Short)
        Me.RCOther.QualifierType = Nothing
        Me.RCOther.QualifierValue = Nothing
        Me.RCOther.RCtermID = "00k45"
        Me.RCOther.RCtermIDE = "000000"
        Me.RCOther.ReadCode = "C10.."
        Me.RCOther.SetToolTip = Nothing
        Me.RCOther.Size = New System.Drawing.Size(224, 20)
        Me.RCOther.StartDate = New Date(CType(0, Long))
        Me.RCOther.TabIndex = 3
        Me.RCOther.Units = Nothing
        Me.RCOther.Value = CType(0, Short)
        Me.RCOther.Visibility = True
        Me.RCOther.vText = ""
        Me.RCOther.vTextStatus = True
        '
        'RCMaturity
        '
        Me.RCMaturity.BackColor = System.Drawing.Color.Transparent
        Me.RCMaturity.Caption = "Maturity onset diabetes of youth"
        Me.RCMaturity.Description = "Maturity onset diabetes of youth"
        Me.RCMaturity.EpisodeType = Nothing
        Me.RCMaturity.EpisodeTypeFlag = False
        Me.RCMaturity.Extension = Nothing
        Me.RCMaturity.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMaturity.HiddenExt = ""
        Me.RCMaturity.LabelStatus = Nothing
        Me.RCMaturity.Location = New System.Drawing.Point(331, 47)
        Me.RCMaturity.Name = "RCMaturity"
        Me.RCMaturity.Priority = CType(2, Short)
        Me.RCMaturity.QualifierType = Nothing
        Me.RCMaturity.QualifierValue = Nothing
        Me.RCMaturity.RCtermID = "Y41Pv"
        Me.RCMaturity.RCtermIDE = "000000"
        Me.RCMaturity.ReadCode = "C10C."
        Me.RCMaturity.SetToolTip = Nothing
        Me.RCMaturity.Size = New System.Drawing.Size(224, 20)
        Me.RCMaturity.StartDate = New Date(CType(0, Long))
        Me.RCMaturity.TabIndex = 2
        Me.RCMaturity.Units = Nothing
        Me.RCMaturity.Value = CType(0, Short)
        Me.RCMaturity.Visibility = True
        Me.RCMaturity.vText = ""
        Me.RCMaturity.vTextStatus = True
        '
        'RCType2
        '
        Me.RCType2.BackColor = System.Drawing.Color.Transparent
        Me.RCType2.Caption = "Type 2 diabetes mellitus"
        Me.RCType2.Description = "Type 2 diabetes mellitus"
        Me.RCType2.EpisodeType = Nothing
        Me.RCType2.EpisodeTypeFlag = False
        Me.RCType2.Extension = Nothing
        Me.RCType2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCType2.HiddenExt = ""
        Me.RCType2.LabelStatus = Nothing
        Me.RCType2.Location = New System.Drawing.Point(6, 73)
        Me.RCType2.Name = "RCType2"
        Me.RCType2.Priority = CType(2, Short)
        Me.RCType2.QualifierType = Nothing
        Me.RCType2.QualifierValue = Nothing
        Me.RCType2.RCtermID = "Y41PZ"
        Me.RCType2.RCtermIDE = "000000"
        Me.RCType2.ReadCode = "C10F."
        Me.RCType2.SetToolTip = Nothing
        Me.RCType2.Size = New System.Drawing.Size(224, 20)
        Me.RCType2.StartDate = New Date(CType(0, Long))
        Me.RCType2.TabIndex = 1
        Me.RCType2.Units = Nothing
        Me.RCType2.Value = CType(0, Short)
        Me.RCType2.Visibility = True
        Me.RCType2.vText = ""
        Me.RCType2.vTextStatus = True
        '
        'RCType1
        '
        Me.RCType1.BackColor = System.Drawing.Color.Transparent
        Me.RCType1.Caption = "Type 1 diabetes mellitus"
        Me.RCType1.Description = "Type 1 diabetes mellitus"
        Me.RCType1.EpisodeType = Nothing
        Me.RCType1.EpisodeTypeFlag = False
        Me.RCType1.Extension = Nothing
        Me.RCType1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCType1.HiddenExt = ""
        Me.RCType1.LabelStatus = Nothing
        Me.RCType1.Location = New System.Drawing.Point(6, 47)
        Me.RCType1.Name = "RCType1"
        Me.RCType1.Priority = CType(2, Short)
        Me.RCType1.QualifierType = Nothing
        Me.RCType1.QualifierValue = Nothing
        Me.RCType1.RCtermID = "Y41PV"
        Me.RCType1.RCtermIDE = "000000"
        Me.RCType1.ReadCode = "C10E."
        Me.RCType1.SetToolTip = Nothing
        Me.RCType1.Size = New System.Drawing.Size(224, 20)
        Me.RCType1.StartDate = New Date(CType(0, Long))
        Me.RCType1.TabIndex = 0
        Me.RCType1.Units = Nothing
        Me.RCType1.Value = CType(0, Short)
        Me.RCType1.Visibility = True
        Me.RCType1.vText = ""
        Me.RCType1.vTextStatus = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.BtnObs)
        Me.TabPage5.Controls.Add(Me.GroupBox7)
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(615, 580)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "BMI and BP"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'BtnObs
        '
        Me.BtnObs.Location = New System.Drawing.Point(209, 298)
        Me.BtnObs.Name = "BtnObs"
        Me.BtnObs.Size = New System.Drawing.Size(196, 23)
        Me.BtnObs.TabIndex = 6
        Me.BtnObs.Text = "Show historical data for this screen"
        Me.BtnObs.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.RCBPRefused)
        Me.GroupBox7.Controls.Add(Me.RCMaxBP)
        Me.GroupBox7.Controls.Add(Me.RCDiastolic)
        Me.GroupBox7.Controls.Add(Me.RCSystolic)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(16, 134)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(582, 147)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Blood Pressure"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Yellow
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Red
        Me.Label28.Location = New System.Drawing.Point(275, 117)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(17, 16)
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "C"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Yellow
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
