Imports System.IO
Imports RenneRio
Imports Xunit

''' <summary>
''' The drug misuse template, opened as the program opens it (its default instance, which the
''' Christo and recovery plan dialogs write back to) on the stand-in patient who has no history of
''' their own (patient 2), with the history each test gives it.
''' </summary>
Public Class DrugMisuseTests
    Implements IDisposable

    ''' <summary>
    ''' Open sets this from the form's default instance, so it holds whatever My.Forms returns at
    ''' that moment. Dispose closes it, and the next access to the default instance then builds a
    ''' fresh form.
    ''' </summary>
    Private Template As Drugmisuse
    ''' <summary>
    ''' This is the path returned by UseVision(2). The save test reads it back as the message the
    ''' template filed.
    ''' </summary>
    Private ReadOnly Filed As String

    Public Sub New()
        ' Only the patient is chosen here. No form opens until a test calls Open, so each test can
        ' add its own history before the template loads.
        Filed = UseVision(2)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The guard means nothing is closed when a test never opened the template or it is already
        ' disposed. Open also calls this, so each opening starts from a new form.
        If Template IsNot Nothing AndAlso Not Template.IsDisposed Then Answering(Sub() Template.Close())
    End Sub

    Private Sub Open(Optional ByVal History As Action = Nothing)
        Dispose()
        ' The previous instance has just been closed, so reading the default instance makes
        ' My.Forms create a new Drugmisuse. No ticks, marks or boxes carry over between two Opens
        ' in one test.
        Answering(Sub() Template = Global.cyvovo.My.MyProject.Forms.Drugmisuse)
        ' This runs after the form is created but before it is loaded, so the rows it adds are in
        ' place when the template builds its summary grid.
        If History IsNot Nothing Then History()
        Answering(Sub() ShowLoaded(Template))
    End Sub

    Private Sub Entry(ByVal Day As Date, ByVal Code As String, ByVal Description As String, Optional ByVal Extension As String = "")
        ' The one day serves as both dates. The row is tagged "2", the same number the constructor
        ' passes to UseVision.
        Template.AddHistoryRow(Day, Day, Description, Extension, Code, "2")
    End Sub

    Private Sub Regimes()
        ' Two regimes share the newest day and one is older. The load test expects both newest
        ' ones in the boxes, and the regime history test expects all three.
        Entry(#10/5/2026#, "8BA9.", "Detoxification dependence drug", "Adjusted Methadone; 60ml Daily; Dispensed Daily")
        Entry(#10/5/2026#, "8BA9.", "Detoxification dependence drug", "Unchanged Diazepam; 10mg Daily; Dispensed Weekly")
        Entry(#1/15/2026#, "8BA9.", "Detoxification dependence drug", "Started Methadone; 40ml Daily; Dispensed Daily")
    End Sub

    ''' <summary>
    ''' The mark an item shows: "Pass" (green), "Fail" (red), "Unknown" (yellow) or "" (none).
    ''' </summary>
    Private Shared Function Mark(ByVal Item As Object) As String
        ' Item is late bound, so any control with an LblStatus label can be passed. The colour is
        ' always read from the pixel at (7, 7) of that label's image.
        Dim Image As Bitmap = Item.LblStatus.Image
        ' A missing image or a fully transparent pixel counts as no mark at all.
        If Image Is Nothing OrElse Image.GetPixel(7, 7).A = 0 Then Return ""
        Dim Colour As Color = Image.GetPixel(7, 7)
        ' Yellow is tested first because it is high in both red and green. For example, (255, 255,
        ' 0) gives "Unknown". (0, 128, 0) fails this test and gives "Pass" below. (255, 0, 0)
        ' falls through to "Fail".
        If Colour.R > 200 And Colour.G > 150 Then Return "Unknown"
        If Colour.G > Colour.R Then Return "Pass"
        Return "Fail"
    End Function

    ''' <summary>
    ''' Ticks or unticks an item as a person's click does (setting Value in code raises its
    ''' ValueChange twice).
    ''' </summary>
    Private Shared Sub Click(ByVal Item As RCvalue, ByVal Ticked As Boolean)
        ' Setting the check box lets the item's own change handling run as it does for a real
        ' click.
        Item.Check1.Checked = Ticked
    End Sub

    <Fact>
    Public Sub ChecklistShowsTheHistory()
        Open(Sub()
                 Entry(#1/15/2026#, "9k50.", "Drug misuse - enh serv complet")
                 Entry(#3/1/2026#, "9k5..", "Drug misuse - enhan serv admin")
                 Entry(#3/1/2026#, "13cJ.", "Previously injecting drug user")
                 ' The extension is split at the ampersand into the two contract boxes checked
                 ' further down.
                 Entry(#3/1/2026#, "8BIu.", "Compliance issues discussed with patient", "Contract agreed with Dr Ellen Morgan & Nurse Carys Hughes")
                 Entry(#3/1/2026#, "13IX.", "Child lives with parent")
                 Entry(#6/1/2026#, "A707X", "Chronic viral hepatitis C")
                 Entry(#10/5/2026#, "9kR..", "Chronic hep annual review", "Declined")
                 Entry(#5/1/2024#, "8B3U.", "Medication review due")
                 Entry(#3/1/2026#, "65F6.", "Hepatitis B booster")
             End Sub)
        ' The grid indexer takes the column first, then the row. Column 1 names the item, column 2
        ' holds the date and column 3 the result.
        Dim Grid As DataGridView = Template.HistGridX
        Assert.Equal(30, Grid.Rows.Count)
        ' The administration entry is later than the completion entry, so the service reads as on.
        ' Row 2 carries the administration day.
        Assert.Equal("Drug misuse - NES commenced (On)", Grid(1, 2).Value)
        Assert.Equal(#3/1/2026#.ToShortDateString, Grid(2, 2).Value)
        Assert.Equal("Hepatitis B booster", Grid(3, 5).Value)
        Assert.Equal("Previously injecting drug user", Grid(3, 7).Value)
        ' The hepatitis C entry shows in the result column with its own recording date joined to
        ' the text.
        Assert.Equal("Chronic viral hepatitis C recorded on " & #6/1/2026#.ToShortDateString, Grid(3, 10).Value)
        ' The review's extension is read back as the referral status at that review.
        Assert.Equal("", Grid(3, 11).Value)
        Assert.Equal("Declined", Grid(3, 12).Value)
        Assert.Equal("Child / children lives with patient", Grid(3, 20).Value)
        Assert.Equal(Color.Red, Grid(3, 20).Style.ForeColor)
        ' Each contract box gets one side of the split extension, with the surrounding spaces
        ' dropped.
        Assert.Equal("Dr Ellen Morgan", Template.TxtContract1.Text)
        Assert.Equal("Nurse Carys Hughes", Template.TxtContract2.Text)
        ' On the enhanced service (started after the last stop), even an old review due is ticked off.
        Assert.Equal("Pass", Mark(Template.RCMedReview))
        ' This time the completion is later than the administration, so the service is off and the
        ' old review due no longer passes.
        Open(Sub()
                 Entry(#3/1/2026#, "9k5..", "Drug misuse - enhan serv admin")
                 Entry(#6/1/2026#, "9k50.", "Drug misuse - enh serv complet")
                 Entry(#5/1/2024#, "8B3U.", "Medication review due")
             End Sub)
        Assert.Equal("Fail", Mark(Template.RCMedReview))
        ' This history has no chronic infection entry, so row 10 falls back to the no-record text.
        Assert.Equal("No record of HIV OR chronic infection", Template.HistGridX(3, 10).Value)
    End Sub

    <Fact>
    Public Sub TreeRowsAndBackMoveBetweenPages()
        ' No history is added, because this test checks navigation only.
        Open()
        ' Back with no screen chosen yet returns to the summary.
        ClickNode(Template, "ES")
        Template.HistGridX.Select()
        Template.BtnNewPat.PerformClick()
        Template.BtnBack.PerformClick()
        ' The tab control holds one page at a time, so TabPages(0) is the page on show.
        Assert.Same(Template.TabPage2, Template.TabControl1.TabPages(0))
        ClickNode(Template, "Immunisations")
        Template.BtnImm.PerformClick()
        Assert.Same(Template.TabPage8, Template.TabControl1.TabPages(0))
        Template.BtnBack.Select()
        ' Back is given focus before the click, as a user's click would give it. From the
        ' immunisation page it returns to TabPage7, not to the summary.
        Template.BtnBack.PerformClick()
        Assert.Same(Template.TabPage7, Template.TabControl1.TabPages(0))
        ' A summary row opens its page while the grid has the focus.
        ClickNode(Template, "Root")
        Template.HistGridX.Select()
        ' Column 1, row 15 is the item cell of the summary row that leads to TabPage5. The event
        ' is raised while the grid holds the focus.
        Raise(Template.HistGridX, "OnCellContentClick", New DataGridViewCellEventArgs(1, 15))
        Assert.Equal(1, Template.TabControl1.TabPages.Count)
        Assert.Same(Template.TabPage5, Template.TabControl1.TabPages(0))
        ' With TabPage5 shown, a change to the first date picker becomes RCSMR's start date.
        Template.DateTimePicker1.Value = #12/1/2026#
        Assert.Equal(#12/1/2026#, Template.RCSMR.StartDate)
    End Sub

    <Fact>
    Public Sub EnhancedServiceSweepFailsWhatIsOutstandingAndUntickingUndoesIt()
        Open()
        ' Ticking the service sweeps the enhanced-service items and marks each one that is still
        ' outstanding as failed.
        Click(Template.RCOnES, True)
        Assert.Equal("Fail", Mark(Template.RCAmnesty))
        Assert.Equal("Fail", Mark(Template.RCPlan))
        Assert.Equal("Fail", Mark(Template.RCDepend))
        Assert.Equal("Fail", Mark(Template.RcCHepA))
        ' While the service stays on, ticking an item passes it and unticking puts the fail back.
        Click(Template.RCAmnesty, True)
        Assert.Equal("Pass", Mark(Template.RCAmnesty))
        Click(Template.RCAmnesty, False)
        Assert.Equal("Fail", Mark(Template.RCAmnesty))
        ' Either dependent children answer settles the group and holds the other one off.
        Click(Template.RCNoDepend, True)
        Assert.Equal("Pass", Mark(Template.RCDepend))
        ' While one answer is ticked, the other is disabled. It is enabled again once the tick is
        ' removed.
        Assert.False(Template.RCYDepend.Enabled)
        Click(Template.RCNoDepend, False)
        Assert.Equal("Fail", Mark(Template.RCDepend))
        Assert.True(Template.RCYDepend.Enabled)
        Click(Template.RCPrevHepA, True)
        Assert.Equal("Pass", Mark(Template.RcCHepA))
        Click(Template.RCPrevHepA, False)
        Assert.Equal("Fail", Mark(Template.RcCHepA))
        ' Unticking the service takes away the marks the sweep set, so these items show no mark.
        Click(Template.RCOnES, False)
        Assert.Equal("", Mark(Template.RCAmnesty))
        Assert.Equal("", Mark(Template.RCPlan))
        Assert.Equal("", Mark(Template.RCDepend))
    End Sub

    <Fact>
    Public Sub DatesTickTheirItemsAndTheSmrResetDoesNot()
        Open()
        ' Choosing a date ticks the SMR item and makes that date its start date.
        Template.DateTimePicker2.Value = #11/2/2026#
        Assert.Equal(1S, Template.RCSMR.Value)
        Assert.Equal(#11/2/2026#, Template.RCSMR.StartDate)
        ' Unticking resets the picker to today. That reset must not tick the item again, as the
        ' value check after it shows.
        Click(Template.RCSMR, False)
        Assert.Equal(Today, Template.DateTimePicker2.Value.Date)
        Assert.Equal(0S, Template.RCSMR.Value)
        ' The medication review picker works the same way for its own item.
        Template.DTPickerMedReview.Value = #1/14/2027#
        Assert.Equal(1S, Template.RCMedReview.Value)
        Assert.Equal(#1/14/2027#, Template.RCMedReview.StartDate)
    End Sub

    <Fact>
    Public Sub ReferralChoiceMarksItAndGoesOnTheReview()
        Open()
        ' Index 2 marks the referral, ticks the review item and puts "Declined" on it as its
        ' extension. Index 0 takes both the mark and the extension away.
        Template.CmboRefer.SelectedIndex = 2
        Assert.Equal("Pass", Mark(Template.RCReferral))
        Assert.Equal(1S, Template.RCReview.Value)
        Assert.Equal("Declined", Template.RCReview.Extension)
        Template.CmboRefer.SelectedIndex = 0
        Assert.Equal("", Mark(Template.RCReferral))
        Assert.Equal("", Template.RCReview.Extension)
    End Sub

    <Fact>
    Public Sub RegimeHistoryListsEveryRegimeAndReview()
        Open(Sub()
                 Regimes()
                 ' This entry has no extension, so its row in the list ends in an empty second
                 ' part.
                 Entry(#12/4/2026#, "8B3U.", "Medication review due")
             End Sub)
        ClickNode(Template, "Monitoring")
        Dim Rows As New List(Of String)
        ' A Windows Forms timer ticks only while a message loop runs. The rows are therefore read
        ' while the button's click is still running the dialog. Closing the dialog lets
        ' PerformClick return, and the Using block then stops the timer.
        Using Reader As New Timer With {.Interval = 20}
            AddHandler Reader.Tick, Sub()
                                        For Each Dialog As Form In Application.OpenForms
                                            If TypeOf Dialog Is FrmHistGrid Then
                                                For Each Row As DataGridViewRow In CType(Dialog, FrmHistGrid).DataGridView1.Rows
                                                    ' Cell 0 holds the date and cell 2 the extension,
                                                    ' joined with a bar.
                                                    Rows.Add(Row.Cells(0).Value & "|" & Row.Cells(2).Value)
                                                Next
                                                Dialog.Close()
                                                ' Only the first history dialog found is read and
                                                ' closed.
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            Reader.Start()
            Template.BtnRegimeHist.PerformClick()
        End Using
        ' Rows come newest first. The two rows of the same day keep the order in which they were
        ' entered.
        Assert.Equal(New String() {CStr(#12/4/2026#) & "|",
                                   CStr(#10/5/2026#) & "|Adjusted Methadone; 60ml Daily; Dispensed Daily",
                                   CStr(#10/5/2026#) & "|Unchanged Diazepam; 10mg Daily; Dispensed Weekly",
                                   CStr(#1/15/2026#) & "|Started Methadone; 40ml Daily; Dispensed Daily"}, Rows.ToArray)
    End Sub

    <Fact>
    Public Sub SavingFilesTheChangedRegimeAndTheContract()
        Open(AddressOf Regimes)
        ' Both regimes of the last day are shown.
        Assert.Equal(2, Template.RcCStart1.ComboBox1.SelectedIndex)
        ' The drug, dose and dispensing boxes are filled from the extensions of the two newest
        ' regimes, one regime per numbered set of boxes.
        Assert.Equal("Methadone", Template.CmboDrug1.Text)
        Assert.Equal("60ml", Template.TxtDose1.Text.Trim)
        Assert.Equal("Diazepam", Template.CmboDrug2.Text)
        Assert.Equal("Weekly", Template.ComboFreq2.Text)
        ' A new drug asks for its start/stop entry again.
        Template.CmboDrug1.SelectedIndex = 4
        ' Choosing another drug resets the start/stop choice to its blank first entry. The box
        ' turns OrangeRed to ask for a new choice.
        Assert.Equal(0, Template.RcCStart1.ComboBox1.SelectedIndex)
        Assert.Equal(Color.OrangeRed, Template.RcCStart1.ComboBox1.BackColor)
        ' Index 1 is the choice that is filed as "Started". Index 2 matched the "Adjusted" word of
        ' the loaded regime.
        Template.RcCStart1.ComboBox1.SelectedIndex = 1
        Template.TxtDose1.Text = "16mg"
        Template.TxtContract1.Text = "Dr Ellen Morgan"
        ' The contract is both named and ticked. It is filed as "Contract agreed with" followed by
        ' the name.
        Template.RCContract.Value = 1
        Answering(Sub() Template.ToolStripButton6.PerformClick())
        Dim Message As String = File.ReadAllText(Filed)
        ' The filed text is built in three parts separated by semicolons. First come the
        ' start/stop word and the drug, then the dose and frequency, then the dispensing. Here
        ' that gives Started, Suboxone, 16mg, Daily and Daily.
        Assert.Contains("<value>Started Suboxone; 16mg Daily; Dispensed Daily</value>", Message)
        Assert.Contains("<value>Contract agreed with Dr Ellen Morgan</value>", Message)
        ' The second drug was not changed, so it is not filed again.
        Assert.DoesNotContain("Diazepam", Message)
    End Sub

    <Fact>
    Public Sub ChristoScoreIsRecordedWithTheFilledDocument()
        Open()
        ' A total of 0 records nothing.
        Dim Christo As New FrmChristo
        ' The Christo dialog is shown as a form of its own. Closing it is what updates RCChristo
        ' on the template.
        Christo.Show()
        ' A single answer of 0 totals 0, so closing the dialog leaves RCChristo unticked.
        Christo.RadSocial0.Checked = True
        Assert.Equal("0", Christo.TxtScore.Text)
        Answering(Sub() Christo.BtnClose.PerformClick())
        Assert.Equal(0S, Template.RCChristo.Value)
        Christo = New FrmChristo
        Christo.Show()
        Christo.RadSocial2.Checked = True
        Christo.RadHealth1.Checked = True
        Christo.RadWorking0.Checked = True
        ' The three answers add up as 2 + 1 + 0 = 3.
        Assert.Equal("3", Christo.TxtScore.Text)
        Dim Printed As String = Path.GetTempFileName
        ' Saving prints to the file named by this variable, and the test reads that file back.
        Environment.SetEnvironmentVariable("WORD_PRINT_OUT", Printed)
        Answering(Sub() Christo.BtnSave.PerformClick())
        Assert.Contains("{\*\bkmkstart Score}3{\*\bkmkend Score}", File.ReadAllText(Printed))
        Answering(Sub() Christo.BtnClose.PerformClick())
        ' Closing after a save ticks RCChristo and gives it the score as its text.
        Assert.Equal(1S, Template.RCChristo.Value)
        Assert.Equal("3", Template.RCChristo.vText)
        ' Row 1 of FrmBlank.Attachments holds the saved document's path in column 0 and its file
        ' name in column 1. The document carries the patient's name and the score as bookmarks.
        Dim Document As String = File.ReadAllText(FrmBlank.Attachments(1, 0))
        Assert.Equal("christo.doc", FrmBlank.Attachments(1, 1))
        Assert.Contains("{\*\bkmkstart Client}Beth Lowry{\*\bkmkend Client}", Document)
        Assert.Contains("{\*\bkmkstart Score}3{\*\bkmkend Score}", Document)
    End Sub

    <Fact>
    Public Sub ClearingAnAntigenResultStepsBackOnlyWhatItChanged()
        ' With the chronic check already reviewed, a positive result changes neither the review nor the PCR.
        Open(Sub() Entry(#10/5/2026#, "9kR..", "Chronic hep annual review", "Declined"))
        ' RCvalue21 is ticked first, so the PCR item already passes before any antigen result is
        ' given.
        Click(Template.RCvalue21, True)
        Assert.Equal("Pass", Mark(Template.RCPCR))
        ' Ticking and then unticking the positive result must leave the PCR item as it was,
        ' because the positive result never changed it.
        Click(Template.RCAntigPos, True)
        Click(Template.RCAntigPos, False)
        Assert.Equal("Pass", Mark(Template.RCPCR))
    End Sub

    <Fact>
    Public Sub RecoveryPlanPrintsWhatItsBoxesHold()
        Open()
        ' The plan form is shown on its own. The test closes it at the end because Dispose only
        ' closes the template.
        Dim Plan As New FrmPlan
        Plan.Show()
        Dim Printed As String = Path.GetTempFileName
        Environment.SetEnvironmentVariable("WORD_PRINT_OUT", Printed)
        Plan.TxtAim1.Text = "Reduce methadone"
        ' Every save prints to the same file named in WORD_PRINT_OUT, so each read sees the latest
        ' print.
        Answering(Sub() Plan.BtnSave.PerformClick())
        Assert.Contains("Reduce methadone", File.ReadAllText(Printed))
        ' A box cleared before printing again is not printed from the earlier text.
        Plan.TxtAim1.Text = ""
        Answering(Sub() Plan.BtnSave.PerformClick())
        Assert.DoesNotContain("Reduce methadone", File.ReadAllText(Printed))
        Plan.Close()
    End Sub

End Class
