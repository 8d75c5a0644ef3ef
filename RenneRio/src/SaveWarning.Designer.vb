<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SaveWarning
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
        Me.LblText = New System.Windows.Forms.Label
        Me.ChkNoWarning = New System.Windows.Forms.CheckBox
        Me.BtnOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LblText
        '
        Me.LblText.Location = New System.Drawing.Point(12, 12)
        Me.LblText.Name = "LblText"
        Me.LblText.Size = New System.Drawing.Size(300, 40)
        Me.LblText.Text = "A consultation is open in Vision: the data will be filed into it."
        '
        'ChkNoWarning
        '
        Me.ChkNoWarning.AutoSize = True
        Me.ChkNoWarning.Location = New System.Drawing.Point(15, 58)
        Me.ChkNoWarning.Name = "ChkNoWarning"
        Me.ChkNoWarning.TabIndex = 1
        Me.ChkNoWarning.Text = "Do not show this again"
        '
        'BtnOK
        '
        Me.BtnOK.Location = New System.Drawing.Point(237, 84)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(75, 23)
        Me.BtnOK.TabIndex = 0
        Me.BtnOK.Text = "OK"
        '
        'SaveWarning
        '
        Me.AcceptButton = Me.BtnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 119)
        Me.ControlBox = False
        Me.Controls.Add(Me.LblText)
        Me.Controls.Add(Me.ChkNoWarning)
        Me.Controls.Add(Me.BtnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "SaveWarning"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Saving"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblText As System.Windows.Forms.Label
    Friend WithEvents ChkNoWarning As System.Windows.Forms.CheckBox
    Friend WithEvents BtnOK As System.Windows.Forms.Button
End Class
