Partial Class Diabetes
    Inherits RenneRio.FrmBlank

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Label27.ForeColor = System.Drawing.Color.Red
        Me.Label27.Location = New System.Drawing.Point(275, 91)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(17, 16)
        Me.Label27.TabIndex = 11
        Me.Label27.Text = "C"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Yellow
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Red
        Me.Label26.Location = New System.Drawing.Point(276, 26)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 16)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "C"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Yellow
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(276, 53)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(17, 16)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "C"
        '
        'RCBPRefused
        '
        Me.RCBPRefused.BackColor = System.Drawing.Color.Transparent
        Me.RCBPRefused.Caption = "Blood pressure procedure refused"
        Me.RCBPRefused.Description = "Blood pressure procedure refused"
        Me.RCBPRefused.EpisodeType = Nothing
        Me.RCBPRefused.EpisodeTypeFlag = False
        Me.RCBPRefused.Extension = Nothing
        Me.RCBPRefused.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBPRefused.HiddenExt = ""
        Me.RCBPRefused.LabelStatus = Nothing
        Me.RCBPRefused.Location = New System.Drawing.Point(6, 114)
        Me.RCBPRefused.Name = "RCBPRefused"
        Me.RCBPRefused.Priority = CType(2, Short)
        Me.RCBPRefused.QualifierType = Nothing
        Me.RCBPRefused.QualifierValue = Nothing
        Me.RCBPRefused.RCtermID = "Yampb"
        Me.RCBPRefused.RCtermIDE = "000000"
        Me.RCBPRefused.ReadCode = "8I3Y."
        Me.RCBPRefused.SetToolTip = Nothing
        Me.RCBPRefused.Size = New System.Drawing.Size(268, 20)
        Me.RCBPRefused.StartDate = New Date(CType(0, Long))
        Me.RCBPRefused.TabIndex = 3
        Me.RCBPRefused.Units = Nothing
        Me.RCBPRefused.Value = CType(0, Short)
        Me.RCBPRefused.Visibility = True
        Me.RCBPRefused.vText = ""
        Me.RCBPRefused.vTextStatus = True
        '
        'RCMaxBP
        '
        Me.RCMaxBP.BackColor = System.Drawing.Color.Transparent
        Me.RCMaxBP.Caption = "Maximal tolerated antihypertensive therapy"
        Me.RCMaxBP.Description = "Patient on max tol antihypert ther"
        Me.RCMaxBP.EpisodeType = Nothing
        Me.RCMaxBP.EpisodeTypeFlag = False
        Me.RCMaxBP.Extension = Nothing
        Me.RCMaxBP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMaxBP.HiddenExt = ""
        Me.RCMaxBP.LabelStatus = Nothing
        Me.RCMaxBP.Location = New System.Drawing.Point(6, 88)
        Me.RCMaxBP.Name = "RCMaxBP"
        Me.RCMaxBP.Priority = CType(2, Short)
        Me.RCMaxBP.QualifierType = Nothing
        Me.RCMaxBP.QualifierValue = Nothing
        Me.RCMaxBP.RCtermID = "Yam27"
        Me.RCMaxBP.RCtermIDE = "000000"
        Me.RCMaxBP.ReadCode = "8BL0."
        Me.RCMaxBP.SetToolTip = Nothing
        Me.RCMaxBP.Size = New System.Drawing.Size(268, 20)
        Me.RCMaxBP.StartDate = New Date(CType(0, Long))
        Me.RCMaxBP.TabIndex = 2
        Me.RCMaxBP.Units = Nothing
        Me.RCMaxBP.Value = CType(0, Short)
        Me.RCMaxBP.Visibility = True
        Me.RCMaxBP.vText = ""
        Me.RCMaxBP.vTextStatus = True
        '
        'RCDiastolic
        '
        Me.RCDiastolic.BackColor = System.Drawing.Color.Transparent
        Me.RCDiastolic.Caption = "Diastolic BP reading"
        Me.RCDiastolic.Description = "O/E - Diastolic BP reading"
        Me.RCDiastolic.EpisodeType = Nothing
        Me.RCDiastolic.EpisodeTypeFlag = False
        Me.RCDiastolic.Extension = Nothing
        Me.RCDiastolic.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDiastolic.HiddenExt = ""
        Me.RCDiastolic.LabelStatus = Nothing
        Me.RCDiastolic.Location = New System.Drawing.Point(6, 50)
        Me.RCDiastolic.Name = "RCDiastolic"
        Me.RCDiastolic.Priority = CType(2, Short)
        Me.RCDiastolic.QualifierType = Nothing
        Me.RCDiastolic.QualifierValue = Nothing
        Me.RCDiastolic.RCtermID = "00cnz"
        Me.RCDiastolic.RCtermIDE = "000000"
        Me.RCDiastolic.ReadCode = "246A."
        Me.RCDiastolic.SetToolTip = Nothing
        Me.RCDiastolic.Size = New System.Drawing.Size(268, 20)
        Me.RCDiastolic.StartDate = New Date(CType(0, Long))
        Me.RCDiastolic.TabIndex = 1
        Me.RCDiastolic.Tag = ""
        Me.RCDiastolic.Units = ""
        Me.RCDiastolic.Value = CType(0, Short)
        Me.RCDiastolic.Visibility = True
        Me.RCDiastolic.vText = ""
        Me.RCDiastolic.vTextStatus = False
        '
        'RCSystolic
        '
        Me.RCSystolic.BackColor = System.Drawing.Color.Transparent
        Me.RCSystolic.Caption = "Systolic BP reading"
        Me.RCSystolic.Description = "O/E - Systolic BP reading"
        Me.RCSystolic.EpisodeType = Nothing
        Me.RCSystolic.EpisodeTypeFlag = False
        Me.RCSystolic.Extension = Nothing
        Me.RCSystolic.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSystolic.HiddenExt = ""
        Me.RCSystolic.LabelStatus = Nothing
        Me.RCSystolic.Location = New System.Drawing.Point(6, 24)
        Me.RCSystolic.Name = "RCSystolic"
        Me.RCSystolic.Priority = CType(2, Short)
        Me.RCSystolic.QualifierType = Nothing
        Me.RCSystolic.QualifierValue = Nothing
        Me.RCSystolic.RCtermID = "00cny"
        Me.RCSystolic.RCtermIDE = "000000"
        Me.RCSystolic.ReadCode = "2469."
        Me.RCSystolic.SetToolTip = Nothing
        Me.RCSystolic.Size = New System.Drawing.Size(268, 20)
        Me.RCSystolic.StartDate = New Date(CType(0, Long))
        Me.RCSystolic.TabIndex = 0
        Me.RCSystolic.Tag = ""
        Me.RCSystolic.Units = ""
        Me.RCSystolic.Value = CType(0, Short)
        Me.RCSystolic.Visibility = True
        Me.RCSystolic.vText = ""
        Me.RCSystolic.vTextStatus = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.RCBMI)
        Me.GroupBox5.Controls.Add(Me.RCWaist)
        Me.GroupBox5.Controls.Add(Me.RCWeight)
        Me.GroupBox5.Controls.Add(Me.RCHeight)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(582, 104)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Height, Weight and BMI"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Yellow
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(276, 79)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(17, 16)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "C"
        '
        'RCBMI
        '
        Me.RCBMI.BackColor = System.Drawing.Color.Transparent
        Me.RCBMI.Caption = "Body mass index"
        Me.RCBMI.Description = "Body mass index"
        Me.RCBMI.EpisodeType = Nothing
        Me.RCBMI.EpisodeTypeFlag = False
        Me.RCBMI.Extension = Nothing
        Me.RCBMI.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBMI.HiddenExt = ""
        Me.RCBMI.LabelStatus = Nothing
        Me.RCBMI.Location = New System.Drawing.Point(6, 76)
        Me.RCBMI.Name = "RCBMI"
        Me.RCBMI.Priority = CType(2, Short)
        Me.RCBMI.QualifierType = Nothing
        Me.RCBMI.QualifierValue = Nothing
        Me.RCBMI.RCtermID = "00clK"
        Me.RCBMI.RCtermIDE = "000000"
        Me.RCBMI.ReadCode = "22K.."
        Me.RCBMI.SetToolTip = Nothing
        Me.RCBMI.Size = New System.Drawing.Size(268, 20)
        Me.RCBMI.StartDate = New Date(CType(0, Long))
        Me.RCBMI.TabIndex = 3
        Me.RCBMI.Units = Nothing
        Me.RCBMI.Value = CType(0, Short)
        Me.RCBMI.Visibility = True
        Me.RCBMI.vText = ""
        Me.RCBMI.vTextStatus = False
        '
        'RCWaist
        '
        Me.RCWaist.BackColor = System.Drawing.Color.Transparent
        Me.RCWaist.Caption = "Waist circumference (cm)"
        Me.RCWaist.Description = "Waist circumference"
        Me.RCWaist.EpisodeType = Nothing
        Me.RCWaist.EpisodeTypeFlag = False
        Me.RCWaist.Extension = Nothing
        Me.RCWaist.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCWaist.HiddenExt = ""
        Me.RCWaist.LabelStatus = Nothing
        Me.RCWaist.Location = New System.Drawing.Point(289, 24)
        Me.RCWaist.Name = "RCWaist"
        Me.RCWaist.Priority = CType(2, Short)
        Me.RCWaist.QualifierType = Nothing
        Me.RCWaist.QualifierValue = Nothing
        Me.RCWaist.RCtermID = "Ya0zi"
        Me.RCWaist.RCtermIDE = "000000"
        Me.RCWaist.ReadCode = "22N0."
        Me.RCWaist.SetToolTip = Nothing
        Me.RCWaist.Size = New System.Drawing.Size(268, 20)
        Me.RCWaist.StartDate = New Date(CType(0, Long))
        Me.RCWaist.TabIndex = 2
        Me.RCWaist.Units = "MEA150"
        Me.RCWaist.Value = CType(0, Short)
        Me.RCWaist.Visibility = True
        Me.RCWaist.vText = ""
        Me.RCWaist.vTextStatus = False
        '
        'RCWeight
        '
        Me.RCWeight.BackColor = System.Drawing.Color.Transparent
        Me.RCWeight.Caption = "Weight (kg)"
        Me.RCWeight.Description = "O/E - Weight"
        Me.RCWeight.EpisodeType = Nothing
        Me.RCWeight.EpisodeTypeFlag = False
        Me.RCWeight.Extension = Nothing
        Me.RCWeight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCWeight.HiddenExt = ""
        Me.RCWeight.LabelStatus = Nothing
        Me.RCWeight.Location = New System.Drawing.Point(6, 50)
        Me.RCWeight.Name = "RCWeight"
        Me.RCWeight.Priority = CType(2, Short)
        Me.RCWeight.QualifierType = Nothing
        Me.RCWeight.QualifierValue = Nothing
        Me.RCWeight.RCtermID = "00cjo"
        Me.RCWeight.RCtermIDE = "000000"
        Me.RCWeight.ReadCode = "22A.."
        Me.RCWeight.SetToolTip = Nothing
        Me.RCWeight.Size = New System.Drawing.Size(268, 20)
        Me.RCWeight.StartDate = New Date(CType(0, Long))
        Me.RCWeight.TabIndex = 1
        Me.RCWeight.Tag = ""
        Me.RCWeight.Units = "MEA166"
        Me.RCWeight.Value = CType(0, Short)
        Me.RCWeight.Visibility = True
        Me.RCWeight.vText = ""
        Me.RCWeight.vTextStatus = False
        '
        'RCHeight
        '
        Me.RCHeight.BackColor = System.Drawing.Color.Transparent
        Me.RCHeight.Caption = "Height (metres)"
        Me.RCHeight.Description = "O/E - height"
        Me.RCHeight.EpisodeType = Nothing
        Me.RCHeight.EpisodeTypeFlag = False
        Me.RCHeight.Extension = Nothing
        Me.RCHeight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHeight.HiddenExt = ""
        Me.RCHeight.LabelStatus = Nothing
        Me.RCHeight.Location = New System.Drawing.Point(6, 24)
        Me.RCHeight.Name = "RCHeight"
        Me.RCHeight.Priority = CType(2, Short)
        Me.RCHeight.QualifierType = Nothing
        Me.RCHeight.QualifierValue = Nothing
        Me.RCHeight.RCtermID = "00cjg"
        Me.RCHeight.RCtermIDE = "000000"
        Me.RCHeight.ReadCode = "229.."
        Me.RCHeight.SetToolTip = Nothing
        Me.RCHeight.Size = New System.Drawing.Size(268, 20)
        Me.RCHeight.StartDate = New Date(CType(0, Long))
        Me.RCHeight.TabIndex = 0
        Me.RCHeight.Tag = ""
        Me.RCHeight.Units = "MEA074"
        Me.RCHeight.Value = CType(0, Short)
        Me.RCHeight.Visibility = True
        Me.RCHeight.vText = ""
        Me.RCHeight.vTextStatus = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RcCUrine)
        Me.GroupBox8.Controls.Add(Me.Label2)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(16, 286)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(582, 65)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Urinalysis"
        '
        'RcCUrine
        '
        Me.RcCUrine.BackColor = System.Drawing.Color.Transparent
        Me.RcCUrine.Caption = Nothing
        Me.RcCUrine.Description = Nothing
        Me.RcCUrine.EpisodeType = Nothing
        Me.RcCUrine.EpisodeTypeFlag = False
        Me.RcCUrine.Extension = Nothing
        Me.RcCUrine.HiddenExtension = Nothing
        Me.RcCUrine.LabelStatus = Nothing
        Me.RcCUrine.Location = New System.Drawing.Point(109, 24)
        Me.RcCUrine.Name = "RcCUrine"
        Me.RcCUrine.Priority = CType(0, Short)
        Me.RcCUrine.RCtermID = Nothing
        Me.RcCUrine.RCtermIDE = Nothing
        Me.RcCUrine.ReadCode = Nothing
        Me.RcCUrine.SetToolTip = Nothing
        Me.RcCUrine.Size = New System.Drawing.Size(223, 22)
        Me.RcCUrine.StartDate = New Date(CType(0, Long))
        Me.RcCUrine.TabIndex = 2
        Me.RcCUrine.Tag = "Urine protein test"
        Me.RcCUrine.Value = CType(0, Short)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 14)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Urine protein test:"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.BtnLifestyle)
        Me.TabPage6.Controls.Add(Me.GroupBox10)
        Me.TabPage6.Controls.Add(Me.GroupBox9)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(615, 580)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Lifestyle and Advice"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'BtnLifestyle
        '
        Me.BtnLifestyle.Location = New System.Drawing.Point(209, 439)
        Me.BtnLifestyle.Name = "BtnLifestyle"
        Me.BtnLifestyle.Size = New System.Drawing.Size(196, 23)
        Me.BtnLifestyle.TabIndex = 8
        Me.BtnLifestyle.Text = "Show historical data for this screen"
        Me.BtnLifestyle.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label86)
        Me.GroupBox10.Controls.Add(Me.RCEdProg)
        Me.GroupBox10.Controls.Add(Me.Label82)
        Me.GroupBox10.Controls.Add(Me.Label81)
        Me.GroupBox10.Controls.Add(Me.Label80)
        Me.GroupBox10.Controls.Add(Me.RCType2DDR)
        Me.GroupBox10.Controls.Add(Me.RCType1DDR)
        Me.GroupBox10.Controls.Add(Me.RCDDR)
        Me.GroupBox10.Controls.Add(Me.Label31)
        Me.GroupBox10.Controls.Add(Me.RCSmokingCess)
        Me.GroupBox10.Controls.Add(Me.RCAlcohol)
        Me.GroupBox10.Controls.Add(Me.RCExercise)
        Me.GroupBox10.Controls.Add(Me.RCWeightAdvice)
        Me.GroupBox10.Controls.Add(Me.RCDietAdvice)
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox10.Location = New System.Drawing.Point(16, 204)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(582, 224)
        Me.GroupBox10.TabIndex = 7
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Lifestyle Advice"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Yellow
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Red
        Me.Label86.Location = New System.Drawing.Point(329, 194)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(17, 16)
        Me.Label86.TabIndex = 17
        Me.Label86.Text = "C"
        '
        'RCEdProg
        '
        Me.RCEdProg.BackColor = System.Drawing.Color.Transparent
        Me.RCEdProg.Caption = "Referral to diabetes structured education programme"
        Me.RCEdProg.Description = "Referral to diabetes structured education programme"
        Me.RCEdProg.EpisodeType = Nothing
        Me.RCEdProg.EpisodeTypeFlag = False
        Me.RCEdProg.Extension = Nothing
        Me.RCEdProg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCEdProg.HiddenExt = ""
        Me.RCEdProg.LabelStatus = Nothing
        Me.RCEdProg.Location = New System.Drawing.Point(6, 192)
        Me.RCEdProg.Name = "RCEdProg"
        Me.RCEdProg.Priority = CType(2, Short)
        Me.RCEdProg.QualifierType = Nothing
        Me.RCEdProg.QualifierValue = Nothing
        Me.RCEdProg.RCtermID = "00hy2"
        Me.RCEdProg.RCtermIDE = "000000"
        Me.RCEdProg.ReadCode = "8Hj0."
        Me.RCEdProg.SetToolTip = Nothing
        Me.RCEdProg.Size = New System.Drawing.Size(321, 20)
        Me.RCEdProg.StartDate = New Date(CType(0, Long))
        Me.RCEdProg.TabIndex = 16
        Me.RCEdProg.Units = Nothing
        Me.RCEdProg.Value = CType(0, Short)
        Me.RCEdProg.Visibility = True
        Me.RCEdProg.vText = ""
        Me.RCEdProg.vTextStatus = True
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Yellow
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Red
        Me.Label82.Location = New System.Drawing.Point(556, 131)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(17, 16)
        Me.Label82.TabIndex = 15
        Me.Label82.Text = "C"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Yellow
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Red
        Me.Label81.Location = New System.Drawing.Point(258, 157)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(17, 16)
        Me.Label81.TabIndex = 14
        Me.Label81.Text = "C"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Yellow
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Red
        Me.Label80.Location = New System.Drawing.Point(258, 130)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(17, 16)
        Me.Label80.TabIndex = 13
        Me.Label80.Text = "C"
        '
        'RCType2DDR
        '
        Me.RCType2DDR.BackColor = System.Drawing.Color.Transparent
        Me.RCType2DDR.Caption = "Type ll diabetic dietary review"
        Me.RCType2DDR.Description = "Type ll diabetic dietary review"
        Me.RCType2DDR.EpisodeType = Nothing
        Me.RCType2DDR.EpisodeTypeFlag = False
        Me.RCType2DDR.Extension = Nothing
        Me.RCType2DDR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCType2DDR.HiddenExt = ""
        Me.RCType2DDR.LabelStatus = Nothing
        Me.RCType2DDR.Location = New System.Drawing.Point(304, 128)
        Me.RCType2DDR.Name = "RCType2DDR"
        Me.RCType2DDR.Priority = CType(2, Short)
        Me.RCType2DDR.QualifierType = Nothing
        Me.RCType2DDR.QualifierValue = Nothing
        Me.RCType2DDR.RCtermID = "00efG"
        Me.RCType2DDR.RCtermIDE = "000000"
        Me.RCType2DDR.ReadCode = "66At1"
        Me.RCType2DDR.SetToolTip = Nothing
        Me.RCType2DDR.Size = New System.Drawing.Size(250, 20)
        Me.RCType2DDR.StartDate = New Date(CType(0, Long))
        Me.RCType2DDR.TabIndex = 12
        Me.RCType2DDR.Units = Nothing
        Me.RCType2DDR.Value = CType(0, Short)
        Me.RCType2DDR.Visibility = True
        Me.RCType2DDR.vText = ""
        Me.RCType2DDR.vTextStatus = True
        '
        'RCType1DDR
        '
        Me.RCType1DDR.BackColor = System.Drawing.Color.Transparent
        Me.RCType1DDR.Caption = "Type l diabetic dietary review"
        Me.RCType1DDR.Description = "Type l diabetic dietary review"
        Me.RCType1DDR.EpisodeType = Nothing
        Me.RCType1DDR.EpisodeTypeFlag = False
        Me.RCType1DDR.Extension = Nothing
        Me.RCType1DDR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCType1DDR.HiddenExt = ""
        Me.RCType1DDR.LabelStatus = Nothing
        Me.RCType1DDR.Location = New System.Drawing.Point(6, 154)
        Me.RCType1DDR.Name = "RCType1DDR"
        Me.RCType1DDR.Priority = CType(2, Short)
        Me.RCType1DDR.QualifierType = Nothing
        Me.RCType1DDR.QualifierValue = Nothing
        Me.RCType1DDR.RCtermID = "00hy2"
        Me.RCType1DDR.RCtermIDE = "000000"
        Me.RCType1DDR.ReadCode = "66At0"
        Me.RCType1DDR.SetToolTip = Nothing
        Me.RCType1DDR.Size = New System.Drawing.Size(250, 20)
        Me.RCType1DDR.StartDate = New Date(CType(0, Long))
        Me.RCType1DDR.TabIndex = 11
        Me.RCType1DDR.Units = Nothing
        Me.RCType1DDR.Value = CType(0, Short)
        Me.RCType1DDR.Visibility = True
        Me.RCType1DDR.vText = ""
        Me.RCType1DDR.vTextStatus = True
        '
        'RCDDR
        '
        Me.RCDDR.BackColor = System.Drawing.Color.Transparent
        Me.RCDDR.Caption = "Diabetic dietary review"
        Me.RCDDR.Description = "Diabetic dietary review"
        Me.RCDDR.EpisodeType = Nothing
        Me.RCDDR.EpisodeTypeFlag = False
        Me.RCDDR.Extension = Nothing
        Me.RCDDR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDDR.HiddenExt = ""
        Me.RCDDR.LabelStatus = Nothing
        Me.RCDDR.Location = New System.Drawing.Point(6, 128)
        Me.RCDDR.Name = "RCDDR"
        Me.RCDDR.Priority = CType(2, Short)
        Me.RCDDR.QualifierType = Nothing
        Me.RCDDR.QualifierValue = Nothing
        Me.RCDDR.RCtermID = "00hy3"
        Me.RCDDR.RCtermIDE = "000000"
        Me.RCDDR.ReadCode = "66At."
        Me.RCDDR.SetToolTip = Nothing
        Me.RCDDR.Size = New System.Drawing.Size(250, 20)
        Me.RCDDR.StartDate = New Date(CType(0, Long))
        Me.RCDDR.TabIndex = 10
        Me.RCDDR.Units = Nothing
        Me.RCDDR.Value = CType(0, Short)
        Me.RCDDR.Visibility = True
        Me.RCDDR.vText = ""
        Me.RCDDR.vTextStatus = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Yellow
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(258, 91)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(17, 16)
        Me.Label31.TabIndex = 9
        Me.Label31.Text = "C"
        '
        'RCSmokingCess
        '
        Me.RCSmokingCess.BackColor = System.Drawing.Color.Transparent
        Me.RCSmokingCess.Caption = "Smoking cessation advice"
        Me.RCSmokingCess.Description = "Smoking cessation advice"
        Me.RCSmokingCess.EpisodeType = Nothing
        Me.RCSmokingCess.EpisodeTypeFlag = False
        Me.RCSmokingCess.Extension = Nothing
        Me.RCSmokingCess.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSmokingCess.HiddenExt = ""
        Me.RCSmokingCess.LabelStatus = Nothing
        Me.RCSmokingCess.Location = New System.Drawing.Point(6, 88)
        Me.RCSmokingCess.Name = "RCSmokingCess"
        Me.RCSmokingCess.Priority = CType(2, Short)
        Me.RCSmokingCess.QualifierType = Nothing
        Me.RCSmokingCess.QualifierValue = Nothing
        Me.RCSmokingCess.RCtermID = "YMFip"
        Me.RCSmokingCess.RCtermIDE = "000000"
        Me.RCSmokingCess.ReadCode = "8CAL."
        Me.RCSmokingCess.SetToolTip = Nothing
        Me.RCSmokingCess.Size = New System.Drawing.Size(250, 20)
        Me.RCSmokingCess.StartDate = New Date(CType(0, Long))
        Me.RCSmokingCess.TabIndex = 4
        Me.RCSmokingCess.Units = Nothing
        Me.RCSmokingCess.Value = CType(0, Short)
        Me.RCSmokingCess.Visibility = True
        Me.RCSmokingCess.vText = ""
        Me.RCSmokingCess.vTextStatus = True
        '
        'RCAlcohol
        '
        Me.RCAlcohol.BackColor = System.Drawing.Color.Transparent
        Me.RCAlcohol.Caption = "Health education - alcohol"
        Me.RCAlcohol.Description = "Health education - alcohol"
        Me.RCAlcohol.EpisodeType = Nothing
        Me.RCAlcohol.EpisodeTypeFlag = False
        Me.RCAlcohol.Extension = Nothing
        Me.RCAlcohol.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAlcohol.HiddenExt = ""
        Me.RCAlcohol.LabelStatus = Nothing
        Me.RCAlcohol.Location = New System.Drawing.Point(304, 50)
        Me.RCAlcohol.Name = "RCAlcohol"
        Me.RCAlcohol.Priority = CType(2, Short)
        Me.RCAlcohol.QualifierType = Nothing
        Me.RCAlcohol.QualifierValue = Nothing
        Me.RCAlcohol.RCtermID = "00efA"
        Me.RCAlcohol.RCtermIDE = "000000"
        Me.RCAlcohol.ReadCode = "6792."
        Me.RCAlcohol.SetToolTip = Nothing
        Me.RCAlcohol.Size = New System.Drawing.Size(250, 20)
        Me.RCAlcohol.StartDate = New Date(CType(0, Long))
        Me.RCAlcohol.TabIndex = 3
        Me.RCAlcohol.Units = Nothing
        Me.RCAlcohol.Value = CType(0, Short)
        Me.RCAlcohol.Visibility = True
        Me.RCAlcohol.vText = ""
        Me.RCAlcohol.vTextStatus = True
        '
        'RCExercise
        '
        Me.RCExercise.BackColor = System.Drawing.Color.Transparent
        Me.RCExercise.Caption = "Health education - exercise"
        Me.RCExercise.Description = "Health education - exercise"
        Me.RCExercise.EpisodeType = Nothing
        Me.RCExercise.EpisodeTypeFlag = False
        Me.RCExercise.Extension = Nothing
        Me.RCExercise.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCExercise.HiddenExt = ""
        Me.RCExercise.LabelStatus = Nothing
        Me.RCExercise.Location = New System.Drawing.Point(304, 24)
        Me.RCExercise.Name = "RCExercise"
        Me.RCExercise.Priority = CType(2, Short)
        Me.RCExercise.QualifierType = Nothing
        Me.RCExercise.QualifierValue = Nothing
        Me.RCExercise.RCtermID = "00efG"
        Me.RCExercise.RCtermIDE = "000000"
        Me.RCExercise.ReadCode = "6798."
        Me.RCExercise.SetToolTip = Nothing
        Me.RCExercise.Size = New System.Drawing.Size(250, 20)
        Me.RCExercise.StartDate = New Date(CType(0, Long))
        Me.RCExercise.TabIndex = 2
        Me.RCExercise.Units = Nothing
        Me.RCExercise.Value = CType(0, Short)
        Me.RCExercise.Visibility = True
        Me.RCExercise.vText = ""
        Me.RCExercise.vTextStatus = True
        '
        'RCWeightAdvice
        '
        Me.RCWeightAdvice.BackColor = System.Drawing.Color.Transparent
        Me.RCWeightAdvice.Caption = "Patient advised re weight reducing diet"
        Me.RCWeightAdvice.Description = "Patient advised re weight reducing diet"
        Me.RCWeightAdvice.EpisodeType = Nothing
        Me.RCWeightAdvice.EpisodeTypeFlag = False
        Me.RCWeightAdvice.Extension = Nothing
        Me.RCWeightAdvice.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCWeightAdvice.HiddenExt = ""
        Me.RCWeightAdvice.LabelStatus = Nothing
        Me.RCWeightAdvice.Location = New System.Drawing.Point(6, 50)
        Me.RCWeightAdvice.Name = "RCWeightAdvice"
        Me.RCWeightAdvice.Priority = CType(2, Short)
        Me.RCWeightAdvice.QualifierType = Nothing
        Me.RCWeightAdvice.QualifierValue = Nothing
        Me.RCWeightAdvice.RCtermID = "00hy2"
        Me.RCWeightAdvice.RCtermIDE = "000000"
        Me.RCWeightAdvice.ReadCode = "8CA40"
        Me.RCWeightAdvice.SetToolTip = Nothing
        Me.RCWeightAdvice.Size = New System.Drawing.Size(250, 20)
        Me.RCWeightAdvice.StartDate = New Date(CType(0, Long))
        Me.RCWeightAdvice.TabIndex = 1
        Me.RCWeightAdvice.Units = Nothing
        Me.RCWeightAdvice.Value = CType(0, Short)
        Me.RCWeightAdvice.Visibility = True
        Me.RCWeightAdvice.vText = ""
        Me.RCWeightAdvice.vTextStatus = True
        '
        'RCDietAdvice
        '
        Me.RCDietAdvice.BackColor = System.Drawing.Color.Transparent
        Me.RCDietAdvice.Caption = "Patient advised re diabetic diet"
        Me.RCDietAdvice.Description = "Patient advised re diabetic diet"
        Me.RCDietAdvice.EpisodeType = Nothing
        Me.RCDietAdvice.EpisodeTypeFlag = False
        Me.RCDietAdvice.Extension = Nothing
        Me.RCDietAdvice.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDietAdvice.HiddenExt = ""
        Me.RCDietAdvice.LabelStatus = Nothing
        Me.RCDietAdvice.Location = New System.Drawing.Point(6, 24)
        Me.RCDietAdvice.Name = "RCDietAdvice"
        Me.RCDietAdvice.Priority = CType(2, Short)
        Me.RCDietAdvice.QualifierType = Nothing
        Me.RCDietAdvice.QualifierValue = Nothing
        Me.RCDietAdvice.RCtermID = "00hy3"
        Me.RCDietAdvice.RCtermIDE = "000000"
        Me.RCDietAdvice.ReadCode = "8CA41"
        Me.RCDietAdvice.SetToolTip = Nothing
        Me.RCDietAdvice.Size = New System.Drawing.Size(250, 20)
        Me.RCDietAdvice.StartDate = New Date(CType(0, Long))
        Me.RCDietAdvice.TabIndex = 0
        Me.RCDietAdvice.Units = Nothing
        Me.RCDietAdvice.Value = CType(0, Short)
        Me.RCDietAdvice.Visibility = True
        Me.RCDietAdvice.vText = ""
        Me.RCDietAdvice.vTextStatus = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RcCActivity)
        Me.GroupBox9.Controls.Add(Me.RcCSmokingStat)
        Me.GroupBox9.Controls.Add(Me.Label3)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.RCDepression)
        Me.GroupBox9.Controls.Add(Me.RCAlcConsump)
        Me.GroupBox9.Controls.Add(Me.Label4)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(582, 175)
        Me.GroupBox9.TabIndex = 6
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Lifestyle"
        '
        'RcCActivity
        '
        Me.RcCActivity.BackColor = System.Drawing.Color.Transparent
        Me.RcCActivity.Caption = Nothing
        Me.RcCActivity.Description = Nothing
        Me.RcCActivity.EpisodeType = Nothing
        Me.RcCActivity.EpisodeTypeFlag = False
        Me.RcCActivity.Extension = Nothing
        Me.RcCActivity.HiddenExtension = Nothing
        Me.RcCActivity.LabelStatus = Nothing
        Me.RcCActivity.Location = New System.Drawing.Point(6, 86)
        Me.RcCActivity.Name = "RcCActivity"
        Me.RcCActivity.Priority = CType(0, Short)
        Me.RcCActivity.RCtermID = Nothing
        Me.RcCActivity.RCtermIDE = Nothing
        Me.RcCActivity.ReadCode = Nothing
        Me.RcCActivity.SetToolTip = Nothing
        Me.RcCActivity.Size = New System.Drawing.Size(220, 22)
        Me.RcCActivity.StartDate = New Date(CType(0, Long))
        Me.RcCActivity.TabIndex = 14
        Me.RcCActivity.Tag = "Physical activity"
        Me.RcCActivity.Value = CType(0, Short)
        '
        'RcCSmokingStat
        '
        Me.RcCSmokingStat.BackColor = System.Drawing.Color.Transparent
        Me.RcCSmokingStat.Caption = Nothing
        Me.RcCSmokingStat.Description = Nothing
        Me.RcCSmokingStat.EpisodeType = Nothing
        Me.RcCSmokingStat.EpisodeTypeFlag = False
        Me.RcCSmokingStat.Extension = Nothing
        Me.RcCSmokingStat.HiddenExtension = Nothing
        Me.RcCSmokingStat.LabelStatus = Nothing
        Me.RcCSmokingStat.Location = New System.Drawing.Point(6, 41)
        Me.RcCSmokingStat.Name = "RcCSmokingStat"
        Me.RcCSmokingStat.Priority = CType(0, Short)
        Me.RcCSmokingStat.RCtermID = Nothing
        Me.RcCSmokingStat.RCtermIDE = Nothing
        Me.RcCSmokingStat.ReadCode = Nothing
        Me.RcCSmokingStat.SetToolTip = Nothing
        Me.RcCSmokingStat.Size = New System.Drawing.Size(220, 22)
        Me.RcCSmokingStat.StartDate = New Date(CType(0, Long))
        Me.RcCSmokingStat.TabIndex = 13
        Me.RcCSmokingStat.Tag = "Smoking status"
        Me.RcCSmokingStat.Value = CType(0, Short)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 14)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Smoking status:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Yellow
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Red
        Me.Label30.Location = New System.Drawing.Point(228, 147)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(17, 16)
        Me.Label30.TabIndex = 12
        Me.Label30.Text = "C"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Yellow
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Red
        Me.Label29.Location = New System.Drawing.Point(228, 45)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(17, 16)
        Me.Label29.TabIndex = 11
        Me.Label29.Text = "C"
        '
        'RCDepression
        '
        Me.RCDepression.BackColor = System.Drawing.Color.Transparent
        Me.RCDepression.Caption = "Depression screening completed"
        Me.RCDepression.Description = "Depression screen using quest"
        Me.RCDepression.EpisodeType = Nothing
        Me.RCDepression.EpisodeTypeFlag = False
        Me.RCDepression.Extension = Nothing
        Me.RCDepression.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDepression.HiddenExt = ""
        Me.RCDepression.LabelStatus = Nothing
        Me.RCDepression.Location = New System.Drawing.Point(6, 144)
        Me.RCDepression.Name = "RCDepression"
        Me.RCDepression.Priority = CType(2, Short)
        Me.RCDepression.QualifierType = Nothing
        Me.RCDepression.QualifierValue = Nothing
        Me.RCDepression.RCtermID = "YaoNB"
        Me.RCDepression.RCtermIDE = "000000"
        Me.RCDepression.ReadCode = "6896."
        Me.RCDepression.SetToolTip = Nothing
        Me.RCDepression.Size = New System.Drawing.Size(220, 20)
        Me.RCDepression.StartDate = New Date(CType(0, Long))
        Me.RCDepression.TabIndex = 10
        Me.RCDepression.Units = Nothing
        Me.RCDepression.Value = CType(0, Short)
        Me.RCDepression.Visibility = True
        Me.RCDepression.vText = ""
        Me.RCDepression.vTextStatus = True
        '
        'RCAlcConsump
        '
        Me.RCAlcConsump.BackColor = System.Drawing.Color.Transparent
        Me.RCAlcConsump.Caption = "Alcohol consumption per week"
        Me.RCAlcConsump.Description = "Alcohol consumption"
        Me.RCAlcConsump.EpisodeType = Nothing
        Me.RCAlcConsump.EpisodeTypeFlag = False
        Me.RCAlcConsump.Extension = Nothing
        Me.RCAlcConsump.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAlcConsump.HiddenExt = ""
        Me.RCAlcConsump.LabelStatus = Nothing
        Me.RCAlcConsump.Location = New System.Drawing.Point(6, 116)
        Me.RCAlcConsump.Name = "RCAlcConsump"
        Me.RCAlcConsump.Priority = CType(2, Short)
        Me.RCAlcConsump.QualifierType = Nothing
        Me.RCAlcConsump.QualifierValue = Nothing
        Me.RCAlcConsump.RCtermID = "00cF9"
        Me.RCAlcConsump.RCtermIDE = "000000"
        Me.RCAlcConsump.ReadCode = "136.."
        Me.RCAlcConsump.SetToolTip = Nothing
        Me.RCAlcConsump.Size = New System.Drawing.Size(267, 20)
        Me.RCAlcConsump.StartDate = New Date(CType(0, Long))
        Me.RCAlcConsump.TabIndex = 9
        Me.RCAlcConsump.Units = "U/week"
        Me.RCAlcConsump.Value = CType(0, Short)
        Me.RCAlcConsump.Visibility = True
        Me.RCAlcConsump.vText = ""
        Me.RCAlcConsump.vTextStatus = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 14)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Physical activity:"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox40)
        Me.TabPage7.Controls.Add(Me.BtnFoot)
        Me.TabPage7.Controls.Add(Me.GroupBox13)
        Me.TabPage7.Controls.Add(Me.GroupBox12)
        Me.TabPage7.Controls.Add(Me.GroupBox11)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(615, 580)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Foot Examination"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.BtnSCI)
        Me.GroupBox40.Controls.Add(Me.BtnPassword)
        Me.GroupBox40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox40.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(582, 59)
        Me.GroupBox40.TabIndex = 10
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "SCI DC"
        '
        'BtnSCI
        '
        Me.BtnSCI.Location = New System.Drawing.Point(211, 20)
        Me.BtnSCI.Name = "BtnSCI"
        Me.BtnSCI.Size = New System.Drawing.Size(135, 23)
        Me.BtnSCI.TabIndex = 11
        Me.BtnSCI.Text = "SCI DC foot screening"
        Me.BtnSCI.UseVisualStyleBackColor = True
        '
        'BtnPassword
        '
        Me.BtnPassword.Location = New System.Drawing.Point(22, 20)
        Me.BtnPassword.Name = "BtnPassword"
        Me.BtnPassword.Size = New System.Drawing.Size(135, 23)
        Me.BtnPassword.TabIndex = 10
        Me.BtnPassword.Text = "SCI DC settings"
        Me.BtnPassword.UseVisualStyleBackColor = True
        '
        'BtnFoot
        '
        Me.BtnFoot.Location = New System.Drawing.Point(209, 382)
        Me.BtnFoot.Name = "BtnFoot"
        Me.BtnFoot.Size = New System.Drawing.Size(196, 23)
        Me.BtnFoot.TabIndex = 7
        Me.BtnFoot.Text = "Show historical data for this screen"
        Me.BtnFoot.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.RcCRRisk)
        Me.GroupBox13.Controls.Add(Me.RcCLRisk)
        Me.GroupBox13.Controls.Add(Me.Label6)
        Me.GroupBox13.Controls.Add(Me.Label5)
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox13.Location = New System.Drawing.Point(16, 285)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(582, 80)
        Me.GroupBox13.TabIndex = 5
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Risk Category"
        '
        'RcCRRisk
        '
        Me.RcCRRisk.BackColor = System.Drawing.Color.Transparent
        Me.RcCRRisk.Caption = Nothing
        Me.RcCRRisk.Description = Nothing
        Me.RcCRRisk.EpisodeType = Nothing
        Me.RcCRRisk.EpisodeTypeFlag = False
        Me.RcCRRisk.Extension = Nothing
        Me.RcCRRisk.HiddenExtension = Nothing
        Me.RcCRRisk.LabelStatus = Nothing
        Me.RcCRRisk.Location = New System.Drawing.Point(305, 39)
        Me.RcCRRisk.Name = "RcCRRisk"
        Me.RcCRRisk.Priority = CType(0, Short)
        Me.RcCRRisk.RCtermID = Nothing
        Me.RcCRRisk.RCtermIDE = Nothing
        Me.RcCRRisk.ReadCode = Nothing
        Me.RcCRRisk.SetToolTip = Nothing
        Me.RcCRRisk.Size = New System.Drawing.Size(255, 22)
        Me.RcCRRisk.StartDate = New Date(CType(0, Long))
        Me.RcCRRisk.TabIndex = 11
        Me.RcCRRisk.Tag = "Right foot risk category"
        Me.RcCRRisk.Value = CType(0, Short)
        '
        'RcCLRisk
        '
        Me.RcCLRisk.BackColor = System.Drawing.Color.Transparent
        Me.RcCLRisk.Caption = Nothing
        Me.RcCLRisk.Description = Nothing
        Me.RcCLRisk.EpisodeType = Nothing
        Me.RcCLRisk.EpisodeTypeFlag = False
        Me.RcCLRisk.Extension = Nothing
        Me.RcCLRisk.HiddenExtension = Nothing
        Me.RcCLRisk.LabelStatus = Nothing
        Me.RcCLRisk.Location = New System.Drawing.Point(6, 39)
        Me.RcCLRisk.Name = "RcCLRisk"
        Me.RcCLRisk.Priority = CType(0, Short)
        Me.RcCLRisk.RCtermID = Nothing
        Me.RcCLRisk.RCtermIDE = Nothing
        Me.RcCLRisk.ReadCode = Nothing
        Me.RcCLRisk.SetToolTip = Nothing
        Me.RcCLRisk.Size = New System.Drawing.Size(255, 22)
        Me.RcCLRisk.StartDate = New Date(CType(0, Long))
        Me.RcCLRisk.TabIndex = 10
        Me.RcCLRisk.Tag = "Left foot risk category"
        Me.RcCLRisk.Value = CType(0, Short)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(327, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 14)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Right foot:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(28, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 14)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Left foot:"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label39)
        Me.GroupBox12.Controls.Add(Me.Label38)
        Me.GroupBox12.Controls.Add(Me.Label37)
        Me.GroupBox12.Controls.Add(Me.Label36)
        Me.GroupBox12.Controls.Add(Me.RCRSAbnormal)
        Me.GroupBox12.Controls.Add(Me.RCRSNormal)
        Me.GroupBox12.Controls.Add(Me.RCLSAbnormal)
        Me.GroupBox12.Controls.Add(Me.RCLSNormal)
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox12.Location = New System.Drawing.Point(16, 186)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(582, 87)
        Me.GroupBox12.TabIndex = 4
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Monofilament Sensation"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Yellow
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Red
        Me.Label39.Location = New System.Drawing.Point(561, 54)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(17, 16)
        Me.Label39.TabIndex = 12
        Me.Label39.Text = "C"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Yellow
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Red
        Me.Label38.Location = New System.Drawing.Point(561, 28)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(17, 16)
        Me.Label38.TabIndex = 11
        Me.Label38.Text = "C"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Yellow
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(263, 54)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(17, 16)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "C"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Yellow
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Red
        Me.Label36.Location = New System.Drawing.Point(263, 28)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(17, 16)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "C"
        '
    End Sub

End Class
