' Lets the user edit a set of shared values (start date, extension text, numeric value, priority,
' qualifier code and episode type) declared outside this class. On load the form copies the
' current values into C-prefixed variables, and Cancel writes those copies back. OK reads the
' controls back into the shared variables, turning combo indexes into codes according to
' ClinicalSystem, and sets CHKvalue to 1. While the form is open, a text-change handler limits the
' extension length and shows it on PB1, and a key filter limits what can be typed into TxtValue.
Option Strict Off
Option Explicit On
Friend Class FrmPopUp
    Inherits System.Windows.Forms.Form

    '------------------------
    Private Sub BtnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnCancel.Click
        ' Puts back the values captured in FrmPopUp_Load, so the shared variables end as they were
        ' when the form opened; CHKvalue is left untouched, which is how Cancel differs from OK.
        RCStartDate = CRCStartDate
        RCExtension = CRCExtension
        RCPriority = CRCPriority
        RCNumValue = CRCNumValue
        RCQualValue = CRCQualValue
        RCEpisodeType = CRCEpisodeType
        Me.Close()
    End Sub

    '------------------------
    Private Sub BtnOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnOK.Click

        ' Only the date part is kept, so any time of day from the picker is dropped.
        RCStartDate = DTPicker1.Value.Date
        RCExtension = Text1.Text
        ' TxtValue_KeyPress limits which characters are allowed but not their order, so text such
        ' as "<5" or "1-2" is stored as typed.
        RCNumValue = TxtValue.Text

        ' GPASS priority runs opposite to the combo order: index 0 gives 2, 1 gives 1, 2 gives 0;
        ' any other index, such as -1 with nothing selected, leaves RCPriority unchanged.
        If ClinicalSystem = FrmBlank.Systems.GPASS Then
            If CmboGPPriority.SelectedIndex = 0 Then
                RCPriority = 2
            End If

            If CmboGPPriority.SelectedIndex = 1 Then
                RCPriority = 1
            End If

            If CmboGPPriority.SelectedIndex = 2 Then
                RCPriority = 0
            End If

        End If

        If ClinicalSystem = FrmBlank.Systems.VISION Then
            ' The combo text is assigned directly, relying on implicit conversion under Option
            ' Strict Off.
            RCPriority = CmboVPriority.Text
            ' Episode type is rewritten only when RCTypeFlag is set, otherwise it keeps its
            ' earlier value; index 0 or any index outside 1 to 4 clears it to an empty string.
            If RCTypeFlag = True Then
                If CmboType.SelectedIndex = 0 Then
                    RCEpisodeType = ""
                ElseIf CmboType.SelectedIndex = 1 Then
                    RCEpisodeType = "EPI001"
                ElseIf CmboType.SelectedIndex = 2 Then
                    RCEpisodeType = "EPI002"
                ElseIf CmboType.SelectedIndex = 3 Then
                    RCEpisodeType = "EPI003"
                ElseIf CmboType.SelectedIndex = 4 Then
                    RCEpisodeType = "EPI004"
                Else
                    RCEpisodeType = ""
                End If
            End If
            ' The qualifier code depends on which marker RCQualType contains, and index 0 or an
            ' unlisted index gives an empty string. The checks are not exclusive, so later blocks
            ' overwrite earlier ones: a type holding both "P/A" and "TST" with index 2 ends as
            ' "TST002". A non-empty type with none of the four markers keeps the previous
            ' RCQualValue.
            If Not RCQualType = "" Then
                If RCQualType.Contains("P/A") Then
                    If CmboQualifier.SelectedIndex = 0 Then
                        RCQualValue = ""
                    ElseIf CmboQualifier.SelectedIndex = 1 Then
                        RCQualValue = "P/A001"
                    ElseIf CmboQualifier.SelectedIndex = 2 Then
                        RCQualValue = "P/A002"
                    Else
                        RCQualValue = ""
                    End If
                End If

                If RCQualType.Contains("P/N") Then
                    If CmboQualifier.SelectedIndex = 0 Then
                        RCQualValue = ""
                    ElseIf CmboQualifier.SelectedIndex = 1 Then
                        RCQualValue = "P/N001"
                    ElseIf CmboQualifier.SelectedIndex = 2 Then
                        RCQualValue = "P/N002"
                    Else
                        RCQualValue = ""
                    End If
                End If

                If RCQualType.Contains("N/A") Then
                    If CmboQualifier.SelectedIndex = 0 Then
                        RCQualValue = ""
                    ElseIf CmboQualifier.SelectedIndex = 1 Then
                        RCQualValue = "N/A001"
                    ElseIf CmboQualifier.SelectedIndex = 2 Then
                        RCQualValue = "N/A002"
                    ElseIf CmboQualifier.SelectedIndex = 3 Then
                        RCQualValue = "N/A003"
                    Else
                        RCQualValue = ""
                    End If
                End If

                If RCQualType.Contains("TST") Then
                    If CmboQualifier.SelectedIndex = 0 Then
                        RCQualValue = ""
                    ElseIf CmboQualifier.SelectedIndex = 1 Then
                        RCQualValue = "TST001"
                    ElseIf CmboQualifier.SelectedIndex = 2 Then
                        RCQualValue = "TST002"
                    ElseIf CmboQualifier.SelectedIndex = 3 Then
                        RCQualValue = "TST003"
                    ElseIf CmboQualifier.SelectedIndex = 4 Then
                        RCQualValue = "TST004"
                    ElseIf CmboQualifier.SelectedIndex = 5 Then
                        RCQualValue = "TST005"
                    ElseIf CmboQualifier.SelectedIndex = 6 Then
                        RCQualValue = "TST006"
                    ElseIf CmboQualifier.SelectedIndex = 7 Then
                        RCQualValue = "TST007"
                    ElseIf CmboQualifier.SelectedIndex = 8 Then
                        RCQualValue = "TST008"
                    Else
                        RCQualValue = ""
                    End If
                End If
            Else
                RCQualValue = ""
            End If
        End If

        ' Set only on OK, marking that the user confirmed the edit.
        CHKvalue = 1

        Me.Close()

    End Sub

    '------------------------
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        Dim CHK1 As Integer
        If ClinicalSystem = FrmBlank.Systems.GPASS Then
            ' The limit is reduced by RCExtInt; with RCExtInt = 40, MaxLength and PB1.Maximum both
            ' become 210, and the bar follows the current length.
            Text1.MaxLength = 250 - RCExtInt
            PB1.Maximum = 250 - RCExtInt
            If Text1.TextLength < 250 Then
                CHK1 = Text1.Text.Length
                PB1.Value = CHK1
            End If

        End If
        If ClinicalSystem = FrmBlank.Systems.VISION Then
            Text1.MaxLength = 1000 - RCExtInt
            PB1.Maximum = 1000 - RCExtInt
            If Text1.TextLength < 1000 Then
                CHK1 = Text1.Text.Length
                PB1.Value = CHK1
            End If
        End If
        ' A ClinicalSystem value of 3 gets the same 1000-character budget as VISION.
        If ClinicalSystem = 3 Then
            Text1.MaxLength = 1000 - RCExtInt
            PB1.Maximum = 1000 - RCExtInt
            If Text1.TextLength < 1000 Then
                CHK1 = Text1.Text.Length
                PB1.Value = CHK1
            End If
        End If

    End Sub


    Private Sub FrmPopUp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' store details wih CANCEL button used
        CRCStartDate = DTPicker1.Value.Date
        ' The snapshot is read from the controls, so they must already hold the caller's values
        ' when Load fires, or Cancel would restore the defaults.
        CRCExtension = Text1.Text
        CRCNumValue = TxtValue.Text
        CRCPriority = RCPriority
        CRCQualValue = RCQualValue
        CRCEpisodeType = RCEpisodeType

        ' Uses the same reversed mapping as OK, so the snapshot matches what OK would store for
        ' the shown selection; for example, index 0 saves 2. An index outside 0 to 2 keeps the
        ' RCPriority copied above.
        If ClinicalSystem = FrmBlank.Systems.GPASS Then
            If CmboGPPriority.SelectedIndex = 0 Then
                CRCPriority = 2
            End If

            If CmboGPPriority.SelectedIndex = 1 Then
                CRCPriority = 1
            End If

            If CmboGPPriority.SelectedIndex = 2 Then
                CRCPriority = 0
            End If

        End If

        If ClinicalSystem = FrmBlank.Systems.VISION Then
            CRCPriority = CmboVPriority.Text
            CRCQualValue = RCQualValue
            CRCEpisodeType = RCEpisodeType
        End If
    End Sub

    Private Sub TxtValue_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtValue.KeyPress
        ' Digits, colon, angle brackets, plus, minus, dot and backspace (Chr(8)) pass through. Any
        ' other key beeps and is swallowed by setting Handled.
        If IsNumeric(e.KeyChar) Or e.KeyChar = ":" Or e.KeyChar = "<" Or e.KeyChar = ">" Or e.KeyChar = "+" Or e.KeyChar = "-" Or e.KeyChar = "." Or e.KeyChar = Chr(8) Then
            ' do nothing OK KEY
            e.Handled = False
        Else
            ' do not allow user to enter the KeyAscii else (characters)
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
            e.Handled = True
        End If
    End Sub

End Class
