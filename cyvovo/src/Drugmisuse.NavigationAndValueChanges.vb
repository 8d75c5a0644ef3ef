' Switches the Drugmisuse form between its tab pages and keeps the status of its checklist items
' in step with the values entered. Grid rows, tree nodes and the back button each clear
' TabControl1, add a single page and load matching help text into RTFnotes. The tree also records
' CurrentScreen, which the back button reads. Each checklist control's ValueChange handler acts
' only after FormLoaded is set. It marks its item Pass through GetStatus and ChangeStatus when the
' value becomes 1, and Back when the value returns to 0. Controls that share one status item use
' flags such as Injectingflag, Prescribingflag, HIVflag and Dependentflag, so the item is passed
' once while any of them is set; ticking RCOnES marks unanswered required items Fail and, under
' GPASS, writes a patient flag that RCOffES reverses.
Imports System.Data.SqlClient
Imports RenneRio.CDBComboBox
Imports RenneRio.Main
Imports RenneRio.gpasscode
Imports RenneRio.CDBNumBox

Partial Public Class Drugmisuse
    Inherits RenneRio.FrmBlank

    ''' <summary>
    ''' Each grid row shows one tab page and its help text, and the case comments are row labels.
    ''' Clearing TabPages first leaves exactly one page in TabControl1 after the Add. Several rows
    ''' share a page: for example, rows 2, 14, 16 and 29 all open TabPage2 with StrRtfSMR24. A
    ''' header click arrives with RowIndex -1 and, like any row past 29, matches no case, so the
    ''' tabs stay as they are. CurrentScreen is not updated here, so BtnBack still returns to the
    ''' last screen picked in the tree.
    ''' </summary>
    Private Sub HistGridx_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HistGridX.CellContentClick
        Select Case e.RowIndex
            Case 0 'Issue  Header-Key
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFNotes.Rtf = My.Resources.StrRtfSummary
            Case 1 'Clincial Summary
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RtfNotes.Rtf = My.Resources.StrRtfSummary
            Case 2 'Enhanced Service
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RtfNotes.Rtf = My.Resources.StrRtfSMR24
            Case 3 'Treatmwnt Monitoring
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                RTFNotes.Rtf = My.Resources.StrRtfMonitoring
            Case 4 'Treatment monitoring
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                RtfNotes.Rtf = My.Resources.StrRtfMonitoring
            Case 5 'Immunisations
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage7)
                RtfNotes.Rtf = My.Resources.StrRtfHep
            Case 6 'Immunisation Detail
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RtfNotes.Rtf = My.Resources.StrRtfSummary
            Case 7 'discussion
                TabControl1.TabPages.Clear()
                ' Rows 7, 8 and 28 open TabPage9 and load no resource text into the notes box.
                TabControl1.Controls.Add(TabPage9)
                RTFnotes.Rtf = ""
            Case 8 'discussion Detail
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage9)
                RTFnotes.Rtf = ""
            Case 9 'Immunisations
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RtfNotes.Rtf = My.Resources.Strrtfhr
            Case 10 'HIV Testing
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFNotes.Rtf = My.Resources.StrRtfSummary
            Case 11 'HCV Testing
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RtfNotes.Rtf = My.Resources.Strrtfhr
            Case 12 'HCV Testing
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RtfNotes.Rtf = My.Resources.Strrtfhr
            Case 13 'referrals
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RtfNotes.Rtf = My.Resources.StrRtfSummary
            Case 14 'Enhanced Service
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RtfNotes.Rtf = My.Resources.StrRtfSMR24
            Case 15 'Ongoing Assessment
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage5)
                RtfNotes.Rtf = My.Resources.StrRtfChristo
            Case 16 'Treatment Type
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RtfNotes.Rtf = My.Resources.StrRtfSMR24
            Case 17 'Treatment Monitoring
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                RtfNotes.Rtf = My.Resources.StrRtfMonitoring
            Case 18 'Ongoin Therapy
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                RtfNotes.Rtf = My.Resources.StrRtfMonitoring
            Case 19 'Treatment Awareness
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                RtfNotes.Rtf = My.Resources.StrRtfMonitoring
            Case 20 'Ongoing Assessment
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage5)
                RtfNotes.Rtf = My.Resources.StrRtfChristo
            Case 21 'Current Using Behaviour
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage5)
                RtfNotes.Rtf = My.Resources.StrRtfChristo
            Case 22 'HIV Testing
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RtfNotes.Rtf = My.Resources.Strrtfhr
            Case 23 'HIV Testing
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RtfNotes.Rtf = My.Resources.Strrtfhr
            Case 24 'HIV Testing
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RtfNotes.Rtf = My.Resources.Strrtfhr
            Case 25 'HIV Testing
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RtfNotes.Rtf = My.Resources.Strrtfhr
            Case 26 'BBV review
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = My.Resources.Strrtfhr
            Case 27 'immunisations
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage7)
                RtfNotes.Rtf = My.Resources.StrRtfHep
            Case 28 'Sexual Health
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage9)
                RTFnotes.Rtf = ""
            Case 29 'Missed SMR 24 for REsearch
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RtfNotes.Rtf = My.Resources.StrRtfSMR24
        End Select
    End Sub
