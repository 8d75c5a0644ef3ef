Imports System.IO
Imports RenneRio
Imports Xunit

''' <summary>
''' The Vision path: the patient, the history and the filing, through the Vision stand-ins.
''' </summary>
Public Class VisionTests

    Private Blank As FrmBlank
    ''' <summary>
    ''' Filed is the file UseVision returns, which the filing appends to.
    ''' </summary>
    Private ReadOnly Filed As String

    Public Sub New()
        ' Patient 1 is selected and prescriptions are switched on before the form is built.
        Filed = UseVision(1)
        Main.Prescriptions = True
        Answering(Sub() Blank = New FrmBlank)
    End Sub

    <Fact>
    Public Sub GetPatientReadsTheSelectedPatient()
        Dim Patient As NewGpass.Patient = Vision.vGetPatient()
        Assert.Equal("Fenwick", Patient.Surname)
        Assert.Equal("Alan", Patient.Forename)
        Assert.Equal(NewGpass.EnumSex.Male, Patient.Sex)
        Assert.Equal(#4/12/1968#, Patient.DateOfBirth)
        Assert.Equal(1204681235.0, Patient.CHINumber)
        ' vGetPatient also sets Main.CurrentClinician.
        Assert.Equal("Dr Morgan Ellen", Main.CurrentClinician.Name)
    End Sub

    <Fact>
    Public Sub TheFormLoadsTheHistoryAndFilesWhenSaved()
        ' Building the form already fills PatientName, forename first.
        Assert.Equal("Alan Fenwick", Main.PatientName)
        ' ShowLoaded pumps messages until FormLoaded is set or 30 seconds pass. Answering closes
        ' any dialog shown meanwhile.
        Answering(Sub() ShowLoaded(Blank))
        Assert.True(Blank.FormLoaded)
        Assert.NotEmpty(Main.ClinicalHistory.Select("readcode = '2469.'"))
        Dim Rc As New RCvalue
        Rc.ReadCode = "6896."
        Rc.Value = 1
        Answering(Sub() Blank.ToolStripButton6.PerformClick())
        ' Saving closes and disposes the form, and the filed message carries the ticked code
        ' padded to seven characters.
        Assert.True(Blank.IsDisposed)
        Assert.Contains("<read_code>6896.00</read_code>", File.ReadAllText(Filed))
    End Sub

    <Fact>
    Public Sub LoadHistoryFillsBothTables()
        Vision.vLoadHistory()
        ' The helper takes the first matching row and throws if the code has none.
        Dim Row As Func(Of String, DataRow) = Function(Code) Main.ClinicalHistory.Select("readcode = '" & Code & "'")(0)
        Assert.Equal("142", Row("2469.")("ReadCodeMeaningExtension"))
        Assert.Equal("86", Row("246A.")("ReadCodeMeaningExtension"))
        Assert.Equal("Body mass index", Row("22K..")("ReadCodeDescription"))
        Assert.Equal("30.1", Row("22K..")("ReadCodeMeaningExtension"))
        Assert.Equal("28", Row("136..")("ReadCodeMeaningExtension"))
        Assert.Equal(#3/14/2024#, Row("246A.")("StartDate"))
        Dim Ramipril() As DataRow = Main.PrescribingHistory.Select("BNFChapter = '02050501'")
        Assert.StartsWith("Ramipril", CStr(Ramipril(0)("DrugName")))
        ' LIKE matches any chapter starting with 0410.
        Assert.True(CBool(Main.PrescribingHistory.Select("BNFChapter like '0410%'")(0)("Acute")))
    End Sub

    <Fact>
    Public Sub SaveEncounterFilesTheConsultationAndItsData()
        ' This test resets the shared submission state itself, since this class's constructor does
        ' not.
        Main.rcData = "" : Main.intSeq = 1 : Main.Popup = False
        Dim Rc As New RCvalue
        Rc.ReadCode = "44TB."
        Rc.vText = "58"
        Rc.Value = 1
        Main.vSubmitread()
        ' Answering returns the titles of the dialogs it closed, so an empty list means no message
        ' box appeared.
        Dim Shown As List(Of String) = Answering(Sub() Vision.vSaveEncounter("Fenwick", "Alan", "12/04/1968", "", "1"))
        Dim Message As String = File.ReadAllText(Filed)
        Assert.Empty(Shown)
        Assert.Contains("<consultation>", Message)
        ' patient_id comes from the fifth argument, as the "999" case below shows.
        Assert.Contains("<patient_id>1</patient_id>", Message)
        Assert.Contains("<staff_id>1</staff_id>", Message)
        Assert.Contains("<read_code>44TB.00</read_code>", Message)
    End Sub

    <Fact>
    Public Sub SaveEncounterReportsAnUnknownPatient()
        Dim Shown As List(Of String) = Answering(Sub() Vision.vSaveEncounter("Nobody", "Known", "01/01/1970", "", "999"))
        ' An unknown patient raises exactly one dialog, yet the message is still filed under the
        ' given id.
        Assert.Single(Shown)
        Assert.Contains("<patient_id>999</patient_id>", File.ReadAllText(Filed))
    End Sub

End Class
