' Holds the constructor and button handlers of the diabetes form, plus the step that runs when its
' background work finishes. The constructor reads per-user connection settings from the current
' user's registry. When the background worker completes, the form shows history, applies
' highlighting, sorts the blood pressure, HbA1c and cholesterol values, and hands the chart arrays
' to their charts. The history buttons put one table into the shared Diabetes.HistArray, open
' FrmHistGrid to list it, and clear the list when the dialog closes.
Imports RenneRio

Partial Public Class Diabetes
    Inherits FrmBlank

    ' History vars
    Dim Amputee As Boolean = False, TreatmentFlag As Boolean = False, NonSmoker As Boolean = False, Albuminuria As Boolean = False
    Dim ACEUse As Boolean = False, A2Use As Boolean = False
    Dim HbA1c As Boolean = False, Cholesterol As Boolean = False, Systolic As Boolean = False, Diastolic As Boolean = False
    Dim HbA1cV As String = ""
    Dim CholesterolV As String = ""
    Dim SystolicV As String = "", DiastolicV As String = ""
    Dim HeightV As String = "", WeightV As String = "", BMIV As String = "", AlcoholV As String = "", eGFRV As String = ""
    Dim RatioV As String = "", WaistV As String = "", SerumCholV As String = "", CreatinineV As String = "", PCRV As String = ""
    Dim BMIGroup As Boolean = False, SmokingGroup As Boolean = False, EthnicityGroup As Boolean = False, DiagnosisGroup As Boolean = False, LocusGroup As Boolean = False, TreatmentGroup As Boolean = False
    Dim LPulsesGroup As Boolean = False, RPulsesGroup As Boolean = False, LSensationGroup As Boolean = False, RSensationGroup As Boolean = False, LRiskGroup As Boolean = False, RRiskGroup As Boolean = False
    Dim AlbuminStatGroup As Boolean = False, RatioGroup As Boolean = False, ACEGroup As Boolean = False, AngioGroup As Boolean = False
    ''' <summary>
    ''' Each history table is 41 rows by 3 columns, which matches the 0 To 40 row loop and the three
    ''' columns FrmHistGrid reads from every table.
    ''' </summary>
    Dim DiagnosisHist(40, 2) As String
    Dim ObsHist(40, 2) As String
    Dim LifestyleHist(40, 2) As String
    Dim FootHist(40, 2) As String, BloodHist(40, 2) As String, UrineHist(40, 2) As String, ACEHist(40, 2) As String, ManagementHist(40, 2) As String, RetinalHist(40, 2) As String, ExceptionHist(40, 2) As String, SexualHist(40, 2) As String, FeetHist(40, 2) As String, CardioHist(40, 2) As String, EyesHist(40, 2) As String, RenalHist(40, 2) As String, Statins(40, 2) As String, ACEs(40, 2) As String
    Dim bpArray(6, 3) As String, bpArray2(6, 3) As String, bpChartArray(5, 5) As String, hba1cArray(6, 2) As String, hba1cChartArray(5, 3) As String, CholArray(6, 2) As String, CholChartArray(5, 3) As String
    Dim exiting As Boolean = False
    Dim LPulseNorm As Boolean = False, RPulseNorm As Boolean = False, LPulseAbnorm As Boolean = False, RPulseAbnorm As Boolean = False, LSensNorm As Boolean = False, RSensNorm As Boolean = False
    Dim LSensAbnorm As Boolean = False, RSensAbnorm As Boolean = False, LModRisk As Boolean = False, RModRisk As Boolean = False, LHighRisk As Boolean = False, RHighRisk As Boolean = False
    Dim NewHbA1c As Boolean = False, OldHbA1c As Boolean = False, HbA1cGroup As Boolean = False

    Dim filename As String = "hi_sci_dc.exe"
    Dim saved As Boolean = False
    Dim History As New History
    Dim NoBMI As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run before anything else so the designer controls exist before the
    ''' handlers touch them.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Main.CareValues = True
        Main.Prescriptions = True
        SCIReg = My.User.Name
        Try
            Dim regKey, SCIKey As Microsoft.Win32.RegistryKey
            regKey = Microsoft.Win32.Registry.CurrentUser
            ' CreateSubKey opens the key, or creates it if it is missing, so a first run returns
            ' the defaults below instead of failing.
            SCIKey = regKey.CreateSubKey("Software\Talrivik")

            ' Value names are the Windows user name followed by a fixed suffix, which keeps
            ' separate settings for each login under one key.
            SCIUser = SCIKey.GetValue(SCIReg & "SCIUser", "")
            SCIUrl = SCIKey.GetValue(SCIReg & "SCIurl", "https://scidc.example/region/scidc")
            SCIPass = SCIKey.GetValue(SCIReg & "SCIPass", "")
            SCIPractice = SCIKey.GetValue(SCIReg & "SCIPractice", "")
            SCIKey.Close()
            ' The stored password is passed through Main.SimpleCrypt after the key is closed; if
            ' any registry call throws first, this line is skipped.
            SCIPass = Main.SimpleCrypt(SCIPass)
        Catch ex As Exception

        End Try

    End Sub


    Function version() As String
        Dim myFileVersionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location)
        Return (myFileVersionInfo.FileMajorPart & "." & myFileVersionInfo.FileMinorPart & "." & myFileVersionInfo.FileBuildPart & "." & myFileVersionInfo.FilePrivatePart)
    End Function

    Private Sub BtnPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPassword.Click
        Dim SCIPassword As New FrmSettings
        SCIPassword.ShowDialog()

    End Sub

    Private Sub BtnAces_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAces.Click
        Dim HistDisplay As New FrmHistGrid
        ' FrmHistGrid lists every table in HistArray, so exactly one table is added before the
        ' dialog opens.
        Diabetes.HistArray.Add(ACEs)

        HistDisplay.ShowDialog()
        ' ShowDialog blocks until the grid closes, so clearing here keeps this table out of the
        ' next history display.
        Diabetes.HistArray.Clear()
    End Sub


    Private Sub BtnStatins_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStatins.Click
        Dim HistDisplay As New FrmHistGrid
        Diabetes.HistArray.Add(Statins)

        HistDisplay.ShowDialog()
        Diabetes.HistArray.Clear()
    End Sub


    Private Sub BtnSCI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSCI.Click
        Dim SCI As New frmSCIDC

        SCI.ShowDialog()
    End Sub

    Public Overrides Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' History display and highlighting run before the sorts, and the three sorts run before
        ' their arrays are assigned to the charts.
        Show_History()
        SetHighlight()

        SortBPValues()
        SortHbA1cValues()
        SortCholValues()
        BPChart.ChartData = bpChartArray
        HbA1cChart.ChartData = hba1cChartArray
        CholesterolChart.ChartData = CholChartArray

        ' The History object is disposed once its results are shown and is not recreated in this
        ' file.
        History.Dispose()

        For Each Control As RCvalue In RcCollection
            ' Every value control gets a tooltip except the one with this fixed read code; every
            ' combo box gets one without exception.
            If Control.ReadCode <> "9N4Z." Then ToolTipText(Control)
        Next

        For Each Combo As RcCombo In ComboCollection
            ToolTipText(Combo)
        Next
    End Sub



End Class
