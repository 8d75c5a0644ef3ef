Partial Class Diabetes
    Inherits RenneRio.FrmBlank

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Diabetes))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'RCFluContra
        '
        Me.RCFluContra.Extension = Nothing
        Me.RCFluContra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFluContra.HiddenExt = ""
        Me.RCFluContra.LabelStatus = Nothing
        Me.RCFluContra.Location = New System.Drawing.Point(6, 155)
        Me.RCFluContra.Name = "RCFluContra"
        Me.RCFluContra.Priority = CType(2, Short)
        Me.RCFluContra.QualifierType = Nothing
        Me.RCFluContra.QualifierValue = Nothing
        Me.RCFluContra.RCtermID = "Yakp2"
        Me.RCFluContra.RCtermIDE = "000000"
        Me.RCFluContra.ReadCode = "8I2F0"
        Me.RCFluContra.SetToolTip = Nothing
        Me.RCFluContra.Size = New System.Drawing.Size(272, 20)
        Me.RCFluContra.StartDate = New Date(CType(0, Long))
        Me.RCFluContra.TabIndex = 4
        Me.RCFluContra.Units = Nothing
        Me.RCFluContra.Value = CType(0, Short)
        Me.RCFluContra.Visibility = True
        Me.RCFluContra.vText = ""
        Me.RCFluContra.vTextStatus = True
        '
        'RCFluAllergy
        '
        Me.RCFluAllergy.BackColor = System.Drawing.Color.Transparent
        Me.RCFluAllergy.Caption = "Influenza vaccine allergy"
        Me.RCFluAllergy.Description = "Influenza vaccine allergy"
        Me.RCFluAllergy.EpisodeType = Nothing
        Me.RCFluAllergy.EpisodeTypeFlag = False
        Me.RCFluAllergy.Extension = Nothing
        Me.RCFluAllergy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFluAllergy.HiddenExt = ""
        Me.RCFluAllergy.LabelStatus = Nothing
        Me.RCFluAllergy.Location = New System.Drawing.Point(6, 88)
        Me.RCFluAllergy.Name = "RCFluAllergy"
        Me.RCFluAllergy.Priority = CType(2, Short)
        Me.RCFluAllergy.QualifierType = Nothing
        Me.RCFluAllergy.QualifierValue = Nothing
        Me.RCFluAllergy.RCtermID = "YajT0"
        Me.RCFluAllergy.RCtermIDE = "000000"
        Me.RCFluAllergy.ReadCode = "14LJ."
        Me.RCFluAllergy.SetToolTip = Nothing
        Me.RCFluAllergy.Size = New System.Drawing.Size(272, 20)
        Me.RCFluAllergy.StartDate = New Date(CType(0, Long))
        Me.RCFluAllergy.TabIndex = 3
        Me.RCFluAllergy.Units = Nothing
        Me.RCFluAllergy.Value = CType(0, Short)
        Me.RCFluAllergy.Visibility = True
        Me.RCFluAllergy.vText = ""
        Me.RCFluAllergy.vTextStatus = True
        '
        'RCFluVac
        '
        Me.RCFluVac.BackColor = System.Drawing.Color.Transparent
        Me.RCFluVac.Caption = "Influenza vaccination given "
        Me.RCFluVac.Description = "Seasonal influenza vaccination"
        Me.RCFluVac.EpisodeType = Nothing
        Me.RCFluVac.EpisodeTypeFlag = False
        Me.RCFluVac.Extension = Nothing
        Me.RCFluVac.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFluVac.HiddenExt = ""
        Me.RCFluVac.LabelStatus = Nothing
        Me.RCFluVac.Location = New System.Drawing.Point(6, 28)
        Me.RCFluVac.Name = "RCFluVac"
        Me.RCFluVac.Priority = CType(2, Short)
        Me.RCFluVac.QualifierType = Nothing
        Me.RCFluVac.QualifierValue = Nothing
        Me.RCFluVac.RCtermID = "00eV2"
        Me.RCFluVac.RCtermIDE = "000000"
        Me.RCFluVac.ReadCode = "65ED."
        Me.RCFluVac.SetToolTip = Nothing
        Me.RCFluVac.Size = New System.Drawing.Size(272, 20)
        Me.RCFluVac.StartDate = New Date(CType(0, Long))
        Me.RCFluVac.TabIndex = 1
        Me.RCFluVac.Units = Nothing
        Me.RCFluVac.Value = CType(0, Short)
        Me.RCFluVac.Visibility = True
        Me.RCFluVac.vText = ""
        Me.RCFluVac.vTextStatus = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.Label63)
        Me.GroupBox30.Controls.Add(Me.Label62)
        Me.GroupBox30.Controls.Add(Me.RCRetRefused)
        Me.GroupBox30.Controls.Add(Me.RCRetNotInd)
        Me.GroupBox30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox30.Location = New System.Drawing.Point(16, 126)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(582, 94)
        Me.GroupBox30.TabIndex = 9
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Retinal Screening Exception Codes"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Yellow
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Red
        Me.Label63.Location = New System.Drawing.Point(279, 57)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(17, 16)
        Me.Label63.TabIndex = 10
        Me.Label63.Text = "C"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Yellow
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Red
        Me.Label62.Location = New System.Drawing.Point(279, 31)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(17, 16)
        Me.Label62.TabIndex = 9
        Me.Label62.Text = "C"
        '
        'RCRetRefused
        '
        Me.RCRetRefused.BackColor = System.Drawing.Color.Transparent
        Me.RCRetRefused.Caption = "Diabetic retinopathy screening refused"
        Me.RCRetRefused.Description = "Diabetic retinopathy screening refused"
        Me.RCRetRefused.EpisodeType = Nothing
        Me.RCRetRefused.EpisodeTypeFlag = False
        Me.RCRetRefused.Extension = Nothing
        Me.RCRetRefused.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRetRefused.HiddenExt = ""
        Me.RCRetRefused.LabelStatus = Nothing
        Me.RCRetRefused.Location = New System.Drawing.Point(6, 54)
        Me.RCRetRefused.Name = "RCRetRefused"
        Me.RCRetRefused.Priority = CType(2, Short)
        Me.RCRetRefused.QualifierType = Nothing
        Me.RCRetRefused.QualifierValue = Nothing
        Me.RCRetRefused.RCtermID = "YampZ"
        Me.RCRetRefused.RCtermIDE = "000000"
        Me.RCRetRefused.ReadCode = "8I3X."
        Me.RCRetRefused.SetToolTip = Nothing
        Me.RCRetRefused.Size = New System.Drawing.Size(272, 20)
        Me.RCRetRefused.StartDate = New Date(CType(0, Long))
        Me.RCRetRefused.TabIndex = 3
        Me.RCRetRefused.Units = Nothing
        Me.RCRetRefused.Value = CType(0, Short)
        Me.RCRetRefused.Visibility = True
        Me.RCRetRefused.vText = ""
        Me.RCRetRefused.vTextStatus = True
        '
        'RCRetNotInd
        '
        Me.RCRetNotInd.BackColor = System.Drawing.Color.Transparent
        Me.RCRetNotInd.Caption = "Diabetic retinopathy screening not indicated"
        Me.RCRetNotInd.Description = "Diabetic retinopathy screening not indicated"
        Me.RCRetNotInd.EpisodeType = Nothing
        Me.RCRetNotInd.EpisodeTypeFlag = False
        Me.RCRetNotInd.Extension = Nothing
        Me.RCRetNotInd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRetNotInd.HiddenExt = ""
        Me.RCRetNotInd.LabelStatus = Nothing
        Me.RCRetNotInd.Location = New System.Drawing.Point(6, 28)
        Me.RCRetNotInd.Name = "RCRetNotInd"
        Me.RCRetNotInd.Priority = CType(2, Short)
        Me.RCRetNotInd.QualifierType = Nothing
        Me.RCRetNotInd.QualifierValue = Nothing
        Me.RCRetNotInd.RCtermID = "YamOE"
        Me.RCRetNotInd.RCtermIDE = "000000"
        Me.RCRetNotInd.ReadCode = "8I6F."
        Me.RCRetNotInd.SetToolTip = Nothing
        Me.RCRetNotInd.Size = New System.Drawing.Size(272, 20)
        Me.RCRetNotInd.StartDate = New Date(CType(0, Long))
        Me.RCRetNotInd.TabIndex = 1
        Me.RCRetNotInd.Units = Nothing
        Me.RCRetNotInd.Value = CType(0, Short)
        Me.RCRetNotInd.Visibility = True
        Me.RCRetNotInd.vText = ""
        Me.RCRetNotInd.vTextStatus = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Label87)
        Me.GroupBox29.Controls.Add(Me.Label61)
        Me.GroupBox29.Controls.Add(Me.RCOpthalmologist)
        Me.GroupBox29.Controls.Add(Me.RCRetScreen)
        Me.GroupBox29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox29.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(582, 94)
        Me.GroupBox29.TabIndex = 8
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Retinal Screening"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Yellow
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Red
        Me.Label87.Location = New System.Drawing.Point(279, 57)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(17, 16)
        Me.Label87.TabIndex = 10
        Me.Label87.Text = "C"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Yellow
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Red
        Me.Label61.Location = New System.Drawing.Point(279, 31)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(17, 16)
        Me.Label61.TabIndex = 9
        Me.Label61.Text = "C"
        '
        'RCOpthalmologist
        '
        Me.RCOpthalmologist.BackColor = System.Drawing.Color.Transparent
        Me.RCOpthalmologist.Caption = "Seen by ophthalmologist"
        Me.RCOpthalmologist.Description = "Seen by ophthalmologist"
        Me.RCOpthalmologist.EpisodeType = Nothing
        Me.RCOpthalmologist.EpisodeTypeFlag = False
        Me.RCOpthalmologist.Extension = Nothing
        Me.RCOpthalmologist.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCOpthalmologist.HiddenExt = ""
        Me.RCOpthalmologist.LabelStatus = Nothing
        Me.RCOpthalmologist.Location = New System.Drawing.Point(6, 54)
        Me.RCOpthalmologist.Name = "RCOpthalmologist"
        Me.RCOpthalmologist.Priority = CType(2, Short)
        Me.RCOpthalmologist.QualifierType = Nothing
        Me.RCOpthalmologist.QualifierValue = Nothing
        Me.RCOpthalmologist.RCtermID = "YaZNk"
        Me.RCOpthalmologist.RCtermIDE = "000000"
        Me.RCOpthalmologist.ReadCode = "9N2e."
        Me.RCOpthalmologist.SetToolTip = Nothing
        Me.RCOpthalmologist.Size = New System.Drawing.Size(272, 20)
        Me.RCOpthalmologist.StartDate = New Date(CType(0, Long))
        Me.RCOpthalmologist.TabIndex = 3
        Me.RCOpthalmologist.Units = Nothing
        Me.RCOpthalmologist.Value = CType(0, Short)
        Me.RCOpthalmologist.Visibility = True
        Me.RCOpthalmologist.vText = ""
        Me.RCOpthalmologist.vTextStatus = True
        '
        'RCRetScreen
        '
        Me.RCRetScreen.BackColor = System.Drawing.Color.Transparent
        Me.RCRetScreen.Caption = "Diabetic retinopathy screening"
        Me.RCRetScreen.Description = "Diabetic retinopathy screening"
        Me.RCRetScreen.EpisodeType = Nothing
        Me.RCRetScreen.EpisodeTypeFlag = False
        Me.RCRetScreen.Extension = Nothing
        Me.RCRetScreen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRetScreen.HiddenExt = ""
        Me.RCRetScreen.LabelStatus = Nothing
        Me.RCRetScreen.Location = New System.Drawing.Point(6, 28)
        Me.RCRetScreen.Name = "RCRetScreen"
        Me.RCRetScreen.Priority = CType(2, Short)
        Me.RCRetScreen.QualifierType = Nothing
        Me.RCRetScreen.QualifierValue = Nothing
        Me.RCRetScreen.RCtermID = "YakhA"
        Me.RCRetScreen.RCtermIDE = "000000"
        Me.RCRetScreen.ReadCode = "68A7."
        Me.RCRetScreen.SetToolTip = Nothing
        Me.RCRetScreen.Size = New System.Drawing.Size(272, 20)
        Me.RCRetScreen.StartDate = New Date(CType(0, Long))
        Me.RCRetScreen.TabIndex = 1
        Me.RCRetScreen.Units = Nothing
        Me.RCRetScreen.Value = CType(0, Short)
        Me.RCRetScreen.Visibility = True
        Me.RCRetScreen.vText = ""
        Me.RCRetScreen.vTextStatus = True
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.BtnException)
        Me.TabPage13.Controls.Add(Me.GroupBox32)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(615, 580)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Text = "Exception Reporting"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'BtnException
        '
        Me.BtnException.Location = New System.Drawing.Point(209, 153)
        Me.BtnException.Name = "BtnException"
        Me.BtnException.Size = New System.Drawing.Size(196, 23)
        Me.BtnException.TabIndex = 11
        Me.BtnException.Text = "Show historical data for this screen"
        Me.BtnException.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Label69)
        Me.GroupBox32.Controls.Add(Me.Label68)
        Me.GroupBox32.Controls.Add(Me.RCDissent)
        Me.GroupBox32.Controls.Add(Me.RCUnsuitable)
        Me.GroupBox32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox32.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(582, 119)
        Me.GroupBox32.TabIndex = 10
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = resources.GetString("GroupBox32.Text")
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Yellow
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Red
        Me.Label69.Location = New System.Drawing.Point(228, 89)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(17, 16)
        Me.Label69.TabIndex = 10
        Me.Label69.Text = "C"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Yellow
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Red
        Me.Label68.Location = New System.Drawing.Point(228, 63)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(17, 16)
        Me.Label68.TabIndex = 9
        Me.Label68.Text = "C"
        '
        'RCDissent
        '
        Me.RCDissent.BackColor = System.Drawing.Color.Transparent
        Me.RCDissent.Caption = "Informed dissent"
        Me.RCDissent.Description = "Informed dissent"
        Me.RCDissent.EpisodeType = Nothing
        Me.RCDissent.EpisodeTypeFlag = False
        Me.RCDissent.Extension = Nothing
        Me.RCDissent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDissent.HiddenExt = ""
        Me.RCDissent.LabelStatus = Nothing
        Me.RCDissent.Location = New System.Drawing.Point(6, 86)
        Me.RCDissent.Name = "RCDissent"
        Me.RCDissent.Priority = CType(2, Short)
        Me.RCDissent.QualifierType = Nothing
        Me.RCDissent.QualifierValue = Nothing
        Me.RCDissent.RCtermID = "Yam0v"
        Me.RCDissent.RCtermIDE = "000000"
        Me.RCDissent.ReadCode = "9h42."
        Me.RCDissent.SetToolTip = Nothing
        Me.RCDissent.Size = New System.Drawing.Size(220, 20)
        Me.RCDissent.StartDate = New Date(CType(0, Long))
        Me.RCDissent.TabIndex = 3
        Me.RCDissent.Units = Nothing
        Me.RCDissent.Value = CType(0, Short)
        Me.RCDissent.Visibility = True
        Me.RCDissent.vText = ""
        Me.RCDissent.vTextStatus = True
        '
        'RCUnsuitable
        '
        Me.RCUnsuitable.BackColor = System.Drawing.Color.Transparent
        Me.RCUnsuitable.Caption = "Patient unsuitable"
        Me.RCUnsuitable.Description = "Patient unsuitable"
        Me.RCUnsuitable.EpisodeType = Nothing
        Me.RCUnsuitable.EpisodeTypeFlag = False
        Me.RCUnsuitable.Extension = Nothing
        Me.RCUnsuitable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCUnsuitable.HiddenExt = ""
        Me.RCUnsuitable.LabelStatus = Nothing
        Me.RCUnsuitable.Location = New System.Drawing.Point(6, 60)
        Me.RCUnsuitable.Name = "RCUnsuitable"
        Me.RCUnsuitable.Priority = CType(2, Short)
        Me.RCUnsuitable.QualifierType = Nothing
        Me.RCUnsuitable.QualifierValue = Nothing
        Me.RCUnsuitable.RCtermID = "Yam0t"
        Me.RCUnsuitable.RCtermIDE = "000000"
        Me.RCUnsuitable.ReadCode = "9h41."
        Me.RCUnsuitable.SetToolTip = Nothing
        Me.RCUnsuitable.Size = New System.Drawing.Size(220, 20)
        Me.RCUnsuitable.StartDate = New Date(CType(0, Long))
        Me.RCUnsuitable.TabIndex = 1
        Me.RCUnsuitable.Units = Nothing
        Me.RCUnsuitable.Value = CType(0, Short)
        Me.RCUnsuitable.Visibility = True
        Me.RCUnsuitable.vText = ""
        Me.RCUnsuitable.vTextStatus = True
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.BtnSexual)
        Me.TabPage14.Controls.Add(Me.GroupBox28)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(615, 580)
        Me.TabPage14.TabIndex = 13
        Me.TabPage14.Text = "Complications - Sexual Dysfunction"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'BtnSexual
        '
        Me.BtnSexual.Location = New System.Drawing.Point(209, 140)
        Me.BtnSexual.Name = "BtnSexual"
        Me.BtnSexual.Size = New System.Drawing.Size(196, 23)
        Me.BtnSexual.TabIndex = 9
        Me.BtnSexual.Text = "Show historical data for this screen"
        Me.BtnSexual.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Label85)
        Me.GroupBox28.Controls.Add(Me.Label84)
        Me.GroupBox28.Controls.Add(Me.Label83)
        Me.GroupBox28.Controls.Add(Me.RCNoErectileDysf)
        Me.GroupBox28.Controls.Add(Me.RCErectileDysf)
        Me.GroupBox28.Controls.Add(Me.RCPsychosexual)
        Me.GroupBox28.Controls.Add(Me.RCImpotence)
        Me.GroupBox28.Controls.Add(Me.RCDysfuncAssess)
        Me.GroupBox28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox28.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(582, 113)
        Me.GroupBox28.TabIndex = 8
        Me.GroupBox28.TabStop = False
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Yellow
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Red
        Me.Label85.Location = New System.Drawing.Point(280, 25)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(17, 16)
        Me.Label85.TabIndex = 16
        Me.Label85.Text = "C"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Yellow
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Red
        Me.Label84.Location = New System.Drawing.Point(280, 51)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(17, 16)
        Me.Label84.TabIndex = 15
        Me.Label84.Text = "C"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Yellow
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Red
        Me.Label83.Location = New System.Drawing.Point(280, 78)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(17, 16)
        Me.Label83.TabIndex = 14
        Me.Label83.Text = "C"
        '
        'RCNoErectileDysf
        '
        Me.RCNoErectileDysf.BackColor = System.Drawing.Color.Transparent
        Me.RCNoErectileDysf.Caption = "Does not complain of erectile dysfunction"
        Me.RCNoErectileDysf.Description = "Does not complain of erectile dysfunction"
        Me.RCNoErectileDysf.EpisodeType = Nothing
        Me.RCNoErectileDysf.EpisodeTypeFlag = False
        Me.RCNoErectileDysf.Extension = Nothing
        Me.RCNoErectileDysf.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNoErectileDysf.HiddenExt = ""
        Me.RCNoErectileDysf.LabelStatus = Nothing
        Me.RCNoErectileDysf.Location = New System.Drawing.Point(6, 76)
        Me.RCNoErectileDysf.Name = "RCNoErectileDysf"
        Me.RCNoErectileDysf.Priority = CType(2, Short)
        Me.RCNoErectileDysf.QualifierType = Nothing
        Me.RCNoErectileDysf.QualifierValue = Nothing
        Me.RCNoErectileDysf.RCtermID = "00eey"
        Me.RCNoErectileDysf.RCtermIDE = "000000"
        Me.RCNoErectileDysf.ReadCode = "1ABJ."
        Me.RCNoErectileDysf.SetToolTip = Nothing
        Me.RCNoErectileDysf.Size = New System.Drawing.Size(271, 20)
        Me.RCNoErectileDysf.StartDate = New Date(CType(0, Long))
        Me.RCNoErectileDysf.TabIndex = 5
        Me.RCNoErectileDysf.Units = Nothing
        Me.RCNoErectileDysf.Value = CType(0, Short)
        Me.RCNoErectileDysf.Visibility = True
        Me.RCNoErectileDysf.vText = ""
        Me.RCNoErectileDysf.vTextStatus = True
        '
        'RCErectileDysf
        '
        Me.RCErectileDysf.BackColor = System.Drawing.Color.Transparent
        Me.RCErectileDysf.Caption = "Complains of erectile dysfunction"
        Me.RCErectileDysf.Description = "C/O erectile dysfunction"
        Me.RCErectileDysf.EpisodeType = Nothing
        Me.RCErectileDysf.EpisodeTypeFlag = False
        Me.RCErectileDysf.Extension = Nothing
        Me.RCErectileDysf.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCErectileDysf.HiddenExt = ""
        Me.RCErectileDysf.LabelStatus = Nothing
        Me.RCErectileDysf.Location = New System.Drawing.Point(6, 49)
        Me.RCErectileDysf.Name = "RCErectileDysf"
        Me.RCErectileDysf.Priority = CType(2, Short)
        Me.RCErectileDysf.QualifierType = Nothing
        Me.RCErectileDysf.QualifierValue = Nothing
        Me.RCErectileDysf.RCtermID = "00cfh"
        Me.RCErectileDysf.RCtermIDE = "000000"
        Me.RCErectileDysf.ReadCode = "1D1B."
        Me.RCErectileDysf.SetToolTip = Nothing
        Me.RCErectileDysf.Size = New System.Drawing.Size(271, 20)
        Me.RCErectileDysf.StartDate = New Date(CType(0, Long))
        Me.RCErectileDysf.TabIndex = 4
        Me.RCErectileDysf.Units = Nothing
        Me.RCErectileDysf.Value = CType(0, Short)
        Me.RCErectileDysf.Visibility = True
        Me.RCErectileDysf.vText = ""
        Me.RCErectileDysf.vTextStatus = True
        '
        'RCPsychosexual
        '
        Me.RCPsychosexual.BackColor = System.Drawing.Color.Transparent
        Me.RCPsychosexual.Caption = "Psychosexual counselling"
        Me.RCPsychosexual.Description = "Psychosexual counselling"
        Me.RCPsychosexual.EpisodeType = Nothing
        Me.RCPsychosexual.EpisodeTypeFlag = False
        Me.RCPsychosexual.Extension = Nothing
        Me.RCPsychosexual.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPsychosexual.HiddenExt = ""
        Me.RCPsychosexual.LabelStatus = Nothing
        Me.RCPsychosexual.Location = New System.Drawing.Point(363, 23)
        Me.RCPsychosexual.Name = "RCPsychosexual"
        Me.RCPsychosexual.Priority = CType(2, Short)
        Me.RCPsychosexual.QualifierType = Nothing
        Me.RCPsychosexual.QualifierValue = Nothing
        Me.RCPsychosexual.RCtermID = "00eey"
        Me.RCPsychosexual.RCtermIDE = "000000"
        Me.RCPsychosexual.ReadCode = "677A."
        Me.RCPsychosexual.SetToolTip = Nothing
        Me.RCPsychosexual.Size = New System.Drawing.Size(186, 20)
        Me.RCPsychosexual.StartDate = New Date(CType(0, Long))
        Me.RCPsychosexual.TabIndex = 3
        Me.RCPsychosexual.Units = Nothing
        Me.RCPsychosexual.Value = CType(0, Short)
        Me.RCPsychosexual.Visibility = True
        Me.RCPsychosexual.vText = ""
        Me.RCPsychosexual.vTextStatus = True
        '
        'RCImpotence
        '
        Me.RCImpotence.BackColor = System.Drawing.Color.Transparent
        Me.RCImpotence.Caption = "Impotence"
        Me.RCImpotence.Description = "Impotence"
        Me.RCImpotence.EpisodeType = Nothing
        Me.RCImpotence.EpisodeTypeFlag = False
        Me.RCImpotence.Extension = Nothing
        Me.RCImpotence.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCImpotence.HiddenExt = ""
        Me.RCImpotence.LabelStatus = Nothing
        Me.RCImpotence.Location = New System.Drawing.Point(363, 49)
        Me.RCImpotence.Name = "RCImpotence"
        Me.RCImpotence.Priority = CType(2, Short)
        Me.RCImpotence.QualifierType = Nothing
        Me.RCImpotence.QualifierValue = Nothing
        Me.RCImpotence.RCtermID = "00kUu"
        Me.RCImpotence.RCtermIDE = "000000"
        Me.RCImpotence.ReadCode = "E2273"
        Me.RCImpotence.SetToolTip = Nothing
        Me.RCImpotence.Size = New System.Drawing.Size(186, 20)
        Me.RCImpotence.StartDate = New Date(CType(0, Long))
        Me.RCImpotence.TabIndex = 2
        Me.RCImpotence.Units = Nothing
        Me.RCImpotence.Value = CType(0, Short)
        Me.RCImpotence.Visibility = True
        Me.RCImpotence.vText = ""
        Me.RCImpotence.vTextStatus = True
        '
        'RCDysfuncAssess
        '
        Me.RCDysfuncAssess.BackColor = System.Drawing.Color.Transparent
        Me.RCDysfuncAssess.Caption = "Diabetic assessment of erectile dysfunction"
        Me.RCDysfuncAssess.Description = "Diabetic assessment of erectile dysfunction"
        Me.RCDysfuncAssess.EpisodeType = Nothing
        Me.RCDysfuncAssess.EpisodeTypeFlag = False
        Me.RCDysfuncAssess.Extension = Nothing
        Me.RCDysfuncAssess.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDysfuncAssess.HiddenExt = ""
        Me.RCDysfuncAssess.LabelStatus = Nothing
        Me.RCDysfuncAssess.Location = New System.Drawing.Point(6, 23)
        Me.RCDysfuncAssess.Name = "RCDysfuncAssess"
        Me.RCDysfuncAssess.Priority = CType(2, Short)
        Me.RCDysfuncAssess.QualifierType = Nothing
        Me.RCDysfuncAssess.QualifierValue = Nothing
        Me.RCDysfuncAssess.RCtermID = "00cfh"
        Me.RCDysfuncAssess.RCtermIDE = "000000"
        Me.RCDysfuncAssess.ReadCode = "66Av."
        Me.RCDysfuncAssess.SetToolTip = Nothing
        Me.RCDysfuncAssess.Size = New System.Drawing.Size(271, 20)
        Me.RCDysfuncAssess.StartDate = New Date(CType(0, Long))
        Me.RCDysfuncAssess.TabIndex = 1
        Me.RCDysfuncAssess.Units = Nothing
        Me.RCDysfuncAssess.Value = CType(0, Short)
        Me.RCDysfuncAssess.Visibility = True
        Me.RCDysfuncAssess.vText = ""
        Me.RCDysfuncAssess.vTextStatus = True
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.BtnCardio)
        Me.TabPage15.Controls.Add(Me.GroupBox33)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(615, 580)
        Me.TabPage15.TabIndex = 14
        Me.TabPage15.Text = "Complications - Cardiovascular"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'BtnCardio
        '
        Me.BtnCardio.Location = New System.Drawing.Point(209, 174)
        Me.BtnCardio.Name = "BtnCardio"
        Me.BtnCardio.Size = New System.Drawing.Size(196, 23)
        Me.BtnCardio.TabIndex = 9
        Me.BtnCardio.Text = "Show historical data for this screen"
        Me.BtnCardio.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Label73)
        Me.GroupBox33.Controls.Add(Me.Label72)
        Me.GroupBox33.Controls.Add(Me.Label71)
        Me.GroupBox33.Controls.Add(Me.Label70)
        Me.GroupBox33.Controls.Add(Me.RCPVD)
        Me.GroupBox33.Controls.Add(Me.RCIHD)
        Me.GroupBox33.Controls.Add(Me.RCCVA)
        Me.GroupBox33.Controls.Add(Me.RCMI)
        Me.GroupBox33.Controls.Add(Me.RCIntraHaem)
        Me.GroupBox33.Controls.Add(Me.RCCI)
        Me.GroupBox33.Controls.Add(Me.RCArteryOp)
        Me.GroupBox33.Controls.Add(Me.RCHypertension)
        Me.GroupBox33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox33.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(582, 143)
        Me.GroupBox33.TabIndex = 8
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Use the 'i' button to change all dates to date of clinical events or date of diag" & _
            "nosis."
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Yellow
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Red
        Me.Label73.Location = New System.Drawing.Point(216, 111)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(17, 16)
        Me.Label73.TabIndex = 12
        Me.Label73.Text = "C"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Yellow
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Red
        Me.Label72.Location = New System.Drawing.Point(216, 85)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(17, 16)
        Me.Label72.TabIndex = 11
        Me.Label72.Text = "C"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Yellow
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Red
        Me.Label71.Location = New System.Drawing.Point(216, 59)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(17, 16)
        Me.Label71.TabIndex = 10
        Me.Label71.Text = "C"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Yellow
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Red
        Me.Label70.Location = New System.Drawing.Point(216, 33)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(17, 16)
        Me.Label70.TabIndex = 9
        Me.Label70.Text = "C"
        '
        'RCPVD
        '
        Me.RCPVD.BackColor = System.Drawing.Color.Transparent
        Me.RCPVD.Caption = "Peripheral vascular disease"
        Me.RCPVD.Description = "Peripheral vascular disease"
        Me.RCPVD.EpisodeType = Nothing
        Me.RCPVD.EpisodeTypeFlag = False
        Me.RCPVD.Extension = Nothing
        Me.RCPVD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPVD.HiddenExt = ""
        Me.RCPVD.LabelStatus = Nothing
        Me.RCPVD.Location = New System.Drawing.Point(342, 82)
        Me.RCPVD.Name = "RCPVD"
        Me.RCPVD.Priority = CType(2, Short)
        Me.RCPVD.QualifierType = Nothing
        Me.RCPVD.QualifierValue = Nothing
        Me.RCPVD.RCtermID = "00lZd"
        Me.RCPVD.RCtermIDE = "000000"
        Me.RCPVD.ReadCode = "G73z."
        Me.RCPVD.SetToolTip = Nothing
        Me.RCPVD.Size = New System.Drawing.Size(209, 20)
        Me.RCPVD.StartDate = New Date(CType(0, Long))
        Me.RCPVD.TabIndex = 7
        Me.RCPVD.Units = Nothing
        Me.RCPVD.Value = CType(0, Short)
        Me.RCPVD.Visibility = True
        Me.RCPVD.vText = ""
        Me.RCPVD.vTextStatus = True
        '
        'RCIHD
        '
        Me.RCIHD.BackColor = System.Drawing.Color.Transparent
        Me.RCIHD.Caption = "Ischaemic heart disease"
        Me.RCIHD.Description = "Ischaemic heart disease"
        Me.RCIHD.EpisodeType = Nothing
        Me.RCIHD.EpisodeTypeFlag = False
        Me.RCIHD.Extension = Nothing
        Me.RCIHD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCIHD.HiddenExt = ""
        Me.RCIHD.LabelStatus = Nothing
        Me.RCIHD.Location = New System.Drawing.Point(6, 82)
        Me.RCIHD.Name = "RCIHD"
        Me.RCIHD.Priority = CType(2, Short)
        Me.RCIHD.QualifierType = Nothing
        Me.RCIHD.QualifierValue = Nothing
        Me.RCIHD.RCtermID = "00lRZ"
        Me.RCIHD.RCtermIDE = "000000"
        Me.RCIHD.ReadCode = "G3z.."
        Me.RCIHD.SetToolTip = Nothing
        Me.RCIHD.Size = New System.Drawing.Size(209, 20)
        Me.RCIHD.StartDate = New Date(CType(0, Long))
        Me.RCIHD.TabIndex = 6
        Me.RCIHD.Units = Nothing
        Me.RCIHD.Value = CType(0, Short)
        Me.RCIHD.Visibility = True
        Me.RCIHD.vText = ""
        Me.RCIHD.vTextStatus = True
        '
        'RCCVA
        '
        Me.RCCVA.BackColor = System.Drawing.Color.Transparent
        Me.RCCVA.Caption = "Stroke/CVA unspecified"
        Me.RCCVA.Description = "Stroke/CVA unspecified"
        Me.RCCVA.EpisodeType = Nothing
        Me.RCCVA.EpisodeTypeFlag = False
        Me.RCCVA.Extension = Nothing
        Me.RCCVA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCVA.HiddenExt = ""
        Me.RCCVA.LabelStatus = Nothing
        Me.RCCVA.Location = New System.Drawing.Point(6, 108)
        Me.RCCVA.Name = "RCCVA"
        Me.RCCVA.Priority = CType(2, Short)
        Me.RCCVA.QualifierType = Nothing
        Me.RCCVA.QualifierValue = Nothing
        Me.RCCVA.RCtermID = "00lXb"
        Me.RCCVA.RCtermIDE = "000000"
        Me.RCCVA.ReadCode = "G66.."
        Me.RCCVA.SetToolTip = Nothing
        Me.RCCVA.Size = New System.Drawing.Size(209, 20)
        Me.RCCVA.StartDate = New Date(CType(0, Long))
        Me.RCCVA.TabIndex = 5
        Me.RCCVA.Units = Nothing
        Me.RCCVA.Value = CType(0, Short)
        Me.RCCVA.Visibility = True
        Me.RCCVA.vText = ""
        Me.RCCVA.vTextStatus = True
        '
        'RCMI
        '
        Me.RCMI.BackColor = System.Drawing.Color.Transparent
        Me.RCMI.Caption = "Acute myocardial infarction"
        Me.RCMI.Description = "Acute myocardial infarction"
        Me.RCMI.EpisodeType = Nothing
        Me.RCMI.EpisodeTypeFlag = False
        Me.RCMI.Extension = Nothing
        Me.RCMI.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMI.HiddenExt = ""
        Me.RCMI.LabelStatus = Nothing
        Me.RCMI.Location = New System.Drawing.Point(6, 56)
        Me.RCMI.Name = "RCMI"
        Me.RCMI.Priority = CType(2, Short)
        Me.RCMI.QualifierType = Nothing
        Me.RCMI.QualifierValue = Nothing
        Me.RCMI.RCtermID = "00lQe"
        Me.RCMI.RCtermIDE = "000000"
        Me.RCMI.ReadCode = "G30z."
        Me.RCMI.SetToolTip = Nothing
        Me.RCMI.Size = New System.Drawing.Size(209, 20)
        Me.RCMI.StartDate = New Date(CType(0, Long))
        Me.RCMI.TabIndex = 4
        Me.RCMI.Units = Nothing
        Me.RCMI.Value = CType(0, Short)
        Me.RCMI.Visibility = True
        Me.RCMI.vText = ""
        Me.RCMI.vTextStatus = True
        '
        'RCIntraHaem
        '
        Me.RCIntraHaem.BackColor = System.Drawing.Color.Transparent
        Me.RCIntraHaem.Caption = "Intracerebral haemorrhage"
        Me.RCIntraHaem.Description = "Intracerebral haemorrhage"
        Me.RCIntraHaem.EpisodeType = Nothing
        Me.RCIntraHaem.EpisodeTypeFlag = False
        Me.RCIntraHaem.Extension = Nothing
        Me.RCIntraHaem.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCIntraHaem.HiddenExt = ""
        Me.RCIntraHaem.LabelStatus = Nothing
        Me.RCIntraHaem.Location = New System.Drawing.Point(342, 56)
        Me.RCIntraHaem.Name = "RCIntraHaem"
        Me.RCIntraHaem.Priority = CType(2, Short)
        Me.RCIntraHaem.QualifierType = Nothing
        Me.RCIntraHaem.QualifierValue = Nothing
        Me.RCIntraHaem.RCtermID = "00lWm"
        Me.RCIntraHaem.RCtermIDE = "000000"
        Me.RCIntraHaem.ReadCode = "G61.."
        Me.RCIntraHaem.SetToolTip = Nothing
        Me.RCIntraHaem.Size = New System.Drawing.Size(209, 20)
        Me.RCIntraHaem.StartDate = New Date(CType(0, Long))
        Me.RCIntraHaem.TabIndex = 3
        Me.RCIntraHaem.Units = Nothing
        Me.RCIntraHaem.Value = CType(0, Short)
        Me.RCIntraHaem.Visibility = True
        Me.RCIntraHaem.vText = ""
        Me.RCIntraHaem.vTextStatus = True
        '
        'RCCI
        '
        Me.RCCI.BackColor = System.Drawing.Color.Transparent
        Me.RCCI.Caption = "Cerebral infarction"
        Me.RCCI.Description = "Cerebral infarction"
        Me.RCCI.EpisodeType = Nothing
        Me.RCCI.EpisodeTypeFlag = False
        Me.RCCI.Extension = Nothing
        Me.RCCI.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCI.HiddenExt = ""
        Me.RCCI.LabelStatus = Nothing
        Me.RCCI.Location = New System.Drawing.Point(342, 30)
        Me.RCCI.Name = "RCCI"
        Me.RCCI.Priority = CType(2, Short)
        Me.RCCI.QualifierType = Nothing
        Me.RCCI.QualifierValue = Nothing
        Me.RCCI.RCtermID = "00lXJ"
        Me.RCCI.RCtermIDE = "000000"
        Me.RCCI.ReadCode = "G64z."
        Me.RCCI.SetToolTip = Nothing
        Me.RCCI.Size = New System.Drawing.Size(209, 20)
        Me.RCCI.StartDate = New Date(CType(0, Long))
        Me.RCCI.TabIndex = 2
        Me.RCCI.Units = Nothing
        Me.RCCI.Value = CType(0, Short)
        Me.RCCI.Visibility = True
        Me.RCCI.vText = ""
        Me.RCCI.vTextStatus = True
        '
        'RCArteryOp
        '
        Me.RCArteryOp.BackColor = System.Drawing.Color.Transparent
        Me.RCArteryOp.Caption = "Coronary artery operations"
        Me.RCArteryOp.Description = "Coronary artery operations"
        Me.RCArteryOp.EpisodeType = Nothing
        Me.RCArteryOp.EpisodeTypeFlag = False
        Me.RCArteryOp.Extension = Nothing
        Me.RCArteryOp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCArteryOp.HiddenExt = ""
        Me.RCArteryOp.LabelStatus = Nothing
        Me.RCArteryOp.Location = New System.Drawing.Point(342, 108)
        Me.RCArteryOp.Name = "RCArteryOp"
        Me.RCArteryOp.Priority = CType(2, Short)
        Me.RCArteryOp.QualifierType = Nothing
        Me.RCArteryOp.QualifierValue = Nothing
        Me.RCArteryOp.RCtermID = "00flc"
        Me.RCArteryOp.RCtermIDE = "000000"
        Me.RCArteryOp.ReadCode = "792.."
        Me.RCArteryOp.SetToolTip = Nothing
        Me.RCArteryOp.Size = New System.Drawing.Size(209, 20)
        Me.RCArteryOp.StartDate = New Date(CType(0, Long))
        Me.RCArteryOp.TabIndex = 1
        Me.RCArteryOp.Units = Nothing
        Me.RCArteryOp.Value = CType(0, Short)
        Me.RCArteryOp.Visibility = True
        Me.RCArteryOp.vText = ""
        Me.RCArteryOp.vTextStatus = True
        '
        'RCHypertension
        '
        Me.RCHypertension.BackColor = System.Drawing.Color.Transparent
        Me.RCHypertension.Caption = "Essential hypertension"
        Me.RCHypertension.Description = "Essential hypertension"
        Me.RCHypertension.EpisodeType = Nothing
        Me.RCHypertension.EpisodeTypeFlag = False
        Me.RCHypertension.Extension = Nothing
        Me.RCHypertension.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHypertension.HiddenExt = ""
        Me.RCHypertension.LabelStatus = Nothing
        Me.RCHypertension.Location = New System.Drawing.Point(6, 30)
        Me.RCHypertension.Name = "RCHypertension"
        Me.RCHypertension.Priority = CType(2, Short)
        Me.RCHypertension.QualifierType = Nothing
        Me.RCHypertension.QualifierValue = Nothing
        Me.RCHypertension.RCtermID = "00lPc"
        Me.RCHypertension.RCtermIDE = "000000"
        Me.RCHypertension.ReadCode = "G20.."
        Me.RCHypertension.SetToolTip = Nothing
        Me.RCHypertension.Size = New System.Drawing.Size(209, 20)
        Me.RCHypertension.StartDate = New Date(CType(0, Long))
        Me.RCHypertension.TabIndex = 0
        Me.RCHypertension.Units = Nothing
        Me.RCHypertension.Value = CType(0, Short)
        Me.RCHypertension.Visibility = True
        Me.RCHypertension.vText = ""
        Me.RCHypertension.vTextStatus = True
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
        Me.HistGridX.Location = New System.Drawing.Point(16, 9)
        Me.HistGridX.MultiSelect = False
        Me.HistGridX.Name = "HistGridX"
        Me.HistGridX.ReadOnly = True
        Me.HistGridX.RowHeadersVisible = False
        Me.HistGridX.RowTemplate.Height = 18
        Me.HistGridX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistGridX.Size = New System.Drawing.Size(582, 470)
        Me.HistGridX.TabIndex = 68
        '
        'image
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle7.NullValue = "System.Drawing.Bitmap"
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.image.DefaultCellStyle = DataGridViewCellStyle7
        Me.image.FillWeight = 75.0!
        Me.image.HeaderText = ""
        Me.image.Image = CType(resources.GetObject("image.Image"), System.Drawing.Image)
        Me.image.Name = "image"
        Me.image.ReadOnly = True
        Me.image.Width = 20
        '
        'two
        '
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.two.DefaultCellStyle = DataGridViewCellStyle8
        Me.two.HeaderText = "Data"
        Me.two.Name = "two"
        Me.two.ReadOnly = True
        Me.two.Width = 180
        '
        'three
        '
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.three.DefaultCellStyle = DataGridViewCellStyle9
        Me.three.HeaderText = "Date"
        Me.three.Name = "three"
        Me.three.ReadOnly = True
        Me.three.Width = 70
        '
        'four
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.four.DefaultCellStyle = DataGridViewCellStyle10
        Me.four.HeaderText = "Comments"
        Me.four.Name = "four"
        Me.four.ReadOnly = True
        Me.four.Width = 600
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.BtnRenal)
        Me.TabPage16.Controls.Add(Me.Label14)
        Me.TabPage16.Controls.Add(Me.GroupBox36)
        Me.TabPage16.Controls.Add(Me.GroupBox35)
        Me.TabPage16.Controls.Add(Me.GroupBox34)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(615, 580)
        Me.TabPage16.TabIndex = 15
        Me.TabPage16.Text = "Complications - Renal"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'BtnRenal
        '
        Me.BtnRenal.Location = New System.Drawing.Point(209, 327)
        Me.BtnRenal.Name = "BtnRenal"
        Me.BtnRenal.Size = New System.Drawing.Size(196, 23)
        Me.BtnRenal.TabIndex = 15
        Me.BtnRenal.Text = "Show historical data for this screen"
        Me.BtnRenal.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(16, 16)
        Me.Label14.MaximumSize = New System.Drawing.Size(540, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(402, 14)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Use the 'i' button to change all dates to date of clinical events or date of diag" & _
            "nosis."
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.RCRenal)
        Me.GroupBox36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox36.Location = New System.Drawing.Point(15, 238)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(582, 73)
        Me.GroupBox36.TabIndex = 13
    End Sub

End Class
