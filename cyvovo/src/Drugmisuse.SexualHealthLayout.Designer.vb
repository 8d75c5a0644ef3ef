Partial Class Drugmisuse
    Inherits RenneRio.FrmBlank

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Drugmisuse))
        '
        'RCvalue32
        '
        Me.RCvalue32.RCtermIDE = "000000"
        Me.RCvalue32.ReadCode = "65MG."
        Me.RCvalue32.SetToolTip = Nothing
        Me.RCvalue32.Size = New System.Drawing.Size(159, 20)
        Me.RCvalue32.StartDate = New Date(CType(0, Long))
        Me.RCvalue32.TabIndex = 3
        Me.RCvalue32.Units = Nothing
        Me.RCvalue32.Value = CType(0, Short)
        Me.RCvalue32.Visibility = True
        Me.RCvalue32.vText = ""
        Me.RCvalue32.vTextStatus = True
        '
        'RCvalue33
        '
        Me.RCvalue33.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue33.Caption = "3rd combined imm"
        Me.RCvalue33.Description = "3rd combined hep A & B vaccn"
        Me.RCvalue33.EpisodeType = Nothing
        Me.RCvalue33.EpisodeTypeFlag = False
        Me.RCvalue33.Extension = Nothing
        Me.RCvalue33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue33.HiddenExt = ""
        Me.RCvalue33.LabelStatus = Nothing
        Me.RCvalue33.Location = New System.Drawing.Point(394, 94)
        Me.RCvalue33.Name = "RCvalue33"
        Me.RCvalue33.Priority = CType(2, Short)
        Me.RCvalue33.QualifierType = Nothing
        Me.RCvalue33.QualifierValue = Nothing
        Me.RCvalue33.RCtermID = "00eW5"
        Me.RCvalue33.RCtermIDE = "000000"
        Me.RCvalue33.ReadCode = "65MF."
        Me.RCvalue33.SetToolTip = Nothing
        Me.RCvalue33.Size = New System.Drawing.Size(159, 20)
        Me.RCvalue33.StartDate = New Date(CType(0, Long))
        Me.RCvalue33.TabIndex = 2
        Me.RCvalue33.Units = Nothing
        Me.RCvalue33.Value = CType(0, Short)
        Me.RCvalue33.Visibility = True
        Me.RCvalue33.vText = ""
        Me.RCvalue33.vTextStatus = True
        '
        'RCvalue29
        '
        Me.RCvalue29.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue29.Caption = "Hep B booster imm"
        Me.RCvalue29.Description = "Boost hepatitis B vaccination"
        Me.RCvalue29.EpisodeType = Nothing
        Me.RCvalue29.EpisodeTypeFlag = False
        Me.RCvalue29.Extension = Nothing
        Me.RCvalue29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue29.HiddenExt = ""
        Me.RCvalue29.LabelStatus = Nothing
        Me.RCvalue29.Location = New System.Drawing.Point(201, 120)
        Me.RCvalue29.Name = "RCvalue29"
        Me.RCvalue29.Priority = CType(2, Short)
        Me.RCvalue29.QualifierType = Nothing
        Me.RCvalue29.QualifierValue = Nothing
        Me.RCvalue29.RCtermID = "00eV7"
        Me.RCvalue29.RCtermIDE = "000000"
        Me.RCvalue29.ReadCode = "65F4."
        Me.RCvalue29.SetToolTip = Nothing
        Me.RCvalue29.Size = New System.Drawing.Size(159, 20)
        Me.RCvalue29.StartDate = New Date(CType(0, Long))
        Me.RCvalue29.TabIndex = 4
        Me.RCvalue29.Units = Nothing
        Me.RCvalue29.Value = CType(0, Short)
        Me.RCvalue29.Visibility = True
        Me.RCvalue29.vText = ""
        Me.RCvalue29.vTextStatus = True
        '
        'RCvalue34
        '
        Me.RCvalue34.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue34.Caption = "2nd combined imm"
        Me.RCvalue34.Description = "2nd combined hep A & B vaccn"
        Me.RCvalue34.EpisodeType = Nothing
        Me.RCvalue34.EpisodeTypeFlag = False
        Me.RCvalue34.Extension = Nothing
        Me.RCvalue34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue34.HiddenExt = ""
        Me.RCvalue34.LabelStatus = Nothing
        Me.RCvalue34.Location = New System.Drawing.Point(394, 68)
        Me.RCvalue34.Name = "RCvalue34"
        Me.RCvalue34.Priority = CType(2, Short)
        Me.RCvalue34.QualifierType = Nothing
        Me.RCvalue34.QualifierValue = Nothing
        Me.RCvalue34.RCtermID = "00eW4"
        Me.RCvalue34.RCtermIDE = "000000"
        Me.RCvalue34.ReadCode = "65ME."
        Me.RCvalue34.SetToolTip = Nothing
        Me.RCvalue34.Size = New System.Drawing.Size(159, 20)
        Me.RCvalue34.StartDate = New Date(CType(0, Long))
        Me.RCvalue34.TabIndex = 1
        Me.RCvalue34.Units = Nothing
        Me.RCvalue34.Value = CType(0, Short)
        Me.RCvalue34.Visibility = True
        Me.RCvalue34.vText = ""
        Me.RCvalue34.vTextStatus = True
        '
        'RCvalue35
        '
        Me.RCvalue35.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue35.Caption = "1st combined imm"
        Me.RCvalue35.Description = "1st combined hep A & B vaccn"
        Me.RCvalue35.EpisodeType = Nothing
        Me.RCvalue35.EpisodeTypeFlag = False
        Me.RCvalue35.Extension = Nothing
        Me.RCvalue35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue35.HiddenExt = ""
        Me.RCvalue35.LabelStatus = Nothing
        Me.RCvalue35.Location = New System.Drawing.Point(394, 42)
        Me.RCvalue35.Name = "RCvalue35"
        Me.RCvalue35.Priority = CType(2, Short)
        Me.RCvalue35.QualifierType = Nothing
        Me.RCvalue35.QualifierValue = Nothing
        Me.RCvalue35.RCtermID = "00eW3"
        Me.RCvalue35.RCtermIDE = "000000"
        Me.RCvalue35.ReadCode = "65MD."
        Me.RCvalue35.SetToolTip = Nothing
        Me.RCvalue35.Size = New System.Drawing.Size(159, 20)
        Me.RCvalue35.StartDate = New Date(CType(0, Long))
        Me.RCvalue35.TabIndex = 0
        Me.RCvalue35.Units = Nothing
        Me.RCvalue35.Value = CType(0, Short)
        Me.RCvalue35.Visibility = True
        Me.RCvalue35.vText = ""
        Me.RCvalue35.vTextStatus = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label28.Location = New System.Drawing.Point(408, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(139, 14)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "Hep A and B Combined Imm"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label27.Location = New System.Drawing.Point(216, 21)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(106, 14)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Hep B Immunisations"
        '
        'RCvalue28
        '
        Me.RCvalue28.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue28.Caption = "3rd Hep B imm"
        Me.RCvalue28.Description = "3rd hepatitis B vaccination"
        Me.RCvalue28.EpisodeType = Nothing
        Me.RCvalue28.EpisodeTypeFlag = False
        Me.RCvalue28.Extension = Nothing
        Me.RCvalue28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue28.HiddenExt = ""
        Me.RCvalue28.LabelStatus = Nothing
        Me.RCvalue28.Location = New System.Drawing.Point(201, 94)
        Me.RCvalue28.Name = "RCvalue28"
        Me.RCvalue28.Priority = CType(2, Short)
        Me.RCvalue28.QualifierType = Nothing
        Me.RCvalue28.QualifierValue = Nothing
        Me.RCvalue28.RCtermID = "00eV6"
        Me.RCvalue28.RCtermIDE = "000000"
        Me.RCvalue28.ReadCode = "65F3."
        Me.RCvalue28.SetToolTip = Nothing
        Me.RCvalue28.Size = New System.Drawing.Size(159, 20)
        Me.RCvalue28.StartDate = New Date(CType(0, Long))
        Me.RCvalue28.TabIndex = 2
        Me.RCvalue28.Units = Nothing
        Me.RCvalue28.Value = CType(0, Short)
        Me.RCvalue28.Visibility = True
        Me.RCvalue28.vText = ""
        Me.RCvalue28.vTextStatus = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label6.Location = New System.Drawing.Point(24, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 14)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Hep A Immunisations"
        '
        'RCvalue7
        '
        Me.RCvalue7.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue7.Caption = "2nd Hep B imm"
        Me.RCvalue7.Description = "2nd hepatitis B vaccination"
        Me.RCvalue7.EpisodeType = Nothing
        Me.RCvalue7.EpisodeTypeFlag = False
        Me.RCvalue7.Extension = Nothing
        Me.RCvalue7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue7.HiddenExt = ""
        Me.RCvalue7.LabelStatus = Nothing
        Me.RCvalue7.Location = New System.Drawing.Point(201, 68)
        Me.RCvalue7.Name = "RCvalue7"
        Me.RCvalue7.Priority = CType(2, Short)
        Me.RCvalue7.QualifierType = Nothing
        Me.RCvalue7.QualifierValue = Nothing
        Me.RCvalue7.RCtermID = "00eV5"
        Me.RCvalue7.RCtermIDE = "000000"
        Me.RCvalue7.ReadCode = "65F2."
        Me.RCvalue7.SetToolTip = Nothing
        Me.RCvalue7.Size = New System.Drawing.Size(159, 20)
        Me.RCvalue7.StartDate = New Date(CType(0, Long))
        Me.RCvalue7.TabIndex = 1
        Me.RCvalue7.Units = Nothing
        Me.RCvalue7.Value = CType(0, Short)
        Me.RCvalue7.Visibility = True
        Me.RCvalue7.vText = ""
        Me.RCvalue7.vTextStatus = True
        '
        'RCvalue9
        '
        Me.RCvalue9.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue9.Caption = "1st Hep B imm"
        Me.RCvalue9.Description = "1st hepatitis B vaccination"
        Me.RCvalue9.EpisodeType = Nothing
        Me.RCvalue9.EpisodeTypeFlag = False
        Me.RCvalue9.Extension = Nothing
        Me.RCvalue9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue9.HiddenExt = ""
        Me.RCvalue9.LabelStatus = Nothing
        Me.RCvalue9.Location = New System.Drawing.Point(201, 42)
        Me.RCvalue9.Name = "RCvalue9"
        Me.RCvalue9.Priority = CType(2, Short)
        Me.RCvalue9.QualifierType = Nothing
        Me.RCvalue9.QualifierValue = Nothing
        Me.RCvalue9.RCtermID = "00eV4"
        Me.RCvalue9.RCtermIDE = "000000"
        Me.RCvalue9.ReadCode = "65F1."
        Me.RCvalue9.SetToolTip = Nothing
        Me.RCvalue9.Size = New System.Drawing.Size(159, 20)
        Me.RCvalue9.StartDate = New Date(CType(0, Long))
        Me.RCvalue9.TabIndex = 0
        Me.RCvalue9.Units = Nothing
        Me.RCvalue9.Value = CType(0, Short)
        Me.RCvalue9.Visibility = True
        Me.RCvalue9.vText = ""
        Me.RCvalue9.vTextStatus = True
        '
        'RCvalue3
        '
        Me.RCvalue3.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue3.Caption = "2nd Hep A imm"
        Me.RCvalue3.Description = "2nd hepatitis A vaccination"
        Me.RCvalue3.EpisodeType = Nothing
        Me.RCvalue3.EpisodeTypeFlag = False
        Me.RCvalue3.Extension = Nothing
        Me.RCvalue3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue3.HiddenExt = ""
        Me.RCvalue3.LabelStatus = Nothing
        Me.RCvalue3.Location = New System.Drawing.Point(8, 68)
        Me.RCvalue3.Name = "RCvalue3"
        Me.RCvalue3.Priority = CType(2, Short)
        Me.RCvalue3.QualifierType = Nothing
        Me.RCvalue3.QualifierValue = Nothing
        Me.RCvalue3.RCtermID = "00eVE"
        Me.RCvalue3.RCtermIDE = "000000"
        Me.RCvalue3.ReadCode = "65FB."
        Me.RCvalue3.SetToolTip = Nothing
        Me.RCvalue3.Size = New System.Drawing.Size(159, 20)
        Me.RCvalue3.StartDate = New Date(CType(0, Long))
        Me.RCvalue3.TabIndex = 1
        Me.RCvalue3.Units = Nothing
        Me.RCvalue3.Value = CType(0, Short)
        Me.RCvalue3.Visibility = True
        Me.RCvalue3.vText = ""
        Me.RCvalue3.vTextStatus = True
        '
        'RCvalue2
        '
        Me.RCvalue2.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue2.Caption = "1st Hep A imm"
        Me.RCvalue2.Description = "1st hepatitis A vaccination"
        Me.RCvalue2.EpisodeType = Nothing
        Me.RCvalue2.EpisodeTypeFlag = False
        Me.RCvalue2.Extension = Nothing
        Me.RCvalue2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue2.HiddenExt = ""
        Me.RCvalue2.LabelStatus = Nothing
        Me.RCvalue2.Location = New System.Drawing.Point(8, 42)
        Me.RCvalue2.Name = "RCvalue2"
        Me.RCvalue2.Priority = CType(2, Short)
        Me.RCvalue2.QualifierType = Nothing
        Me.RCvalue2.QualifierValue = Nothing
        Me.RCvalue2.RCtermID = "00eVD"
        Me.RCvalue2.RCtermIDE = "000000"
        Me.RCvalue2.ReadCode = "65FA."
        Me.RCvalue2.SetToolTip = Nothing
        Me.RCvalue2.Size = New System.Drawing.Size(159, 20)
        Me.RCvalue2.StartDate = New Date(CType(0, Long))
        Me.RCvalue2.TabIndex = 0
        Me.RCvalue2.Units = Nothing
        Me.RCvalue2.Value = CType(0, Short)
        Me.RCvalue2.Visibility = True
        Me.RCvalue2.vText = ""
        Me.RCvalue2.vTextStatus = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.SubmitFrame9)
        Me.TabPage9.Controls.Add(Me.SubmitFrame3)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(615, 580)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "BBV and Sexual Health Discussion"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'SubmitFrame9
        '
        Me.SubmitFrame9.Controls.Add(Me.LinkBBVPrevention)
        Me.SubmitFrame9.Controls.Add(Me.RCBBVPrevention)
        Me.SubmitFrame9.Controls.Add(Me.LinkIEP)
        Me.SubmitFrame9.Controls.Add(Me.LblInjecting)
        Me.SubmitFrame9.Controls.Add(Me.RCvalue5)
        Me.SubmitFrame9.Controls.Add(Me.RCBBV)
        Me.SubmitFrame9.Controls.Add(Me.RCInjecting)
        Me.SubmitFrame9.Controls.Add(Me.RCvalue4)
        Me.SubmitFrame9.Controls.Add(Me.RCvalue6)
        Me.SubmitFrame9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame9.Location = New System.Drawing.Point(16, 16)
        Me.SubmitFrame9.Name = "SubmitFrame9"
        Me.SubmitFrame9.Size = New System.Drawing.Size(581, 117)
        Me.SubmitFrame9.TabIndex = 8
        Me.SubmitFrame9.TabStop = False
        Me.SubmitFrame9.Text = "BBV Discussion"
        '
        'LinkBBVPrevention
        '
        Me.LinkBBVPrevention.AutoSize = True
        Me.LinkBBVPrevention.Location = New System.Drawing.Point(381, 40)
        Me.LinkBBVPrevention.Name = "LinkBBVPrevention"
        Me.LinkBBVPrevention.Size = New System.Drawing.Size(119, 14)
        Me.LinkBBVPrevention.TabIndex = 73
        Me.LinkBBVPrevention.TabStop = True
        Me.LinkBBVPrevention.Text = "BBV Prevention Leaflet"
        '
        'RCBBVPrevention
        '
        Me.RCBBVPrevention.BackColor = System.Drawing.Color.Transparent
        Me.RCBBVPrevention.Caption = "BBV Prevention Leaflet issued"
        Me.RCBBVPrevention.Description = "Self-help advice leaflet given"
        Me.RCBBVPrevention.EpisodeType = Nothing
        Me.RCBBVPrevention.EpisodeTypeFlag = False
        Me.RCBBVPrevention.Extension = Nothing
        Me.RCBBVPrevention.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBBVPrevention.HiddenExt = ""
        Me.RCBBVPrevention.LabelStatus = Nothing
        Me.RCBBVPrevention.Location = New System.Drawing.Point(364, 19)
        Me.RCBBVPrevention.Name = "RCBBVPrevention"
        Me.RCBBVPrevention.Priority = CType(2, Short)
        Me.RCBBVPrevention.QualifierType = Nothing
        Me.RCBBVPrevention.QualifierValue = Nothing
        Me.RCBBVPrevention.RCtermID = "YagFY"
        Me.RCBBVPrevention.RCtermIDE = "000000"
        Me.RCBBVPrevention.ReadCode = "8CE.."
        Me.RCBBVPrevention.SetToolTip = Nothing
        Me.RCBBVPrevention.Size = New System.Drawing.Size(207, 20)
        Me.RCBBVPrevention.StartDate = New Date(CType(0, Long))
        Me.RCBBVPrevention.TabIndex = 72
        Me.RCBBVPrevention.Units = Nothing
        Me.RCBBVPrevention.Value = CType(0, Short)
        Me.RCBBVPrevention.Visibility = True
        Me.RCBBVPrevention.vText = ""
        Me.RCBBVPrevention.vTextStatus = True
        '
        'LinkIEP
        '
        Me.LinkIEP.AutoSize = True
        Me.LinkIEP.Location = New System.Drawing.Point(23, 93)
        Me.LinkIEP.Name = "LinkIEP"
        Me.LinkIEP.Size = New System.Drawing.Size(145, 14)
        Me.LinkIEP.TabIndex = 32
        Me.LinkIEP.TabStop = True
        Me.LinkIEP.Text = "Injecting Equipment Provision"
        '
        'LblInjecting
        '
        Me.LblInjecting.AutoSize = True
        Me.LblInjecting.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInjecting.Location = New System.Drawing.Point(23, 48)
        Me.LblInjecting.Name = "LblInjecting"
        Me.LblInjecting.Size = New System.Drawing.Size(118, 14)
        Me.LblInjecting.TabIndex = 13
        Me.LblInjecting.Text = "Injecting Status Details:"
        '
        'RCvalue5
        '
        Me.RCvalue5.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue5.Caption = "Previously injecting drug use"
        Me.RCvalue5.Description = "Previously injecting drug user"
        Me.RCvalue5.EpisodeType = Nothing
        Me.RCvalue5.EpisodeTypeFlag = False
        Me.RCvalue5.Extension = Nothing
        Me.RCvalue5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue5.HiddenExt = ""
        Me.RCvalue5.LabelStatus = Nothing
        Me.RCvalue5.Location = New System.Drawing.Point(170, 70)
        Me.RCvalue5.Name = "RCvalue5"
        Me.RCvalue5.Priority = CType(2, Short)
        Me.RCvalue5.QualifierType = Nothing
        Me.RCvalue5.QualifierValue = Nothing
        Me.RCvalue5.RCtermID = "Yanwp"
        Me.RCvalue5.RCtermIDE = "000000"
        Me.RCvalue5.ReadCode = "13cJ."
        Me.RCvalue5.SetToolTip = Nothing
        Me.RCvalue5.Size = New System.Drawing.Size(198, 20)
        Me.RCvalue5.StartDate = New Date(CType(0, Long))
        Me.RCvalue5.TabIndex = 10
        Me.RCvalue5.Units = Nothing
        Me.RCvalue5.Value = CType(0, Short)
        Me.RCvalue5.Visibility = True
        Me.RCvalue5.vText = ""
        Me.RCvalue5.vTextStatus = True
        '
        'RCBBV
        '
        Me.RCBBV.BackColor = System.Drawing.Color.Transparent
        Me.RCBBV.Caption = "BBV prevention and testing discussed"
        Me.RCBBV.Description = "Lifestyle advice regarding drug misuse"
        Me.RCBBV.EpisodeType = Nothing
        Me.RCBBV.EpisodeTypeFlag = False
        Me.RCBBV.Extension = ""
        Me.RCBBV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCBBV.HiddenExt = "BBV prevention and testing"
        Me.RCBBV.LabelStatus = Nothing
        Me.RCBBV.Location = New System.Drawing.Point(6, 19)
        Me.RCBBV.Name = "RCBBV"
        Me.RCBBV.Priority = CType(2, Short)
        Me.RCBBV.QualifierType = Nothing
        Me.RCBBV.QualifierValue = Nothing
        Me.RCBBV.RCtermID = "YamHK"
        Me.RCBBV.RCtermIDE = "000000"
        Me.RCBBV.ReadCode = "67H3."
        Me.RCBBV.SetToolTip = Nothing
        Me.RCBBV.Size = New System.Drawing.Size(252, 20)
        Me.RCBBV.StartDate = New Date(CType(0, Long))
        Me.RCBBV.TabIndex = 5
        Me.RCBBV.Units = Nothing
        Me.RCBBV.Value = CType(0, Short)
        Me.RCBBV.Visibility = True
        Me.RCBBV.vText = ""
        Me.RCBBV.vTextStatus = True
        '
        'RCInjecting
        '
        Me.RCInjecting.BackColor = System.Drawing.Color.Transparent
        Me.RCInjecting.Caption = "Injecting status"
        Me.RCInjecting.Description = Nothing
        Me.RCInjecting.EpisodeType = Nothing
        Me.RCInjecting.EpisodeTypeFlag = False
        Me.RCInjecting.Extension = Nothing
        Me.RCInjecting.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCInjecting.HiddenExt = ""
        Me.RCInjecting.LabelStatus = Nothing
        Me.RCInjecting.Location = New System.Drawing.Point(6, 46)
        Me.RCInjecting.Name = "RCInjecting"
        Me.RCInjecting.Priority = CType(0, Short)
        Me.RCInjecting.QualifierType = Nothing
        Me.RCInjecting.QualifierValue = Nothing
        Me.RCInjecting.RCtermID = "000000"
        Me.RCInjecting.RCtermIDE = "000000"
        Me.RCInjecting.ReadCode = "9N4Z."
        Me.RCInjecting.SetToolTip = Nothing
        Me.RCInjecting.Size = New System.Drawing.Size(100, 20)
        Me.RCInjecting.StartDate = New Date(CType(0, Long))
        Me.RCInjecting.TabIndex = 12
        Me.RCInjecting.Units = Nothing
        Me.RCInjecting.Value = CType(0, Short)
        Me.RCInjecting.Visibility = True
        Me.RCInjecting.Visible = False
        Me.RCInjecting.vText = ""
        Me.RCInjecting.vTextStatus = True
        '
        'RCvalue4
        '
        Me.RCvalue4.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue4.Caption = "Never injected drugs"
        Me.RCvalue4.Description = "Never injecting drug user"
        Me.RCvalue4.EpisodeType = Nothing
        Me.RCvalue4.EpisodeTypeFlag = False
        Me.RCvalue4.Extension = Nothing
        Me.RCvalue4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue4.HiddenExt = ""
        Me.RCvalue4.LabelStatus = Nothing
        Me.RCvalue4.Location = New System.Drawing.Point(6, 70)
        Me.RCvalue4.Name = "RCvalue4"
        Me.RCvalue4.Priority = CType(2, Short)
        Me.RCvalue4.QualifierType = Nothing
        Me.RCvalue4.QualifierValue = Nothing
        Me.RCvalue4.RCtermID = "YamlV"
        Me.RCvalue4.RCtermIDE = "000000"
        Me.RCvalue4.ReadCode = "13c2."
        Me.RCvalue4.SetToolTip = Nothing
        Me.RCvalue4.Size = New System.Drawing.Size(160, 20)
        Me.RCvalue4.StartDate = New Date(CType(0, Long))
        Me.RCvalue4.TabIndex = 9
        Me.RCvalue4.Units = Nothing
        Me.RCvalue4.Value = CType(0, Short)
        Me.RCvalue4.Visibility = True
        Me.RCvalue4.vText = ""
        Me.RCvalue4.vTextStatus = True
        '
        'RCvalue6
        '
        Me.RCvalue6.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue6.Caption = "Injected during last 12 months"
        Me.RCvalue6.Description = "Injecting drug user"
        Me.RCvalue6.EpisodeType = Nothing
        Me.RCvalue6.EpisodeTypeFlag = False
        Me.RCvalue6.Extension = ""
        Me.RCvalue6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue6.HiddenExt = "Injected during last 12 months"
        Me.RCvalue6.LabelStatus = Nothing
        Me.RCvalue6.Location = New System.Drawing.Point(368, 70)
        Me.RCvalue6.Name = "RCvalue6"
        Me.RCvalue6.Priority = CType(2, Short)
        Me.RCvalue6.QualifierType = Nothing
        Me.RCvalue6.QualifierValue = Nothing
        Me.RCvalue6.RCtermID = "YMC1d"
        Me.RCvalue6.RCtermIDE = "000000"
        Me.RCvalue6.ReadCode = "13c0."
        Me.RCvalue6.SetToolTip = Nothing
        Me.RCvalue6.Size = New System.Drawing.Size(203, 20)
        Me.RCvalue6.StartDate = New Date(CType(0, Long))
        Me.RCvalue6.TabIndex = 11
        Me.RCvalue6.Units = Nothing
        Me.RCvalue6.Value = CType(0, Short)
        Me.RCvalue6.Visibility = True
        Me.RCvalue6.vText = ""
        Me.RCvalue6.vTextStatus = True
        '
        'SubmitFrame3
        '
        Me.SubmitFrame3.Controls.Add(Me.LinkLARCLeaflet)
        Me.SubmitFrame3.Controls.Add(Me.LinkLSHHowtofindus)
        Me.SubmitFrame3.Controls.Add(Me.Label56)
        Me.SubmitFrame3.Controls.Add(Me.Label57)
        Me.SubmitFrame3.Controls.Add(Me.LinkCCard2)
        Me.SubmitFrame3.Controls.Add(Me.Label54)
        Me.SubmitFrame3.Controls.Add(Me.Label55)
        Me.SubmitFrame3.Controls.Add(Me.LinkLSHWellbeing)
        Me.SubmitFrame3.Controls.Add(Me.LinkCCard1)
        Me.SubmitFrame3.Controls.Add(Me.Label52)
        Me.SubmitFrame3.Controls.Add(Me.Label53)
        Me.SubmitFrame3.Controls.Add(Me.LinkLSHProfessionals)
        Me.SubmitFrame3.Controls.Add(Me.Linkrefhelp)
        Me.SubmitFrame3.Controls.Add(Me.Label51)
        Me.SubmitFrame3.Controls.Add(Me.Label50)
        Me.SubmitFrame3.Controls.Add(Me.Label49)
        Me.SubmitFrame3.Controls.Add(Me.RCSexHealth)
        Me.SubmitFrame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame3.Location = New System.Drawing.Point(16, 139)
        Me.SubmitFrame3.Name = "SubmitFrame3"
        Me.SubmitFrame3.Size = New System.Drawing.Size(581, 337)
        Me.SubmitFrame3.TabIndex = 5
        Me.SubmitFrame3.TabStop = False
        Me.SubmitFrame3.Text = "Sexual Health Discussion"
        '
        'LinkLARCLeaflet
        '
        Me.LinkLARCLeaflet.AutoSize = True
        Me.LinkLARCLeaflet.Location = New System.Drawing.Point(32, 269)
        Me.LinkLARCLeaflet.Name = "LinkLARCLeaflet"
        Me.LinkLARCLeaflet.Size = New System.Drawing.Size(73, 14)
        Me.LinkLARCLeaflet.TabIndex = 60
        Me.LinkLARCLeaflet.TabStop = True
        Me.LinkLARCLeaflet.Text = "vLARC leaflet"
        '
        'LinkLSHHowtofindus
        '
        Me.LinkLSHHowtofindus.AutoSize = True
        Me.LinkLSHHowtofindus.Location = New System.Drawing.Point(32, 312)
        Me.LinkLSHHowtofindus.Name = "LinkLSHHowtofindus"
        Me.LinkLSHHowtofindus.Size = New System.Drawing.Size(300, 14)
        Me.LinkLSHHowtofindus.TabIndex = 59
        Me.LinkLSHHowtofindus.TabStop = True
        Me.LinkLSHHowtofindus.Text = "www.lothiansexualhealth.scot.nhs.uk/services/howtofindus"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(16, 294)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(11, 14)
        Me.Label56.TabIndex = 58
        Me.Label56.Text = "-"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(32, 294)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(148, 14)
        Me.Label57.TabIndex = 57
        Me.Label57.Text = "Signposting to other services"
        '
        'LinkCCard2
        '
        Me.LinkCCard2.AutoSize = True
        Me.LinkCCard2.Location = New System.Drawing.Point(32, 248)
        Me.LinkCCard2.Name = "LinkCCard2"
        Me.LinkCCard2.Size = New System.Drawing.Size(101, 14)
        Me.LinkCCard2.TabIndex = 56
        Me.LinkCCard2.TabStop = True
        Me.LinkCCard2.Text = "www.ccard.org.uk"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(16, 231)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(11, 14)
        Me.Label54.TabIndex = 55
        Me.Label54.Text = "-"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(32, 231)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(434, 14)
        Me.Label55.TabIndex = 54
        Me.Label55.Text = "Discussion of contraceptive needs including long acting reversible contraception " & _
            "(LARC)"
        '
        'LinkLSHWellbeing
        '
        Me.LinkLSHWellbeing.AutoSize = True
        Me.LinkLSHWellbeing.Location = New System.Drawing.Point(32, 208)
        Me.LinkLSHWellbeing.Name = "LinkLSHWellbeing"
        Me.LinkLSHWellbeing.Size = New System.Drawing.Size(348, 14)
        Me.LinkLSHWellbeing.TabIndex = 53
        Me.LinkLSHWellbeing.TabStop = True
        Me.LinkLSHWellbeing.Text = "www.lothiansexualhealth.scot.nhs.uk/sexualhealthwellbeing/safersex"
        '
        'LinkCCard1
        '
        Me.LinkCCard1.AutoSize = True
        Me.LinkCCard1.Location = New System.Drawing.Point(32, 189)
        Me.LinkCCard1.Name = "LinkCCard1"
        Me.LinkCCard1.Size = New System.Drawing.Size(101, 14)
        Me.LinkCCard1.TabIndex = 52
        Me.LinkCCard1.TabStop = True
        Me.LinkCCard1.Text = "www.ccard.org.uk"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(16, 172)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(11, 14)
        Me.Label52.TabIndex = 51
        Me.Label52.Text = "-"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(32, 172)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(184, 14)
        Me.Label53.TabIndex = 50
        Me.Label53.Text = "Advice about protection against STIs"
        '
        'LinkLSHProfessionals
        '
        Me.LinkLSHProfessionals.AutoSize = True
        Me.LinkLSHProfessionals.Location = New System.Drawing.Point(32, 151)
        Me.LinkLSHProfessionals.Name = "LinkLSHProfessionals"
        Me.LinkLSHProfessionals.Size = New System.Drawing.Size(191, 14)
        Me.LinkLSHProfessionals.TabIndex = 49
        Me.LinkLSHProfessionals.TabStop = True
        Me.LinkLSHProfessionals.Text = "www.lothiansexualhealth.scot.nhs.uk"
        '
        'Linkrefhelp
        '
        Me.Linkrefhelp.AutoSize = True
        Me.Linkrefhelp.Location = New System.Drawing.Point(32, 132)
        Me.Linkrefhelp.Name = "Linkrefhelp"
        Me.Linkrefhelp.Size = New System.Drawing.Size(133, 14)
        Me.Linkrefhelp.TabIndex = 48
        Me.Linkrefhelp.TabStop = True
        Me.Linkrefhelp.Text = "www.refhelp.scot.nhs.uk"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(16, 115)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(11, 14)
        Me.Label51.TabIndex = 47
        Me.Label51.Text = "-"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(32, 115)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(195, 14)
        Me.Label50.TabIndex = 46
        Me.Label50.Text = "Screening for risk or symptoms of STIs"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(15, 52)
        Me.Label49.MaximumSize = New System.Drawing.Size(600, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(551, 56)
        Me.Label49.TabIndex = 45
        Me.Label49.Text = resources.GetString("Label49.Text")
        '
        'RCSexHealth
        '
        Me.RCSexHealth.BackColor = System.Drawing.Color.Transparent
        Me.RCSexHealth.Caption = "Sexual Health and Contraception Discussion"
        Me.RCSexHealth.Description = "Health education - sexual health"
        Me.RCSexHealth.EpisodeType = Nothing
        Me.RCSexHealth.EpisodeTypeFlag = False
        Me.RCSexHealth.Extension = ""
        Me.RCSexHealth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSexHealth.HiddenExt = ""
        Me.RCSexHealth.LabelStatus = Nothing
        Me.RCSexHealth.Location = New System.Drawing.Point(6, 22)
        Me.RCSexHealth.Name = "RCSexHealth"
        Me.RCSexHealth.Priority = CType(2, Short)
        Me.RCSexHealth.QualifierType = Nothing
        Me.RCSexHealth.QualifierValue = Nothing
        Me.RCSexHealth.RCtermID = "Yalkb"
        Me.RCSexHealth.RCtermIDE = "000000"
        Me.RCSexHealth.ReadCode = "679K."
        Me.RCSexHealth.SetToolTip = Nothing
        Me.RCSexHealth.Size = New System.Drawing.Size(280, 20)
        Me.RCSexHealth.StartDate = New Date(CType(0, Long))
        Me.RCSexHealth.TabIndex = 5
        Me.RCSexHealth.Units = Nothing
        Me.RCSexHealth.Value = CType(0, Short)
        Me.RCSexHealth.Visibility = True
        Me.RCSexHealth.vText = ""
        Me.RCSexHealth.vTextStatus = True
        '
        'Drugmisuse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 653)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Drugmisuse"
        Me.Text = "Drug Misuse"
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
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.HistGridX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubmitFrame1.ResumeLayout(False)
        Me.SubmitFrame1.PerformLayout()
        Me.SubmitFrame2.ResumeLayout(False)
        Me.SubmitFrame2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.SubmitFrame7.ResumeLayout(False)
        Me.SubmitFrame7.PerformLayout()
        Me.SubmitFrame6.ResumeLayout(False)
        Me.SubmitFrame5.ResumeLayout(False)
        Me.SubmitFrame5.PerformLayout()
        Me.SubmitFrame4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.SubmitFrame19.ResumeLayout(False)
        Me.SubmitFrame19.PerformLayout()
        Me.SubmitFrame18.ResumeLayout(False)
        Me.SubmitFrame18.PerformLayout()
        Me.SubmitFrame17.ResumeLayout(False)
        Me.SubmitFrame17.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.SubmitFrame12.ResumeLayout(False)
        Me.SubmitFrame12.PerformLayout()
        Me.SubmitFrame8.ResumeLayout(False)
        Me.SubmitFrame8.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.SubmitFrame11.ResumeLayout(False)
        Me.SubmitFrame11.PerformLayout()
        Me.SubmitFrame10.ResumeLayout(False)
        Me.SubmitFrame10.PerformLayout()
        Me.SubmitFrame15.ResumeLayout(False)
        Me.SubmitFrame15.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.SubmitFrame14.ResumeLayout(False)
        Me.SubmitFrame14.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.SubmitFrame13.ResumeLayout(False)
        Me.SubmitFrame13.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Histgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubmitFrame16.ResumeLayout(False)
        Me.SubmitFrame16.PerformLayout()
        CType(Me.HistGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.SubmitFrame9.ResumeLayout(False)
        Me.SubmitFrame9.PerformLayout()
        Me.SubmitFrame3.ResumeLayout(False)
        Me.SubmitFrame3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
