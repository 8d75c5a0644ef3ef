' Prepares the diabetes form when it opens: unless the abort flag on Main is set, it fills the
' coded drop-down lists, builds the navigation tree, sets the version label, resets the tabs and
' writes the summary grid's headings and row labels. All of this runs in the Load handler in a
' fixed order, using patient data already held on Main (name, date of birth, clinical system).
' Each list entry is an rcclass paired with a string key counting up from "0". The tree's parent
' nodes are looked up again by key, so the order of the Add calls matters. The Shared fields
' declared here belong to the class itself rather than to any one open window.
Imports RenneRio

Partial Public Class Diabetes
    Inherits RenneRio.FrmBlank

    ''' <summary>
    ''' Shared, so one list serves every Diabetes window and outlives any single one. It is created
    ''' once for the class, and nothing in this handler clears or fills it.
    ''' </summary>
    Public Shared HistArray As New ArrayList

    ''' <summary>
    ''' These five Shared strings start empty and are not read or written by the Load handler. Any
    ''' value they hold is set by other code and is seen by every instance.
    ''' </summary>
    Public Shared SCIUser As String = ""
    Public Shared SCIPass As String = ""
    Public Shared SCIReg As String = ""
    Public Shared SCIUrl As String = ""
    Public Shared SCIPractice As String = ""

    ''' <summary>
    ''' Runs once as the form loads. The abort check must come first. The Complications parent node
    ''' must be added before its children, which are located by key.
    ''' </summary>
    Private Sub Diabetes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When the flag is set the form closes before any setup. Close does not end this method,
        ' so the Return is what stops the remaining steps from running on a closing form.
        If Main.AbortFlag = True Then
            Me.Close()
            Return
        End If

        ' The window title becomes "(Diabetes) " followed by the patient name taken from Main.
        Me.Text = "(Diabetes) " & Main.PatientName

        ' PatientDOB is compared as a date against the day sixteen years before today, so a later
        ' date means under 16. A patient born fifteen years ago gets NoBMI; one born seventeen
        ' years ago does not.
        If Main.PatientDOB > Today.AddYears(-16) Then
            NoBMI = True    'no BMI data this is a child 
        End If

        ' GroupBox6 starts hidden, and nothing in this handler shows it again.
        GroupBox6.Visible = False

        ' Ethnicity keys run from "0" to "27" in steps of one. Entries with 0 as the third
        ' argument and empty code strings are blank spacers and group headings placed around each
        ' group. The indented entries with 2 carry a longer term and two code strings. Keys are
        ' written by hand, so an inserted line needs its own key and the following keys shifted to
        ' keep the run unbroken.
        RcCEthnicity.AddToList(New rcclass("", "", 0, "", "", "", "", NULL_DATE, ""), "0") 'NB. Code revised following release  5.0.2.0
        RcCEthnicity.AddToList(New rcclass("GROUP 1 - WHITE", "", 0, "", "", "", "", NULL_DATE, ""), "1")
        RcCEthnicity.AddToList(New rcclass("  1A Scottish", "Scottish - ethn cat 2001census", 2, "", "", "9i21.", "YamSg"), "2")
        RcCEthnicity.AddToList(New rcclass("  1B Other British", "British/mixed British 2001cens", 2, "", "", "9i0..", "YamS6", NULL_DATE, ""), "3")
        RcCEthnicity.AddToList(New rcclass("  1C Irish", "Irish - ethn categ 2001 census", 2, "", "", "9i1..", "YamS8", NULL_DATE, ""), "4")
        RcCEthnicity.AddToList(New rcclass("  1D Any other White background", "Other White - eth cat 2001cens", 2, "", "", "9i2..", "YamSA", NULL_DATE, ""), "5")
        RcCEthnicity.AddToList(New rcclass("", "", 0, "", "", "", "", NULL_DATE, ""), "6")
        RcCEthnicity.AddToList(New rcclass("GROUP 2 - MIXED", "", 0, "", "", "", "", NULL_DATE, ""), "7")
        RcCEthnicity.AddToList(New rcclass("  2A Any mixed Background", "Other Mixed - eth cat 2001cens", 2, "", "", "9i6..", "YamSI", NULL_DATE, ""), "8")
        RcCEthnicity.AddToList(New rcclass("", "", 0, "", "", "", "", NULL_DATE, ""), "9")
        RcCEthnicity.AddToList(New rcclass("GROUP 3 - ASIAN OR ASIAN BRITISH", "", 0, "", "", "", "", NULL_DATE, ""), "10")
        RcCEthnicity.AddToList(New rcclass("  3A Indian", "Indian/British Indian 2001cens", 2, "", "", "9i7..", "YamSK", NULL_DATE, ""), "11")
        RcCEthnicity.AddToList(New rcclass("  3B Pakistani", "Pakistani/Brit Pakist 2001cens", 2, "", "", "9i8..", "YamSM", NULL_DATE, ""), "12")
        RcCEthnicity.AddToList(New rcclass("  3C Bangladeshi", "Bangladeshi/Brit Bangl 2001cen", 2, "", "", "9i9..", "YamSO", NULL_DATE, ""), "13")
        RcCEthnicity.AddToList(New rcclass("  3D Chinese", "Chinese - ethn cat 2001 census", 2, "", "", "9iE..", "YamSY", NULL_DATE, ""), "14")
        RcCEthnicity.AddToList(New rcclass("  3E Any other Asian background", "Other Asian - eth cat 2001cens", 2, "", "", "9iA..", "YamSQ", NULL_DATE, ""), "15")
        RcCEthnicity.AddToList(New rcclass("", "", 0, "", "", "", "", NULL_DATE, ""), "16")
        RcCEthnicity.AddToList(New rcclass("GROUP 4 - BLACK OR BLACK BRITISH", "", 0, "", "", "", "", NULL_DATE, ""), "17")
        RcCEthnicity.AddToList(New rcclass("  4A Caribbean", "Caribbean - eth cat 2001census", 2, "", "", "9iB..", "YamSS", NULL_DATE, ""), "18")
        RcCEthnicity.AddToList(New rcclass("  4B African", "African - ethn cat 2001 census", 2, "", "", "9iC..", "YamSU", NULL_DATE, ""), "19")
        RcCEthnicity.AddToList(New rcclass("  4C Any other Black background", "Other Black - eth cat 2001cens", 2, "", "", "9iD..", "YamSW", NULL_DATE, ""), "20")
        RcCEthnicity.AddToList(New rcclass("", "", 0, "", "", "", "", NULL_DATE, ""), "21")
        RcCEthnicity.AddToList(New rcclass("GROUP 5 - OTHER ETHNIC BACKGROUND", "", 0, "", "", "", "", NULL_DATE, ""), "22")
        RcCEthnicity.AddToList(New rcclass("  A Any other ethnic background", "Other - ethn categ 2001 census", 2, "", "", "9iF..", "YamSa", NULL_DATE, ""), "23")
        RcCEthnicity.AddToList(New rcclass("", "", 0, "", "", "", "", NULL_DATE, ""), "24")
        RcCEthnicity.AddToList(New rcclass("GROUP 6 - REFUSED/NOT PROVIDED BY PATIENT", "", 0, "", "", "", "", NULL_DATE, ""), "25")
        RcCEthnicity.AddToList(New rcclass("  6A Ethn categ not stated", "Ethn cat not stated 2001census", 2, "", "", "9iG..", "YamSc", NULL_DATE, ""), "26")
        RcCEthnicity.AddToList(New rcclass("", "", 0, "", "", "", "", NULL_DATE, ""), "27")

        ' The urine list follows the same pattern as the lists below: a blank entry under key "0",
        ' then one coded entry per result with keys counting up by one. Here the display text and
        ' the second argument are the same string.
        RcCUrine.AddToList(New rcclass("", "", 0, "", "", "", "", NULL_DATE, ""), "0")
        RcCUrine.AddToList(New rcclass("Urine protein test not done", "Urine protein test not done", 2, "", "", "4671.", "00djR", NULL_DATE, ""), "1")
        RcCUrine.AddToList(New rcclass("Urine protein test negative", "Urine protein test negative", 2, "", "", "4672.", "00djS", NULL_DATE, ""), "2")
        RcCUrine.AddToList(New rcclass("Urine protein test = trace", "Urine protein test = trace", 2, "", "", "4673.", "00djT", NULL_DATE, ""), "3")
        RcCUrine.AddToList(New rcclass("Urine protein test = +", "Urine protein test = +", 2, "", "", "4674.", "00djU", NULL_DATE, ""), "4")
        RcCUrine.AddToList(New rcclass("Urine protein test = ++", "Urine protein test = ++", 2, "", "", "4675.", "00djV", NULL_DATE, ""), "5")
        RcCUrine.AddToList(New rcclass("Urine protein test = +++", "Urine protein test = +++", 2, "", "", "4676.", "00djW", NULL_DATE, ""), "6")
        RcCUrine.AddToList(New rcclass("Proteinuria", "Proteinuria", 2, "", "", "4678.", "00djY", NULL_DATE, ""), "7")

        ' Three smoking statuses under keys "1" to "3", after the blank "0" entry.
        RcCSmokingStat.AddToList(New rcclass("", "", 0, "", "", "", "", NULL_DATE, ""), "0")
        RcCSmokingStat.AddToList(New rcclass("Current smoker", "Current smoker", 2, "", "", "137R.", "00cFx", NULL_DATE, ""), "1")
        RcCSmokingStat.AddToList(New rcclass("Ex smoker", "Ex smoker", 2, "", "", "137S.", "00cFy", NULL_DATE, ""), "2")
        RcCSmokingStat.AddToList(New rcclass("Never smoked tobacco", "Never smoked tobacco", 2, "", "", "1371.", "00cFX", NULL_DATE, ""), "3")

        ' Activity levels run from least to most exercise under keys "1" to "5", so a higher key
        ' means a higher stated level.
        RcCActivity.AddToList(New rcclass("", "", 0, "", "", "", "", NULL_DATE, ""), "0")
        RcCActivity.AddToList(New rcclass("Exercise physically impossible", "Exercise physically impossible", 2, "", "", "1381.", "00cG1", NULL_DATE, ""), "1")
        RcCActivity.AddToList(New rcclass("Avoids even trivial exercise", "Avoids even trivial exercise", 2, "", "", "1382.", "00cG2", NULL_DATE, ""), "2")
        RcCActivity.AddToList(New rcclass("Enjoys light exercise", "Enjoys light exercise", 2, "", "", "1383.", "00cG3", NULL_DATE, ""), "3")
        RcCActivity.AddToList(New rcclass("Enjoys moderate exercise", "Enjoys moderate exercise", 2, "", "", "1384.", "00cG4", NULL_DATE, ""), "4")
        RcCActivity.AddToList(New rcclass("Enjoys heavy exercise", "Enjoys heavy exercise", 2, "", "", "1385.", "00cG5", NULL_DATE, ""), "5")

        ' The right and left foot risk lists are parallel: the same four grades sit under keys "1"
        ' to "4", so a key means the same grade on either side. Each side still has its own code
        ' strings, so the two lists cannot share entries.
        RcCRRisk.AddToList(New rcclass("", "", 0, "", "", "", "", NULL_DATE, ""), "0")
        RcCRRisk.AddToList(New rcclass("Right diabetic foot at low risk", "O/E - R diab foot at low risk", 2, "", "", "2G5E.", "Yal94", NULL_DATE, ""), "1")
        RcCRRisk.AddToList(New rcclass("Right diabetic foot at moderate risk", "O/E - R diab foot at moderate risk", 2, "", "", "2G5F.", "Yal9P", NULL_DATE, ""), "2")
        RcCRRisk.AddToList(New rcclass("Right diabetic foot at high risk", "O/E - R diab foot at high risk", 2, "", "", "2G5G.", "Yal95", NULL_DATE, ""), "3")
        RcCRRisk.AddToList(New rcclass("Right diabetic foot ulcerated", "O/E - R diab foot - ulcerated", 2, "", "", "2G5H.", "Yal96", NULL_DATE, ""), "4")


        RcCLRisk.AddToList(New rcclass("", "", 0, "", "", "", "", NULL_DATE, ""), "0")
        RcCLRisk.AddToList(New rcclass("Left diabetic foot at low risk", "O/E - L diab foot at low risk", 2, "", "", "2G5I.", "Yal98", NULL_DATE, ""), "1")
        RcCLRisk.AddToList(New rcclass("Left diabetic foot at moderate risk", "O/E - L diab foot at moderate risk", 2, "", "", "2G5J.", "Yal9O", NULL_DATE, ""), "2")
        RcCLRisk.AddToList(New rcclass("Left diabetic foot at high risk", "O/E - L diab foot at high risk", 2, "", "", "2G5K.", "Yal99", NULL_DATE, ""), "3")
        RcCLRisk.AddToList(New rcclass("Left diabetic foot ulcerated", "O/E - L diab foot - ulcerated", 2, "", "", "2G5L.", "Yal97", NULL_DATE, ""), "4")

        ' All four blindness entries share the same second argument and both code strings. Only
        ' the display text and the fifth argument differ, so the fifth argument is the only field
        ' passed to rcclass that tells the causes apart.
        RcCBlind.AddToList(New rcclass("", "", 0, "", "", "", "", NULL_DATE, ""), "0")
        RcCBlind.AddToList(New rcclass("Diabetic cause", "Blindness both eyes NOS", 2, "", "Diabetic cause", "F490z", "00l4l", NULL_DATE, ""), "1")
        RcCBlind.AddToList(New rcclass("Non-diabetic cause", "Blindness both eyes NOS", 2, "", "Non-diabetic cause", "F490z", "00l4l", NULL_DATE, ""), "2")
        RcCBlind.AddToList(New rcclass("Blind, cause unknown", "Blindness both eyes NOS", 2, "", "Blind, cause unknown", "F490z", "00l4l", NULL_DATE, ""), "3")
        RcCBlind.AddToList(New rcclass("Blind, potentially reversible cause", "Blindness both eyes NOS", 2, "", "Blind, potentially reversible cause", "F490z", "00l4l", NULL_DATE, ""), "4")

        ' The right and left amputation lists reuse identical code strings for each level. The
        ' side is carried only by the fifth argument, "(Right sided)" here and "(Left sided)" in
        ' the next list.
        RcCRAmp.AddToList(New rcclass("", "", 0, "", "", "", "", NULL_DATE, ""), "0")
        RcCRAmp.AddToList(New rcclass("Amputation above knee", "Amputation above knee", 2, "", "(Right sided)", "7L062", "00h8D", NULL_DATE, ""), "1")
        RcCRAmp.AddToList(New rcclass("Amputation below knee", "Amputation below knee", 2, "", "(Right sided)", "7L064", "00h8F", NULL_DATE, ""), "2")
        RcCRAmp.AddToList(New rcclass("Amputation of foot", "Amputation of foot", 2, "", "(Right sided)", "7L07.", "00h8I", NULL_DATE, ""), "3")
        RcCRAmp.AddToList(New rcclass("Amputation of toe", "Amputation of toe", 2, "", "(Right sided)", "7L08.", "00h8P", NULL_DATE, ""), "4")

        RcCLAmp.AddToList(New rcclass("", "", 0, "", "", "", "", NULL_DATE, ""), "0")
        RcCLAmp.AddToList(New rcclass("Amputation above knee", "Amputation above knee", 2, "", "(Left sided)", "7L062", "00h8D", NULL_DATE, ""), "1")
        RcCLAmp.AddToList(New rcclass("Amputation below knee", "Amputation below knee", 2, "", "(Left sided)", "7L064", "00h8F", NULL_DATE, ""), "2")
        RcCLAmp.AddToList(New rcclass("Amputation of foot", "Amputation of foot", 2, "", "(Left sided)", "7L07.", "00h8I", NULL_DATE, ""), "3")
        RcCLAmp.AddToList(New rcclass("Amputation of toe", "Amputation of toe", 2, "", "(Left sided)", "7L08.", "00h8P", NULL_DATE, ""), "4")

        ' Nodes.Add(key, text) stores the first argument as the node's Name, which Find later
        ' matches. Find("Root", True) searches the whole tree and returns an array, and (0) takes
        ' the first match. A misspelt key would give an empty array, and indexing it would throw.
        Dim node As TreeNode
        node = TreeView1.Nodes.Add("Root", "Summary")
        node = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Trends", "Trend Graphs")
        node = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Diagnosis", "Diagnosis & Care")
        node = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Obs", "BMI & BP")
        node = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Lifestyle", "Lifestyle & Advice")
        node = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Foot", "Foot Examination")
        node = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Blood", "HbA1c, eGFR & Cholesterol")
        node = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Urine", "Urine Testing & Excretion")
        node = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("ACE", "ACE / Angiotensin II Use")
        node = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Management", "Management & Review")
        node = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Retinal", "Retinal Screening & Flu Vac")
        node = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Exceptions", "Exception Reporting")
        node = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Complications", "Complications")
        node = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("History", "History")
        node = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Docs", "Diabetes Documentation")
        ' These five nodes go under Complications, so they must come after the line that adds the
        ' Complications node. Moved earlier, Find would return an empty array and the (0) index
        ' would fail.
        node = TreeView1.Nodes.Find("Complications", True)(0).Nodes.Add("Sexual", "Sexual Dysfunction")
        node = TreeView1.Nodes.Find("Complications", True)(0).Nodes.Add("Cardio", "Cardiovascular")
        node = TreeView1.Nodes.Find("Complications", True)(0).Nodes.Add("Renal", "Renal")
        node = TreeView1.Nodes.Find("Complications", True)(0).Nodes.Add("Feet", "Feet")
        node = TreeView1.Nodes.Find("Complications", True)(0).Nodes.Add("Eyes", "Eyes")
        ' ExpandAll opens every node, then the next two lines close Docs and Complications again.
        ' The tree therefore opens with the top-level sections visible but those two folded.
        TreeView1.ExpandAll()

        ' Passing False to Collapse also collapses each child node, so the Complications
        ' subsections stay folded when it is reopened.
        TreeView1.Nodes.Find("Docs", True)(0).Collapse(False)
        TreeView1.Nodes.Find("Complications", True)(0).Collapse(False)

        ' The notes box starts with the summary text stored as RTF in the project's resources.
        RTFnotes.Rtf = My.Resources.StrRtfSummary

        ' The version label depends on Main.ClinicalSystem: each of the two checked systems shows
        ' its own version constant from FrmBlank. Any other value leaves the label text as
        ' designed.
        If Main.ClinicalSystem = Systems.GPASS Then         ' GPASS filing system in use.
            LblVersion.Text = "Version " + RenneRio.FrmBlank.HiGVersion
        End If

        If Main.ClinicalSystem = Systems.VISION Then
            LblVersion.Text = "Version " + RenneRio.FrmBlank.HiVVersion
        End If

        ' Clearing the tab pages and adding TabPage1 back leaves only that first page on show. The
        ' other pages still exist on the form but are not displayed unless added again.
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(TabPage1)

        ' Row 0 of GridArray3 holds the column headings Data, Date and Comments. Rows 1 to 24 get
        ' only their label in column 0 here, and their columns 1 and 2 are left as they were.
        GridArray3(0, 0) = "Data"
        GridArray3(0, 1) = "Date"
        GridArray3(0, 2) = "Comments"

        ' Each item has a fixed row, for example BMI in row 14 and HbA1c in row 17. A date or
        ' comment for an item therefore belongs in the same row index, in columns 1 and 2.
        GridArray3(1, 0) = "Diagnosis (most recent)"
        GridArray3(2, 0) = "Ethnicity"
        GridArray3(3, 0) = "Locus of care"
        GridArray3(4, 0) = "Current treatment"
        GridArray3(5, 0) = "Smoking status"
        GridArray3(6, 0) = "Smoking cessation advice"
        GridArray3(7, 0) = "Alcohol consumption"
        GridArray3(8, 0) = "Left foot pulses"
        GridArray3(9, 0) = "Right foot pulses"
        GridArray3(10, 0) = "Left foot sensation"
        GridArray3(11, 0) = "Right foot sensation"
        GridArray3(12, 0) = "Left foot risk category"
        GridArray3(13, 0) = "Right foot risk category"
        GridArray3(14, 0) = "BMI"
        GridArray3(15, 0) = "Systolic"
        GridArray3(16, 0) = "Diastolic"
        GridArray3(17, 0) = "HbA1c"
        GridArray3(18, 0) = "Total cholesterol"
        GridArray3(19, 0) = "eGFR"
        GridArray3(20, 0) = "Urinary microalbumin result"
        GridArray3(21, 0) = "Albumin excretion stage"
        GridArray3(22, 0) = "ACE inhibitor use"
        GridArray3(23, 0) = "Angiotensin II use"
        GridArray3(24, 0) = "Management plan"

        ' History is shown as the last step, after the lists, tree, tabs and grid labels are in
        ' place.
        History.Show()

    End Sub

End Class
