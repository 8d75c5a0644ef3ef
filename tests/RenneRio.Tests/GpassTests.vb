Imports System.IO
Imports RenneRio
Imports Xunit

''' <summary>
''' The GPASS path (ClinicalSystem 1) through the NewGpass stand-in, and the ini setting reader.
''' </summary>
Public Class GpassTests

    Private Blank As FrmBlank

    ''' <summary>
    ''' The form is built under the Vision settings first. Only after the GPASS variables are set
    ''' and ClinicalSystem is switched do the gpasscode calls run. They leave the patient in the
    ''' shared FrmBlank.p that every test here reads.
    ''' </summary>
    Public Sub New()
        UseVision(1)
        Answering(Sub() Blank = New FrmBlank)
        Environment.SetEnvironmentVariable("GPASS_DATA", Path.Combine(Repo, "stubs", "gpass-data.xml"))
        Environment.SetEnvironmentVariable("GPASS_PATIENT_ID", "1001")
        Main.ClinicalSystem = FrmBlank.Systems.GPASS
        gpasscode.gGetclinicians()
        FrmBlank.p = gpasscode.getPatient()
    End Sub

    <Fact>
    Public Sub LoadHistoryTakesEventsValuesAndDrugs()
        ' Both flags are on before loading, so the load brings in the values and drugs checked
        ' below as well as events.
        Main.CareValues = True
        Main.Prescriptions = True
        gpasscode.gLoadHistory(FrmBlank.p)
        ' The helper returns every row with the code. Index 1 below shows that a code can carry
        ' more than one row.
        Dim Code As Func(Of String, DataRow()) = Function(ReadCode) Main.ClinicalHistory.Select("readcode = '" & ReadCode & "'")
        Assert.Equal("Diet and tablets", Code("C10F.")(0)("ReadCodeMeaningExtension"))
        Assert.Equal("138", Code("2469.")(0)("ReadCodeMeaningExtension"))
        Assert.Equal("2.0 to 3.0", Code("66Q7.")(0)("ReadCodeMeaningExtension"))
        Assert.Equal("Screening - Systolic", Code("2469.")(1)("ReadCodeDescription"))
        Assert.Equal(1, Main.PrescribingHistory.Select("BNFChapter = '0208020'").Length)
        Assert.Equal(1, Main.PrescribingHistory.Select("BNFChapter = '0205051'").Length)
        ' A name shorter than the first prefix tested ("Warfarin") still finds its chapter.
        Assert.Equal(1, Main.PrescribingHistory.Select("BNFChapter = '1001030'").Length)
    End Sub

    <Fact>
    Public Sub SaveEncounterSavesTickedItemsAndNotes()
        Main.DateConsult = Today
        Main.ConsultType = "1"
        Dim Rc As New RCvalue
        Rc.ReadCode = "136.."
        Rc.HiddenExt = ""
        Rc.vText = "28"
        Rc.Extension = "a week"
        Rc.Value = 1
        ' The order matters: create the encounter, then gSubmitread gathers the ticked items, then
        ' save. Nothing adds Rc to a list; constructing it and setting Value to 1 is enough for it
        ' to be picked up.
        gpasscode.gCreateEncounter()
        Main.gSubmitread()
        gpasscode.gSaveEncounter(New String("n"c, 600))
        ' The 600-character note is split: the first 255 characters go into Comment and the
        ' remaining 345 into Comment2.
        Assert.Equal(255, Main.NewEncounter.Comment.Length)
        Assert.Equal(345, Main.NewEncounter.Comment2.Length)
        Dim Saved = FrmBlank.p.ClinicalEvents.Cast(Of Object).Where(Function(Evt) TypeOf Evt Is NewGpass.ReadCodeEvent AndAlso Evt.ReadCode = "136..")
        ' The filed extension puts vText in brackets before Extension: "28" and "a week" give
        ' "(28) a week".
        Assert.Equal("(28) a week", Saved.Single.ReadCodeMeaningExtension)
    End Sub

    <Fact>
    Public Sub TheFormFilesToGpassWithItsClinicianAndNotes()
        Main.ConsultType = "1"
        Blank.CBoxClinician.Items.Add("Dr Ann Smith")
        ' The clinician just added is the last item, so it is selected by index Count - 1.
        Blank.CBoxClinician.SelectedIndex = Blank.CBoxClinician.Items.Count - 1
        Blank.ClinicalNotes.Text = "Seen with daughter"
        Dim Rc As New RCvalue
        Rc.ReadCode = "6896."
        Rc.Value = 1
        ' The save click runs under Answering so any confirmation box is closed rather than
        ' blocking the test.
        Answering(Sub() Blank.ToolStripButton6.PerformClick())
        Assert.Equal("Dr Ann Smith", Main.NewEncounter.Clinician.Name)
        Assert.Equal("Seen with daughter", Main.NewEncounter.Comment)
        Assert.Contains(FrmBlank.p.ClinicalEvents.Cast(Of Object), Function(Evt) TypeOf Evt Is NewGpass.ReadCodeEvent AndAlso Evt.ReadCode = "6896.")
        ' The saving option is kept beside the remembered clinician, not over it.
        gpasscode.gSetSavingInfo(True)
        Assert.Equal("Dr Ann Smith", Microsoft.Win32.Registry.CurrentUser.OpenSubKey("talrivik").GetValue(Main.gUser.UserID))
    End Sub

    <Fact>
    Public Sub IniSettingReadsBesideTheProgram()
        ' The ini file is looked up in the program's startup folder. Finally removes it even when
        ' an assertion fails.
        Dim Ini As String = Path.Combine(Windows.Forms.Application.StartupPath, "talrivik.ini")
        File.WriteAllText(Ini, "[Vision]" & vbCrLf & "Server=localhost" & vbCrLf)
        Try
            ' Section and key match regardless of case: "vision"/"server" finds
            ' "[Vision]"/"Server". A key that is absent gives "".
            Assert.Equal("localhost", Main.getinisetting("vision", "server"))
            Assert.Equal("", Main.getinisetting("Vision", "Port"))
        Finally
            File.Delete(Ini)
        End Try
    End Sub

End Class
