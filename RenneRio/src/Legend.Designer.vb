<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Legend
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Legend))
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Image = My.Resources.Resources.bullet_ball_yellow__7_
        Me.Label49.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label49.Location = New System.Drawing.Point(12, 141)
        Me.Label49.MinimumSize = New System.Drawing.Size(0, 15)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(338, 15)
        Me.Label49.TabIndex = 58
        Me.Label49.Text = "        Indicates the data has been recorded but will soon be out of date"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Image = My.Resources.Resources.bullet_ball_red__4_
        Me.Label48.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label48.Location = New System.Drawing.Point(12, 115)
        Me.Label48.MinimumSize = New System.Drawing.Size(0, 15)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(348, 15)
        Me.Label48.TabIndex = 57
        Me.Label48.Text = "        Indicates the data has not been recorded, or is currently out of date"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Image = My.Resources.Resources.green_tick__3_
        Me.Label47.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.Location = New System.Drawing.Point(12, 167)
        Me.Label47.MinimumSize = New System.Drawing.Size(0, 15)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(290, 15)
        Me.Label47.TabIndex = 56
        Me.Label47.Text = "        Indicates the data has been recorded and is up to date"
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(178, 202)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 59
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 15)
        Me.Label1.MaximumSize = New System.Drawing.Size(400, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 78)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Legend
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(431, 241)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Name = "Legend"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "What do the coloured indicators mean?"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
