Friend Class FrmComboPopUp
    Inherits System.Windows.Forms.Form
    Private Sub BtnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnCancel.Click

        ' Puts back the values captured in Load.
        CmboStartDate = CCmboStartDate
        CmboExtension = CCmboExtension
        CmboPriority = CCmboPriority
        CmboNumValue = CCmboNumValue
        CmboEpisodeType = CCmboEpisodeType

        Me.Close()

    End Sub

    Private Sub BtnOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnOK.Click

        ' ----------- Values returned from the form to the calling module ----------------------
        CmboStartDate = Me.DTPicker1.Value.Date
        CmboExtension = Me.Text1.Text
        CmboNumValue = Me.TxtValue.Text

        If Main.ClinicalSystem = FrmBlank.Systems.GPASS Then
            ' Low, Medium and High map to 2, 1 and 0, so High is the smallest number. With nothing
            ' selected the priority keeps its previous value.
            If CmboGPPriority.SelectedIndex = 0 Then CmboPriority = 2
            If CmboGPPriority.SelectedIndex = 1 Then CmboPriority = 1
            If CmboGPPriority.SelectedIndex = 2 Then CmboPriority = 0
        End If

        If Main.ClinicalSystem = FrmBlank.Systems.VISION Then
            ' The list holds the digits 0 to 9, so the priority is the digit itself.
            CmboPriority = CShort(CmboVPriority.Text)
            ' The episode type is only written when CmboTypeFlag is set; otherwise the previous
            ' value is kept.
            If CmboTypeFlag = True Then
                If CmboType.SelectedIndex = 0 Then
                    CmboEpisodeType = ""
                ElseIf CmboType.SelectedIndex = 1 Then
                    CmboEpisodeType = "EPI001"
                ElseIf CmboType.SelectedIndex = 2 Then
                    CmboEpisodeType = "EPI002"
                ElseIf CmboType.SelectedIndex = 3 Then
                    CmboEpisodeType = "EPI003"
                ElseIf CmboType.SelectedIndex = 4 Then
                    CmboEpisodeType = "EPI004"
                Else
                    CmboEpisodeType = ""
                End If
            End If
        End If
        Me.Close()

    End Sub

    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        'Set the max length of the text to 250 (1000 for systems 2 and 3) less the CmboExtInt (set in calling form, showing
        'how many char are already in the text passed into the form) so that max char entry in this box is
        'either the full limit or the limit less the original text.

        If Main.ClinicalSystem = FrmBlank.Systems.GPASS Then
            ' The limit leaves room for text already passed in: with CmboExtInt at 40 the box
            ' takes 210 more characters and the bar is full at 210.
            Me.Text1.MaxLength = 250 - CmboExtInt
            Me.PB1.Maximum = 250 - CmboExtInt
            If Me.Text1.TextLength < 250 Then
                Me.PB1.Value = Me.Text1.Text.Length
            End If
        End If
        If Main.ClinicalSystem = FrmBlank.Systems.VISION Then
            Me.Text1.MaxLength = 1000 - CmboExtInt
            Me.PB1.Maximum = 1000 - CmboExtInt
            If Me.Text1.TextLength < 1000 Then
                Me.PB1.Value = Me.Text1.Text.Length
            End If
        End If
        If Main.ClinicalSystem = 3 Then
            Me.Text1.MaxLength = 1000 - CmboExtInt
            Me.PB1.Maximum = 1000 - CmboExtInt
            If Me.Text1.TextLength < 1000 Then
                Me.PB1.Value = Me.Text1.Text.Length
            End If
        End If
    End Sub
    ''' <summary>
    ''' Load reads the controls, so the caller must fill them before the form is shown for Cancel to
    ''' restore the right values.
    ''' </summary>
    Private Sub FrmComboPopUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '----------- Values captured in the form on opening, used as a comparison when the form is closed.
        CCmboStartDate = Me.DTPicker1.Value.Date
        CCmboExtension = Me.Text1.Text
        CCmboNumValue = Me.TxtValue.Text
        CCmboPriority = CmboPriority
        CCmboEpisodeType = CmboEpisodeType

        If Main.ClinicalSystem = FrmBlank.Systems.GPASS Then
            If CmboGPPriority.SelectedIndex = 0 Then CCmboPriority = 2
            If CmboGPPriority.SelectedIndex = 1 Then CCmboPriority = 1
            If CmboGPPriority.SelectedIndex = 2 Then CCmboPriority = 0
        End If
        If Main.ClinicalSystem = FrmBlank.Systems.VISION Then
            CCmboPriority = CShort(CmboVPriority.Text)
            CCmboEpisodeType = CmboEpisodeType
        End If

    End Sub
End Class
