' Keeps the diabetes review form consistent as the user edits it, and prepares its history, chart
' and save data. Two- to four-way option groups share one pattern: the first selection sets a
' status and locks the other choices, and clearing every choice resets the status and unlocks
' them, guarded by FormLoaded and a per-group Boolean flag. Each history button puts one history
' table into the shared HistArray only while a modal FrmHistGrid is open. The add routines buffer
' up to six dated readings and the Sort routines copy them, in reversed slot order, into chart
' arrays with fixed companion values. The save and close overrides use the shared saved flag so
' that the VISION-specific merge of blood pressure and weight/BMI into single entries runs at most
' once before the base handler.
Imports vb = Microsoft.VisualBasic
Imports System

Partial Public Class Diabetes
    Inherits RenneRio.FrmBlank

    ''' <summary>
    ''' Fires for both the present and absent controls, so one handler sees every change in the
    ''' pair; nothing happens until FormLoaded is set, so values assigned while the form loads leave
    ''' the statuses alone.
    ''' </summary>
    Private Sub RCrPPresent_ValueChange() Handles RCRPPresent.ValueChange, RCRPAbsent.ValueChange
        'Radio group for peripheral pulses dorsalis pedis
        If FormLoaded Then
            ' Either choice being set counts as a selection; both being set is not separately
            ' handled and falls through to whichever branch below tests true first.
            If RCRPPresent.Value = 1 Or RCRPAbsent.Value = 1 Then
                ' RPulsesGroup makes the status change run only on the first selection; later
                ' value-change events for the pair skip it until both are cleared again.
                If RPulsesGroup = False Then
                    If RCRPPresent.Value = 1 Then ' Pulses present
                        ' GetStatus is called on each control just before ChangeStatus on the same
                        ' control; the chosen option is marked "Pass" and its partner "Unknown".
                        GetStatus(RCRPPresent, LblDefault)
                        ChangeStatus("Pass", RCRPPresent, LblDefault)
                        GetStatus(RCRPAbsent, LblDefault)
                        ChangeStatus("Unknown", RCRPAbsent, LblDefault)
                        RPulsesGroup = True
                    Else ' Pulses absent
                        GetStatus(RCRPPresent, LblDefault)
                        ChangeStatus("Unknown", RCRPPresent, LblDefault)
                        GetStatus(RCRPAbsent, LblDefault)
                        ChangeStatus("Pass", RCRPAbsent, LblDefault)
                        RPulsesGroup = True
                    End If
                End If
                ' The unchosen option is disabled, so the user must clear the current choice
                ' before picking the other one.
                If RCRPPresent.Value = 1 Then ' Pulses present
                    RCRPAbsent.Enabled = False
                End If
                If RCRPAbsent.Value = 1 Then ' Pulses absent
                    RCRPPresent.Enabled = False
                End If
            End If
            ' With both options cleared, both statuses go back with "Back", the flag is reset so
            ' the next selection runs the status change again, and the two checks below are always
            ' true here, so both controls are re-enabled.
            If RCRPPresent.Value = 0 And RCRPAbsent.Value = 0 Then
                ChangeStatus("Back", RCRPPresent, LblDefault)
                ChangeStatus("Back", RCRPAbsent, LblDefault)
                RPulsesGroup = False
                If RCRPPresent.Value = 0 Then RCRPAbsent.Enabled = True
                If RCRPAbsent.Value = 0 Then RCRPPresent.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same pattern as the pulses pair, for the sole-sensation pair, with LSensationGroup
    ''' as its once-only flag.
    ''' </summary>
    Private Sub RCLSNormal_ValueChange() Handles RCLSNormal.ValueChange, RCLSAbnormal.ValueChange
        'Radio group for sensation at sole of feet
        If FormLoaded Then
            If RCLSNormal.Value = 1 Or RCLSAbnormal.Value = 1 Then
                If LSensationGroup = False Then
                    If RCLSNormal.Value = 1 Then ' Sensation at sole normal
                        GetStatus(RCLSNormal, LblDefault)
                        ChangeStatus("Pass", RCLSNormal, LblDefault)
                        GetStatus(RCLSAbnormal, LblDefault)
                        ChangeStatus("Unknown", RCLSAbnormal, LblDefault)
                        LSensationGroup = True
                    Else ' Sensation at sole not normal
                        ' The order is reversed from the normal branch, with the abnormal control
                        ' set first, but the outcome is the same: the selected control gets "Pass"
                        ' and the other "Unknown".
                        GetStatus(RCLSAbnormal, LblDefault)
                        ChangeStatus("Pass", RCLSAbnormal, LblDefault)
                        GetStatus(RCLSNormal, LblDefault)
                        ChangeStatus("Unknown", RCLSNormal, LblDefault)
                        LSensationGroup = True
                    End If
                End If
                If RCLSNormal.Value = 1 Then ' Sensation at sole normal
                    RCLSAbnormal.Enabled = False
                End If
                If RCLSAbnormal.Value = 1 Then ' Sensation at sole not normal
                    RCLSNormal.Enabled = False
                End If
            End If
            ' Clearing both resets the statuses, LSensationGroup and the enabled state, so a new
            ' selection repeats the first-selection path.
            If RCLSNormal.Value = 0 And RCLSAbnormal.Value = 0 Then
                ChangeStatus("Back", RCLSNormal, LblDefault)
                ChangeStatus("Back", RCLSAbnormal, LblDefault)
                LSensationGroup = False
                If RCLSNormal.Value = 0 Then RCLSAbnormal.Enabled = True
                If RCLSAbnormal.Value = 0 Then RCLSNormal.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same pattern again for the right-foot sensation pair, guarded by RSensationGroup.
    ''' </summary>
    Private Sub RCrSNormal_ValueChange() Handles RCRSNormal.ValueChange, RCRSAbnormal.ValueChange
        'Radio group for sensation in right foot
        If FormLoaded Then
            If RCRSNormal.Value = 1 Or RCRSAbnormal.Value = 1 Then
                If RSensationGroup = False Then
                    If RCRSNormal.Value = 1 Then ' Sensation in foot normal
                        GetStatus(RCRSNormal, LblDefault)
                        ChangeStatus("Pass", RCRSNormal, LblDefault)
                        GetStatus(RCRSAbnormal, LblDefault)
                        ChangeStatus("Unknown", RCRSAbnormal, LblDefault)
                        RSensationGroup = True
                    Else ' Sensation in foot not normal
                        GetStatus(RCRSAbnormal, LblDefault)
                        ChangeStatus("Pass", RCRSAbnormal, LblDefault)
                        GetStatus(RCRSNormal, LblDefault)
                        ChangeStatus("Unknown", RCRSNormal, LblDefault)
                        RSensationGroup = True
                    End If
                End If
                If RCRSNormal.Value = 1 Then ' Sensation in foot normal
                    RCRSAbnormal.Enabled = False
                End If
                If RCRSAbnormal.Value = 1 Then ' Sensation in foot not normal
                    RCRSNormal.Enabled = False
                End If
            End If
            ' All three actions here depend on both values being 0, so partial clearing never
            ' resets the group.
            If RCRSNormal.Value = 0 And RCRSAbnormal.Value = 0 Then
                ChangeStatus("Back", RCRSNormal, LblDefault)
                ChangeStatus("Back", RCRSAbnormal, LblDefault)
                RSensationGroup = False
                If RCRSNormal.Value = 0 Then RCRSAbnormal.Enabled = True
                If RCRSAbnormal.Value = 0 Then RCRSNormal.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles a three-way group, but the status is kept on the shared RCAlbumin/LblAlbumin pair,
    ''' not on the options themselves.
    ''' </summary>
    Private Sub RCAlbuminuria_ValueChange() Handles RCAlbuminuria.ValueChange, RCMicroAlb.ValueChange, RCNormal.ValueChange
        'Radio group for albumin
        If FormLoaded Then
            If RCAlbuminuria.Value = 1 Or RCMicroAlb.Value = 1 Or RCNormal.Value = 1 Then
                If AlbuminStatGroup = False Then
                    GetStatus(RCAlbumin, LblAlbumin)
                    ChangeStatus("Pass", RCAlbumin, LblAlbumin)
                    ' Each option still at 0 is disabled, which leaves only the chosen one
                    ' editable; this runs only on the first selection because of AlbuminStatGroup.
                    If RCAlbuminuria.Value = 0 Then RCAlbuminuria.Enabled = False
                    If RCMicroAlb.Value = 0 Then RCMicroAlb.Enabled = False
                    If RCNormal.Value = 0 Then RCNormal.Enabled = False
                    AlbuminStatGroup = True
                    ' A microalbumin or albuminuria result also marks the ACE and A2 sections
                    ' "Fail" when the matching GridArray3 cell is empty (row 22 for ACE, row 23
                    ' for A2, column 1). This happens only on the first selection, so switching
                    ' choices after clearing repeats it.
                    If RCMicroAlb.Value = 1 Or RCAlbuminuria.Value = 1 Then
                        If GridArray3(22, 1) = "" Then ChangeStatus("Fail", RCACE, LblACE)
                        If GridArray3(23, 1) = "" Then ChangeStatus("Fail", RCA2, LblA2)
                    End If
                End If
            End If
            ' All three must be 0 before the status returns to "Back" and every option is enabled
            ' again; AlbuminStatGroup is reset so the next choice re-runs the block above.
            If RCAlbuminuria.Value = 0 And RCMicroAlb.Value = 0 And RCNormal.Value = 0 Then
                ChangeStatus("Back", RCAlbumin, LblAlbumin)
                RCAlbuminuria.Enabled = True
                RCMicroAlb.Enabled = True
                RCNormal.Enabled = True
                AlbuminStatGroup = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles the four ACE options as one group; any one being set gives RCACE "Pass" and disables
    ''' the three unselected options.
    ''' </summary>
    Private Sub RCACEProph_ValueChange() Handles RCACEProph.ValueChange, RCACEAdverse.ValueChange, _
        RCACEContra.ValueChange, RCACEDeclined.ValueChange
        'Radio group for ACE inhibitors
        If FormLoaded Then
            If RCACEProph.Value = 1 Or RCACEAdverse.Value = 1 Or RCACEContra.Value = 1 Or RCACEDeclined.Value = 1 Then
                If ACEGroup = False Then
                    GetStatus(RCACE, LblACE)
                    ChangeStatus("Pass", RCACE, LblACE)
                    If RCACEProph.Value = 0 Then RCACEProph.Enabled = False
                    If RCACEContra.Value = 0 Then RCACEContra.Enabled = False
                    If RCACEDeclined.Value = 0 Then RCACEDeclined.Enabled = False
                    If RCACEAdverse.Value = 0 Then RCACEAdverse.Enabled = False
                    ACEGroup = True
                End If
            End If
            ' Only when all four are cleared do the status and enabled state reset, and ACEGroup
            ' is reset with them.
            If RCACEProph.Value = 0 And RCACEAdverse.Value = 0 And RCACEContra.Value = 0 And RCACEDeclined.Value = 0 Then
                ChangeStatus("Back", RCACE, LblACE)
                RCACEProph.Enabled = True
                RCACEContra.Enabled = True
                RCACEDeclined.Enabled = True
                RCACEAdverse.Enabled = True
                ACEGroup = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works the same as the ACE group, for the four A2 options, with status on RCA2/LblA2 and the
    ''' once-only flag AngioGroup.
    ''' </summary>
    Private Sub RCA2Proph_ValueChange() Handles RCA2Proph.ValueChange, RCA2Adverse.ValueChange, _
        RCA2Contra.ValueChange, RCA2Declined.ValueChange
        'Radio group for Angiotensin 2 receptor blockers
        If FormLoaded Then
            If RCA2Proph.Value = 1 Or RCA2Adverse.Value = 1 Or RCA2Contra.Value = 1 Or RCA2Declined.Value = 1 Then
                If AngioGroup = False Then
                    GetStatus(RCA2, LblA2)
                    ChangeStatus("Pass", RCA2, LblA2)
                    If RCA2Proph.Value = 0 Then RCA2Proph.Enabled = False
                    If RCA2Contra.Value = 0 Then RCA2Contra.Enabled = False
                    If RCA2Declined.Value = 0 Then RCA2Declined.Enabled = False
                    If RCA2Adverse.Value = 0 Then RCA2Adverse.Enabled = False
                    AngioGroup = True
                End If
            End If
            ' All four values must be 0 here; AngioGroup is reset so a later selection marks
            ' "Pass" again.
            If RCA2Proph.Value = 0 And RCA2Adverse.Value = 0 And RCA2Contra.Value = 0 And RCA2Declined.Value = 0 Then
                ChangeStatus("Back", RCA2, LblA2)
                RCA2Proph.Enabled = True
                RCA2Contra.Enabled = True
                RCA2Declined.Enabled = True
                RCA2Adverse.Enabled = True
                AngioGroup = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Appends one history row to the first slot whose column 0 is empty, scanning rows 0 to 40;
    ''' Name is a late-bound 2D table passed ByRef. If all 41 rows are filled the entry is silently
    ''' dropped, and a row only counts as free when its column 0 is empty.
    ''' </summary>
    Private Sub PopHist(ByRef Name As Object, ByVal rcdate As Date, ByVal rcdescription As String, ByVal rccomments As String)
        Dim I As Integer
        For I = 0 To 40
            ' Filled rows are never moved or sorted, so rows stay in the order the calls were
            ' made.
            If Name(I, 0) = "" Then
                Name(I, 0) = rcdate
                Name(I, 1) = rcdescription
                Name(I, 2) = rccomments
                Exit For
            End If
        Next I

    End Sub

    Private Sub BtnDiagnosis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDiagnosis.Click
        ' Show Diagnosis History grid
        Dim FrmHistGrid As New FrmHistGrid

        ' The shared HistArray holds only this one history while the modal grid is open;
        ' ShowDialog blocks until the grid closes.
        HistArray.Add(DiagnosisHist)
        FrmHistGrid.ShowDialog()
        ' Clearing after the dialog returns leaves HistArray empty for the next history button;
        ' every button below repeats this add, show, clear sequence with its own table.
        HistArray.Clear()
    End Sub

    Private Sub BtnLifestyle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLifestyle.Click
        ' Show Lifestyle History grid
        Dim FrmHistGrid As New FrmHistGrid

        HistArray.Add(LifestyleHist)
        FrmHistGrid.ShowDialog()
        HistArray.Clear()
    End Sub

    Private Sub BtnObs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnObs.Click
        ' Show Observations History grid
        Dim FrmHistGrid As New FrmHistGrid

        HistArray.Add(ObsHist)
        FrmHistGrid.ShowDialog()
        HistArray.Clear()
    End Sub

    Private Sub BtnFoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFoot.Click
        ' Show Foot Check History grid
        Dim FrmHistGrid As New FrmHistGrid

        HistArray.Add(FootHist)
        FrmHistGrid.ShowDialog()
        HistArray.Clear()
    End Sub

    Private Sub BtnBlood_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBlood.Click
        ' Show Blood History grid
        Dim FrmHistGrid As New FrmHistGrid

        HistArray.Add(BloodHist)
        FrmHistGrid.ShowDialog()
        HistArray.Clear()
    End Sub

    Private Sub BtnUrine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUrine.Click
        ' Show Urine History grid
        Dim FrmHistGrid As New FrmHistGrid

        HistArray.Add(UrineHist)
        FrmHistGrid.ShowDialog()
        HistArray.Clear()
    End Sub

    Private Sub BtnACE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnACE.Click
        ' Show ACE inhibitors History grid
        Dim FrmHistGrid As New FrmHistGrid

        HistArray.Add(ACEHist)
        FrmHistGrid.ShowDialog()
        HistArray.Clear()
    End Sub

    Private Sub BtnManagement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnManagement.Click
        ' Show Management Plan History grid
        Dim FrmHistGrid As New FrmHistGrid

        HistArray.Add(ManagementHist)
        FrmHistGrid.ShowDialog()
        HistArray.Clear()
    End Sub

    Private Sub BtnRetinal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRetinal.Click
        ' Show Retinal Referral History grid
        Dim FrmHistGrid As New FrmHistGrid

        HistArray.Add(RetinalHist)
        FrmHistGrid.ShowDialog()
        HistArray.Clear()
    End Sub

    Private Sub BtnException_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnException.Click
        ' Show Exception Referral History grid
        Dim FrmHistGrid As New FrmHistGrid

        HistArray.Add(ExceptionHist)
        FrmHistGrid.ShowDialog()
        HistArray.Clear()
    End Sub

    Private Sub BtnSexual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSexual.Click
        ' Show Sexual History grid
        Dim FrmHistGrid As New FrmHistGrid

        HistArray.Add(SexualHist)
        FrmHistGrid.ShowDialog()
        HistArray.Clear()
    End Sub

    Private Sub BtnFeet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFeet.Click
        ' Show Feet History grid
        Dim FrmHistGrid As New FrmHistGrid

        HistArray.Add(FeetHist)
        FrmHistGrid.ShowDialog()
        HistArray.Clear()
    End Sub

    Private Sub BtnEyes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEyes.Click
        ' Show Eyes History grid
        Dim FrmHistGrid As New FrmHistGrid

        HistArray.Add(EyesHist)
        FrmHistGrid.ShowDialog()
        HistArray.Clear()
    End Sub

    Private Sub BtnCardio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCardio.Click
        ' Show Cardio History grid
        Dim FrmHistGrid As New FrmHistGrid

        HistArray.Add(CardioHist)
        FrmHistGrid.ShowDialog()
        HistArray.Clear()
    End Sub

    Private Sub BtnRenal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRenal.Click
        ' Show Renal Referral History grid
        Dim FrmHistGrid As New FrmHistGrid

        HistArray.Add(RenalHist)
        FrmHistGrid.ShowDialog()
        HistArray.Clear()
    End Sub

    ''' <summary>
    ''' Buffers one blood pressure reading in bpArray, where column 0 is the date, column 1 the
    ''' systolic value and column 2 the diastolic value. bpType "S" or "D" selects the column, so
    ''' the two halves of one reading arrive in separate calls and meet on the same date row.
    ''' </summary>
    Private Sub addToBPchart(ByVal bpString As String, ByVal bpDate As Date, ByVal bpType As String)
        Dim x As Integer
        Dim BPScore As Integer
        Dim BPexists As Boolean
        'Extract numeric score
        If IsNumeric(bpString) Then
            ' A purely numeric string is read with Val; anything else goes through GetScore. Val
            ' truncates into the Integer BPScore, and a score of 0 or below means the call adds
            ' nothing.
            BPScore = Val(bpString)
        Else
            BPScore = GetScore(bpString)
        End If
        If BPScore <= 0 Then Exit Sub
        BPexists = False
        ' Scans only the filled prefix of the six slots, stopping at the first row with an empty
        ' date. A row whose date equals bpDate exactly gets its empty column filled; an
        ' already-filled column is kept, but BPexists is still set, so a second reading of the
        ' same type and date is discarded.
        For x = 0 To 5
            If bpArray(x, 0) = "" Then Exit For
            ' overwrite if date duplicated
            If bpType = "S" AndAlso CDate(bpArray(x, 0)) = bpDate Then
                If bpArray(x, 1) = "" Then bpArray(x, 1) = BPScore
                BPexists = True
            End If
            If bpType = "D" AndAlso CDate(bpArray(x, 0)) = bpDate Then
                If bpArray(x, 2) = "" Then bpArray(x, 2) = BPScore
                BPexists = True
            End If
        Next
        ' overwriting didn't happen so look for empty slot & add bp reading to empty slot
        If BPexists = False Then
            For x = 0 To 5
                If bpArray(x, 0) = "" Then            ' if slot is empty
                    If bpType = "S" Then
                        bpArray(x, 0) = CStr(bpDate)  ' add current date
                        bpArray(x, 1) = CInt(BPScore)
                    End If
                    If bpType = "D" Then
                        bpArray(x, 0) = CStr(bpDate)  ' add current date
                        bpArray(x, 2) = CInt(BPScore)
                    End If
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Builds bpChartArray from bpArray in three passes: it counts dated rows, copies only complete
    ''' rows into bpArray2, then writes bpArray2 in reversed slot order with the constants 140 and
    ''' 80 on every chart row.
    ''' </summary>
    Private Sub SortBPValues()
        Dim x As Integer
        Dim xtemp As Integer
        Dim BPcount As Integer
        Dim Datecount As Integer

        ' size bp array
        For x = 0 To 5
            ' BPcount sets the upper bound of the inner search below, so a complete row can land
            ' in any bpArray2 slot from 0 to BPcount.
            If bpArray(x, 0) <> Nothing Then
                BPcount = BPcount + 1
            End If
        Next
        'add to bp array
        For x = 0 To 5
            ' The empty Then branch skips rows missing a date, systolic or diastolic value, so
            ' half-readings never reach the chart.
            If bpArray(x, 0) = Nothing Or bpArray(x, 1) = Nothing Or bpArray(x, 2) = Nothing Then
            Else
                For xtemp = 0 To BPcount
                    ' Each complete row goes into the first bpArray2 slot with an empty date,
                    ' keeping the original row order.
                    If bpArray2(xtemp, 0) = "" Then
                        bpArray2(xtemp, 0) = bpArray(x, 0)
                        bpArray2(xtemp, 1) = bpArray(x, 1)
                        bpArray2(xtemp, 2) = bpArray(x, 2)
                        Exit For
                    End If
                Next xtemp
            End If
        Next
        ' find most recent entry
        For x = 1 To 6 ' Always array limit +1
            ' The count starts at index 1, so Datecount equals the highest filled index when slots
            ' are filled from 0; for example, three complete rows give Datecount 2.
            If IsDate(bpArray2(x, 0)) Then Datecount = Datecount + 1
        Next
        ' size bp chart array
        ReDim bpChartArray(Datecount, 5)
        For x = 0 To Datecount
            bpChartArray(x, 0) = bpArray2(Datecount, 0)
            bpChartArray(x, 1) = bpArray2(Datecount, 1)
            bpChartArray(x, 2) = bpArray2(Datecount, 2)
            bpChartArray(x, 3) = 140
            bpChartArray(x, 4) = 80
            Datecount = Datecount - 1
        Next
    End Sub

    ''' <summary>
    ''' Appends one HbA1c reading (date, score) to the first empty of six slots in hba1cArray;
    ''' non-positive scores are ignored, duplicate dates are kept as separate rows, and a seventh
    ''' reading is dropped.
    ''' </summary>
    Private Sub addToHbA1cchart(ByVal hba1cString As String, ByVal hba1cDate As Date)
        Dim x As Integer
        Dim hba1cScore As Integer = 0
        ' Extract numeric hba1c score
        If IsNumeric(hba1cString) Then
            ' Val is truncated into the Integer hba1cScore, so a fractional text value loses its
            ' decimal part before it is stored.
            hba1cScore = Val(hba1cString)
        Else
            hba1cScore = GetScore(hba1cString)
        End If
        If hba1cScore <= 0 Then Exit Sub
        For x = 0 To 5
            If hba1cArray(x, 0) = "" Then
                hba1cArray(x, 0) = hba1cDate
                hba1cArray(x, 1) = hba1cScore
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Counts dated slots from index 1 on, so a buffer filled in slots 0 to n gives a count of n,
    ''' then sizes the chart to n+1 rows.
    ''' </summary>
    Private Sub SortHbA1cValues()
        Dim x As Integer
        Dim hba1ccount As Integer
        ' find most recent entry
        For x = 1 To 6 ' always array limit +1
            If IsDate(hba1cArray(x, 0)) Then hba1ccount = hba1ccount + 1
        Next
        ReDim hba1cChartArray(hba1ccount, 3)
        ' create new array in reverse date order
        For x = 0 To hba1ccount
            ' Row x takes hba1cArray slot count-x because the count shrinks as x grows. With three
            ' readings, chart rows 0, 1 and 2 receive slots 2, 1 and 0, and each row carries the
            ' constant 59 in column 2.
            hba1cChartArray(x, 0) = hba1cArray(hba1ccount, 0)
            hba1cChartArray(x, 1) = hba1cArray(hba1ccount, 1)
            hba1cChartArray(x, 2) = 59
            hba1ccount = hba1ccount - 1
        Next
    End Sub

    ''' <summary>
    ''' Works like the HbA1c buffer, but CholScore is a Double, so a value such as "4.7" keeps its
    ''' fraction.
    ''' </summary>
    Private Sub addToCholchart(ByVal CholString As String, ByVal CholDate As Date)
        Dim x As Integer
        Dim CholScore As Double = 0
        ' Extract numeric chol score
        If IsNumeric(CholString) Then
            CholScore = Val(CholString)
        Else
            CholScore = GetScore(CholString)
        End If
        If CholScore <= 0 Then Exit Sub
        For x = 0 To 5
            If CholArray(x, 0) = "" Then
                CholArray(x, 0) = CholDate
                CholArray(x, 1) = CholScore
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reverses CholArray into CholChartArray the same way as SortHbA1cValues, adding the constant
    ''' 5 in column 2 of every row.
    ''' </summary>
    Private Sub SortCholValues()
        Dim x As Integer
        Dim Cholcount As Integer
        ' find most recent entry
        For x = 1 To 6 ' always array limit +1
            If IsDate(CholArray(x, 0)) Then Cholcount = Cholcount + 1
        Next
        ReDim CholChartArray(Cholcount, 3)
        ' create new array in reverse date order
        For x = 0 To Cholcount
            CholChartArray(x, 0) = CholArray(Cholcount, 0)
            CholChartArray(x, 1) = CholArray(Cholcount, 1)
            CholChartArray(x, 2) = 5 ' upper limit non-diabetics (5mmol.l) for ratio
            Cholcount = Cholcount - 1
        Next
    End Sub

    ''' <summary>
    ''' Sets exiting before anything else, and applies the VISION save merge only while saved is
    ''' False. Because this, ToolStripButton7_Click and FrmBlank_FormClosing all set saved, the
    ''' merge runs once even if a button click is later followed by form closing; repeating it would
    ''' prefix the extensions a second time.
    ''' </summary>
    Public Overrides Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        exiting = True '  stops PopForm mesg
        If saved = False Then
            If RenneRio.Main.ClinicalSystem = Systems.VISION Then
                ' When both blood pressure boxes have text, systolic gets read code "246.." and an
                ' extension of "systolic:diastolic: " followed by its old extension. For example,
                ' 140 and 85 with an empty extension give "140:85: ", and the diastolic value is
                ' zeroed so the reading is carried by the systolic entry alone.
                If RCSystolic.vTextBox.Text <> "" And RCDiastolic.vTextBox.Text <> "" Then
                    RCSystolic.ReadCode = "246.."
                    RCSystolic.Extension = RCSystolic.vTextBox.Text & ":" & RCDiastolic.vTextBox.Text & ": " & RCSystolic.Extension
                    RCDiastolic.Value = 0
                Else
                    ' The Boolean comparison And 0 always evaluates to 0, so if either blood
                    ' pressure box is empty the systolic value is cleared whatever the diastolic
                    ' value is.
                    RCSystolic.Value = ((RCDiastolic.Value = 0) And 0)
                End If
                If RCWeight.vTextBox.Text <> "" Then
                    ' Weight text is saved as "weight:BMI: " plus the old weight extension, with
                    ' BMI zeroed; an empty BMI box still produces the separator, for example "80::
                    ' ".
                    RCWeight.Extension = RCWeight.vTextBox.Text & ":" & RCBMI.vTextBox.Text & ": " & RCWeight.Extension
                    RCBMI.Value = 0
                End If
                ' A BMI without a weight is kept as its own entry, under read code "22K..".
                If RCWeight.vTextBox.Text = "" And RCBMI.vTextBox.Text <> "" Then RCBMI.ReadCode = "22K.."
            End If
            saved = True
        End If
        ' The base handler runs whether or not the merge happened, after saved has been set.
        MyBase.ToolStripButton6_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Runs the same once-only VISION merge as ToolStripButton6_Click, guarded by the same saved
    ''' flag, then calls the base handler for this button.
    ''' </summary>
    Public Overrides Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        exiting = True
        If saved = False Then
            If RenneRio.Main.ClinicalSystem = Systems.VISION Then
                If RCSystolic.vTextBox.Text <> "" And RCDiastolic.vTextBox.Text <> "" Then
                    RCSystolic.ReadCode = "246.."
                    RCSystolic.Extension = RCSystolic.vTextBox.Text & ":" & RCDiastolic.vTextBox.Text & ": " & RCSystolic.Extension
                    RCDiastolic.Value = 0
                Else
                    RCSystolic.Value = ((RCDiastolic.Value = 0) And 0)
                End If
                If RCWeight.vTextBox.Text <> "" Then
                    RCWeight.Extension = RCWeight.vTextBox.Text & ":" & RCBMI.vTextBox.Text & ": " & RCWeight.Extension
                    RCBMI.Value = 0
                End If
                If RCWeight.vTextBox.Text = "" And RCBMI.vTextBox.Text <> "" Then RCBMI.ReadCode = "22K.."
            End If
            saved = True
        End If

        MyBase.ToolStripButton7_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Repeats the merge on form close; if a toolbar button already saved, saved is True and the
    ''' controls are left untouched before the base closing handler runs.
    ''' </summary>
    Public Overrides Sub FrmBlank_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        exiting = True
        If saved = False Then
            If RenneRio.Main.ClinicalSystem = Systems.VISION Then
                If RCSystolic.vTextBox.Text <> "" And RCDiastolic.vTextBox.Text <> "" Then
                    RCSystolic.ReadCode = "246.."
                    RCSystolic.Extension = RCSystolic.vTextBox.Text & ":" & RCDiastolic.vTextBox.Text & ": " & RCSystolic.Extension
                    RCDiastolic.Value = 0
                Else
                    RCSystolic.Value = ((RCDiastolic.Value = 0) And 0)
                End If
                If RCWeight.vTextBox.Text <> "" Then
                    RCWeight.Extension = RCWeight.vTextBox.Text & ":" & RCBMI.vTextBox.Text & ": " & RCWeight.Extension
                    RCBMI.Value = 0
                End If
                If RCWeight.vTextBox.Text = "" And RCBMI.vTextBox.Text <> "" Then RCBMI.ReadCode = "22K.."
            End If
            saved = True
        End If

        MyBase.FrmBlank_FormClosing(sender, e)
    End Sub

    Private Sub TxtSample_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSample.TextChanged
        ' Every edit marks the sample entry as set and copies the full text, so even clearing the
        ' box leaves Value at 1 with an empty extension.
        RCSample.Value = (1)
        RCSample.Extension = TxtSample.Text
    End Sub

    Private Sub TxtManPlan_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtManPlan.TextChanged
        ' Value is only assigned when it is still 0, while the extension follows the text in both
        ' branches.
        If RCManPlan.Value = 0 Then
            RCManPlan.Value = (1)
            RCManPlan.Extension = TxtManPlan.Text
        Else : RCManPlan.Extension = TxtManPlan.Text
        End If
    End Sub

    Private Sub TxtMedReview_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtMedReview.TextChanged
        ' Like TxtSample, each change sets Value to 1 and replaces the extension with the current
        ' text.
        RCMedReview.Value = (1)
        RCMedReview.Extension = TxtMedReview.Text
    End Sub

    Private Sub TxtConsultant_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtConsultant.TextChanged
        ' The consultant text is mirrored into RCConsultant's extension on every keystroke, with
        ' Value forced to 1.
        RCConsultant.Value = (1)
        RCConsultant.Extension = TxtConsultant.Text
    End Sub

    ''' <summary>
    ''' Either of the two result options marks RCMicroResult "Pass" once, guarded by RatioGroup.
    ''' Unlike the other groups, neither option is disabled, so both can be set at the same time.
    ''' </summary>
    Private Sub RCRatio_ValueChange() Handles RCRatio.ValueChange, RCPCR.ValueChange
        'Radio group for albumin creatinine ratio
        If FormLoaded Then
            If RCRatio.Value = 1 Or RCPCR.Value = 1 Then
                If RatioGroup = False Then
                    GetStatus(RCMicroResult, LblMicroResult)
                    ChangeStatus("Pass", RCMicroResult, LblMicroResult)
                    RatioGroup = True
                End If
            End If
            ' The status returns to "Back" and RatioGroup resets only when both options are 0.
            If RCRatio.Value = 0 And RCPCR.Value = 0 Then
                ChangeStatus("Back", RCMicroResult, LblMicroResult)
                RatioGroup = False
            End If
        End If
    End Sub

End Class
