Partial Class Drugmisuse
    Inherits RenneRio.FrmBlank

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Drugmisuse))
        Me.RCMedReview.Size = New System.Drawing.Size(191, 20)
        Me.RCMedReview.StartDate = New Date(0)
        Me.RCMedReview.TabIndex = 0
        Me.RCMedReview.Units = Nothing
        Me.RCMedReview.Value = CType(0, Short)
        Me.RCMedReview.Visibility = True
        Me.RCMedReview.vText = ""
        Me.RCMedReview.vTextStatus = True
        '
        'BtnRegimeHist
        '
        Me.BtnRegimeHist.Location = New System.Drawing.Point(398, 263)
        Me.BtnRegimeHist.Name = "BtnRegimeHist"
        Me.BtnRegimeHist.Size = New System.Drawing.Size(176, 23)
        Me.BtnRegimeHist.TabIndex = 0
        Me.BtnRegimeHist.Text = "View prescribing regime history"
        Me.BtnRegimeHist.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(100, 153)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(87, 14)
        Me.Label25.TabIndex = 32
        Me.Label25.Text = "Started/stopped:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(20, 203)
        Me.Label36.MaximumSize = New System.Drawing.Size(89, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(79, 28)
        Me.Label36.TabIndex = 26
        Me.Label36.Text = "Second Drug:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(if appropriate)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(20, 175)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(72, 14)
        Me.Label35.TabIndex = 25
        Me.Label35.Text = "Primary Drug:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(498, 153)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(62, 14)
        Me.Label34.TabIndex = 24
        Me.Label34.Text = "Frequency:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(436, 153)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 14)
        Me.Label33.TabIndex = 23
        Me.Label33.Text = "Daily dose:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(307, 153)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(126, 14)
        Me.Label32.TabIndex = 22
        Me.Label32.Text = "If 'Other' please specifiy:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(202, 153)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 14)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Select drug name:"
        '
        'ComboFreq2
        '
        Me.ComboFreq2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFreq2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFreq2.FormattingEnabled = True
        Me.ComboFreq2.Items.AddRange(New Object() {"", "Daily", "3 x weekly", "2 x weekly", "Weekly", "Fortnighlty", "Monthly"})
        Me.ComboFreq2.Location = New System.Drawing.Point(496, 199)
        Me.ComboFreq2.Name = "ComboFreq2"
        Me.ComboFreq2.Size = New System.Drawing.Size(76, 22)
        Me.ComboFreq2.TabIndex = 52
        '
        'ComboFreq1
        '
        Me.ComboFreq1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFreq1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFreq1.FormattingEnabled = True
        Me.ComboFreq1.Items.AddRange(New Object() {"", "Daily", "3 x weekly", "2 x weekly", "Weekly", "Fortnighlty", "Monthly"})
        Me.ComboFreq1.Location = New System.Drawing.Point(496, 171)
        Me.ComboFreq1.Name = "ComboFreq1"
        Me.ComboFreq1.Size = New System.Drawing.Size(76, 22)
        Me.ComboFreq1.TabIndex = 47
        '
        'TxtDose2
        '
        Me.TxtDose2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDose2.Location = New System.Drawing.Point(437, 201)
        Me.TxtDose2.Name = "TxtDose2"
        Me.TxtDose2.Size = New System.Drawing.Size(50, 20)
        Me.TxtDose2.TabIndex = 51
        '
        'TxtDose1
        '
        Me.TxtDose1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDose1.Location = New System.Drawing.Point(437, 173)
        Me.TxtDose1.Name = "TxtDose1"
        Me.TxtDose1.Size = New System.Drawing.Size(50, 20)
        Me.TxtDose1.TabIndex = 46
        '
        'TxtOther2
        '
        Me.TxtOther2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOther2.Location = New System.Drawing.Point(310, 201)
        Me.TxtOther2.Name = "TxtOther2"
        Me.TxtOther2.Size = New System.Drawing.Size(119, 20)
        Me.TxtOther2.TabIndex = 50
        '
        'TxtOther1
        '
        Me.TxtOther1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOther1.Location = New System.Drawing.Point(310, 173)
        Me.TxtOther1.Name = "TxtOther1"
        Me.TxtOther1.Size = New System.Drawing.Size(119, 20)
        Me.TxtOther1.TabIndex = 45
        '
        'RCPrescribing
        '
        Me.RCPrescribing.BackColor = System.Drawing.Color.Transparent
        Me.RCPrescribing.Caption = "Prescribing regime"
        Me.RCPrescribing.Description = Nothing
        Me.RCPrescribing.EpisodeType = Nothing
        Me.RCPrescribing.EpisodeTypeFlag = False
        Me.RCPrescribing.Extension = Nothing
        Me.RCPrescribing.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPrescribing.HiddenExt = ""
        Me.RCPrescribing.LabelStatus = Nothing
        Me.RCPrescribing.Location = New System.Drawing.Point(6, 131)
        Me.RCPrescribing.Name = "RCPrescribing"
        Me.RCPrescribing.Priority = CType(0, Short)
        Me.RCPrescribing.QualifierType = Nothing
        Me.RCPrescribing.QualifierValue = Nothing
        Me.RCPrescribing.RCtermID = "000000"
        Me.RCPrescribing.RCtermIDE = "000000"
        Me.RCPrescribing.ReadCode = "9N4Z."
        Me.RCPrescribing.SetToolTip = Nothing
        Me.RCPrescribing.Size = New System.Drawing.Size(51, 20)
        Me.RCPrescribing.StartDate = New Date(0)
        Me.RCPrescribing.TabIndex = 28
        Me.RCPrescribing.Units = Nothing
        Me.RCPrescribing.Value = CType(0, Short)
        Me.RCPrescribing.Visibility = True
        Me.RCPrescribing.Visible = False
        Me.RCPrescribing.vText = ""
        Me.RCPrescribing.vTextStatus = True
        '
        'SubmitFrame4
        '
        Me.SubmitFrame4.Controls.Add(Me.RCConsult)
        Me.SubmitFrame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame4.Location = New System.Drawing.Point(16, 16)
        Me.SubmitFrame4.Name = "SubmitFrame4"
        Me.SubmitFrame4.Size = New System.Drawing.Size(581, 51)
        Me.SubmitFrame4.TabIndex = 1
        Me.SubmitFrame4.TabStop = False
        Me.SubmitFrame4.Text = "Record that a drug related consultation has taken place."
        '
        'RCConsult
        '
        Me.RCConsult.BackColor = System.Drawing.Color.Transparent
        Me.RCConsult.Caption = "Drug misuse consultation"
        Me.RCConsult.Description = "Consultation"
        Me.RCConsult.EpisodeType = Nothing
        Me.RCConsult.EpisodeTypeFlag = False
        Me.RCConsult.Extension = ""
        Me.RCConsult.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCConsult.HiddenExt = "Substance misuse"
        Me.RCConsult.LabelStatus = Nothing
        Me.RCConsult.Location = New System.Drawing.Point(6, 23)
        Me.RCConsult.Name = "RCConsult"
        Me.RCConsult.Priority = CType(2, Short)
        Me.RCConsult.QualifierType = Nothing
        Me.RCConsult.QualifierValue = Nothing
        Me.RCConsult.RCtermID = "Yasnv"
        Me.RCConsult.RCtermIDE = "000000"
        Me.RCConsult.ReadCode = "9No5."
        Me.RCConsult.SetToolTip = Nothing
        Me.RCConsult.Size = New System.Drawing.Size(226, 20)
        Me.RCConsult.StartDate = New Date(0)
        Me.RCConsult.TabIndex = 0
        Me.RCConsult.Units = Nothing
        Me.RCConsult.Value = CType(0, Short)
        Me.RCConsult.Visibility = True
        Me.RCConsult.vText = ""
        Me.RCConsult.vTextStatus = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.SubmitFrame19)
        Me.TabPage5.Controls.Add(Me.SubmitFrame18)
        Me.TabPage5.Controls.Add(Me.SubmitFrame17)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(615, 580)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Ongoing Assessment"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'SubmitFrame19
        '
        Me.SubmitFrame19.Controls.Add(Me.BtnPlan)
        Me.SubmitFrame19.Controls.Add(Me.LinkRecoveryPlan)
        Me.SubmitFrame19.Controls.Add(Me.Label43)
        Me.SubmitFrame19.Controls.Add(Me.RCCopy)
        Me.SubmitFrame19.Controls.Add(Me.RCPlan)
        Me.SubmitFrame19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame19.Location = New System.Drawing.Point(16, 283)
        Me.SubmitFrame19.Name = "SubmitFrame19"
        Me.SubmitFrame19.Size = New System.Drawing.Size(579, 141)
        Me.SubmitFrame19.TabIndex = 5
        Me.SubmitFrame19.TabStop = False
        Me.SubmitFrame19.Text = "A recovery plan should be agreed with the patient and reviewed every year."
        '
        'BtnPlan
        '
        Me.BtnPlan.Location = New System.Drawing.Point(349, 63)
        Me.BtnPlan.Name = "BtnPlan"
        Me.BtnPlan.Size = New System.Drawing.Size(151, 23)
        Me.BtnPlan.TabIndex = 51
        Me.BtnPlan.Text = "Electronic Recovery Plan"
        Me.BtnPlan.UseVisualStyleBackColor = True
        '
        'LinkRecoveryPlan
        '
        Me.LinkRecoveryPlan.AutoSize = True
        Me.LinkRecoveryPlan.Location = New System.Drawing.Point(22, 115)
        Me.LinkRecoveryPlan.Name = "LinkRecoveryPlan"
        Me.LinkRecoveryPlan.Size = New System.Drawing.Size(150, 14)
        Me.LinkRecoveryPlan.TabIndex = 50
        Me.LinkRecoveryPlan.TabStop = True
        Me.LinkRecoveryPlan.Text = "Recovery Plan (paper format)"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(19, 25)
        Me.Label43.MaximumSize = New System.Drawing.Size(545, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(535, 28)
        Me.Label43.TabIndex = 49
        Me.Label43.Text = resources.GetString("Label43.Text")
        '
        'RCCopy
        '
        Me.RCCopy.BackColor = System.Drawing.Color.Transparent
        Me.RCCopy.Caption = "Patient given copy of plan"
        Me.RCCopy.Description = "Care plan"
        Me.RCCopy.EpisodeType = Nothing
        Me.RCCopy.EpisodeTypeFlag = False
        Me.RCCopy.Extension = Nothing
        Me.RCCopy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCopy.HiddenExt = "Patient copy"
        Me.RCCopy.LabelStatus = Nothing
        Me.RCCopy.Location = New System.Drawing.Point(6, 88)
        Me.RCCopy.Name = "RCCopy"
        Me.RCCopy.Priority = CType(2, Short)
        Me.RCCopy.QualifierType = Nothing
        Me.RCCopy.QualifierValue = Nothing
        Me.RCCopy.RCtermID = "Ya22Z"
        Me.RCCopy.RCtermIDE = "000000"
        Me.RCCopy.ReadCode = "8CM.."
        Me.RCCopy.SetToolTip = Nothing
        Me.RCCopy.Size = New System.Drawing.Size(257, 20)
        Me.RCCopy.StartDate = New Date(0)
        Me.RCCopy.TabIndex = 3
        Me.RCCopy.Units = Nothing
        Me.RCCopy.Value = CType(0, Short)
        Me.RCCopy.Visibility = True
        Me.RCCopy.vText = ""
        Me.RCCopy.vTextStatus = True
        '
        'RCPlan
        '
        Me.RCPlan.BackColor = System.Drawing.Color.Transparent
        Me.RCPlan.Caption = "Recovery plan discussed and agreed"
        Me.RCPlan.Description = "Subst mis clin man plan agreed"
        Me.RCPlan.EpisodeType = Nothing
        Me.RCPlan.EpisodeTypeFlag = False
        Me.RCPlan.Extension = Nothing
        Me.RCPlan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPlan.HiddenExt = ""
        Me.RCPlan.LabelStatus = Nothing
        Me.RCPlan.Location = New System.Drawing.Point(6, 63)
        Me.RCPlan.Name = "RCPlan"
        Me.RCPlan.Priority = CType(2, Short)
        Me.RCPlan.QualifierType = Nothing
        Me.RCPlan.QualifierValue = Nothing
        Me.RCPlan.RCtermID = "Yan90"
        Me.RCPlan.RCtermIDE = "000000"
        Me.RCPlan.ReadCode = "9HC2."
        Me.RCPlan.SetToolTip = Nothing
        Me.RCPlan.Size = New System.Drawing.Size(257, 20)
        Me.RCPlan.StartDate = New Date(0)
        Me.RCPlan.TabIndex = 2
        Me.RCPlan.Units = Nothing
        Me.RCPlan.Value = CType(0, Short)
        Me.RCPlan.Visibility = True
        Me.RCPlan.vText = ""
        Me.RCPlan.vTextStatus = True
        '
        'SubmitFrame18
        '
        Me.SubmitFrame18.Controls.Add(Me.LinkLabel3)
        Me.SubmitFrame18.Controls.Add(Me.LinkFamilyAssessment)
        Me.SubmitFrame18.Controls.Add(Me.LinkLabel1)
        Me.SubmitFrame18.Controls.Add(Me.Label42)
        Me.SubmitFrame18.Controls.Add(Me.LblDepend)
        Me.SubmitFrame18.Controls.Add(Me.RCNoDepend)
        Me.SubmitFrame18.Controls.Add(Me.RCYDepend)
        Me.SubmitFrame18.Controls.Add(Me.RCDepend)
        Me.SubmitFrame18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame18.Location = New System.Drawing.Point(16, 107)
        Me.SubmitFrame18.Name = "SubmitFrame18"
        Me.SubmitFrame18.Size = New System.Drawing.Size(579, 166)
        Me.SubmitFrame18.TabIndex = 4
        Me.SubmitFrame18.TabStop = False
        Me.SubmitFrame18.Text = "Ascertain if there any children living with the patient, or in their care, and if " &
    "these children may be at risk or in need. A Family Assessment Form is in the doc" &
    "umentation folder."
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(169, 82)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(165, 14)
        Me.LinkLabel3.TabIndex = 67
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Drink and Drugs and Kids Leaflet"
        '
        'LinkFamilyAssessment
        '
        Me.LinkFamilyAssessment.AutoSize = True
        Me.LinkFamilyAssessment.Location = New System.Drawing.Point(22, 82)
        Me.LinkFamilyAssessment.Name = "LinkFamilyAssessment"
        Me.LinkFamilyAssessment.Size = New System.Drawing.Size(128, 14)
        Me.LinkFamilyAssessment.TabIndex = 66
        Me.LinkFamilyAssessment.TabStop = True
        Me.LinkFamilyAssessment.Text = "Family Assessment Form"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(22, 58)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(257, 14)
        Me.LinkLabel1.TabIndex = 49
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Getting it Right for Children and Families - Guidelines"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(23, 38)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(533, 14)
        Me.Label42.TabIndex = 48
        Me.Label42.Text = "SAFE STORAGE - Remember to discuss the safe storage of medication and to record th" &
    "at you have done so."
        '
        'LblDepend
        '
        Me.LblDepend.AutoSize = True
        Me.LblDepend.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDepend.Location = New System.Drawing.Point(23, 111)
        Me.LblDepend.Name = "LblDepend"
        Me.LblDepend.Size = New System.Drawing.Size(139, 14)
        Me.LblDepend.TabIndex = 9
        Me.LblDepend.Text = "Dependent Children Details:"
        '
        'RCNoDepend
        '
        Me.RCNoDepend.BackColor = System.Drawing.Color.Transparent
        Me.RCNoDepend.Caption = "No children living with patient"
        Me.RCNoDepend.Description = "Family circumstance NOS"
        Me.RCNoDepend.EpisodeType = Nothing
        Me.RCNoDepend.EpisodeTypeFlag = False
        Me.RCNoDepend.Extension = ""
        Me.RCNoDepend.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNoDepend.HiddenExt = "No children living with patient"
        Me.RCNoDepend.LabelStatus = Nothing
        Me.RCNoDepend.Location = New System.Drawing.Point(306, 136)
        Me.RCNoDepend.Name = "RCNoDepend"
        Me.RCNoDepend.Priority = CType(2, Short)
        Me.RCNoDepend.QualifierType = Nothing
        Me.RCNoDepend.QualifierValue = Nothing
        Me.RCNoDepend.RCtermID = "00cNc"
        Me.RCNoDepend.RCtermIDE = "000000"
        Me.RCNoDepend.ReadCode = "13WZ."
        Me.RCNoDepend.SetToolTip = Nothing
        Me.RCNoDepend.Size = New System.Drawing.Size(248, 20)
        Me.RCNoDepend.StartDate = New Date(0)
        Me.RCNoDepend.TabIndex = 3
        Me.RCNoDepend.Units = Nothing
        Me.RCNoDepend.Value = CType(0, Short)
        Me.RCNoDepend.Visibility = True
        Me.RCNoDepend.vText = ""
        Me.RCNoDepend.vTextStatus = True
        '
        'RCYDepend
        '
        Me.RCYDepend.BackColor = System.Drawing.Color.Transparent
        Me.RCYDepend.Caption = "Child / children lives with patient"
        Me.RCYDepend.Description = "Child lives with parent"
        Me.RCYDepend.EpisodeType = Nothing
        Me.RCYDepend.EpisodeTypeFlag = False
        Me.RCYDepend.Extension = ""
        Me.RCYDepend.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCYDepend.HiddenExt = ""
        Me.RCYDepend.LabelStatus = Nothing
        Me.RCYDepend.Location = New System.Drawing.Point(6, 136)
        Me.RCYDepend.Name = "RCYDepend"
        Me.RCYDepend.Priority = CType(2, Short)
        Me.RCYDepend.QualifierType = Nothing
        Me.RCYDepend.QualifierValue = Nothing
        Me.RCYDepend.RCtermID = "YapOg"
        Me.RCYDepend.RCtermIDE = "000000"
        Me.RCYDepend.ReadCode = "13IX."
        Me.RCYDepend.SetToolTip = Nothing
        Me.RCYDepend.Size = New System.Drawing.Size(257, 20)
        Me.RCYDepend.StartDate = New Date(0)
        Me.RCYDepend.TabIndex = 2
        Me.RCYDepend.Units = Nothing
        Me.RCYDepend.Value = CType(0, Short)
        Me.RCYDepend.Visibility = True
        Me.RCYDepend.vText = ""
        Me.RCYDepend.vTextStatus = True
        '
        'RCDepend
        '
        Me.RCDepend.BackColor = System.Drawing.Color.Transparent
        Me.RCDepend.Caption = "Dependent children"
        Me.RCDepend.Description = Nothing
        Me.RCDepend.EpisodeType = Nothing
        Me.RCDepend.EpisodeTypeFlag = False
        Me.RCDepend.Extension = Nothing
        Me.RCDepend.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDepend.HiddenExt = ""
        Me.RCDepend.LabelStatus = Nothing
        Me.RCDepend.Location = New System.Drawing.Point(6, 108)
        Me.RCDepend.Name = "RCDepend"
        Me.RCDepend.Priority = CType(0, Short)
        Me.RCDepend.QualifierType = Nothing
        Me.RCDepend.QualifierValue = Nothing
        Me.RCDepend.RCtermID = "000000"
        Me.RCDepend.RCtermIDE = "000000"
        Me.RCDepend.ReadCode = "9N4Z."
        Me.RCDepend.SetToolTip = Nothing
        Me.RCDepend.Size = New System.Drawing.Size(100, 20)
        Me.RCDepend.StartDate = New Date(0)
        Me.RCDepend.TabIndex = 8
        Me.RCDepend.Units = Nothing
        Me.RCDepend.Value = CType(0, Short)
        Me.RCDepend.Visibility = True
        Me.RCDepend.Visible = False
        Me.RCDepend.vText = ""
        Me.RCDepend.vTextStatus = True
        '
        'SubmitFrame17
        '
        Me.SubmitFrame17.Controls.Add(Me.LinkChristo)
        Me.SubmitFrame17.Controls.Add(Me.BtnChristo)
        Me.SubmitFrame17.Controls.Add(Me.RCChristo)
        Me.SubmitFrame17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame17.Location = New System.Drawing.Point(16, 16)
        Me.SubmitFrame17.Name = "SubmitFrame17"
        Me.SubmitFrame17.Size = New System.Drawing.Size(579, 80)
        Me.SubmitFrame17.TabIndex = 3
        Me.SubmitFrame17.TabStop = False
        Me.SubmitFrame17.Text = "Christo Inventory"
        '
        'LinkChristo
        '
        Me.LinkChristo.AutoSize = True
        Me.LinkChristo.Location = New System.Drawing.Point(22, 52)
        Me.LinkChristo.Name = "LinkChristo"
        Me.LinkChristo.Size = New System.Drawing.Size(162, 14)
        Me.LinkChristo.TabIndex = 65
        Me.LinkChristo.TabStop = True
        Me.LinkChristo.Text = "Christo Inventory (paper format)"
        '
        'BtnChristo
        '
        Me.BtnChristo.Location = New System.Drawing.Point(349, 25)
        Me.BtnChristo.Name = "BtnChristo"
        Me.BtnChristo.Size = New System.Drawing.Size(151, 23)
        Me.BtnChristo.TabIndex = 3
        Me.BtnChristo.Text = "Electronic Christo Inventory"
        Me.BtnChristo.UseVisualStyleBackColor = True
        '
        'RCChristo
        '
        Me.RCChristo.BackColor = System.Drawing.Color.Transparent
        Me.RCChristo.Caption = "Christo Inventory completed (+ score)"
        Me.RCChristo.Description = "Christo inventory for sub-misuse serv score"
        Me.RCChristo.EpisodeType = Nothing
        Me.RCChristo.EpisodeTypeFlag = False
        Me.RCChristo.Extension = Nothing
        Me.RCChristo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCChristo.HiddenExt = ""
        Me.RCChristo.LabelStatus = Nothing
        Me.RCChristo.Location = New System.Drawing.Point(6, 28)
        Me.RCChristo.Name = "RCChristo"
        Me.RCChristo.Priority = CType(2, Short)
        Me.RCChristo.QualifierType = Nothing
        Me.RCChristo.QualifierValue = Nothing
        Me.RCChristo.RCtermID = "YapPw"
        Me.RCChristo.RCtermIDE = "000000"
        Me.RCChristo.ReadCode = "388k."
        Me.RCChristo.SetToolTip = Nothing
        Me.RCChristo.Size = New System.Drawing.Size(311, 20)
        Me.RCChristo.StartDate = New Date(0)
        Me.RCChristo.TabIndex = 2
        Me.RCChristo.Units = "/20"
        Me.RCChristo.Value = CType(0, Short)
        Me.RCChristo.Visibility = True
        Me.RCChristo.vText = ""
        Me.RCChristo.vTextStatus = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.SubmitFrame12)
        Me.TabPage6.Controls.Add(Me.SubmitFrame8)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(615, 580)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "BBV: Testing and Review"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'SubmitFrame12
        '
        Me.SubmitFrame12.Controls.Add(Me.LinkBBVProforma)
        Me.SubmitFrame12.Controls.Add(Me.LinkHepCTesting)
        Me.SubmitFrame12.Controls.Add(Me.LinkHepCFlowchart)
        Me.SubmitFrame12.Controls.Add(Me.LblAntig)
        Me.SubmitFrame12.Controls.Add(Me.RCAntig)
        Me.SubmitFrame12.Controls.Add(Me.RCAntigNeg)
        Me.SubmitFrame12.Controls.Add(Me.RCAntigPos)
        Me.SubmitFrame12.Controls.Add(Me.LblHIV)
        Me.SubmitFrame12.Controls.Add(Me.RCChronicHepB)
        Me.SubmitFrame12.Controls.Add(Me.RCvalue1)
        Me.SubmitFrame12.Controls.Add(Me.RCHIV)
        Me.SubmitFrame12.Controls.Add(Me.LblPCR)
        Me.SubmitFrame12.Controls.Add(Me.RCvalue12)
        Me.SubmitFrame12.Controls.Add(Me.LblHepC)
        Me.SubmitFrame12.Controls.Add(Me.RCvalue13)
        Me.SubmitFrame12.Controls.Add(Me.RCPCR)
        Me.SubmitFrame12.Controls.Add(Me.RCvalue21)
        Me.SubmitFrame12.Controls.Add(Me.RCvalue22)
        Me.SubmitFrame12.Controls.Add(Me.RCvalue24)
        Me.SubmitFrame12.Controls.Add(Me.RCHepC)
        Me.SubmitFrame12.Controls.Add(Me.RCvalue26)
        Me.SubmitFrame12.Controls.Add(Me.RCvalue27)
        Me.SubmitFrame12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame12.Location = New System.Drawing.Point(16, 16)
        Me.SubmitFrame12.Name = "SubmitFrame12"
        Me.SubmitFrame12.Size = New System.Drawing.Size(581, 251)
        Me.SubmitFrame12.TabIndex = 8
        Me.SubmitFrame12.TabStop = False
        Me.SubmitFrame12.Text = "BBV Testing - Offer Hep B, C and HIV testing to all drug users and repeat testing " &
    "for those at continued risk."
        '
        'LinkBBVProforma
        '
        Me.LinkBBVProforma.AutoSize = True
        Me.LinkBBVProforma.Location = New System.Drawing.Point(23, 22)
        Me.LinkBBVProforma.Name = "LinkBBVProforma"
        Me.LinkBBVProforma.Size = New System.Drawing.Size(114, 14)
        Me.LinkBBVProforma.TabIndex = 69
        Me.LinkBBVProforma.TabStop = True
        Me.LinkBBVProforma.Text = "BBV Testing Proforma"
        '
        'LinkHepCTesting
        '
        Me.LinkHepCTesting.AutoSize = True
        Me.LinkHepCTesting.Location = New System.Drawing.Point(167, 73)
        Me.LinkHepCTesting.Name = "LinkHepCTesting"
        Me.LinkHepCTesting.Size = New System.Drawing.Size(145, 14)
        Me.LinkHepCTesting.TabIndex = 68
        Me.LinkHepCTesting.TabStop = True
        Me.LinkHepCTesting.Text = "Hep C Testing and Diagnosis"
        '
        'LinkHepCFlowchart
        '
        Me.LinkHepCFlowchart.AutoSize = True
        Me.LinkHepCFlowchart.Location = New System.Drawing.Point(23, 73)
        Me.LinkHepCFlowchart.Name = "LinkHepCFlowchart"
        Me.LinkHepCFlowchart.Size = New System.Drawing.Size(126, 14)
        Me.LinkHepCFlowchart.TabIndex = 67
        Me.LinkHepCFlowchart.TabStop = True
        Me.LinkHepCFlowchart.Text = "Hep C Testing Flowchart"
        '
        'LblAntig
        '
        Me.LblAntig.AutoSize = True
        Me.LblAntig.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAntig.Location = New System.Drawing.Point(23, 158)
        Me.LblAntig.Name = "LblAntig"
        Me.LblAntig.Size = New System.Drawing.Size(82, 14)
        Me.LblAntig.TabIndex = 20
        Me.LblAntig.Text = "Antigen Details:"
        '
        'RCAntig
        '
        Me.RCAntig.BackColor = System.Drawing.Color.Transparent
        Me.RCAntig.Caption = "Hep C Antigen result"
        Me.RCAntig.Description = Nothing
        Me.RCAntig.EpisodeType = Nothing
        Me.RCAntig.EpisodeTypeFlag = False
        Me.RCAntig.Extension = Nothing
        Me.RCAntig.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAntig.HiddenExt = ""
        Me.RCAntig.LabelStatus = Nothing
        Me.RCAntig.Location = New System.Drawing.Point(7, 155)
        Me.RCAntig.Name = "RCAntig"
        Me.RCAntig.Priority = CType(0, Short)
        Me.RCAntig.QualifierType = Nothing
        Me.RCAntig.QualifierValue = Nothing
        Me.RCAntig.RCtermID = "000000"
        Me.RCAntig.RCtermIDE = "000000"
        Me.RCAntig.ReadCode = "9N4Z."
        Me.RCAntig.SetToolTip = Nothing
        Me.RCAntig.Size = New System.Drawing.Size(100, 20)
        Me.RCAntig.StartDate = New Date(0)
        Me.RCAntig.TabIndex = 19
        Me.RCAntig.Units = Nothing
        Me.RCAntig.Value = CType(0, Short)
        Me.RCAntig.Visibility = True
        Me.RCAntig.Visible = False
        Me.RCAntig.vText = ""
        Me.RCAntig.vTextStatus = True
        '
        'RCAntigNeg
        '
        Me.RCAntigNeg.BackColor = System.Drawing.Color.Transparent
        Me.RCAntigNeg.Caption = "Antigen negative"
        Me.RCAntigNeg.Description = "Hepatitis C antigen negative"
        Me.RCAntigNeg.EpisodeType = Nothing
        Me.RCAntigNeg.EpisodeTypeFlag = False
        Me.RCAntigNeg.Extension = ""
        Me.RCAntigNeg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAntigNeg.HiddenExt = ""
        Me.RCAntigNeg.LabelStatus = Nothing
        Me.RCAntigNeg.Location = New System.Drawing.Point(111, 155)
        Me.RCAntigNeg.Name = "RCAntigNeg"
        Me.RCAntigNeg.Priority = CType(2, Short)
        Me.RCAntigNeg.QualifierType = "N/A"
        Me.RCAntigNeg.QualifierValue = ""
        Me.RCAntigNeg.RCtermID = "Yakkt"
        Me.RCAntigNeg.RCtermIDE = "000000"
        Me.RCAntigNeg.ReadCode = "4JQE."
        Me.RCAntigNeg.SetToolTip = Nothing
        Me.RCAntigNeg.Size = New System.Drawing.Size(193, 20)
        Me.RCAntigNeg.StartDate = New Date(0)
        Me.RCAntigNeg.TabIndex = 18
        Me.RCAntigNeg.Units = Nothing
        Me.RCAntigNeg.Value = CType(0, Short)
        Me.RCAntigNeg.Visibility = True
        Me.RCAntigNeg.vText = ""
        Me.RCAntigNeg.vTextStatus = True
        '
        'RCAntigPos
        '
        Me.RCAntigPos.BackColor = System.Drawing.Color.Transparent
        Me.RCAntigPos.Caption = "Antigen positive"
        Me.RCAntigPos.Description = "Hepatitis C antigen positive"
        Me.RCAntigPos.EpisodeType = Nothing
        Me.RCAntigPos.EpisodeTypeFlag = False
        Me.RCAntigPos.Extension = ""
        Me.RCAntigPos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAntigPos.HiddenExt = ""
        Me.RCAntigPos.LabelStatus = Nothing
        Me.RCAntigPos.Location = New System.Drawing.Point(372, 155)
        Me.RCAntigPos.Name = "RCAntigPos"
        Me.RCAntigPos.Priority = CType(2, Short)
        Me.RCAntigPos.QualifierType = "N/A"
        Me.RCAntigPos.QualifierValue = ""
        Me.RCAntigPos.RCtermID = "Yakkt"
        Me.RCAntigPos.RCtermIDE = "000000"
        Me.RCAntigPos.ReadCode = "4JQF."
        Me.RCAntigPos.SetToolTip = Nothing
        Me.RCAntigPos.Size = New System.Drawing.Size(193, 20)
        Me.RCAntigPos.StartDate = New Date(0)
        Me.RCAntigPos.TabIndex = 17
        Me.RCAntigPos.Units = Nothing
        Me.RCAntigPos.Value = CType(0, Short)
        Me.RCAntigPos.Visibility = True
        Me.RCAntigPos.vText = ""
        Me.RCAntigPos.vTextStatus = True
        '
        'LblHIV
        '
        Me.LblHIV.AutoSize = True
        Me.LblHIV.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHIV.Location = New System.Drawing.Point(23, 221)
        Me.LblHIV.Name = "LblHIV"
        Me.LblHIV.Size = New System.Drawing.Size(62, 14)
        Me.LblHIV.TabIndex = 7
        Me.LblHIV.Text = "HIV Details:"
        '
        'RCChronicHepB
        '
        Me.RCChronicHepB.BackColor = System.Drawing.Color.Transparent
        Me.RCChronicHepB.Caption = "Chronic active Hepatitis B"
        Me.RCChronicHepB.Description = "[V]Hepatitis B carrier"
        Me.RCChronicHepB.EpisodeType = Nothing
        Me.RCChronicHepB.EpisodeTypeFlag = False
        Me.RCChronicHepB.Extension = ""
        Me.RCChronicHepB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCChronicHepB.HiddenExt = ""
        Me.RCChronicHepB.LabelStatus = Nothing
        Me.RCChronicHepB.Location = New System.Drawing.Point(6, 45)
        Me.RCChronicHepB.Name = "RCChronicHepB"
        Me.RCChronicHepB.Priority = CType(2, Short)
        Me.RCChronicHepB.QualifierType = ""
        Me.RCChronicHepB.QualifierValue = ""
        Me.RCChronicHepB.RCtermID = "YahGu"
        Me.RCChronicHepB.RCtermIDE = "000000"
        Me.RCChronicHepB.ReadCode = "ZV02B"
        Me.RCChronicHepB.SetToolTip = Nothing
        Me.RCChronicHepB.Size = New System.Drawing.Size(183, 20)
        Me.RCChronicHepB.StartDate = New Date(0)
        Me.RCChronicHepB.TabIndex = 5
        Me.RCChronicHepB.Units = Nothing
        Me.RCChronicHepB.Value = CType(0, Short)
        Me.RCChronicHepB.Visibility = True
        Me.RCChronicHepB.vText = ""
        Me.RCChronicHepB.vTextStatus = True
        '
        'RCvalue1
        '
        Me.RCvalue1.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue1.Caption = "HIV negative"
        Me.RCvalue1.Description = "HIV negative"
        Me.RCvalue1.EpisodeType = Nothing
        Me.RCvalue1.EpisodeTypeFlag = False
        Me.RCvalue1.Extension = Nothing
        Me.RCvalue1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue1.HiddenExt = ""
        Me.RCvalue1.LabelStatus = Nothing
        Me.RCvalue1.Location = New System.Drawing.Point(111, 218)
        Me.RCvalue1.Name = "RCvalue1"
        Me.RCvalue1.Priority = CType(2, Short)
        Me.RCvalue1.QualifierType = Nothing
        Me.RCvalue1.QualifierValue = Nothing
        Me.RCvalue1.RCtermID = "11dYA"
        Me.RCvalue1.RCtermIDE = "43C2-1"
        Me.RCvalue1.ReadCode = "43C2.11"
        Me.RCvalue1.SetToolTip = Nothing
        Me.RCvalue1.Size = New System.Drawing.Size(131, 20)
        Me.RCvalue1.StartDate = New Date(0)
        Me.RCvalue1.TabIndex = 8
        Me.RCvalue1.Units = Nothing
        Me.RCvalue1.Value = CType(0, Short)
        Me.RCvalue1.Visibility = True
        Me.RCvalue1.vText = ""
        Me.RCvalue1.vTextStatus = True
        '
        'RCHIV
        '
        Me.RCHIV.BackColor = System.Drawing.Color.Transparent
        Me.RCHIV.Caption = "HIV details"
        Me.RCHIV.Description = Nothing
        Me.RCHIV.EpisodeType = Nothing
        Me.RCHIV.EpisodeTypeFlag = False
        Me.RCHIV.Extension = Nothing
        Me.RCHIV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHIV.HiddenExt = ""
        Me.RCHIV.LabelStatus = Nothing
        Me.RCHIV.Location = New System.Drawing.Point(6, 218)
        Me.RCHIV.Name = "RCHIV"
        Me.RCHIV.Priority = CType(0, Short)
        Me.RCHIV.QualifierType = Nothing
        Me.RCHIV.QualifierValue = Nothing
        Me.RCHIV.RCtermID = "000000"
        Me.RCHIV.RCtermIDE = "000000"
        Me.RCHIV.ReadCode = "9N4Z."
        Me.RCHIV.SetToolTip = Nothing
        Me.RCHIV.Size = New System.Drawing.Size(100, 20)
        Me.RCHIV.StartDate = New Date(0)
        Me.RCHIV.TabIndex = 6
        Me.RCHIV.Units = Nothing
        Me.RCHIV.Value = CType(0, Short)
        Me.RCHIV.Visibility = True
        Me.RCHIV.Visible = False
        Me.RCHIV.vText = ""
        Me.RCHIV.vTextStatus = True
        '
        'LblPCR
        '
        Me.LblPCR.AutoSize = True
        Me.LblPCR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPCR.Location = New System.Drawing.Point(23, 187)
        Me.LblPCR.Name = "LblPCR"
        Me.LblPCR.Size = New System.Drawing.Size(65, 14)
        Me.LblPCR.TabIndex = 16
        Me.LblPCR.Text = "PCR Details:"
        '
        'RCvalue12
        '
        Me.RCvalue12.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue12.Caption = "HIV positive"
        Me.RCvalue12.Description = "HIV positive"
        Me.RCvalue12.EpisodeType = Nothing
        Me.RCvalue12.EpisodeTypeFlag = False
        Me.RCvalue12.Extension = Nothing
        Me.RCvalue12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue12.HiddenExt = ""
        Me.RCvalue12.LabelStatus = Nothing
        Me.RCvalue12.Location = New System.Drawing.Point(253, 218)
        Me.RCvalue12.Name = "RCvalue12"
        Me.RCvalue12.Priority = CType(2, Short)
        Me.RCvalue12.QualifierType = Nothing
        Me.RCvalue12.QualifierValue = Nothing
        Me.RCvalue12.RCtermID = "11dYB"
        Me.RCvalue12.RCtermIDE = "43C3-1"
        Me.RCvalue12.ReadCode = "43C3.11"
        Me.RCvalue12.SetToolTip = Nothing
        Me.RCvalue12.Size = New System.Drawing.Size(126, 20)
        Me.RCvalue12.StartDate = New Date(0)
        Me.RCvalue12.TabIndex = 4
        Me.RCvalue12.Units = Nothing
        Me.RCvalue12.Value = CType(0, Short)
        Me.RCvalue12.Visibility = True
        Me.RCvalue12.vText = ""
        Me.RCvalue12.vTextStatus = True
        '
        'LblHepC
        '
        Me.LblHepC.AutoSize = True
        Me.LblHepC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHepC.Location = New System.Drawing.Point(23, 102)
        Me.LblHepC.Name = "LblHepC"
        Me.LblHepC.Size = New System.Drawing.Size(74, 14)
        Me.LblHepC.TabIndex = 7
        Me.LblHepC.Text = "Hep C Details:"
        '
        'RCvalue13
        '
        Me.RCvalue13.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue13.Caption = "HIV screening declined"
        Me.RCvalue13.Description = "HIV screening declined"
        Me.RCvalue13.EpisodeType = Nothing
        Me.RCvalue13.EpisodeTypeFlag = False
        Me.RCvalue13.Extension = Nothing
        Me.RCvalue13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue13.HiddenExt = ""
        Me.RCvalue13.LabelStatus = Nothing
        Me.RCvalue13.Location = New System.Drawing.Point(391, 218)
        Me.RCvalue13.Name = "RCvalue13"
        Me.RCvalue13.Priority = CType(2, Short)
        Me.RCvalue13.QualifierType = Nothing
        Me.RCvalue13.QualifierValue = Nothing
        Me.RCvalue13.RCtermID = "YaoMK"
        Me.RCvalue13.RCtermIDE = "000000"
        Me.RCvalue13.ReadCode = "8I3p."
        Me.RCvalue13.SetToolTip = Nothing
        Me.RCvalue13.Size = New System.Drawing.Size(174, 20)
        Me.RCvalue13.StartDate = New Date(0)
        Me.RCvalue13.TabIndex = 3
        Me.RCvalue13.Units = Nothing
        Me.RCvalue13.Value = CType(0, Short)
        Me.RCvalue13.Visibility = True
        Me.RCvalue13.vText = ""
        Me.RCvalue13.vTextStatus = True
        '
        'RCPCR
        '
        Me.RCPCR.BackColor = System.Drawing.Color.Transparent
        Me.RCPCR.Caption = "PCR result"
        Me.RCPCR.Description = Nothing
        Me.RCPCR.EpisodeType = Nothing
        Me.RCPCR.EpisodeTypeFlag = False
        Me.RCPCR.Extension = Nothing
        Me.RCPCR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPCR.HiddenExt = ""
        Me.RCPCR.LabelStatus = Nothing
        Me.RCPCR.Location = New System.Drawing.Point(6, 184)
        Me.RCPCR.Name = "RCPCR"
        Me.RCPCR.Priority = CType(0, Short)
        Me.RCPCR.QualifierType = Nothing
        Me.RCPCR.QualifierValue = Nothing
        Me.RCPCR.RCtermID = "000000"
        Me.RCPCR.RCtermIDE = "000000"
        Me.RCPCR.ReadCode = "9N4Z."
        Me.RCPCR.SetToolTip = Nothing
        Me.RCPCR.Size = New System.Drawing.Size(100, 20)
        Me.RCPCR.StartDate = New Date(0)
        Me.RCPCR.TabIndex = 15
        Me.RCPCR.Units = Nothing
        Me.RCPCR.Value = CType(0, Short)
        Me.RCPCR.Visibility = True
        Me.RCPCR.Visible = False
        Me.RCPCR.vText = ""
        Me.RCPCR.vTextStatus = True
        '
        'RCvalue21
        '
        Me.RCvalue21.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue21.Caption = "PCR negative"
        Me.RCvalue21.Description = "Hepatitis C viral ribonucleic acid PCR negative"
        Me.RCvalue21.EpisodeType = Nothing
        Me.RCvalue21.EpisodeTypeFlag = False
        Me.RCvalue21.Extension = ""
        Me.RCvalue21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue21.HiddenExt = ""
        Me.RCvalue21.LabelStatus = Nothing
        Me.RCvalue21.Location = New System.Drawing.Point(111, 184)
        Me.RCvalue21.Name = "RCvalue21"
        Me.RCvalue21.Priority = CType(2, Short)
        Me.RCvalue21.QualifierType = "N/A"
        Me.RCvalue21.QualifierValue = ""
        Me.RCvalue21.RCtermID = "YarPP"
        Me.RCvalue21.RCtermIDE = ""
        Me.RCvalue21.ReadCode = "4JQC."
        Me.RCvalue21.SetToolTip = Nothing
        Me.RCvalue21.Size = New System.Drawing.Size(193, 20)
        Me.RCvalue21.StartDate = New Date(0)
        Me.RCvalue21.TabIndex = 14
        Me.RCvalue21.Units = Nothing
        Me.RCvalue21.Value = CType(0, Short)
        Me.RCvalue21.Visibility = True
        Me.RCvalue21.vText = ""
        Me.RCvalue21.vTextStatus = True
        '
        'RCvalue22
        '
        Me.RCvalue22.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue22.Caption = "Antibody positive"
        Me.RCvalue22.Description = "Hep C antibody test positive"
        Me.RCvalue22.EpisodeType = Nothing
        Me.RCvalue22.EpisodeTypeFlag = False
        Me.RCvalue22.Extension = Nothing
        Me.RCvalue22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue22.HiddenExt = ""
        Me.RCvalue22.LabelStatus = Nothing
        Me.RCvalue22.Location = New System.Drawing.Point(372, 127)
        Me.RCvalue22.Name = "RCvalue22"
        Me.RCvalue22.Priority = CType(2, Short)
        Me.RCvalue22.QualifierType = Nothing
        Me.RCvalue22.QualifierValue = Nothing
        Me.RCvalue22.RCtermID = "YagFY"
        Me.RCvalue22.RCtermIDE = "000000"
        Me.RCvalue22.ReadCode = "43X3."
        Me.RCvalue22.SetToolTip = Nothing
        Me.RCvalue22.Size = New System.Drawing.Size(193, 20)
        Me.RCvalue22.StartDate = New Date(0)
        Me.RCvalue22.TabIndex = 11
        Me.RCvalue22.Units = Nothing
        Me.RCvalue22.Value = CType(0, Short)
        Me.RCvalue22.Visibility = True
        Me.RCvalue22.vText = ""
        Me.RCvalue22.vTextStatus = True
        '
        'RCvalue24
        '
        Me.RCvalue24.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue24.Caption = "Antibody negative"
        Me.RCvalue24.Description = "Hep C antibody test negative"
        Me.RCvalue24.EpisodeType = Nothing
        Me.RCvalue24.EpisodeTypeFlag = False
        Me.RCvalue24.Extension = Nothing
        Me.RCvalue24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue24.HiddenExt = ""
        Me.RCvalue24.LabelStatus = Nothing
        Me.RCvalue24.Location = New System.Drawing.Point(111, 127)
        Me.RCvalue24.Name = "RCvalue24"
        Me.RCvalue24.Priority = CType(2, Short)
        Me.RCvalue24.QualifierType = Nothing
        Me.RCvalue24.QualifierValue = Nothing
        Me.RCvalue24.RCtermID = "YagFZ"
        Me.RCvalue24.RCtermIDE = "000000"
        Me.RCvalue24.ReadCode = "43X4."
        Me.RCvalue24.SetToolTip = Nothing
        Me.RCvalue24.Size = New System.Drawing.Size(193, 20)
        Me.RCvalue24.StartDate = New Date(0)
        Me.RCvalue24.TabIndex = 8
        Me.RCvalue24.Units = Nothing
        Me.RCvalue24.Value = CType(0, Short)
        Me.RCvalue24.Visibility = True
        Me.RCvalue24.vText = ""
        Me.RCvalue24.vTextStatus = True
        '
        'RCHepC
        '
        Me.RCHepC.BackColor = System.Drawing.Color.Transparent
        Me.RCHepC.Caption = "Hep C details"
        Me.RCHepC.Description = Nothing
        Me.RCHepC.EpisodeType = Nothing
        Me.RCHepC.EpisodeTypeFlag = False
        Me.RCHepC.Extension = Nothing
        Me.RCHepC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHepC.HiddenExt = ""
        Me.RCHepC.LabelStatus = Nothing
        Me.RCHepC.Location = New System.Drawing.Point(6, 99)
        Me.RCHepC.Name = "RCHepC"
        Me.RCHepC.Priority = CType(0, Short)
        Me.RCHepC.QualifierType = Nothing
        Me.RCHepC.QualifierValue = Nothing
        Me.RCHepC.RCtermID = "YagFM"
        Me.RCHepC.RCtermIDE = "000000"
        Me.RCHepC.ReadCode = "9N4Z."
        Me.RCHepC.SetToolTip = Nothing
        Me.RCHepC.Size = New System.Drawing.Size(100, 20)
        Me.RCHepC.StartDate = New Date(0)
        Me.RCHepC.TabIndex = 6
        Me.RCHepC.Units = Nothing
        Me.RCHepC.Value = CType(0, Short)
        Me.RCHepC.Visibility = True
        Me.RCHepC.Visible = False
        Me.RCHepC.vText = ""
        Me.RCHepC.vTextStatus = True
    End Sub

End Class
