Imports System.IO
Imports lo_alcbi
Imports RenneRio
Imports Xunit

''' <summary>
''' The alcohol brief intervention template on the sample patient: its history, questionnaires,
''' units calculator, pages and filing.
''' </summary>
Public Class AlcoholTests

    ''' <summary>
    ''' The constructor creates and loads this form, so every test starts on an open template for
    ''' patient 1.
    ''' </summary>
    Private Template As Frmlo_alcbi
    ''' <summary>
    ''' This is the path from UseVision(1). The save test reads it back after filing.
    ''' </summary>
    Private ReadOnly Filed As String

    Public Sub New()
        Filed = UseVision(1)
        ' The form is made with New rather than taken from a default instance, so each test gets a
        ' form of its own.
        Answering(Sub() Template = New Frmlo_alcbi)
        Answering(Sub() ShowLoaded(Template))
    End Sub

    Private Function Find(Of T As Control)(ByVal Name As String) As T
        ' The search covers all nested controls and takes the first match. A name with no match
        ' throws, so a misspelt name fails the test at once.
        Return CType(Template.Controls.Find(Name, True)(0), T)
    End Function

    ''' <summary>
    ''' Names are clicked in the order given. This lets a questionnaire's answers be set before the
    ''' button that scores them.
    ''' </summary>
    Private Sub Click(ByVal ParamArray Names() As String)
        For Each Name As String In Names
            Dim Ctrl As Control = Find(Of Control)(Name)
            ' A control on a page not shown can't be clicked: its pages are shown first, as a user does.
            Dim Parent As Control = Ctrl.Parent
            Do Until Parent Is Nothing
                ' Every tab control on the path from the control outward is switched to the page
                ' that holds it.
                If TypeOf Parent Is TabPage Then CType(Parent.Parent, TabControl).SelectedTab = Parent
                Parent = Parent.Parent
            Loop
            ' Any control that is not a radio button is cast to Button, so each name passed here
            ' must be one or the other. Check boxes are set directly by the tests.
            If TypeOf Ctrl Is RadioButton Then CType(Ctrl, RadioButton).Checked = True Else CType(Ctrl, Button).PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub OpensWithTheAlcoholHistoryNewestFirst()
        Assert.Equal("(Alcohol BI) Alan Fenwick", Template.Text)
        Dim Grid As DataGridView = Find(Of DataGridView)("Histgrid")
        ' Row 0 holds the newest entry. The patient's weight entry is left out of this grid.
        Assert.Equal("Alcohol consumption", Grid.Rows(0).Cells(1).Value)
        Assert.Equal(#6/10/2026#, Grid.Rows(0).Cells(0).Value)
        Assert.DoesNotContain(Grid.Rows.Cast(Of DataGridViewRow), Function(Row) CStr(Row.Cells(1).Value) = "O/E - weight")
        ' The label gives the newest consumption date in day/month/year form, followed by its
        ' value.
        Assert.Equal("Last: 10/06/2026 7.5", Find(Of Label)("LblDaily").Text)
    End Sub

    <Fact>
    Public Sub LatestEntryLabelsShowTheNewestEntryOfTheirOwnCode()
        ' The constructor's form for patient 1 is closed before switching to patient 2. This test
        ' builds patient 2's history row by row.
        Template.Close()
        UseVision(2)
        Answering(Sub() Template = New Frmlo_alcbi)
        Answering(Sub() ShowLoaded(Template))
        Template.AddHistoryRow(#1/5/2025#, #1/5/2025#, "Alcohol consumption NOS", "6", "136Z.", "2")
        Template.AddHistoryRow(#3/5/2024#, #3/5/2024#, "Alcohol consumption NOS", "11", "136Z.", "2")
        Template.AddHistoryRow(#2/5/2023#, #2/5/2023#, "Alcohol consumption", "30", "136..", "2")
        Template.AddHistoryRow(#4/5/2025#, #4/5/2025#, "Alcohol consumption screen", "1.5", "6892.", "2")
        ' This is called directly so the labels are rebuilt from the rows just added, which
        ' arrived after the form had loaded.
        Template.BackgroundWorker1_RunWorkerCompleted(Nothing, Nothing)
        ' Each label uses only its own code. The daily label ignores the 136.. row and keeps the
        ' newer 136Z. value, 6, over the older 11.
        Assert.Equal("Last: 05/01/2025 6", Find(Of Label)("LblDaily").Text)
        Assert.Equal("Last: 05/02/2023 30", Find(Of Label)("LblWeekly").Text)
        Assert.Equal("Last: 05/04/2025 1.5", Find(Of Label)("LblShot").Text)
        ' No brief intervention row was added, so this label keeps its bare text.
        Assert.Equal("Last BI", Find(Of Label)("LblBI").Text)
    End Sub

    <Fact>
    Public Sub FiveShotScoresTheTagsAndFlagsFromTwoAndAHalf()
        ' These five answers total 2.5, the lowest score that is flagged. That score is stored as
        ' RCShot's text and ticks it.
        Click("RadioButton6", "RadioButton10", "RadioButton18", "RadioButton24", "RadioButton7", "Button4")
        Assert.Equal("2.5 - possible alcohol misuse", Find(Of Label)("Label13").Text)
        Assert.Equal("2.5", Find(Of RCvalue)("RCShot").vText)
        Assert.Equal(1, Find(Of RCvalue)("RCShot").Value)
        ' Changing one answer brings the total down to 2, below the 2.5 threshold, so the result
        ' reads negative.
        Click("RadioButton11", "Button4")
        Assert.Equal("2 - negative", Find(Of Label)("Label13").Text)
    End Sub

    <Fact>
    Public Sub FastAsksTheRestOnceQuestionOneIsAnsweredAndFlagsFromThree()
        ' The later FAST questions stay disabled until question one is answered.
        Assert.False(Find(Of GroupBox)("GroupBox13").Enabled)
        Click("RadioButton16")
        Assert.True(Find(Of GroupBox)("GroupBox15").Enabled)
        ' These answers total 2. Changing one answer below raises the total to 3, the lowest score
        ' shown as positive.
        Click("RadioButton25", "RadioButton31", "RadioButton36", "Button5")
        Assert.Equal("2 - FAST negative", Find(Of Label)("Label16").Text)
        Click("RadioButton30", "Button5")
        Assert.Equal("3 - FAST positive", Find(Of Label)("Label16").Text)
        Assert.Equal("3", Find(Of RCvalue)("RCFast").vText)
    End Sub

    <Fact>
    Public Sub CageCountsTheTicksAndIsPositiveFromTwo()
        ' Check boxes are ticked directly because Click handles only radio buttons and buttons.
        ' Each tick adds one to the CAGE count.
        Find(Of CheckBox)("CheckBox2").Checked = True
        Click("Button6")
        Assert.Equal("1 - negative", Find(Of Label)("LblCage").Text)
        Find(Of CheckBox)("CheckBox4").Checked = True
        Click("Button6")
        Assert.Equal("2 - positive", Find(Of Label)("LblCage").Text)
        Assert.Equal("2", Find(Of TextBox)("TxtScreening").Text)
    End Sub

    ''' <summary>
    ''' A pint of medium beer (2.3 units) four a day and ten a week, then a large glass of 12% wine
    ''' (3 units) one a day and three a week.
    ''' </summary>
    Private Sub TwoDrinks()
        ' The indexes follow the summary above. BtnAnother takes the first drink before the second
        ' one is chosen.
        Find(Of ComboBox)("CboDrink").SelectedIndex = 1
        Find(Of ComboBox)("CboBStrength").SelectedIndex = 2
        Find(Of ComboBox)("CboBMeasure").SelectedIndex = 1
        Find(Of NumericUpDown)("NumericPerDay").Value = 4
        Find(Of NumericUpDown)("NumericPerWeek").Value = 10
        Click("BtnAnother")
        Find(Of ComboBox)("CboDrink").SelectedIndex = 3
        Find(Of ComboBox)("CboWStrength").SelectedIndex = 4
        Find(Of ComboBox)("CboWMeasure").SelectedIndex = 2
        Find(Of NumericUpDown)("NumericPerDay").Value = 1
        Find(Of NumericUpDown)("NumericPerWeek").Value = 3
        ' Worked through: the daily total is 2.3 × 4 + 3 × 1 = 12.2, and the weekly total is 2.3 ×
        ' 10 + 3 × 3 = 32.
        Click("BtnTotal")
    End Sub

    <Fact>
    Public Sub UnitsAddUpForTwoDrinks()
        ' With no drink chosen the total is 0 and no consumption is ticked.
        Click("BtnTotal")
        Assert.Equal("0", Find(Of TextBox)("TxtTotal").Text)
        Assert.Equal(0, Find(Of RCvalue)("RCDaily").Value)
        Assert.Equal(0, Find(Of RCvalue)("RCWeek").Value)
        TwoDrinks()
        ' Only the measure box for the drink type chosen last is shown.
        Assert.True(Find(Of ComboBox)("CboWMeasure").Visible)
        Assert.False(Find(Of ComboBox)("CboBMeasure").Visible)
        ' Totalling a second time gives the same figures, so repeated totals never add the drinks
        ' twice.
        Click("BtnTotal")
        Assert.Equal("12.2", Find(Of TextBox)("TextTotalDay").Text)
        Assert.Equal("32", Find(Of TextBox)("TxtTotal").Text)
        Assert.Equal("12.2", Find(Of RCvalue)("RCDaily").vText)
        Assert.Equal("32", Find(Of RCvalue)("RCWeek").vText)
        ' The second calculator button copies both totals to the Follow Up items and unticks the
        ' first ones.
        Click("BtnCalcultor2")
        Assert.Equal("12.2", Find(Of RCvalue)("RCDaily2").vText)
        Assert.Equal("32", Find(Of RCvalue)("RCWeek2").vText)
        ' Copied to the Follow Up page, the figures are filed there only.
        Assert.Equal(0, Find(Of RCvalue)("RCDaily").Value)
        Assert.Equal(0, Find(Of RCvalue)("RCWeek").Value)
    End Sub

    <Fact>
    Public Sub ButtonsOpenTheirPages()
        Dim Pages As TabControl = Template.TabControl1
        ' Each pair is a button and the tab text it must select. Click shows the button's own page
        ' before clicking, so back buttons can be reached from any page.
        For Each Pair As String() In {({"BtnFast", "FAST"}), ({"Btn5Shot", "5 Shot"}), ({"BtnBack1", "Follow Up"}), ({"BtnCage", "CAGE"}), ({"BtnBack3", "Follow Up"}), ({"BtnBI", "Brief Intervention"}), ({"BtnFollowup", "Follow Up"})}
            Click(Pair(0))
            Assert.Equal(Pair(1), Pages.SelectedTab.Text)
        Next
    End Sub

    <Fact>
    Public Sub SavingFilesTheTickedItemsWithTheirUnits()
        ' Each filed entry carries this picker's date.
        Template.DateTimePicker1.Value = #12/1/2026#
        TwoDrinks()
        ' These three items are ticked in code. Together with the two unit totals they make the
        ' five entries counted below.
        Find(Of RCvalue)("RCBI").Value = 1
        Find(Of RCvalue)("RCFollowup").Value = 1
        Find(Of RCvalue)("RCTTotal").Value = 1
        Answering(Sub() Template.ToolStripButton6.PerformClick())
        Dim Message As String = File.ReadAllText(Filed)
        Assert.Contains("<value>(12.2 units on heaviest drinking day) </value>", Message)
        Assert.Contains("<read_code>136..00</read_code>", Message)
        Assert.Contains("<value>32</value>", Message)
        For Each Code As String In {"9k1A.00", "9k1B.00", "1361.00"}
            Assert.Contains("<read_code>" & Code & "</read_code>", Message)
        Next
        ' Every EVENTDATE attribute in the message is matched, and each must hold the picker's
        ' date in day/month/year form.
        Dim EventDates = Text.RegularExpressions.Regex.Matches(Message, "EVENTDATE</name>\s*<value>([^<]*)<")
        Assert.Equal(5, EventDates.Count)
        Assert.All(EventDates.Cast(Of Text.RegularExpressions.Match), Sub(EventDate) Assert.Equal("01/12/2026", EventDate.Groups(1).Value))
    End Sub

End Class
