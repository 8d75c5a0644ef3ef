<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmChristo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmChristo))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TxtAssessor = New System.Windows.Forms.TextBox
        Me.TxtClient = New System.Windows.Forms.TextBox
        Me.TxtScore = New System.Windows.Forms.TextBox
        Me.TxtCHI = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ChkAssociate = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ChkSituation = New System.Windows.Forms.CheckBox
        Me.RadSocial2 = New System.Windows.Forms.RadioButton
        Me.RadSocial1 = New System.Windows.Forms.RadioButton
        Me.RadSocial0 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.RadHealth2 = New System.Windows.Forms.RadioButton
        Me.RadHealth1 = New System.Windows.Forms.RadioButton
        Me.RadHealth0 = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RadSexual2 = New System.Windows.Forms.RadioButton
        Me.RadSexual1 = New System.Windows.Forms.RadioButton
        Me.RadSexual0 = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.RadPsychological2 = New System.Windows.Forms.RadioButton
        Me.RadPsychological1 = New System.Windows.Forms.RadioButton
        Me.RadPsychological0 = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RadOccupation2 = New System.Windows.Forms.RadioButton
        Me.RadOccupation1 = New System.Windows.Forms.RadioButton
        Me.RadOccupation0 = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.RadCriminal2 = New System.Windows.Forms.RadioButton
        Me.RadCriminal1 = New System.Windows.Forms.RadioButton
        Me.RadCriminal0 = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.RadDrug2 = New System.Windows.Forms.RadioButton
        Me.RadDrug1 = New System.Windows.Forms.RadioButton
        Me.RadDrug0 = New System.Windows.Forms.RadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RadSupport2 = New System.Windows.Forms.RadioButton
        Me.RadSupport1 = New System.Windows.Forms.RadioButton
        Me.RadSupport0 = New System.Windows.Forms.RadioButton
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.RadCompliance2 = New System.Windows.Forms.RadioButton
        Me.RadCompliance1 = New System.Windows.Forms.RadioButton
        Me.RadCompliance0 = New System.Windows.Forms.RadioButton
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.RadWorking2 = New System.Windows.Forms.RadioButton
        Me.RadWorking1 = New System.Windows.Forms.RadioButton
        Me.RadWorking0 = New System.Windows.Forms.RadioButton
        Me.LblHolder = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.CmboPrinters = New System.Windows.Forms.ComboBox
        Me.BtnSave = New System.Windows.Forms.Button
        Me.BtnClose = New System.Windows.Forms.Button
        Me.DTPickerChristo = New System.Windows.Forms.DateTimePicker
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(248, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(166, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Drug User Assessment"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(194, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(274, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "(Christo Inventory for Substance Misuse Services)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Assessor:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Client:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Total Score:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(417, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Date:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(417, 66)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "CHI no:"
        '
        'TxtAssessor
        '
        Me.TxtAssessor.Location = New System.Drawing.Point(93, 39)
        Me.TxtAssessor.Name = "TxtAssessor"
        Me.TxtAssessor.Size = New System.Drawing.Size(241, 20)
        Me.TxtAssessor.TabIndex = 7
        '
        'TxtClient
        '
        Me.TxtClient.Location = New System.Drawing.Point(93, 63)
        Me.TxtClient.Name = "TxtClient"
        Me.TxtClient.Size = New System.Drawing.Size(241, 20)
        Me.TxtClient.TabIndex = 8
        '
        'TxtScore
        '
        Me.TxtScore.Location = New System.Drawing.Point(93, 87)
        Me.TxtScore.Name = "TxtScore"
        Me.TxtScore.Size = New System.Drawing.Size(73, 20)
        Me.TxtScore.TabIndex = 9
        '
        'TxtCHI
        '
        Me.TxtCHI.Location = New System.Drawing.Point(470, 63)
        Me.TxtCHI.Name = "TxtCHI"
        Me.TxtCHI.Size = New System.Drawing.Size(134, 20)
        Me.TxtCHI.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 114)
        Me.Label8.MaximumSize = New System.Drawing.Size(650, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(640, 39)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = resources.GetString("Label8.Text")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.ChkAssociate)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.ChkSituation)
        Me.GroupBox1.Controls.Add(Me.RadSocial2)
        Me.GroupBox1.Controls.Add(Me.RadSocial1)
        Me.GroupBox1.Controls.Add(Me.RadSocial0)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(15, 157)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(637, 78)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Social Functioning"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(565, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "(Tick one)"
        '
        'ChkAssociate
        '
        Me.ChkAssociate.AutoSize = True
        Me.ChkAssociate.Location = New System.Drawing.Point(540, 37)
        Me.ChkAssociate.Name = "ChkAssociate"
        Me.ChkAssociate.Size = New System.Drawing.Size(15, 14)
        Me.ChkAssociate.TabIndex = 15
        Me.ChkAssociate.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(277, 38)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(259, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Or they may associate with drug users/heavy drinkers"
        '
        'ChkSituation
        '
        Me.ChkSituation.AutoSize = True
        Me.ChkSituation.Location = New System.Drawing.Point(256, 37)
        Me.ChkSituation.Name = "ChkSituation"
        Me.ChkSituation.Size = New System.Drawing.Size(15, 14)
        Me.ChkSituation.TabIndex = 14
        Me.ChkSituation.UseVisualStyleBackColor = True
        '
        'RadSocial2
        '
        Me.RadSocial2.AutoSize = True
        Me.RadSocial2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSocial2.Location = New System.Drawing.Point(6, 54)
        Me.RadSocial2.Name = "RadSocial2"
        Me.RadSocial2.Size = New System.Drawing.Size(545, 17)
        Me.RadSocial2.TabIndex = 2
        Me.RadSocial2.TabStop = True
        Me.RadSocial2.Tag = "2"
        Me.RadSocial2.Text = "2 - e.g. living situation not stable and they either claim to have no friends or t" & _
            "heir friends are drug users/drinkers"
        Me.RadSocial2.UseVisualStyleBackColor = True
        '
        'RadSocial1
        '
        Me.RadSocial1.AutoSize = True
        Me.RadSocial1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSocial1.Location = New System.Drawing.Point(6, 35)
        Me.RadSocial1.Name = "RadSocial1"
        Me.RadSocial1.Size = New System.Drawing.Size(249, 17)
        Me.RadSocial1.TabIndex = 1
        Me.RadSocial1.TabStop = True
        Me.RadSocial1.Tag = "1"
        Me.RadSocial1.Text = "1 - e.g. client’s living situation may not be stable"
        Me.RadSocial1.UseVisualStyleBackColor = True
        '
        'RadSocial0
        '
        Me.RadSocial0.AutoSize = True
        Me.RadSocial0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSocial0.Location = New System.Drawing.Point(6, 16)
        Me.RadSocial0.Name = "RadSocial0"
        Me.RadSocial0.Size = New System.Drawing.Size(492, 17)
        Me.RadSocial0.TabIndex = 0
        Me.RadSocial0.TabStop = True
        Me.RadSocial0.Tag = "0"
        Me.RadSocial0.Text = "0 - e.g. client has a stable place to live and supportive friends or relatives wh" & _
            "o are drug/alcohol free"
        Me.RadSocial0.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.RadHealth2)
        Me.GroupBox2.Controls.Add(Me.RadHealth1)
        Me.GroupBox2.Controls.Add(Me.RadHealth0)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(15, 236)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(637, 88)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "General Health"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(36, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(387, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "blackouts, seizures, significant memory loss, neurological damage, HIV symptoms"
        '
        'RadHealth2
        '
        Me.RadHealth2.AutoSize = True
        Me.RadHealth2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadHealth2.Location = New System.Drawing.Point(6, 54)
        Me.RadHealth2.MaximumSize = New System.Drawing.Size(600, 0)
        Me.RadHealth2.Name = "RadHealth2"
        Me.RadHealth2.Size = New System.Drawing.Size(600, 17)
        Me.RadHealth2.TabIndex = 2
        Me.RadHealth2.TabStop = True
        Me.RadHealth2.Tag = "2"
        Me.RadHealth2.Text = "2 - major health problems e.g. extreme weight loss, jaundice, abscesses/infection" & _
            "s, coughing up blood, fever, overdoses, blackouts, seizures, significant memory " & _
            "loss, neurological damage, HIV symptoms"
        Me.RadHealth2.UseVisualStyleBackColor = True
        '
        'RadHealth1
        '
        Me.RadHealth1.AutoSize = True
        Me.RadHealth1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadHealth1.Location = New System.Drawing.Point(6, 35)
        Me.RadHealth1.Name = "RadHealth1"
        Me.RadHealth1.Size = New System.Drawing.Size(619, 17)
        Me.RadHealth1.TabIndex = 1
        Me.RadHealth1.TabStop = True
        Me.RadHealth1.Tag = "1"
        Me.RadHealth1.Text = "1 - moderate health problems e.g. teeth/sleep problems, occasional stomach pain, " & _
            "collapsed vein, asymptomatic Hep B/C/HIV"
        Me.RadHealth1.UseVisualStyleBackColor = True
        '
        'RadHealth0
        '
        Me.RadHealth0.AutoSize = True
        Me.RadHealth0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadHealth0.Location = New System.Drawing.Point(6, 16)
        Me.RadHealth0.Name = "RadHealth0"
        Me.RadHealth0.Size = New System.Drawing.Size(290, 17)
        Me.RadHealth0.TabIndex = 0
        Me.RadHealth0.TabStop = True
        Me.RadHealth0.Tag = "0"
        Me.RadHealth0.Text = "0 - e.g. client has reported no significant health problems"
        Me.RadHealth0.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadSexual2)
        Me.GroupBox3.Controls.Add(Me.RadSexual1)
        Me.GroupBox3.Controls.Add(Me.RadSexual0)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(15, 325)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(637, 77)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Sexual Health"
        '
        'RadSexual2
        '
        Me.RadSexual2.AutoSize = True
        Me.RadSexual2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSexual2.Location = New System.Drawing.Point(6, 54)
        Me.RadSexual2.MaximumSize = New System.Drawing.Size(630, 0)
        Me.RadSexual2.Name = "RadSexual2"
        Me.RadSexual2.Size = New System.Drawing.Size(603, 17)
        Me.RadSexual2.TabIndex = 2
        Me.RadSexual2.TabStop = True
        Me.RadSexual2.Tag = "2"
        Me.RadSexual2.Text = "2 - e.g. client may admit to regular unsafe sexual encounters, or has recently be" & _
            "en injecting and sharing injecting equipment"
        Me.RadSexual2.UseVisualStyleBackColor = True
        '
        'RadSexual1
        '
        Me.RadSexual1.AutoSize = True
        Me.RadSexual1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSexual1.Location = New System.Drawing.Point(6, 35)
        Me.RadSexual1.MaximumSize = New System.Drawing.Size(630, 0)
        Me.RadSexual1.Name = "RadSexual1"
        Me.RadSexual1.Size = New System.Drawing.Size(617, 17)
        Me.RadSexual1.TabIndex = 1
        Me.RadSexual1.TabStop = True
        Me.RadSexual1.Tag = "1"
        Me.RadSexual1.Text = "1 - e.g. may admit to occasional unsafe sexual encounters, or suspected to be inje" & _
            "cting but denies sharing injecting equipment"
        Me.RadSexual1.UseVisualStyleBackColor = True
        '
        'RadSexual0
        '
        Me.RadSexual0.AutoSize = True
        Me.RadSexual0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSexual0.Location = New System.Drawing.Point(6, 16)
        Me.RadSexual0.Name = "RadSexual0"
        Me.RadSexual0.Size = New System.Drawing.Size(564, 17)
        Me.RadSexual0.TabIndex = 0
        Me.RadSexual0.TabStop = True
        Me.RadSexual0.Tag = "0"
        Me.RadSexual0.Text = "0 - e.g. client claims not to inject or have unsafe sex (except in monogamous rel" & _
            "ationship with longstanding partner)"
        Me.RadSexual0.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.RadPsychological2)
        Me.GroupBox4.Controls.Add(Me.RadPsychological1)
        Me.GroupBox4.Controls.Add(Me.RadPsychological0)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(15, 403)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(637, 102)
        Me.GroupBox4.TabIndex = 16
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Psychological"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(36, 70)
        Me.Label12.MaximumSize = New System.Drawing.Size(600, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(599, 26)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "self-harm, overdose or may be clinically depressed. Or client may have psychotic " & _
            "disorders, paranoia (e.g. everybody is plotting against them), deluded beliefs o" & _
            "r hallucinations (e.g. hearing voices)"
        '
        'RadPsychological2
        '
        Me.RadPsychological2.AutoSize = True
        Me.RadPsychological2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPsychological2.Location = New System.Drawing.Point(6, 54)
        Me.RadPsychological2.MaximumSize = New System.Drawing.Size(625, 0)
        Me.RadPsychological2.Name = "RadPsychological2"
        Me.RadPsychological2.Size = New System.Drawing.Size(625, 17)
        Me.RadPsychological2.TabIndex = 2
        Me.RadPsychological2.TabStop = True
        Me.RadPsychological2.Tag = "2"
        Me.RadPsychological2.Text = resources.GetString("RadPsychological2.Text")
        Me.RadPsychological2.UseVisualStyleBackColor = True
        '
        'RadPsychological1
        '
        Me.RadPsychological1.AutoSize = True
        Me.RadPsychological1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPsychological1.Location = New System.Drawing.Point(6, 35)
        Me.RadPsychological1.Name = "RadPsychological1"
        Me.RadPsychological1.Size = New System.Drawing.Size(551, 17)
        Me.RadPsychological1.TabIndex = 1
        Me.RadPsychological1.TabStop = True
        Me.RadPsychological1.Tag = "1"
        Me.RadPsychological1.Text = "1 - e.g. client may have low self-esteem, general anxiety, poor sleep, may be unh" & _
            "appy or dissatisfied with their lot"
        Me.RadPsychological1.UseVisualStyleBackColor = True
        '
        'RadPsychological0
        '
        Me.RadPsychological0.AutoSize = True
        Me.RadPsychological0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPsychological0.Location = New System.Drawing.Point(6, 16)
        Me.RadPsychological0.Name = "RadPsychological0"
        Me.RadPsychological0.Size = New System.Drawing.Size(437, 17)
        Me.RadPsychological0.TabIndex = 0
        Me.RadPsychological0.TabStop = True
        Me.RadPsychological0.Tag = "0"
        Me.RadPsychological0.Text = "0 - e.g. client appears well adjusted and relatively satisfied with the way their" & _
            " life is going"
        Me.RadPsychological0.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadOccupation2)
        Me.GroupBox5.Controls.Add(Me.RadOccupation1)
        Me.GroupBox5.Controls.Add(Me.RadOccupation0)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(15, 506)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(637, 77)
        Me.GroupBox5.TabIndex = 17
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Occupation"
        '
        'RadOccupation2
        '
        Me.RadOccupation2.AutoSize = True
        Me.RadOccupation2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadOccupation2.Location = New System.Drawing.Point(6, 54)
        Me.RadOccupation2.MaximumSize = New System.Drawing.Size(630, 0)
        Me.RadOccupation2.Name = "RadOccupation2"
        Me.RadOccupation2.Size = New System.Drawing.Size(362, 17)
        Me.RadOccupation2.TabIndex = 2
        Me.RadOccupation2.TabStop = True
        Me.RadOccupation2.Tag = "2"
        Me.RadOccupation2.Text = "2 - e.g. client is largely unoccupied with any socially acceptable pastime"
        Me.RadOccupation2.UseVisualStyleBackColor = True
        '
        'RadOccupation1
        '
        Me.RadOccupation1.AutoSize = True
        Me.RadOccupation1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadOccupation1.Location = New System.Drawing.Point(6, 35)
        Me.RadOccupation1.MaximumSize = New System.Drawing.Size(630, 0)
        Me.RadOccupation1.Name = "RadOccupation1"
        Me.RadOccupation1.Size = New System.Drawing.Size(367, 17)
        Me.RadOccupation1.TabIndex = 1
        Me.RadOccupation1.TabStop = True
        Me.RadOccupation1.Tag = "1"
        Me.RadOccupation1.Text = "1 - e.g. client has some part-time parenting, occupation or voluntary work"
        Me.RadOccupation1.UseVisualStyleBackColor = True
        '
        'RadOccupation0
        '
        Me.RadOccupation0.AutoSize = True
        Me.RadOccupation0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadOccupation0.Location = New System.Drawing.Point(6, 16)
        Me.RadOccupation0.Name = "RadOccupation0"
        Me.RadOccupation0.Size = New System.Drawing.Size(396, 17)
        Me.RadOccupation0.TabIndex = 0
        Me.RadOccupation0.TabStop = True
        Me.RadOccupation0.Tag = "0"
        Me.RadOccupation0.Text = "0 - client is in full time occupation e.g. homemaker, parent, employed or student"
        Me.RadOccupation0.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RadCriminal2)
        Me.GroupBox6.Controls.Add(Me.RadCriminal1)
        Me.GroupBox6.Controls.Add(Me.RadCriminal0)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox6.Location = New System.Drawing.Point(15, 584)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(637, 77)
        Me.GroupBox6.TabIndex = 18
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Criminal Invovement"
        '
        'RadCriminal2
        '
        Me.RadCriminal2.AutoSize = True
        Me.RadCriminal2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadCriminal2.Location = New System.Drawing.Point(6, 54)
        Me.RadCriminal2.MaximumSize = New System.Drawing.Size(630, 0)
        Me.RadCriminal2.Name = "RadCriminal2"
        Me.RadCriminal2.Size = New System.Drawing.Size(544, 17)
        Me.RadCriminal2.TabIndex = 2
        Me.RadCriminal2.TabStop = True
        Me.RadCriminal2.Tag = "2"
        Me.RadCriminal2.Text = "2 - e.g. suspected of regular criminal involvement or breaking and entering, car t" & _
            "heft, robbery, violence, assault"
        Me.RadCriminal2.UseVisualStyleBackColor = True
        '
        'RadCriminal1
        '
        Me.RadCriminal1.AutoSize = True
        Me.RadCriminal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadCriminal1.Location = New System.Drawing.Point(6, 35)
        Me.RadCriminal1.MaximumSize = New System.Drawing.Size(630, 0)
        Me.RadCriminal1.Name = "RadCriminal1"
        Me.RadCriminal1.Size = New System.Drawing.Size(573, 17)
        Me.RadCriminal1.TabIndex = 1
        Me.RadCriminal1.TabStop = True
        Me.RadCriminal1.Tag = "1"
        Me.RadCriminal1.Text = "1 - e.g. client suspected of irregular criminal involvement e.g petty fraud, pett" & _
            "y theft, drunk driving, small scale dealing"
        Me.RadCriminal1.UseVisualStyleBackColor = True
        '
        'RadCriminal0
        '
        Me.RadCriminal0.AutoSize = True
        Me.RadCriminal0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadCriminal0.Location = New System.Drawing.Point(6, 16)
        Me.RadCriminal0.Name = "RadCriminal0"
        Me.RadCriminal0.Size = New System.Drawing.Size(464, 17)
        Me.RadCriminal0.TabIndex = 0
        Me.RadCriminal0.TabStop = True
        Me.RadCriminal0.Tag = "0"
        Me.RadCriminal0.Text = "0 - e.g. no criminal involvement (apart from possible possession of illicit drugs " & _
            "for personal use)"
        Me.RadCriminal0.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.RadDrug2)
        Me.GroupBox7.Controls.Add(Me.RadDrug1)
        Me.GroupBox7.Controls.Add(Me.RadDrug0)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(15, 663)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(637, 88)
        Me.GroupBox7.TabIndex = 19
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Drug/Alcohol Use"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(36, 52)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(334, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "may be on prescribed drugs but not supplementing from other sources"
        '
        'RadDrug2
        '
        Me.RadDrug2.AutoSize = True
        Me.RadDrug2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadDrug2.Location = New System.Drawing.Point(6, 66)
        Me.RadDrug2.MaximumSize = New System.Drawing.Size(600, 0)
        Me.RadDrug2.Name = "RadDrug2"
        Me.RadDrug2.Size = New System.Drawing.Size(323, 17)
        Me.RadDrug2.TabIndex = 2
        Me.RadDrug2.TabStop = True
        Me.RadDrug2.Tag = "2"
        Me.RadDrug2.Text = "2 - e.g. client suspected of bingeing or regular drug/alcohol use"
        Me.RadDrug2.UseVisualStyleBackColor = True
        '
        'RadDrug1
        '
        Me.RadDrug1.AutoSize = True
        Me.RadDrug1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadDrug1.Location = New System.Drawing.Point(6, 35)
        Me.RadDrug1.MaximumSize = New System.Drawing.Size(625, 0)
        Me.RadDrug1.Name = "RadDrug1"
        Me.RadDrug1.Size = New System.Drawing.Size(625, 17)
        Me.RadDrug1.TabIndex = 1
        Me.RadDrug1.TabStop = True
        Me.RadDrug1.Tag = "1"
        Me.RadDrug1.Text = "1 - e.g. client suspected of periodic drug/alcohol use, or else may be socially us" & _
            "ing drugs that are not considered a problem, or may be on prescribed drugs but n" & _
            "ot supplementing from other sources"
        Me.RadDrug1.UseVisualStyleBackColor = True
        '
        'RadDrug0
        '
        Me.RadDrug0.AutoSize = True
        Me.RadDrug0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadDrug0.Location = New System.Drawing.Point(6, 16)
        Me.RadDrug0.Name = "RadDrug0"
        Me.RadDrug0.Size = New System.Drawing.Size(195, 17)
        Me.RadDrug0.TabIndex = 0
        Me.RadDrug0.TabStop = True
        Me.RadDrug0.Tag = "0"
        Me.RadDrug0.Text = "0 - e.g. no recent drug / alcohol use"
        Me.RadDrug0.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadSupport2)
        Me.GroupBox8.Controls.Add(Me.RadSupport1)
        Me.GroupBox8.Controls.Add(Me.RadSupport0)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(15, 753)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(637, 77)
        Me.GroupBox8.TabIndex = 20
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Ongoing Support"
        '
        'RadSupport2
        '
        Me.RadSupport2.AutoSize = True
        Me.RadSupport2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSupport2.Location = New System.Drawing.Point(6, 54)
        Me.RadSupport2.MaximumSize = New System.Drawing.Size(630, 0)
        Me.RadSupport2.Name = "RadSupport2"
        Me.RadSupport2.Size = New System.Drawing.Size(337, 17)
        Me.RadSupport2.TabIndex = 2
        Me.RadSupport2.TabStop = True
        Me.RadSupport2.Tag = "2"
        Me.RadSupport2.Text = "2 - e.g. client not known to be using any type of structured support"
        Me.RadSupport2.UseVisualStyleBackColor = True
        '
        'RadSupport1
        '
        Me.RadSupport1.AutoSize = True
        Me.RadSupport1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSupport1.Location = New System.Drawing.Point(6, 35)
        Me.RadSupport1.MaximumSize = New System.Drawing.Size(630, 0)
        Me.RadSupport1.Name = "RadSupport1"
        Me.RadSupport1.Size = New System.Drawing.Size(464, 17)
        Me.RadSupport1.TabIndex = 1
        Me.RadSupport1.TabStop = True
        Me.RadSupport1.Tag = "1"
        Me.RadSupport1.Text = "1 - e.g. periodic attendance i.e. less than once a week contact with at least one " & _
            "of the above"
        Me.RadSupport1.UseVisualStyleBackColor = True
        '
        'RadSupport0
        '
        Me.RadSupport0.AutoSize = True
        Me.RadSupport0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadSupport0.Location = New System.Drawing.Point(6, 16)
        Me.RadSupport0.Name = "RadSupport0"
        Me.RadSupport0.Size = New System.Drawing.Size(538, 17)
        Me.RadSupport0.TabIndex = 0
        Me.RadSupport0.TabStop = True
        Me.RadSupport0.Tag = "0"
        Me.RadSupport0.Text = "0 - e.g. regular attendance of AA / NA, drug free drop in centre, day centre, coun" & _
            "seling or treatment aftercare"
        Me.RadSupport0.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RadCompliance2)
        Me.GroupBox9.Controls.Add(Me.RadCompliance1)
        Me.GroupBox9.Controls.Add(Me.RadCompliance0)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(15, 832)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(637, 77)
        Me.GroupBox9.TabIndex = 21
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Compliance"
        '
        'RadCompliance2
        '
        Me.RadCompliance2.AutoSize = True
        Me.RadCompliance2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadCompliance2.Location = New System.Drawing.Point(6, 54)
        Me.RadCompliance2.MaximumSize = New System.Drawing.Size(630, 0)
        Me.RadCompliance2.Name = "RadCompliance2"
        Me.RadCompliance2.Size = New System.Drawing.Size(623, 17)
        Me.RadCompliance2.TabIndex = 2
        Me.RadCompliance2.TabStop = True
        Me.RadCompliance2.Tag = "2"
        Me.RadCompliance2.Text = "2 - e.g. chaotic, may have left treatment against staff advice or been ejected fo" & _
            "r non-compliance e.g. drug use, attitude problem"
        Me.RadCompliance2.UseVisualStyleBackColor = True
        '
        'RadCompliance1
        '
        Me.RadCompliance1.AutoSize = True
        Me.RadCompliance1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadCompliance1.Location = New System.Drawing.Point(6, 35)
        Me.RadCompliance1.MaximumSize = New System.Drawing.Size(630, 0)
        Me.RadCompliance1.Name = "RadCompliance1"
        Me.RadCompliance1.Size = New System.Drawing.Size(538, 17)
        Me.RadCompliance1.TabIndex = 1
        Me.RadCompliance1.TabStop = True
        Me.RadCompliance1.Tag = "1"
        Me.RadCompliance1.Text = "1 - e.g. not very reliable or may have been reported as having an " & Global.Microsoft.VisualBasic.ChrW(8216) & "attitude" & Global.Microsoft.VisualBasic.ChrW(8217) & " problem or othe" & _
            "r difficulty with staff"
        Me.RadCompliance1.UseVisualStyleBackColor = True
        '
        'RadCompliance0
        '
        Me.RadCompliance0.AutoSize = True
        Me.RadCompliance0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadCompliance0.Location = New System.Drawing.Point(6, 16)
        Me.RadCompliance0.Name = "RadCompliance0"
        Me.RadCompliance0.Size = New System.Drawing.Size(563, 17)
        Me.RadCompliance0.TabIndex = 0
        Me.RadCompliance0.TabStop = True
        Me.RadCompliance0.Tag = "0"
        Me.RadCompliance0.Text = "0 - e.g. attends all appointments and meetings on time, follows suggestions or com" & _
            "plies with treatment requirements"
        Me.RadCompliance0.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RadWorking2)
        Me.GroupBox10.Controls.Add(Me.RadWorking1)
        Me.GroupBox10.Controls.Add(Me.RadWorking0)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox10.Location = New System.Drawing.Point(15, 911)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(637, 77)
        Me.GroupBox10.TabIndex = 22
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Working Relationship"
        '
        'RadWorking2
        '
        Me.RadWorking2.AutoSize = True
        Me.RadWorking2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadWorking2.Location = New System.Drawing.Point(6, 54)
        Me.RadWorking2.MaximumSize = New System.Drawing.Size(630, 0)
        Me.RadWorking2.Name = "RadWorking2"
        Me.RadWorking2.Size = New System.Drawing.Size(534, 17)
        Me.RadWorking2.TabIndex = 2
        Me.RadWorking2.TabStop = True
        Me.RadWorking2.Tag = "2"
        Me.RadWorking2.Text = "2 - quite challenging e.g. very demanding, hard work, time-consuming, emotionally" & _
            " draining or stressful to see"
        Me.RadWorking2.UseVisualStyleBackColor = True
        '
        'RadWorking1
        '
        Me.RadWorking1.AutoSize = True
        Me.RadWorking1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadWorking1.Location = New System.Drawing.Point(6, 35)
        Me.RadWorking1.MaximumSize = New System.Drawing.Size(630, 0)
        Me.RadWorking1.Name = "RadWorking1"
        Me.RadWorking1.Size = New System.Drawing.Size(442, 17)
        Me.RadWorking1.TabIndex = 1
        Me.RadWorking1.TabStop = True
        Me.RadWorking1.Tag = "1"
        Me.RadWorking1.Text = "1 - moderately challenging e.g. a bit demanding or time-consuming but not excessi" & _
            "vely so"
        Me.RadWorking1.UseVisualStyleBackColor = True
        '
        'RadWorking0
        '
        Me.RadWorking0.AutoSize = True
        Me.RadWorking0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadWorking0.Location = New System.Drawing.Point(6, 16)
        Me.RadWorking0.Name = "RadWorking0"
        Me.RadWorking0.Size = New System.Drawing.Size(445, 17)
        Me.RadWorking0.TabIndex = 0
        Me.RadWorking0.TabStop = True
        Me.RadWorking0.Tag = "0"
        Me.RadWorking0.Text = "0 - relatively easy going e.g. interviews easily, not time-consuming or stressful" & _
            " to work with"
        Me.RadWorking0.UseVisualStyleBackColor = True
        '
        'LblHolder
        '
        Me.LblHolder.AutoSize = True
        Me.LblHolder.Location = New System.Drawing.Point(505, 1066)
        Me.LblHolder.Name = "LblHolder"
        Me.LblHolder.Size = New System.Drawing.Size(139, 13)
        Me.LblHolder.TabIndex = 23
        Me.LblHolder.Text = "Place holder - Do Not Move"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(19, 978)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(114, 13)
        Me.Label27.TabIndex = 311
        Me.Label27.Text = "Please select a printer:"
        Me.Label27.Visible = False
        '
        'CmboPrinters
        '
        Me.CmboPrinters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmboPrinters.FormattingEnabled = True
        Me.CmboPrinters.Location = New System.Drawing.Point(133, 974)
        Me.CmboPrinters.Name = "CmboPrinters"
        Me.CmboPrinters.Size = New System.Drawing.Size(212, 21)
        Me.CmboPrinters.TabIndex = 310
        Me.CmboPrinters.Visible = False
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(490, 998)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(160, 23)
        Me.BtnSave.TabIndex = 309
        Me.BtnSave.Text = "Print Christo Inventory"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'BtnClose
        '
        Me.BtnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnClose.Location = New System.Drawing.Point(489, 1031)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(162, 23)
        Me.BtnClose.TabIndex = 313
        Me.BtnClose.Text = "Attach + Record Score + Close"
        Me.BtnClose.UseVisualStyleBackColor = True
        '
        'DTPickerChristo
        '
        Me.DTPickerChristo.Location = New System.Drawing.Point(470, 39)
        Me.DTPickerChristo.Name = "DTPickerChristo"
        Me.DTPickerChristo.Size = New System.Drawing.Size(134, 20)
        Me.DTPickerChristo.TabIndex = 314
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(94, 998)
        Me.Label14.MaximumSize = New System.Drawing.Size(390, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(390, 65)
        Me.Label14.TabIndex = 351
        Me.Label14.Text = resources.GetString("Label14.Text")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(19, 997)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 39)
        Me.Label15.TabIndex = 352
        Me.Label15.Text = "Print Option    -" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Attach Option -"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Paperclip_icon
        Me.PictureBox1.Location = New System.Drawing.Point(42, 1039)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(26, 19)
        Me.PictureBox1.TabIndex = 353
        Me.PictureBox1.TabStop = False
        '
        'FrmChristo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(682, 678)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.DTPickerChristo)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.LblHolder)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtCHI)
        Me.Controls.Add(Me.TxtScore)
        Me.Controls.Add(Me.TxtClient)
        Me.Controls.Add(Me.TxtAssessor)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.CmboPrinters)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmChristo"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Christo Inventory"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtAssessor As System.Windows.Forms.TextBox
    Friend WithEvents TxtClient As System.Windows.Forms.TextBox
    Friend WithEvents TxtScore As System.Windows.Forms.TextBox
    Friend WithEvents TxtCHI As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ChkSituation As System.Windows.Forms.CheckBox
    Friend WithEvents RadSocial2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadSocial1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadSocial0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ChkAssociate As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadHealth2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadHealth1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadHealth0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadSexual2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadSexual1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadSexual0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents RadPsychological2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadPsychological1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadPsychological0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadOccupation2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadOccupation1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadOccupation0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadCriminal2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadCriminal1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadCriminal0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents RadDrug2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadDrug1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadDrug0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RadSupport2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadSupport1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadSupport0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents RadCompliance2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadCompliance1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadCompliance0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents RadWorking2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadWorking1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadWorking0 As System.Windows.Forms.RadioButton
    Friend WithEvents LblHolder As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents CmboPrinters As System.Windows.Forms.ComboBox
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents DTPickerChristo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
