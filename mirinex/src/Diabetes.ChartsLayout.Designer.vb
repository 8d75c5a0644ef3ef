Partial Class Diabetes
    Inherits RenneRio.FrmBlank

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Diabetes))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'GroupBox36
        '
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Record this if sent creatinine > 500umol/l on two occasions 3 months apart or if " & _
            "patient is on dialysis or has received a transplant."
        '
        'RCRenal
        '
        Me.RCRenal.BackColor = System.Drawing.Color.Transparent
        Me.RCRenal.Caption = "End stage renal failure"
        Me.RCRenal.Description = "End stage renal failure"
        Me.RCRenal.EpisodeType = Nothing
        Me.RCRenal.EpisodeTypeFlag = False
        Me.RCRenal.Extension = Nothing
        Me.RCRenal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRenal.HiddenExt = ""
        Me.RCRenal.LabelStatus = Nothing
        Me.RCRenal.Location = New System.Drawing.Point(6, 40)
        Me.RCRenal.Name = "RCRenal"
        Me.RCRenal.Priority = CType(2, Short)
        Me.RCRenal.QualifierType = Nothing
        Me.RCRenal.QualifierValue = Nothing
        Me.RCRenal.RCtermID = "00mJU"
        Me.RCRenal.RCtermIDE = "000000"
        Me.RCRenal.ReadCode = "K050."
        Me.RCRenal.SetToolTip = Nothing
        Me.RCRenal.Size = New System.Drawing.Size(220, 20)
        Me.RCRenal.StartDate = New Date(CType(0, Long))
        Me.RCRenal.TabIndex = 6
        Me.RCRenal.Units = Nothing
        Me.RCRenal.Value = CType(0, Short)
        Me.RCRenal.Visibility = True
        Me.RCRenal.vText = ""
        Me.RCRenal.vTextStatus = True
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label75)
        Me.GroupBox35.Controls.Add(Me.RCAlbumin2)
        Me.GroupBox35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox35.Location = New System.Drawing.Point(15, 147)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(582, 73)
        Me.GroupBox35.TabIndex = 12
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Albuminuria can be diagnosed when the albustix or urine dipstix protein test is p" & _
            "ositive (>=1+) on at least three separate consecutive occasions."
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Yellow
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Red
        Me.Label75.Location = New System.Drawing.Point(227, 46)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(17, 16)
        Me.Label75.TabIndex = 9
        Me.Label75.Text = "C"
        '
        'RCAlbumin2
        '
        Me.RCAlbumin2.BackColor = System.Drawing.Color.Transparent
        Me.RCAlbumin2.Caption = "Albuminuria"
        Me.RCAlbumin2.Description = "Albuminuria"
        Me.RCAlbumin2.EpisodeType = Nothing
        Me.RCAlbumin2.EpisodeTypeFlag = False
        Me.RCAlbumin2.Extension = Nothing
        Me.RCAlbumin2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAlbumin2.HiddenExt = ""
        Me.RCAlbumin2.LabelStatus = Nothing
        Me.RCAlbumin2.Location = New System.Drawing.Point(6, 43)
        Me.RCAlbumin2.Name = "RCAlbumin2"
        Me.RCAlbumin2.Priority = CType(2, Short)
        Me.RCAlbumin2.QualifierType = Nothing
        Me.RCAlbumin2.QualifierValue = Nothing
        Me.RCAlbumin2.RCtermID = "00p5E"
        Me.RCAlbumin2.RCtermIDE = "000000"
        Me.RCAlbumin2.ReadCode = "R1100"
        Me.RCAlbumin2.SetToolTip = Nothing
        Me.RCAlbumin2.Size = New System.Drawing.Size(220, 20)
        Me.RCAlbumin2.StartDate = New Date(CType(0, Long))
        Me.RCAlbumin2.TabIndex = 4
        Me.RCAlbumin2.Units = Nothing
        Me.RCAlbumin2.Value = CType(0, Short)
        Me.RCAlbumin2.Visibility = True
        Me.RCAlbumin2.vText = ""
        Me.RCAlbumin2.vTextStatus = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Label74)
        Me.GroupBox34.Controls.Add(Me.RCMicroAlb2)
        Me.GroupBox34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox34.Location = New System.Drawing.Point(16, 44)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(582, 85)
        Me.GroupBox34.TabIndex = 11
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = resources.GetString("GroupBox34.Text")
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Yellow
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Red
        Me.Label74.Location = New System.Drawing.Point(227, 58)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(17, 16)
        Me.Label74.TabIndex = 9
        Me.Label74.Text = "C"
        '
        'RCMicroAlb2
        '
        Me.RCMicroAlb2.BackColor = System.Drawing.Color.Transparent
        Me.RCMicroAlb2.Caption = "Microalbuminuria"
        Me.RCMicroAlb2.Description = "Microalbuminuria"
        Me.RCMicroAlb2.EpisodeType = Nothing
        Me.RCMicroAlb2.EpisodeTypeFlag = False
        Me.RCMicroAlb2.Extension = Nothing
        Me.RCMicroAlb2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMicroAlb2.HiddenExt = ""
        Me.RCMicroAlb2.LabelStatus = Nothing
        Me.RCMicroAlb2.Location = New System.Drawing.Point(6, 55)
        Me.RCMicroAlb2.Name = "RCMicroAlb2"
        Me.RCMicroAlb2.Priority = CType(2, Short)
        Me.RCMicroAlb2.QualifierType = Nothing
        Me.RCMicroAlb2.QualifierValue = Nothing
        Me.RCMicroAlb2.RCtermID = "00tyI"
        Me.RCMicroAlb2.RCtermIDE = "000000"
        Me.RCMicroAlb2.ReadCode = "R1103"
        Me.RCMicroAlb2.SetToolTip = Nothing
        Me.RCMicroAlb2.Size = New System.Drawing.Size(220, 20)
        Me.RCMicroAlb2.StartDate = New Date(CType(0, Long))
        Me.RCMicroAlb2.TabIndex = 1
        Me.RCMicroAlb2.Units = Nothing
        Me.RCMicroAlb2.Value = CType(0, Short)
        Me.RCMicroAlb2.Visibility = True
        Me.RCMicroAlb2.vText = ""
        Me.RCMicroAlb2.vTextStatus = True
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.BtnFeet)
        Me.TabPage17.Controls.Add(Me.GroupBox37)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(615, 580)
        Me.TabPage17.TabIndex = 16
        Me.TabPage17.Text = "Complications - Feet"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'BtnFeet
        '
        Me.BtnFeet.Location = New System.Drawing.Point(209, 233)
        Me.BtnFeet.Name = "BtnFeet"
        Me.BtnFeet.Size = New System.Drawing.Size(196, 23)
        Me.BtnFeet.TabIndex = 10
        Me.BtnFeet.Text = "Show historical data for this screen"
        Me.BtnFeet.UseVisualStyleBackColor = True
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.RcCLAmp)
        Me.GroupBox37.Controls.Add(Me.RcCRAmp)
        Me.GroupBox37.Controls.Add(Me.Label15)
        Me.GroupBox37.Controls.Add(Me.Label13)
        Me.GroupBox37.Controls.Add(Me.RCPVD2)
        Me.GroupBox37.Controls.Add(Me.RCUlcer)
        Me.GroupBox37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox37.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(582, 199)
        Me.GroupBox37.TabIndex = 9
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Use the 'i' button to change all dates to date of clinical events or date of diag" & _
            "nosis."
        '
        'RcCLAmp
        '
        Me.RcCLAmp.BackColor = System.Drawing.Color.Transparent
        Me.RcCLAmp.Caption = Nothing
        Me.RcCLAmp.Description = Nothing
        Me.RcCLAmp.EpisodeType = Nothing
        Me.RcCLAmp.EpisodeTypeFlag = False
        Me.RcCLAmp.Extension = Nothing
        Me.RcCLAmp.HiddenExtension = Nothing
        Me.RcCLAmp.LabelStatus = Nothing
        Me.RcCLAmp.Location = New System.Drawing.Point(6, 158)
        Me.RcCLAmp.Name = "RcCLAmp"
        Me.RcCLAmp.Priority = CType(0, Short)
        Me.RcCLAmp.RCtermID = Nothing
        Me.RcCLAmp.RCtermIDE = Nothing
        Me.RcCLAmp.ReadCode = Nothing
        Me.RcCLAmp.SetToolTip = Nothing
        Me.RcCLAmp.Size = New System.Drawing.Size(209, 22)
        Me.RcCLAmp.StartDate = New Date(CType(0, Long))
        Me.RcCLAmp.TabIndex = 10
        Me.RcCLAmp.Tag = "Amputations"
        Me.RcCLAmp.Value = CType(0, Short)
        '
        'RcCRAmp
        '
        Me.RcCRAmp.BackColor = System.Drawing.Color.Transparent
        Me.RcCRAmp.Caption = Nothing
        Me.RcCRAmp.Description = Nothing
        Me.RcCRAmp.EpisodeType = Nothing
        Me.RcCRAmp.EpisodeTypeFlag = False
        Me.RcCRAmp.Extension = Nothing
        Me.RcCRAmp.HiddenExtension = Nothing
        Me.RcCRAmp.LabelStatus = Nothing
        Me.RcCRAmp.Location = New System.Drawing.Point(6, 108)
        Me.RcCRAmp.Name = "RcCRAmp"
        Me.RcCRAmp.Priority = CType(0, Short)
        Me.RcCRAmp.RCtermID = Nothing
        Me.RcCRAmp.RCtermIDE = Nothing
        Me.RcCRAmp.ReadCode = Nothing
        Me.RcCRAmp.SetToolTip = Nothing
        Me.RcCRAmp.Size = New System.Drawing.Size(209, 22)
        Me.RcCRAmp.StartDate = New Date(CType(0, Long))
        Me.RcCRAmp.TabIndex = 9
        Me.RcCRAmp.Tag = "Amputations"
        Me.RcCRAmp.Value = CType(0, Short)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(22, 139)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 14)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Amputations (Left)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(22, 87)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(102, 14)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Amputations (Right)"
        '
        'RCPVD2
        '
        Me.RCPVD2.BackColor = System.Drawing.Color.Transparent
        Me.RCPVD2.Caption = "Peripheral vascular disease"
        Me.RCPVD2.Description = "Peripheral vascular disease"
        Me.RCPVD2.EpisodeType = Nothing
        Me.RCPVD2.EpisodeTypeFlag = False
        Me.RCPVD2.Extension = Nothing
        Me.RCPVD2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPVD2.HiddenExt = ""
        Me.RCPVD2.LabelStatus = Nothing
        Me.RCPVD2.Location = New System.Drawing.Point(6, 56)
        Me.RCPVD2.Name = "RCPVD2"
        Me.RCPVD2.Priority = CType(2, Short)
        Me.RCPVD2.QualifierType = Nothing
        Me.RCPVD2.QualifierValue = Nothing
        Me.RCPVD2.RCtermID = "00lZd"
        Me.RCPVD2.RCtermIDE = "000000"
        Me.RCPVD2.ReadCode = "G73z."
        Me.RCPVD2.SetToolTip = Nothing
        Me.RCPVD2.Size = New System.Drawing.Size(209, 20)
        Me.RCPVD2.StartDate = New Date(CType(0, Long))
        Me.RCPVD2.TabIndex = 4
        Me.RCPVD2.Units = Nothing
        Me.RCPVD2.Value = CType(0, Short)
        Me.RCPVD2.Visibility = True
        Me.RCPVD2.vText = ""
        Me.RCPVD2.vTextStatus = True
        '
        'RCUlcer
        '
        Me.RCUlcer.BackColor = System.Drawing.Color.Transparent
        Me.RCUlcer.Caption = "Foot ulcer"
        Me.RCUlcer.Description = "Foot ulcer"
        Me.RCUlcer.EpisodeType = Nothing
        Me.RCUlcer.EpisodeTypeFlag = False
        Me.RCUlcer.Extension = Nothing
        Me.RCUlcer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCUlcer.HiddenExt = ""
        Me.RCUlcer.LabelStatus = Nothing
        Me.RCUlcer.Location = New System.Drawing.Point(6, 30)
        Me.RCUlcer.Name = "RCUlcer"
        Me.RCUlcer.Priority = CType(2, Short)
        Me.RCUlcer.QualifierType = Nothing
        Me.RCUlcer.QualifierValue = Nothing
        Me.RCUlcer.RCtermID = "11nLr"
        Me.RCUlcer.RCtermIDE = "M271-1"
        Me.RCUlcer.ReadCode = "M271.11"
        Me.RCUlcer.SetToolTip = Nothing
        Me.RCUlcer.Size = New System.Drawing.Size(209, 20)
        Me.RCUlcer.StartDate = New Date(CType(0, Long))
        Me.RCUlcer.TabIndex = 0
        Me.RCUlcer.Units = Nothing
        Me.RCUlcer.Value = CType(0, Short)
        Me.RCUlcer.Visibility = True
        Me.RCUlcer.vText = ""
        Me.RCUlcer.vTextStatus = True
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.BtnEyes)
        Me.TabPage18.Controls.Add(Me.GroupBox38)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(615, 580)
        Me.TabPage18.TabIndex = 17
        Me.TabPage18.Text = "Complications - Eyes"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'BtnEyes
        '
        Me.BtnEyes.Location = New System.Drawing.Point(209, 212)
        Me.BtnEyes.Name = "BtnEyes"
        Me.BtnEyes.Size = New System.Drawing.Size(196, 23)
        Me.BtnEyes.TabIndex = 10
        Me.BtnEyes.Text = "Show historical data for this screen"
        Me.BtnEyes.UseVisualStyleBackColor = True
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.RcCBlind)
        Me.GroupBox38.Controls.Add(Me.Label18)
        Me.GroupBox38.Controls.Add(Me.Label16)
        Me.GroupBox38.Controls.Add(Me.RCBRetinopathy)
        Me.GroupBox38.Controls.Add(Me.RCPRetinopathy)
        Me.GroupBox38.Controls.Add(Me.RCDRetinopathy)
        Me.GroupBox38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox38.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(582, 178)
        Me.GroupBox38.TabIndex = 9
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Use the 'i' button to change all dates to date of clinical events or date of diag" & _
            "nosis."
        '
        'RcCBlind
        '
        Me.RcCBlind.BackColor = System.Drawing.Color.Transparent
        Me.RcCBlind.Caption = Nothing
        Me.RcCBlind.Description = Nothing
        Me.RcCBlind.EpisodeType = Nothing
        Me.RcCBlind.EpisodeTypeFlag = False
        Me.RcCBlind.Extension = Nothing
        Me.RcCBlind.HiddenExtension = Nothing
        Me.RcCBlind.LabelStatus = Nothing
        Me.RcCBlind.Location = New System.Drawing.Point(125, 45)
        Me.RcCBlind.Name = "RcCBlind"
        Me.RcCBlind.Priority = CType(0, Short)
        Me.RcCBlind.RCtermID = Nothing
        Me.RcCBlind.RCtermIDE = Nothing
        Me.RcCBlind.ReadCode = Nothing
        Me.RcCBlind.SetToolTip = Nothing
        Me.RcCBlind.Size = New System.Drawing.Size(237, 22)
        Me.RcCBlind.StartDate = New Date(CType(0, Long))
        Me.RcCBlind.TabIndex = 10
        Me.RcCBlind.Tag = "Blindness both eyes"
        Me.RcCBlind.Value = CType(0, Short)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(23, 49)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(108, 14)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Blindness both eyes:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(142, 28)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(174, 14)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "Please indicate cause of blindness"
        '
        'RCBRetinopathy
        '
        Me.RCBRetinopathy.BackColor = System.Drawing.Color.Transparent
        Me.RCBRetinopathy.Caption = "Background retinopathy"
        Me.RCBRetinopathy.Description = "Background retinopathy"
        Me.RCBRetinopathy.EpisodeType = Nothing
        Me.RCBRetinopathy.EpisodeTypeFlag = False
        Me.RCBRetinopathy.Extension = Nothing
        Me.RCBRetinopathy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBRetinopathy.HiddenExt = ""
        Me.RCBRetinopathy.LabelStatus = Nothing
        Me.RCBRetinopathy.Location = New System.Drawing.Point(6, 115)
        Me.RCBRetinopathy.Name = "RCBRetinopathy"
        Me.RCBRetinopathy.Priority = CType(2, Short)
        Me.RCBRetinopathy.QualifierType = Nothing
        Me.RCBRetinopathy.QualifierValue = Nothing
        Me.RCBRetinopathy.RCtermID = "00kxD"
        Me.RCBRetinopathy.RCtermIDE = "000000"
        Me.RCBRetinopathy.ReadCode = "F421."
        Me.RCBRetinopathy.SetToolTip = Nothing
        Me.RCBRetinopathy.Size = New System.Drawing.Size(209, 20)
        Me.RCBRetinopathy.StartDate = New Date(CType(0, Long))
        Me.RCBRetinopathy.TabIndex = 6
        Me.RCBRetinopathy.Units = Nothing
        Me.RCBRetinopathy.Value = CType(0, Short)
        Me.RCBRetinopathy.Visibility = True
        Me.RCBRetinopathy.vText = ""
        Me.RCBRetinopathy.vTextStatus = True
        '
        'RCPRetinopathy
        '
        Me.RCPRetinopathy.BackColor = System.Drawing.Color.Transparent
        Me.RCPRetinopathy.Caption = "Preproliferative diabetic retinopathy"
        Me.RCPRetinopathy.Description = "Preproliferative diabetic retinopathy"
        Me.RCPRetinopathy.EpisodeType = Nothing
        Me.RCPRetinopathy.EpisodeTypeFlag = False
        Me.RCPRetinopathy.Extension = Nothing
        Me.RCPRetinopathy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPRetinopathy.HiddenExt = ""
        Me.RCPRetinopathy.LabelStatus = Nothing
        Me.RCPRetinopathy.Location = New System.Drawing.Point(6, 141)
        Me.RCPRetinopathy.Name = "RCPRetinopathy"
        Me.RCPRetinopathy.Priority = CType(2, Short)
        Me.RCPRetinopathy.QualifierType = Nothing
        Me.RCPRetinopathy.QualifierValue = Nothing
        Me.RCPRetinopathy.RCtermID = "00kxA"
        Me.RCPRetinopathy.RCtermIDE = "000000"
        Me.RCPRetinopathy.ReadCode = "F4202"
        Me.RCPRetinopathy.SetToolTip = Nothing
        Me.RCPRetinopathy.Size = New System.Drawing.Size(209, 20)
        Me.RCPRetinopathy.StartDate = New Date(CType(0, Long))
        Me.RCPRetinopathy.TabIndex = 5
        Me.RCPRetinopathy.Units = Nothing
        Me.RCPRetinopathy.Value = CType(0, Short)
        Me.RCPRetinopathy.Visibility = True
        Me.RCPRetinopathy.vText = ""
        Me.RCPRetinopathy.vTextStatus = True
        '
        'RCDRetinopathy
        '
        Me.RCDRetinopathy.BackColor = System.Drawing.Color.Transparent
        Me.RCDRetinopathy.Caption = "Diabetic retinopathy"
        Me.RCDRetinopathy.Description = "Diabetic retinopathy"
        Me.RCDRetinopathy.EpisodeType = Nothing
        Me.RCDRetinopathy.EpisodeTypeFlag = False
        Me.RCDRetinopathy.Extension = Nothing
        Me.RCDRetinopathy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDRetinopathy.HiddenExt = ""
        Me.RCDRetinopathy.LabelStatus = Nothing
        Me.RCDRetinopathy.Location = New System.Drawing.Point(6, 89)
        Me.RCDRetinopathy.Name = "RCDRetinopathy"
        Me.RCDRetinopathy.Priority = CType(2, Short)
        Me.RCDRetinopathy.QualifierType = Nothing
        Me.RCDRetinopathy.QualifierValue = Nothing
        Me.RCDRetinopathy.RCtermID = "00kx7"
        Me.RCDRetinopathy.RCtermIDE = "000000"
        Me.RCDRetinopathy.ReadCode = "F420."
        Me.RCDRetinopathy.SetToolTip = Nothing
        Me.RCDRetinopathy.Size = New System.Drawing.Size(209, 20)
        Me.RCDRetinopathy.StartDate = New Date(CType(0, Long))
        Me.RCDRetinopathy.TabIndex = 4
        Me.RCDRetinopathy.Units = Nothing
        Me.RCDRetinopathy.Value = CType(0, Short)
        Me.RCDRetinopathy.Visibility = True
        Me.RCDRetinopathy.vText = ""
        Me.RCDRetinopathy.vTextStatus = True
        '
        'Histgrid
        '
        Me.Histgrid.AllowUserToAddRows = False
        Me.Histgrid.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Histgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Histgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Histgrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StartDate, Me.Description, Me.Comments})
        Me.Histgrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.Histgrid.Location = New System.Drawing.Point(16, 16)
        Me.Histgrid.MultiSelect = False
        Me.Histgrid.Name = "Histgrid"
        Me.Histgrid.ReadOnly = True
        Me.Histgrid.RowTemplate.Height = 18
        Me.Histgrid.ShowEditingIcon = False
        Me.Histgrid.Size = New System.Drawing.Size(584, 460)
        Me.Histgrid.TabIndex = 58
        '
        'StartDate
        '
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.StartDate.DefaultCellStyle = DataGridViewCellStyle2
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
        'BPChart
        '
        Me.BPChart.DataSource = Nothing
        Me.BPChart.Location = New System.Drawing.Point(1, 0)
        Me.BPChart.Name = "BPChart"
        Me.BPChart.OcxState = CType(resources.GetObject("BPChart.OcxState"), System.Windows.Forms.AxHost.State)
        Me.BPChart.Size = New System.Drawing.Size(616, 213)
        Me.BPChart.TabIndex = 0
        '
        'HbA1cChart
        '
        Me.HbA1cChart.DataSource = Nothing
        Me.HbA1cChart.Location = New System.Drawing.Point(1, 204)
        Me.HbA1cChart.Name = "HbA1cChart"
        Me.HbA1cChart.OcxState = CType(resources.GetObject("HbA1cChart.OcxState"), System.Windows.Forms.AxHost.State)
        Me.HbA1cChart.Size = New System.Drawing.Size(616, 149)
        Me.HbA1cChart.TabIndex = 1
        '
        'CholesterolChart
        '
        Me.CholesterolChart.DataSource = Nothing
        Me.CholesterolChart.Location = New System.Drawing.Point(1, 345)
        Me.CholesterolChart.Name = "CholesterolChart"
        Me.CholesterolChart.OcxState = CType(resources.GetObject("CholesterolChart.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CholesterolChart.Size = New System.Drawing.Size(616, 151)
        Me.CholesterolChart.TabIndex = 2
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(95, 6)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(425, 14)
        Me.Label76.TabIndex = 3
        Me.Label76.Text = "Target systolic and diastolic should be below or equal to 140/80 respectively"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(60, 210)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(495, 14)
        Me.Label77.TabIndex = 4
        Me.Label77.Text = "Target HbA1c should be below or equal to 59mmol/mol (only '42W5.' results shown h" & _
            "ere)"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(145, 351)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(324, 14)
        Me.Label78.TabIndex = 5
        Me.Label78.Text = "Target Cholesterol should be below or equal to 5.0mmol/l"
        '
        'Diabetes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 653)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Diabetes"
        Me.Text = "Diabetes"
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
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        CType(Me.HistGridX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BPChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HbA1cChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CholesterolChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