#Region "Form Generic"

    ''' <summary>
    ''' DateConsult is set before SetDates runs, so it already holds the new day when SetDates is
    ''' reached. Format gives the date as day/month/year text, and RCSMR_ValueChange later puts this
    ''' value back into DateTimePicker2 when the SMR item is cleared.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        DateConsult = Format(DateTimePicker1.Value, "dd/MM/yyyy")
        SetDates()
    End Sub

    ''' <summary>
    ''' The node is matched on its FullPath, whose parts are joined with the tree's PathSeparator (a
    ''' backslash by default), so renaming or moving a node means changing its case string too. Each
    ''' case shows one tab page and its help text, and records CurrentScreen for BtnBack_Click.
    ''' Nodes with no case do nothing.
    ''' </summary>
    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        Dim browser As New Process()
        Dim startInfo As New ProcessStartInfo(GetDefaultBrowser)
        startInfo.WindowStyle = ProcessWindowStyle.Normal

        Select Case e.Node.FullPath
            Case "Summary"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary
                CurrentScreen = "Summary"

            ' New Patient Data Entry leaves CurrentScreen unchanged, so BtnBack returns from
            ' TabPage8 to whichever screen was open before it.
            Case "Summary\New Patient Data Entry"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage8)
                RTFnotes.Rtf = My.Resources.StrRtfNewPat
            Case "Summary\Enhanced Service"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfSMR24
                CurrentScreen = "ES"
            Case "Summary\Treatment Monitoring"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                RTFnotes.Rtf = My.Resources.StrRtfMonitoring
                CurrentScreen = "Monitoring"
            Case "Summary\Ongoing Assessment"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage5)
                RTFnotes.Rtf = My.Resources.StrRtfChristo
                CurrentScreen = "Assessment"
            Case "Summary\BBV and Sex Health Discussion"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage9)
                RTFnotes.Rtf = ""
                CurrentScreen = "SexHealth"
            Case "Summary\BBV: Testing and Review"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = My.Resources.Strrtfhr
                CurrentScreen = "BBV"
            Case "Summary\Immunisations"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage7)
                RTFnotes.Rtf = My.Resources.StrRtfHep
                CurrentScreen = "Imm"
            Case "Summary\History"
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage3)
                RTFnotes.Rtf = ""
                CurrentScreen = "History"

        End Select

    End Sub

    ''' <summary>
    ''' Leaves the new patient page for the screen last chosen in the tree, or the summary when
    ''' none was chosen.
    ''' </summary>
    Private Sub BtnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBack.Click
        ' Clearing first means only the page added below is shown. The value "Summary", an unset
        ' CurrentScreen and any value not listed all fall to Case Else.
        TabControl1.TabPages.Clear()
        Select Case CurrentScreen
            Case "ES"
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = My.Resources.StrRtfSMR24
            Case "Monitoring"
                TabControl1.Controls.Add(TabPage4)
                RTFnotes.Rtf = My.Resources.StrRtfMonitoring
            Case "Assessment"
                TabControl1.Controls.Add(TabPage5)
                RTFnotes.Rtf = My.Resources.StrRtfChristo
            Case "SexHealth"
                TabControl1.Controls.Add(TabPage9)
                RTFnotes.Rtf = ""
            Case "BBV"
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = My.Resources.Strrtfhr
            Case "Imm"
                TabControl1.Controls.Add(TabPage7)
                RTFnotes.Rtf = My.Resources.StrRtfHep
            Case "History"
                TabControl1.Controls.Add(TabPage3)
                RTFnotes.Rtf = ""
            Case Else
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary
        End Select
    End Sub

#End Region

