<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPlan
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPlan))
        Me.DTPickerPlan = New System.Windows.Forms.DateTimePicker
        Me.TxtCHI = New System.Windows.Forms.TextBox
        Me.TxtClient = New System.Windows.Forms.TextBox
        Me.TxtAssessor = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TxtProblem1 = New System.Windows.Forms.TextBox
        Me.TxtAim1 = New System.Windows.Forms.TextBox
        Me.TxtObjective1 = New System.Windows.Forms.TextBox
        Me.TxtDiscuss1 = New System.Windows.Forms.TextBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.CmboPrinters = New System.Windows.Forms.ComboBox
        Me.BtnSave = New System.Windows.Forms.Button
        Me.TxtProblem2 = New System.Windows.Forms.TextBox
        Me.TxtProblem3 = New System.Windows.Forms.TextBox
        Me.TxtProblem4 = New System.Windows.Forms.TextBox
        Me.TxtAim2 = New System.Windows.Forms.TextBox
        Me.TxtAim3 = New System.Windows.Forms.TextBox
        Me.TxtAim4 = New System.Windows.Forms.TextBox
        Me.TxtObjective2 = New System.Windows.Forms.TextBox
        Me.TxtObjective3 = New System.Windows.Forms.TextBox
        Me.TxtObjective4 = New System.Windows.Forms.TextBox
        Me.TxtDiscuss2 = New System.Windows.Forms.TextBox
        Me.TxtDiscuss3 = New System.Windows.Forms.TextBox
        Me.TxtDiscuss4 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DTPickerPlan
        '
        Me.DTPickerPlan.Location = New System.Drawing.Point(534, 64)
        Me.DTPickerPlan.Name = "DTPickerPlan"
        Me.DTPickerPlan.Size = New System.Drawing.Size(134, 20)
        Me.DTPickerPlan.TabIndex = 324
        '
        'TxtCHI
        '
        Me.TxtCHI.Location = New System.Drawing.Point(534, 37)
        Me.TxtCHI.Name = "TxtCHI"
        Me.TxtCHI.Size = New System.Drawing.Size(134, 20)
        Me.TxtCHI.TabIndex = 323
        '
        'TxtClient
        '
        Me.TxtClient.Location = New System.Drawing.Point(144, 37)
        Me.TxtClient.Name = "TxtClient"
        Me.TxtClient.Size = New System.Drawing.Size(241, 20)
        Me.TxtClient.TabIndex = 322
        '
        'TxtAssessor
        '
        Me.TxtAssessor.Location = New System.Drawing.Point(144, 64)
        Me.TxtAssessor.Name = "TxtAssessor"
        Me.TxtAssessor.Size = New System.Drawing.Size(241, 20)
        Me.TxtAssessor.TabIndex = 321
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(470, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 320
        Me.Label7.Text = "CHI no:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(470, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 319
        Me.Label6.Text = "Date:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 13)
        Me.Label4.TabIndex = 318
        Me.Label4.Text = "Patient Name:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 13)
        Me.Label3.TabIndex = 317
        Me.Label3.Text = "Plan Discussed with:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(216, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(251, 16)
        Me.Label1.TabIndex = 315
        Me.Label1.Text = "Drug Treatment and Recovery Plan"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(534, 112)
        Me.Label2.MaximumSize = New System.Drawing.Size(140, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 26)
        Me.Label2.TabIndex = 325
        Me.Label2.Text = "When will we discuss this again?"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(361, 112)
        Me.Label5.MaximumSize = New System.Drawing.Size(160, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 26)
        Me.Label5.TabIndex = 326
        Me.Label5.Text = "Objective - What needs to happen and who will help?"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(188, 112)
        Me.Label8.MaximumSize = New System.Drawing.Size(162, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(162, 26)
        Me.Label8.TabIndex = 327
        Me.Label8.Text = "Aim - How do you want this to be when we review this?"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(15, 112)
        Me.Label9.MaximumSize = New System.Drawing.Size(162, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(125, 26)
        Me.Label9.TabIndex = 328
        Me.Label9.Text = "What is the current situation or problem?"
        '
        'TxtProblem1
        '
        Me.TxtProblem1.AcceptsReturn = True
        Me.TxtProblem1.Location = New System.Drawing.Point(15, 144)
        Me.TxtProblem1.Multiline = True
        Me.TxtProblem1.Name = "TxtProblem1"
        Me.TxtProblem1.Size = New System.Drawing.Size(162, 108)
        Me.TxtProblem1.TabIndex = 329
        '
        'TxtAim1
        '
        Me.TxtAim1.AcceptsReturn = True
        Me.TxtAim1.Location = New System.Drawing.Point(188, 144)
        Me.TxtAim1.Multiline = True
        Me.TxtAim1.Name = "TxtAim1"
        Me.TxtAim1.Size = New System.Drawing.Size(162, 108)
        Me.TxtAim1.TabIndex = 330
        '
        'TxtObjective1
        '
        Me.TxtObjective1.AcceptsReturn = True
        Me.TxtObjective1.Location = New System.Drawing.Point(361, 144)
        Me.TxtObjective1.Multiline = True
        Me.TxtObjective1.Name = "TxtObjective1"
        Me.TxtObjective1.Size = New System.Drawing.Size(162, 108)
        Me.TxtObjective1.TabIndex = 331
        '
        'TxtDiscuss1
        '
        Me.TxtDiscuss1.AcceptsReturn = True
        Me.TxtDiscuss1.Location = New System.Drawing.Point(534, 144)
        Me.TxtDiscuss1.Multiline = True
        Me.TxtDiscuss1.Name = "TxtDiscuss1"
        Me.TxtDiscuss1.Size = New System.Drawing.Size(134, 108)
        Me.TxtDiscuss1.TabIndex = 332
        '
        'BtnClose
        '
        Me.BtnClose.Location = New System.Drawing.Point(534, 655)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(135, 23)
        Me.BtnClose.TabIndex = 337
        Me.BtnClose.Text = "Attach to Vision + Close"
        Me.BtnClose.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(22, 596)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(114, 13)
        Me.Label27.TabIndex = 335
        Me.Label27.Text = "Please select a printer:"
        Me.Label27.Visible = False
        '
        'CmboPrinters
        '
        Me.CmboPrinters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmboPrinters.FormattingEnabled = True
        Me.CmboPrinters.Location = New System.Drawing.Point(136, 592)
        Me.CmboPrinters.Name = "CmboPrinters"
        Me.CmboPrinters.Size = New System.Drawing.Size(212, 21)
        Me.CmboPrinters.TabIndex = 334
        Me.CmboPrinters.Visible = False
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(534, 622)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(135, 23)
        Me.BtnSave.TabIndex = 333
        Me.BtnSave.Text = "Print Recovery Plan"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'TxtProblem2
        '
        Me.TxtProblem2.AcceptsReturn = True
        Me.TxtProblem2.Location = New System.Drawing.Point(15, 262)
        Me.TxtProblem2.Multiline = True
        Me.TxtProblem2.Name = "TxtProblem2"
        Me.TxtProblem2.Size = New System.Drawing.Size(162, 108)
        Me.TxtProblem2.TabIndex = 338
        '
        'TxtProblem3
        '
        Me.TxtProblem3.AcceptsReturn = True
        Me.TxtProblem3.Location = New System.Drawing.Point(15, 380)
        Me.TxtProblem3.Multiline = True
        Me.TxtProblem3.Name = "TxtProblem3"
        Me.TxtProblem3.Size = New System.Drawing.Size(162, 108)
        Me.TxtProblem3.TabIndex = 339
        '
        'TxtProblem4
        '
        Me.TxtProblem4.AcceptsReturn = True
        Me.TxtProblem4.Location = New System.Drawing.Point(15, 498)
        Me.TxtProblem4.Multiline = True
        Me.TxtProblem4.Name = "TxtProblem4"
        Me.TxtProblem4.Size = New System.Drawing.Size(162, 108)
        Me.TxtProblem4.TabIndex = 340
        '
        'TxtAim2
        '
        Me.TxtAim2.AcceptsReturn = True
        Me.TxtAim2.Location = New System.Drawing.Point(188, 262)
        Me.TxtAim2.Multiline = True
        Me.TxtAim2.Name = "TxtAim2"
        Me.TxtAim2.Size = New System.Drawing.Size(162, 108)
        Me.TxtAim2.TabIndex = 341
        '
        'TxtAim3
        '
        Me.TxtAim3.AcceptsReturn = True
        Me.TxtAim3.Location = New System.Drawing.Point(188, 380)
        Me.TxtAim3.Multiline = True
        Me.TxtAim3.Name = "TxtAim3"
        Me.TxtAim3.Size = New System.Drawing.Size(162, 108)
        Me.TxtAim3.TabIndex = 342
        '
        'TxtAim4
        '
        Me.TxtAim4.AcceptsReturn = True
        Me.TxtAim4.Location = New System.Drawing.Point(188, 498)
        Me.TxtAim4.Multiline = True
        Me.TxtAim4.Name = "TxtAim4"
        Me.TxtAim4.Size = New System.Drawing.Size(162, 108)
        Me.TxtAim4.TabIndex = 343
        '
        'TxtObjective2
        '
        Me.TxtObjective2.AcceptsReturn = True
        Me.TxtObjective2.Location = New System.Drawing.Point(361, 262)
        Me.TxtObjective2.Multiline = True
        Me.TxtObjective2.Name = "TxtObjective2"
        Me.TxtObjective2.Size = New System.Drawing.Size(162, 108)
        Me.TxtObjective2.TabIndex = 344
        '
        'TxtObjective3
        '
        Me.TxtObjective3.AcceptsReturn = True
        Me.TxtObjective3.Location = New System.Drawing.Point(361, 380)
        Me.TxtObjective3.Multiline = True
        Me.TxtObjective3.Name = "TxtObjective3"
        Me.TxtObjective3.Size = New System.Drawing.Size(162, 108)
        Me.TxtObjective3.TabIndex = 345
        '
        'TxtObjective4
        '
        Me.TxtObjective4.AcceptsReturn = True
        Me.TxtObjective4.Location = New System.Drawing.Point(361, 498)
        Me.TxtObjective4.Multiline = True
        Me.TxtObjective4.Name = "TxtObjective4"
        Me.TxtObjective4.Size = New System.Drawing.Size(162, 108)
        Me.TxtObjective4.TabIndex = 346
        '
        'TxtDiscuss2
        '
        Me.TxtDiscuss2.AcceptsReturn = True
        Me.TxtDiscuss2.Location = New System.Drawing.Point(534, 262)
        Me.TxtDiscuss2.Multiline = True
        Me.TxtDiscuss2.Name = "TxtDiscuss2"
        Me.TxtDiscuss2.Size = New System.Drawing.Size(134, 108)
        Me.TxtDiscuss2.TabIndex = 347
        '
        'TxtDiscuss3
        '
        Me.TxtDiscuss3.AcceptsReturn = True
        Me.TxtDiscuss3.Location = New System.Drawing.Point(534, 380)
        Me.TxtDiscuss3.Multiline = True
        Me.TxtDiscuss3.Name = "TxtDiscuss3"
        Me.TxtDiscuss3.Size = New System.Drawing.Size(134, 108)
        Me.TxtDiscuss3.TabIndex = 348
        '
        'TxtDiscuss4
        '
        Me.TxtDiscuss4.AcceptsReturn = True
        Me.TxtDiscuss4.Location = New System.Drawing.Point(534, 498)
        Me.TxtDiscuss4.Multiline = True
        Me.TxtDiscuss4.Name = "TxtDiscuss4"
        Me.TxtDiscuss4.Size = New System.Drawing.Size(134, 108)
        Me.TxtDiscuss4.TabIndex = 349
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Paperclip_icon
        Me.PictureBox1.Location = New System.Drawing.Point(42, 665)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(26, 19)
        Me.PictureBox1.TabIndex = 356
        Me.PictureBox1.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(19, 623)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 39)
        Me.Label15.TabIndex = 355
        Me.Label15.Text = "Print Option    -" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Attach Option -"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(94, 624)
        Me.Label14.MaximumSize = New System.Drawing.Size(400, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(394, 65)
        Me.Label14.TabIndex = 354
        Me.Label14.Text = resources.GetString("Label14.Text")
        '
        'FrmPlan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(688, 703)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TxtDiscuss4)
        Me.Controls.Add(Me.TxtDiscuss3)
        Me.Controls.Add(Me.TxtDiscuss2)
        Me.Controls.Add(Me.TxtObjective4)
        Me.Controls.Add(Me.TxtObjective3)
        Me.Controls.Add(Me.TxtObjective2)
        Me.Controls.Add(Me.TxtAim4)
        Me.Controls.Add(Me.TxtAim3)
        Me.Controls.Add(Me.TxtAim2)
        Me.Controls.Add(Me.TxtProblem4)
        Me.Controls.Add(Me.TxtProblem3)
        Me.Controls.Add(Me.TxtProblem2)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.TxtDiscuss1)
        Me.Controls.Add(Me.TxtObjective1)
        Me.Controls.Add(Me.TxtAim1)
        Me.Controls.Add(Me.TxtProblem1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DTPickerPlan)
        Me.Controls.Add(Me.TxtCHI)
        Me.Controls.Add(Me.TxtClient)
        Me.Controls.Add(Me.TxtAssessor)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.CmboPrinters)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPlan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmPlan"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#Region "Generated Control Declarations"

    Friend WithEvents DTPickerPlan As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtCHI As System.Windows.Forms.TextBox
    Friend WithEvents TxtClient As System.Windows.Forms.TextBox
    Friend WithEvents TxtAssessor As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtProblem1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtAim1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtObjective1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDiscuss1 As System.Windows.Forms.TextBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents CmboPrinters As System.Windows.Forms.ComboBox
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents TxtProblem2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtProblem3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtProblem4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtAim2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtAim3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtAim4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtObjective2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtObjective3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtObjective4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDiscuss2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDiscuss3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDiscuss4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
#End Region
End Class
