Partial Class Drugmisuse
    Inherits RenneRio.FrmBlank

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Drugmisuse))
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'RCHepA
        '
        Me.RCHepA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHepA.HiddenExt = ""
        Me.RCHepA.LabelStatus = Nothing
        Me.RCHepA.Location = New System.Drawing.Point(158, 135)
        Me.RCHepA.Name = "RCHepA"
        Me.RCHepA.Priority = CType(0, Short)
        Me.RCHepA.QualifierType = Nothing
        Me.RCHepA.QualifierValue = Nothing
        Me.RCHepA.RCtermID = "000000"
        Me.RCHepA.RCtermIDE = "000000"
        Me.RCHepA.ReadCode = "9N4Z."
        Me.RCHepA.SetToolTip = Nothing
        Me.RCHepA.Size = New System.Drawing.Size(100, 20)
        Me.RCHepA.StartDate = New Date(CType(0, Long))
        Me.RCHepA.TabIndex = 6
        Me.RCHepA.Units = Nothing
        Me.RCHepA.Value = CType(0, Short)
        Me.RCHepA.Visibility = True
        Me.RCHepA.Visible = False
        Me.RCHepA.vText = ""
        Me.RCHepA.vTextStatus = True
        '
        'RCvalue11
        '
        Me.RCvalue11.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue11.Caption = "Requires immunisation"
        Me.RCvalue11.Description = Nothing
        Me.RCvalue11.EpisodeType = Nothing
        Me.RCvalue11.EpisodeTypeFlag = False
        Me.RCvalue11.Extension = Nothing
        Me.RCvalue11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue11.HiddenExt = ""
        Me.RCvalue11.LabelStatus = Nothing
        Me.RCvalue11.Location = New System.Drawing.Point(26, 112)
        Me.RCvalue11.Name = "RCvalue11"
        Me.RCvalue11.Priority = CType(2, Short)
        Me.RCvalue11.QualifierType = Nothing
        Me.RCvalue11.QualifierValue = Nothing
        Me.RCvalue11.RCtermID = "00eXh"
        Me.RCvalue11.RCtermIDE = "000000"
        Me.RCvalue11.ReadCode = "65W4."
        Me.RCvalue11.SetToolTip = Nothing
        Me.RCvalue11.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue11.StartDate = New Date(CType(0, Long))
        Me.RCvalue11.TabIndex = 4
        Me.RCvalue11.Units = Nothing
        Me.RCvalue11.Value = CType(0, Short)
        Me.RCvalue11.Visibility = True
        Me.RCvalue11.vText = ""
        Me.RCvalue11.vTextStatus = True
        '
        'RCvalue14
        '
        Me.RCvalue14.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue14.Caption = "Hep A screening declined"
        Me.RCvalue14.Description = Nothing
        Me.RCvalue14.EpisodeType = Nothing
        Me.RCvalue14.EpisodeTypeFlag = False
        Me.RCvalue14.Extension = Nothing
        Me.RCvalue14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue14.HiddenExt = ""
        Me.RCvalue14.LabelStatus = Nothing
        Me.RCvalue14.Location = New System.Drawing.Point(19, 101)
        Me.RCvalue14.Name = "RCvalue14"
        Me.RCvalue14.Priority = CType(2, Short)
        Me.RCvalue14.QualifierType = Nothing
        Me.RCvalue14.QualifierValue = Nothing
        Me.RCvalue14.RCtermID = "00iBl"
        Me.RCvalue14.RCtermIDE = "000000"
        Me.RCvalue14.ReadCode = "8I3..  "
        Me.RCvalue14.SetToolTip = Nothing
        Me.RCvalue14.Size = New System.Drawing.Size(217, 20)
        Me.RCvalue14.StartDate = New Date(CType(0, Long))
        Me.RCvalue14.TabIndex = 3
        Me.RCvalue14.Units = Nothing
        Me.RCvalue14.Value = CType(0, Short)
        Me.RCvalue14.Visibility = True
        Me.RCvalue14.vText = ""
        Me.RCvalue14.vTextStatus = True
        '
        'BtnImm
        '
        Me.BtnImm.Location = New System.Drawing.Point(224, 452)
        Me.BtnImm.Name = "BtnImm"
        Me.BtnImm.Size = New System.Drawing.Size(166, 23)
        Me.BtnImm.TabIndex = 14
        Me.BtnImm.Text = "Record multiple immunisations"
        Me.BtnImm.UseVisualStyleBackColor = True
        '
        'SubmitFrame15
        '
        Me.SubmitFrame15.Controls.Add(Me.Label31)
        Me.SubmitFrame15.Controls.Add(Me.RcCHepAB)
        Me.SubmitFrame15.Controls.Add(Me.GroupBox3)
        Me.SubmitFrame15.Controls.Add(Me.Label9)
        Me.SubmitFrame15.Controls.Add(Me.Label13)
        Me.SubmitFrame15.Controls.Add(Me.Label14)
        Me.SubmitFrame15.Controls.Add(Me.TextBox3)
        Me.SubmitFrame15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame15.Location = New System.Drawing.Point(16, 350)
        Me.SubmitFrame15.Name = "SubmitFrame15"
        Me.SubmitFrame15.Size = New System.Drawing.Size(581, 90)
        Me.SubmitFrame15.TabIndex = 13
        Me.SubmitFrame15.TabStop = False
        Me.SubmitFrame15.Text = "Combined Hep A + B immunisation"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(386, 39)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(43, 14)
        Me.Label31.TabIndex = 18
        Me.Label31.Text = "Twinrix"
        '
        'RcCHepAB
        '
        Me.RcCHepAB.BackColor = System.Drawing.Color.Transparent
        Me.RcCHepAB.Caption = Nothing
        Me.RcCHepAB.Description = Nothing
        Me.RcCHepAB.EpisodeType = Nothing
        Me.RcCHepAB.EpisodeTypeFlag = False
        Me.RcCHepAB.Extension = Nothing
        Me.RcCHepAB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcCHepAB.HiddenExtension = Nothing
        Me.RcCHepAB.LabelStatus = Nothing
        Me.RcCHepAB.Location = New System.Drawing.Point(6, 56)
        Me.RcCHepAB.Name = "RcCHepAB"
        Me.RcCHepAB.Priority = CType(0, Short)
        Me.RcCHepAB.RCtermID = Nothing
        Me.RcCHepAB.RCtermIDE = Nothing
        Me.RcCHepAB.ReadCode = Nothing
        Me.RcCHepAB.SetToolTip = Nothing
        Me.RcCHepAB.Size = New System.Drawing.Size(240, 22)
        Me.RcCHepAB.StartDate = New Date(CType(0, Long))
        Me.RcCHepAB.TabIndex = 22
        Me.RcCHepAB.Tag = "Hep A and B combined immunisations"
        Me.RcCHepAB.Value = CType(0, Short)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton6)
        Me.GroupBox3.Location = New System.Drawing.Point(384, 49)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(37, 28)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(11, 11)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton6.TabIndex = 1
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Tag = "Twinrix"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(386, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 14)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Manufacturer:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(22, 41)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 14)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Immunisations:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(281, 41)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 14)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Batch No."
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(281, 58)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(63, 20)
        Me.TextBox3.TabIndex = 11
        '
        'SubmitFrame14
        '
        Me.SubmitFrame14.Controls.Add(Me.Label30)
        Me.SubmitFrame14.Controls.Add(Me.RcCHepB)
        Me.SubmitFrame14.Controls.Add(Me.GroupBox2)
        Me.SubmitFrame14.Controls.Add(Me.Label21)
        Me.SubmitFrame14.Controls.Add(Me.Label7)
        Me.SubmitFrame14.Controls.Add(Me.Label10)
        Me.SubmitFrame14.Controls.Add(Me.TextBox2)
        Me.SubmitFrame14.Controls.Add(Me.RCvalue25)
        Me.SubmitFrame14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame14.Location = New System.Drawing.Point(16, 240)
        Me.SubmitFrame14.Name = "SubmitFrame14"
        Me.SubmitFrame14.Size = New System.Drawing.Size(581, 103)
        Me.SubmitFrame14.TabIndex = 12
        Me.SubmitFrame14.TabStop = False
        Me.SubmitFrame14.Text = "Hep B immunisation"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(387, 54)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 14)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "Energix   HBvaxPro"
        '
        'RcCHepB
        '
        Me.RcCHepB.BackColor = System.Drawing.Color.Transparent
        Me.RcCHepB.Caption = Nothing
        Me.RcCHepB.Description = Nothing
        Me.RcCHepB.EpisodeType = Nothing
        Me.RcCHepB.EpisodeTypeFlag = False
        Me.RcCHepB.Extension = Nothing
        Me.RcCHepB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcCHepB.HiddenExtension = Nothing
        Me.RcCHepB.LabelStatus = Nothing
        Me.RcCHepB.Location = New System.Drawing.Point(6, 69)
        Me.RcCHepB.Name = "RcCHepB"
        Me.RcCHepB.Priority = CType(0, Short)
        Me.RcCHepB.RCtermID = Nothing
        Me.RcCHepB.RCtermIDE = Nothing
        Me.RcCHepB.ReadCode = Nothing
        Me.RcCHepB.SetToolTip = Nothing
        Me.RcCHepB.Size = New System.Drawing.Size(240, 22)
        Me.RcCHepB.StartDate = New Date(CType(0, Long))
        Me.RcCHepB.TabIndex = 23
        Me.RcCHepB.Tag = "Hep B immunisations"
        Me.RcCHepB.Value = CType(0, Short)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Location = New System.Drawing.Point(384, 63)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(100, 28)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(71, 11)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton5.TabIndex = 2
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Tag = "HBvaxPro"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(22, 11)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Tag = "Energix"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(386, 29)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(75, 14)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "Manufacturer:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(22, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 14)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Immunisations:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(281, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 14)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Batch No."
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(281, 71)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(63, 20)
        Me.TextBox2.TabIndex = 11
        '
        'RCvalue25
        '
        Me.RCvalue25.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue25.Caption = "Hep B immmunisation declined"
        Me.RCvalue25.Description = "Hep B immunisation declined"
        Me.RCvalue25.EpisodeType = Nothing
        Me.RCvalue25.EpisodeTypeFlag = False
        Me.RCvalue25.Extension = ""
        Me.RCvalue25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue25.HiddenExt = ""
        Me.RCvalue25.LabelStatus = Nothing
        Me.RCvalue25.Location = New System.Drawing.Point(6, 25)
        Me.RCvalue25.Name = "RCvalue25"
        Me.RCvalue25.Priority = CType(2, Short)
        Me.RCvalue25.QualifierType = Nothing
        Me.RCvalue25.QualifierValue = Nothing
        Me.RCvalue25.RCtermID = "YaoMm"
        Me.RCvalue25.RCtermIDE = "000000"
        Me.RCvalue25.ReadCode = "8I3r."
        Me.RCvalue25.SetToolTip = Nothing
        Me.RCvalue25.Size = New System.Drawing.Size(240, 20)
        Me.RCvalue25.StartDate = New Date(CType(0, Long))
        Me.RCvalue25.TabIndex = 9
        Me.RCvalue25.Units = Nothing
        Me.RCvalue25.Value = CType(0, Short)
        Me.RCvalue25.Visibility = True
        Me.RCvalue25.vText = ""
        Me.RCvalue25.vTextStatus = True
        '
        'SubmitFrame13
        '
        Me.SubmitFrame13.Controls.Add(Me.RcCHepA)
        Me.SubmitFrame13.Controls.Add(Me.Label29)
        Me.SubmitFrame13.Controls.Add(Me.GroupBox1)
        Me.SubmitFrame13.Controls.Add(Me.Label19)
        Me.SubmitFrame13.Controls.Add(Me.Label18)
        Me.SubmitFrame13.Controls.Add(Me.Label16)
        Me.SubmitFrame13.Controls.Add(Me.TextBox1)
        Me.SubmitFrame13.Controls.Add(Me.RCvalue30)
        Me.SubmitFrame13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame13.Location = New System.Drawing.Point(16, 128)
        Me.SubmitFrame13.Name = "SubmitFrame13"
        Me.SubmitFrame13.Size = New System.Drawing.Size(581, 105)
        Me.SubmitFrame13.TabIndex = 11
        Me.SubmitFrame13.TabStop = False
        Me.SubmitFrame13.Text = "Hep A immunisation"
        '
        'RcCHepA
        '
        Me.RcCHepA.BackColor = System.Drawing.Color.Transparent
        Me.RcCHepA.Caption = Nothing
        Me.RcCHepA.Description = Nothing
        Me.RcCHepA.EpisodeType = Nothing
        Me.RcCHepA.EpisodeTypeFlag = False
        Me.RcCHepA.Extension = Nothing
        Me.RcCHepA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcCHepA.HiddenExtension = Nothing
        Me.RcCHepA.LabelStatus = Nothing
        Me.RcCHepA.Location = New System.Drawing.Point(6, 71)
        Me.RcCHepA.Name = "RcCHepA"
        Me.RcCHepA.Priority = CType(0, Short)
        Me.RcCHepA.RCtermID = Nothing
        Me.RcCHepA.RCtermIDE = Nothing
        Me.RcCHepA.ReadCode = Nothing
        Me.RcCHepA.SetToolTip = Nothing
        Me.RcCHepA.Size = New System.Drawing.Size(240, 22)
        Me.RcCHepA.StartDate = New Date(CType(0, Long))
        Me.RcCHepA.TabIndex = 21
        Me.RcCHepA.Tag = "Hep A immunisations"
        Me.RcCHepA.Value = CType(0, Short)
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(387, 56)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(159, 14)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "Avaxim     Epaxal   Havrix Mono"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(385, 65)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(145, 28)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(112, 11)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Tag = "Havrix Mono"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(65, 11)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Tag = "Epaxal"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(17, 11)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Tag = "Avaxim"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(22, 56)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 14)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "Immunisations:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(387, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 14)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "Manufacturer:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(281, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 14)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Batch No."
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(281, 73)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(63, 20)
        Me.TextBox1.TabIndex = 11
        '
        'RCvalue30
        '
        Me.RCvalue30.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue30.Caption = "Hep A immmunisation declined"
        Me.RCvalue30.Description = "Hep A immunisation declined"
        Me.RCvalue30.EpisodeType = Nothing
        Me.RCvalue30.EpisodeTypeFlag = False
        Me.RCvalue30.Extension = ""
        Me.RCvalue30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue30.HiddenExt = ""
        Me.RCvalue30.LabelStatus = Nothing
        Me.RCvalue30.Location = New System.Drawing.Point(6, 25)
        Me.RCvalue30.Name = "RCvalue30"
        Me.RCvalue30.Priority = CType(2, Short)
        Me.RCvalue30.QualifierType = Nothing
        Me.RCvalue30.QualifierValue = Nothing
        Me.RCvalue30.RCtermID = "YaoMk"
        Me.RCvalue30.RCtermIDE = "000000"
        Me.RCvalue30.ReadCode = "8I3q.  "
        Me.RCvalue30.SetToolTip = Nothing
        Me.RCvalue30.Size = New System.Drawing.Size(240, 20)
        Me.RCvalue30.StartDate = New Date(CType(0, Long))
        Me.RCvalue30.TabIndex = 9
        Me.RCvalue30.Units = Nothing
        Me.RCvalue30.Value = CType(0, Short)
        Me.RCvalue30.Visibility = True
        Me.RCvalue30.vText = ""
        Me.RCvalue30.vTextStatus = True
        '
        'Histgrid
        '
        Me.Histgrid.AllowUserToAddRows = False
        Me.Histgrid.AllowUserToDeleteRows = False
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Histgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.Histgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Histgrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StartDate, Me.Description, Me.Comments})
        Me.Histgrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.Histgrid.Location = New System.Drawing.Point(16, 16)
        Me.Histgrid.MultiSelect = False
        Me.Histgrid.Name = "Histgrid"
        Me.Histgrid.ReadOnly = True
        Me.Histgrid.RowTemplate.Height = 18
        Me.Histgrid.ShowEditingIcon = False
        Me.Histgrid.Size = New System.Drawing.Size(584, 329)
        Me.Histgrid.TabIndex = 56
        '
        'StartDate
        '
        DataGridViewCellStyle7.Format = "d"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.StartDate.DefaultCellStyle = DataGridViewCellStyle7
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
        'SubmitFrame16
        '
        Me.SubmitFrame16.Controls.Add(Me.LinkTreatmentAgreement)
        Me.SubmitFrame16.Controls.Add(Me.CmboContract2)
        Me.SubmitFrame16.Controls.Add(Me.CmboContract1)
        Me.SubmitFrame16.Controls.Add(Me.LblContract)
        Me.SubmitFrame16.Controls.Add(Me.Label15)
        Me.SubmitFrame16.Controls.Add(Me.Label20)
        Me.SubmitFrame16.Controls.Add(Me.RCContract)
        Me.SubmitFrame16.Controls.Add(Me.TxtContract1)
        Me.SubmitFrame16.Controls.Add(Me.TxtContract2)
        Me.SubmitFrame16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SubmitFrame16.Location = New System.Drawing.Point(16, 224)
        Me.SubmitFrame16.Name = "SubmitFrame16"
        Me.SubmitFrame16.Size = New System.Drawing.Size(581, 95)
        Me.SubmitFrame16.TabIndex = 3
        Me.SubmitFrame16.TabStop = False
        Me.SubmitFrame16.Text = "Patient Treatment Agreement"
        '
        'LinkTreatmentAgreement
        '
        Me.LinkTreatmentAgreement.AutoSize = True
        Me.LinkTreatmentAgreement.Location = New System.Drawing.Point(23, 61)
        Me.LinkTreatmentAgreement.Name = "LinkTreatmentAgreement"
        Me.LinkTreatmentAgreement.Size = New System.Drawing.Size(111, 14)
        Me.LinkTreatmentAgreement.TabIndex = 62
        Me.LinkTreatmentAgreement.TabStop = True
        Me.LinkTreatmentAgreement.Text = "Treatment Agreement"
        '
        'CmboContract2
        '
        Me.CmboContract2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmboContract2.FormattingEnabled = True
        Me.CmboContract2.Location = New System.Drawing.Point(343, 59)
        Me.CmboContract2.Name = "CmboContract2"
        Me.CmboContract2.Size = New System.Drawing.Size(217, 22)
        Me.CmboContract2.TabIndex = 61
        '
        'CmboContract1
        '
        Me.CmboContract1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmboContract1.FormattingEnabled = True
        Me.CmboContract1.Location = New System.Drawing.Point(343, 31)
        Me.CmboContract1.Name = "CmboContract1"
        Me.CmboContract1.Size = New System.Drawing.Size(217, 22)
        Me.CmboContract1.TabIndex = 60
        '
        'LblContract
        '
        Me.LblContract.AutoSize = True
        Me.LblContract.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblContract.Location = New System.Drawing.Point(342, 16)
        Me.LblContract.Name = "LblContract"
        Me.LblContract.Size = New System.Drawing.Size(158, 14)
        Me.LblContract.TabIndex = 57
        Me.LblContract.Text = "GP treatment was agreed with:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(311, 64)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 14)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "2nd"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(314, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(22, 14)
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "1st"
        '
        'RCContract
        '
        Me.RCContract.BackColor = System.Drawing.Color.Transparent
        Me.RCContract.Caption = "Treatment agreement discussed and compltd"
        Me.RCContract.Description = "Compliance issues discussed with patient"
        Me.RCContract.EpisodeType = Nothing
        Me.RCContract.EpisodeTypeFlag = False
        Me.RCContract.Extension = Nothing
        Me.RCContract.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCContract.HiddenExt = ""
        Me.RCContract.LabelStatus = Nothing
        Me.RCContract.Location = New System.Drawing.Point(6, 34)
        Me.RCContract.Name = "RCContract"
        Me.RCContract.Priority = CType(2, Short)
        Me.RCContract.QualifierType = Nothing
        Me.RCContract.QualifierValue = Nothing
        Me.RCContract.RCtermID = "YamKG"
        Me.RCContract.RCtermIDE = "000000"
        Me.RCContract.ReadCode = "8BIu."
        Me.RCContract.SetToolTip = Nothing
        Me.RCContract.Size = New System.Drawing.Size(280, 20)
        Me.RCContract.StartDate = New Date(CType(0, Long))
        Me.RCContract.TabIndex = 0
        Me.RCContract.Units = Nothing
        Me.RCContract.Value = CType(0, Short)
        Me.RCContract.Visibility = True
        Me.RCContract.vText = ""
        Me.RCContract.vTextStatus = True
        '
        'TxtContract1
        '
        Me.TxtContract1.Location = New System.Drawing.Point(344, 33)
        Me.TxtContract1.Name = "TxtContract1"
        Me.TxtContract1.Size = New System.Drawing.Size(215, 20)
        Me.TxtContract1.TabIndex = 3
        '
        'TxtContract2
        '
        Me.TxtContract2.Location = New System.Drawing.Point(344, 61)
        Me.TxtContract2.Name = "TxtContract2"
        Me.TxtContract2.Size = New System.Drawing.Size(215, 20)
        Me.TxtContract2.TabIndex = 4
        '
        'HistGrid2
        '
        Me.HistGrid2.AllowUserToAddRows = False
        Me.HistGrid2.AllowUserToDeleteRows = False
        Me.HistGrid2.AllowUserToResizeRows = False
        Me.HistGrid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HistGrid2.ColumnHeadersVisible = False
        Me.HistGrid2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.HistGrid2.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.HistGrid2.Location = New System.Drawing.Point(3, 499)
        Me.HistGrid2.MultiSelect = False
        Me.HistGrid2.Name = "HistGrid2"
        Me.HistGrid2.ReadOnly = True
        Me.HistGrid2.RowHeadersVisible = False
        Me.HistGrid2.RowTemplate.Height = 18
        Me.HistGrid2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistGrid2.Size = New System.Drawing.Size(609, 51)
        Me.HistGrid2.TabIndex = 68
        Me.HistGrid2.Visible = False
        '
        'DataGridViewImageColumn1
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle8.NullValue = "System.Drawing.Bitmap"
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridViewImageColumn1.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewImageColumn1.FillWeight = 75.0!
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Image = CType(resources.GetObject("DataGridViewImageColumn1.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Width = 20
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn1.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 220
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 70
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn3.HeaderText = "Comments"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 560
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox5)
        Me.TabPage8.Controls.Add(Me.Label39)
        Me.TabPage8.Controls.Add(Me.BtnBack)
        Me.TabPage8.Controls.Add(Me.GroupBox4)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(615, 580)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "New Patient Data Entry"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RCSMR2)
        Me.GroupBox5.Controls.Add(Me.RCTox2)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.RCChristo2)
        Me.GroupBox5.Controls.Add(Me.RCMeth2)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(16, 50)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(582, 136)
        Me.GroupBox5.TabIndex = 38
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "If any of the following information is available to you, please record it along w" & _
            "ith approximate dates."
        '
        'RCSMR2
        '
        Me.RCSMR2.BackColor = System.Drawing.Color.Transparent
        Me.RCSMR2.Caption = "SMR assessment report completed"
        Me.RCSMR2.Description = "Drug addiction notification"
        Me.RCSMR2.EpisodeType = Nothing
        Me.RCSMR2.EpisodeTypeFlag = False
        Me.RCSMR2.Extension = ""
        Me.RCSMR2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCSMR2.HiddenExt = "SMR"
        Me.RCSMR2.LabelStatus = Nothing
        Me.RCSMR2.Location = New System.Drawing.Point(8, 22)
        Me.RCSMR2.Name = "RCSMR2"
        Me.RCSMR2.Priority = CType(2, Short)
        Me.RCSMR2.QualifierType = Nothing
        Me.RCSMR2.QualifierValue = Nothing
        Me.RCSMR2.RCtermID = "00iRk"
        Me.RCSMR2.RCtermIDE = "000000"
        Me.RCSMR2.ReadCode = "9G2.."
        Me.RCSMR2.SetToolTip = Nothing
        Me.RCSMR2.Size = New System.Drawing.Size(258, 20)
        Me.RCSMR2.StartDate = New Date(CType(0, Long))
        Me.RCSMR2.TabIndex = 36
        Me.RCSMR2.Units = Nothing
        Me.RCSMR2.Value = CType(0, Short)
        Me.RCSMR2.Visibility = True
        Me.RCSMR2.vText = ""
        Me.RCSMR2.vTextStatus = True
        '
        'RCTox2
        '
        Me.RCTox2.BackColor = System.Drawing.Color.Transparent
        Me.RCTox2.Caption = "Last toxicology screening test"
        Me.RCTox2.Description = "Toxicology screening test"
        Me.RCTox2.EpisodeType = Nothing
        Me.RCTox2.EpisodeTypeFlag = False
        Me.RCTox2.Extension = Nothing
        Me.RCTox2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCTox2.HiddenExt = ""
        Me.RCTox2.LabelStatus = Nothing
        Me.RCTox2.Location = New System.Drawing.Point(8, 48)
        Me.RCTox2.Name = "RCTox2"
        Me.RCTox2.Priority = CType(2, Short)
        Me.RCTox2.QualifierType = Nothing
        Me.RCTox2.QualifierValue = Nothing
        Me.RCTox2.RCtermID = "Yaf2h"
        Me.RCTox2.RCtermIDE = "000000"
        Me.RCTox2.ReadCode = "44qB."
        Me.RCTox2.SetToolTip = Nothing
        Me.RCTox2.Size = New System.Drawing.Size(258, 20)
        Me.RCTox2.StartDate = New Date(CType(0, Long))
        Me.RCTox2.TabIndex = 2
        Me.RCTox2.Units = Nothing
        Me.RCTox2.Value = CType(0, Short)
        Me.RCTox2.Visibility = True
        Me.RCTox2.vText = ""
        Me.RCTox2.vTextStatus = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(325, 100)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(152, 14)
        Me.Label38.TabIndex = 34
        Me.Label38.Text = "days supervised consumption"
        '
        'RCChristo2
        '
        Me.RCChristo2.BackColor = System.Drawing.Color.Transparent
        Me.RCChristo2.Caption = "Last Christo Inventory (+ score)"
        Me.RCChristo2.Description = "Christo inventory for sub-misuse serv score"
        Me.RCChristo2.EpisodeType = Nothing
        Me.RCChristo2.EpisodeTypeFlag = False
        Me.RCChristo2.Extension = Nothing
        Me.RCChristo2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCChristo2.HiddenExt = ""
        Me.RCChristo2.LabelStatus = Nothing
        Me.RCChristo2.Location = New System.Drawing.Point(8, 74)
        Me.RCChristo2.Name = "RCChristo2"
        Me.RCChristo2.Priority = CType(2, Short)
        Me.RCChristo2.QualifierType = Nothing
        Me.RCChristo2.QualifierValue = Nothing
        Me.RCChristo2.RCtermID = "YapPw"
        Me.RCChristo2.RCtermIDE = "000000"
        Me.RCChristo2.ReadCode = "388k."
        Me.RCChristo2.SetToolTip = Nothing
        Me.RCChristo2.Size = New System.Drawing.Size(314, 20)
        Me.RCChristo2.StartDate = New Date(CType(0, Long))
        Me.RCChristo2.TabIndex = 35
        Me.RCChristo2.Units = "/20"
        Me.RCChristo2.Value = CType(0, Short)
        Me.RCChristo2.Visibility = True
        Me.RCChristo2.vText = ""
        Me.RCChristo2.vTextStatus = False
        '
        'RCMeth2
        '
        Me.RCMeth2.BackColor = System.Drawing.Color.Transparent
        Me.RCMeth2.Caption = "Last supervised methadone consumption"
        Me.RCMeth2.Description = "Drug intake observed"
        Me.RCMeth2.EpisodeType = Nothing
        Me.RCMeth2.EpisodeTypeFlag = False
        Me.RCMeth2.Extension = Nothing
        Me.RCMeth2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCMeth2.HiddenExt = "Days of supervised methadone consumption"
        Me.RCMeth2.LabelStatus = Nothing
        Me.RCMeth2.Location = New System.Drawing.Point(8, 100)
        Me.RCMeth2.Name = "RCMeth2"
        Me.RCMeth2.Priority = CType(2, Short)
        Me.RCMeth2.QualifierType = Nothing
        Me.RCMeth2.QualifierValue = Nothing
        Me.RCMeth2.RCtermID = "00hvj"
        Me.RCMeth2.RCtermIDE = "000000"
        Me.RCMeth2.ReadCode = "8B3C."
        Me.RCMeth2.SetToolTip = Nothing
        Me.RCMeth2.Size = New System.Drawing.Size(314, 20)
        Me.RCMeth2.StartDate = New Date(CType(0, Long))
        Me.RCMeth2.TabIndex = 33
        Me.RCMeth2.Units = Nothing
        Me.RCMeth2.Value = CType(0, Short)
        Me.RCMeth2.Visibility = True
        Me.RCMeth2.vText = ""
        Me.RCMeth2.vTextStatus = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label39.Location = New System.Drawing.Point(21, 14)
        Me.Label39.MaximumSize = New System.Drawing.Size(580, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(567, 28)
        Me.Label39.TabIndex = 37
        Me.Label39.Text = "Use the 'i' button to set the date (start date) for individual items, or alterna" & _
            "tively the consultation date selected above will be applied."
        '
        'BtnBack
        '
        Me.BtnBack.Location = New System.Drawing.Point(523, 445)
        Me.BtnBack.Name = "BtnBack"
        Me.BtnBack.Size = New System.Drawing.Size(75, 23)
        Me.BtnBack.TabIndex = 1
        Me.BtnBack.Text = "Back"
        Me.BtnBack.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RCHepAImmune)
        Me.GroupBox4.Controls.Add(Me.RCHepBImmune)
        Me.GroupBox4.Controls.Add(Me.RCvalue32)
        Me.GroupBox4.Controls.Add(Me.RCvalue33)
        Me.GroupBox4.Controls.Add(Me.RCvalue29)
        Me.GroupBox4.Controls.Add(Me.RCvalue34)
        Me.GroupBox4.Controls.Add(Me.RCvalue35)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.RCvalue28)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.RCvalue7)
        Me.GroupBox4.Controls.Add(Me.RCvalue9)
        Me.GroupBox4.Controls.Add(Me.RCvalue3)
        Me.GroupBox4.Controls.Add(Me.RCvalue2)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(16, 197)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(582, 177)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Immunisations"
        '
        'RCHepAImmune
        '
        Me.RCHepAImmune.BackColor = System.Drawing.Color.Transparent
        Me.RCHepAImmune.Caption = "Prev Hep A infection"
        Me.RCHepAImmune.Description = "Hepatitis A immune"
        Me.RCHepAImmune.EpisodeType = Nothing
        Me.RCHepAImmune.EpisodeTypeFlag = False
        Me.RCHepAImmune.Extension = ""
        Me.RCHepAImmune.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHepAImmune.HiddenExt = ""
        Me.RCHepAImmune.LabelStatus = Nothing
        Me.RCHepAImmune.Location = New System.Drawing.Point(8, 94)
        Me.RCHepAImmune.Name = "RCHepAImmune"
        Me.RCHepAImmune.Priority = CType(2, Short)
        Me.RCHepAImmune.QualifierType = Nothing
        Me.RCHepAImmune.QualifierValue = Nothing
        Me.RCHepAImmune.RCtermID = "00dDX"
        Me.RCHepAImmune.RCtermIDE = "000000"
        Me.RCHepAImmune.ReadCode = "2J21."
        Me.RCHepAImmune.SetToolTip = Nothing
        Me.RCHepAImmune.Size = New System.Drawing.Size(159, 20)
        Me.RCHepAImmune.StartDate = New Date(CType(0, Long))
        Me.RCHepAImmune.TabIndex = 14
        Me.RCHepAImmune.Units = Nothing
        Me.RCHepAImmune.Value = CType(0, Short)
        Me.RCHepAImmune.Visibility = True
        Me.RCHepAImmune.vText = ""
        Me.RCHepAImmune.vTextStatus = True
        '
        'RCHepBImmune
        '
        Me.RCHepBImmune.BackColor = System.Drawing.Color.Transparent
        Me.RCHepBImmune.Caption = "Prev Hep B infection"
        Me.RCHepBImmune.Description = "Hepatitis B immune"
        Me.RCHepBImmune.EpisodeType = Nothing
        Me.RCHepBImmune.EpisodeTypeFlag = False
        Me.RCHepBImmune.Extension = ""
        Me.RCHepBImmune.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCHepBImmune.HiddenExt = ""
        Me.RCHepBImmune.LabelStatus = Nothing
        Me.RCHepBImmune.Location = New System.Drawing.Point(201, 146)
        Me.RCHepBImmune.Name = "RCHepBImmune"
        Me.RCHepBImmune.Priority = CType(2, Short)
        Me.RCHepBImmune.QualifierType = Nothing
        Me.RCHepBImmune.QualifierValue = Nothing
        Me.RCHepBImmune.RCtermID = "00dY2"
        Me.RCHepBImmune.RCtermIDE = "000000"
        Me.RCHepBImmune.ReadCode = "43B2."
        Me.RCHepBImmune.SetToolTip = Nothing
        Me.RCHepBImmune.Size = New System.Drawing.Size(159, 20)
        Me.RCHepBImmune.StartDate = New Date(CType(0, Long))
        Me.RCHepBImmune.TabIndex = 13
        Me.RCHepBImmune.Units = Nothing
        Me.RCHepBImmune.Value = CType(0, Short)
        Me.RCHepBImmune.Visibility = True
        Me.RCHepBImmune.vText = ""
        Me.RCHepBImmune.vTextStatus = True
        '
        'RCvalue32
        '
        Me.RCvalue32.BackColor = System.Drawing.Color.Transparent
        Me.RCvalue32.Caption = "Combined booster"
        Me.RCvalue32.Description = "Booster combined hep A&B vaccn"
        Me.RCvalue32.EpisodeType = Nothing
        Me.RCvalue32.EpisodeTypeFlag = False
        Me.RCvalue32.Extension = Nothing
        Me.RCvalue32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCvalue32.HiddenExt = ""
        Me.RCvalue32.LabelStatus = Nothing
        Me.RCvalue32.Location = New System.Drawing.Point(394, 120)
        Me.RCvalue32.Name = "RCvalue32"
        Me.RCvalue32.Priority = CType(2, Short)
        Me.RCvalue32.QualifierType = Nothing
        Me.RCvalue32.QualifierValue = Nothing
        Me.RCvalue32.RCtermID = "00eW6"
    End Sub
End Class
