Imports System.IO
Imports RenneRio
Imports Xunit

''' <summary>
''' The diabetes template, opened on the stand-in patient who has no history of its own (patient 2)
''' with the history each test gives it.
''' </summary>
Public Class DiabetesTests
    Implements IDisposable

    ''' <summary>
    ''' Open makes a new form each time and Dispose closes it.
    ''' </summary>
    Private Template As Diabetes
    Private ReadOnly Filed As String

    Public Sub New()
        ' Only the patient is chosen here. Tests open the template themselves once they have given
        ' it history.
        Filed = UseVision(2)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The guard means nothing is closed when a test never opened the form or already disposed
        ' it.
        If Template IsNot Nothing AndAlso Not Template.IsDisposed Then Answering(Sub() Template.Close())
    End Sub

    ''' <summary>
    ''' Opens the template; History adds the rows it is to find besides the patient's own.
    ''' </summary>
    Private Sub Open(Optional ByVal History As Action = Nothing)
        Dispose()
        ' The form is created with New rather than taken from a default instance, so each Open
        ' starts from an empty form.
        Answering(Sub() Template = New Diabetes)
        ' This runs after the form is created but before it is loaded, so the loaded summary
        ' includes these rows.
        If History IsNot Nothing Then History()
        Answering(Sub() ShowLoaded(Template))
    End Sub

    Private Sub Entry(ByVal Day As Date, ByVal Code As String, ByVal Description As String, Optional ByVal Extension As String = "")
        ' The one day serves as both dates. The row is tagged "2", the same number the constructor
        ' passes to UseVision.
        Template.AddHistoryRow(Day, Day, Description, Extension, Code, "2")
    End Sub

    Private Sub Script(ByVal Day As Date, ByVal Bnf As String, ByVal Drug As String)
        ' This adds a prescription to Main.PrescribingHistory, which the drug history buttons
        ' list. These rows are separate from the coded history that Entry adds.
        Dim Row As DataRow = Main.PrescribingHistory.NewRow
        Row("Date") = Day
        Row("BNFChapter") = Bnf
        Row("DrugName") = Drug
        Main.PrescribingHistory.Rows.Add(Row)
    End Sub

    ''' <summary>
    ''' Clicks the button and returns the rows of the history dialog it opens, closing it.
    ''' </summary>
    Private Shared Function RowsShownBy(ByVal Button As Button) As List(Of String)
        Dim Rows As New List(Of String)
        ' A Windows Forms timer ticks only while a message loop runs. The dialog is therefore read
        ' and closed while the button's click is still running it. The Using block then stops the
        ' timer.
        Using Reader As New Timer With {.Interval = 20}
            AddHandler Reader.Tick, Sub()
                                        For Each Dialog As Form In Application.OpenForms
                                            If TypeOf Dialog Is FrmHistGrid Then
                                                For Each Row As DataGridViewRow In CType(Dialog, FrmHistGrid).DataGridView1.Rows
                                                    ' The date, description and value cells are joined
                                                    ' by bars. Scripts leave the third part empty.
                                                    Rows.Add(Row.Cells(0).Value & "|" & Row.Cells(1).Value & "|" & Row.Cells(2).Value)
                                                Next
                                                Dialog.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            Reader.Start()
            Button.PerformClick()
        End Using
        Return Rows
    End Function

    <Fact>
    Public Sub OpensWithTheSummaryOfItsHistory()
        Open(Sub()
                 Entry(#9/15/2026#, "2469.", "Systolic blood pressure", "152")
                 Entry(#6/20/2025#, "2469.", "Systolic blood pressure", "138")
                 Entry(#9/15/2026#, "246A.", "Diastolic blood pressure", "78")
                 Entry(#9/15/2026#, "42W5.", "Haemoglobin A1c level - IFCC standardised", "64")
                 Entry(#9/15/2026#, "44PH.", "Total cholesterol measurement", "4.1")
                 Entry(#3/14/2024#, "137S.", "Ex smoker")
                 Entry(#9/15/2026#, "8BL0.", "Patient on maximal tolerated antihypertensive therapy")
                 Entry(#9/15/2026#, "46N4.", "Urine albumin", "12")
                 Entry(#9/15/2026#, "6719.", "Referral to consultant")
             End Sub)
        Dim Grid As DataGridView = Template.HistGridX
        ' The grid indexer takes the column first, then the row. Column 1 names the item, column 2
        ' holds the date and column 3 the result.
        Assert.Equal(25, Grid.Rows.Count)
        ' Row 15 takes the newer systolic reading, 152, with its date, and shows it in red. The
        ' older 138 is not shown.
        Assert.Equal("Systolic", Grid(1, 15).Value)
        Assert.Equal(#9/15/2026#.ToShortDateString, Grid(2, 15).Value)
        Assert.Equal("152", Grid(3, 15).Value)
        Assert.Equal(Color.Red, Grid(3, 15).Style.ForeColor)
        ' The diastolic reading of the same day goes on the next row and is not shown in red.
        Assert.Equal("78", Grid(3, 16).Value)
        Assert.NotEqual(Color.Red, Grid(3, 16).Style.ForeColor)
        ' HbA1c is shown with its unit added, and in red at 64.
        Assert.Equal("64 (mmol/mol)", Grid(3, 17).Value)
        Assert.Equal(Color.Red, Grid(3, 17).Style.ForeColor)
        ' The cholesterol of 4.1 on row 18 is not shown in red.
        Assert.NotEqual(Color.Red, Grid(3, 18).Style.ForeColor)
        ' An ex smoker needs no cessation advice; without albuminuria ACE and A2 use are not required.
        Assert.Equal("Not required", Grid(3, 6).Value)
        Assert.Equal(Color.Gray, Grid(1, 6).Style.ForeColor)
        ' Rows 22 and 23 are greyed out, along with row 6.
        Assert.Equal(Color.Gray, Grid(1, 22).Style.ForeColor)
        Assert.Equal(Color.Gray, Grid(1, 23).Style.ForeColor)
        Assert.Equal(#9/15/2026#.ToShortDateString, Template.GridArray3(28, 1))
        Assert.Equal("12", Grid(3, 20).Value)
        ' The plain history grid lists eight rows for the nine entries given.
        Assert.Equal(8, Template.Histgrid.Rows.Count)
    End Sub

    <Fact>
    Public Sub ChartsTakeTheReadingsOldestFirst()
        Open(Sub()
                 Entry(#3/14/2024#, "2469.", "Systolic blood pressure", "142")
                 Entry(#3/14/2024#, "246A.", "Diastolic blood pressure", "86")
                 Entry(#6/20/2025#, "2469.", "Systolic blood pressure", "138")
                 Entry(#6/20/2025#, "246A.", "Diastolic blood pressure", "78")
                 Entry(#9/15/2026#, "2469.", "Systolic blood pressure", "150")
                 Entry(#2/20/2024#, "42W5.", "Haemoglobin A1c level - IFCC standardised", "58")
                 Entry(#9/15/2026#, "42W5.", "Haemoglobin A1c level - IFCC standardised", "64")
                 Entry(#10/1/2026#, "42W4.", "HbA1c - diabetic control", "7")
                 Entry(#2/20/2024#, "44PH.", "Total cholesterol measurement", "5.2")
                 Entry(#9/15/2026#, "44OE.", "Plasma total cholesterol level", "4")
             End Sub)
        ' A date with systolic alone is left out of the BP chart.
        Dim BP(,) As String = Template.BPChart.ChartData
        ' A UBound of 1 means two rows: the two days that have both readings, oldest first. The
        ' last day has systolic only and is dropped.
        Assert.Equal(1, UBound(BP, 1))
        ' Besides the date and the two readings, the first row also carries 140 and 80 in columns
        ' 3 and 4.
        Assert.Equal(New String() {CStr(#3/14/2024#), "142", "86", "140", "80"}, {BP(0, 0), BP(0, 1), BP(0, 2), BP(0, 3), BP(0, 4)})
        Assert.Equal(New String() {CStr(#6/20/2025#), "138", "78"}, {BP(1, 0), BP(1, 1), BP(1, 2)})
        Dim HbA1c(,) As String = Template.HbA1cChart.ChartData
        ' Only the two 42W5. readings are charted. The 42W4. value of 7 is left out even though it
        ' is the newest.
        Assert.Equal(1, UBound(HbA1c, 1))
        Assert.Equal(New String() {CStr(#2/20/2024#), "58", "59"}, {HbA1c(0, 0), HbA1c(0, 1), HbA1c(0, 2)})
        Assert.Equal(New String() {CStr(#9/15/2026#), "64"}, {HbA1c(1, 0), HbA1c(1, 1)})
        Dim Cholesterol(,) As String = Template.CholesterolChart.ChartData
        ' The cholesterol chart draws on both the 44PH. and the 44OE. code, oldest first.
        Assert.Equal(New String() {"5.2", "4"}, {Cholesterol(0, 1), Cholesterol(1, 1)})
    End Sub

    <Fact>
    Public Sub TheTreeAndTheSummaryRowsOpenTheirPages()
        Open()
        ' The Trends node opens TabPage2 and loads that page's notes text.
        ClickNode(Template, "Trends")
        Assert.Same(Template.TabPage2, Template.TabControl1.TabPages(0))
        Assert.StartsWith("Trends of blood pressure", Template.RTFnotes.Text)
        ' A summary row opens its page while the grid has the focus.
        ClickNode(Template, "Root")
        Template.HistGridX.Select()
        ' Column 1, row 8 is the summary row that opens TabPage7 and its foot pulse notes.
        Raise(Template.HistGridX, "OnCellContentClick", New DataGridViewCellEventArgs(1, 8))
        Assert.Equal(1, Template.TabControl1.TabPages.Count)
        Assert.Same(Template.TabPage7, Template.TabControl1.TabPages(0))
        Assert.StartsWith("Foot pulses", Template.RTFnotes.Text)
        ' With TabPage7 shown, a change to the first date picker becomes RCWeight's start date.
        Template.DateTimePicker1.Value = #12/1/2026#
        Assert.Equal(#12/1/2026#, Template.RCWeight.StartDate)
    End Sub

    <Fact>
    Public Sub WeightAndHeightGiveTheBmiAndTicksMarkTheirGroup()
        Open()
        ' Worked through: 95 / (1.78 × 1.78) = 95 / 3.1684 ≈ 29.98. It is shown to one decimal
        ' place as "30.0", and the BMI item is ticked.
        Template.RCHeight.vTextBox.Text = "1.78"
        Template.RCWeight.vTextBox.Text = "95"
        Assert.Equal("30.0", Template.RCBMI.vTextBox.Text)
        Assert.Equal(1S, Template.RCBMI.Value)
        Dim Before As Color = Template.LblDiagnosis.ForeColor
        ' Ticking type 2 turns the diagnosis label green and disables type 1. Unticking restores
        ' both.
        Template.RCType2.Value = 1
        Assert.Equal(Color.Green, Template.LblDiagnosis.ForeColor)
        Assert.False(Template.RCType1.Enabled)
        Template.RCType2.Value = 0
        Assert.Equal(Before, Template.LblDiagnosis.ForeColor)
        Assert.True(Template.RCType1.Enabled)
    End Sub

    <Fact>
    Public Sub AlbuminuriaFailsAceAndA2OnlyWhereNoneIsRecorded()
        Open(Sub()
                 Entry(#9/15/2026#, "451F.", "Glomerular filtration rate", "72")
                 Entry(#9/15/2026#, "46TC.", "Urine albumin:creatinine ratio", "2.1")
             End Sub)
        ' Renal results are on record but there is no ACE or A2 entry, so ticking microalbuminuria
        ' turns both labels red.
        Template.RCMicroAlb.Value = 1
        Assert.Equal(Color.Red, Template.LblACE.ForeColor)
        Assert.Equal(Color.Red, Template.LblA2.ForeColor)
        Open(Sub()
                 Entry(#9/15/2026#, "8B6B.", "ACE inhibitor prophylaxis")
                 Entry(#9/15/2026#, "8B6E.", "Angiotensin II receptor antagonist prophylaxis")
             End Sub)
        ' With both prophylaxis entries on record, the same tick leaves both labels out of red.
        Template.RCMicroAlb.Value = 1
        Assert.NotEqual(Color.Red, Template.LblACE.ForeColor)
        Assert.NotEqual(Color.Red, Template.LblA2.ForeColor)
    End Sub

    <Fact>
    Public Sub HistoryButtonsListTheirPageAndTheScripts()
        Open(Sub()
                 Entry(#9/15/2026#, "2469.", "Systolic blood pressure", "152")
                 Entry(#3/14/2024#, "137S.", "Ex smoker")
                 Script(#3/1/2024#, "02050501", "Ramipril 5mg capsules")
                 Script(#9/1/2026#, "02050502", "Losartan 50mg tablets")
                 Script(#9/1/2026#, "02120000", "Atorvastatin 40mg tablets")
                 Script(#1/10/2022#, "06010202", "Metformin 500mg tablets")
             End Sub)
        ' Each history button is clicked with its own node chosen first.
        ClickNode(Template, "Obs")
        ' The observations button lists only the systolic entry. The ex-smoker entry is not
        ' listed.
        Assert.Equal({CStr(#9/15/2026#) & "|Systolic blood pressure|152"}, RowsShownBy(Template.BtnObs).ToArray)
        ClickNode(Template, "ACE")
        ' Losartan and ramipril come back newest first. Atorvastatin appears only under statins,
        ' and metformin under neither button.
        Assert.Equal({CStr(#9/1/2026#) & "|Losartan 50mg tablets|", CStr(#3/1/2024#) & "|Ramipril 5mg capsules|"}, RowsShownBy(Template.BtnAces).ToArray)
        ClickNode(Template, "Blood")
        Assert.Equal({CStr(#9/1/2026#) & "|Atorvastatin 40mg tablets|"}, RowsShownBy(Template.BtnStatins).ToArray)
        ' The shared HistArray is left empty after the dialogs are closed.
        Assert.Empty(Diabetes.HistArray)
    End Sub

    <Fact>
    Public Sub DocumentationOpensInTheRegisteredBrowser()
        Dim Log As String = Path.GetTempFileName
        Environment.SetEnvironmentVariable("BROWSER_LOG", Log)
        ' The http open command in ClassesRoot is pointed at the test's browser script, which
        ' writes to the log the test reads.
        Microsoft.Win32.Registry.ClassesRoot.CreateSubKey("http\shell\open\command").SetValue("", """" & Path.Combine(Repo, "stubs", "browser.sh") & """ ""%1""")
        Open()
        ClickNode(Template, "Docs")
        ' The browser starts outside the test, so the log is polled every 50 ms for up to ten
        ' seconds. And evaluates both conditions on every pass.
        Dim Until As Date = Now.AddSeconds(10)
        Do While File.ReadAllText(Log) = "" And Now < Until
            Threading.Thread.Sleep(50)
        Loop
        ' The logged address must end with the diabetes page path.
        Assert.EndsWith("/services/diabetes.htm", File.ReadAllText(Log).Trim)
    End Sub

    <Fact>
    Public Sub SciDcSettingsAreReadBackOnTheNextStart()
        Answering(Sub() Template = New Diabetes)
        Using Settings As New FrmSettings
            Settings.Show()
            Settings.TxtUser.Text = "nurse.hughes"
            Settings.TxtUrl.Text = "https://scidc.example/test"
            Settings.TxtPassword.Text = "s3cret"
            Settings.TxtPractice.Text = "50123"
            Settings.BtnOK.PerformClick()
        End Using
        ' The shared fields are blanked so that the values checked later can only come from the
        ' registry.
        Diabetes.SCIUser = "" : Diabetes.SCIUrl = "" : Diabetes.SCIPass = "" : Diabetes.SCIPractice = ""
        ' The password is stored under the SCIReg prefix in its Main.SimpleCrypt form, not as it
        ' was typed.
        Dim Stored As Object = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Talrivik").GetValue(Diabetes.SCIReg & "SCIPass")
        Assert.Equal(Main.SimpleCrypt("s3cret"), Stored)
        ' Disposing this template and creating a new one makes the new template's start-up read
        ' the settings back.
        Template.Dispose()
        Answering(Sub() Template = New Diabetes)
        Assert.Equal("nurse.hughes", Diabetes.SCIUser)
        Assert.Equal("https://scidc.example/test", Diabetes.SCIUrl)
        Assert.Equal("s3cret", Diabetes.SCIPass)
        Assert.Equal("50123", Diabetes.SCIPractice)
        Using Settings As New FrmSettings
            Settings.Show()
            ' When the settings dialog opens again, it shows the password in its original form.
            Assert.Equal("s3cret", Settings.TxtPassword.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveFilesBloodPressureAndWeightAsOneEntryEach()
        Open()
        Template.RCSystolic.vTextBox.Text = "148"
        Template.RCDiastolic.vTextBox.Text = "86"
        Template.RCHeight.vTextBox.Text = "1.78"
        Template.RCWeight.vTextBox.Text = "95"
        Answering(Sub() Template.ToolStripButton6.PerformClick())
        Dim Message As String = File.ReadAllText(Filed)
        ' Systolic and diastolic are filed together as one 246.. entry with two attributes.
        Assert.Single(System.Text.RegularExpressions.Regex.Matches(Message, "<read_code>246"))
        Assert.Matches("<read_code>246\.\.00</read_code>\s*<attribute>\s*<name>SYSTOLIC</name>\s*<value>148</value>\s*</attribute>\s*<attribute>\s*<name>DIASTOLIC</name>\s*<value>86</value>", Message)
        ' With height and weight both given, BMI is filed as an attribute of the 22A.. entry, and
        ' no separate 22K.. entry appears.
        Assert.Matches("<read_code>22A\.\.00</read_code>(?:(?!</data>)[\s\S])*<name>BMI</name>\s*<value>30.0</value>", Message)
        Assert.DoesNotContain("22K..", Message)
    End Sub

    <Fact>
    Public Sub SaveDropsASystolicAloneAndFilesABmiAloneAsBmi()
        Open()
        Template.RCSystolic.vTextBox.Text = "148"
        Template.RCBMI.vTextBox.Text = "31"
        Answering(Sub() Template.ToolStripButton6.PerformClick())
        Dim Message As String = File.ReadAllText(Filed)
        ' A systolic reading with no diastolic is not filed. A BMI typed with no height or weight
        ' is filed on its own under 22K...
        Assert.DoesNotContain("<read_code>246", Message)
        Assert.Contains("<read_code>22K..00</read_code>", Message)
    End Sub

End Class
