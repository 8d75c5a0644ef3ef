' Event handlers for the drug misuse form: its drug, referral and contract combo boxes, its
' value-change controls, its buttons and its help links, plus the override that finishes setting
' up the form when the background worker completes. The selection and value-change handlers return
' at once while FormLoaded is false, so filling controls in code during loading causes no status
' changes. Each Pass, Fail or Unknown change is preceded by GetStatus on the same control and
' label, while clearing the triggering value calls ChangeStatus with "Back" and no GetStatus. The
' antigen handler keeps flags (Antigflag, DoAntig, AntigPCRChanged) so that clearing a result
' reverts only what setting it changed. The link handlers share one pattern: start the default
' browser with a fixed address, wait for it to go idle, bring its window forward and ignore any
' failure.
Imports System.ComponentModel
Imports System.IO
Imports RenneRio

Partial Public Class Drugmisuse
    Inherits FrmBlank

    ''' <summary>
    ''' A change of the second drug's frequency resets every second-drug field from its highlight
    ''' colour to white and sets Drug2Changed, which nothing in this file clears.
    ''' </summary>
    Private Sub ComboFreq2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboFreq2.SelectedIndexChanged
        ' Exiting before FormLoaded keeps the loading code's own SelectedIndex assignments from
        ' flagging the drug as changed or moving the start/stop combo.
        If Not FormLoaded Then Exit Sub
        RcCStart2.ComboBox1.BackColor = Color.White
        CmboDrug2.BackColor = Color.White
        TxtOther2.BackColor = Color.White
        TxtDose2.BackColor = Color.White
        ComboFreq2.BackColor = Color.White
        Drug2Changed = True

        ' The white reset of RcCStart2 above must come first, so that the OrangeRed set here
        ' survives and points the user to the start/stop choice when StartStop2 is false.
        If Not StartStop2 Then
            RcCStart2.ComboBox1.SelectedIndex = 0
            RcCStart2.ComboBox1.BackColor = Color.OrangeRed
        End If
    End Sub

    ''' <summary>
    ''' Same body as the second-drug frequency handler, so any change to one must be copied to the
    ''' other; the first drug uses a single handler for both of its combos instead.
    ''' </summary>
    Private Sub CmboDrug2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmboDrug2.SelectedIndexChanged
        If Not FormLoaded Then Exit Sub
        RcCStart2.ComboBox1.BackColor = Color.White
        CmboDrug2.BackColor = Color.White
        TxtOther2.BackColor = Color.White
        TxtDose2.BackColor = Color.White
        ComboFreq2.BackColor = Color.White
        Drug2Changed = True

        ' Index 0 of the start/stop combo is forced while StartStop2 is false, which overrides
        ' whatever the user had chosen there.
        If Not StartStop2 Then
            RcCStart2.ComboBox1.SelectedIndex = 0
            RcCStart2.ComboBox1.BackColor = Color.OrangeRed
        End If
    End Sub

    ''' <summary>
    ''' The first drug's twin of the two handlers above: a change to its drug or frequency
    ''' clears the highlight on every first-drug field and flags the change.
    ''' </summary>
    Private Sub CmboDrug1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmboDrug1.SelectedIndexChanged, ComboFreq1.SelectedIndexChanged
        If Not FormLoaded Then Exit Sub
        RcCStart1.ComboBox1.BackColor = Color.White
        CmboDrug1.BackColor = Color.White
        TxtOther1.BackColor = Color.White
        TxtDose1.BackColor = Color.White
        ComboFreq1.BackColor = Color.White
        Drug1Changed = True

        ' Same rule as for the second drug, applied to StartStop1 and RcCStart1.
        If Not StartStop1 Then
            RcCStart1.ComboBox1.SelectedIndex = 0
            RcCStart1.ComboBox1.BackColor = Color.OrangeRed
        End If
    End Sub

    ''' <summary>
    ''' The referral answer marks RCReferral and goes on the review (RCReview, ticked with it) as
    ''' its extension, which the history reads back as the referral status at the last review.
    ''' </summary>
    Private Sub CmboRefer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmboRefer.SelectedIndexChanged
        If Not FormLoaded Then Exit Sub

        ' A non-empty answer sets RCReferral to Pass and RCReview.Value to 1; an empty answer only
        ' reverts RCReferral and leaves RCReview.Value as it was.
        If CmboRefer.Text <> "" Then
            GetStatus(RCReferral, LblDefault)
            ChangeStatus("Pass", RCReferral, LblDefault)
            RCReview.Value = 1
        Else
            ChangeStatus("Back", RCReferral, LblDefault)
        End If
        ' Written in both branches, so clearing the combo also stores an empty extension on
        ' RCReview.
        RCReview.Extension = CmboRefer.Text
    End Sub

    'Override background worker complete method inherited from RenneRio
    Public Overrides Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' Order matters here: the history is shown and highlights applied before History is
        ' disposed, and the tooltip loops run after disposal, so nothing below may use History.
        Show_History()
        SetHighlight() 'catches any controls which have had their Highlight value have been changed (RcCollection.ToolTipText is treated specially in order to preserve the readcode and comments stored in the collection)
        'Catches any controls with associated readcodes and assigns approproiate tooltip string.
        History.Dispose()

        Dim ctrl As RCvalue
        For Each ctrl In RcCollection
            ' Controls whose ReadCode equals "9N4Z." get no tooltip from the one-argument overload
            ' in this loop.
            If ctrl.ReadCode <> "9N4Z." Then
                'It's nice n simple
                ToolTipText(ctrl)
            End If
        Next

        'assign individually widened tooltips where required
        ToolTipText(RCDepend, 3, 20, LblDepend)
        ' These eight controls use the four-argument ToolTipText overload with their own label,
        ' and run after the loop, so for any of them also in RcCollection this call is the last to
        ' set the tooltip.
        ToolTipText(RCHIV, 3, 22, LblHIV)
        ToolTipText(RCHepC, 3, 23, LblHepC)
        ToolTipText(RCAntig, 3, 24, LblAntig)
        ToolTipText(RCPCR, 3, 25, LblPCR)
        ToolTipText(RCInjecting, 3, 8, LblInjecting)
        ToolTipText(RCPrescribing, 3, 19, LblPrescribing)
        ToolTipText(RCReferral, 3, 13, LblReferral)

        ' Combo controls are held in ComboCollection, apart from RcCollection, so they need their
        ' own pass; none are skipped.
        Dim CC As RcCombo
        For Each CC In ComboCollection
            ToolTipText(CC)
        Next

    End Sub

    Private Sub CmboContract1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmboContract1.SelectedIndexChanged, CmboContract2.SelectedIndexChanged
        If Not FormLoaded Then Exit Sub

        ' The two lines are exact complements: RCContract is 1 while either contract combo has
        ' text and 0 only when both are empty, e.g. clearing CmboContract1 while CmboContract2
        ' still has text leaves it at 1.
        If CmboContract1.Text <> "" Or CmboContract2.Text <> "" Then RCContract.Value = 1
        If CmboContract1.Text = "" And CmboContract2.Text = "" Then RCContract.Value = 0
    End Sub

    ''' <summary>
    ''' BtnImm and BtnNewPat both lead here.
    ''' </summary>
    Private Sub BtnImm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImm.Click, BtnNewPat.Click
        ' Removing every tab page and adding back only TabPage8 leaves that page as the only one
        ' shown; the notes box is then loaded from the StrRtfNewPat resource.
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(TabPage8)
        RTFnotes.Rtf = My.Resources.StrRtfNewPat
    End Sub

    ''' <summary>
    ''' Setting the value marks it Pass and, only when GridArray3(12, 1) is empty and RCReview is
    ''' still 0, marks RCReview and RCReferral Fail.
    ''' </summary>
    Private Sub RCChronicHepB_ValueChange() Handles RCChronicHepB.ValueChange
        If Not FormLoaded Then Exit Sub

        If RCChronicHepB.Value = 1 Then
            GetStatus(RCChronicHepB, LblDefault)
            ChangeStatus("Pass", RCChronicHepB, LblDefault)

            ' An entry in GridArray3(12, 1) leaves review and referral untouched.
            If GridArray3(12, 1) = "" Then
                If RCReview.Value = 0 Then
                    GetStatus(RCReview, LblDefault)
                    ChangeStatus("Fail", RCReview, LblDefault)

                    GetStatus(RCReferral, LblDefault)
                    ChangeStatus("Fail", RCReferral, LblDefault)
                End If
            End If
        End If

        If RCChronicHepB.Value = 0 Then
            ChangeStatus("Back", RCChronicHepB, LblDefault)

            ' When the value is cleared, both conditions are tested again as they stand now rather
            ' than remembered from when it was set; the antigen handler keeps DoAntig for that
            ' purpose instead.
            If GridArray3(12, 1) = "" Then
                If RCReview.Value = 0 Then
                    ChangeStatus("Back", RCReview, LblDefault)
                    ChangeStatus("Back", RCReferral, LblDefault)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Setting the value marks it Pass and sets RCMeth and RCAmnesty to Unknown, but only those
    ''' still at 0; clearing it reverts each of them that is still at 0.
    ''' </summary>
    Private Sub RCNotIndicated_ValueChange() Handles RCNotIndicated.ValueChange
        If Not FormLoaded Then Exit Sub

        If RCNotIndicated.Value = 1 Then
            GetStatus(RCNotIndicated, LblDefault)
            ChangeStatus("Pass", RCNotIndicated, LblDefault)

            ' A ticked RCMeth keeps its own status, so the Unknown marker never hides a recorded
            ' answer.
            If RCMeth.Value = 0 Then
                GetStatus(RCMeth, LblDefault)
                ChangeStatus("Unknown", RCMeth, LblDefault)
            End If

            If RCAmnesty.Value = 0 Then
                GetStatus(RCAmnesty, LblDefault)
                ChangeStatus("Unknown", RCAmnesty, LblDefault)
            End If
        End If

        If RCNotIndicated.Value = 0 Then
            ChangeStatus("Back", RCNotIndicated, LblDefault)

            If RCMeth.Value = 0 Then
                ChangeStatus("Back", RCMeth, LblDefault)
            End If

            If RCAmnesty.Value = 0 Then
                ChangeStatus("Back", RCAmnesty, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' GetDefaultBrowser supplies the executable and the guidance address is passed as its
    ''' command-line argument.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        ' Any failure to start, wait on or focus the browser is swallowed, so a failed click shows
        ' nothing to the user.
        Try

            startinfo.Arguments = "http://www.referral-guidance.example/index.php?option=com_content&view=article&id=689:blood-borne-viruses&catid=87&Itemid=1415"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            ' WaitForInputIdle blocks until the browser's message loop is idle so that
            ' MainWindowHandle is set for SetForegroundWindow; it throws for a process with no
            ' user interface, which the Catch also absorbs.
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)

        Catch ex As Exception
            'unable to open
        Finally
            ' Dispose frees only this Process object's handle; the browser keeps running.
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same launch pattern as the previous link, for the children and families document.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try

            startinfo.Arguments = "http://www.docs-vendor.example/Trusts/Region/documentation/Getting_it_Right_for_Children_and_Families.pdf"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)

        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' True only after this handler set RCPCR to Fail on a negative antigen result, so clearing the
    ''' result reverts RCPCR only when this handler changed it.
    ''' </summary>
    Private AntigPCRChanged As Boolean = False

    ''' <summary>
    ''' Fires for either antigen control, so selecting one result can raise it twice as each
    ''' control's value changes.
    ''' </summary>
    Private Sub RCAntigNeg_ValueChange() Handles RCAntigNeg.ValueChange, RCAntigPos.ValueChange
        If Not FormLoaded Then Exit Sub

        'only want to look at Hep B serology result ONCE (this procedure fires off when either RCAntigNeg or RCAntigPos have a value of 1)
        If (RCAntigNeg.Value = 1 Or RCAntigPos.Value = 1) AndAlso Antigflag = False Then
            ' Each set of results is applied once: Antigflag is True after the first pass and
            ' returns to False only when both values are 0.
            GetStatus(RCAntig, LblDefault)
            ChangeStatus("Pass", RCAntig, LblDefault)

            ' The positive branch has priority, so if both controls read 1 the negative branch
            ' does not run.
            If RCAntigPos.Value = 1 Then
                'Hep B Surface Antigen positive
                'If they've already had PCR chronic check then don't touch the review and referral to Hep B antenatal card.
                If GridArray3(12, 1) = "" Then
                    If RCReview.Value = 0 Then
                        GetStatus(RCReview, LblDefault)
                        ChangeStatus("Fail", RCReview, LblDefault)

                        GetStatus(RCReferral, LblDefault)
                        ChangeStatus("Fail", RCReferral, LblDefault)
                    End If
                    ' DoAntig is set whenever GridArray3(12, 1) is empty, even if RCReview was
                    ' already 1 and nothing was failed; the revert below checks RCReview again
                    ' before acting.
                    DoAntig = True
                End If
            Else
                'Hep B Surface Antigen negative
                GetStatus(RCPCR, LblDefault)
                ' A negative antigen sets RCPCR to Fail and records it in AntigPCRChanged so that
                ' only this change is reverted later.
                ChangeStatus("Fail", RCPCR, LblDefault)
                AntigPCRChanged = True
            End If
            Antigflag = True
        End If

        ' Both at 0 means the result was removed; e.g. RCAntigPos set to 1 with GridArray3(12, 1)
        ' empty and RCReview 0 fails review and referral, and returning it to 0 reverts both and
        ' clears DoAntig and Antigflag.
        If RCAntigNeg.Value = 0 And RCAntigPos.Value = 0 Then
            ChangeStatus("Back", RCAntig, LblDefault)

            If DoAntig Then
                If RCReview.Value = 0 Then
                    ChangeStatus("Back", RCReview, LblDefault)
                    ChangeStatus("Back", RCReferral, LblDefault)
                End If
                DoAntig = False
            ElseIf AntigPCRChanged Then
                ChangeStatus("Back", RCPCR, LblDefault)
                AntigPCRChanged = False
            End If
            Antigflag = False
        End If
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the injecting equipment provision document.
    ''' </summary>
    Private Sub LinkIEP_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkIEP.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try

            startinfo.Arguments = "http://www.docs-vendor.example/Trusts/Region/documentation/injecting_equipment_provision%20.pdf"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' A form shown with ShowDialog is only hidden when closed, not disposed, so the explicit
    ''' Dispose releases it.
    ''' </summary>
    Private Sub BtnChristo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnChristo.Click
        Dim christoForm As New FrmChristo
        christoForm.ShowDialog()
        christoForm.Dispose() ' a dialog left to the finalizer crashes Mono as the program ends
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the care plan document.
    ''' </summary>
    Private Sub LinkRecoveryPlan_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkRecoveryPlan.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try

            startinfo.Arguments = "http://www.docs-vendor.example/Trusts/Region/documentation/CarePlan.pdf"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the bytes to a file of the given name in the user's temp folder, replacing any
    ''' existing one, and returns its full path, or "" when any step throws.
    ''' </summary>
    Function extractresource(ByVal filename As String, ByVal resource() As Byte) As String
        ' GetTempPath ends with a directory separator, so plain concatenation yields a full path.
        Dim resourcefilename As String = Path.GetTempPath() & filename

        Dim fs As FileStream

        Try
            ' The old file must go first because FileMode.CreateNew throws when the file already
            ' exists.
            If File.Exists(resourcefilename) = True Then File.Delete(resourcefilename)
            fs = New FileStream(resourcefilename, System.IO.FileMode.CreateNew)
            Dim i As Byte
            ' Bytes are written one at a time; a three-byte array makes three WriteByte calls and
            ' a three-byte file.
            For Each i In resource
                fs.WriteByte(i)
            Next
            ' Close flushes the stream's buffer so the file is complete before its path is
            ' returned.
            fs.Close()
        Catch ex As Exception
            'failed to extract resource
            Return ""
        End Try
        Return resourcefilename
    End Function

    ''' <summary>
    ''' Same launch pattern, for the referral help page.
    ''' </summary>
    Private Sub Linkrefhelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Linkrefhelp.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try

            startinfo.Arguments = "http://www.referral-guidance.example/index.php?option=com_content&view=article&id=895&itemid=1532"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the sexual health service's professionals page.
    ''' </summary>
    Private Sub LinkLSHProfessionals_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLSHProfessionals.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try

            startinfo.Arguments = "http://www.sexualhealth-service.example/Professionals/Pages/default.aspx"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same launch pattern for an external site; LinkCCard2 opens the same address.
    ''' </summary>
    Private Sub LinkCCard1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkCCard1.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try

            startinfo.Arguments = "http://www.ccard.org.uk/"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the safer sex wellbeing page.
    ''' </summary>
    Private Sub LinkLSHWellbeing_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLSHWellbeing.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try

            startinfo.Arguments = "http://www.sexualhealth-service.example/SexualHealthWellbeing/SaferSex/Pages/default.aspx"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the same address as LinkCCard1, so both must be changed together.
    ''' </summary>
    Private Sub LinkCCard2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkCCard2.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try

            startinfo.Arguments = "http://www.ccard.org.uk/"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the service's how-to-find-us page.
    ''' </summary>
    Private Sub LinkLSHHowtofindus_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLSHHowtofindus.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try

            startinfo.Arguments = "http://www.sexualhealth-service.example/Services/HowToFindUs/Pages/default.aspx"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the treatment agreement document.
    ''' </summary>
    Private Sub LinkTreatmentAgreement_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkTreatmentAgreement.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try

            startinfo.Arguments = "http://www.docs-vendor.example/Trusts/Region/documentation/TreatmentAgreement.pdf"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the document on keeping children away from alcohol and drugs at
    ''' home.
    ''' </summary>
    Private Sub LinkSafeStorageMeth_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSafeStorageMeth.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try
            startinfo.Arguments = "http://www.docs-vendor.example/Trusts/Region/documentation/KeepingChildrenSafeFromAlcoholAndDrugsInTheHome.pdf"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' WindowStyle is not set here, but Normal is also the ProcessStartInfo default, so the launch
    ''' behaves as in the other links.
    ''' </summary>
    Private Sub LinkDrugAmnesty_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDrugAmnesty.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        Try
            startinfo.Arguments = "http://www.docs-vendor.example/Trusts/Region/documentation/Amnesty.pdf"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the drug diary document.
    ''' </summary>
    Private Sub LinkDrugDiary_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDrugDiary.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try
            startinfo.Arguments = "http://www.docs-vendor.example/Trusts/Region/documentation/DrugDiary.pdf"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the contract document; its address names a fixed contract period.
    ''' </summary>
    Private Sub LinkNESContract_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkNESContract.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try
            startinfo.Arguments = "http://www.docs-vendor.example/Trusts/Region/documentation/slas/drugmisuse_NES_LES_Contract_2013-2014.pdf"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the advice document.
    ''' </summary>
    Private Sub LinkLSMRAdvice_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLSMRAdvice.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try
            startinfo.Arguments = "http://www.docs-vendor.example/Trusts/Region/documentation//SMR_advice.pdf"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the document linked to the FrmChristo dialog.
    ''' </summary>
    Private Sub LinkChristo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkChristo.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try
            startinfo.Arguments = "http://www.docs-vendor.example/Trusts/Region/documentation/Christo.pdf"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the family assessment form.
    ''' </summary>
    Private Sub LinkFamilyAssessment_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkFamilyAssessment.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try
            startinfo.Arguments = "http://www.docs-vendor.example/Trusts/Region/documentation/FamilyAssessForm.pdf"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the blood-borne virus proforma.
    ''' </summary>
    Private Sub LinkBBVProforma_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkBBVProforma.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try
            startinfo.Arguments = "http://www.docs-vendor.example/Trusts/Region/documentation/BBV.pdf"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the hepatitis C flowchart.
    ''' </summary>
    Private Sub LinkHepCFlowchart_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkHepCFlowchart.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try
            startinfo.Arguments = "http://www.docs-vendor.example/Trusts/Region/documentation/hepc_flowchart.pdf"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the hepatitis C testing and diagnosis document.
    ''' </summary>
    Private Sub LinkHepCTesting_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkHepCTesting.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try
            startinfo.Arguments = "http://www.docs-vendor.example/Trusts/Region/documentation/hepc_testing_diagnosis.pdf"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the hepatitis A and B immunisation guidance.
    ''' </summary>
    Private Sub LinkImmunisation_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkImmunisation.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try
            startinfo.Arguments = "http://www.docs-vendor.example/Trusts/Region/documentation/Guidance_for_Immunisation_Hapatitis_A%20_B.pdf"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Shows FrmPlan modally and disposes it after it closes, as with FrmChristo.
    ''' </summary>
    Private Sub BtnPlan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPlan.Click
        Dim planForm As New FrmPlan
        planForm.ShowDialog()
        planForm.Dispose() ' a dialog left to the finalizer crashes Mono as the program ends
    End Sub

    Private Sub BtnRegimeHist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRegimeHist.Click
        ' Show prescribing regime history grid
        Dim FrmHistGrid As New FrmHistGrid

        ' RegimeHist is added to HistArray just before the modal grid opens and HistArray is
        ' cleared after it closes, so the regime history is held there only while FrmHistGrid is
        ' showing.
        HistArray.Add(RegimeHist)
        FrmHistGrid.ShowDialog()
        FrmHistGrid.Dispose()
        ' Clear removes every entry, not just the one added above.
        HistArray.Clear()
    End Sub

    ''' <summary>
    ''' Same launch pattern, for the contraception leaflet.
    ''' </summary>
    Private Sub LinkLARCLeaflet_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLARCLeaflet.LinkClicked
        Dim myprocess As New Process
        Dim startinfo As New ProcessStartInfo(GetDefaultBrowser)

        startinfo.WindowStyle = ProcessWindowStyle.Normal
        Try
            startinfo.Arguments = "http://www.docs-vendor.example/Trusts/Region/documentation/LARC_Leaflet.pdf"
            myprocess.StartInfo = startinfo
            myprocess.Start()
            myprocess.WaitForInputIdle()
            SetForegroundWindow(myprocess.MainWindowHandle)
        Catch ex As Exception
            'unable to open
        Finally
            myprocess.Dispose()
        End Try
    End Sub

End Class