#Region "Form Specific"

    ''' <summary>
    ''' Ticking the on-service item passes it and, when GridArray3(1, 1) is empty, marks every
    ''' required item still unanswered as Fail; unticking puts the same set Back. A grouped answer
    ''' counts as given if any one of its parts is set: injecting from RCvalue4 to 6, prescribing
    ''' from either start code, dependants from yes or no, HIV from RCvalue1, 12 or 13, and
    ''' hepatitis C from RCvalue22, 24 or 27. Nothing runs before FormLoaded is set, so values
    ''' restored during loading change no status.
    ''' </summary>
    Private Sub RCOnES_ValueChange() Handles RCOnES.ValueChange
        If FormLoaded Then
            ' GetStatus is called on an item before each Pass or Fail in this handler, while Back
            ' is applied without it.
            If RCOnES.Value = 1 Then
                GetStatus(RCOnES, LblDefault)
                ChangeStatus("Pass", RCOnES, LblDefault)
                ' The required items are checked only when GridArray3(1, 1) is empty; otherwise
                ' only RCOnES itself changes status.
                If GridArray3(1, 1) = "" Then
                    If RCConsult.Value = 0 Then
                        GetStatus(RCConsult, LblDefault)
                        ChangeStatus("Fail", RCConsult, LblDefault)
                    End If
                    If RCSMR.Value = 0 Then
                        GetStatus(RCSMR, LblDefault)
                        ChangeStatus("Fail", RCSMR, LblDefault)
                    End If
                    If RCChristo.Value = 0 Then
                        GetStatus(RCChristo, LblDefault)
                        ChangeStatus("Fail", RCChristo, LblDefault)
                    End If
                    If RCContract.Value = 0 Then
                        GetStatus(RCContract, LblDefault)
                        ChangeStatus("Fail", RCContract, LblDefault)
                    End If

                    ' Injecting counts as unanswered only when all three of its answers are 0.
                    If RCvalue4.Value = 0 And RCvalue5.Value = 0 And RCvalue6.Value = 0 Then
                        GetStatus(RCInjecting, LblDefault)
                        ChangeStatus("Fail", RCInjecting, LblDefault)
                    End If
                    If RCTox.Value = 0 Then
                        GetStatus(RCTox, LblDefault)
                        ChangeStatus("Fail", RCTox, LblDefault)
                    End If
                    If RCMeth.Value = 0 Then
                        GetStatus(RCMeth, LblDefault)
                        ChangeStatus("Fail", RCMeth, LblDefault)
                    End If
                    If RCAmnesty.Value = 0 Then
                        GetStatus(RCAmnesty, LblDefault)
                        ChangeStatus("Fail", RCAmnesty, LblDefault)
                    End If

                    ' Prescribing counts as unanswered only when neither start combo holds a read
                    ' code.
                    If RcCStart1.ReadCode = "" And RcCStart2.ReadCode = "" Then
                        GetStatus(RCPrescribing, LblDefault)
                        ChangeStatus("Fail", RCPrescribing, LblDefault)
                    End If
                    If RCYDepend.Value = 0 And RCNoDepend.Value = 0 Then
                        GetStatus(RCDepend, LblDefault)
                        ChangeStatus("Fail", RCDepend, LblDefault)
                    End If
                    If RCPlan.Value = 0 Then
                        GetStatus(RCPlan, LblDefault)
                        ChangeStatus("Fail", RCPlan, LblDefault)
                    End If
                    If RCBBV.Value = 0 Then
                        GetStatus(RCBBV, LblDefault)
                        ChangeStatus("Fail", RCBBV, LblDefault)
                    End If
                    If RCvalue1.Value = 0 And RCvalue12.Value = 0 And RCvalue13.Value = 0 Then
                        GetStatus(RCHIV, LblDefault)
                        ChangeStatus("Fail", RCHIV, LblDefault)
                    End If
                    If RCvalue22.Value = 0 And RCvalue24.Value = 0 And RCvalue27.Value = 0 Then
                        GetStatus(RCHepC, LblDefault)
                        ChangeStatus("Fail", RCHepC, LblDefault)
                    End If
                    ' Hepatitis A is unanswered only when its value is 0 and its combo has no
                    ' text, so either one alone counts as an answer; hepatitis B below uses the
                    ' same test.
                    If RCvalue30.Value = 0 And RcCHepA.CText = "" Then
                        GetStatus(RcCHepA, LblDefault)
                        ChangeStatus("Fail", RcCHepA, LblDefault)
                    End If
                    If RCvalue25.Value = 0 And RcCHepB.CText = "" Then
                        GetStatus(RcCHepB, LblDefault)
                        ChangeStatus("Fail", RcCHepB, LblDefault)
                    End If
                    If RCSexHealth.Value = 0 Then
                        GetStatus(RCSexHealth, LblDefault)
                        ChangeStatus("Fail", RCSexHealth, LblDefault)
                    End If

                    ' Under GPASS the patient flag is written as "1", and the enable and disable
                    ' buttons swap only when SetPatientFlag returns True. A thrown error shows a
                    ' message and leaves the buttons as they were; a False return changes nothing
                    ' and shows nothing.
                    If ClinicalSystem = Systems.GPASS Then
                        Try
                            If SetPatientFlag(p, "DrugMisFlag", "1") Then
                                BtnEnable.Visible = False
                                BtnDisable.Visible = True
                            End If
                        Catch
                            MsgBox("Unable to set popup")
                        End Try
                    End If
                End If
            End If
            ' This is a separate If rather than Else, so a value other than 0 or 1 runs neither
            ' branch.
            If RCOnES.Value = 0 Then
                ChangeStatus("Back", RCOnES, LblDefault)
                ' These conditions mirror the ticking branch, so each item marked Fail there is
                ' put Back here if it is still unanswered. Items answered since then keep their
                ' own status.
                If GridArray3(1, 1) = "" Then
                    If RCConsult.Value = 0 Then
                        ChangeStatus("Back", RCConsult, LblDefault)
                    End If
                    If RCSMR.Value = 0 Then
                        ChangeStatus("Back", RCSMR, LblDefault)
                    End If
                    If RCChristo.Value = 0 Then
                        ChangeStatus("Back", RCChristo, LblDefault)
                    End If
                    If RCContract.Value = 0 Then
                        ChangeStatus("Back", RCContract, LblDefault)
                    End If

                    If RCvalue4.Value = 0 And RCvalue5.Value = 0 And RCvalue6.Value = 0 Then
                        ChangeStatus("Back", RCInjecting, LblDefault)
                    End If
                    If RCTox.Value = 0 Then
                        ChangeStatus("Back", RCTox, LblDefault)
                    End If
                    If RCMeth.Value = 0 Then
                        ChangeStatus("Back", RCMeth, LblDefault)
                    End If
                    If RCAmnesty.Value = 0 Then
                        ChangeStatus("Back", RCAmnesty, LblDefault)
                    End If

                    If RcCStart1.ReadCode = "" And RcCStart2.ReadCode = "" Then
                        ChangeStatus("Back", RCPrescribing, LblDefault)
                    End If
                    If RCYDepend.Value = 0 And RCNoDepend.Value = 0 Then
                        ChangeStatus("Back", RCDepend, LblDefault)
                    End If
                    If RCPlan.Value = 0 Then
                        ChangeStatus("Back", RCPlan, LblDefault)
                    End If
                    If RCBBV.Value = 0 Then
                        ChangeStatus("Back", RCBBV, LblDefault)
                    End If
                    If RCvalue1.Value = 0 And RCvalue12.Value = 0 And RCvalue13.Value = 0 Then
                        ChangeStatus("Back", RCHIV, LblDefault)
                    End If
                    If RCvalue22.Value = 0 And RCvalue24.Value = 0 And RCvalue27.Value = 0 Then
                        ChangeStatus("Back", RCHepC, LblDefault)
                    End If
                    If RCvalue30.Value = 0 And RcCHepA.CText = "" Then
                        ChangeStatus("Back", RcCHepA, LblDefault)
                    End If
                    If RCvalue25.Value = 0 And RcCHepB.CText = "" Then
                        ChangeStatus("Back", RcCHepB, LblDefault)
                    End If
                    If RCSexHealth.Value = 0 Then
                        ChangeStatus("Back", RCSexHealth, LblDefault)
                    End If

                    ' Unticking writes the flag as "0" and swaps the buttons back, with the same
                    ' True-only rule and error message as above.
                    If ClinicalSystem = Systems.GPASS Then
                        Try
                            If SetPatientFlag(p, "DrugMisFlag", "0") Then
                                BtnEnable.Visible = True
                                BtnDisable.Visible = False
                            End If
                        Catch
                            MsgBox("Unable to set popup")
                        End Try
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ticking the off-service item passes it and, under GPASS, writes the patient flag as "0".
    ''' Unticking puts it Back and writes "1" again only when CurrentlyOn is True; otherwise the
    ''' flag stays at "0". The buttons swap only when SetPatientFlag returns True, and an error
    ''' shows a message.
    ''' </summary>
    Private Sub RCOffES_ValueChange() Handles RCOffES.ValueChange
        If FormLoaded Then
            If RCOffES.Value = 1 Then
                GetStatus(RCOffES, LblDefault)
                ChangeStatus("Pass", RCOffES, LblDefault)
                If ClinicalSystem = Systems.GPASS Then
                    Try
                        If SetPatientFlag(p, "DrugMisFlag", "0") Then
                            BtnEnable.Visible = True
                            BtnDisable.Visible = False
                        End If
                    Catch
                        MsgBox("Unable to set popup")
                    End Try
                End If
            End If
            If RCOffES.Value = 0 Then
                ChangeStatus("Back", RCOffES, LblDefault)
                If CurrentlyOn Then
                    If ClinicalSystem = Systems.GPASS Then
                        Try
                            If SetPatientFlag(p, "DrugMisFlag", "1") Then
                                BtnEnable.Visible = False
                                BtnDisable.Visible = True
                            End If
                        Catch
                            MsgBox("Unable to set popup")
                        End Try
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ticking passes the SMR item and whitens DateTimePicker2. Unticking resets the picker to
    ''' DateConsult with Dates raised. For example, if the picker shows a later day, the assignment
    ''' raises DateTimePicker2_ValueChanged, which copies the date to RCSMR.StartDate but skips
    ''' RCSMR.Value = 1 because Dates is True. Without Dates the item would be ticked again at once.
    ''' If the picker already shows DateConsult, no ValueChanged fires.
    ''' </summary>
    Private Sub RCSMR_ValueChange() Handles RCSMR.ValueChange '1
        If FormLoaded Then
            If RCSMR.Value = 1 Then
                GetStatus(RCSMR, LblDefault)
                ChangeStatus("Pass", RCSMR, LblDefault)
                DateTimePicker2.BackColor = Color.White
            End If
            If RCSMR.Value = 0 Then
                ChangeStatus("Back", RCSMR, LblDefault)
                Dates = True
                DateTimePicker2.Value = DateConsult
                ' Dates must be lowered after the assignment, or later picker changes would no
                ' longer tick RCSMR.
                Dates = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the single-item pattern: 1 passes the item, 0 puts it Back, and nothing runs until
    ''' FormLoaded is set. RCOnES_ValueChange marks this item Fail while it is 0.
    ''' </summary>
    Private Sub RCSexHealth_ValueChange() Handles RCSexHealth.ValueChange
        If FormLoaded Then
            If RCSexHealth.Value = 1 Then
                GetStatus(RCSexHealth, LblDefault)
                ChangeStatus("Pass", RCSexHealth, LblDefault)

            End If
            If RCSexHealth.Value = 0 Then
                ChangeStatus("Back", RCSexHealth, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves RCvalue4, 5 and 6, which count as one item on RCInjecting, and
    ''' Injectingflag stops a second Pass while any answer stays set. For example, ticking RCvalue5
    ''' with the flag False passes RCInjecting, sets the flag, and disables RCvalue4 and 6.
    ''' Unticking it leaves all three at 0, so RCInjecting goes Back, the flag clears and all three
    ''' are enabled again.
    ''' </summary>
    Private Sub RCvalue4_ValueChange() Handles RCvalue5.ValueChange, RCvalue4.ValueChange, RCvalue6.ValueChange
        If FormLoaded Then
            If RCvalue4.Value = 1 Or RCvalue5.Value = 1 Or RCvalue6.Value = 1 Then
                If Not Injectingflag Then
                    GetStatus(RCInjecting, LblDefault)
                    ChangeStatus("Pass", RCInjecting, LblDefault)
                    Injectingflag = True
                End If
                ' Only the answer that is set stays enabled, so a second answer cannot be ticked
                ' until the first is cleared.
                If RCvalue4.Value = 1 Then
                    RCvalue4.Enabled = True
                    RCvalue5.Enabled = False
                    RCvalue6.Enabled = False


                End If
                If RCvalue5.Value = 1 Then
                    RCvalue5.Enabled = True
                    RCvalue4.Enabled = False
                    RCvalue6.Enabled = False

                End If
                If RCvalue6.Value = 1 Then
                    RCvalue6.Enabled = True
                    RCvalue4.Enabled = False
                    RCvalue5.Enabled = False

                End If
            End If
            If RCvalue4.Value = 0 And RCvalue5.Value = 0 And RCvalue6.Value = 0 Then
                ChangeStatus("Back", RCInjecting, LblDefault)
                Injectingflag = False
                RCvalue4.Enabled = True
                RCvalue5.Enabled = True
                RCvalue6.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The consultation item follows the single-item pattern, and RCOnES_ValueChange marks it Fail
    ''' while it is still 0.
    ''' </summary>
    Private Sub RCConsult_ValueChange() Handles RCConsult.ValueChange
        If FormLoaded Then
            If RCConsult.Value = 1 Then
                GetStatus(RCConsult, LblDefault)
                ChangeStatus("Pass", RCConsult, LblDefault)
            End If
            If RCConsult.Value = 0 Then
                ChangeStatus("Back", RCConsult, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unticking this item also empties its vText, so that text does not survive the untick.
    ''' </summary>
    Private Sub RCChristo_ValueChange() Handles RCChristo.ValueChange
        If FormLoaded Then
            If RCChristo.Value = 1 Then
                GetStatus(RCChristo, LblDefault)
                ChangeStatus("Pass", RCChristo, LblDefault)
            End If
            If RCChristo.Value = 0 Then
                ChangeStatus("Back", RCChristo, LblDefault)
                RCChristo.vText = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' A read code in either start combo passes the shared prescribing item, and Prescribingflag,
    ''' shared with RcCStart2_SelectedIndexChanged, keeps it from being passed twice. The first code
    ''' picked resets drug 1's fields to their first entry and blank text, then sets Drug1Changed,
    ''' so later picks keep what has been entered. RCPrescribing goes Back only when both combos are
    ''' empty.
    ''' </summary>
    Private Sub RcCStart1_SelectedIndexChanged() Handles RcCStart1.SelectedIndexChanged
        If FormLoaded Then
            If RcCStart1.ReadCode <> "" Then
                ' StartStop1 is set on any non-empty code and is not cleared in this handler.
                StartStop1 = True
                RcCStart1.ComboBox1.BackColor = Color.White
                If Drug1Changed = False Then
                    CmboDrug1.BackColor = Color.White
                    CmboDrug1.SelectedIndex = 0
                    TxtOther1.BackColor = Color.White
                    TxtOther1.Text = ""
                    TxtDose1.BackColor = Color.White
                    TxtDose1.Text = ""
                    ComboFreq1.BackColor = Color.White
                    ComboFreq1.SelectedIndex = 0
                    Drug1Changed = True

                End If
                If Prescribingflag = False Then
                    GetStatus(RCPrescribing, LblDefault)
                    ChangeStatus("Pass", RCPrescribing, LblDefault)
                    Prescribingflag = True
                End If
            End If
            ' Both combos are tested because RCPrescribing covers two drugs. Drug 1's fields are
            ' reset here only if no code had been chosen before.
            If RcCStart1.ReadCode = "" And RcCStart2.ReadCode = "" Then
                If Drug1Changed = False Then
                    RcCStart1.ComboBox1.BackColor = Color.White
                    CmboDrug1.BackColor = Color.White
                    CmboDrug1.SelectedIndex = 0
                    TxtOther1.BackColor = Color.White
                    TxtOther1.Text = ""
                    TxtDose1.BackColor = Color.White
                    TxtDose1.Text = ""
                    ComboFreq1.BackColor = Color.White
                    ComboFreq1.SelectedIndex = 0
                End If

                ChangeStatus("Back", RCPrescribing, LblDefault)
                Prescribingflag = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' This mirrors RcCStart1_SelectedIndexChanged for drug 2, using StartStop2 and Drug2Changed
    ''' but the same Prescribingflag. Whichever combo gets a code first is the one that passes
    ''' RCPrescribing.
    ''' </summary>
    Private Sub RcCStart2_SelectedIndexChanged() Handles RcCStart2.SelectedIndexChanged
        If FormLoaded Then
            If RcCStart2.ReadCode <> "" Then
                StartStop2 = True
                RcCStart2.ComboBox1.BackColor = Color.White
                If Drug2Changed = False Then
                    CmboDrug2.BackColor = Color.White
                    CmboDrug2.SelectedIndex = 0
                    TxtOther2.BackColor = Color.White
                    TxtOther2.Text = ""
                    TxtDose2.BackColor = Color.White
                    TxtDose2.Text = ""
                    ComboFreq2.BackColor = Color.White
                    ComboFreq2.SelectedIndex = 0
                    Drug2Changed = True
                End If
                If Prescribingflag = False Then
                    GetStatus(RCPrescribing, LblDefault)
                    ChangeStatus("Pass", RCPrescribing, LblDefault)
                    Prescribingflag = True
                End If
            End If
            ' The both-empty test is the same as for drug 1, so clearing RcCStart2 while RcCStart1
            ' holds a code keeps RCPrescribing passed.
            If RcCStart1.ReadCode = "" And RcCStart2.ReadCode = "" Then

                If Drug2Changed = False Then
                    RcCStart2.ComboBox1.BackColor = Color.White
                    CmboDrug2.BackColor = Color.White
                    CmboDrug2.SelectedIndex = 0
                    TxtOther2.BackColor = Color.White
                    TxtOther2.Text = ""
                    TxtDose2.BackColor = Color.White
                    TxtDose2.Text = ""
                    ComboFreq2.BackColor = Color.White
                    ComboFreq2.SelectedIndex = 0
                End If

                ChangeStatus("Back", RCPrescribing, LblDefault)
                Prescribingflag = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' RCTox follows the single-item pattern, and RCOnES_ValueChange marks it Fail while it is 0.
    ''' </summary>
    Private Sub RCTox_ValueChange() Handles RCTox.ValueChange
        If FormLoaded Then
            If RCTox.Value = 1 Then
                GetStatus(RCTox, LblDefault)
                ChangeStatus("Pass", RCTox, LblDefault)
            End If
            If RCTox.Value = 0 Then
                ChangeStatus("Back", RCTox, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' RCvalue1, 12 and 13 count as one item on RCHIV, which HIVflag lets pass only once. If
    ''' RCvalue12 is set when the item first passes and GridArray3(12, 1) is empty, RCReview and
    ''' RCReferral are marked Fail unless the review is already ticked, and HIVPos records this. The
    ''' RCvalue12 test sits inside the HIVflag check, so setting RCvalue12 after another answer has
    ''' already passed RCHIV marks nothing.
    ''' </summary>
    Private Sub RCvalue1_ValueChange() Handles RCvalue12.ValueChange, RCvalue13.ValueChange, RCvalue1.ValueChange
        If FormLoaded Then
            If (RCvalue1.Value = 1 Or RCvalue12.Value = 1 Or RCvalue13.Value = 1) And HIVflag = False Then
                GetStatus(RCHIV, LblDefault)
                ChangeStatus("Pass", RCHIV, LblDefault)
                HIVflag = True
                If RCvalue12.Value = 1 Then
                    If GridArray3(12, 1) = "" Then
                        If RCReview.Value = 0 Then
                            GetStatus(RCReview, LblDefault)
                            ChangeStatus("Fail", RCReview, LblDefault)
                            GetStatus(RCReferral, LblDefault)
                            ChangeStatus("Fail", RCReferral, LblDefault)
                        End If
                        HIVPos = True
                    End If
                End If
            End If
            ' When all three are clear, the item goes Back. If HIVPos was set, the review and
            ' referral Fail marks are undone under the same grid-cell and review conditions. Both
            ' flags are then cleared, ready for the next answer.
            If RCvalue1.Value = 0 And RCvalue12.Value = 0 And RCvalue13.Value = 0 Then

                ChangeStatus("Back", RCHIV, LblDefault)
                If HIVPos = True Then
                    If GridArray3(12, 1) = "" Then
                        If RCReview.Value = 0 Then
                            ChangeStatus("Back", RCReview, LblDefault)
                            ChangeStatus("Back", RCReferral, LblDefault)
                        End If
                    End If
                    HIVPos = False
                End If
                HIVflag = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' RCAmnesty follows the single-item pattern and is one of the items RCOnES_ValueChange marks
    ''' Fail while it is 0.
    ''' </summary>
    Private Sub RCAmnesty_ValueChange() Handles RCAmnesty.ValueChange
        If FormLoaded Then
            If RCAmnesty.Value = 1 Then
                GetStatus(RCAmnesty, LblDefault)
                ChangeStatus("Pass", RCAmnesty, LblDefault)
            End If
            If RCAmnesty.Value = 0 Then
                ChangeStatus("Back", RCAmnesty, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' RCBBV follows the single-item pattern and is among the required items checked when RCOnES is
    ''' ticked.
    ''' </summary>
    Private Sub RCBBV_ValueChange() Handles RCBBV.ValueChange
        If FormLoaded Then
            If RCBBV.Value = 1 Then
                GetStatus(RCBBV, LblDefault)
                ChangeStatus("Pass", RCBBV, LblDefault)
            End If
            If RCBBV.Value = 0 Then
                ChangeStatus("Back", RCBBV, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike RCBBV, this item is not among those RCOnES_ValueChange marks Fail, so only this
    ''' handler changes its status.
    ''' </summary>
    Private Sub RCBBVPrevention_ValueChange() Handles RCBBVPrevention.ValueChange
        If FormLoaded Then
            If RCBBVPrevention.Value = 1 Then
                GetStatus(RCBBVPrevention, LblDefault)
                ChangeStatus("Pass", RCBBVPrevention, LblDefault)
            End If
            If RCBBVPrevention.Value = 0 Then
                ChangeStatus("Back", RCBBVPrevention, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' RCContract follows the single-item pattern and is marked Fail by RCOnES_ValueChange while it
    ''' is 0.
    ''' </summary>
    Private Sub RCContract_ValueChange() Handles RCContract.ValueChange
        If FormLoaded Then
            If RCContract.Value = 1 Then
                GetStatus(RCContract, LblDefault)
                ChangeStatus("Pass", RCContract, LblDefault)
            End If
            If RCContract.Value = 0 Then
                ChangeStatus("Back", RCContract, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' RCCopy is not in the RCOnES required set, so only this handler moves it between Pass and
    ''' Back.
    ''' </summary>
    Private Sub RCCopy_ValueChange() Handles RCCopy.ValueChange
        If FormLoaded Then
            If RCCopy.Value = 1 Then
                GetStatus(RCCopy, LblDefault)
                ChangeStatus("Pass", RCCopy, LblDefault)
            End If
            If RCCopy.Value = 0 Then
                ChangeStatus("Back", RCCopy, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' RCECG is not in the RCOnES required set, so only this handler moves it between Pass and
    ''' Back.
    ''' </summary>
    Private Sub RCECG_ValueChange() Handles RCECG.ValueChange
        If FormLoaded Then
            If RCECG.Value = 1 Then
                GetStatus(RCECG, LblDefault)
                ChangeStatus("Pass", RCECG, LblDefault)
            End If
            If RCECG.Value = 0 Then
                ChangeStatus("Back", RCECG, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' DTPickerMedReview_ValueChanged sets this item's value to 1, so picking a review date passes
    ''' it through this handler.
    ''' </summary>
    Private Sub RCMedReview_ValueChange() Handles RCMedReview.ValueChange
        If FormLoaded Then
            If RCMedReview.Value = 1 Then
                GetStatus(RCMedReview, LblDefault)
                ChangeStatus("Pass", RCMedReview, LblDefault)
            End If
            If RCMedReview.Value = 0 Then
                ChangeStatus("Back", RCMedReview, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' RCMeth follows the single-item pattern and is marked Fail by RCOnES_ValueChange while it is
    ''' 0.
    ''' </summary>
    Private Sub RCMeth_ValueChange() Handles RCMeth.ValueChange
        If FormLoaded Then
            If RCMeth.Value = 1 Then
                GetStatus(RCMeth, LblDefault)
                ChangeStatus("Pass", RCMeth, LblDefault)
            End If
            If RCMeth.Value = 0 Then
                ChangeStatus("Back", RCMeth, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' RCNotReg is not in the RCOnES required set, so only this handler moves it between Pass and
    ''' Back.
    ''' </summary>
    Private Sub RCNotReg_ValueChange() Handles RCNotReg.ValueChange
        If FormLoaded Then
            If RCNotReg.Value = 1 Then
                GetStatus(RCNotReg, LblDefault)
                ChangeStatus("Pass", RCNotReg, LblDefault)
            End If
            If RCNotReg.Value = 0 Then
                ChangeStatus("Back", RCNotReg, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' RCPlan follows the single-item pattern and is marked Fail by RCOnES_ValueChange while it is
    ''' 0.
    ''' </summary>
    Private Sub RCPlan_ValueChange() Handles RCPlan.ValueChange
        If FormLoaded Then
            If RCPlan.Value = 1 Then
                GetStatus(RCPlan, LblDefault)
                ChangeStatus("Pass", RCPlan, LblDefault)
            End If
            If RCPlan.Value = 0 Then
                ChangeStatus("Back", RCPlan, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' RCvalue1_ValueChange marks this item Fail, and later puts it Back, only while its value is
    ''' 0. Once it has been ticked, its status is changed only by this handler.
    ''' </summary>
    Private Sub RCReview_ValueChange() Handles RCReview.ValueChange
        If FormLoaded Then
            If RCReview.Value = 1 Then
                GetStatus(RCReview, LblDefault)
                ChangeStatus("Pass", RCReview, LblDefault)
            End If
            If RCReview.Value = 0 Then
                ChangeStatus("Back", RCReview, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both dependent children answers, which count as one item on RCDepend.
    ''' Dependentflag keeps RCDepend from being passed again while either stays set, and the answer
    ''' not given is disabled until the other is cleared.
    ''' </summary>
    Private Sub RCYDepend_ValueChange() Handles RCYDepend.ValueChange, RCNoDepend.ValueChange
        If FormLoaded Then
            ' For example, ticking RCYDepend with Dependentflag False passes RCDepend, sets the
            ' flag and disables RCNoDepend. Unticking it brings both answers to 0, so RCDepend
            ' goes Back and both answers are enabled again.
            If RCYDepend.Value = 1 Or RCNoDepend.Value = 1 Then
                If Not Dependentflag Then
                    GetStatus(RCDepend, LblDefault)
                    ChangeStatus("Pass", RCDepend, LblDefault)
                    Dependentflag = True
                End If
                If RCYDepend.Value = 1 Then RCNoDepend.Enabled = False
                If RCNoDepend.Value = 1 Then RCYDepend.Enabled = False
            End If
            If RCYDepend.Value = 0 And RCNoDepend.Value = 0 Then
                ChangeStatus("Back", RCDepend, LblDefault)
                Dependentflag = False
                RCYDepend.Enabled = True
                RCNoDepend.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' A new SMR date goes to RCSMR and ticks it. While Dates is set, RCSMR_ValueChange is
    ''' putting the picker back to the consultation date, so the item is not ticked again.
    ''' </summary>
    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        ' Changes made while the form loads are ignored, so loading a saved date neither sets
        ' StartDate nor ticks RCSMR.
        If Not FormLoaded Then Exit Sub
        ' StartDate is copied even while Dates is set, so the reset to DateConsult made in
        ' RCSMR_ValueChange also reaches RCSMR.
        RCSMR.StartDate = DateTimePicker2.Value
        If Not Dates Then RCSMR.Value = 1
    End Sub

    ''' <summary>
    ''' The date the medication review is due goes to RCMedReview and ticks it.
    ''' </summary>
    Private Sub DTPickerMedReview_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTPickerMedReview.ValueChanged
        ' As with the SMR picker, changes made during loading are skipped.
        If Not FormLoaded Then Exit Sub
        RCMedReview.StartDate = DTPickerMedReview.Value
        ' There is no Dates-style guard here, so every date change ticks the item, and
        ' RCMedReview_ValueChange then passes it.
        RCMedReview.Value = 1
    End Sub

#End Region
End Class
