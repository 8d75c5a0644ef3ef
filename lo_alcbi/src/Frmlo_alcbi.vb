Partial Public Class Frmlo_alcbi
    Inherits RenneRio.FrmBlank

    Friend WithEvents HistGridX As System.Windows.Forms.DataGridView
    Friend WithEvents image As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents two As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents three As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents four As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Filled by BackgroundWorker1_RunWorkerCompleted, one row per matching history entry, newest
    ''' first. Rows.Add there passes start date, description and meaning extension by position, so
    ''' the three columns declared below must stay in that order.
    ''' </summary>
    Friend WithEvents Histgrid As System.Windows.Forms.DataGridView
    Friend WithEvents StartDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Comments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents BtnBack1 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents BtnBack2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents BtnBack3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents LblCage As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button6 walks every control in this group as a CheckBox, so the group must hold only the
    ''' four check boxes below. Any other control placed here would make that loop throw an
    ''' InvalidCastException.
    ''' </summary>
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents SubmitFrame1 As RenneRio.SubmitFrame
    Friend WithEvents CboWMeasure As System.Windows.Forms.ComboBox
    Friend WithEvents BtnTotal As System.Windows.Forms.Button
    Friend WithEvents BtnAnother As System.Windows.Forms.Button
    Friend WithEvents LblDrinkSmarter As System.Windows.Forms.LinkLabel
    Friend WithEvents LblSensibleLeaflet As System.Windows.Forms.LinkLabel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    ''' <summary>
    ''' LblDaily, LblWeekly, LblBI, LblShot and LblFast are gathered in that order into the Labels
    ''' array of BackgroundWorker1_RunWorkerCompleted. Each gets its "Last:" text there.
    ''' </summary>
    Friend WithEvents LblDaily As System.Windows.Forms.Label
    Friend WithEvents LblWeekly As System.Windows.Forms.Label
    Friend WithEvents TxtTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextTotalDay As System.Windows.Forms.TextBox
    Friend WithEvents CboNStrength As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents CboDrink As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericPerDay and NumericPerWeek count measures of the chosen drink. DrinkUnits is
    ''' multiplied by each of them to give the daily and weekly units.
    ''' </summary>
    Friend WithEvents NumericPerDay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericPerWeek As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' RCWeek and RCDaily take the totals from BtnTotal. BtnCalcultor2 copies those figures to
    ''' RCWeek2 and RCDaily2 and then sets the Value of these two to 0.
    ''' </summary>
    Friend WithEvents RCWeek As RenneRio.RCvalue
    Friend WithEvents CboWStrength As System.Windows.Forms.ComboBox
    Friend WithEvents CboCStrength As System.Windows.Forms.ComboBox
    Friend WithEvents CboBStrength As System.Windows.Forms.ComboBox
    Friend WithEvents CboSMeasure As System.Windows.Forms.ComboBox
    Friend WithEvents CboAMeasure As System.Windows.Forms.ComboBox
    Friend WithEvents CboCMeasure As System.Windows.Forms.ComboBox
    Friend WithEvents CboBMeasure As System.Windows.Forms.ComboBox
    Friend WithEvents RCDaily As RenneRio.RCvalue
    Friend WithEvents SubmitFrame3 As RenneRio.SubmitFrame
    Friend WithEvents RCScreening As RenneRio.RCvalue
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents RCFollowup As RenneRio.RCvalue
    Friend WithEvents BtnCalcultor2 As System.Windows.Forms.Button
    Friend WithEvents RCDaily2 As RenneRio.RCvalue
    Friend WithEvents RCWeek2 As RenneRio.RCvalue
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SubmitFrame2 As RenneRio.SubmitFrame
    Friend WithEvents BtnFast As System.Windows.Forms.Button
    Friend WithEvents Btn5Shot As System.Windows.Forms.Button
    Friend WithEvents RCBIOther As RenneRio.RCvalue
    Friend WithEvents RCBIDeclined As RenneRio.RCvalue
    Friend WithEvents RcCReferral As RenneRio.RcCombo
    Friend WithEvents BtnFollowup As System.Windows.Forms.Button
    Friend WithEvents RCConsent As RenneRio.RCvalue
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RCOtherAg As RenneRio.RCvalue
    Friend WithEvents RcCScreening As RenneRio.RcCombo
    Friend WithEvents BtnCage As System.Windows.Forms.Button
    Friend WithEvents LblScreening As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button6 writes only the raw tick count here, while LblCage gets the count together with its
    ''' verdict.
    ''' </summary>
    Friend WithEvents TxtScreening As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents RCExDrinker As RenneRio.RCvalue
    Friend WithEvents RCTTotal As RenneRio.RCvalue
    Friend WithEvents BtnBI As System.Windows.Forms.Button
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents LblABICribSheet As System.Windows.Forms.LinkLabel
    Friend WithEvents LblReferral As System.Windows.Forms.LinkLabel
    Friend WithEvents LblBI As System.Windows.Forms.Label
    Friend WithEvents RCBI As RenneRio.RCvalue
    ''' <summary>
    ''' Score(TabPage9) gives the 5 Shot total. Only radio buttons sitting inside a direct child of
    ''' the page, such as the group boxes below, are counted.
    ''' </summary>
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents LblShot As System.Windows.Forms.Label
    Friend WithEvents RCShot As RenneRio.RCvalue
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Score(TabPage8) gives the FAST total, counted the same way as for TabPage9.
    ''' </summary>
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents LblFast As System.Windows.Forms.Label
    Friend WithEvents RCFast As RenneRio.RCvalue
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Holds RadioButton13, 14, 15, 16 and 19, whose shared CheckedChanged handler enables
    ''' GroupBox13 to GroupBox15.
    ''' </summary>
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl

    ''' <summary>
    ''' Shown when the form loads and disposed at the end of BackgroundWorker1_RunWorkerCompleted,
    ''' once the grid and labels are filled.
    ''' </summary>
    Dim History As New History

    ''' <summary>
    ''' Units of the drinks added with "+ another drink"; "calculate total" adds the drink now
    ''' chosen to them.
    ''' </summary>
    Private DayUnits, WeekUnits As Double

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' When AbortFlag is set, the form closes at once and returns before the title is set or
    ''' History is shown.
    ''' </summary>
    Private Sub Frmlo_alcbi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If AbortFlag Then
            Me.Close()
            Return
        End If
        Me.Text = "(Alcohol BI) " & PatientName
        History.Show()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' DateConsult is kept as day/month/year text; it is set first so that SetDates sees the new date.
        DateConsult = Format(DateTimePicker1.Value, "dd/MM/yyyy")
        SetDates()
    End Sub

    ''' <summary>
    ''' Lists the alcohol history newest first and shows the newest daily and weekly units, brief
    ''' intervention, 5 Shot and FAST entries beside their items.
    ''' </summary>
    Public Overrides Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' Labels and Codes are paired by index: LblDaily with "136Z.", LblWeekly with "136..",
        ' LblBI with "9k1A.", LblShot with "6892." and LblFast with "9k16.". Both arrays need five
        ' entries in this order, because both loops below run Item from 0 to 4.
        Dim Labels() As Label = {LblDaily, LblWeekly, LblBI, LblShot, LblFast}
        Dim Codes() As String = {"136Z.", "136..", "9k1A.", "6892.", "9k16."}
        ' The filter takes every read code starting with 136 or 9k1, plus five exact codes. The
        ' sort puts the latest start date first, so Histgrid lists entries newest first and
        ' PopArray3 receives them in that order.
        For Each Row As DataRow In ClinicalHistory.Select("readcode like '136%' or readcode like '9k1%' or readcode in('6892.', '8IAF.', '9N4Z.', '9O4..', '9O...')", "startdate desc")
            Histgrid.Rows.Add(Row("StartDate"), Row("ReadCodeDescription"), Row("ReadCodeMeaningExtension"))
            ' Each row is offered to PopArray3 once for each of the five items, with that item's
            ' current label text and code. PopArray3 decides what goes into GridArray3 for that
            ' item.
            For Item As Integer = 0 To 4
                PopArray3(Item, Row("ReadCode"), Labels(Item).Text, Row("StartDate"), Row("ReadCodeMeaningExtension"), Codes(Item))
            Next
        Next
        For Item As Integer = 0 To 4
            ' A label changes only when column 1 of GridArray3 is non-empty for its item. It then
            ' shows "Last: " followed by columns 1 and 2 joined by a space; otherwise it keeps its
            ' designed text.
            If GridArray3(Item, 1) <> "" Then Labels(Item).Text = "Last: " & GridArray3(Item, 1) & " " & GridArray3(Item, 2)
        Next
        ' Disposed only after the grid and all five labels are filled.
        History.Dispose()
    End Sub

#Region "Navigation"

    ''' <summary>
    ''' Each shortcut button selects a page of TabControl1: BtnFast selects TabPage5, Btn5Shot
    ''' TabPage4, BtnCage TabPage6 and BtnBI TabPage7.
    ''' </summary>
    Private Sub BtnFast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFast.Click
        TabControl1.SelectedTab = TabPage5
    End Sub

    Private Sub Btn5Shot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn5Shot.Click
        TabControl1.SelectedTab = TabPage4
    End Sub

    Private Sub BtnCage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCage.Click
        TabControl1.SelectedTab = TabPage6
    End Sub

    Private Sub BtnBI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBI.Click
        TabControl1.SelectedTab = TabPage7
    End Sub

    ''' <summary>
    ''' The Follow Up page is the one with the screening tool and its score.
    ''' </summary>
    Private Sub BtnBack1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBack1.Click, BtnBack2.Click, BtnBack3.Click, BtnFollowup.Click
        ' One handler serves the three back buttons and BtnFollowup, so all four return to
        ' TabPage3.
        TabControl1.SelectedTab = TabPage3
    End Sub

