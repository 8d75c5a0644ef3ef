Partial Public Class Diabetes
    Inherits RenneRio.FrmBlank

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'RCRSAbnormal
        '
        Me.RCRSAbnormal.BackColor = System.Drawing.Color.Transparent
        Me.RCRSAbnormal.Caption = "10g monofilament sensation R abnormal "
        Me.RCRSAbnormal.Description = "10g monofilament sensation R abnormal "
        Me.RCRSAbnormal.EpisodeType = Nothing
        Me.RCRSAbnormal.EpisodeTypeFlag = False
        Me.RCRSAbnormal.Extension = Nothing
        Me.RCRSAbnormal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRSAbnormal.HiddenExt = ""
        Me.RCRSAbnormal.LabelStatus = Nothing
        Me.RCRSAbnormal.Location = New System.Drawing.Point(305, 51)
        Me.RCRSAbnormal.Name = "RCRSAbnormal"
        Me.RCRSAbnormal.Priority = CType(2, Short)
        Me.RCRSAbnormal.QualifierType = Nothing
        Me.RCRSAbnormal.QualifierValue = Nothing
        Me.RCRSAbnormal.RCtermID = "Yal90"
        Me.RCRSAbnormal.RCtermIDE = "000000"
        Me.RCRSAbnormal.ReadCode = "29B9."
        Me.RCRSAbnormal.SetToolTip = Nothing
        Me.RCRSAbnormal.Size = New System.Drawing.Size(255, 20)
        Me.RCRSAbnormal.StartDate = New Date(CType(0, Long))
        Me.RCRSAbnormal.TabIndex = 3
        Me.RCRSAbnormal.Units = Nothing
        Me.RCRSAbnormal.Value = CType(0, Short)
        Me.RCRSAbnormal.Visibility = True
        Me.RCRSAbnormal.vText = ""
        Me.RCRSAbnormal.vTextStatus = True
        '
        'RCRSNormal
        '
        Me.RCRSNormal.BackColor = System.Drawing.Color.Transparent
        Me.RCRSNormal.Caption = "10g monofilament sensation R normal "
        Me.RCRSNormal.Description = "10g monofilament sensation R normal "
        Me.RCRSNormal.EpisodeType = Nothing
        Me.RCRSNormal.EpisodeTypeFlag = False
        Me.RCRSNormal.Extension = Nothing
        Me.RCRSNormal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRSNormal.HiddenExt = ""
        Me.RCRSNormal.LabelStatus = Nothing
        Me.RCRSNormal.Location = New System.Drawing.Point(305, 25)
        Me.RCRSNormal.Name = "RCRSNormal"
        Me.RCRSNormal.Priority = CType(2, Short)
        Me.RCRSNormal.QualifierType = Nothing
        Me.RCRSNormal.QualifierValue = Nothing
        Me.RCRSNormal.RCtermID = "Yal92"
        Me.RCRSNormal.RCtermIDE = "000000"
        Me.RCRSNormal.ReadCode = "29BB."
        Me.RCRSNormal.SetToolTip = Nothing
        Me.RCRSNormal.Size = New System.Drawing.Size(255, 20)
        Me.RCRSNormal.StartDate = New Date(CType(0, Long))
        Me.RCRSNormal.TabIndex = 2
        Me.RCRSNormal.Units = Nothing
        Me.RCRSNormal.Value = CType(0, Short)
        Me.RCRSNormal.Visibility = True
        Me.RCRSNormal.vText = ""
        Me.RCRSNormal.vTextStatus = True
        '
        'RCLSAbnormal
        '
        Me.RCLSAbnormal.BackColor = System.Drawing.Color.Transparent
        Me.RCLSAbnormal.Caption = "10g monofilament sensation L abnormal "
        Me.RCLSAbnormal.Description = "10g monofilament sensation L abnormal "
        Me.RCLSAbnormal.EpisodeType = Nothing
        Me.RCLSAbnormal.EpisodeTypeFlag = False
        Me.RCLSAbnormal.Extension = Nothing
        Me.RCLSAbnormal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLSAbnormal.HiddenExt = ""
        Me.RCLSAbnormal.LabelStatus = Nothing
        Me.RCLSAbnormal.Location = New System.Drawing.Point(6, 51)
        Me.RCLSAbnormal.Name = "RCLSAbnormal"
        Me.RCLSAbnormal.Priority = CType(2, Short)
        Me.RCLSAbnormal.QualifierType = Nothing
        Me.RCLSAbnormal.QualifierValue = Nothing
        Me.RCLSAbnormal.RCtermID = "Yal91"
        Me.RCLSAbnormal.RCtermIDE = "000000"
        Me.RCLSAbnormal.ReadCode = "29BA."
        Me.RCLSAbnormal.SetToolTip = Nothing
        Me.RCLSAbnormal.Size = New System.Drawing.Size(255, 20)
        Me.RCLSAbnormal.StartDate = New Date(CType(0, Long))
        Me.RCLSAbnormal.TabIndex = 1
        Me.RCLSAbnormal.Units = Nothing
        Me.RCLSAbnormal.Value = CType(0, Short)
        Me.RCLSAbnormal.Visibility = True
        Me.RCLSAbnormal.vText = ""
        Me.RCLSAbnormal.vTextStatus = True
        '
        'RCLSNormal
        '
        Me.RCLSNormal.BackColor = System.Drawing.Color.Transparent
        Me.RCLSNormal.Caption = "10g monofilament sensation L normal "
        Me.RCLSNormal.Description = "10g monofilament sensation L normal "
        Me.RCLSNormal.EpisodeType = Nothing
        Me.RCLSNormal.EpisodeTypeFlag = False
        Me.RCLSNormal.Extension = Nothing
        Me.RCLSNormal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLSNormal.HiddenExt = ""
        Me.RCLSNormal.LabelStatus = Nothing
        Me.RCLSNormal.Location = New System.Drawing.Point(6, 25)
        Me.RCLSNormal.Name = "RCLSNormal"
        Me.RCLSNormal.Priority = CType(2, Short)
        Me.RCLSNormal.QualifierType = Nothing
        Me.RCLSNormal.QualifierValue = Nothing
        Me.RCLSNormal.RCtermID = "Yal93"
        Me.RCLSNormal.RCtermIDE = "000000"
        Me.RCLSNormal.ReadCode = "29BC."
        Me.RCLSNormal.SetToolTip = Nothing
        Me.RCLSNormal.Size = New System.Drawing.Size(255, 20)
        Me.RCLSNormal.StartDate = New Date(CType(0, Long))
        Me.RCLSNormal.TabIndex = 0
        Me.RCLSNormal.Units = Nothing
        Me.RCLSNormal.Value = CType(0, Short)
        Me.RCLSNormal.Visibility = True
        Me.RCLSNormal.vText = ""
        Me.RCLSNormal.vTextStatus = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label35)
        Me.GroupBox11.Controls.Add(Me.Label34)
        Me.GroupBox11.Controls.Add(Me.Label33)
        Me.GroupBox11.Controls.Add(Me.Label32)
        Me.GroupBox11.Controls.Add(Me.RCRPAbsent)
        Me.GroupBox11.Controls.Add(Me.RCRPPresent)
        Me.GroupBox11.Controls.Add(Me.RCLPAbsent)
        Me.GroupBox11.Controls.Add(Me.RCLPPresent)
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(16, 87)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(582, 87)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Pulses"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Yellow
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Red
        Me.Label35.Location = New System.Drawing.Point(561, 53)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(17, 16)
        Me.Label35.TabIndex = 12
        Me.Label35.Text = "C"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Yellow
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Red
        Me.Label34.Location = New System.Drawing.Point(561, 27)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(17, 16)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "C"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Yellow
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Red
        Me.Label33.Location = New System.Drawing.Point(263, 53)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(17, 16)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "C"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Yellow
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Red
        Me.Label32.Location = New System.Drawing.Point(263, 27)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(17, 16)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "C"
        '
        'RCRPAbsent
        '
        Me.RCRPAbsent.BackColor = System.Drawing.Color.Transparent
        Me.RCRPAbsent.Caption = "Right foot pulses - both absent"
        Me.RCRPAbsent.Description = "Right foot pulses absent"
        Me.RCRPAbsent.EpisodeType = Nothing
        Me.RCRPAbsent.EpisodeTypeFlag = False
        Me.RCRPAbsent.Extension = Nothing
        Me.RCRPAbsent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRPAbsent.HiddenExt = ""
        Me.RCRPAbsent.LabelStatus = Nothing
        Me.RCRPAbsent.Location = New System.Drawing.Point(305, 50)
        Me.RCRPAbsent.Name = "RCRPAbsent"
        Me.RCRPAbsent.Priority = CType(2, Short)
        Me.RCRPAbsent.QualifierType = Nothing
        Me.RCRPAbsent.QualifierValue = Nothing
        Me.RCRPAbsent.RCtermID = "00cpA"
        Me.RCRPAbsent.RCtermIDE = "000000"
        Me.RCRPAbsent.ReadCode = "24EA."
        Me.RCRPAbsent.SetToolTip = Nothing
        Me.RCRPAbsent.Size = New System.Drawing.Size(255, 20)
        Me.RCRPAbsent.StartDate = New Date(CType(0, Long))
        Me.RCRPAbsent.TabIndex = 3
        Me.RCRPAbsent.Units = Nothing
        Me.RCRPAbsent.Value = CType(0, Short)
        Me.RCRPAbsent.Visibility = True
        Me.RCRPAbsent.vText = ""
        Me.RCRPAbsent.vTextStatus = True
        '
        'RCRPPresent
        '
        Me.RCRPPresent.BackColor = System.Drawing.Color.Transparent
        Me.RCRPPresent.Caption = "Right foot pulses - either present"
        Me.RCRPPresent.Description = "Right foot pulses present"
        Me.RCRPPresent.EpisodeType = Nothing
        Me.RCRPPresent.EpisodeTypeFlag = False
        Me.RCRPPresent.Extension = Nothing
        Me.RCRPPresent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRPPresent.HiddenExt = ""
        Me.RCRPPresent.LabelStatus = Nothing
        Me.RCRPPresent.Location = New System.Drawing.Point(305, 24)
        Me.RCRPPresent.Name = "RCRPPresent"
        Me.RCRPPresent.Priority = CType(2, Short)
        Me.RCRPPresent.QualifierType = Nothing
        Me.RCRPPresent.QualifierValue = Nothing
        Me.RCRPPresent.RCtermID = "YakrQ"
        Me.RCRPPresent.RCtermIDE = "000000"
        Me.RCRPPresent.ReadCode = "24EB."
        Me.RCRPPresent.SetToolTip = Nothing
        Me.RCRPPresent.Size = New System.Drawing.Size(255, 20)
        Me.RCRPPresent.StartDate = New Date(CType(0, Long))
        Me.RCRPPresent.TabIndex = 2
        Me.RCRPPresent.Units = Nothing
        Me.RCRPPresent.Value = CType(0, Short)
        Me.RCRPPresent.Visibility = True
        Me.RCRPPresent.vText = ""
        Me.RCRPPresent.vTextStatus = True
        '
        'RCLPAbsent
        '
        Me.RCLPAbsent.BackColor = System.Drawing.Color.Transparent
        Me.RCLPAbsent.Caption = "Left foot pulses - both absent"
        Me.RCLPAbsent.Description = "Left foot pulses absent"
        Me.RCLPAbsent.EpisodeType = Nothing
        Me.RCLPAbsent.EpisodeTypeFlag = False
        Me.RCLPAbsent.Extension = Nothing
        Me.RCLPAbsent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLPAbsent.HiddenExt = ""
        Me.RCLPAbsent.LabelStatus = Nothing
        Me.RCLPAbsent.Location = New System.Drawing.Point(6, 50)
        Me.RCLPAbsent.Name = "RCLPAbsent"
        Me.RCLPAbsent.Priority = CType(2, Short)
        Me.RCLPAbsent.QualifierType = Nothing
        Me.RCLPAbsent.QualifierValue = Nothing
        Me.RCLPAbsent.RCtermID = "00cpM"
        Me.RCLPAbsent.RCtermIDE = "000000"
        Me.RCLPAbsent.ReadCode = "24FA."
        Me.RCLPAbsent.SetToolTip = Nothing
        Me.RCLPAbsent.Size = New System.Drawing.Size(255, 20)
        Me.RCLPAbsent.StartDate = New Date(CType(0, Long))
        Me.RCLPAbsent.TabIndex = 1
        Me.RCLPAbsent.Units = Nothing
        Me.RCLPAbsent.Value = CType(0, Short)
        Me.RCLPAbsent.Visibility = True
        Me.RCLPAbsent.vText = ""
        Me.RCLPAbsent.vTextStatus = True
        '
        'RCLPPresent
        '
        Me.RCLPPresent.BackColor = System.Drawing.Color.Transparent
        Me.RCLPPresent.Caption = "Left foot pulses - either present"
        Me.RCLPPresent.Description = "Left foot pulses present"
        Me.RCLPPresent.EpisodeType = Nothing
        Me.RCLPPresent.EpisodeTypeFlag = False
        Me.RCLPPresent.Extension = Nothing
        Me.RCLPPresent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLPPresent.HiddenExt = ""
        Me.RCLPPresent.LabelStatus = Nothing
        Me.RCLPPresent.Location = New System.Drawing.Point(6, 24)
        Me.RCLPPresent.Name = "RCLPPresent"
        Me.RCLPPresent.Priority = CType(2, Short)
        Me.RCLPPresent.QualifierType = Nothing
        Me.RCLPPresent.QualifierValue = Nothing
        Me.RCLPPresent.RCtermID = "YakrP"
        Me.RCLPPresent.RCtermIDE = "000000"
        Me.RCLPPresent.ReadCode = "24FB."
        Me.RCLPPresent.SetToolTip = Nothing
        Me.RCLPPresent.Size = New System.Drawing.Size(255, 20)
        Me.RCLPPresent.StartDate = New Date(CType(0, Long))
        Me.RCLPPresent.TabIndex = 0
        Me.RCLPPresent.Units = Nothing
        Me.RCLPPresent.Value = CType(0, Short)
        Me.RCLPPresent.Visibility = True
        Me.RCLPPresent.vText = ""
        Me.RCLPPresent.vTextStatus = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.BtnStatins)
        Me.TabPage8.Controls.Add(Me.BtnBlood)
        Me.TabPage8.Controls.Add(Me.GroupBox20)
        Me.TabPage8.Controls.Add(Me.GroupBox19)
        Me.TabPage8.Controls.Add(Me.GroupBox16)
        Me.TabPage8.Controls.Add(Me.GroupBox15)
        Me.TabPage8.Controls.Add(Me.GroupBox14)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(615, 580)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "HbA1c, eGFR and Cholesterol"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'BtnStatins
        '
        Me.BtnStatins.Location = New System.Drawing.Point(332, 407)
        Me.BtnStatins.Name = "BtnStatins"
        Me.BtnStatins.Size = New System.Drawing.Size(196, 23)
        Me.BtnStatins.TabIndex = 14
        Me.BtnStatins.Text = "Show Statin scripts"
        Me.BtnStatins.UseVisualStyleBackColor = True
        '
        'BtnBlood
        '
        Me.BtnBlood.Location = New System.Drawing.Point(92, 407)
        Me.BtnBlood.Name = "BtnBlood"
        Me.BtnBlood.Size = New System.Drawing.Size(196, 23)
        Me.BtnBlood.TabIndex = 9
        Me.BtnBlood.Text = "Show historical data for this screen"
        Me.BtnBlood.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label7)
        Me.GroupBox20.Controls.Add(Me.TxtSample)
        Me.GroupBox20.Controls.Add(Me.RCSample)
        Me.GroupBox20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox20.Location = New System.Drawing.Point(16, 324)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(582, 65)
        Me.GroupBox20.TabIndex = 8
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Other Bloods"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(221, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 14)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Additional information:"
        '
        'TxtSample
        '
        Me.TxtSample.Location = New System.Drawing.Point(221, 32)
        Me.TxtSample.Name = "TxtSample"
        Me.TxtSample.Size = New System.Drawing.Size(334, 20)
        Me.TxtSample.TabIndex = 1
        '
        'RCSample
        '
        Me.RCSample.BackColor = System.Drawing.Color.Transparent
        Me.RCSample.Caption = "Sample sent to lab for test"
        Me.RCSample.Description = "Sample sent to lab for test"
        Me.RCSample.EpisodeType = Nothing
        Me.RCSample.EpisodeTypeFlag = False
        Me.RCSample.Extension = Nothing
        Me.RCSample.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSample.HiddenExt = ""
        Me.RCSample.LabelStatus = Nothing
        Me.RCSample.Location = New System.Drawing.Point(6, 32)
        Me.RCSample.Name = "RCSample"
        Me.RCSample.Priority = CType(2, Short)
        Me.RCSample.QualifierType = Nothing
        Me.RCSample.QualifierValue = Nothing
        Me.RCSample.RCtermID = "00dRO"
        Me.RCSample.RCtermIDE = "000000"
        Me.RCSample.ReadCode = "414.."
        Me.RCSample.SetToolTip = Nothing
        Me.RCSample.Size = New System.Drawing.Size(209, 20)
        Me.RCSample.StartDate = New Date(CType(0, Long))
        Me.RCSample.TabIndex = 0
        Me.RCSample.Units = Nothing
        Me.RCSample.Value = CType(0, Short)
        Me.RCSample.Visibility = True
        Me.RCSample.vText = ""
        Me.RCSample.vTextStatus = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label48)
        Me.GroupBox19.Controls.Add(Me.Label47)
        Me.GroupBox19.Controls.Add(Me.Label46)
        Me.GroupBox19.Controls.Add(Me.Label45)
        Me.GroupBox19.Controls.Add(Me.Label44)
        Me.GroupBox19.Controls.Add(Me.RCMaxLipids)
        Me.GroupBox19.Controls.Add(Me.RCSDeclined)
        Me.GroupBox19.Controls.Add(Me.RCSTolerated)
        Me.GroupBox19.Controls.Add(Me.RCSAdverse)
        Me.GroupBox19.Controls.Add(Me.RCSContra)
        Me.GroupBox19.Controls.Add(Me.RCSNotInd)
        Me.GroupBox19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox19.Location = New System.Drawing.Point(16, 205)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(582, 107)
        Me.GroupBox19.TabIndex = 7
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Statin Status"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Yellow
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Red
        Me.Label48.Location = New System.Drawing.Point(557, 78)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(17, 16)
        Me.Label48.TabIndex = 13
        Me.Label48.Text = "C"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Yellow
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Red
        Me.Label47.Location = New System.Drawing.Point(557, 52)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(17, 16)
        Me.Label47.TabIndex = 12
        Me.Label47.Text = "C"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Yellow
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(216, 78)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(17, 16)
        Me.Label46.TabIndex = 11
        Me.Label46.Text = "C"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Yellow
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(216, 52)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(17, 16)
        Me.Label45.TabIndex = 10
        Me.Label45.Text = "C"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Yellow
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Red
        Me.Label44.Location = New System.Drawing.Point(216, 26)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(17, 16)
        Me.Label44.TabIndex = 9
        Me.Label44.Text = "C"
        '
        'RCMaxLipids
        '
        Me.RCMaxLipids.BackColor = System.Drawing.Color.Transparent
        Me.RCMaxLipids.Caption = "Maximal tolerated lipid lowering therapy"
        Me.RCMaxLipids.Description = "Maximal tolerated lipid lowering therapy"
        Me.RCMaxLipids.EpisodeType = Nothing
        Me.RCMaxLipids.EpisodeTypeFlag = False
        Me.RCMaxLipids.Extension = Nothing
        Me.RCMaxLipids.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMaxLipids.HiddenExt = ""
        Me.RCMaxLipids.LabelStatus = Nothing
        Me.RCMaxLipids.Location = New System.Drawing.Point(300, 75)
        Me.RCMaxLipids.Name = "RCMaxLipids"
        Me.RCMaxLipids.Priority = CType(2, Short)
        Me.RCMaxLipids.QualifierType = Nothing
        Me.RCMaxLipids.QualifierValue = Nothing
        Me.RCMaxLipids.RCtermID = "Yam29"
        Me.RCMaxLipids.RCtermIDE = "000000"
        Me.RCMaxLipids.ReadCode = "8BL1."
        Me.RCMaxLipids.SetToolTip = Nothing
        Me.RCMaxLipids.Size = New System.Drawing.Size(255, 20)
        Me.RCMaxLipids.StartDate = New Date(CType(0, Long))
        Me.RCMaxLipids.TabIndex = 5
        Me.RCMaxLipids.Units = Nothing
        Me.RCMaxLipids.Value = CType(0, Short)
        Me.RCMaxLipids.Visibility = True
        Me.RCMaxLipids.vText = ""
        Me.RCMaxLipids.vTextStatus = True
        '
        'RCSDeclined
        '
        Me.RCSDeclined.BackColor = System.Drawing.Color.Transparent
        Me.RCSDeclined.Caption = "Statin declined"
        Me.RCSDeclined.Description = "Statin declined"
        Me.RCSDeclined.EpisodeType = Nothing
        Me.RCSDeclined.EpisodeTypeFlag = False
        Me.RCSDeclined.Extension = Nothing
        Me.RCSDeclined.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSDeclined.HiddenExt = ""
        Me.RCSDeclined.LabelStatus = Nothing
        Me.RCSDeclined.Location = New System.Drawing.Point(6, 75)
        Me.RCSDeclined.Name = "RCSDeclined"
        Me.RCSDeclined.Priority = CType(2, Short)
        Me.RCSDeclined.QualifierType = Nothing
        Me.RCSDeclined.QualifierValue = Nothing
        Me.RCSDeclined.RCtermID = "YakhC"
        Me.RCSDeclined.RCtermIDE = "000000"
        Me.RCSDeclined.ReadCode = "8I3C."
        Me.RCSDeclined.SetToolTip = Nothing
        Me.RCSDeclined.Size = New System.Drawing.Size(209, 20)
        Me.RCSDeclined.StartDate = New Date(CType(0, Long))
        Me.RCSDeclined.TabIndex = 4
        Me.RCSDeclined.Units = Nothing
        Me.RCSDeclined.Value = CType(0, Short)
        Me.RCSDeclined.Visibility = True
        Me.RCSDeclined.vText = ""
        Me.RCSDeclined.vTextStatus = True
        '
        'RCSTolerated
        '
        Me.RCSTolerated.BackColor = System.Drawing.Color.Transparent
        Me.RCSTolerated.Caption = "Statin not tolerated"
        Me.RCSTolerated.Description = "Statin not tolerated"
        Me.RCSTolerated.EpisodeType = Nothing
        Me.RCSTolerated.EpisodeTypeFlag = False
        Me.RCSTolerated.Extension = Nothing
        Me.RCSTolerated.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSTolerated.HiddenExt = ""
        Me.RCSTolerated.LabelStatus = Nothing
        Me.RCSTolerated.Location = New System.Drawing.Point(300, 49)
        Me.RCSTolerated.Name = "RCSTolerated"
        Me.RCSTolerated.Priority = CType(2, Short)
        Me.RCSTolerated.QualifierType = Nothing
        Me.RCSTolerated.QualifierValue = Nothing
        Me.RCSTolerated.RCtermID = "Yamdh"
        Me.RCSTolerated.RCtermIDE = "000000"
        Me.RCSTolerated.ReadCode = "8I76."
        Me.RCSTolerated.SetToolTip = Nothing
        Me.RCSTolerated.Size = New System.Drawing.Size(255, 20)
        Me.RCSTolerated.StartDate = New Date(CType(0, Long))
        Me.RCSTolerated.TabIndex = 3
        Me.RCSTolerated.Units = Nothing
        Me.RCSTolerated.Value = CType(0, Short)
        Me.RCSTolerated.Visibility = True
        Me.RCSTolerated.vText = ""
        Me.RCSTolerated.vTextStatus = True
        '
        'RCSAdverse
        '
        Me.RCSAdverse.BackColor = System.Drawing.Color.Transparent
        Me.RCSAdverse.Caption = "Statin causing adverse effect in therapy"
        Me.RCSAdverse.Description = "Statin causing adverse effect in therapy"
        Me.RCSAdverse.EpisodeType = Nothing
        Me.RCSAdverse.EpisodeTypeFlag = False
        Me.RCSAdverse.Extension = Nothing
        Me.RCSAdverse.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSAdverse.HiddenExt = ""
        Me.RCSAdverse.LabelStatus = Nothing
        Me.RCSAdverse.Location = New System.Drawing.Point(300, 23)
        Me.RCSAdverse.Name = "RCSAdverse"
        Me.RCSAdverse.Priority = CType(2, Short)
        Me.RCSAdverse.QualifierType = Nothing
        Me.RCSAdverse.QualifierValue = Nothing
        Me.RCSAdverse.RCtermID = "Yalax"
        Me.RCSAdverse.RCtermIDE = "000000"
        Me.RCSAdverse.ReadCode = "U60CA"
        Me.RCSAdverse.SetToolTip = Nothing
        Me.RCSAdverse.Size = New System.Drawing.Size(255, 20)
        Me.RCSAdverse.StartDate = New Date(CType(0, Long))
        Me.RCSAdverse.TabIndex = 2
        Me.RCSAdverse.Units = Nothing
        Me.RCSAdverse.Value = CType(0, Short)
        Me.RCSAdverse.Visibility = True
        Me.RCSAdverse.vText = ""
        Me.RCSAdverse.vTextStatus = True
        '
        'RCSContra
        '
        Me.RCSContra.BackColor = System.Drawing.Color.Transparent
        Me.RCSContra.Caption = "Statin contraindicated"
        Me.RCSContra.Description = "Statin contraindicated"
        Me.RCSContra.EpisodeType = Nothing
        Me.RCSContra.EpisodeTypeFlag = False
        Me.RCSContra.Extension = Nothing
        Me.RCSContra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSContra.HiddenExt = ""
        Me.RCSContra.LabelStatus = Nothing
        Me.RCSContra.Location = New System.Drawing.Point(6, 49)
        Me.RCSContra.Name = "RCSContra"
        Me.RCSContra.Priority = CType(2, Short)
        Me.RCSContra.QualifierType = Nothing
        Me.RCSContra.QualifierValue = Nothing
        Me.RCSContra.RCtermID = "YahJ0"
        Me.RCSContra.RCtermIDE = "000000"
        Me.RCSContra.ReadCode = "8I27."
        Me.RCSContra.SetToolTip = Nothing
        Me.RCSContra.Size = New System.Drawing.Size(209, 20)
        Me.RCSContra.StartDate = New Date(CType(0, Long))
        Me.RCSContra.TabIndex = 1
        Me.RCSContra.Units = Nothing
        Me.RCSContra.Value = CType(0, Short)
        Me.RCSContra.Visibility = True
        Me.RCSContra.vText = ""
        Me.RCSContra.vTextStatus = True
        '
        'RCSNotInd
        '
        Me.RCSNotInd.BackColor = System.Drawing.Color.Transparent
        Me.RCSNotInd.Caption = "Statin not indicated"
        Me.RCSNotInd.Description = "Statin not indicated"
        Me.RCSNotInd.EpisodeType = Nothing
        Me.RCSNotInd.EpisodeTypeFlag = False
        Me.RCSNotInd.Extension = Nothing
        Me.RCSNotInd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSNotInd.HiddenExt = ""
        Me.RCSNotInd.LabelStatus = Nothing
        Me.RCSNotInd.Location = New System.Drawing.Point(6, 23)
        Me.RCSNotInd.Name = "RCSNotInd"
        Me.RCSNotInd.Priority = CType(2, Short)
        Me.RCSNotInd.QualifierType = Nothing
        Me.RCSNotInd.QualifierValue = Nothing
        Me.RCSNotInd.RCtermID = "Yakh6"
        Me.RCSNotInd.RCtermIDE = "000000"
        Me.RCSNotInd.ReadCode = "8I63."
        Me.RCSNotInd.SetToolTip = Nothing
        Me.RCSNotInd.Size = New System.Drawing.Size(209, 20)
        Me.RCSNotInd.StartDate = New Date(CType(0, Long))
        Me.RCSNotInd.TabIndex = 0
        Me.RCSNotInd.Units = Nothing
        Me.RCSNotInd.Value = CType(0, Short)
        Me.RCSNotInd.Visibility = True
        Me.RCSNotInd.vText = ""
        Me.RCSNotInd.vTextStatus = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label43)
        Me.GroupBox16.Controls.Add(Me.RCSerumChol)
        Me.GroupBox16.Controls.Add(Me.RCTotChol)
        Me.GroupBox16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox16.Location = New System.Drawing.Point(16, 141)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(582, 52)
        Me.GroupBox16.TabIndex = 6
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Cholesterol"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Yellow
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Red
        Me.Label43.Location = New System.Drawing.Point(275, 24)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(17, 16)
        Me.Label43.TabIndex = 9
        Me.Label43.Text = "C"
        '
        'RCSerumChol
        '
        Me.RCSerumChol.BackColor = System.Drawing.Color.Transparent
        Me.RCSerumChol.Caption = "Serum HDL cholesterol level"
        Me.RCSerumChol.Description = "Serum HDL cholesterol level"
        Me.RCSerumChol.EpisodeType = Nothing
        Me.RCSerumChol.EpisodeTypeFlag = False
        Me.RCSerumChol.Extension = Nothing
        Me.RCSerumChol.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSerumChol.HiddenExt = ""
        Me.RCSerumChol.LabelStatus = Nothing
        Me.RCSerumChol.Location = New System.Drawing.Point(300, 21)
        Me.RCSerumChol.Name = "RCSerumChol"
        Me.RCSerumChol.Priority = CType(2, Short)
        Me.RCSerumChol.QualifierType = Nothing
        Me.RCSerumChol.QualifierValue = Nothing
        Me.RCSerumChol.RCtermID = "00dfI"
        Me.RCSerumChol.RCtermIDE = "000000"
        Me.RCSerumChol.ReadCode = "44P5."
        Me.RCSerumChol.SetToolTip = Nothing
        Me.RCSerumChol.Size = New System.Drawing.Size(255, 20)
        Me.RCSerumChol.StartDate = New Date(CType(0, Long))
        Me.RCSerumChol.TabIndex = 1
        Me.RCSerumChol.Tag = ""
        Me.RCSerumChol.Units = "MEA096"
        Me.RCSerumChol.Value = CType(0, Short)
        Me.RCSerumChol.Visibility = True
        Me.RCSerumChol.vText = ""
        Me.RCSerumChol.vTextStatus = False
        '
        'RCTotChol
        '
        Me.RCTotChol.BackColor = System.Drawing.Color.Transparent
        Me.RCTotChol.Caption = "Total cholesterol measurement"
        Me.RCTotChol.Description = "Total cholesterol measurement"
        Me.RCTotChol.EpisodeType = Nothing
        Me.RCTotChol.EpisodeTypeFlag = False
        Me.RCTotChol.Extension = Nothing
        Me.RCTotChol.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCTotChol.HiddenExt = ""
        Me.RCTotChol.LabelStatus = Nothing
        Me.RCTotChol.Location = New System.Drawing.Point(6, 21)
        Me.RCTotChol.Name = "RCTotChol"
        Me.RCTotChol.Priority = CType(2, Short)
        Me.RCTotChol.QualifierType = Nothing
        Me.RCTotChol.QualifierValue = Nothing
        Me.RCTotChol.RCtermID = "YSWiU"
        Me.RCTotChol.RCtermIDE = "000000"
        Me.RCTotChol.ReadCode = "44PH."
        Me.RCTotChol.SetToolTip = Nothing
        Me.RCTotChol.Size = New System.Drawing.Size(267, 20)
        Me.RCTotChol.StartDate = New Date(CType(0, Long))
        Me.RCTotChol.TabIndex = 0
        Me.RCTotChol.Tag = ""
        Me.RCTotChol.Units = "MEA096"
        Me.RCTotChol.Value = CType(0, Short)
        Me.RCTotChol.Visibility = True
        Me.RCTotChol.vText = ""
        Me.RCTotChol.vTextStatus = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label42)
        Me.GroupBox15.Controls.Add(Me.RCCreatinine)
        Me.GroupBox15.Controls.Add(Me.RCeGFR)
        Me.GroupBox15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox15.Location = New System.Drawing.Point(16, 77)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(582, 52)
        Me.GroupBox15.TabIndex = 5
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "eGFR and Serum Creatinine"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Yellow
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Red
        Me.Label42.Location = New System.Drawing.Point(558, 25)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(17, 16)
        Me.Label42.TabIndex = 9
        Me.Label42.Text = "C"
        '
        'RCCreatinine
        '
        Me.RCCreatinine.BackColor = System.Drawing.Color.Transparent
        Me.RCCreatinine.Caption = "Serum creatinine"
        Me.RCCreatinine.Description = "Serum creatinine"
        Me.RCCreatinine.EpisodeType = Nothing
        Me.RCCreatinine.EpisodeTypeFlag = False
        Me.RCCreatinine.Extension = Nothing
        Me.RCCreatinine.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCCreatinine.HiddenExt = ""
        Me.RCCreatinine.LabelStatus = Nothing
        Me.RCCreatinine.Location = New System.Drawing.Point(300, 22)
        Me.RCCreatinine.Name = "RCCreatinine"
        Me.RCCreatinine.Priority = CType(2, Short)
        Me.RCCreatinine.QualifierType = Nothing
        Me.RCCreatinine.QualifierValue = Nothing
        Me.RCCreatinine.RCtermID = "00ddx"
        Me.RCCreatinine.RCtermIDE = "000000"
        Me.RCCreatinine.ReadCode = "44J3."
        Me.RCCreatinine.SetToolTip = Nothing
        Me.RCCreatinine.Size = New System.Drawing.Size(255, 20)
        Me.RCCreatinine.StartDate = New Date(CType(0, Long))
        Me.RCCreatinine.TabIndex = 1
        Me.RCCreatinine.Tag = ""
        Me.RCCreatinine.Units = "MEA142"
        Me.RCCreatinine.Value = CType(0, Short)
        Me.RCCreatinine.Visibility = True
        Me.RCCreatinine.vText = ""
        Me.RCCreatinine.vTextStatus = False
        '
        'RCeGFR
        '
        Me.RCeGFR.BackColor = System.Drawing.Color.Transparent
        Me.RCeGFR.Caption = "eGFR"
        Me.RCeGFR.Description = "Glomerular Filtration Rate"
        Me.RCeGFR.EpisodeType = Nothing
        Me.RCeGFR.EpisodeTypeFlag = False
        Me.RCeGFR.Extension = Nothing
        Me.RCeGFR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCeGFR.HiddenExt = ""
        Me.RCeGFR.LabelStatus = Nothing
        Me.RCeGFR.Location = New System.Drawing.Point(6, 22)
        Me.RCeGFR.Name = "RCeGFR"
        Me.RCeGFR.Priority = CType(2, Short)
        Me.RCeGFR.QualifierType = Nothing
        Me.RCeGFR.QualifierValue = Nothing
        Me.RCeGFR.RCtermID = "YSPwt"
        Me.RCeGFR.RCtermIDE = "000000"
        Me.RCeGFR.ReadCode = "451F."
        Me.RCeGFR.SetToolTip = Nothing
        Me.RCeGFR.Size = New System.Drawing.Size(172, 20)
        Me.RCeGFR.StartDate = New Date(CType(0, Long))
        Me.RCeGFR.TabIndex = 0
        Me.RCeGFR.Tag = ""
        Me.RCeGFR.Units = "MEA090"
        Me.RCeGFR.Value = CType(0, Short)
        Me.RCeGFR.Visibility = True
        Me.RCeGFR.vText = ""
        Me.RCeGFR.vTextStatus = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RCHbA1cStandard)
        Me.GroupBox14.Controls.Add(Me.Label41)
        Me.GroupBox14.Controls.Add(Me.Label40)
        Me.GroupBox14.Controls.Add(Me.RCMaxHbA1c)
        Me.GroupBox14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox14.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(582, 51)
        Me.GroupBox14.TabIndex = 4
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "HbA1c"
        '
        'RCHbA1cStandard
        '
        Me.RCHbA1cStandard.BackColor = System.Drawing.Color.Transparent
        Me.RCHbA1cStandard.Caption = "HbA1c level - IFCC standardised"
        Me.RCHbA1cStandard.Description = "HbA1c level - IFCC standardised"
        Me.RCHbA1cStandard.EpisodeType = Nothing
        Me.RCHbA1cStandard.EpisodeTypeFlag = False
        Me.RCHbA1cStandard.Extension = Nothing
        Me.RCHbA1cStandard.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHbA1cStandard.HiddenExt = ""
        Me.RCHbA1cStandard.LabelStatus = Nothing
        Me.RCHbA1cStandard.Location = New System.Drawing.Point(6, 21)
        Me.RCHbA1cStandard.Name = "RCHbA1cStandard"
        Me.RCHbA1cStandard.Priority = CType(2, Short)
        Me.RCHbA1cStandard.QualifierType = Nothing
        Me.RCHbA1cStandard.QualifierValue = Nothing
        Me.RCHbA1cStandard.RCtermID = "YasFN"
        Me.RCHbA1cStandard.RCtermIDE = "000000"
        Me.RCHbA1cStandard.ReadCode = "42W5."
        Me.RCHbA1cStandard.SetToolTip = Nothing
        Me.RCHbA1cStandard.Size = New System.Drawing.Size(267, 20)
        Me.RCHbA1cStandard.StartDate = New Date(CType(0, Long))
        Me.RCHbA1cStandard.TabIndex = 11
        Me.RCHbA1cStandard.Tag = ""
        Me.RCHbA1cStandard.Units = "MEA097"
        Me.RCHbA1cStandard.Value = CType(0, Short)
        Me.RCHbA1cStandard.Visibility = True
        Me.RCHbA1cStandard.vText = ""
        Me.RCHbA1cStandard.vTextStatus = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Yellow
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Red
        Me.Label41.Location = New System.Drawing.Point(557, 24)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(17, 16)
        Me.Label41.TabIndex = 10
        Me.Label41.Text = "C"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Yellow
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Red
        Me.Label40.Location = New System.Drawing.Point(275, 24)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(17, 16)
        Me.Label40.TabIndex = 9
        Me.Label40.Text = "C"
        '
        'RCMaxHbA1c
        '
        Me.RCMaxHbA1c.BackColor = System.Drawing.Color.Transparent
        Me.RCMaxHbA1c.Caption = "Maximal tolerated therapy for diabetes"
        Me.RCMaxHbA1c.Description = "Maximal tolerated therapy for diabetes"
        Me.RCMaxHbA1c.EpisodeType = Nothing
        Me.RCMaxHbA1c.EpisodeTypeFlag = False
        Me.RCMaxHbA1c.Extension = Nothing
        Me.RCMaxHbA1c.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMaxHbA1c.HiddenExt = ""
        Me.RCMaxHbA1c.LabelStatus = Nothing
        Me.RCMaxHbA1c.Location = New System.Drawing.Point(300, 21)
        Me.RCMaxHbA1c.Name = "RCMaxHbA1c"
        Me.RCMaxHbA1c.Priority = CType(2, Short)
        Me.RCMaxHbA1c.QualifierType = Nothing
        Me.RCMaxHbA1c.QualifierValue = Nothing
        Me.RCMaxHbA1c.RCtermID = "Yam2B"
        Me.RCMaxHbA1c.RCtermIDE = "000000"
        Me.RCMaxHbA1c.ReadCode = "8BL2."
        Me.RCMaxHbA1c.SetToolTip = Nothing
        Me.RCMaxHbA1c.Size = New System.Drawing.Size(255, 20)
        Me.RCMaxHbA1c.StartDate = New Date(CType(0, Long))
        Me.RCMaxHbA1c.TabIndex = 1
        Me.RCMaxHbA1c.Units = Nothing
        Me.RCMaxHbA1c.Value = CType(0, Short)
        Me.RCMaxHbA1c.Visibility = True
        Me.RCMaxHbA1c.vText = ""
        Me.RCMaxHbA1c.vTextStatus = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.BtnUrine)
        Me.TabPage9.Controls.Add(Me.GroupBox23)
        Me.TabPage9.Controls.Add(Me.GroupBox22)
        Me.TabPage9.Controls.Add(Me.GroupBox8)
        Me.TabPage9.Controls.Add(Me.GroupBox21)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(615, 580)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Urine Testing and Excretion Stage"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'BtnUrine
        '
        Me.BtnUrine.Location = New System.Drawing.Point(209, 368)
        Me.BtnUrine.Name = "BtnUrine"
        Me.BtnUrine.Size = New System.Drawing.Size(196, 23)
        Me.BtnUrine.TabIndex = 8
        Me.BtnUrine.Text = "Show historical data for this screen"
        Me.BtnUrine.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.LblMicroResult)
        Me.GroupBox23.Controls.Add(Me.RCPCR)
        Me.GroupBox23.Controls.Add(Me.Label50)
        Me.GroupBox23.Controls.Add(Me.RCRatio)
        Me.GroupBox23.Controls.Add(Me.RCMicroResult)
        Me.GroupBox23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox23.Location = New System.Drawing.Point(16, 92)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(582, 82)
        Me.GroupBox23.TabIndex = 7
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Albumin/Creatinine Ratio Result"
        '
        'LblMicroResult
        '
        Me.LblMicroResult.AutoSize = True
        Me.LblMicroResult.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMicroResult.Location = New System.Drawing.Point(22, 23)
        Me.LblMicroResult.Name = "LblMicroResult"
        Me.LblMicroResult.Size = New System.Drawing.Size(75, 14)
        Me.LblMicroResult.TabIndex = 12
        Me.LblMicroResult.Text = "Result Details:"
        '
        'RCPCR
        '
        Me.RCPCR.BackColor = System.Drawing.Color.Transparent
        Me.RCPCR.Caption = "Urine protein/creatinine ratio"
        Me.RCPCR.Description = "Urine protein/creatinine ratio"
        Me.RCPCR.EpisodeType = Nothing
        Me.RCPCR.EpisodeTypeFlag = False
        Me.RCPCR.Extension = Nothing
        Me.RCPCR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPCR.HiddenExt = ""
        Me.RCPCR.LabelStatus = Nothing
        Me.RCPCR.Location = New System.Drawing.Point(317, 48)
        Me.RCPCR.Name = "RCPCR"
        Me.RCPCR.Priority = CType(2, Short)
        Me.RCPCR.QualifierType = Nothing
        Me.RCPCR.QualifierValue = Nothing
        Me.RCPCR.RCtermID = "YaeoE"
        Me.RCPCR.RCtermIDE = "000000"
        Me.RCPCR.ReadCode = "44lD."
        Me.RCPCR.SetToolTip = Nothing
        Me.RCPCR.Size = New System.Drawing.Size(242, 20)
        Me.RCPCR.StartDate = New Date(CType(0, Long))
        Me.RCPCR.TabIndex = 10
        Me.RCPCR.Units = "MEA086"
        Me.RCPCR.Value = CType(0, Short)
        Me.RCPCR.Visibility = True
        Me.RCPCR.vText = ""
        Me.RCPCR.vTextStatus = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Yellow
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Red
        Me.Label50.Location = New System.Drawing.Point(262, 50)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(17, 16)
        Me.Label50.TabIndex = 9
        Me.Label50.Text = "C"
        '
        'RCRatio
        '
        Me.RCRatio.BackColor = System.Drawing.Color.Transparent
        Me.RCRatio.Caption = "Urine albumin/creatinine ratio"
        Me.RCRatio.Description = "Urine albumin/creatinine ratio"
        Me.RCRatio.EpisodeType = Nothing
        Me.RCRatio.EpisodeTypeFlag = False
        Me.RCRatio.Extension = Nothing
        Me.RCRatio.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCRatio.HiddenExt = ""
        Me.RCRatio.LabelStatus = Nothing
        Me.RCRatio.Location = New System.Drawing.Point(6, 48)
        Me.RCRatio.Name = "RCRatio"
        Me.RCRatio.Priority = CType(2, Short)
        Me.RCRatio.QualifierType = Nothing
        Me.RCRatio.QualifierValue = Nothing
        Me.RCRatio.RCtermID = "00dmz"
        Me.RCRatio.RCtermIDE = "000000"
        Me.RCRatio.ReadCode = "46TC."
        Me.RCRatio.SetToolTip = Nothing
        Me.RCRatio.Size = New System.Drawing.Size(254, 20)
        Me.RCRatio.StartDate = New Date(CType(0, Long))
        Me.RCRatio.TabIndex = 0
        Me.RCRatio.Units = "MEA086"
        Me.RCRatio.Value = CType(0, Short)
        Me.RCRatio.Visibility = True
        Me.RCRatio.vText = ""
        Me.RCRatio.vTextStatus = False
        '
        'RCMicroResult
        '
        Me.RCMicroResult.BackColor = System.Drawing.Color.Transparent
        Me.RCMicroResult.Caption = "Microalbumin result"
        Me.RCMicroResult.Description = Nothing
        Me.RCMicroResult.EpisodeType = Nothing
        Me.RCMicroResult.EpisodeTypeFlag = False
        Me.RCMicroResult.Extension = Nothing
        Me.RCMicroResult.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMicroResult.HiddenExt = ""
        Me.RCMicroResult.LabelStatus = Nothing
        Me.RCMicroResult.Location = New System.Drawing.Point(6, 20)
        Me.RCMicroResult.Name = "RCMicroResult"
        Me.RCMicroResult.Priority = CType(0, Short)
        Me.RCMicroResult.QualifierType = Nothing
        Me.RCMicroResult.QualifierValue = Nothing
        Me.RCMicroResult.RCtermID = "000000"
        Me.RCMicroResult.RCtermIDE = "000000"
    End Sub

End Class
