Partial Class Diabetes
    Inherits RenneRio.FrmBlank

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'RCMicroResult
        '
        Me.RCMicroResult.ReadCode = "9N4Z."
        Me.RCMicroResult.SetToolTip = Nothing
        Me.RCMicroResult.Size = New System.Drawing.Size(55, 20)
        Me.RCMicroResult.StartDate = New Date(CType(0, Long))
        Me.RCMicroResult.TabIndex = 11
        Me.RCMicroResult.Units = Nothing
        Me.RCMicroResult.Value = CType(0, Short)
        Me.RCMicroResult.Visibility = True
        Me.RCMicroResult.Visible = False
        Me.RCMicroResult.vText = ""
        Me.RCMicroResult.vTextStatus = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label49)
        Me.GroupBox22.Controls.Add(Me.RCMicroTest)
        Me.GroupBox22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox22.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(582, 61)
        Me.GroupBox22.TabIndex = 6
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Urinary Microalbumin Test"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Yellow
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Red
        Me.Label49.Location = New System.Drawing.Point(216, 30)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(17, 16)
        Me.Label49.TabIndex = 9
        Me.Label49.Text = "C"
        '
        'RCMicroTest
        '
        Me.RCMicroTest.BackColor = System.Drawing.Color.Transparent
        Me.RCMicroTest.Caption = "Urinary microalbumin test done"
        Me.RCMicroTest.Description = "Urinary microalbumin test done"
        Me.RCMicroTest.EpisodeType = Nothing
        Me.RCMicroTest.EpisodeTypeFlag = False
        Me.RCMicroTest.Extension = Nothing
        Me.RCMicroTest.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMicroTest.HiddenExt = ""
        Me.RCMicroTest.LabelStatus = Nothing
        Me.RCMicroTest.Location = New System.Drawing.Point(6, 27)
        Me.RCMicroTest.Name = "RCMicroTest"
        Me.RCMicroTest.Priority = CType(2, Short)
        Me.RCMicroTest.QualifierType = Nothing
        Me.RCMicroTest.QualifierValue = Nothing
        Me.RCMicroTest.RCtermID = "00dnG"
        Me.RCMicroTest.RCtermIDE = "000000"
        Me.RCMicroTest.ReadCode = "46W.."
        Me.RCMicroTest.SetToolTip = Nothing
        Me.RCMicroTest.Size = New System.Drawing.Size(209, 20)
        Me.RCMicroTest.StartDate = New Date(CType(0, Long))
        Me.RCMicroTest.TabIndex = 1
        Me.RCMicroTest.Units = Nothing
        Me.RCMicroTest.Value = CType(0, Short)
        Me.RCMicroTest.Visibility = True
        Me.RCMicroTest.vText = ""
        Me.RCMicroTest.vTextStatus = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.LblAlbumin)
        Me.GroupBox21.Controls.Add(Me.Label52)
        Me.GroupBox21.Controls.Add(Me.Label51)
        Me.GroupBox21.Controls.Add(Me.RCMicroAlb)
        Me.GroupBox21.Controls.Add(Me.RCNormal)
        Me.GroupBox21.Controls.Add(Me.RCAlbuminuria)
        Me.GroupBox21.Controls.Add(Me.RCAlbumin)
        Me.GroupBox21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox21.Location = New System.Drawing.Point(16, 189)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(582, 82)
        Me.GroupBox21.TabIndex = 5
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Albumin Excretion Stage"
        '
        'LblAlbumin
        '
        Me.LblAlbumin.AutoSize = True
        Me.LblAlbumin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAlbumin.Location = New System.Drawing.Point(22, 26)
        Me.LblAlbumin.Name = "LblAlbumin"
        Me.LblAlbumin.Size = New System.Drawing.Size(121, 14)
        Me.LblAlbumin.TabIndex = 5
        Me.LblAlbumin.Text = "Excretion Stage Details:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Yellow
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Red
        Me.Label52.Location = New System.Drawing.Point(369, 52)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(17, 16)
        Me.Label52.TabIndex = 10
        Me.Label52.Text = "C"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Yellow
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Red
        Me.Label51.Location = New System.Drawing.Point(180, 52)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(17, 16)
        Me.Label51.TabIndex = 9
        Me.Label51.Text = "C"
        '
        'RCMicroAlb
        '
        Me.RCMicroAlb.BackColor = System.Drawing.Color.Transparent
        Me.RCMicroAlb.Caption = "Microalbuminuria"
        Me.RCMicroAlb.Description = "Microalbuminuria"
        Me.RCMicroAlb.EpisodeType = Nothing
        Me.RCMicroAlb.EpisodeTypeFlag = False
        Me.RCMicroAlb.Extension = Nothing
        Me.RCMicroAlb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMicroAlb.HiddenExt = ""
        Me.RCMicroAlb.LabelStatus = Nothing
        Me.RCMicroAlb.Location = New System.Drawing.Point(195, 49)
        Me.RCMicroAlb.Name = "RCMicroAlb"
        Me.RCMicroAlb.Priority = CType(2, Short)
        Me.RCMicroAlb.QualifierType = Nothing
        Me.RCMicroAlb.QualifierValue = Nothing
        Me.RCMicroAlb.RCtermID = "00tyI"
        Me.RCMicroAlb.RCtermIDE = "000000"
        Me.RCMicroAlb.ReadCode = "R1103"
        Me.RCMicroAlb.SetToolTip = Nothing
        Me.RCMicroAlb.Size = New System.Drawing.Size(173, 20)
        Me.RCMicroAlb.StartDate = New Date(CType(0, Long))
        Me.RCMicroAlb.TabIndex = 2
        Me.RCMicroAlb.Units = Nothing
        Me.RCMicroAlb.Value = CType(0, Short)
        Me.RCMicroAlb.Visibility = True
        Me.RCMicroAlb.vText = ""
        Me.RCMicroAlb.vTextStatus = True
        '
        'RCNormal
        '
        Me.RCNormal.BackColor = System.Drawing.Color.Transparent
        Me.RCNormal.Caption = "Normal Urinary Albumin"
        Me.RCNormal.Description = "Urine protein normal"
        Me.RCNormal.EpisodeType = Nothing
        Me.RCNormal.EpisodeTypeFlag = False
        Me.RCNormal.Extension = Nothing
        Me.RCNormal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCNormal.HiddenExt = ""
        Me.RCNormal.LabelStatus = Nothing
        Me.RCNormal.Location = New System.Drawing.Point(384, 49)
        Me.RCNormal.Name = "RCNormal"
        Me.RCNormal.Priority = CType(2, Short)
        Me.RCNormal.QualifierType = Nothing
        Me.RCNormal.QualifierValue = Nothing
        Me.RCNormal.RCtermID = "00dlq"
        Me.RCNormal.RCtermIDE = "000000"
        Me.RCNormal.ReadCode = "46N1."
        Me.RCNormal.SetToolTip = Nothing
        Me.RCNormal.Size = New System.Drawing.Size(173, 20)
        Me.RCNormal.StartDate = New Date(CType(0, Long))
        Me.RCNormal.TabIndex = 1
        Me.RCNormal.Units = Nothing
        Me.RCNormal.Value = CType(0, Short)
        Me.RCNormal.Visibility = True
        Me.RCNormal.vText = ""
        Me.RCNormal.vTextStatus = True
        '
        'RCAlbuminuria
        '
        Me.RCAlbuminuria.BackColor = System.Drawing.Color.Transparent
        Me.RCAlbuminuria.Caption = "Albuminuria"
        Me.RCAlbuminuria.Description = "Albuminuria"
        Me.RCAlbuminuria.EpisodeType = Nothing
        Me.RCAlbuminuria.EpisodeTypeFlag = False
        Me.RCAlbuminuria.Extension = Nothing
        Me.RCAlbuminuria.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAlbuminuria.HiddenExt = ""
        Me.RCAlbuminuria.LabelStatus = Nothing
        Me.RCAlbuminuria.Location = New System.Drawing.Point(6, 49)
        Me.RCAlbuminuria.Name = "RCAlbuminuria"
        Me.RCAlbuminuria.Priority = CType(2, Short)
        Me.RCAlbuminuria.QualifierType = Nothing
        Me.RCAlbuminuria.QualifierValue = Nothing
        Me.RCAlbuminuria.RCtermID = "00p5E"
        Me.RCAlbuminuria.RCtermIDE = "000000"
        Me.RCAlbuminuria.ReadCode = "R1100"
        Me.RCAlbuminuria.SetToolTip = Nothing
        Me.RCAlbuminuria.Size = New System.Drawing.Size(173, 20)
        Me.RCAlbuminuria.StartDate = New Date(CType(0, Long))
        Me.RCAlbuminuria.TabIndex = 0
        Me.RCAlbuminuria.Units = Nothing
        Me.RCAlbuminuria.Value = CType(0, Short)
        Me.RCAlbuminuria.Visibility = True
        Me.RCAlbuminuria.vText = ""
        Me.RCAlbuminuria.vTextStatus = True
        '
        'RCAlbumin
        '
        Me.RCAlbumin.BackColor = System.Drawing.Color.Transparent
        Me.RCAlbumin.Caption = "Albumin excretion stage"
        Me.RCAlbumin.Description = Nothing
        Me.RCAlbumin.EpisodeType = Nothing
        Me.RCAlbumin.EpisodeTypeFlag = False
        Me.RCAlbumin.Extension = Nothing
        Me.RCAlbumin.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCAlbumin.HiddenExt = ""
        Me.RCAlbumin.LabelStatus = Nothing
        Me.RCAlbumin.Location = New System.Drawing.Point(6, 23)
        Me.RCAlbumin.Name = "RCAlbumin"
        Me.RCAlbumin.Priority = CType(0, Short)
        Me.RCAlbumin.QualifierType = Nothing
        Me.RCAlbumin.QualifierValue = Nothing
        Me.RCAlbumin.RCtermID = "000000"
        Me.RCAlbumin.RCtermIDE = "000000"
        Me.RCAlbumin.ReadCode = "9N4Z."
        Me.RCAlbumin.SetToolTip = Nothing
        Me.RCAlbumin.Size = New System.Drawing.Size(55, 20)
        Me.RCAlbumin.StartDate = New Date(CType(0, Long))
        Me.RCAlbumin.TabIndex = 4
        Me.RCAlbumin.Units = Nothing
        Me.RCAlbumin.Value = CType(0, Short)
        Me.RCAlbumin.Visibility = True
        Me.RCAlbumin.Visible = False
        Me.RCAlbumin.vText = ""
        Me.RCAlbumin.vTextStatus = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.BtnAces)
        Me.TabPage10.Controls.Add(Me.BtnACE)
        Me.TabPage10.Controls.Add(Me.GroupBox25)
        Me.TabPage10.Controls.Add(Me.GroupBox24)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(615, 580)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "ACE / Angiotensin II Use"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'BtnAces
        '
        Me.BtnAces.Location = New System.Drawing.Point(318, 263)
        Me.BtnAces.Name = "BtnAces"
        Me.BtnAces.Size = New System.Drawing.Size(196, 23)
        Me.BtnAces.TabIndex = 15
        Me.BtnAces.Text = "Show ACE / A2 scripts"
        Me.BtnAces.UseVisualStyleBackColor = True
        '
        'BtnACE
        '
        Me.BtnACE.Location = New System.Drawing.Point(79, 263)
        Me.BtnACE.Name = "BtnACE"
        Me.BtnACE.Size = New System.Drawing.Size(196, 23)
        Me.BtnACE.TabIndex = 10
        Me.BtnACE.Text = "Show historical data for this screen"
        Me.BtnACE.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.LblA2)
        Me.GroupBox25.Controls.Add(Me.Label60)
        Me.GroupBox25.Controls.Add(Me.Label59)
        Me.GroupBox25.Controls.Add(Me.Label58)
        Me.GroupBox25.Controls.Add(Me.Label57)
        Me.GroupBox25.Controls.Add(Me.RCA2Declined)
        Me.GroupBox25.Controls.Add(Me.RCA2Contra)
        Me.GroupBox25.Controls.Add(Me.RCA2Adverse)
        Me.GroupBox25.Controls.Add(Me.RCA2Proph)
        Me.GroupBox25.Controls.Add(Me.RCA2)
        Me.GroupBox25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox25.Location = New System.Drawing.Point(16, 138)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(582, 110)
        Me.GroupBox25.TabIndex = 9
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Angiotensin II Receptor Antagonist Status"
        '
        'LblA2
        '
        Me.LblA2.AutoSize = True
        Me.LblA2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblA2.Location = New System.Drawing.Point(23, 27)
        Me.LblA2.Name = "LblA2"
        Me.LblA2.Size = New System.Drawing.Size(59, 14)
        Me.LblA2.TabIndex = 9
        Me.LblA2.Text = "A2 Details:"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Yellow
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Red
        Me.Label60.Location = New System.Drawing.Point(557, 80)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(17, 16)
        Me.Label60.TabIndex = 13
        Me.Label60.Text = "C"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Yellow
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Red
        Me.Label59.Location = New System.Drawing.Point(557, 54)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(17, 16)
        Me.Label59.TabIndex = 12
        Me.Label59.Text = "C"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Yellow
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Red
        Me.Label58.Location = New System.Drawing.Point(261, 80)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(17, 16)
        Me.Label58.TabIndex = 11
        Me.Label58.Text = "C"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Yellow
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Red
        Me.Label57.Location = New System.Drawing.Point(261, 54)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(17, 16)
        Me.Label57.TabIndex = 10
        Me.Label57.Text = "C"
        '
        'RCA2Declined
        '
        Me.RCA2Declined.BackColor = System.Drawing.Color.Transparent
        Me.RCA2Declined.Caption = "Angiotensin II antagonist declined"
        Me.RCA2Declined.Description = "Angiotensin II antagonist declined"
        Me.RCA2Declined.EpisodeType = Nothing
        Me.RCA2Declined.EpisodeTypeFlag = False
        Me.RCA2Declined.Extension = Nothing
        Me.RCA2Declined.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCA2Declined.HiddenExt = ""
        Me.RCA2Declined.LabelStatus = Nothing
        Me.RCA2Declined.Location = New System.Drawing.Point(302, 77)
        Me.RCA2Declined.Name = "RCA2Declined"
        Me.RCA2Declined.Priority = CType(2, Short)
        Me.RCA2Declined.QualifierType = Nothing
        Me.RCA2Declined.QualifierValue = Nothing
        Me.RCA2Declined.RCtermID = "Yaltc"
        Me.RCA2Declined.RCtermIDE = "000000"
        Me.RCA2Declined.ReadCode = "8I3P."
        Me.RCA2Declined.SetToolTip = Nothing
        Me.RCA2Declined.Size = New System.Drawing.Size(253, 20)
        Me.RCA2Declined.StartDate = New Date(CType(0, Long))
        Me.RCA2Declined.TabIndex = 3
        Me.RCA2Declined.Units = Nothing
        Me.RCA2Declined.Value = CType(0, Short)
        Me.RCA2Declined.Visibility = True
        Me.RCA2Declined.vText = ""
        Me.RCA2Declined.vTextStatus = True
        '
        'RCA2Contra
        '
        Me.RCA2Contra.BackColor = System.Drawing.Color.Transparent
        Me.RCA2Contra.Caption = "Angiotensin II antag contraindicated"
        Me.RCA2Contra.Description = "Angiotensin II antagonist contraindicated"
        Me.RCA2Contra.EpisodeType = Nothing
        Me.RCA2Contra.EpisodeTypeFlag = False
        Me.RCA2Contra.Extension = Nothing
        Me.RCA2Contra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCA2Contra.HiddenExt = ""
        Me.RCA2Contra.LabelStatus = Nothing
        Me.RCA2Contra.Location = New System.Drawing.Point(302, 51)
        Me.RCA2Contra.Name = "RCA2Contra"
        Me.RCA2Contra.Priority = CType(2, Short)
        Me.RCA2Contra.QualifierType = Nothing
        Me.RCA2Contra.QualifierValue = Nothing
        Me.RCA2Contra.RCtermID = "YalME"
        Me.RCA2Contra.RCtermIDE = "000000"
        Me.RCA2Contra.ReadCode = "8I2H."
        Me.RCA2Contra.SetToolTip = Nothing
        Me.RCA2Contra.Size = New System.Drawing.Size(253, 20)
        Me.RCA2Contra.StartDate = New Date(CType(0, Long))
        Me.RCA2Contra.TabIndex = 2
        Me.RCA2Contra.Units = Nothing
        Me.RCA2Contra.Value = CType(0, Short)
        Me.RCA2Contra.Visibility = True
        Me.RCA2Contra.vText = ""
        Me.RCA2Contra.vTextStatus = True
        '
        'RCA2Adverse
        '
        Me.RCA2Adverse.BackColor = System.Drawing.Color.Transparent
        Me.RCA2Adverse.Caption = "Angiotensin II antagonist adverse effects"
        Me.RCA2Adverse.Description = "Angiotensin II antagonist adverse effects"
        Me.RCA2Adverse.EpisodeType = Nothing
        Me.RCA2Adverse.EpisodeTypeFlag = False
        Me.RCA2Adverse.Extension = Nothing
        Me.RCA2Adverse.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCA2Adverse.HiddenExt = ""
        Me.RCA2Adverse.LabelStatus = Nothing
        Me.RCA2Adverse.Location = New System.Drawing.Point(6, 77)
        Me.RCA2Adverse.Name = "RCA2Adverse"
        Me.RCA2Adverse.Priority = CType(2, Short)
        Me.RCA2Adverse.QualifierType = Nothing
        Me.RCA2Adverse.QualifierValue = Nothing
        Me.RCA2Adverse.RCtermID = "YaluG"
        Me.RCA2Adverse.RCtermIDE = "000000"
        Me.RCA2Adverse.ReadCode = "U60CB"
        Me.RCA2Adverse.SetToolTip = Nothing
        Me.RCA2Adverse.Size = New System.Drawing.Size(253, 20)
        Me.RCA2Adverse.StartDate = New Date(CType(0, Long))
        Me.RCA2Adverse.TabIndex = 1
        Me.RCA2Adverse.Units = Nothing
        Me.RCA2Adverse.Value = CType(0, Short)
        Me.RCA2Adverse.Visibility = True
        Me.RCA2Adverse.vText = ""
        Me.RCA2Adverse.vTextStatus = True
        '
        'RCA2Proph
        '
        Me.RCA2Proph.BackColor = System.Drawing.Color.Transparent
        Me.RCA2Proph.Caption = "Angiotensin II antagonist prophylaxis"
        Me.RCA2Proph.Description = "Angiotensin II antagonist prophylaxis"
        Me.RCA2Proph.EpisodeType = Nothing
        Me.RCA2Proph.EpisodeTypeFlag = False
        Me.RCA2Proph.Extension = Nothing
        Me.RCA2Proph.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCA2Proph.HiddenExt = ""
        Me.RCA2Proph.LabelStatus = Nothing
        Me.RCA2Proph.Location = New System.Drawing.Point(6, 51)
        Me.RCA2Proph.Name = "RCA2Proph"
        Me.RCA2Proph.Priority = CType(2, Short)
        Me.RCA2Proph.QualifierType = Nothing
        Me.RCA2Proph.QualifierValue = Nothing
        Me.RCA2Proph.RCtermID = "YalZO"
        Me.RCA2Proph.RCtermIDE = "000000"
        Me.RCA2Proph.ReadCode = "8B6E."
        Me.RCA2Proph.SetToolTip = Nothing
        Me.RCA2Proph.Size = New System.Drawing.Size(253, 20)
        Me.RCA2Proph.StartDate = New Date(CType(0, Long))
        Me.RCA2Proph.TabIndex = 0
        Me.RCA2Proph.Units = Nothing
        Me.RCA2Proph.Value = CType(0, Short)
        Me.RCA2Proph.Visibility = True
        Me.RCA2Proph.vText = ""
        Me.RCA2Proph.vTextStatus = True
        '
        'RCA2
        '
        Me.RCA2.BackColor = System.Drawing.Color.Transparent
        Me.RCA2.Caption = "Angiotensin II receptor antagonist status"
        Me.RCA2.Description = Nothing
        Me.RCA2.EpisodeType = Nothing
        Me.RCA2.EpisodeTypeFlag = False
        Me.RCA2.Extension = Nothing
        Me.RCA2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCA2.HiddenExt = ""
        Me.RCA2.LabelStatus = Nothing
        Me.RCA2.Location = New System.Drawing.Point(6, 24)
        Me.RCA2.Name = "RCA2"
        Me.RCA2.Priority = CType(0, Short)
        Me.RCA2.QualifierType = Nothing
        Me.RCA2.QualifierValue = Nothing
        Me.RCA2.RCtermID = "000000"
        Me.RCA2.RCtermIDE = "000000"
        Me.RCA2.ReadCode = "9N4Z."
        Me.RCA2.SetToolTip = Nothing
        Me.RCA2.Size = New System.Drawing.Size(55, 20)
        Me.RCA2.StartDate = New Date(CType(0, Long))
        Me.RCA2.TabIndex = 8
        Me.RCA2.Units = Nothing
        Me.RCA2.Value = CType(0, Short)
        Me.RCA2.Visibility = True
        Me.RCA2.Visible = False
        Me.RCA2.vText = ""
        Me.RCA2.vTextStatus = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.LblACE)
        Me.GroupBox24.Controls.Add(Me.Label56)
        Me.GroupBox24.Controls.Add(Me.Label55)
        Me.GroupBox24.Controls.Add(Me.Label54)
        Me.GroupBox24.Controls.Add(Me.Label53)
        Me.GroupBox24.Controls.Add(Me.RCACEDeclined)
        Me.GroupBox24.Controls.Add(Me.RCACEContra)
        Me.GroupBox24.Controls.Add(Me.RCACEAdverse)
        Me.GroupBox24.Controls.Add(Me.RCACEProph)
        Me.GroupBox24.Controls.Add(Me.RCACE)
        Me.GroupBox24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox24.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(582, 110)
        Me.GroupBox24.TabIndex = 8
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "ACE Inhibitor Status"
        '
        'LblACE
        '
        Me.LblACE.AutoSize = True
        Me.LblACE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblACE.Location = New System.Drawing.Point(23, 28)
        Me.LblACE.Name = "LblACE"
        Me.LblACE.Size = New System.Drawing.Size(66, 14)
        Me.LblACE.TabIndex = 7
        Me.LblACE.Text = "ACE Details:"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Yellow
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Red
        Me.Label56.Location = New System.Drawing.Point(557, 79)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(17, 16)
        Me.Label56.TabIndex = 12
        Me.Label56.Text = "C"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Yellow
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Red
        Me.Label55.Location = New System.Drawing.Point(557, 54)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(17, 16)
        Me.Label55.TabIndex = 11
        Me.Label55.Text = "C"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Yellow
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Red
        Me.Label54.Location = New System.Drawing.Point(261, 80)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(17, 16)
        Me.Label54.TabIndex = 10
        Me.Label54.Text = "C"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Yellow
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Red
        Me.Label53.Location = New System.Drawing.Point(261, 54)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(17, 16)
        Me.Label53.TabIndex = 9
        Me.Label53.Text = "C"
        '
        'RCACEDeclined
        '
        Me.RCACEDeclined.BackColor = System.Drawing.Color.Transparent
        Me.RCACEDeclined.Caption = "ACE inhibitor declined"
        Me.RCACEDeclined.Description = "ACE inhibitor declined"
        Me.RCACEDeclined.EpisodeType = Nothing
        Me.RCACEDeclined.EpisodeTypeFlag = False
        Me.RCACEDeclined.Extension = Nothing
        Me.RCACEDeclined.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCACEDeclined.HiddenExt = ""
        Me.RCACEDeclined.LabelStatus = Nothing
        Me.RCACEDeclined.Location = New System.Drawing.Point(302, 77)
        Me.RCACEDeclined.Name = "RCACEDeclined"
        Me.RCACEDeclined.Priority = CType(2, Short)
        Me.RCACEDeclined.QualifierType = Nothing
        Me.RCACEDeclined.QualifierValue = Nothing
        Me.RCACEDeclined.RCtermID = "YakhD"
        Me.RCACEDeclined.RCtermIDE = "000000"
        Me.RCACEDeclined.ReadCode = "8I3D."
        Me.RCACEDeclined.SetToolTip = Nothing
        Me.RCACEDeclined.Size = New System.Drawing.Size(253, 20)
        Me.RCACEDeclined.StartDate = New Date(CType(0, Long))
        Me.RCACEDeclined.TabIndex = 3
        Me.RCACEDeclined.Units = Nothing
        Me.RCACEDeclined.Value = CType(0, Short)
        Me.RCACEDeclined.Visibility = True
        Me.RCACEDeclined.vText = ""
        Me.RCACEDeclined.vTextStatus = True
        '
        'RCACEContra
        '
        Me.RCACEContra.BackColor = System.Drawing.Color.Transparent
        Me.RCACEContra.Caption = "ACE inhibitors contraindicated"
        Me.RCACEContra.Description = "ACE inhibitors contraindicated"
        Me.RCACEContra.EpisodeType = Nothing
        Me.RCACEContra.EpisodeTypeFlag = False
        Me.RCACEContra.Extension = Nothing
        Me.RCACEContra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCACEContra.HiddenExt = ""
        Me.RCACEContra.LabelStatus = Nothing
        Me.RCACEContra.Location = New System.Drawing.Point(302, 51)
        Me.RCACEContra.Name = "RCACEContra"
        Me.RCACEContra.Priority = CType(2, Short)
        Me.RCACEContra.QualifierType = Nothing
        Me.RCACEContra.QualifierValue = Nothing
        Me.RCACEContra.RCtermID = "YahJ1"
        Me.RCACEContra.RCtermIDE = "000000"
        Me.RCACEContra.ReadCode = "8I28."
        Me.RCACEContra.SetToolTip = Nothing
        Me.RCACEContra.Size = New System.Drawing.Size(253, 20)
        Me.RCACEContra.StartDate = New Date(CType(0, Long))
        Me.RCACEContra.TabIndex = 2
        Me.RCACEContra.Units = Nothing
        Me.RCACEContra.Value = CType(0, Short)
        Me.RCACEContra.Visibility = True
        Me.RCACEContra.vText = ""
        Me.RCACEContra.vTextStatus = True
        '
        'RCACEAdverse
        '
        Me.RCACEAdverse.BackColor = System.Drawing.Color.Transparent
        Me.RCACEAdverse.Caption = "ACE inhibitors causing adverse effects"
        Me.RCACEAdverse.Description = "ACE inhibitors causing adverse effects"
        Me.RCACEAdverse.EpisodeType = Nothing
        Me.RCACEAdverse.EpisodeTypeFlag = False
        Me.RCACEAdverse.Extension = Nothing
        Me.RCACEAdverse.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCACEAdverse.HiddenExt = ""
        Me.RCACEAdverse.LabelStatus = Nothing
        Me.RCACEAdverse.Location = New System.Drawing.Point(6, 77)
        Me.RCACEAdverse.Name = "RCACEAdverse"
        Me.RCACEAdverse.Priority = CType(2, Short)
        Me.RCACEAdverse.QualifierType = Nothing
        Me.RCACEAdverse.QualifierValue = Nothing
        Me.RCACEAdverse.RCtermID = "00tKF"
        Me.RCACEAdverse.RCtermIDE = "000000"
        Me.RCACEAdverse.ReadCode = "U60C4"
        Me.RCACEAdverse.SetToolTip = Nothing
        Me.RCACEAdverse.Size = New System.Drawing.Size(253, 20)
        Me.RCACEAdverse.StartDate = New Date(CType(0, Long))
        Me.RCACEAdverse.TabIndex = 1
        Me.RCACEAdverse.Units = Nothing
        Me.RCACEAdverse.Value = CType(0, Short)
        Me.RCACEAdverse.Visibility = True
        Me.RCACEAdverse.vText = ""
        Me.RCACEAdverse.vTextStatus = True
        '
        'RCACEProph
        '
        Me.RCACEProph.BackColor = System.Drawing.Color.Transparent
        Me.RCACEProph.Caption = "ACE inhibitor prophylaxis"
        Me.RCACEProph.Description = "ACE inhibitor prophylaxis"
        Me.RCACEProph.EpisodeType = Nothing
        Me.RCACEProph.EpisodeTypeFlag = False
        Me.RCACEProph.Extension = Nothing
        Me.RCACEProph.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCACEProph.HiddenExt = ""
        Me.RCACEProph.LabelStatus = Nothing
        Me.RCACEProph.Location = New System.Drawing.Point(6, 51)
        Me.RCACEProph.Name = "RCACEProph"
        Me.RCACEProph.Priority = CType(2, Short)
        Me.RCACEProph.QualifierType = Nothing
        Me.RCACEProph.QualifierValue = Nothing
        Me.RCACEProph.RCtermID = "Yah3v"
        Me.RCACEProph.RCtermIDE = "000000"
        Me.RCACEProph.ReadCode = "8B6B."
        Me.RCACEProph.SetToolTip = Nothing
        Me.RCACEProph.Size = New System.Drawing.Size(253, 20)
        Me.RCACEProph.StartDate = New Date(CType(0, Long))
        Me.RCACEProph.TabIndex = 0
        Me.RCACEProph.Units = Nothing
        Me.RCACEProph.Value = CType(0, Short)
        Me.RCACEProph.Visibility = True
        Me.RCACEProph.vText = ""
        Me.RCACEProph.vTextStatus = True
        '
        'RCACE
        '
        Me.RCACE.BackColor = System.Drawing.Color.Transparent
        Me.RCACE.Caption = "ACE inhibitor status"
        Me.RCACE.Description = Nothing
        Me.RCACE.EpisodeType = Nothing
        Me.RCACE.EpisodeTypeFlag = False
        Me.RCACE.Extension = Nothing
        Me.RCACE.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCACE.HiddenExt = ""
        Me.RCACE.LabelStatus = Nothing
        Me.RCACE.Location = New System.Drawing.Point(6, 25)
        Me.RCACE.Name = "RCACE"
        Me.RCACE.Priority = CType(0, Short)
        Me.RCACE.QualifierType = Nothing
        Me.RCACE.QualifierValue = Nothing
        Me.RCACE.RCtermID = "000000"
        Me.RCACE.RCtermIDE = "000000"
        Me.RCACE.ReadCode = "9N4Z."
        Me.RCACE.SetToolTip = Nothing
        Me.RCACE.Size = New System.Drawing.Size(55, 20)
        Me.RCACE.StartDate = New Date(CType(0, Long))
        Me.RCACE.TabIndex = 6
        Me.RCACE.Units = Nothing
        Me.RCACE.Value = CType(0, Short)
        Me.RCACE.Visibility = True
        Me.RCACE.Visible = False
        Me.RCACE.vText = ""
        Me.RCACE.vTextStatus = True
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.GroupBox39)
        Me.TabPage11.Controls.Add(Me.BtnManagement)
        Me.TabPage11.Controls.Add(Me.GroupBox27)
        Me.TabPage11.Controls.Add(Me.GroupBox26)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(615, 580)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "Management and Review"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Label79)
        Me.GroupBox39.Controls.Add(Me.TxtConsultant)
        Me.GroupBox39.Controls.Add(Me.RCConsultant)
        Me.GroupBox39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox39.Location = New System.Drawing.Point(16, 280)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(582, 119)
        Me.GroupBox39.TabIndex = 12
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Contact with diabetes consultant"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(23, 54)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(113, 14)
        Me.Label79.TabIndex = 2
        Me.Label79.Text = "Additional information:"
        '
        'TxtConsultant
        '
        Me.TxtConsultant.Location = New System.Drawing.Point(23, 71)
        Me.TxtConsultant.Multiline = True
        Me.TxtConsultant.Name = "TxtConsultant"
        Me.TxtConsultant.Size = New System.Drawing.Size(532, 32)
        Me.TxtConsultant.TabIndex = 1
        '
        'RCConsultant
        '
        Me.RCConsultant.BackColor = System.Drawing.Color.Transparent
        Me.RCConsultant.Caption = "Care discussed with consultant"
        Me.RCConsultant.Description = "Discussed with consultant"
        Me.RCConsultant.EpisodeType = Nothing
        Me.RCConsultant.EpisodeTypeFlag = False
        Me.RCConsultant.Extension = ""
        Me.RCConsultant.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCConsultant.HiddenExt = "Diabetes"
        Me.RCConsultant.LabelStatus = Nothing
        Me.RCConsultant.Location = New System.Drawing.Point(6, 25)
        Me.RCConsultant.Name = "RCConsultant"
        Me.RCConsultant.Priority = CType(2, Short)
        Me.RCConsultant.QualifierType = Nothing
        Me.RCConsultant.QualifierValue = Nothing
        Me.RCConsultant.RCtermID = "Yal9d"
        Me.RCConsultant.RCtermIDE = "000000"
        Me.RCConsultant.ReadCode = "6719."
        Me.RCConsultant.SetToolTip = Nothing
        Me.RCConsultant.Size = New System.Drawing.Size(229, 20)
        Me.RCConsultant.StartDate = New Date(CType(0, Long))
        Me.RCConsultant.TabIndex = 0
        Me.RCConsultant.Units = Nothing
        Me.RCConsultant.Value = CType(0, Short)
        Me.RCConsultant.Visibility = True
        Me.RCConsultant.vText = ""
        Me.RCConsultant.vTextStatus = True
        '
        'BtnManagement
        '
        Me.BtnManagement.Location = New System.Drawing.Point(209, 416)
        Me.BtnManagement.Name = "BtnManagement"
        Me.BtnManagement.Size = New System.Drawing.Size(196, 23)
        Me.BtnManagement.TabIndex = 11
        Me.BtnManagement.Text = "Show historical data for this screen"
        Me.BtnManagement.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Label9)
        Me.GroupBox27.Controls.Add(Me.TxtMedReview)
        Me.GroupBox27.Controls.Add(Me.RCMedReview)
        Me.GroupBox27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox27.Location = New System.Drawing.Point(16, 147)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(582, 119)
        Me.GroupBox27.TabIndex = 10
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Medication Review"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(23, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 14)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Additional information:"
        '
        'TxtMedReview
        '
        Me.TxtMedReview.Location = New System.Drawing.Point(23, 71)
        Me.TxtMedReview.Multiline = True
        Me.TxtMedReview.Name = "TxtMedReview"
        Me.TxtMedReview.Size = New System.Drawing.Size(532, 32)
        Me.TxtMedReview.TabIndex = 1
        '
        'RCMedReview
        '
        Me.RCMedReview.BackColor = System.Drawing.Color.Transparent
        Me.RCMedReview.Caption = "Medication review done"
        Me.RCMedReview.Description = "Medication review done"
        Me.RCMedReview.EpisodeType = Nothing
        Me.RCMedReview.EpisodeTypeFlag = False
        Me.RCMedReview.Extension = Nothing
        Me.RCMedReview.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMedReview.HiddenExt = ""
        Me.RCMedReview.LabelStatus = Nothing
        Me.RCMedReview.Location = New System.Drawing.Point(6, 25)
        Me.RCMedReview.Name = "RCMedReview"
        Me.RCMedReview.Priority = CType(2, Short)
        Me.RCMedReview.QualifierType = Nothing
        Me.RCMedReview.QualifierValue = Nothing
        Me.RCMedReview.RCtermID = "Yag9Z"
        Me.RCMedReview.RCtermIDE = "000000"
        Me.RCMedReview.ReadCode = "8B3V."
        Me.RCMedReview.SetToolTip = Nothing
        Me.RCMedReview.Size = New System.Drawing.Size(229, 20)
        Me.RCMedReview.StartDate = New Date(CType(0, Long))
        Me.RCMedReview.TabIndex = 0
        Me.RCMedReview.Units = Nothing
        Me.RCMedReview.Value = CType(0, Short)
        Me.RCMedReview.Visibility = True
        Me.RCMedReview.vText = ""
        Me.RCMedReview.vTextStatus = True
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Label8)
        Me.GroupBox26.Controls.Add(Me.TxtManPlan)
        Me.GroupBox26.Controls.Add(Me.RCManPlan)
        Me.GroupBox26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox26.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(582, 119)
        Me.GroupBox26.TabIndex = 9
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Diabetes Management Plan"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(23, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 14)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Additional information:"
        '
        'TxtManPlan
        '
        Me.TxtManPlan.Location = New System.Drawing.Point(23, 71)
        Me.TxtManPlan.Multiline = True
        Me.TxtManPlan.Name = "TxtManPlan"
        Me.TxtManPlan.Size = New System.Drawing.Size(532, 32)
        Me.TxtManPlan.TabIndex = 1
        '
        'RCManPlan
        '
        Me.RCManPlan.BackColor = System.Drawing.Color.Transparent
        Me.RCManPlan.Caption = "Diabetes management plan agreed"
        Me.RCManPlan.Description = "Diabetes management plan given"
        Me.RCManPlan.EpisodeType = Nothing
        Me.RCManPlan.EpisodeTypeFlag = False
        Me.RCManPlan.Extension = Nothing
        Me.RCManPlan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCManPlan.HiddenExt = ""
        Me.RCManPlan.LabelStatus = Nothing
        Me.RCManPlan.Location = New System.Drawing.Point(6, 25)
        Me.RCManPlan.Name = "RCManPlan"
        Me.RCManPlan.Priority = CType(2, Short)
        Me.RCManPlan.QualifierType = Nothing
        Me.RCManPlan.QualifierValue = Nothing
        Me.RCManPlan.RCtermID = "00eb5"
        Me.RCManPlan.RCtermIDE = "000000"
        Me.RCManPlan.ReadCode = "66AR."
        Me.RCManPlan.SetToolTip = Nothing
        Me.RCManPlan.Size = New System.Drawing.Size(229, 20)
        Me.RCManPlan.StartDate = New Date(CType(0, Long))
        Me.RCManPlan.TabIndex = 0
        Me.RCManPlan.Units = Nothing
        Me.RCManPlan.Value = CType(0, Short)
        Me.RCManPlan.Visibility = True
        Me.RCManPlan.vText = ""
        Me.RCManPlan.vTextStatus = True
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.BtnRetinal)
        Me.TabPage12.Controls.Add(Me.GroupBox31)
        Me.TabPage12.Controls.Add(Me.GroupBox30)
        Me.TabPage12.Controls.Add(Me.GroupBox29)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(615, 580)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "Retinal Screening & Flu Vac"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'BtnRetinal
        '
        Me.BtnRetinal.Location = New System.Drawing.Point(209, 441)
        Me.BtnRetinal.Name = "BtnRetinal"
        Me.BtnRetinal.Size = New System.Drawing.Size(196, 23)
        Me.BtnRetinal.TabIndex = 11
        Me.BtnRetinal.Text = "Show historical data for this screen"
        Me.BtnRetinal.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label67)
        Me.GroupBox31.Controls.Add(Me.Label66)
        Me.GroupBox31.Controls.Add(Me.Label65)
        Me.GroupBox31.Controls.Add(Me.Label64)
        Me.GroupBox31.Controls.Add(Me.Label12)
        Me.GroupBox31.Controls.Add(Me.Label10)
        Me.GroupBox31.Controls.Add(Me.RCFluDeclined)
        Me.GroupBox31.Controls.Add(Me.RCFluContra)
        Me.GroupBox31.Controls.Add(Me.RCFluAllergy)
        Me.GroupBox31.Controls.Add(Me.RCFluVac)
        Me.GroupBox31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox31.Location = New System.Drawing.Point(16, 236)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(582, 189)
        Me.GroupBox31.TabIndex = 10
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Influenza Vaccination"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Yellow
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Red
        Me.Label67.Location = New System.Drawing.Point(555, 158)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(17, 16)
        Me.Label67.TabIndex = 12
        Me.Label67.Text = "C"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Yellow
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Red
        Me.Label66.Location = New System.Drawing.Point(279, 158)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(17, 16)
        Me.Label66.TabIndex = 11
        Me.Label66.Text = "C"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Yellow
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Red
        Me.Label65.Location = New System.Drawing.Point(279, 91)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(17, 16)
        Me.Label65.TabIndex = 10
        Me.Label65.Text = "C"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Yellow
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Red
        Me.Label64.Location = New System.Drawing.Point(279, 31)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(17, 16)
        Me.Label64.TabIndex = 9
        Me.Label64.Text = "C"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(21, 125)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(390, 14)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Influenza vaccination contraindicated or refused (expiring exception)  "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(21, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(332, 14)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Influenza vaccination adverse effect (persisting exception) "
        '
        'RCFluDeclined
        '
        Me.RCFluDeclined.BackColor = System.Drawing.Color.Transparent
        Me.RCFluDeclined.Caption = "Influenza vaccination declined"
        Me.RCFluDeclined.Description = "Seasonal influenza vaccination declined"
        Me.RCFluDeclined.EpisodeType = Nothing
        Me.RCFluDeclined.EpisodeTypeFlag = False
        Me.RCFluDeclined.Extension = Nothing
        Me.RCFluDeclined.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCFluDeclined.HiddenExt = ""
        Me.RCFluDeclined.LabelStatus = Nothing
        Me.RCFluDeclined.Location = New System.Drawing.Point(313, 155)
        Me.RCFluDeclined.Name = "RCFluDeclined"
        Me.RCFluDeclined.Priority = CType(2, Short)
        Me.RCFluDeclined.QualifierType = Nothing
        Me.RCFluDeclined.QualifierValue = Nothing
        Me.RCFluDeclined.RCtermID = "YajUE"
        Me.RCFluDeclined.RCtermIDE = "000000"
        Me.RCFluDeclined.ReadCode = "9OX51"
        Me.RCFluDeclined.SetToolTip = Nothing
        Me.RCFluDeclined.Size = New System.Drawing.Size(240, 20)
        Me.RCFluDeclined.StartDate = New Date(CType(0, Long))
        Me.RCFluDeclined.TabIndex = 5
        Me.RCFluDeclined.Units = Nothing
        Me.RCFluDeclined.Value = CType(0, Short)
        Me.RCFluDeclined.Visibility = True
        Me.RCFluDeclined.vText = ""
        Me.RCFluDeclined.vTextStatus = True
        '
        'RCFluContra
        '
        Me.RCFluContra.BackColor = System.Drawing.Color.Transparent
        Me.RCFluContra.Caption = "Influenza vaccination contraindicated"
        Me.RCFluContra.Description = "Seasonal influenza vaccination contraindicated"
        Me.RCFluContra.EpisodeType = Nothing
        Me.RCFluContra.EpisodeTypeFlag = False
    End Sub

End Class