#End Region

#Region "Questionnaires"

    ''' <summary>
    ''' The sum of the Tags of the answers chosen on a questionnaire page.
    ''' </summary>
    Private Function Score(ByVal Page As TabPage) As Double
        ' Walks exactly two levels, from page to question container to answer. For each checked
        ' radio button it adds Val of its Tag. Val turns a non-numeric Tag into 0, and a Tag of
        ' "0.5" adds half a point. For example, checked answers tagged 1, 0.5 and 1 give 2.5.
        Dim Total As Double = 0
        For Each Question As Control In Page.Controls
            For Each Answer As Control In Question.Controls
                If TypeOf Answer Is RadioButton AndAlso CType(Answer, RadioButton).Checked Then Total += Val(Answer.Tag)
            Next
        Next
        Return Total
    End Function

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Total As Double = Score(TabPage9)
        ' The cut-off is 2.5, so a total of 2.5 shows "2.5 - possible alcohol misuse" and a total
        ' of 2 shows "2 - negative". The same total is written to RCShot.
        Label13.Text = Total & IIf(Total >= 2.5, " - possible alcohol misuse", " - negative")
        RCShot.vText = Total
    End Sub

    ''' <summary>
    ''' Questions 2 to 4 of FAST are asked once question 1 is answered.
    ''' </summary>
    Private Sub RadioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton19.CheckedChanged, RadioButton16.CheckedChanged, RadioButton15.CheckedChanged, RadioButton14.CheckedChanged, RadioButton13.CheckedChanged
        ' Runs on every check and uncheck of the five first-question answers. It only ever enables
        ' the three groups, and nothing here disables them again, so questions 2 to 4 stay enabled
        ' once any answer is picked.
        GroupBox13.Enabled = True
        GroupBox14.Enabled = True
        GroupBox15.Enabled = True
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim Total As Double = Score(TabPage8)
        ' FAST uses 3 as its cut-off: a total of 3 shows "3 - FAST positive", while 2.5 or less
        ' shows "FAST negative".
        Label16.Text = Total & IIf(Total >= 3, " - FAST positive", " - FAST negative")
        RCFast.vText = Total
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Counts the ticked boxes in GroupBox16. Two or more ticks read as positive, so 1 tick
        ' shows "1 - negative" and 2 ticks show "2 - positive".
        Dim Ticks As Integer = 0
        For Each Answer As CheckBox In GroupBox16.Controls
            If Answer.Checked Then Ticks += 1
        Next
        LblCage.Text = Ticks & IIf(Ticks >= 2, " - positive", " - negative")
        TxtScreening.Text = Ticks
    End Sub

