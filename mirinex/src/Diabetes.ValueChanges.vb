' Event handlers for the Diabetes form. Clicking a history-grid row or a tree node shows a single
' tab page and loads the matching RTF notes. Changing the consultation date refreshes DateConsult
' and calls SetDates. The value-change handlers mark each record control through GetStatus and
' ChangeStatus with "Pass", "Back", "Fail" or "Unknown", using LblDefault or a group label.
' Form-level flags such as BMIGroup, DiagnosisGroup and LPulsesGroup are shared between handlers
' so that a group is passed once while it stays set and reset when it is cleared. Every value
' handler does nothing until FormLoaded is True, and the List 1 handlers from weight to diastolic
' also stop once exiting is set.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports RenneRio
Partial Public Class Diabetes
    Inherits FrmBlank

#Region "Functions"

    ''' <summary>
    ''' Maps a history-grid row index to a tab page and notes. Rows 1 to 4 open diagnosis
    ''' (TabPage4), 5 to 7 lifestyle (TabPage6), 8 to 13 feet (TabPage7), 14 to 16 BMI (TabPage5),
    ''' 17 to 19 blood results (TabPage8), 20 and 21 urine (TabPage9), 22 and 23 ACE (TabPage10),
    ''' and 24 the management plan (TabPage11). Any other index only moves the focus. If the grid's
    ''' row order changes, these cases must change with it.
    ''' </summary>
    Private Sub HistGridx_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HistGridX.CellContentClick
        ' Focus leaves the grid first: under Mono, clearing the tab pages while a control on one of
        ' them has the focus throws.
        TreeView1.Focus()
        ' Each case follows the same two steps: it removes every page, then adds back exactly one.
        ' The page objects are form fields, so they survive the Clear and can be added again on a
        ' later click.
        Select Case e.RowIndex
            Case 0 'Summary
                ' TabPages.Clear must come before the Add. Otherwise the chosen page would be
                ' appended after whatever pages were already showing.
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary

            Case 1 'diagnosis claimed
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                RTFnotes.Rtf = My.Resources.StrRtfDiagnosis
            Case 2 'Diagnosed (Original)
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                RTFnotes.Rtf = My.Resources.StrRtfDiagnosis
            Case 3 'Locus of care
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                RTFnotes.Rtf = My.Resources.StrRtfDiagnosis
            Case 4 'Treatment
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                RTFnotes.Rtf = My.Resources.StrRtfDiagnosis
            Case 5 'Record of smoking status
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = My.Resources.StrRtfLifestyle

            Case 6 'Advice given
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = My.Resources.StrRtfLifestyle

            Case 7 'Record of alcohol consumption (text 0-14 units per week)
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = My.Resources.StrRtfLifestyle

            Case 8 'Healthcare Professional
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage7)
                RTFnotes.Rtf = My.Resources.StrRtfFeet


            Case 9 'Ulceration/amputation pres or past hx
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage7)
                RTFnotes.Rtf = My.Resources.StrRtfFeet


            Case 10 'At risk category
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage7)
                RTFnotes.Rtf = My.Resources.StrRtfFeet


            Case 11 'Treatment/Follow up
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage7)
                RTFnotes.Rtf = My.Resources.StrRtfFeet


            Case 12 'Pulse present or absent
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage7)
                RTFnotes.Rtf = My.Resources.StrRtfFeet


            Case 13 'Monofilament test
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage7)
                RTFnotes.Rtf = My.Resources.StrRtfFeet


            Case 14 'Height / metres
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage5)
                RTFnotes.Rtf = My.Resources.StrRtfBMI

            Case 15 'Weight / kg
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage5)
                RTFnotes.Rtf = My.Resources.StrRtfBMI

            Case 16 'BMI
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage5)
                RTFnotes.Rtf = My.Resources.StrRtfBMI

            ' Rows 17, 18 and 19 have no row label, but they share the blood-results page and
            ' notes.
            Case 17
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage8)
                RTFnotes.Rtf = My.Resources.StrRtfBlood

            Case 18
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage8)
                RTFnotes.Rtf = My.Resources.StrRtfBlood


            Case 19
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage8)
                RTFnotes.Rtf = My.Resources.StrRtfBlood


            Case 20 'Albuminuria
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage9)
                RTFnotes.Rtf = My.Resources.StrRtfUrine


            Case 21 'Microalbuminuria
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage9)
                RTFnotes.Rtf = My.Resources.StrRtfUrine


            Case 22 'ACE Inhibitor
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage10)
                RTFnotes.Rtf = My.Resources.StrRtfACE


            Case 23 'Angiotensin II Antagonist
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage10)
                RTFnotes.Rtf = My.Resources.StrRtfACE


            Case 24 'Management plan given
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage11)
                RTFnotes.Rtf = My.Resources.StrRtfManPlan

        End Select
    End Sub

    ''' <summary>
    ''' Keeps DateConsult as text in the "dd/MM/yyyy" pattern: two-digit day, two-digit month,
    ''' four-digit year.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        DateConsult = Format(DateTimePicker1.Value, "dd/MM/yyyy")
        ' DateConsult is assigned before SetDates runs. Anything SetDates reads from that field
        ' therefore already holds the new picker value.
        SetDates()

    End Sub


    ''' <summary>
    ''' Tree nodes are matched by FullPath, which joins node texts with the tree's PathSeparator.
    ''' Renaming a node, or changing that separator, silently stops its case from matching. The
    ''' Process and its start info are built on every click, even when no browser is launched.
    ''' </summary>
    Private Sub TreeView1_NodeMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        Dim LinkProc As New Process
        Dim StartInfo As New ProcessStartInfo(GetDefaultBrowser)
        StartInfo.WindowStyle = ProcessWindowStyle.Normal

        ' Select Case in VB does not fall through. A path with an empty case, or a path with no
        ' case at all, leaves the current page and notes unchanged.
        Select Case e.Node.FullPath
            Case "Summary"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary
            Case "Summary\Trend Graphs"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfGraphs
            Case "Summary\Diagnosis & Care"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                RTFnotes.Rtf = My.Resources.StrRtfDiagnosis
            Case "Summary\BMI & BP"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage5)
                RTFnotes.Rtf = My.Resources.StrRtfBMI
            Case "Summary\Lifestyle & Advice"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = My.Resources.StrRtfLifestyle
            Case "Summary\Foot Examination"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage7)
                RTFnotes.Rtf = My.Resources.StrRtfFeet
            Case "Summary\HbA1c, eGFR & Cholesterol"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage8)
                RTFnotes.Rtf = My.Resources.StrRtfBlood
            Case "Summary\Urine Testing & Excretion"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage9)
                RTFnotes.Rtf = My.Resources.StrRtfUrine
            Case "Summary\ACE / Angiotensin II Use"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage10)
                RTFnotes.Rtf = My.Resources.StrRtfACE
            Case "Summary\Management & Review"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage11)
                RTFnotes.Rtf = My.Resources.StrRtfManPlan
            Case "Summary\Retinal Screening & Flu Vac"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage12)
                RTFnotes.Rtf = ""
            Case "Summary\Exception Reporting"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage13)
                RTFnotes.Rtf = ""
            ' The Complications parent node has an empty case, so clicking it keeps whatever page
            ' was showing; only its child nodes switch pages.
            Case "Summary\Complications"
            Case "Summary\Complications\Sexual Dysfunction"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage14)
                RTFnotes.Rtf = ""
            Case "Summary\Complications\Cardiovascular"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage15)
                RTFnotes.Rtf = ""
            Case "Summary\Complications\Renal"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage16)
                RTFnotes.Rtf = ""
            Case "Summary\Complications\Feet"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage17)
                RTFnotes.Rtf = ""
                RTFnotes.Rtf = ""
            Case "Summary\Complications\Eyes"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage18)
                RTFnotes.Rtf = ""
            Case "Summary\History"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage3)
                RTFnotes.Rtf = ""
            ' Opens the documentation page by starting the program returned by GetDefaultBrowser,
            ' with the address passed as its argument.
            Case "Summary\Diabetes Documentation"
                ' Start, WaitForInputIdle and the foreground call all run inside one Try. Any
                ' exception among them is discarded, so a failed launch leaves the form as it was
                ' and shows no message.
                Try
                    StartInfo.Arguments = "http://www.vendor.example/Trusts/Region/services/diabetes.htm"
                    LinkProc.StartInfo = StartInfo
                    LinkProc.Start()
                    ' Waiting for input idle gives the new process time to create its main window.
                    ' That way MainWindowHandle has a window to hand to SetForegroundWindow.
                    LinkProc.WaitForInputIdle()
                    Call FrmBlank.SetForegroundWindow(LinkProc.MainWindowHandle)
                Catch ex As Exception

                End Try

        End Select
        ' Dispose only releases this Process object's resources. A browser that was started keeps
        ' running.
        LinkProc.Dispose()

    End Sub


#End Region


#Region "ValueChanges"
#Region "List 1"
    '1, Diabetes Records - Weight
    Private Sub RCWeight_vTextChange() Handles RCWeight.vTextChange
        ' Recalculates BMI as the weight text is typed. It does nothing during form load, after
        ' exiting is set, or when NoBMI is True.
        If FormLoaded And Not exiting Then
            If NoBMI Then Exit Sub
            Dim StrHeight As String = ""
            Dim StrWeight As String = ""
            StrHeight = RCHeight.vTextBox.Text
            StrWeight = RCWeight.vTextBox.Text
            ' CalculateBMI receives the raw text of both boxes. Its result, possibly empty,
            ' replaces the BMI text every time.
            RCBMI.vTextBox.Text = CalculateBMI(StrHeight, StrWeight)
            ' A non-empty result sets RCBMI.Value to 1. An empty result leaves the BMI control's
            ' Value as it was.
            If Not RCBMI.vTextBox.Text = "" Then RCBMI.Value = 1

        End If
    End Sub
    Private Sub RCWeight_ValueChange() Handles RCWeight.ValueChange
        ' Not binds more loosely than =, so "Not exiting = True" reads as Not (exiting = True). It
        ' is the same test as "Not exiting".
        If FormLoaded And Not exiting = True Then
            ' A Value of 1 first calls GetStatus and then ChangeStatus "Pass". Every "Pass" in
            ' this file is preceded by GetStatus on the same control and label, while "Back" is
            ' applied without it.
            If RCWeight.Value = 1 Then
                GetStatus(RCWeight, LblDefault)
                ChangeStatus("Pass", RCWeight, LblDefault)

            End If
            ' This is a separate If rather than an Else, so a Value other than 0 or 1 changes
            ' nothing. Clearing weight also clears the BMI control's Value, unless NoBMI is set.
            If RCWeight.Value = 0 Then
                ChangeStatus("Back", RCWeight, LblDefault)
                If NoBMI Then Exit Sub
                RCBMI.Value = 0
            End If
        End If
    End Sub
    '2, Diabetes Records - Height
    Private Sub RCHeight_vTextChange() Handles RCHeight.vTextChange
        If FormLoaded And Not exiting Then
            If Not RCHeight.vTextBox.Text = "" Then
                ' The string from GetScore is compared numerically with 2. A score above 2 only
                ' shows a warning: the entry stays and BMI is still calculated from it below.
                Dim StrScore As String = GetScore(RCHeight.vTextBox.Text)
                If StrScore > 2 Then
                    MsgBox("Invalid height entry." & vbNewLine & " Please enter height in metres")
                End If
                ' The height box is turned white after every non-empty entry, including one that
                ' triggered the warning.
                RCHeight.vTextBox.BackColor = Color.White
            End If
            ' Unlike the weight handler, this one rewrites the BMI text without setting
            ' RCBMI.Value.
            If NoBMI Then Exit Sub
            Dim StrHeight As String = ""
            Dim StrWeight As String = ""
            StrHeight = RCHeight.vTextBox.Text
            StrWeight = RCWeight.vTextBox.Text
            RCBMI.vTextBox.Text = CalculateBMI(StrHeight, StrWeight)

        End If
    End Sub
    ''' <summary>
    ''' Same Pass/Back handling as weight: clearing height also sets RCBMI.Value back to 0, unless
    ''' NoBMI is set.
    ''' </summary>
    Private Sub RCHeight_ValueChange() Handles RCHeight.ValueChange
        If FormLoaded And Not exiting = True Then
            If RCHeight.Value = 1 Then
                GetStatus(RCHeight, LblDefault)
                ChangeStatus("Pass", RCHeight, LblDefault)
            End If
            If RCHeight.Value = 0 Then
                ChangeStatus("Back", RCHeight, LblDefault)
                If NoBMI Then Exit Sub
                RCBMI.Value = 0
            End If

        End If
    End Sub
    '3, Diabetes Records - BMI
    Private Sub RCBMI_ValueChange() Handles RCBMI.ValueChange
        If FormLoaded And Not exiting = True Then
            ' BMIGroup makes "Pass" happen once. Further Value 1 events while the flag is True are
            ' ignored, until a Value of 0 applies "Back" and clears the flag.
            If RCBMI.Value = 1 And BMIGroup = False Then
                GetStatus(RCBMI, LblDefault)
                ChangeStatus("Pass", RCBMI, LblDefault)
                BMIGroup = True
            End If
            If RCBMI.Value = 0 Then
                ChangeStatus("Back", RCBMI, LblDefault)
                BMIGroup = False

            End If
        End If
    End Sub
    '4, Diabetes Records - Blood Pressure
    Private Sub RCSystolic_ValueChange() Handles RCSystolic.ValueChange
        If FormLoaded And Not exiting = True Then
            If RCSystolic.Value = 1 Then
                GetStatus(RCSystolic, LblDefault)
                ChangeStatus("Pass", RCSystolic, LblDefault)
            End If
            If RCSystolic.Value = 0 Then
                ChangeStatus("Back", RCSystolic, LblDefault)

            End If
        End If
    End Sub
    Private Sub RCDiastolic_ValueChange() Handles RCDiastolic.ValueChange
        If FormLoaded And Not exiting = True Then
            If RCDiastolic.Value = 1 Then
                GetStatus(RCDiastolic, LblDefault)
                ChangeStatus("Pass", RCDiastolic, LblDefault)
            End If
            If RCDiastolic.Value = 0 Then
                ChangeStatus("Back", RCDiastolic, LblDefault)

            End If
        End If
    End Sub
    '5, Diabetes Records - Alcohol consumption
    Private Sub RCAlcConsump_ValueChange() Handles RCAlcConsump.ValueChange
        ' This handler and those after it check only FormLoaded, not exiting, so they still act
        ' while the form is exiting.
        If FormLoaded Then
            If RCAlcConsump.Value = 1 Then
                GetStatus(RCAlcConsump, LblDefault)
                ChangeStatus("Pass", RCAlcConsump, LblDefault)
            End If
            If RCAlcConsump.Value = 0 Then
                ChangeStatus("Back", RCAlcConsump, LblDefault)

            End If
        End If
    End Sub
    '6, Diabetes Records - Smoking cessation
    Private Sub RCSmokingCess_ValueChange() Handles RCSmokingCess.ValueChange
        If FormLoaded Then
            If RCSmokingCess.Value = 1 Then
                GetStatus(RCSmokingCess, LblDefault)
                ChangeStatus("Pass", RCSmokingCess, LblDefault)
            End If
            If RCSmokingCess.Value = 0 Then
                ChangeStatus("Back", RCSmokingCess, LblDefault)

            End If
        End If
    End Sub

#End Region

#Region "List 2"
    '1, Results, HbA1c
    Private Sub RCHbA1cStandard_ValueChange() Handles RCHbA1cStandard.ValueChange
        ' Sets HbA1cGroup to True on "Pass"; this handler does not read that flag.
        If FormLoaded Then
            If RCHbA1cStandard.Value = 1 Then
                GetStatus(RCHbA1cStandard, LblDefault)
                ChangeStatus("Pass", RCHbA1cStandard, LblDefault)
                HbA1cGroup = True
            End If
            If RCHbA1cStandard.Value = 0 Then
                ChangeStatus("Back", RCHbA1cStandard, LblDefault)

            End If
        End If
    End Sub

    '1.1, Diagnostic criteria-eGFR
    Private Sub RCeGFR_ValueChange() Handles RCeGFR.ValueChange
        If FormLoaded Then
            If RCeGFR.Value = 1 Then
                GetStatus(RCeGFR, LblDefault)
                ChangeStatus("Pass", RCeGFR, LblDefault)
            End If
            If RCeGFR.Value = 0 Then
                ChangeStatus("Back", RCeGFR, LblDefault)

            End If
        End If
    End Sub
    '2, Results, Cholesterol
    Private Sub RCTotChol_ValueChange() Handles RCTotChol.ValueChange
        If FormLoaded Then
            If RCTotChol.Value = 1 Then
                GetStatus(RCTotChol, LblDefault)
                ChangeStatus("Pass", RCTotChol, LblDefault)
            End If
            If RCTotChol.Value = 0 Then
                ChangeStatus("Back", RCTotChol, LblDefault)

            End If
        End If
    End Sub


    Private Sub RCManPlan_ValueChange() Handles RCManPlan.ValueChange
        If FormLoaded Then
            If RCManPlan.Value = 1 Then
                GetStatus(RCManPlan, LblDefault)
                ChangeStatus("Pass", RCManPlan, LblDefault)
            End If
            If RCManPlan.Value = 0 Then
                ChangeStatus("Back", RCManPlan, LblDefault)

            End If
        End If
    End Sub
    ''' <summary>
    ''' A non-empty ReadCode passes the ethnicity entry once per group, with EthnicityGroup as the
    ''' guard. An empty ReadCode applies "Back" and re-arms the flag for the next selection.
    ''' </summary>
    Private Sub RcCEthnicity_SelectedIndexChanged() Handles RcCEthnicity.SelectedIndexChanged
        If FormLoaded Then
            If Not RcCEthnicity.ReadCode = "" And EthnicityGroup = False Then
                GetStatus(RcCEthnicity, LblDefault)
                ChangeStatus("Pass", RcCEthnicity, LblDefault)
                EthnicityGroup = True

            End If
            If RcCEthnicity.ReadCode = "" Then
                ChangeStatus("Back", RcCEthnicity, LblDefault)
                EthnicityGroup = False
            End If
        End If
    End Sub
    Private Sub RcCSmokingStat_SelectedIndexChanged() Handles RcCSmokingStat.SelectedIndexChanged
        If FormLoaded Then
            If Not RcCSmokingStat.ReadCode = "" Then
                If SmokingGroup = False Then
                    GetStatus(RcCSmokingStat, LblDefault)
                    ChangeStatus("Pass", RcCSmokingStat, LblDefault)
                    SmokingGroup = True

                End If
                ' These checks run on every non-empty selection, not just the first. Contains is a
                ' case-sensitive substring test, so any status text containing "Ex" or "Never"
                ' anywhere marks smoking cessation "Unknown".
                If RcCSmokingStat.CText.Contains("Ex") Or RcCSmokingStat.CText.Contains("Never") Then
                    ChangeStatus("Unknown", RCSmokingCess, LblDefault)

                End If
                ' A current smoker gets "Fail" on the cessation control only when GridArray3(6, 1)
                ' is empty. If that cell holds anything, cessation keeps its status.
                If RcCSmokingStat.CText.Contains("Current") And GridArray3(6, 1) = "" Then
                    ChangeStatus("Fail", RCSmokingCess, LblDefault)

                End If
            End If
            If RcCSmokingStat.ReadCode = "" Then
                ChangeStatus("Back", RcCSmokingStat, LblDefault)
                SmokingGroup = False

            End If
        End If
    End Sub
    ''' <summary>
    ''' Same once-per-group Pass/Back pattern as ethnicity, with LRiskGroup as the guard.
    ''' </summary>
    Private Sub RcCLRisk_SelectedIndexChanged() Handles RcCLRisk.SelectedIndexChanged
        If FormLoaded Then
            If Not RcCLRisk.ReadCode = "" And LRiskGroup = False Then
                GetStatus(RcCLRisk, LblDefault)
                ChangeStatus("Pass", RcCLRisk, LblDefault)
                LRiskGroup = True

            End If
            If RcCLRisk.ReadCode = "" Then
                ChangeStatus("Back", RcCLRisk, LblDefault)
                LRiskGroup = False

            End If
            ' Warns when the chosen left-foot category index is lower than the last recorded
            ' level. After Moderate (LModRisk), index 1 warns; after High (LHighRisk), index 1 or
            ' 2 warns. For example, after High, picking index 2 warns and picking index 3 does
            ' not. The message is informational only: the new selection is kept.
            If LModRisk = True Then
                If RcCLRisk.SelectedIndex = 1 Then
                    MsgBox("The last entry for left foot risk category was 'Moderate'." & vbNewLine & vbNewLine & "Please be sure you wish to downgrade this?")
                End If
            End If
            If LHighRisk = True Then
                If RcCLRisk.SelectedIndex = 1 Or RcCLRisk.SelectedIndex = 2 Then
                    MsgBox("The last entry for left foot risk category was 'High'." & vbNewLine & vbNewLine & "Please be sure you wish to downgrade this?")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the left-foot handler for the right foot, using RRiskGroup, RModRisk and RHighRisk.
    ''' </summary>
    Private Sub RcCRRisk_SelectedIndexChanged() Handles RcCRRisk.SelectedIndexChanged
        If FormLoaded Then
            If Not RcCRRisk.ReadCode = "" And RRiskGroup = False Then
                GetStatus(RcCRRisk, LblDefault)
                ChangeStatus("Pass", RcCRRisk, LblDefault)
                RRiskGroup = True

            End If
            If RcCRRisk.ReadCode = "" Then
                ChangeStatus("Back", RcCRRisk, LblDefault)
                RRiskGroup = False

            End If
            If RModRisk = True Then
                If RcCRRisk.SelectedIndex = 1 Then
                    MsgBox("The last entry for right foot risk category was 'Moderate'." & vbNewLine & vbNewLine & "Please be sure you wish to downgrade this?")
                End If
            End If
            If RHighRisk = True Then
                If RcCRRisk.SelectedIndex = 1 Or RcCRRisk.SelectedIndex = 2 Then
                    MsgBox("The last entry for right foot risk category was 'High'." & vbNewLine & vbNewLine & "Please be sure you wish to downgrade this?")
                End If
            End If
        End If
    End Sub

#End Region

#Region "List 3"
    '1, Diagnosis
    Private Sub RCType1_ValueChange() Handles RCType1.ValueChange, RCType2.ValueChange, RCMaturity.ValueChange, RCOther.ValueChange
        ' One handler serves all four diagnosis controls, and its status is recorded against
        ' RCDiagnosis and LblDiagnosis. The first control set to 1 passes the group and disables
        ' every control still at 0, so only one diagnosis can be picked. For example, ticking Type
        ' 2 disables Type 1, Maturity and Other.
        If FormLoaded Then
            If RCType1.Value = 1 Or RCType2.Value = 1 Or RCMaturity.Value = 1 Or RCOther.Value = 1 Then
                If DiagnosisGroup = False Then
                    GetStatus(RCDiagnosis, LblDiagnosis)
                    ChangeStatus("Pass", RCDiagnosis, LblDiagnosis)
                    If RCType1.Value = 0 Then RCType1.Enabled = False
                    If RCType2.Value = 0 Then RCType2.Enabled = False
                    If RCMaturity.Value = 0 Then RCMaturity.Enabled = False
                    If RCOther.Value = 0 Then RCOther.Enabled = False
                    DiagnosisGroup = True
                End If

            End If
            ' This test runs on every event, independent of the branch above. Once all four are
            ' back at 0, it applies "Back", re-enables all of them and clears DiagnosisGroup so a
            ' new choice can pass.
            If RCType1.Value = 0 And RCType2.Value = 0 And RCMaturity.Value = 0 And RCOther.Value = 0 Then
                ChangeStatus("Back", RCDiagnosis, LblDiagnosis)
                RCType1.Enabled = True
                RCType2.Enabled = True
                RCMaturity.Enabled = True
                RCOther.Enabled = True
                DiagnosisGroup = False
            End If
        End If
    End Sub
    '3, Locus of care
    Private Sub RCPractCare_ValueChange() Handles RCPractCare.ValueChange, RCSharedCare.ValueChange
        ' Same single-choice pattern for the two care settings: the first one set passes RCLocus,
        ' and the other is disabled until both return to 0.
        If FormLoaded Then
            If RCPractCare.Value = 1 Or RCSharedCare.Value = 1 Then
                If LocusGroup = False Then
                    GetStatus(RCLocus, LblLocus)
                    ChangeStatus("Pass", RCLocus, LblLocus)
                    If RCPractCare.Value = 0 Then RCPractCare.Enabled = False
                    If RCSharedCare.Value = 0 Then RCSharedCare.Enabled = False
                    LocusGroup = True
                End If
            End If
            If RCPractCare.Value = 0 And RCSharedCare.Value = 0 Then
                ChangeStatus("Back", RCLocus, LblLocus)
                RCPractCare.Enabled = True
                RCSharedCare.Enabled = True
                LocusGroup = False

            End If
        End If
    End Sub
    '4, Treatment Received
    Private Sub RCOral_ValueChange() Handles RCOral.ValueChange, RCInsulin.ValueChange, RCInsulinOral.ValueChange, RCDiet.ValueChange, RCSubcut.ValueChange
        ' Same single-choice pattern across the five treatment controls. The first one set passes
        ' RCTreatment and disables the remaining four; clearing it re-enables all five.
        If FormLoaded Then
            If RCOral.Value = 1 Or RCInsulin.Value = 1 Or RCInsulinOral.Value = 1 Or RCDiet.Value = 1 Or RCSubcut.Value = 1 Then
                If TreatmentGroup = False Then
                    GetStatus(RCTreatment, LblTreatment)
                    ChangeStatus("Pass", RCTreatment, LblTreatment)
                    If RCOral.Value = 0 Then RCOral.Enabled = False
                    If RCInsulinOral.Value = 0 Then RCInsulinOral.Enabled = False
                    If RCInsulin.Value = 0 Then RCInsulin.Enabled = False
                    If RCDiet.Value = 0 Then RCDiet.Enabled = False
                    If RCSubcut.Value = 0 Then RCSubcut.Enabled = False
                    TreatmentGroup = True
                End If

            End If
            If RCOral.Value = 0 And RCInsulin.Value = 0 And RCInsulinOral.Value = 0 And RCDiet.Value = 0 And RCSubcut.Value = 0 Then
                ChangeStatus("Back", RCTreatment, LblTreatment)
                RCOral.Enabled = True
                RCInsulinOral.Enabled = True
                RCInsulin.Enabled = True
                RCDiet.Enabled = True
                RCSubcut.Enabled = True
                TreatmentGroup = False


            End If
        End If
    End Sub
    '5, L Foot, Pulse
    Private Sub RCLPPresent_ValueChange() Handles RCLPPresent.ValueChange, RCLPAbsent.ValueChange
        ' Unlike the other groups, both pulse controls keep their own status. The chosen one is
        ' passed and the other is marked "Unknown", each after its own GetStatus. LPulsesGroup
        ' ensures this happens only for the first selection.
        If FormLoaded Then
            If RCLPPresent.Value = 1 Or RCLPAbsent.Value = 1 Then
                If LPulsesGroup = False Then
                    If RCLPPresent.Value = 1 Then
                        GetStatus(RCLPPresent, LblDefault)
                        ChangeStatus("Pass", RCLPPresent, LblDefault)
                        GetStatus(RCLPAbsent, LblDefault)
                        ChangeStatus("Unknown", RCLPAbsent, LblDefault)
                        LPulsesGroup = True
                    Else

                        GetStatus(RCLPPresent, LblDefault)
                        ChangeStatus("Unknown", RCLPPresent, LblDefault)
                        GetStatus(RCLPAbsent, LblDefault)
                        ChangeStatus("Pass", RCLPAbsent, LblDefault)
                        LPulsesGroup = True
                    End If

                    ' The control left unchosen is disabled, so present and absent cannot both be
                    ' set.
                    If RCLPPresent.Value = 1 Then RCLPAbsent.Enabled = False
                    If RCLPAbsent.Value = 1 Then RCLPPresent.Enabled = False


                End If


            End If
            ' When both are cleared, both statuses go "Back" and the group flag is reset.
            If RCLPPresent.Value = 0 And RCLPAbsent.Value = 0 Then
                ChangeStatus("Back", RCLPPresent, LblDefault)
                ChangeStatus("Back", RCLPAbsent, LblDefault)
                LPulsesGroup = False
                ' Inside this branch both values are already 0, so both tests hold and both
                ' controls are re-enabled.
                If RCLPPresent.Value = 0 Then RCLPAbsent.Enabled = True
                If RCLPAbsent.Value = 0 Then RCLPPresent.Enabled = True

            End If
        End If
    End Sub

#End Region

#End Region


End Class
