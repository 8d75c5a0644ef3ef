' Fills a Word recovery-plan template from this form and then either attaches it to the patient
' record or prints it. On load, the header boxes are filled from the current patient and
' clinician, and the constructor reads the default printer name. Each button handler copies the
' header and the four rows of problem, aim, objective and discussion text into fields. It then
' opens the template in a hidden Word instance, types each value at its named bookmark, and closes
' the document and quits Word in a Finally block. Across clicks, PlanAttached keeps the plan from
' being attached twice and defaultname decides whether printing is allowed.
Imports Word = Microsoft.Office.Interop.Word

Public Class FrmPlan
    ''' <summary>
    ''' Filled once in the constructor. An empty value disables the print button and makes the print
    ''' handler skip the PrintOut call.
    ''' </summary>
    Dim defaultname As String = ""            'variable to store the default printer's name
    Dim RegPrinter As String = ""          'variable to store the registered printer
    Private BtnEnabled As Boolean = False       'is the button enabled? 
    ''' <summary>
    ''' Stays True for the life of this form instance once AddAttachment returns without an
    ''' exception, so a later click fills the template but does not attach it again.
    ''' </summary>
    Dim PlanAttached As Boolean = False     'variable used to store whether plan has already been attached.
    ''' <summary>
    ''' The header values are copied from the text boxes and date picker at the start of each button
    ''' click, not on load, so edits made after loading are what reach the document.
    ''' </summary>
    Dim Client As String = ""
    Dim Assessor As String = ""
    Dim PlanDate As Date
    Dim CHI As String = ""
    ''' <summary>
    ''' These hold four rows, each with a problem, aim, objective and discussion. An empty entry
    ''' leaves its bookmark in the template untouched.
    ''' </summary>
    Dim t_Problem1 As String = ""
    Dim t_Problem2 As String = ""
    Dim t_Problem3 As String = ""
    Dim t_Problem4 As String = "" 
    Dim t_Aim1 As String = ""
    Dim t_Aim2 As String = ""   
    Dim t_Aim3 As String = ""
    Dim t_Aim4 As String = ""
    Dim t_Objective1 As String = ""
    Dim t_Objective2 As String = ""
    Dim t_Objective3 As String = ""
    Dim t_Objective4 As String = ""
    Dim t_Discuss1 As String = ""
    Dim t_Discuss2 As String = ""
    Dim t_Discuss3 As String = ""
    Dim t_Discuss4 As String = ""

    ''' <summary>
    ''' Loads client and assessor name etc.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmPlan_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' When ClinicalSystem is 2, the assessor name comes from RenneRio.Main.CurrentClinician.
        ' Otherwise it comes from the clinician selected on Drugmisuse. The plan date starts as
        ' the consultation date.
        Dim p As NewGpass.Patient = RenneRio.FrmBlank.p
        ' The assessor comes from one of two sources depending on the clinical system. Client name
        ' and CHI number always come from the patient held on RenneRio.FrmBlank.
        If RenneRio.Main.ClinicalSystem = RenneRio.FrmBlank.Systems.VISION Then
            Dim c As NewGpass.Clinician = TryCast(RenneRio.Main.CurrentClinician, NewGpass.Clinician)
            TxtAssessor.Text = c.Name
        Else
            ' This uses the display text of whatever item is selected in the clinician combo box
            ' on Drugmisuse.
            TxtAssessor.Text = Drugmisuse.CBoxClinician.SelectedItem.ToString
        End If
        TxtClient.Text = p.FullName
        TxtCHI.Text = CStr(p.CHINumber)
        ' The user can change this date before clicking. Only the date part is used later.
        DTPickerPlan.Value = RenneRio.Main.DateConsult
    End Sub
    ''' <summary>
    ''' Checks the default printer name and enables or disables the print button.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Runs right after InitializeComponent, because BtnSave must already exist before it can
        ' be disabled.
        defaultname = defaultprinter()

        If defaultname = "" Then BtnSave.Enabled = False     'if no default printer then disable the print button
    End Sub

    ''' <summary>
    ''' gets the default printer name
    ''' </summary>
    ''' <returns>default printer name (string)</returns>
    ''' <remarks></remarks>
    Private Function defaultprinter() As String
        ' A new PrinterSettings starts out describing the system default printer, so PrinterName
        ' gives that printer's name.
        Dim prt As New System.Drawing.Printing.PrinterSettings

        Try
            Return prt.PrinterName
        Catch ex As Exception
            ' Any failure while reading the printer name becomes an empty string, which the
            ' constructor treats as "no printer".
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Populates the word template, attaches it and closes Word
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClose.Click

        ' The controls are copied into fields before Word is touched, so every bookmark gets
        ' values from the same moment.
        Client = TxtClient.Text
        Assessor = TxtAssessor.Text
        PlanDate = DTPickerPlan.Value.Date
        CHI = TxtCHI.Text
        t_Aim1 = TxtAim1.Text
        t_Problem1 = TxtProblem1.Text
        t_Objective1 = TxtObjective1.Text
        t_Discuss1 = TxtDiscuss1.Text
        t_Aim2 = TxtAim2.Text
        t_Problem2 = TxtProblem2.Text
        t_Objective2 = TxtObjective2.Text
        t_Discuss2 = TxtDiscuss2.Text
        t_Aim3 = TxtAim3.Text
        t_Problem3 = TxtProblem3.Text
        t_Objective3 = TxtObjective3.Text
        t_Discuss3 = TxtDiscuss3.Text
        t_Aim4 = TxtAim4.Text
        t_Problem4 = TxtProblem4.Text
        t_Objective4 = TxtObjective4.Text
        t_Discuss4 = TxtDiscuss4.Text


        ' Both buttons are disabled so that neither handler can start another Word instance while
        ' this one runs. They are not re-enabled here because the form closes at the end.
        BtnSave.Enabled = False
        BtnClose.Enabled = False

        Dim oWord As Word.Application = Nothing
        Dim oDoc As Word.Document = Nothing
        Try
            ' Word is started through late-bound COM creation and then cast to the interop type.
            ' If Word is not installed, this throws and the Catch shows the exception text.
            oWord = CType(CreateObject("Word.Application"), Word.Application)
            ' The path returned for the embedded template is the file that is opened, saved, and
            ' passed to AddAttachment. This handler does not delete it.
            Dim filename As String = Drugmisuse.extractresource("recovery_plan.doc", My.Resources.lo_recovery_plan_template)
            oDoc = oWord.Documents.Open(filename)

            oWord.Visible = False                           'ensure it is hidden from the user

            ' Each GoTo moves the selection to the named bookmark, and TypeText writes the value
            ' there. Any exception in this sequence jumps to the Catch and skips the attach step.
            oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Client")
            oWord.Selection.TypeText(Client)
            oWord.Visible = False

            oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Assessor")
            oWord.Selection.TypeText(Assessor)
            oWord.Visible = False

            oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="CHI")
            oWord.Selection.TypeText(CHI)
            oWord.Visible = False

            oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Date")
            ' PlanDate is a Date passed where text is expected, so VB converts it implicitly using
            ' the current culture. Because its time part was cut off to midnight, only the date
            ' appears in the text.
            oWord.Selection.TypeText(PlanDate)
            oWord.Visible = False

            ' Each optional row field is typed only when non-empty. For example, if only Problem1
            ' and Aim1 are filled, those two bookmarks get text and the other fourteen keep the
            ' template's content.
            If t_Problem1 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Problem1")
                oWord.Selection.TypeText(t_Problem1)
                oWord.Visible = False
            End If
            If t_Aim1 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Aim1")
                oWord.Selection.TypeText(t_Aim1)
                oWord.Visible = False
            End If
            If t_Objective1 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Objective1")
                oWord.Selection.TypeText(t_Objective1)
                oWord.Visible = False
            End If
            If t_Discuss1 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Discuss1")
                oWord.Selection.TypeText(t_Discuss1)
                oWord.Visible = False
            End If
            If t_Problem2 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Problem2")
                oWord.Selection.TypeText(t_Problem2)
                oWord.Visible = False
            End If
            If t_Aim2 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Aim2")
                oWord.Selection.TypeText(t_Aim2)
                oWord.Visible = False
            End If
            If t_Objective2 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Objective2")
                oWord.Selection.TypeText(t_Objective2)
                oWord.Visible = False
            End If
            If t_Discuss2 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Discuss2")
                oWord.Selection.TypeText(t_Discuss2)
                oWord.Visible = False
            End If
            If t_Problem3 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Problem3")
                oWord.Selection.TypeText(t_Problem3)
                oWord.Visible = False
            End If
            If t_Aim3 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Aim3")
                oWord.Selection.TypeText(t_Aim3)
                oWord.Visible = False
            End If
            If t_Objective3 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Objective3")
                oWord.Selection.TypeText(t_Objective3)
                oWord.Visible = False
            End If
            If t_Discuss3 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Discuss3")
                oWord.Selection.TypeText(t_Discuss3)
                oWord.Visible = False
            End If
            If t_Problem4 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Problem4")
                oWord.Selection.TypeText(t_Problem4)
                oWord.Visible = False
            End If
            If t_Aim4 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Aim4")
                oWord.Selection.TypeText(t_Aim4)
                oWord.Visible = False
            End If
            If t_Objective4 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Objective4")
                oWord.Selection.TypeText(t_Objective4)
                oWord.Visible = False
            End If
            If t_Discuss4 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Discuss4")
                oWord.Selection.TypeText(t_Discuss4)
                oWord.Visible = False
            End If

            ' When the plan is already attached, the filled document is not saved, and
            ' Close(False) in the Finally discards the typed text.
            If Not (PlanAttached) Then 'if the plan has not yet been added as an attachment

                ' The document must be saved before AddAttachment reads the file. Otherwise the
                ' attachment would not include the typed values.
                oDoc.Save()
                RenneRio.FrmBlank.AddAttachment(filename, "recovery_plan.doc", True)
                MsgBox("The file has been attached successfully.")
                PlanAttached = True
            Else
                MsgBox("This file has already been attached.")
            End If

        Catch ex As Exception
            ' The full exception text is shown to the user. The Finally still runs, so Word is
            ' closed even after a failure.
            MsgBox(ex.ToString)
        Finally
            'close the document and tidy up
            Try
                ' Each cleanup call has its own Try, so a failure to close the document does not
                ' stop Word from being quit. Close(False) closes without saving.
                If oDoc IsNot Nothing Then oDoc.Close(False)
            Catch
            End Try
            Try
                ' Quitting is needed because the instance was created hidden. Without this, a Word
                ' process would stay running with no visible window.
                If oWord IsNot Nothing Then oWord.Application.Quit()
            Catch
            End Try
        End Try

        ' Only row 1 is checked. For example, a plan with text only in Aim2 leaves RCPlan
        ' unchanged. This check runs after the Try block, so it applies even if Word failed.
        If (t_Aim1 <> "") _
        Or (t_Discuss1 <> "") _
        Or (t_Objective1 <> "") _
        Or (t_Problem1 <> "") Then
            Drugmisuse.RCPlan.Value = 1
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' populates a word document template and then prints it.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Both buttons are disabled before any work begins and are enabled again at the end of the
        ' handler, after cleanup.
        BtnSave.Enabled = False
        BtnClose.Enabled = False

        ' The same copy of form values as in the attach handler. Printing does not change
        ' PlanAttached, so printing and attaching are independent.
        Client = TxtClient.Text
        Assessor = TxtAssessor.Text
        PlanDate = DTPickerPlan.Value.Date
        CHI = TxtCHI.Text

        t_Aim1 = TxtAim1.Text
        t_Problem1 = TxtProblem1.Text
        t_Objective1 = TxtObjective1.Text
        t_Discuss1 = TxtDiscuss1.Text
        t_Aim2 = TxtAim2.Text
        t_Problem2 = TxtProblem2.Text
        t_Objective2 = TxtObjective2.Text
        t_Discuss2 = TxtDiscuss2.Text
        t_Aim3 = TxtAim3.Text
        t_Problem3 = TxtProblem3.Text
        t_Objective3 = TxtObjective3.Text
        t_Discuss3 = TxtDiscuss3.Text
        t_Aim4 = TxtAim4.Text
        t_Problem4 = TxtProblem4.Text
        t_Objective4 = TxtObjective4.Text
        t_Discuss4 = TxtDiscuss4.Text


        Dim oWord As Word.Application = Nothing
        Dim oDoc As Word.Document = Nothing
        ' filename is declared outside the Try so the Finally block can reach it and delete the
        ' extracted copy.
        Dim filename As String = ""
        Try
            oWord = CType(CreateObject("Word.Application"), Word.Application)
            filename = Drugmisuse.extractresource("recovery_plan.doc", My.Resources.lo_recovery_plan_template)
            oDoc = oWord.Documents.Open(filename)

            oWord.Visible = False                           'ensure it is hidden from the user

            oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Client")
            oWord.Selection.TypeText(Client)
            oWord.Visible = False

            oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Assessor")
            oWord.Selection.TypeText(Assessor)
            oWord.Visible = False

            oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="CHI")
            oWord.Selection.TypeText(CHI)
            oWord.Visible = False

            oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Date")
            oWord.Selection.TypeText(PlanDate)
            oWord.Visible = False

            ' Bookmark filling matches the attach handler field for field. A change to bookmark
            ' names in the template must be made in both handlers.
            If t_Problem1 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Problem1")
                oWord.Selection.TypeText(t_Problem1)
                oWord.Visible = False
            End If
            If t_Aim1 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Aim1")
                oWord.Selection.TypeText(t_Aim1)
                oWord.Visible = False
            End If
            If t_Objective1 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Objective1")
                oWord.Selection.TypeText(t_Objective1)
                oWord.Visible = False
            End If
            If t_Discuss1 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Discuss1")
                oWord.Selection.TypeText(t_Discuss1)
                oWord.Visible = False
            End If
            If t_Problem2 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Problem2")
                oWord.Selection.TypeText(t_Problem2)
                oWord.Visible = False
            End If
            If t_Aim2 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Aim2")
                oWord.Selection.TypeText(t_Aim2)
                oWord.Visible = False
            End If
            If t_Objective2 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Objective2")
                oWord.Selection.TypeText(t_Objective2)
                oWord.Visible = False
            End If
            If t_Discuss2 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Discuss2")
                oWord.Selection.TypeText(t_Discuss2)
                oWord.Visible = False
            End If
            If t_Problem3 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Problem3")
                oWord.Selection.TypeText(t_Problem3)
                oWord.Visible = False
            End If
            If t_Aim3 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Aim3")
                oWord.Selection.TypeText(t_Aim3)
                oWord.Visible = False
            End If
            If t_Objective3 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Objective3")
                oWord.Selection.TypeText(t_Objective3)
                oWord.Visible = False
            End If
            If t_Discuss3 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Discuss3")
                oWord.Selection.TypeText(t_Discuss3)
                oWord.Visible = False
            End If
            If t_Problem4 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Problem4")
                oWord.Selection.TypeText(t_Problem4)
                oWord.Visible = False
            End If
            If t_Aim4 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Aim4")
                oWord.Selection.TypeText(t_Aim4)
                oWord.Visible = False
            End If
            If t_Objective4 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Objective4")
                oWord.Selection.TypeText(t_Objective4)
                oWord.Visible = False
            End If
            If t_Discuss4 <> "" Then
                oWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Discuss4")
                oWord.Selection.TypeText(t_Discuss4)
                oWord.Visible = False
            End If

            'use the default printer, send to the printer and then close the word instance
            If defaultname <> "" Then
                ' Word's active printer is set to the default printer name found in the
                ' constructor, and the whole filled document is sent with default print settings.
                oWord.ActivePrinter = defaultname
                oDoc.PrintOut()
            End If

            MsgBox("The file has been sent to the printer.")
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            'close the document and tidy up
            Try
                ' The filled document is closed without saving, so the typed values exist only in
                ' the printed output.
                If oDoc IsNot Nothing Then oDoc.Close(False)
            Catch
            End Try
            Try
                If oWord IsNot Nothing Then oWord.Application.Quit()
            Catch
            End Try
            Try
                ' The extracted template copy is deleted only after the document is closed and
                ' Word has quit, because a document that Word still has open cannot be deleted.
                ' Any failure to delete is ignored.
                If IO.File.Exists(filename) Then
                    IO.File.Delete(filename)
                End If
            Catch
            End Try
        End Try
        
        ' Both buttons are enabled again after cleanup, so the form can be used again to print or
        ' to attach the plan.
        BtnSave.Enabled = True
        BtnClose.Enabled = True
    End Sub
End Class