#End Region

#Region "Units"

    Private Sub CboDrink_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboDrink.SelectedIndexChanged
        ' SelectedIndex 0 hides every strength and measure list. Indexes 1 to 5 each show the
        ' lists that DrinkUnits reads for that drink, and CboNStrength is shown for indexes 4 and
        ' 5.
        Dim Drink As Integer = CboDrink.SelectedIndex
        CboBStrength.Visible = Drink = 1
        CboBMeasure.Visible = Drink = 1
        CboCStrength.Visible = Drink = 2
        CboCMeasure.Visible = Drink = 2
        CboWStrength.Visible = Drink = 3
        CboWMeasure.Visible = Drink = 3
        CboSMeasure.Visible = Drink = 4
        CboAMeasure.Visible = Drink = 5
        CboNStrength.Visible = Drink >= 4
    End Sub

    ''' <summary>
    ''' Units in one measure of the drink chosen: ml x % / 1000. The figures are those of the lists
    ''' and the "Remember" labels: a pint is 561ml (2.3 units at 4.1%), mild and medium beer or
    ''' cider 4.1% and strong 4.5%, a single spirit 25ml and a double 50ml at 40%, alcopops 4.5%.
    ''' </summary>
    Private Function DrinkUnits() As Double
        Select Case CboDrink.SelectedIndex
            Case 1
                ' Choose is 1-based, hence SelectedIndex + 1, and the first entry of each list
                ' yields 0 units. A pint (561) at the first named strength (4.1) gives 561 x 4.1 /
                ' 1000 = 2.3001 units. A 330 measure at 4.5 gives 1.485.
                Return Choose(CboBMeasure.SelectedIndex + 1, 0, 561, 440, 330) * Choose(CboBStrength.SelectedIndex + 1, 0, 4.1, 4.1, 4.5) / 1000
            Case 2
                Return Choose(CboCMeasure.SelectedIndex + 1, 0, 561, 440, 1000) * Choose(CboCStrength.SelectedIndex + 1, 0, 4.1, 4.5) / 1000
            Case 3
                ' The wine strength comes from the combo text through Val, which reads only the
                ' leading number. A strength of 12 gives 1.5 units with 125ml and 9 units with
                ' 750ml. Text that does not start with a number gives 0.
                Return Choose(CboWMeasure.SelectedIndex + 1, 0, 125, 250, 750) * Val(CboWStrength.Text) / 1000
            Case 4
                ' Spirits are fixed at 40%, so 25ml gives 1 unit, 50ml gives 2, 700ml gives 28 and
                ' 1000ml gives 40.
                Return Choose(CboSMeasure.SelectedIndex + 1, 0, 25, 50, 700, 1000) * 40 / 1000
            Case 5
                ' Alcopops are fixed at 4.5%, so 275ml gives 1.2375 units and 700ml gives 3.15.
                Return Choose(CboAMeasure.SelectedIndex + 1, 0, 275, 700) * 4.5 / 1000
        End Select
        ' Reached for index 0 or any index outside 1 to 5, so no chosen drink adds nothing.
        Return 0
    End Function

    Private Sub BtnTotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTotal.Click
        ' Adds the current drink to the running totals from BtnAnother and rounds to one decimal
        ' with "0.#". For example, DayUnits of 2.3001 plus two strong 330ml measures (2.97) gives
        ' 5.2701, shown as "5.3".
        TextTotalDay.Text = Format(DayUnits + DrinkUnits() * NumericPerDay.Value, "0.#")
        TxtTotal.Text = Format(WeekUnits + DrinkUnits() * NumericPerWeek.Value, "0.#")
        RCDaily.vText = TextTotalDay.Text
        RCWeek.vText = TxtTotal.Text
        ' A total of 0 (no drink chosen, or a wine strength that is not a number) files no consumption.
        If TextTotalDay.Text = "0" Then RCDaily.Value = 0
        ' Format also rounds any total below 0.05 to "0", so a figure that small files no
        ' consumption either.
        If TxtTotal.Text = "0" Then RCWeek.Value = 0
    End Sub

    Private Sub BtnAnother_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnother.Click
        ' DrinkUnits reads the drink lists, so both sums must be taken before CboDrink is reset.
        ' After the reset the chosen drink counts as 0, so the PerformClick below shows just the
        ' running totals.
        DayUnits += DrinkUnits() * NumericPerDay.Value
        WeekUnits += DrinkUnits() * NumericPerWeek.Value
        ' When the index was not already 0, this also raises CboDrink_SelectedIndexChanged, which
        ' hides every strength and measure list.
        CboDrink.SelectedIndex = 0
        NumericPerDay.Value = 0
        NumericPerWeek.Value = 0
        BtnTotal.PerformClick()
    End Sub

    Private Sub BtnCalcultor2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCalcultor2.Click
        ' Copies the totals as shown rather than recalculating them, so RCDaily2 and RCWeek2 get
        ' whatever BtnTotal last displayed.
        RCDaily2.vText = TextTotalDay.Text
        RCWeek2.vText = TxtTotal.Text
        ' The figures are filed under the Follow Up items only.
        RCDaily.Value = 0
        RCWeek.Value = 0
    End Sub

#End Region

End Class
