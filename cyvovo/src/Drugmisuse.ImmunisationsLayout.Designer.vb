Partial Class Drugmisuse
    Inherits RenneRio.FrmBlank

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Drugmisuse))
        Me.RCHepC.EpisodeTypeFlag = False
        Me.RCHepC.Extension = Nothing
        Me.RCHepC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHepC.HiddenExt = ""
        Me.RCHepC.LabelStatus = Nothing
        Me.RCHepC.Location = New System.Drawing.Point(6, 100)
        Me.RCHepC.Name = "RCHepC"
        Me.RCHepC.Priority = CType(0, Short)
        Me.RCHepC.QualifierType = Nothing
        Me.RCHepC.QualifierValue = Nothing
        Me.RCHepC.RCtermID = "000000"
        Me.RCHepC.RCtermIDE = "000000"
        Me.RCHepC.ReadCode = "9N4Z."
        Me.RCHepC.SetToolTip = Nothing
        Me.RCHepC.Size = New System.Drawing.Size(100, 20)
        Me.RCHepC.StartDate = New Date(CType(0, Long))
        Me.RCHepC.TabIndex = 6
        Me.RCHepC.Units = Nothing
        Me.RCHepC.Value = CType(0, Short)
        Me.RCHepC.Visibility = True
        Me.RCHepC.Visible = False
        Me.RCHepC.vText = ""
        Me.RCHepC.vTextStatus = True
        '
        'RCvalue26
        '
        Me.RCvalue26.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue26.Caption = "PCR positive"
        Me.RCvalue26.Description = "Hepatitis C viral ribonucleic acid PCR positive"
        Me.RCvalue26.EpisodeType = Nothing
        Me.RCvalue26.EpisodeTypeFlag = False
        Me.RCvalue26.Extension = ""
        Me.RCvalue26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue26.HiddenExt = ""
        Me.RCvalue26.LabelStatus = Nothing
        Me.RCvalue26.Location = New System.Drawing.Point(372, 184)
        Me.RCvalue26.Name = "RCvalue26"
        Me.RCvalue26.Priority = CType(2, Short)
        Me.RCvalue26.QualifierType = "N/A"
        Me.RCvalue26.QualifierValue = ""
        Me.RCvalue26.RCtermID = "Yau3E"
        Me.RCvalue26.RCtermIDE = ""
        Me.RCvalue26.ReadCode = "4JQD."
        Me.RCvalue26.SetToolTip = Nothing
        Me.RCvalue26.Size = New System.Drawing.Size(193, 20)
        Me.RCvalue26.StartDate = New Date(CType(0, Long))
        Me.RCvalue26.TabIndex = 4
        Me.RCvalue26.Units = Nothing
        Me.RCvalue26.Value = CType(0, Short)
        Me.RCvalue26.Visibility = True
        Me.RCvalue26.vText = ""
        Me.RCvalue26.vTextStatus = True
        '
        'RCvalue27
        '
        Me.RCvalue27.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue27.Caption = "Hep C screening declined"
        Me.RCvalue27.Description = "Hepatitis C screening declined"
        Me.RCvalue27.EpisodeType = Nothing
        Me.RCvalue27.EpisodeTypeFlag = False
        Me.RCvalue27.Extension = Nothing
        Me.RCvalue27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue27.HiddenExt = ""
        Me.RCvalue27.LabelStatus = Nothing
        Me.RCvalue27.Location = New System.Drawing.Point(111, 100)
        Me.RCvalue27.Name = "RCvalue27"
        Me.RCvalue27.Priority = CType(2, Short)
        Me.RCvalue27.QualifierType = Nothing
        Me.RCvalue27.QualifierValue = Nothing
        Me.RCvalue27.RCtermID = "YaoSS"
        Me.RCvalue27.RCtermIDE = "000000"
        Me.RCvalue27.ReadCode = "8I3v."
        Me.RCvalue27.SetToolTip = Nothing
        Me.RCvalue27.Size = New System.Drawing.Size(193, 20)
        Me.RCvalue27.StartDate = New Date(CType(0, Long))
        Me.RCvalue27.TabIndex = 3
        Me.RCvalue27.Units = Nothing
        Me.RCvalue27.Value = CType(0, Short)
        Me.RCvalue27.Visibility = True
        Me.RCvalue27.vText = ""
        Me.RCvalue27.vTextStatus = True
        '
        'SubmitFrame8
        '
        Me.SubmitFrame8.Controls.Add(Me.LinkGPMonitoring)
        Me.SubmitFrame8.Controls.Add(Me.Label40)
        Me.SubmitFrame8.Controls.Add(Me.LinkLabel2)
        Me.SubmitFrame8.Controls.Add(Me.Label44)
        Me.SubmitFrame8.Controls.Add(Me.LblReferral)
        Me.SubmitFrame8.Controls.Add(Me.RCReferral)
        Me.SubmitFrame8.Controls.Add(Me.Label3)
        Me.SubmitFrame8.Controls.Add(Me.CmboRefer)
        Me.SubmitFrame8.Controls.Add(Me.RCReview)
        Me.SubmitFrame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame8.Location = New System.Drawing.Point(16, 277)
        Me.SubmitFrame8.Name = "SubmitFrame8"
        Me.SubmitFrame8.Size = New System.Drawing.Size(581, 195)
        Me.SubmitFrame8.TabIndex = 3
        Me.SubmitFrame8.TabStop = False
        Me.SubmitFrame8.Text = "Chronic viral infection review - This should be done annually for patients who ar" & _
            "e Hep C Antigen or PCR positive, HIV positive or have Chronic Hep B."
        '
        'LinkGPMonitoring
        '
        Me.LinkGPMonitoring.AutoSize = True
        Me.LinkGPMonitoring.Location = New System.Drawing.Point(101, 176)
        Me.LinkGPMonitoring.Name = "LinkGPMonitoring"
        Me.LinkGPMonitoring.Size = New System.Drawing.Size(108, 14)
        Me.LinkGPMonitoring.TabIndex = 33
        Me.LinkGPMonitoring.TabStop = True
        Me.LinkGPMonitoring.Text = "GP monitoring advice"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(23, 162)
        Me.Label40.MaximumSize = New System.Drawing.Size(555, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(541, 28)
        Me.Label40.TabIndex = 32
        Me.Label40.Text = "Patients known to have chronic Hepatitis C infection who are not under specialist" & _
            " review should be monitored. See guidance"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(23, 113)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(70, 14)
        Me.LinkLabel2.TabIndex = 31
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "BBV RefHelp"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(23, 65)
        Me.Label44.MaximumSize = New System.Drawing.Size(580, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(546, 42)
        Me.Label44.TabIndex = 30
        Me.Label44.Text = resources.GetString("Label44.Text")
        '
        'LblReferral
        '
        Me.LblReferral.AutoSize = True
        Me.LblReferral.Location = New System.Drawing.Point(23, 139)
        Me.LblReferral.Name = "LblReferral"
        Me.LblReferral.Size = New System.Drawing.Size(397, 14)
        Me.LblReferral.TabIndex = 25
        Me.LblReferral.Text = "At time of Chronic BBV review has a referral for treatment / support been made?"
        '
        'RCReferral
        '
        Me.RCReferral.BackColor = System.Drawing.Color.Transparent
        Me.RCReferral.Caption = "Referral"
        Me.RCReferral.Description = Nothing
        Me.RCReferral.EpisodeType = Nothing
        Me.RCReferral.EpisodeTypeFlag = False
        Me.RCReferral.Extension = Nothing
        Me.RCReferral.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCReferral.HiddenExt = ""
        Me.RCReferral.LabelStatus = Nothing
        Me.RCReferral.Location = New System.Drawing.Point(6, 136)
        Me.RCReferral.Name = "RCReferral"
        Me.RCReferral.Priority = CType(0, Short)
        Me.RCReferral.QualifierType = Nothing
        Me.RCReferral.QualifierValue = Nothing
        Me.RCReferral.RCtermID = "000000"
        Me.RCReferral.RCtermIDE = "000000"
        Me.RCReferral.ReadCode = "9N4Z."
        Me.RCReferral.SetToolTip = Nothing
        Me.RCReferral.Size = New System.Drawing.Size(83, 20)
        Me.RCReferral.StartDate = New Date(CType(0, Long))
        Me.RCReferral.TabIndex = 29
        Me.RCReferral.Units = Nothing
        Me.RCReferral.Value = CType(0, Short)
        Me.RCReferral.Visibility = True
        Me.RCReferral.Visible = False
        Me.RCReferral.vText = ""
        Me.RCReferral.vTextStatus = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(255, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(156, 14)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "(Chronic Hep and HIV patients)"
        '
        'CmboRefer
        '
        Me.CmboRefer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmboRefer.FormattingEnabled = True
        Me.CmboRefer.Items.AddRange(New Object() {"", "Yes", "Declined", "Already engaged"})
        Me.CmboRefer.Location = New System.Drawing.Point(428, 135)
        Me.CmboRefer.Name = "CmboRefer"
        Me.CmboRefer.Size = New System.Drawing.Size(134, 22)
        Me.CmboRefer.TabIndex = 26
        '
        'RCReview
        '
        Me.RCReview.BackColor = System.Drawing.Color.Transparent
        Me.RCReview.Caption = "Chronically infected patient review"
        Me.RCReview.Description = "Chronic hep annual review - enh ser admin"
        Me.RCReview.EpisodeType = Nothing
        Me.RCReview.EpisodeTypeFlag = False
        Me.RCReview.Extension = ""
        Me.RCReview.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCReview.HiddenExt = ""
        Me.RCReview.LabelStatus = Nothing
        Me.RCReview.Location = New System.Drawing.Point(6, 39)
        Me.RCReview.Name = "RCReview"
        Me.RCReview.Priority = CType(2, Short)
        Me.RCReview.QualifierType = Nothing
        Me.RCReview.QualifierValue = Nothing
        Me.RCReview.RCtermID = "Yas2G"
        Me.RCReview.RCtermIDE = "000000"
        Me.RCReview.ReadCode = "9kR.."
        Me.RCReview.SetToolTip = Nothing
        Me.RCReview.Size = New System.Drawing.Size(232, 20)
        Me.RCReview.StartDate = New Date(CType(0, Long))
        Me.RCReview.TabIndex = 24
        Me.RCReview.Units = Nothing
        Me.RCReview.Value = CType(0, Short)
        Me.RCReview.Visibility = True
        Me.RCReview.vText = ""
        Me.RCReview.vTextStatus = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.LinkImmunisation)
        Me.TabPage7.Controls.Add(Me.SubmitFrame11)
        Me.TabPage7.Controls.Add(Me.SubmitFrame10)
        Me.TabPage7.Controls.Add(Me.BtnImm)
        Me.TabPage7.Controls.Add(Me.SubmitFrame15)
        Me.TabPage7.Controls.Add(Me.SubmitFrame14)
        Me.TabPage7.Controls.Add(Me.SubmitFrame13)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(615, 580)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Immunisations"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'LinkImmunisation
        '
        Me.LinkImmunisation.AutoSize = True
        Me.LinkImmunisation.Location = New System.Drawing.Point(24, 456)
        Me.LinkImmunisation.Name = "LinkImmunisation"
        Me.LinkImmunisation.Size = New System.Drawing.Size(159, 14)
        Me.LinkImmunisation.TabIndex = 70
        Me.LinkImmunisation.TabStop = True
        Me.LinkImmunisation.Text = "Midelix Immunisation Guidelines"
        '
        'SubmitFrame11
        '
        Me.SubmitFrame11.Controls.Add(Me.Label26)
        Me.SubmitFrame11.Controls.Add(Me.RCvalue17)
        Me.SubmitFrame11.Controls.Add(Me.RCvalue23)
        Me.SubmitFrame11.Controls.Add(Me.Label46)
        Me.SubmitFrame11.Controls.Add(Me.RCvalue31)
        Me.SubmitFrame11.Controls.Add(Me.RCvalue36)
        Me.SubmitFrame11.Controls.Add(Me.RCvalue37)
        Me.SubmitFrame11.Controls.Add(Me.RCvalue38)
        Me.SubmitFrame11.Controls.Add(Me.Label47)
        Me.SubmitFrame11.Controls.Add(Me.RCvalue40)
        Me.SubmitFrame11.Controls.Add(Me.Label48)
        Me.SubmitFrame11.Controls.Add(Me.RCvalue41)
        Me.SubmitFrame11.Controls.Add(Me.RCUpToDate)
        Me.SubmitFrame11.Controls.Add(Me.RCvalue43)
        Me.SubmitFrame11.Controls.Add(Me.RCvalue44)
        Me.SubmitFrame11.Controls.Add(Me.RCvalue45)
        Me.SubmitFrame11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame11.Location = New System.Drawing.Point(17, 72)
        Me.SubmitFrame11.Name = "SubmitFrame11"
        Me.SubmitFrame11.Size = New System.Drawing.Size(581, 49)
        Me.SubmitFrame11.TabIndex = 16
        Me.SubmitFrame11.TabStop = False
        Me.SubmitFrame11.Text = "Fully Immunised"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(467, 144)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(38, 14)
        Me.Label26.TabIndex = 16
        Me.Label26.Text = "Hep B"
        Me.Label26.Visible = False
        '
        'RCvalue17
        '
        Me.RCvalue17.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue17.Caption = "Fully immunised"
        Me.RCvalue17.Description = Nothing
        Me.RCvalue17.EpisodeType = Nothing
        Me.RCvalue17.EpisodeTypeFlag = False
        Me.RCvalue17.Extension = Nothing
        Me.RCvalue17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue17.HiddenExt = ""
        Me.RCvalue17.LabelStatus = Nothing
        Me.RCvalue17.Location = New System.Drawing.Point(328, 98)
        Me.RCvalue17.Name = "RCvalue17"
        Me.RCvalue17.Priority = CType(2, Short)
        Me.RCvalue17.QualifierType = Nothing
        Me.RCvalue17.QualifierValue = Nothing
        Me.RCvalue17.RCtermID = "00eiC"
        Me.RCvalue17.RCtermIDE = "000000"
        Me.RCvalue17.ReadCode = "68N1."
        Me.RCvalue17.SetToolTip = Nothing
        Me.RCvalue17.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue17.StartDate = New Date(CType(0, Long))
        Me.RCvalue17.TabIndex = 20
        Me.RCvalue17.Units = Nothing
        Me.RCvalue17.Value = CType(0, Short)
        Me.RCvalue17.Visibility = True
        Me.RCvalue17.vText = ""
        Me.RCvalue17.vTextStatus = True
        '
        'RCvalue23
        '
        Me.RCvalue23.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue23.Caption = "Current infection"
        Me.RCvalue23.Description = Nothing
        Me.RCvalue23.EpisodeType = Nothing
        Me.RCvalue23.EpisodeTypeFlag = False
        Me.RCvalue23.Extension = Nothing
        Me.RCvalue23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue23.HiddenExt = ""
        Me.RCvalue23.LabelStatus = Nothing
        Me.RCvalue23.Location = New System.Drawing.Point(329, 92)
        Me.RCvalue23.Name = "RCvalue23"
        Me.RCvalue23.Priority = CType(2, Short)
        Me.RCvalue23.QualifierType = Nothing
        Me.RCvalue23.QualifierValue = Nothing
        Me.RCvalue23.RCtermID = "00ira"
        Me.RCvalue23.RCtermIDE = "000000"
        Me.RCvalue23.ReadCode = "A703."
        Me.RCvalue23.SetToolTip = Nothing
        Me.RCvalue23.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue23.StartDate = New Date(CType(0, Long))
        Me.RCvalue23.TabIndex = 19
        Me.RCvalue23.Units = Nothing
        Me.RCvalue23.Value = CType(0, Short)
        Me.RCvalue23.Visibility = True
        Me.RCvalue23.vText = ""
        Me.RCvalue23.vTextStatus = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(348, 144)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(120, 14)
        Me.Label46.TabIndex = 18
        Me.Label46.Text = "Hep B serology results:"
        '
        'RCvalue31
        '
        Me.RCvalue31.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue31.Caption = "Hep B test taken"
        Me.RCvalue31.Description = Nothing
        Me.RCvalue31.EpisodeType = Nothing
        Me.RCvalue31.EpisodeTypeFlag = False
        Me.RCvalue31.Extension = Nothing
        Me.RCvalue31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue31.HiddenExt = ""
        Me.RCvalue31.LabelStatus = Nothing
        Me.RCvalue31.Location = New System.Drawing.Point(329, 103)
        Me.RCvalue31.Name = "RCvalue31"
        Me.RCvalue31.Priority = CType(2, Short)
        Me.RCvalue31.QualifierType = Nothing
        Me.RCvalue31.QualifierValue = Nothing
        Me.RCvalue31.RCtermID = "12dY0"
        Me.RCvalue31.RCtermIDE = "000000"
        Me.RCvalue31.ReadCode = "43B.."
        Me.RCvalue31.SetToolTip = Nothing
        Me.RCvalue31.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue31.StartDate = New Date(CType(0, Long))
        Me.RCvalue31.TabIndex = 17
        Me.RCvalue31.Units = Nothing
        Me.RCvalue31.Value = CType(0, Short)
        Me.RCvalue31.Visibility = True
        Me.RCvalue31.vText = ""
        Me.RCvalue31.vTextStatus = True
        '
        'RCvalue36
        '
        Me.RCvalue36.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue36.Caption = "Hep B details"
        Me.RCvalue36.Description = Nothing
        Me.RCvalue36.EpisodeType = Nothing
        Me.RCvalue36.EpisodeTypeFlag = False
        Me.RCvalue36.Extension = Nothing
        Me.RCvalue36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue36.HiddenExt = ""
        Me.RCvalue36.LabelStatus = Nothing
        Me.RCvalue36.Location = New System.Drawing.Point(450, 142)
        Me.RCvalue36.Name = "RCvalue36"
        Me.RCvalue36.Priority = CType(0, Short)
        Me.RCvalue36.QualifierType = Nothing
        Me.RCvalue36.QualifierValue = Nothing
        Me.RCvalue36.RCtermID = "000000"
        Me.RCvalue36.RCtermIDE = "000000"
        Me.RCvalue36.ReadCode = "9N4Z."
        Me.RCvalue36.SetToolTip = Nothing
        Me.RCvalue36.Size = New System.Drawing.Size(100, 20)
        Me.RCvalue36.StartDate = New Date(CType(0, Long))
        Me.RCvalue36.TabIndex = 15
        Me.RCvalue36.Units = Nothing
        Me.RCvalue36.Value = CType(0, Short)
        Me.RCvalue36.Visibility = True
        Me.RCvalue36.Visible = False
        Me.RCvalue36.vText = ""
        Me.RCvalue36.vTextStatus = True
        '
        'RCvalue37
        '
        Me.RCvalue37.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue37.Caption = "Requires immunisation"
        Me.RCvalue37.Description = Nothing
        Me.RCvalue37.EpisodeType = Nothing
        Me.RCvalue37.EpisodeTypeFlag = False
        Me.RCvalue37.Extension = Nothing
        Me.RCvalue37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue37.HiddenExt = ""
        Me.RCvalue37.LabelStatus = Nothing
        Me.RCvalue37.Location = New System.Drawing.Point(337, 135)
        Me.RCvalue37.Name = "RCvalue37"
        Me.RCvalue37.Priority = CType(2, Short)
        Me.RCvalue37.QualifierType = Nothing
        Me.RCvalue37.QualifierValue = Nothing
        Me.RCvalue37.RCtermID = "00eXi"
        Me.RCvalue37.RCtermIDE = "000000"
        Me.RCvalue37.ReadCode = "65W5."
        Me.RCvalue37.SetToolTip = Nothing
        Me.RCvalue37.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue37.StartDate = New Date(CType(0, Long))
        Me.RCvalue37.TabIndex = 14
        Me.RCvalue37.Units = Nothing
        Me.RCvalue37.Value = CType(0, Short)
        Me.RCvalue37.Visibility = True
        Me.RCvalue37.vText = ""
        Me.RCvalue37.vTextStatus = True
        '
        'RCvalue38
        '
        Me.RCvalue38.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue38.Caption = "Hep B screening declined"
        Me.RCvalue38.Description = Nothing
        Me.RCvalue38.EpisodeType = Nothing
        Me.RCvalue38.EpisodeTypeFlag = False
        Me.RCvalue38.Extension = Nothing
        Me.RCvalue38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue38.HiddenExt = ""
        Me.RCvalue38.LabelStatus = Nothing
        Me.RCvalue38.Location = New System.Drawing.Point(329, 121)
        Me.RCvalue38.Name = "RCvalue38"
        Me.RCvalue38.Priority = CType(2, Short)
        Me.RCvalue38.QualifierType = Nothing
        Me.RCvalue38.QualifierValue = Nothing
        Me.RCvalue38.RCtermID = "YaoSR"
        Me.RCvalue38.RCtermIDE = "000000"
        Me.RCvalue38.ReadCode = "8I3u."
        Me.RCvalue38.SetToolTip = Nothing
        Me.RCvalue38.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue38.StartDate = New Date(CType(0, Long))
        Me.RCvalue38.TabIndex = 13
        Me.RCvalue38.Units = Nothing
        Me.RCvalue38.Value = CType(0, Short)
        Me.RCvalue38.Visibility = True
        Me.RCvalue38.vText = ""
        Me.RCvalue38.vTextStatus = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(175, 137)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(36, 14)
        Me.Label47.TabIndex = 7
        Me.Label47.Text = "HepA"
        Me.Label47.Visible = False
        '
        'RCvalue40
        '
        Me.RCvalue40.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue40.Caption = "Current infection"
        Me.RCvalue40.Description = Nothing
        Me.RCvalue40.EpisodeType = Nothing
        Me.RCvalue40.EpisodeTypeFlag = False
        Me.RCvalue40.Extension = Nothing
        Me.RCvalue40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue40.HiddenExt = ""
        Me.RCvalue40.LabelStatus = Nothing
        Me.RCvalue40.Location = New System.Drawing.Point(41, 121)
        Me.RCvalue40.Name = "RCvalue40"
        Me.RCvalue40.Priority = CType(2, Short)
        Me.RCvalue40.QualifierType = Nothing
        Me.RCvalue40.QualifierValue = Nothing
        Me.RCvalue40.RCtermID = "00tjk"
        Me.RCvalue40.RCtermIDE = "000000"
        Me.RCvalue40.ReadCode = "2J23."
        Me.RCvalue40.SetToolTip = Nothing
        Me.RCvalue40.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue40.StartDate = New Date(CType(0, Long))
        Me.RCvalue40.TabIndex = 11
        Me.RCvalue40.Units = Nothing
        Me.RCvalue40.Value = CType(0, Short)
        Me.RCvalue40.Visibility = True
        Me.RCvalue40.vText = ""
        Me.RCvalue40.vTextStatus = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(35, 135)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(121, 14)
        Me.Label48.TabIndex = 10
        Me.Label48.Text = "Hep A serology results:"
        '
        'RCvalue41
        '
        Me.RCvalue41.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue41.Caption = "Hep A test taken"
        Me.RCvalue41.Description = Nothing
        Me.RCvalue41.EpisodeType = Nothing
        Me.RCvalue41.EpisodeTypeFlag = False
        Me.RCvalue41.Extension = Nothing
        Me.RCvalue41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue41.HiddenExt = ""
        Me.RCvalue41.LabelStatus = Nothing
        Me.RCvalue41.Location = New System.Drawing.Point(21, 92)
        Me.RCvalue41.Name = "RCvalue41"
        Me.RCvalue41.Priority = CType(2, Short)
        Me.RCvalue41.QualifierType = Nothing
        Me.RCvalue41.QualifierValue = Nothing
        Me.RCvalue41.RCtermID = "00dZg"
        Me.RCvalue41.RCtermIDE = "000000"
        Me.RCvalue41.ReadCode = "43M.."
        Me.RCvalue41.SetToolTip = Nothing
        Me.RCvalue41.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue41.StartDate = New Date(CType(0, Long))
        Me.RCvalue41.TabIndex = 9
        Me.RCvalue41.Units = Nothing
        Me.RCvalue41.Value = CType(0, Short)
        Me.RCvalue41.Visibility = True
        Me.RCvalue41.vText = ""
        Me.RCvalue41.vTextStatus = True
        '
        'RCUpToDate
        '
        Me.RCUpToDate.BackColor = System.Drawing.Color.Transparent
        Me.RCUpToDate.Caption = "Up to date with immunisations"
        Me.RCUpToDate.Description = "Up to date with immunisations"
        Me.RCUpToDate.EpisodeType = Nothing
        Me.RCUpToDate.EpisodeTypeFlag = False
        Me.RCUpToDate.Extension = ""
        Me.RCUpToDate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCUpToDate.HiddenExt = ""
        Me.RCUpToDate.LabelStatus = Nothing
        Me.RCUpToDate.Location = New System.Drawing.Point(6, 22)
        Me.RCUpToDate.Name = "RCUpToDate"
        Me.RCUpToDate.Priority = CType(2, Short)
        Me.RCUpToDate.QualifierType = Nothing
        Me.RCUpToDate.QualifierValue = Nothing
        Me.RCUpToDate.RCtermID = "00eiC"
        Me.RCUpToDate.RCtermIDE = "000000"
        Me.RCUpToDate.ReadCode = "68N1."
        Me.RCUpToDate.SetToolTip = Nothing
        Me.RCUpToDate.Size = New System.Drawing.Size(240, 20)
        Me.RCUpToDate.StartDate = New Date(CType(0, Long))
        Me.RCUpToDate.TabIndex = 8
        Me.RCUpToDate.Units = Nothing
        Me.RCUpToDate.Value = CType(0, Short)
        Me.RCUpToDate.Visibility = True
        Me.RCUpToDate.vText = ""
        Me.RCUpToDate.vTextStatus = True
        '
        'RCvalue43
        '
        Me.RCvalue43.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue43.Caption = "Hep A details"
        Me.RCvalue43.Description = Nothing
        Me.RCvalue43.EpisodeType = Nothing
        Me.RCvalue43.EpisodeTypeFlag = False
        Me.RCvalue43.Extension = Nothing
        Me.RCvalue43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue43.HiddenExt = ""
        Me.RCvalue43.LabelStatus = Nothing
        Me.RCvalue43.Location = New System.Drawing.Point(158, 135)
        Me.RCvalue43.Name = "RCvalue43"
        Me.RCvalue43.Priority = CType(0, Short)
        Me.RCvalue43.QualifierType = Nothing
        Me.RCvalue43.QualifierValue = Nothing
        Me.RCvalue43.RCtermID = "000000"
        Me.RCvalue43.RCtermIDE = "000000"
        Me.RCvalue43.ReadCode = "9N4Z."
        Me.RCvalue43.SetToolTip = Nothing
        Me.RCvalue43.Size = New System.Drawing.Size(100, 20)
        Me.RCvalue43.StartDate = New Date(CType(0, Long))
        Me.RCvalue43.TabIndex = 6
        Me.RCvalue43.Units = Nothing
        Me.RCvalue43.Value = CType(0, Short)
        Me.RCvalue43.Visibility = True
        Me.RCvalue43.Visible = False
        Me.RCvalue43.vText = ""
        Me.RCvalue43.vTextStatus = True
        '
        'RCvalue44
        '
        Me.RCvalue44.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue44.Caption = "Requires immunisation"
        Me.RCvalue44.Description = Nothing
        Me.RCvalue44.EpisodeType = Nothing
        Me.RCvalue44.EpisodeTypeFlag = False
        Me.RCvalue44.Extension = Nothing
        Me.RCvalue44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue44.HiddenExt = ""
        Me.RCvalue44.LabelStatus = Nothing
        Me.RCvalue44.Location = New System.Drawing.Point(26, 112)
        Me.RCvalue44.Name = "RCvalue44"
        Me.RCvalue44.Priority = CType(2, Short)
        Me.RCvalue44.QualifierType = Nothing
        Me.RCvalue44.QualifierValue = Nothing
        Me.RCvalue44.RCtermID = "00eXh"
        Me.RCvalue44.RCtermIDE = "000000"
        Me.RCvalue44.ReadCode = "65W4."
        Me.RCvalue44.SetToolTip = Nothing
        Me.RCvalue44.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue44.StartDate = New Date(CType(0, Long))
        Me.RCvalue44.TabIndex = 4
        Me.RCvalue44.Units = Nothing
        Me.RCvalue44.Value = CType(0, Short)
        Me.RCvalue44.Visibility = True
        Me.RCvalue44.vText = ""
        Me.RCvalue44.vTextStatus = True
        '
        'RCvalue45
        '
        Me.RCvalue45.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue45.Caption = "Hep A screening declined"
        Me.RCvalue45.Description = Nothing
        Me.RCvalue45.EpisodeType = Nothing
        Me.RCvalue45.EpisodeTypeFlag = False
        Me.RCvalue45.Extension = Nothing
        Me.RCvalue45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue45.HiddenExt = ""
        Me.RCvalue45.LabelStatus = Nothing
        Me.RCvalue45.Location = New System.Drawing.Point(19, 101)
        Me.RCvalue45.Name = "RCvalue45"
        Me.RCvalue45.Priority = CType(2, Short)
        Me.RCvalue45.QualifierType = Nothing
        Me.RCvalue45.QualifierValue = Nothing
        Me.RCvalue45.RCtermID = "00iBl"
        Me.RCvalue45.RCtermIDE = "000000"
        Me.RCvalue45.ReadCode = "8I3.."
        Me.RCvalue45.SetToolTip = Nothing
        Me.RCvalue45.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue45.StartDate = New Date(CType(0, Long))
        Me.RCvalue45.TabIndex = 3
        Me.RCvalue45.Units = Nothing
        Me.RCvalue45.Value = CType(0, Short)
        Me.RCvalue45.Visibility = True
        Me.RCvalue45.vText = ""
        Me.RCvalue45.vTextStatus = True
        '
        'SubmitFrame10
        '
        Me.SubmitFrame10.Controls.Add(Me.LblHepB)
        Me.SubmitFrame10.Controls.Add(Me.RCvalue18)
        Me.SubmitFrame10.Controls.Add(Me.RCvalue15)
        Me.SubmitFrame10.Controls.Add(Me.Label1)
        Me.SubmitFrame10.Controls.Add(Me.RCvalue16)
        Me.SubmitFrame10.Controls.Add(Me.RCHepB)
        Me.SubmitFrame10.Controls.Add(Me.RCvalue19)
        Me.SubmitFrame10.Controls.Add(Me.RCvalue20)
        Me.SubmitFrame10.Controls.Add(Me.RCPrevHepB)
        Me.SubmitFrame10.Controls.Add(Me.LblHepA)
        Me.SubmitFrame10.Controls.Add(Me.RCvalue10)
        Me.SubmitFrame10.Controls.Add(Me.Label12)
        Me.SubmitFrame10.Controls.Add(Me.RCvalue8)
        Me.SubmitFrame10.Controls.Add(Me.RCPrevHepA)
        Me.SubmitFrame10.Controls.Add(Me.RCHepA)
        Me.SubmitFrame10.Controls.Add(Me.RCvalue11)
        Me.SubmitFrame10.Controls.Add(Me.RCvalue14)
        Me.SubmitFrame10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame10.Location = New System.Drawing.Point(16, 16)
        Me.SubmitFrame10.Name = "SubmitFrame10"
        Me.SubmitFrame10.Size = New System.Drawing.Size(581, 49)
        Me.SubmitFrame10.TabIndex = 15
        Me.SubmitFrame10.TabStop = False
        Me.SubmitFrame10.Text = "Hep A and Hep B testing:"
        '
        'LblHepB
        '
        Me.LblHepB.AutoSize = True
        Me.LblHepB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHepB.Location = New System.Drawing.Point(467, 144)
        Me.LblHepB.Name = "LblHepB"
        Me.LblHepB.Size = New System.Drawing.Size(38, 14)
        Me.LblHepB.TabIndex = 16
        Me.LblHepB.Text = "Hep B"
        Me.LblHepB.Visible = False
        '
        'RCvalue18
        '
        Me.RCvalue18.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue18.Caption = "Fully immunised"
        Me.RCvalue18.Description = Nothing
        Me.RCvalue18.EpisodeType = Nothing
        Me.RCvalue18.EpisodeTypeFlag = False
        Me.RCvalue18.Extension = Nothing
        Me.RCvalue18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue18.HiddenExt = ""
        Me.RCvalue18.LabelStatus = Nothing
        Me.RCvalue18.Location = New System.Drawing.Point(328, 98)
        Me.RCvalue18.Name = "RCvalue18"
        Me.RCvalue18.Priority = CType(2, Short)
        Me.RCvalue18.QualifierType = Nothing
        Me.RCvalue18.QualifierValue = Nothing
        Me.RCvalue18.RCtermID = "00eiC"
        Me.RCvalue18.RCtermIDE = "000000"
        Me.RCvalue18.ReadCode = "68N1."
        Me.RCvalue18.SetToolTip = Nothing
        Me.RCvalue18.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue18.StartDate = New Date(CType(0, Long))
        Me.RCvalue18.TabIndex = 20
        Me.RCvalue18.Units = Nothing
        Me.RCvalue18.Value = CType(0, Short)
        Me.RCvalue18.Visibility = True
        Me.RCvalue18.vText = ""
        Me.RCvalue18.vTextStatus = True
        '
        'RCvalue15
        '
        Me.RCvalue15.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue15.Caption = "Current infection"
        Me.RCvalue15.Description = Nothing
        Me.RCvalue15.EpisodeType = Nothing
        Me.RCvalue15.EpisodeTypeFlag = False
        Me.RCvalue15.Extension = Nothing
        Me.RCvalue15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue15.HiddenExt = ""
        Me.RCvalue15.LabelStatus = Nothing
        Me.RCvalue15.Location = New System.Drawing.Point(329, 92)
        Me.RCvalue15.Name = "RCvalue15"
        Me.RCvalue15.Priority = CType(2, Short)
        Me.RCvalue15.QualifierType = Nothing
        Me.RCvalue15.QualifierValue = Nothing
        Me.RCvalue15.RCtermID = "00ira"
        Me.RCvalue15.RCtermIDE = "000000"
        Me.RCvalue15.ReadCode = "A703."
        Me.RCvalue15.SetToolTip = Nothing
        Me.RCvalue15.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue15.StartDate = New Date(CType(0, Long))
        Me.RCvalue15.TabIndex = 19
        Me.RCvalue15.Units = Nothing
        Me.RCvalue15.Value = CType(0, Short)
        Me.RCvalue15.Visibility = True
        Me.RCvalue15.vText = ""
        Me.RCvalue15.vTextStatus = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(348, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 14)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Hep B serology results:"
        '
        'RCvalue16
        '
        Me.RCvalue16.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue16.Caption = "Hep B test taken"
        Me.RCvalue16.Description = Nothing
        Me.RCvalue16.EpisodeType = Nothing
        Me.RCvalue16.EpisodeTypeFlag = False
        Me.RCvalue16.Extension = Nothing
        Me.RCvalue16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue16.HiddenExt = ""
        Me.RCvalue16.LabelStatus = Nothing
        Me.RCvalue16.Location = New System.Drawing.Point(329, 103)
        Me.RCvalue16.Name = "RCvalue16"
        Me.RCvalue16.Priority = CType(2, Short)
        Me.RCvalue16.QualifierType = Nothing
        Me.RCvalue16.QualifierValue = Nothing
        Me.RCvalue16.RCtermID = "12dY0"
        Me.RCvalue16.RCtermIDE = "000000"
        Me.RCvalue16.ReadCode = "43B.."
        Me.RCvalue16.SetToolTip = Nothing
        Me.RCvalue16.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue16.StartDate = New Date(CType(0, Long))
        Me.RCvalue16.TabIndex = 17
        Me.RCvalue16.Units = Nothing
        Me.RCvalue16.Value = CType(0, Short)
        Me.RCvalue16.Visibility = True
        Me.RCvalue16.vText = ""
        Me.RCvalue16.vTextStatus = True
        '
        'RCHepB
        '
        Me.RCHepB.BackColor = System.Drawing.Color.Transparent
        Me.RCHepB.Caption = "Hep B details"
        Me.RCHepB.Description = Nothing
        Me.RCHepB.EpisodeType = Nothing
        Me.RCHepB.EpisodeTypeFlag = False
        Me.RCHepB.Extension = Nothing
        Me.RCHepB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHepB.HiddenExt = ""
        Me.RCHepB.LabelStatus = Nothing
        Me.RCHepB.Location = New System.Drawing.Point(450, 142)
        Me.RCHepB.Name = "RCHepB"
        Me.RCHepB.Priority = CType(0, Short)
        Me.RCHepB.QualifierType = Nothing
        Me.RCHepB.QualifierValue = Nothing
        Me.RCHepB.RCtermID = "000000"
        Me.RCHepB.RCtermIDE = "000000"
        Me.RCHepB.ReadCode = "9N4Z."
        Me.RCHepB.SetToolTip = Nothing
        Me.RCHepB.Size = New System.Drawing.Size(100, 20)
        Me.RCHepB.StartDate = New Date(CType(0, Long))
        Me.RCHepB.TabIndex = 15
        Me.RCHepB.Units = Nothing
        Me.RCHepB.Value = CType(0, Short)
        Me.RCHepB.Visibility = True
        Me.RCHepB.Visible = False
        Me.RCHepB.vText = ""
        Me.RCHepB.vTextStatus = True
        '
        'RCvalue19
        '
        Me.RCvalue19.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue19.Caption = "Requires immunisation"
        Me.RCvalue19.Description = Nothing
        Me.RCvalue19.EpisodeType = Nothing
        Me.RCvalue19.EpisodeTypeFlag = False
        Me.RCvalue19.Extension = Nothing
        Me.RCvalue19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue19.HiddenExt = ""
        Me.RCvalue19.LabelStatus = Nothing
        Me.RCvalue19.Location = New System.Drawing.Point(337, 135)
        Me.RCvalue19.Name = "RCvalue19"
        Me.RCvalue19.Priority = CType(2, Short)
        Me.RCvalue19.QualifierType = Nothing
        Me.RCvalue19.QualifierValue = Nothing
        Me.RCvalue19.RCtermID = "00eXi"
        Me.RCvalue19.RCtermIDE = "000000"
        Me.RCvalue19.ReadCode = "65W5."
        Me.RCvalue19.SetToolTip = Nothing
        Me.RCvalue19.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue19.StartDate = New Date(CType(0, Long))
        Me.RCvalue19.TabIndex = 14
        Me.RCvalue19.Units = Nothing
        Me.RCvalue19.Value = CType(0, Short)
        Me.RCvalue19.Visibility = True
        Me.RCvalue19.vText = ""
        Me.RCvalue19.vTextStatus = True
        '
        'RCvalue20
        '
        Me.RCvalue20.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue20.Caption = "Hep B screening declined"
        Me.RCvalue20.Description = Nothing
        Me.RCvalue20.EpisodeType = Nothing
        Me.RCvalue20.EpisodeTypeFlag = False
        Me.RCvalue20.Extension = Nothing
        Me.RCvalue20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue20.HiddenExt = ""
        Me.RCvalue20.LabelStatus = Nothing
        Me.RCvalue20.Location = New System.Drawing.Point(329, 121)
        Me.RCvalue20.Name = "RCvalue20"
        Me.RCvalue20.Priority = CType(2, Short)
        Me.RCvalue20.QualifierType = Nothing
        Me.RCvalue20.QualifierValue = Nothing
        Me.RCvalue20.RCtermID = "YaoSR"
        Me.RCvalue20.RCtermIDE = "000000"
        Me.RCvalue20.ReadCode = "8I3u."
        Me.RCvalue20.SetToolTip = Nothing
        Me.RCvalue20.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue20.StartDate = New Date(CType(0, Long))
        Me.RCvalue20.TabIndex = 13
        Me.RCvalue20.Units = Nothing
        Me.RCvalue20.Value = CType(0, Short)
        Me.RCvalue20.Visibility = True
        Me.RCvalue20.vText = ""
        Me.RCvalue20.vTextStatus = True
        '
        'RCPrevHepB
        '
        Me.RCPrevHepB.BackColor = System.Drawing.Color.Transparent
        Me.RCPrevHepB.Caption = "Previous Hep B infection"
        Me.RCPrevHepB.Description = "Hepatitis B immune"
        Me.RCPrevHepB.EpisodeType = Nothing
        Me.RCPrevHepB.EpisodeTypeFlag = False
        Me.RCPrevHepB.Extension = ""
        Me.RCPrevHepB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPrevHepB.HiddenExt = "Previous Hep B infection"
        Me.RCPrevHepB.LabelStatus = Nothing
        Me.RCPrevHepB.Location = New System.Drawing.Point(308, 20)
        Me.RCPrevHepB.Name = "RCPrevHepB"
        Me.RCPrevHepB.Priority = CType(2, Short)
        Me.RCPrevHepB.QualifierType = Nothing
        Me.RCPrevHepB.QualifierValue = Nothing
        Me.RCPrevHepB.RCtermID = "00dY2"
        Me.RCPrevHepB.RCtermIDE = "000000"
        Me.RCPrevHepB.ReadCode = "43B2."
        Me.RCPrevHepB.SetToolTip = Nothing
        Me.RCPrevHepB.Size = New System.Drawing.Size(217, 20)
        Me.RCPrevHepB.StartDate = New Date(CType(0, Long))
        Me.RCPrevHepB.TabIndex = 12
        Me.RCPrevHepB.Units = Nothing
        Me.RCPrevHepB.Value = CType(0, Short)
        Me.RCPrevHepB.Visibility = True
        Me.RCPrevHepB.vText = ""
        Me.RCPrevHepB.vTextStatus = True
        '
        'LblHepA
        '
        Me.LblHepA.AutoSize = True
        Me.LblHepA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHepA.Location = New System.Drawing.Point(175, 137)
        Me.LblHepA.Name = "LblHepA"
        Me.LblHepA.Size = New System.Drawing.Size(36, 14)
        Me.LblHepA.TabIndex = 7
        Me.LblHepA.Text = "HepA"
        Me.LblHepA.Visible = False
        '
        'RCvalue10
        '
        Me.RCvalue10.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue10.Caption = "Current infection"
        Me.RCvalue10.Description = Nothing
        Me.RCvalue10.EpisodeType = Nothing
        Me.RCvalue10.EpisodeTypeFlag = False
        Me.RCvalue10.Extension = Nothing
        Me.RCvalue10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue10.HiddenExt = ""
        Me.RCvalue10.LabelStatus = Nothing
        Me.RCvalue10.Location = New System.Drawing.Point(41, 121)
        Me.RCvalue10.Name = "RCvalue10"
        Me.RCvalue10.Priority = CType(2, Short)
        Me.RCvalue10.QualifierType = Nothing
        Me.RCvalue10.QualifierValue = Nothing
        Me.RCvalue10.RCtermID = "00tjk"
        Me.RCvalue10.RCtermIDE = "000000"
        Me.RCvalue10.ReadCode = "2J23."
        Me.RCvalue10.SetToolTip = Nothing
        Me.RCvalue10.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue10.StartDate = New Date(CType(0, Long))
        Me.RCvalue10.TabIndex = 11
        Me.RCvalue10.Units = Nothing
        Me.RCvalue10.Value = CType(0, Short)
        Me.RCvalue10.Visibility = True
        Me.RCvalue10.vText = ""
        Me.RCvalue10.vTextStatus = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(35, 135)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(121, 14)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Hep A serology results:"
        '
        'RCvalue8
        '
        Me.RCvalue8.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue8.Caption = "Hep A test taken"
        Me.RCvalue8.Description = Nothing
        Me.RCvalue8.EpisodeType = Nothing
        Me.RCvalue8.EpisodeTypeFlag = False
        Me.RCvalue8.Extension = Nothing
        Me.RCvalue8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue8.HiddenExt = ""
        Me.RCvalue8.LabelStatus = Nothing
        Me.RCvalue8.Location = New System.Drawing.Point(21, 92)
        Me.RCvalue8.Name = "RCvalue8"
        Me.RCvalue8.Priority = CType(2, Short)
        Me.RCvalue8.QualifierType = Nothing
        Me.RCvalue8.QualifierValue = Nothing
        Me.RCvalue8.RCtermID = "00dZg"
        Me.RCvalue8.RCtermIDE = "000000"
        Me.RCvalue8.ReadCode = "43M.."
        Me.RCvalue8.SetToolTip = Nothing
        Me.RCvalue8.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue8.StartDate = New Date(CType(0, Long))
        Me.RCvalue8.TabIndex = 9
        Me.RCvalue8.Units = Nothing
        Me.RCvalue8.Value = CType(0, Short)
        Me.RCvalue8.Visibility = True
        Me.RCvalue8.vText = ""
        Me.RCvalue8.vTextStatus = True
        '
        'RCPrevHepA
        '
        Me.RCPrevHepA.BackColor = System.Drawing.Color.Transparent
        Me.RCPrevHepA.Caption = "Previous Hep A infection "
        Me.RCPrevHepA.Description = "Hepatitis A immune"
        Me.RCPrevHepA.EpisodeType = Nothing
        Me.RCPrevHepA.EpisodeTypeFlag = False
        Me.RCPrevHepA.Extension = ""
        Me.RCPrevHepA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCPrevHepA.HiddenExt = "Previous Hep A infection"
        Me.RCPrevHepA.LabelStatus = Nothing
        Me.RCPrevHepA.Location = New System.Drawing.Point(6, 22)
        Me.RCPrevHepA.Name = "RCPrevHepA"
        Me.RCPrevHepA.Priority = CType(2, Short)
        Me.RCPrevHepA.QualifierType = Nothing
        Me.RCPrevHepA.QualifierValue = Nothing
        Me.RCPrevHepA.RCtermID = "00dDX"
        Me.RCPrevHepA.RCtermIDE = "000000"
        Me.RCPrevHepA.ReadCode = "2J21."
        Me.RCPrevHepA.SetToolTip = Nothing
        Me.RCPrevHepA.Size = New System.Drawing.Size(240, 20)
        Me.RCPrevHepA.StartDate = New Date(CType(0, Long))
        Me.RCPrevHepA.TabIndex = 8
        Me.RCPrevHepA.Units = Nothing
        Me.RCPrevHepA.Value = CType(0, Short)
        Me.RCPrevHepA.Visibility = True
        Me.RCPrevHepA.vText = ""
        Me.RCPrevHepA.vTextStatus = True
        '
        'RCHepA
        '
        Me.RCHepA.BackColor = System.Drawing.Color.Transparent
        Me.RCHepA.Caption = "Hep A details"
        Me.RCHepA.Description = Nothing
        Me.RCHepA.EpisodeType = Nothing
        Me.RCHepA.EpisodeTypeFlag = False
        Me.RCHepA.Extension = Nothing
    End Sub

End Class
