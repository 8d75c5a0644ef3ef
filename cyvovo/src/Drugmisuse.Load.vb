Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports Microsoft.Office.Interop

Imports Microsoft
Imports System

Imports RenneRio
Imports RenneRio.Demographics
Imports RenneRio.gpasscode
Imports RenneRio.Sql
Imports RenneRio.OdbcUtils
Imports RenneRio.StrFuncs
Imports RenneRio.Main
Imports RenneRio.SystemVariables

Partial Public Class Drugmisuse
    Inherits FrmBlank

    '''These variables are used to control which tabpages / blocks are filled in
    '''This means that if a condition isn't met oh the clinician is ignored in later checking

    Dim DoPCR As Boolean = False  'boolean to indicate that form should check if patient requires a HepC PCR
    Dim DoAntig As Boolean = False  'boolean to indicate that form should check if patient requires a HepC Agnt
    Dim Dependents As Boolean = False  'boolean to indicate that form should check if patient has children < 18 yrs
    Dim CombinedImm As Boolean = False  'boolean to indicate that form should check combined immunisation dates
    Dim Referral As Boolean = False  'boolean to indicate that form should check recent referred date, etc.
    Dim Review As Boolean = False   'boolean to indicate that form should check dates for review etc.
    Dim HIVPos As Boolean = False   'boolean to indicate that form should check HIV status, etc.
    Dim Injectingflag As Boolean = False    'boolean to indicate that form should check if clinician recorded that the patient injects
    Dim Prescribingflag As Boolean = False  'boolean to indicate that form should check if clinician recorded that the patient is prescribed
    Dim Dependentflag As Boolean = False    'boolean to indicate that form should check if clinician recorded that the patient Depends
    Dim HepCflag As Boolean = False   'boolean to indicate that form should check if patient has a HepC (values unknown,exposure,detectable,undetectable)
    Dim Antigflag As Boolean = False  'boolean to indicate that form should check Hep C Antigen status
    Dim PCRflag As Boolean = False    'boolean to indicate that form should check Hep C PCR status
    Dim HIVflag As Boolean = False    'boolean to indicate that form should check HIV status (negative)
    Dim ImmAflag As Boolean = False     'boolean to indicate that form should check Hep A immunisation status
    Dim ImmBflag As Boolean = False     'boolean to indicate that form should check Hep B immunisation status
    Dim PCRPos As Boolean = False     'boolean to indicate that form should check Hep C PCR results
    ''' <summary>
    ''' VB array bounds are upper bounds, so this holds 21 rows by 3 columns, indices 0 to 20 and 0
    ''' to 2.
    ''' </summary>
    Dim RegimeHist(20, 2) As String  'Array to hold the drug prescribing regime information
    Dim Injecting As Boolean = False    'patient has recently injected (either read code or answered yes to injection check questions)
    Dim NotInj As Boolean = False   'patient has answered no to injecting in recent past
    Dim Chronic As Boolean = False  'Patient has a Hep C exposure of greater than 6 months duration
    Dim Unknown As Boolean = False  'Patient has an unknown HepC status
    Dim Dates As Boolean = False    'Results form needs to ask for dates on positive/negative tests
    Dim CellFont As Font = New Font("Arial", 8, FontStyle.Bold)
    Dim saved As Boolean = False    'Variable to store whether data on screen has been saved

    Dim drug1 As String = "" 'to store each value of drug 1 direct from cell, with Regime
    Dim drug2 As String = "" 'to store each value of drug 2 direct from cell, with Regime
    ''' <summary>
    ''' Declared with upper bound 2, so it has three slots, 0 to 2, one more than the two values it
    ''' is meant to hold.
    ''' </summary>
    Dim splitdrug1(2) As String 'Array to hold 2 values from drug 1 array 1,(if they are there), String before regime, regime
    Dim splitdrug2(2) As String 'Array to hold 2 values from drug 2 array 1,(if they are there), String before regime, regime
    Dim Contract As String = "" 'To store contract type, with Contract
    ''' <summary>
    ''' Upper bound 1 gives two slots, index 0 for the contract type and index 1 for the clinician's
    ''' name.
    ''' </summary>
    Dim splitcontract(1) As String 'Array to hold 2 values from contract, 1 is contract type, (if they are there), 2 is name of doc 
    Dim Drug1Changed As Boolean = False 'To store whether drug 1 has been edited
    Dim Drug2Changed As Boolean = False 'To store whether drug 2 has been edited
    Dim StartStop1 As Boolean = False 'To store Boolean of whether there has been a change to drug A
    Dim StartStop2 As Boolean = False 'To store Boolean of whether there has been a change to drug B
    Dim contractgroup As Boolean = False 'To store whether contract has been changed

    Dim CurrentScreen As String = "" 'string to store questions for each screen, so they are not repeated
    Dim MethNotReq As Boolean = False 'INDICATES METHADONE NOT REQUIRED

    Dim History As RenneRio.History = New RenneRio.History()

    Dim ChronicHepB As Boolean = False 'indicates chronicly infected hep B patient
    Dim DontTick As Boolean = False ' Indicates that data collection form should not be ticked
    Dim firsttime As Boolean = False ' Indicates not opening form for the first time
    Dim HepADeclind As Boolean = False 'Indicates patient has declined Hep A vaccination
    Dim HepBDeclind As Boolean = False 'Indicates patient has declined Hep B vaccination
    Dim TempRecovery As Boolean = False 'Used to track whether Recovery Plan has been changed on screen
    Dim RecoveryFile As String = "" 'Used to track value of Recovery Plan array in Edit Box
    Dim PCRChanged As Boolean = False 'track whether PCR data has been changed
    ''' <summary>
    ''' These four dates start at the value in their initialisers, which is earlier than any real
    ''' test date, and keep it until a date is assigned.
    ''' </summary>
    Dim PCRPosDate As Date = #1/1/1800# 'PCR test date (closest to recent prescribing change)
    Dim PCRNegDate As Date = #1/1/1800# 'PCR test date (>6 months ago)
    Dim LastPCRDate As Date = #1/1/1800# 'last PCR test date
    Dim AntibodyPosDate As Date = #1/1/1800# 'Antibody test date (closest to recent prescribing change)

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        ' Make local copy of Clinical History Datatable
        PrescribingRegime = ClinicalHistory.Clone
        ' Clone copies only the columns and constraints of ClinicalHistory, not its rows. Clearing
        ' the constraints lets rows be added that would break its unique or primary key rules.
        PrescribingRegime.Constraints.Clear()

    End Sub

    ''' <summary>
    ''' Each history row as it loads: a prescribing regime row (8BA9.) also goes to
    ''' PrescribingRegime (columns in its order: DateRecorded, StartDate, ReadCode, extension,
    ''' description, Priority, Value), which keeps every regime row of a day.
    ''' </summary>
    Public Overrides Sub AddHistoryRow(ByVal StartDate As Date, ByVal DateRecorded As Date, ByVal Description As String, ByVal Extension As String, ByVal ReadCode As String, ByVal Priority As String, Optional ByVal Value As String = "")
        If ReadCode = "8BA9." Then PrescribingRegime.Rows.Add(DateRecorded, StartDate, ReadCode, Extension, Description, Priority, Value)
        MyBase.AddHistoryRow(StartDate, DateRecorded, Description, Extension, ReadCode, Priority, Value)
    End Sub

    ' HistArray defined in class declaration to make global
    Public Shared HistArray As ArrayList = New ArrayList

#Region "Constructor"

#End Region


#Region " Standard Template Procedures "

    Private Sub Drugmisuse_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Close and leave before any list, tree or grid is filled, so nothing below runs for an
        ' aborted opening.
        If AbortFlag = True Then Me.Close() : Exit Sub


        Summary2 = True


        Me.Text = "(Drug Misuse) " & PatientName

        'Fill rc combo box codes
        RcCHepA.AddToList(New rcclass("", "", 0), "0")
        ' Each list starts with a blank entry under key "0", so the combo can show that nothing is
        ' selected.
        RcCHepA.AddToList(New rcclass("1st Hep A immunisation", "1st hepatitis A vaccination", 2, "", "", "65FA.", "00eVD", "000000"), "1")
        RcCHepA.AddToList(New rcclass("2nd Hep A immunisation", "2nd hepatitis A vaccination", 2, "", "", "65FB.", "00eVE", "000000"), "2")

        RcCHepB.AddToList(New rcclass("", "", 0), "0")
        RcCHepB.AddToList(New rcclass("1st Hep B immunisation", "1st hepatitis B vaccination", 2, "", "", "65F1.", "00eV4", "000000"), "1")
        RcCHepB.AddToList(New rcclass("2nd Hep B immunisation", "2nd hepatitis B vaccination", 2, "", "", "65F2.", "00eV5", "000000"), "2")
        RcCHepB.AddToList(New rcclass("3rd Hep B immunisation", "3rd hepatitis B vaccination", 2, "", "", "65F3.", "00eV6", "000000"), "3")
        RcCHepB.AddToList(New rcclass("Booster Hep B immunisation", "Boost hepatitis B vaccination", 2, "", "", "65F4.", "00eV7", "000000"), "4")
        RcCHepB.AddToList(New rcclass("Post immunisation serology test", "Immunology test", 2, "", "", "43b..", "Ya0ue", "000000"), "5")

        RcCHepAB.AddToList(New rcclass("", "", 0), "0")
        RcCHepAB.AddToList(New rcclass("1st Combined Hep A & B immunisation", "1st combined hep A & B vaccn", 2, "", "", "65MD.", "00eW3", "000000"), "1")
        RcCHepAB.AddToList(New rcclass("2nd Combined Hep A & B immunisation", "2nd combined hep A & B vaccn", 2, "", "", "65ME.", "00eW4", "000000"), "2")
        RcCHepAB.AddToList(New rcclass("3rd Combined Hep A & B immunisation", "3rd combined hep A & B vaccn", 2, "", "", "65MF.", "00eW5", "000000"), "3")
        RcCHepAB.AddToList(New rcclass("Booster Combined Hep A & B immunisation", "Booster combined hep A&B vaccn", 2, "", "", "65MG.", "00eW6", "000000"), "4")

        RcCStart1.AddToList(New rcclass("", "", 0), "0")
        ' All four entries carry the same code columns, so only the display text and the key ("1"
        ' to "4") tell Started, Adjusted, Stopped and Unchanged apart.
        RcCStart1.AddToList(New rcclass("Started", "Detoxification dependence drug", 2, "", "", "8BA9.", "00hwp", "000000"), "1")
        RcCStart1.AddToList(New rcclass("Adjusted", "Detoxification dependence drug", 2, "", "", "8BA9.", "00hwp", "000000"), "2")
        RcCStart1.AddToList(New rcclass("Stopped", "Detoxification dependence drug", 2, "", "", "8BA9.", "00hwp", "000000"), "3")
        RcCStart1.AddToList(New rcclass("Unchanged", "Detoxification dependence drug", 2, "", "", "8BA9.", "00hwp", "000000"), "4")

        ' This list matches RcCStart1 entry for entry and key for key, so a change to one list
        ' should be made to both.
        RcCStart2.AddToList(New rcclass("", "", 0), "0")
        RcCStart2.AddToList(New rcclass("Started", "Detoxification dependence drug", 2, "", "", "8BA9.", "00hwp", "000000"), "1")
        RcCStart2.AddToList(New rcclass("Adjusted", "Detoxification dependence drug", 2, "", "", "8BA9.", "00hwp", "000000"), "2")
        RcCStart2.AddToList(New rcclass("Stopped", "Detoxification dependence drug", 2, "", "", "8BA9.", "00hwp", "000000"), "3")
        RcCStart2.AddToList(New rcclass("Unchanged", "Detoxification dependence drug", 2, "", "", "8BA9.", "00hwp", "000000"), "4")


        'Create Summary node and Drug Misuse node for tree view
        Dim tn As TreeNode
        tn = TreeView1.Nodes.Add("Root", "Summary")

        ' Find searches every level by key and (0) takes the first match. It relies on the "Root"
        ' node added just above, and would throw if that key were renamed or missing.
        tn = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Newpat", "New Patient Data Entry")
        tn = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("ES", "Enhanced Service")
        tn = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Monitoring", "Treatment Monitoring")
        tn = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Assessment", "Ongoing Assessment")
        tn = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("SexHealth", "BBV and Sex Health Discussion")
        tn = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("BBV", "BBV: Testing and Review")
        tn = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("Immunisations", "Immunisations")
        tn = TreeView1.Nodes.Find("Root", True)(0).Nodes.Add("History", "History")


        ' Expand the tree so all child nodes show under Summary at opening.
        TreeView1.ExpandAll()


        'Fill contract party combo boxes
        If ClinicalSystem = Systems.GPASS Then
            TxtContract1.Visible = False
            TxtContract2.Visible = False
            CmboContract1.Items.Clear()
            ' A blank first item lets the user leave the contract party unset or clear it.
            CmboContract1.Items.Add("")
            For Each clin In gGetclinicians()
                CmboContract1.Items.Add(clin)
            Next
            ' The second list is filled separately with its own call to gGetclinicians, so each
            ' combo keeps its own items.
            CmboContract2.Items.Clear()
            CmboContract2.Items.Add("")
            For Each clin In gGetclinicians()
                CmboContract2.Items.Add(clin)
            Next
            LblVersion.Text = "Version " & LoGVersion
        End If

        ' The dose box is emptied only under GPASS. Under VISION it keeps its designer text.
        If ClinicalSystem = Systems.GPASS Then TxtDose1.Text = ""

        If ClinicalSystem = Systems.VISION Then
            CmboContract1.Visible = False
            CmboContract2.Visible = False
            TxtContract1.Visible = True
            TxtContract2.Visible = True
            ' Only VISION rewords this label for typed entry. GPASS keeps the designer text.
            LblContract.Text = "Enter name of clinician contract agreed with:"
            LblVersion.Text = "Version " & LoVVersion
        End If

        'Get summary template for screen
        RTFnotes.Rtf = My.Resources.StrRtfSummary

        ' Clearing removes every designer tab page from the control, so only TabPage1 shows at
        ' opening. The removed pages still exist as fields and can be added back.
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(TabPage1)
        ' Out of the tab order, the tab strip never takes the focus when the page holding the focused
        ' control is cleared away (Mono fails there).
        TabControl1.TabStop = False

        'fill array titles
        GridArray3(0, 0) = "Data"
        ' Row 0 holds the column headers and column 0 holds the row labels. Titles run from row 0
        ' to row 29, so GridArray3 needs at least 30 rows and 3 columns.
        GridArray3(0, 1) = "Date"
        GridArray3(0, 2) = "Comments"
        ' Rows 1, 6, 10 and 13 are group headings that introduce the rows below them, not data
        ' items.
        GridArray3(1, 0) = "Required for Drug Misuse payment:"
        GridArray3(2, 0) = "Drug misuse - NES commenced (On)"
        GridArray3(3, 0) = "Last drug misuse consultation"
        GridArray3(4, 0) = "Toxicology test"
        GridArray3(5, 0) = "Hep B immunisation"
        GridArray3(6, 0) = "Required for BBV supplement payment:"
        GridArray3(7, 0) = "Injecting status"
        GridArray3(8, 0) = "BBV prevention discussed"
        GridArray3(9, 0) = "Hep C testing"
        GridArray3(10, 0) = "Additional data for chronically infected:"
        GridArray3(11, 0) = "BBV Review"
        GridArray3(12, 0) = "BBV referral status at time of review"
        GridArray3(13, 0) = "Recommended best practice for all patients:"
        GridArray3(14, 0) = "SMR"
        GridArray3(15, 0) = "Christo inventory"
        GridArray3(16, 0) = "Patient contract"
        GridArray3(17, 0) = "Superv meth consumption"
        GridArray3(18, 0) = "Drug amnesty form"
        GridArray3(19, 0) = "Prescribing regime"
        GridArray3(20, 0) = "Dependent children"
        GridArray3(21, 0) = "Recovery plan agreed"
        GridArray3(22, 0) = "HIV status"
        GridArray3(23, 0) = "Hep C antibody status"
        GridArray3(24, 0) = "Hep C Antigen status"
        GridArray3(25, 0) = "Hep C PCR status"
        GridArray3(26, 0) = "Chronic Hep B"
        GridArray3(27, 0) = "Hep A immunisation"
        GridArray3(28, 0) = "Sexual health discussion"
        GridArray3(29, 0) = "Drug misuse - NES completed (Off)"

        ' This runs last, after the lists, tree, tab and grid titles have been set up.
        History.Show()

    End Sub

#End Region


#Region "Declarations and Methods"

#Region "Shared Intraclass Variables"


#End Region

#Region "Single Instance Variables"

#End Region

#End Region


#Region "Form Opening"

#End Region



End Class
