' Drives the hepatitis and immunisation status rows of the drug misuse form from the tick values
' and read codes the user picks. It also builds the free-text extensions that are written when the
' form closes or its toolbar button is clicked. Each change handler does nothing until FormLoaded
' is true. Each one uses a shared latch (PCRflag, HepCflag, ImmAflag, ImmBflag) so that a target
' row is passed once while any of its triggers is set, and sent "Back" when its triggers clear.
' The closing and toolbar overrides run the same steps in the same order: offer a consultation
' prompt, reset unchanged drug rows, and then, only while saved is false, build the batch, regime
' and contract extensions before calling the base form.
Partial Public Class Drugmisuse
    Inherits RenneRio.FrmBlank

    ''' <summary>
    ''' RCPCR follows RCvalue21 and RCvalue26 together: it passes when either becomes 1 and goes
    ''' back only when both are 0. PCRflag stops a repeat pass, so ticking 21 and then 26 passes
    ''' RCPCR once.
    ''' </summary>
    Private Sub RCvalue21_ValueChange() Handles RCvalue21.ValueChange, RCvalue26.ValueChange
        If FormLoaded = True Then

            If RCvalue21.Value = 1 Or RCvalue26.Value = 1 Then
                If PCRflag = False Then
                    GetStatus(RCPCR, LblDefault)
                    ChangeStatus("Pass", RCPCR, LblDefault)
                    ' Only RCvalue26 can fail review and referral; RCvalue21 on its own only
                    ' passes RCPCR.
                    If RCvalue26.Value = 1 Then
                        'negative antibodies
                        If GridArray3(12, 1) = "" Then
                            'not yet done PCR
                            If RCReview.Value = 0 Then
                                ' Review and referral are failed only while review is still 0, so
                                ' a review value the user already chose is left as it is.
                                GetStatus(RCReview, LblDefault)
                                ChangeStatus("Fail", RCReview, LblDefault)
                                GetStatus(RCReferral, LblDefault)
                                ChangeStatus("Fail", RCReferral, LblDefault)
                            End If
                            ' DoPCR records that this handler failed review and referral, so the
                            ' clearing branch below knows it may send them back.
                            DoPCR = True
                        End If
                    End If
                    PCRflag = True
                End If
            End If

            ' After both triggers clear, PCRflag resets so a later tick passes RCPCR again.
            If RCvalue21.Value = 0 And RCvalue26.Value = 0 Then
                ChangeStatus("Back", RCPCR, LblDefault)
                If DoPCR = True Then
                    ' Review and referral are reverted only if this handler failed them (DoPCR)
                    ' and review is still 0.
                    If RCReview.Value = 0 Then
                        ChangeStatus("Back", RCReview, LblDefault)
                        ChangeStatus("Back", RCReferral, LblDefault)
                    End If
                    DoPCR = False
                End If
                PCRflag = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' RCHepC passes when any of RCvalue22, 24 or 27 becomes 1 and goes back only when all three
    ''' are 0. HepCflag stops repeats while any of them stays set.
    ''' </summary>
    Private Sub RCvalue22_ValueChange() Handles RCvalue22.ValueChange, RCvalue24.ValueChange, RCvalue27.ValueChange
        If FormLoaded = True Then
            If RCvalue22.Value = 1 Or RCvalue24.Value = 1 Or RCvalue27.Value = 1 Then
                If HepCflag = False Then
                    GetStatus(RCHepC, LblDefault)
                    ChangeStatus("Pass", RCHepC, LblDefault)
                    HepCflag = True
                    ' RCAntig is failed only when RCvalue22 is the trigger that first sets
                    ' HepCflag. If 24 is ticked first and 22 later, the latch is already set and
                    ' RCAntig is left alone.
                    If RCvalue22.Value = 1 Then
                        GetStatus(Me.RCAntig, LblDefault)
                        ChangeStatus("Fail", RCAntig, LblDefault)
                    End If
                End If
            End If

            If RCvalue22.Value = 0 And RCvalue24.Value = 0 And RCvalue27.Value = 0 Then
                ChangeStatus("Back", RCHepC, LblDefault)
                HepCflag = False
                ' On clearing, RCAntig is set to "Unknown" rather than sent back, and only while
                ' DoAntig is false; DoAntig is not set by these handlers.
                If DoAntig = False Then
                    ChangeStatus("Unknown", RCAntig, LblDefault)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The Hep A immunisation row RcCHepA is shared by RCvalue30, RCPrevHepA and a chosen RcCHepA
    ''' code through ImmAflag, so whichever comes first passes it and later ones do not repeat the
    ''' pass.
    ''' </summary>
    Private Sub RCvalue30_ValueChange() Handles RCvalue30.ValueChange
        If FormLoaded = True Then
            If RCvalue30.Value = 1 Then
                If ImmAflag = False Then
                    GetStatus(RcCHepA, LblDefault)
                    ChangeStatus("Pass", RcCHepA, LblDefault)
                    ImmAflag = True
                End If
            End If

            ' The revert test looks only at RCvalue30 and the chosen read code.
            If RCvalue30.Value = 0 And RcCHepA.ReadCode = "" Then
                ChangeStatus("Back", RcCHepA, LblDefault)
                ImmAflag = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hep B works like Hep A: RCvalue25, RCPrevHepB and a RcCHepB code share ImmBflag.
    ''' </summary>
    Private Sub RCvalue25_ValueChange() Handles RCvalue25.ValueChange
        If FormLoaded = True Then

            If RCvalue25.Value = 1 Then
                If ImmBflag = False Then
                    GetStatus(RcCHepB, LblDefault)
                    ChangeStatus("Pass", RcCHepB, LblDefault)
                    ImmBflag = True
                End If
            End If

            ' The revert test looks only at RCvalue25 and the chosen read code.
            If RCvalue25.Value = 0 And RcCHepB.ReadCode = "" Then
                ChangeStatus("Back", RcCHepB, LblDefault)
                ImmBflag = False
            End If
        End If
    End Sub

    Private Sub RCPrevHepA_ValueChange() Handles RCPrevHepA.ValueChange
        If FormLoaded = True Then
            ' A previous infection, like a declined immunisation, settles the immunisation row.
            If RCPrevHepA.Value = 1 Then
                If ImmAflag = False Then
                    GetStatus(RcCHepA, LblDefault)
                    ChangeStatus("Pass", RcCHepA, LblDefault)
                    ImmAflag = True
                End If
            End If

            ' The revert test looks only at this box and the chosen read code; RCvalue30 is not
            ' part of it.
            If RCPrevHepA.Value = 0 And RcCHepA.ReadCode = "" Then
                ChangeStatus("Back", RcCHepA, LblDefault)
                ImmAflag = False
            End If
        End If
    End Sub

    Private Sub RCPrevHepB_ValueChange() Handles RCPrevHepB.ValueChange
        If FormLoaded = True Then
            ' A previous infection, like a declined immunisation, settles the immunisation row.
            If RCPrevHepB.Value = 1 Then
                If ImmBflag = False Then
                    GetStatus(RcCHepB, LblDefault)
                    ChangeStatus("Pass", RcCHepB, LblDefault)
                    ImmBflag = True
                End If
            End If

            ' The revert test looks only at this box and the chosen read code; RCvalue25 is not
            ' part of it.
            If RCPrevHepB.Value = 0 And RcCHepB.ReadCode = "" Then
                ChangeStatus("Back", RcCHepB, LblDefault)
                ImmBflag = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Choosing a Hep A code passes the row like the tick boxes do. Clearing the code reverts the
    ''' row only while RCvalue30 is also 0.
    ''' </summary>
    Private Sub RcCHepA_SelectedIndexChanged() Handles RcCHepA.SelectedIndexChanged
        If FormLoaded = True Then
            If RcCHepA.ReadCode <> "" Then
                If ImmAflag = False Then
                    GetStatus(RcCHepA, LblDefault)
                    ChangeStatus("Pass", RcCHepA, LblDefault)
                    ImmAflag = True
                End If
            End If

            If RcCHepA.ReadCode = "" And RCvalue30.Value = 0 Then
                ChangeStatus("Back", RcCHepA, LblDefault)
                ImmAflag = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clearing the Hep B code reverts the row only while RCvalue25 is also 0.
    ''' </summary>
    Private Sub RcCHepB_SelectedIndexChanged() Handles RcCHepB.SelectedIndexChanged
        If FormLoaded = True Then
            If RcCHepB.ReadCode <> "" Then
                If ImmBflag = False Then
                    GetStatus(RcCHepB, LblDefault)
                    ChangeStatus("Pass", RcCHepB, LblDefault)
                    ImmBflag = True
                End If
            End If

            If RcCHepB.ReadCode = "" And RCvalue25.Value = 0 Then
                ChangeStatus("Back", RcCHepB, LblDefault)
                ImmBflag = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' A combined A+B code passes its own row and sets both single rows to "Unknown"; clearing it
    ''' sends all three back. ImmAflag and ImmBflag are not changed here.
    ''' </summary>
    Private Sub RcCHepAB_SelectedIndexChanged() Handles RcCHepAB.SelectedIndexChanged
        If FormLoaded = True Then
            If RcCHepAB.ReadCode <> "" Then
                GetStatus(RcCHepAB, LblDefault)
                ChangeStatus("Pass", RcCHepAB, LblDefault)

                GetStatus(RcCHepA, LblDefault)
                ChangeStatus("Unknown", RcCHepA, LblDefault)

                GetStatus(RcCHepB, LblDefault)
                ChangeStatus("Unknown", RcCHepB, LblDefault)
            End If

            If RcCHepAB.ReadCode = "" Then
                ChangeStatus("Back", RcCHepAB, LblDefault)
                ChangeStatus("Back", RcCHepA, LblDefault)
                ChangeStatus("Back", RcCHepB, LblDefault)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the save steps on close and then calls the base closing code. ToolStripButton6_Click
    ''' repeats the same steps, and the saved flag means the extensions are built only once,
    ''' whichever path runs first.
    ''' </summary>
    Public Overrides Sub FrmBlank_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        Dim RcCheck As RenneRio.RCvalue
        Dim Value As Boolean = False
        Dim Combocheck As RenneRio.RcCombo
        Dim Combovalue As Boolean = False
        Dim RConsult As Boolean
        Dim ClinicalN As Boolean = False
        'checks for consultation prompt
        RConsult = False
        ' RcCollection and ComboCollection are read through the FrmBlank class. Any value control
        ' set to 1, or any combo with text, counts as recorded data.
        For Each RcCheck In RenneRio.FrmBlank.RcCollection
            If RcCheck.Value = 1 Then Value = True
        Next

        If RCConsult.Value = 1 Then RConsult = True

        For Each Combocheck In RenneRio.FrmBlank.ComboCollection
            If Combocheck.Text <> "" Then Combovalue = True
        Next

        ' Clinical notes count as recorded data only on GPASS.
        If RenneRio.Main.ClinicalSystem = Systems.GPASS Then
            If ClinicalNotes.Text <> "" Then ClinicalN = True
        End If
        ' The prompt appears only when data is recorded and no consultation is ticked yet.
        ' Answering Yes ticks RCConsult before the base code runs.
        If (Value = True Or Combovalue = True Or ClinicalN = True) And RConsult = False Then
            If MsgBox("Data has been recorded on these screens" & vbCrLf & "Do you wish to record a drug misuse consultation?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Drug Misuse Consultation") = MsgBoxResult.Yes Then
                Me.RCConsult.Value = 1
            End If
        End If

        ' A drug row the user never changed is reset to index 0 of its start combo. This runs on
        ' every close, even after saved is true.
        If Drug1Changed = False Then
            Me.RcCStart1.ComboBox1.SelectedIndex = 0
            Drug1Changed = False
        End If

        If Drug2Changed = False Then
            Me.RcCStart2.ComboBox1.SelectedIndex = 0
            Drug2Changed = False
        End If

        ' Each extension below is prefixed onto the existing one, so without the saved guard a
        ' second run would put the batch text in front again.
        If saved = False Then
            'print captures for Drug dependence treatment
            ABatch = ""
            AManufacturer = ""
            ' Batch text is built only when a Hep A code is chosen. With batch AB1 and a checked
            ' manufacturer tag M, the extension becomes "(Batch no: AB1 M) " followed by the old
            ' extension. A manufacturer with no batch adds nothing. If more than one radio button
            ' were checked, the last one tested wins.
            If RcCHepA.ReadCode <> "" Then
                If TextBox1.Text <> "" Then ABatch = "Batch no: " & TextBox1.Text
                If RadioButton1.Checked = True Then AManufacturer = RadioButton1.Tag
                If RadioButton2.Checked = True Then AManufacturer = RadioButton2.Tag
                If RadioButton3.Checked = True Then AManufacturer = RadioButton3.Tag
                If AManufacturer <> "" And ABatch <> "" Then ABatch = ABatch & " " & AManufacturer
                If ABatch <> "" Then RcCHepA.Extension = "(" & ABatch & ") " & RcCHepA.Extension
            End If

            BBatch = ""
            BManufacturer = ""
            ' Hep B uses TextBox2 and RadioButton4/5 in the same way.
            If RcCHepB.ReadCode <> "" Then
                If TextBox2.Text <> "" Then BBatch = "Batch no: " & TextBox2.Text
                If RadioButton4.Checked = True Then BManufacturer = RadioButton4.Tag
                If RadioButton5.Checked = True Then BManufacturer = RadioButton5.Tag
                If BManufacturer <> "" And BBatch <> "" Then BBatch = BBatch & " " & BManufacturer
                If BBatch <> "" Then RcCHepB.Extension = "(" & BBatch & ") " & RcCHepB.Extension
            End If

            ABBatch = ""
            ABManufacturer = ""
            ' The combined code uses TextBox3 and has only RadioButton6 as a manufacturer choice.
            If RcCHepAB.ReadCode <> "" Then
                If TextBox3.Text <> "" Then ABBatch = "Batch no: " & TextBox3.Text
                If RadioButton6.Checked = True Then ABManufacturer = RadioButton6.Tag
                If ABManufacturer <> "" And ABBatch <> "" Then ABBatch = ABBatch & " " & ABManufacturer
                If ABBatch <> "" Then RcCHepAB.Extension = "(" & ABBatch & ") " & RcCHepAB.Extension
            End If

            ' A regime is written only for a changed drug row that has a start code. Without a
            ' start code, control jumps straight to the drug 2 block.
            If Drug1Changed = True Then
                If RcCStart1.ReadCode = "" Then GoTo 10
                Me.Regime1 = ""
                If CmboDrug1.Text <> "" And CmboDrug1.Text <> "Other" Then
                    ' For example, CText "S", drug "D", dose "10" and frequency "weekly" give "S
                    ' D; 10 Daily; Dispensed weekly".
                    Me.Regime1 = RcCStart1.CText & " " & CmboDrug1.Text & "; " & TxtDose1.Text & " Daily; Dispensed " & ComboFreq1.Text
                    RcCStart1.Extension = Me.Regime1
                End If
                ' And binds tighter than Or, so this runs for "Other", or for an empty combo with
                ' TxtOther1 filled. The free text then takes the drug name's place.
                If CmboDrug1.Text = "Other" Or CmboDrug1.Text = "" And TxtOther1.Text <> "" Then
                    Me.Regime1 = RcCStart1.CText & " " & TxtOther1.Text & "; " & TxtDose1.Text & " Daily; Dispensed " & ComboFreq1.Text
                    RcCStart1.Extension = Me.Regime1
                End If
            End If

10:         If Drug2Changed = True Then
                ' Without a start code, control jumps past drug 2 to the contract block.
                If RcCStart2.ReadCode = "" Then GoTo 20
                Me.Regime2 = ""
                If CmboDrug2.Text <> "" And CmboDrug2.Text <> "Other" Then
                    Me.Regime2 = RcCStart2.CText & " " & CmboDrug2.Text & "; " & TxtDose2.Text & " Daily; Dispensed " & ComboFreq2.Text
                    RcCStart2.Extension = Me.Regime2
                End If
                If CmboDrug2.Text = "Other" Or CmboDrug2.Text = "" And TxtOther2.Text <> "" Then
                    ' An empty drug 2 combo with free text is switched to show "Other" here.
                    CmboDrug2.Text = "Other"
                    Me.Regime2 = RcCStart2.CText & " " & TxtOther2.Text & "; " & TxtDose2.Text & " Daily; Dispensed " & ComboFreq2.Text
                    RcCStart2.Extension = Me.Regime2
                End If
            End If

20:         If RCContract.Value = 1 Then
                ' The contract extension names one or two parties: GPASS reads them from combos,
                ' VISION from text boxes. If only the second party is filled, or neither, the
                ' extension is left as it was.
                If RenneRio.Main.ClinicalSystem = Systems.GPASS Then
                    If Me.CmboContract1.Text <> "" And Me.CmboContract2.Text <> "" Then
                        RCContract.Extension = ("Contract agreed with " & CmboContract1.Text & " & " & CmboContract2.Text)
                    End If
                    If Me.CmboContract1.Text <> "" And Me.CmboContract2.Text = "" Then
                        RCContract.Extension = ("Contract agreed with " & CmboContract1.Text)
                    End If
                End If

                If RenneRio.Main.ClinicalSystem = Systems.VISION Then
                    If Me.TxtContract1.Text <> "" And Me.TxtContract2.Text <> "" Then
                        RCContract.Extension = ("Contract agreed with " & TxtContract1.Text & " & " & TxtContract2.Text)
                    End If
                    If Me.TxtContract1.Text <> "" And Me.TxtContract2.Text = "" Then
                        RCContract.Extension = ("Contract agreed with " & TxtContract1.Text)
                    End If
                End If
            End If

            ' Set only after every extension is built, so a later close or toolbar click goes only
            ' through the prompt, the combo reset and the base call.
            saved = True

        End If
        ' The base closing code runs after the extensions are in place.
        MyBase.FrmBlank_FormClosing(sender, e)
    End Sub

    ''' <summary>
    ''' Same steps as FrmBlank_FormClosing, run before the base toolbar handler. Because both share
    ''' saved, clicking this and then closing builds the extensions once.
    ''' </summary>
    Public Overrides Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim RcCheck As RenneRio.RCvalue
        Dim Value As Boolean = False
        Dim Combocheck As RenneRio.RcCombo
        Dim Combovalue As Boolean = False
        Dim RConsult As Boolean
        Dim ClinicalN As Boolean = False
        'checks for consultation prompt
        RConsult = False
        For Each RcCheck In RenneRio.FrmBlank.RcCollection
            If RcCheck.Value = 1 Then Value = True
        Next

        If RCConsult.Value = 1 Then RConsult = True

        For Each Combocheck In RenneRio.FrmBlank.ComboCollection
            If Combocheck.Text <> "" Then Combovalue = True
        Next

        If RenneRio.Main.ClinicalSystem = Systems.GPASS Then
            If ClinicalNotes.Text <> "" Then ClinicalN = True
        End If
        ' RCConsult is read before the prompt, so a consultation that is already ticked suppresses
        ' it.
        If (Value = True Or Combovalue = True Or ClinicalN = True) And RConsult = False Then
            If MsgBox("Data has been recorded on these screens" & vbCrLf & "Do you wish to record a drug misuse consultation?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Drug Misuse Consultation") = MsgBoxResult.Yes Then
                Me.RCConsult.Value = 1
            End If
        End If

        ' Unchanged drug rows are reset here on every click, whether or not saved is set.
        If Drug1Changed = False Then
            Me.RcCStart1.ComboBox1.SelectedIndex = 0
            Drug1Changed = False
        End If

        If Drug2Changed = False Then
            Me.RcCStart2.ComboBox1.SelectedIndex = 0
            Drug2Changed = False
        End If

        ' Once either this handler or the closing override has run this block, neither one
        ' prefixes batch or regime text again.
        If saved = False Then
            'print captures for Drug dependence treatment
            ABatch = ""
            AManufacturer = ""
            If RcCHepA.ReadCode <> "" Then
                If TextBox1.Text <> "" Then ABatch = "Batch no: " & TextBox1.Text
                If RadioButton1.Checked = True Then AManufacturer = RadioButton1.Tag
                If RadioButton2.Checked = True Then AManufacturer = RadioButton2.Tag
                If RadioButton3.Checked = True Then AManufacturer = RadioButton3.Tag
                If AManufacturer <> "" And ABatch <> "" Then ABatch = ABatch & " " & AManufacturer
                If ABatch <> "" Then RcCHepA.Extension = "(" & ABatch & ") " & RcCHepA.Extension
            End If

            BBatch = ""
            BManufacturer = ""
            If RcCHepB.ReadCode <> "" Then
                If TextBox2.Text <> "" Then BBatch = "Batch no: " & TextBox2.Text
                If RadioButton4.Checked = True Then BManufacturer = RadioButton4.Tag
                If RadioButton5.Checked = True Then BManufacturer = RadioButton5.Tag
                If BManufacturer <> "" And BBatch <> "" Then BBatch = BBatch & " " & BManufacturer
                If BBatch <> "" Then RcCHepB.Extension = "(" & BBatch & ") " & RcCHepB.Extension
            End If

            ABBatch = ""
            ABManufacturer = ""
            If RcCHepAB.ReadCode <> "" Then
                If TextBox3.Text <> "" Then ABBatch = "Batch no: " & TextBox3.Text
                If RadioButton6.Checked = True Then ABManufacturer = RadioButton6.Tag
                If ABManufacturer <> "" And ABBatch <> "" Then ABBatch = ABBatch & " " & ABManufacturer
                If ABBatch <> "" Then RcCHepAB.Extension = "(" & ABBatch & ") " & RcCHepAB.Extension
            End If

            If Drug1Changed = True Then
                If RcCStart1.ReadCode = "" Then GoTo 10
                Me.Regime1 = ""
                If CmboDrug1.Text <> "" And CmboDrug1.Text <> "Other" Then
                    Me.Regime1 = RcCStart1.CText & " " & CmboDrug1.Text & "; " & TxtDose1.Text & " Daily; Dispensed " & ComboFreq1.Text
                    RcCStart1.Extension = Me.Regime1
                End If
                If CmboDrug1.Text = "Other" Or CmboDrug1.Text = "" And TxtOther1.Text <> "" Then
                    Me.Regime1 = RcCStart1.CText & " " & TxtOther1.Text & "; " & TxtDose1.Text & " Daily; Dispensed " & ComboFreq1.Text
                    RcCStart1.Extension = Me.Regime1
                End If
            End If

10:         If Drug2Changed = True Then
                If RcCStart2.ReadCode = "" Then GoTo 20
                Me.Regime2 = ""
                If CmboDrug2.Text <> "" And CmboDrug2.Text <> "Other" Then
                    Me.Regime2 = RcCStart2.CText & " " & CmboDrug2.Text & "; " & TxtDose2.Text & " Daily; Dispensed " & ComboFreq2.Text
                    RcCStart2.Extension = Me.Regime2
                End If
                ' For example, CText "S", free text "X", dose "5" and frequency "daily" give "S X;
                ' 5 Daily; Dispensed daily".
                If CmboDrug2.Text = "Other" Or CmboDrug2.Text = "" And TxtOther2.Text <> "" Then
                    CmboDrug2.Text = "Other"
                    Me.Regime2 = RcCStart2.CText & " " & TxtOther2.Text & "; " & TxtDose2.Text & " Daily; Dispensed " & ComboFreq2.Text
                    RcCStart2.Extension = Me.Regime2
                End If
            End If

20:         If RCContract.Value = 1 Then
                If RenneRio.Main.ClinicalSystem = Systems.GPASS Then
                    If Me.CmboContract1.Text <> "" And Me.CmboContract2.Text <> "" Then
                        RCContract.Extension = ("Contract agreed with " & CmboContract1.Text & " & " & CmboContract2.Text)
                    End If
                    If Me.CmboContract1.Text <> "" And Me.CmboContract2.Text = "" Then
                        RCContract.Extension = ("Contract agreed with " & CmboContract1.Text)
                    End If
                End If

                ' On VISION, only TxtContract1 and TxtContract2 are read; the GPASS combos are
                ' ignored.
                If RenneRio.Main.ClinicalSystem = Systems.VISION Then
                    If Me.TxtContract1.Text <> "" And Me.TxtContract2.Text <> "" Then
                        RCContract.Extension = ("Contract agreed with " & TxtContract1.Text & " & " & TxtContract2.Text)
                    End If
                    If Me.TxtContract1.Text <> "" And Me.TxtContract2.Text = "" Then
                        RCContract.Extension = ("Contract agreed with " & TxtContract1.Text)
                    End If
                End If
            End If

            saved = True

        End If
        ' The base toolbar handling follows once the extensions are set.
        MyBase.ToolStripButton6_Click(sender, e)
    End Sub
End Class
