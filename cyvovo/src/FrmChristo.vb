' Collects answers to a ten-part questionnaire through radio buttons, sums their tag values into a
' score, and writes the result into a Word template that is either attached to the current record
' or sent to a printer. Loading fills the client, assessor, identifier and date boxes from shared
' state held by FrmBlank, Main and Drugmisuse. Each radio change recomputes the score and the
' per-question answer strings, and both button handlers later read them. Both handlers copy the
' boxes into fields, start a hidden Word instance, extract the template to a file, fill its
' bookmarks and bold the chosen answers. The close handler saves and attaches the document, then
' writes a nonzero score back to Drugmisuse before closing; the save handler prints and deletes
' the file.
Imports System
Imports RenneRio
Imports System.IO
Imports Microsoft
Imports Microsoft.Office.Interop
Imports System.reflection
Imports System.Reflection.Missing

''' <summary>
''' The form's state lives in instance fields shared by the load, score and button handlers, so each
''' new instance starts with no answers and nothing attached.
''' </summary>
Public Class FrmChristo

    ''' <summary>
    ''' Runs before the form is shown. FrmBlank.p must already hold the patient, because FullName
    ''' and CHINumber are read from it without a check.
    ''' </summary>
    Private Sub FrmChristo_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        'Set Patient Details
        Dim TempPatient As NewGpass.Patient
        TempPatient = FrmBlank.p
        ' When ClinicalSystem is 2, Main.CurrentClinician must hold a NewGpass.Clinician. TryCast
        ' gives Nothing for anything else, and Name cannot then be read.
        If Main.ClinicalSystem = FrmBlank.Systems.VISION Then
            Dim TempAssessor As NewGpass.Clinician
            TempAssessor = TryCast(Main.CurrentClinician, NewGpass.Clinician)
            TxtAssessor.Text = TempAssessor.Name
        Else
            ' Outside the VISION case the assessor comes from the clinician combo box on
            ' Drugmisuse, so an item must be selected there: a Nothing SelectedItem would make
            ' ToString throw.
            TxtAssessor.Text = Drugmisuse.CBoxClinician.SelectedItem.ToString
        End If
        TxtClient.Text = TempPatient.FullName
        TxtCHI.Text = TempPatient.CHINumber
        ' The picker starts at the consultation date. The handlers later take only its Date part,
        ' which drops any time of day.
        DTPickerChristo.Value = Main.DateConsult
        ' LblHolder is cleared here and is used later only as the scroll target after printing.
        LblHolder.Text = ""
    End Sub

    ''' <summary>
    ''' Rebuilds the total from scratch on each call. It walks the direct children of each GroupBox
    ''' on the form and adds the Tag of every checked radio, so a radio outside a GroupBox, or
    ''' nested one level deeper, is not counted. WinForms radios that share a container exclude each
    ''' other, so each group gives at most one answer. For example, with Social at tag 1, Health at
    ''' tag 2 and every other group at tag 0, the total is 3.
    ''' </summary>
    Private Sub Calc_Score()
        ' Reset first, because the loop adds to the total instead of assigning it.
        ChristoScore = 0
        ' Only controls placed directly on the form are scanned at this level, and each GroupBox
        ' found is treated as one question.
        For Each TempControl As Control In Me.Controls
            If TypeOf TempControl Is GroupBox Then
                For Each TempInnerControl As Control In TempControl.Controls
                    If TypeOf TempInnerControl Is RadioButton Then
                        Dim MyRadio As RadioButton = TempInnerControl
                        If MyRadio.Checked Then
                            ' Tag is an Object, so the += depends on late-bound conversion to a
                            ' number. Every radio's Tag must therefore hold a value that converts
                            ' to a number, or the conversion raises an exception.
                            ChristoScore += MyRadio.Tag
                            ' The question is identified by a case-sensitive substring of the
                            ' radio's Name. The stored string is the same Tag, and it is later
                            ' compared against "0", "1" and "2" when the report is filled. A q
                            ' field is written only while a radio of its group is checked;
                            ' otherwise it keeps its earlier value, or Nothing.
                            If MyRadio.Name.Contains("Social") = True Then
                                qSocial = MyRadio.Tag.ToString
                            End If
                            If MyRadio.Name.Contains("Health") = True Then
                                qHealth = MyRadio.Tag.ToString
                            End If
                            If MyRadio.Name.Contains("Sexual") = True Then
                                qSexual = MyRadio.Tag.ToString
                            End If
                            If MyRadio.Name.Contains("Psychological") = True Then
                                qPsychological = MyRadio.Tag.ToString
                            End If
                            ' The radios are matched on "Occupation", while the report bookmarks
                            ' for this question are named Occupational0 to Occupational2. Renaming
                            ' one side does not rename the other.
                            If MyRadio.Name.Contains("Occupation") = True Then
                                qOccupation = MyRadio.Tag.ToString
                            End If
                            If MyRadio.Name.Contains("Criminal") = True Then
                                qCriminal = MyRadio.Tag.ToString
                            End If
                            If MyRadio.Name.Contains("Drug") = True Then
                                qDrug = MyRadio.Tag.ToString
                            End If
                            If MyRadio.Name.Contains("Support") = True Then
                                qSupport = MyRadio.Tag.ToString
                            End If
                            If MyRadio.Name.Contains("Compliance") = True Then
                                qCompliance = MyRadio.Tag.ToString
                            End If
                            If MyRadio.Name.Contains("Working") = True Then
                                qWorking = MyRadio.Tag.ToString
                            End If
                        End If
                    End If
                Next
            End If
        Next
        ' The Integer is converted to text for the box. BtnClose_Click later reads this text, not
        ' ChristoScore, to decide on the write-back.
        TxtScore.Text = ChristoScore
    End Sub

    ''' <summary>
    ''' One handler serves all thirty radios. CheckedChanged fires both for the radio being cleared
    ''' and for the one being set, so one click usually recomputes twice. Calc_Score starts from
    ''' zero each time, so the second run leaves the final total.
    ''' </summary>
    Private Sub RadSocial0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadSocial0.CheckedChanged, RadSocial1.CheckedChanged, RadSocial2.CheckedChanged, RadHealth0.CheckedChanged, RadHealth1.CheckedChanged, RadHealth2.CheckedChanged, RadSexual0.CheckedChanged, RadSexual1.CheckedChanged, RadSexual2.CheckedChanged, RadPsychological0.CheckedChanged, RadPsychological1.CheckedChanged, RadPsychological2.CheckedChanged, RadOccupation0.CheckedChanged, RadOccupation1.CheckedChanged, RadOccupation2.CheckedChanged, RadCriminal0.CheckedChanged, RadCriminal1.CheckedChanged, RadCriminal2.CheckedChanged, RadDrug0.CheckedChanged, RadDrug1.CheckedChanged, RadDrug2.CheckedChanged, RadSupport0.CheckedChanged, RadSupport1.CheckedChanged, RadSupport2.CheckedChanged, RadCompliance0.CheckedChanged, RadCompliance1.CheckedChanged, RadCompliance2.CheckedChanged, RadWorking0.CheckedChanged, RadWorking1.CheckedChanged, RadWorking2.CheckedChanged
        Calc_Score()
    End Sub

    ''' <summary>
    ''' Holds the default printer name captured at construction. An empty value means none was
    ''' found, and printing is then skipped.
    ''' </summary>
    Dim defaultname As String = ""
    Dim RegPrinter As String = ""
    ''' <summary>
    ''' Set after the first successful attach in BtnClose_Click. A later run on the same instance
    ''' then shows a message instead of attaching again.
    ''' </summary>
    Dim ChristoAttached As Boolean = False
    Dim BtnEnabled As Boolean = False

    ''' <summary>
    ''' Field initializers, including defaultname's empty default, run before this body, so the
    ''' assignment below overrides them. InitializeComponent must come first, because BtnSave does
    ''' not exist until it has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()


        defaultname = defaultprinter()
        ' With no default printer the print button starts disabled, so the print path is reached
        ' only when a printer name was found.
        If defaultname = "" Then
            BtnSave.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' A new PrinterSettings starts with PrinterName set to the system default printer, so reading
    ''' it returns that name. Assigning to the function name sets the return value, and any
    ''' exception while reading it yields an empty string, which the constructor treats as no
    ''' printer.
    ''' </summary>
    Private Function defaultprinter() As String
        'Get Default Printer
        Dim PS As New Printing.PrinterSettings
        Try
            defaultprinter = PS.PrinterName
        Catch Ex As Exception
            defaultprinter = ""
        End Try
    End Function


    'Set form variables
    Dim Client As String = ""
    ''' <summary>
    ''' Client through Associate are snapshots of the form's boxes. Each button handler copies them
    ''' from the controls at its start, and the Word code then reads these fields rather than the
    ''' controls.
    ''' </summary>
    Dim Assessor As String = ""
    Dim ChristoDate As Date
    Dim CHI As String = ""
    ''' <summary>
    ''' Nothing for an Integer is 0 and for a Boolean is False, so these fields start as 0 and
    ''' False.
    ''' </summary>
    Dim ChristoScore As Integer = Nothing
    Dim Situation As Boolean = Nothing
    Dim Associate As Boolean = Nothing

    ''' <summary>
    ''' Each field holds the chosen answer for one question, as the checked radio's Tag string, and
    ''' is filled by Calc_Score. It stays Nothing until a radio of that group is checked. A Nothing
    ''' compares as an empty string, so it matches none of "0", "1" or "2", and no answer is bolded
    ''' for that question.
    ''' </summary>
    Dim qSocial As String
    Dim qHealth As String
    Dim qSexual As String
    Dim qPsychological As String
    Dim qOccupation As String
    Dim qCriminal As String
    Dim qDrug As String
    Dim qSupport As String
    Dim qCompliance As String
    Dim qWorking As String


    ''' <summary>
    ''' This handler builds the report and attaches it to the record, then hands the score back to
    ''' Drugmisuse and closes the form. The order matters: fields are copied from the controls
    ''' first, Word is driven inside the Try, and the write-back and Close run after the Finally
    ''' whether or not Word succeeded.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        'Set form variables
        Client = TxtClient.Text
        Assessor = TxtAssessor.Text
        ChristoDate = DTPickerChristo.Value.Date
        CHI = TxtCHI.Text

        ' The checkbox states become Booleans. They decide whether an X is typed at the
        ' SocialAssociate and SocialSituation bookmarks.
        If ChkAssociate.Checked = True Then
            Associate = True
        Else
            Associate = False
        End If

        If ChkSituation.Checked = True Then
            Situation = True
        Else
            Situation = False
        End If
        ' Both buttons are disabled while Word runs, so a second click cannot start another Word
        ' instance. They are not re-enabled here because the form closes at the end.
        BtnSave.Enabled = False
        BtnClose.Enabled = False
        Dim Christopath As String
        Dim oChristoWord As Word.Application = Nothing 'Word Application
        Try 'Create an instance of Microsoft Word
            ' CreateObject starts a new Word process through COM, so Word must be installed. The
            ' Quit in the Finally ends that process, also after a failure.
            oChristoWord = CreateObject("Word.Application") 'Open As Object
            'We have to use a temp file as proc merge is unsupported
            Christopath = Drugmisuse.extractresource("christo.doc", My.Resources.lo_christo_template)
            Dim ChristoDoc As Word.Document         'Word Document Object
            ' Edits below go to this opened copy; the embedded template resource itself is not
            ' changed.
            ChristoDoc = oChristoWord.Documents.Open(Christopath) 'Open The Document from the template
            oChristoWord.Visible = False
            ' Each GoTo moves the Selection to a named bookmark, and TypeText inserts the value
            ' there. The template must hold every bookmark name used in this handler.
            oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Client") 'Navigate to the relevant field
            oChristoWord.Selection.TypeText(Text:=Client) 'Then Type in the relevant data
            oChristoWord.Visible = False
            oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Assessor")
            oChristoWord.Selection.TypeText(Text:=Assessor)
            oChristoWord.Visible = False
            oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="CHI")
            oChristoWord.Selection.TypeText(Text:=CHI)
            oChristoWord.Visible = False
            oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Date")
            ' ChristoDate holds only a date part, so the implicit conversion to text gives just
            ' the short date in the current culture, with no time. The score on the next lines is
            ' converted from Integer in the same way.
            oChristoWord.Selection.TypeText(Text:=ChristoDate)
            oChristoWord.Visible = False
            oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Score")
            oChristoWord.Selection.TypeText(Text:=ChristoScore)
            oChristoWord.Visible = False

            'The following code highlights a selected question's answer.
            If qSocial = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Social0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack

                oChristoWord.Visible = False
            ElseIf qSocial = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Social1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack

                oChristoWord.Visible = False
            ElseIf qSocial = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Social2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack

                oChristoWord.Visible = False
            End If
            ' The two checkboxes each put a bold black X at their own bookmark, independent of the
            ' Social answer above.
            If Associate = True Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="SocialAssociate")
                oChristoWord.Selection.TypeText(Text:="X")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack

            End If
            If Situation = True Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="SocialSituation")
                oChristoWord.Selection.TypeText(Text:="X")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack

            End If

            If qHealth = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Health0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qHealth = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Health1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qHealth = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Health2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            If qSexual = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Sexual0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qSexual = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Sexual1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qSexual = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Sexual2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            If qPsychological = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Psychological0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qPsychological = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Psychological1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qPsychological = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Psychological2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            If qOccupation = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Occupational0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qOccupation = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Occupational1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qOccupation = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Occupational2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            If qCriminal = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Criminal0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qCriminal = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Criminal1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qCriminal = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Criminal2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            If qDrug = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Drug0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qDrug = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Drug1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qDrug = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Drug2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            If qSupport = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Support0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qSupport = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Support1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qSupport = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Support2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            If qCompliance = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Compliance0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qCompliance = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Compliance1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qCompliance = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Compliance2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            If qWorking = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Working0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qWorking = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Working1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qWorking = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Working2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            ' Only the first run on this form instance saves and attaches. Saving writes the
            ' filled document back to Christopath, so AddAttachment picks up the edited file.
            If ChristoAttached = False Then
                ChristoDoc.Save()
                FrmBlank.AddAttachment(Christopath, "christo.doc", True)
                MsgBox("The file has been attached successfully.")
                ChristoAttached = True
            Else
                MsgBox("This file has already been attached.")
            End If

            ' Closes without saving again. On the already-attached path, the edits made in this
            ' run are discarded.
            ChristoDoc.Close(False)

        Catch ex As Exception
            ' Any failure inside the Try is shown as the full exception text. Control then passes
            ' through the Finally to the write-back and Close below.
            MsgBox(ex.ToString)
        Finally
            If oChristoWord IsNot Nothing Then
                Try
                    ' Quit has its own Try, so an error while shutting Word does not escape the
                    ' handler and skip the write-back and Close.
                    oChristoWord.Application.Quit()
                Catch
                End Try
            End If
        End Try

        ' Write-back happens only for a score that is neither empty nor "0". For example, a score
        ' of 3 sets RCChristo.Value to 1 and vText to "3", while 0 leaves RCChristo unchanged.
        If Not TxtScore.Text = "" And Not TxtScore.Text = "0" Then
            Drugmisuse.RCChristo.Value = 1
            Drugmisuse.RCChristo.vText = TxtScore.Text
        End If

        ' The form closes even if Word failed, after the error message has been shown. The attach
        ' flag goes with the closed instance.
        Me.Close()
    End Sub


    ''' <summary>
    ''' Builds the same report as BtnClose_Click but prints it instead of attaching, then deletes
    ''' the extracted file and leaves the form open for further edits. The steps from copying the
    ''' fields through bolding the answers match BtnClose_Click, so a change to the bookmarks or
    ''' questions must be made in both handlers.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' The buttons stay disabled while Word runs and are re-enabled after the Finally, so the
        ' form is usable again once printing ends or fails.
        BtnSave.Enabled = False
        BtnClose.Enabled = False
        Client = TxtClient.Text
        Assessor = TxtAssessor.Text
        ChristoDate = DTPickerChristo.Value.Date
        CHI = TxtCHI.Text
        If ChkAssociate.Checked = True Then
            Associate = True
        Else
            Associate = False
        End If
        If ChkSituation.Checked = True Then
            Situation = True
        Else
            Situation = False
        End If
        ' Christopath is declared outside the Try so that the Finally below can reach it for
        ' deletion.
        Dim Christopath As String
        Dim oChristoWord As Word.Application = Nothing 'Word Application
        Try 'Create an instance of Microsoft Word
            ' Each click starts its own hidden Word process, which the Finally below quits.
            oChristoWord = CreateObject("Word.Application") 'Open As Object
            'We have to use a temp file as proc merge is unsupported
            Christopath = Drugmisuse.extractresource("christo.doc", My.Resources.lo_christo_template)
            Dim ChristoDoc As Word.Document         'Word Document Object
            ChristoDoc = oChristoWord.Documents.Open(Christopath) 'Open The Document from the template
            oChristoWord.Visible = False
            ' This is the same bookmark fill as in BtnClose_Click, with values taken from the
            ' fields copied at the top of this handler.
            oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Client") 'Navigate to the relevant field
            oChristoWord.Selection.TypeText(Text:=Client) 'Then Type in the relevant data
            oChristoWord.Visible = False
            oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Assessor")
            oChristoWord.Selection.TypeText(Text:=Assessor)
            oChristoWord.Visible = False
            oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="CHI")
            oChristoWord.Selection.TypeText(Text:=CHI)
            oChristoWord.Visible = False
            oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Date")
            oChristoWord.Selection.TypeText(Text:=ChristoDate)
            oChristoWord.Visible = False
            oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Score")
            oChristoWord.Selection.TypeText(Text:=ChristoScore)
            oChristoWord.Visible = False

            'The following code highlights a selected question's answer.
            If qSocial = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Social0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack

                oChristoWord.Visible = False
            ElseIf qSocial = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Social1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack

                oChristoWord.Visible = False
            ElseIf qSocial = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Social2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack

                oChristoWord.Visible = False
            End If
            If Associate = True Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="SocialAssociate")
                oChristoWord.Selection.TypeText(Text:="X")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack

            End If
            If Situation = True Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="SocialSituation")
                oChristoWord.Selection.TypeText(Text:="X")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack

            End If

            If qHealth = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Health0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qHealth = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Health1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qHealth = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Health2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            If qSexual = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Sexual0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qSexual = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Sexual1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qSexual = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Sexual2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            If qPsychological = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Psychological0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qPsychological = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Psychological1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qPsychological = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Psychological2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            If qOccupation = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Occupational0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qOccupation = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Occupational1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qOccupation = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Occupational2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            If qCriminal = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Criminal0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qCriminal = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Criminal1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qCriminal = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Criminal2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            If qDrug = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Drug0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qDrug = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Drug1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qDrug = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Drug2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            If qSupport = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Support0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qSupport = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Support1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qSupport = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Support2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            If qCompliance = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Compliance0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qCompliance = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Compliance1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qCompliance = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Compliance2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If

            If qWorking = "0" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Working0")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qWorking = "1" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Working1")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            ElseIf qWorking = "2" Then
                oChristoWord.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Working2")
                oChristoWord.Selection.Font.Bold = True
                oChristoWord.Selection.Font.Color = Word.WdColor.wdColorBlack
                oChristoWord.Visible = False
            End If


            ' ActivePrinter is set on the Word application before PrintOut, so output goes to the
            ' printer name read at construction, even if the system default has changed since.
            If Not defaultname = "" Then
                oChristoWord.ActivePrinter = defaultname
                ChristoDoc.PrintOut()
            End If
            ' The document is closed unsaved, so the filled copy is never written back; only the
            ' printout carries the answers.
            ChristoDoc.Close(False)
            ' This message is shown after the If, whichever way the If went.
            MsgBox("The file has been sent to the printer.")
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If oChristoWord IsNot Nothing Then
                Try
                    oChristoWord.Application.Quit()
                Catch
                End Try
            End If
            ' The file is deleted only after Word has quit, since Word holds an open document's
            ' file. Any error during the delete is ignored, so cleanup cannot stop the buttons
            ' from being re-enabled.
            Try
                If File.Exists(Christopath) Then
                    File.Delete(Christopath)

                End If
            Catch
            End Try
        End Try
        BtnSave.Enabled = True
        BtnClose.Enabled = True
        ' Scrolls the form to LblHolder, so the view returns to a fixed spot once the buttons are
        ' usable again.
        ScrollControlIntoView(LblHolder)
    End Sub

    End Class
