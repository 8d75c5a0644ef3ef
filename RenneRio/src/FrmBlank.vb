Imports System.ComponentModel

''' <summary>
''' Base form of every template. Constructing it picks the clinical system, reads the patient into
''' p and starts empty history tables; loading it reads the history in BackgroundWorker1; closing
''' it (or the save button) files every ticked RCvalue and RcCombo back to the clinical system.
''' </summary>
Public Class FrmBlank

    Public Enum Systems
        GPASS = 1
        VISION = 2
    End Enum

    ''' <summary>
    ''' The marker used throughout for a missing date.
    ''' </summary>
    Public Const NULL_DATE As Date = #1/1/1800#

    ''' <summary>
    ''' Every RCvalue and RcCombo adds itself when it is made. The lists are started afresh for each
    ''' template, so only the open template's items are filed.
    ''' </summary>
    Public Shared RcCollection As New List(Of RCvalue)
    Public Shared ComboCollection As New List(Of RcCombo)
    Public Shared p As NewGpass.Patient
    Public Shared MainInstance As FrmBlank
    ''' <summary>
    ''' One row per attachment: column 0 the file path, 1 its original name, 2 whether the file is
    ''' deleted once filed. AttachRedim is True once a row exists.
    ''' </summary>
    Public Shared AttachRedim As Boolean = False
    Public Shared Attachments(,) As String

    Public Shared ReadOnly HiGVersion As String = My.Application.Info.Version.ToString & " G"
    Public Shared ReadOnly HiVVersion As String = My.Application.Info.Version.ToString & " V"
    Public ReadOnly LoGVersion As String = HiGVersion
    Public ReadOnly LoVVersion As String = HiVVersion

    Public Declare Function SetForegroundWindow Lib "user32" (ByVal hWnd As IntPtr) As Boolean

    ''' <summary>
    ''' False until the template has shown the loaded history, so change handlers leave alone the
    ''' values the template sets while it loads.
    ''' </summary>
    Public FormLoaded As Boolean = False
    Public Summary2 As Boolean = False
    ''' <summary>
    ''' The summary rows: column 0 the caption, 1 the newest date, 2 its text, 3 every code found.
    ''' </summary>
    Public GridArray3(41, 3) As String

    Private Saved As Boolean = False
    Private Marks As New Dictionary(Of Object, Stack(Of Object()))
    Private Statuses As New Dictionary(Of Object, String)

    Public Sub New()
        InitializeComponent()

        MainInstance = Me
        RcCollection = New List(Of RCvalue)
        ComboCollection = New List(Of RcCombo)
        Attachments = Nothing
        AttachRedim = False
        AbortFlag = False
        For Row As Integer = 0 To UBound(GridArray3, 1)
            For Column As Integer = 0 To UBound(GridArray3, 2)
                GridArray3(Row, Column) = ""
            Next
        Next
        ClinicalHistory = New Clinicaldata.ReadcodedataDataTable
        PrescribingHistory = New Clinicaldata.PrescriptionDataDataTable
        RTFnotes.Rtf = My.Resources.StrRtfDefault

        GetClinicalSystem()
        DateConsult = Today
        sTime = Format(Now, "HH:mm")
        DateTimePicker1.Value = DateConsult

        If ClinicalSystem = Systems.GPASS Then
            For Each Name As String In gGetclinicians()
                CBoxClinician.Items.Add(Name)
            Next
            ' gSetClinician remembers the last clinician chosen by this user.
            Using Key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("talrivik")
                CBoxClinician.Text = CStr(Key.GetValue(gUser.UserID, ""))
            End Using
            CBoxConsult.Items.AddRange([Enum].GetNames(GetType(NewGpass.EnumEncounterType)))
            p = getPatient()
        Else
            CBoxConsult.Items.AddRange(New String() {"Clinic", "Surgery consultation", "Telephone", "Home visit"})
            p = vGetPatient()
            If CurrentClinician IsNot Nothing Then CBoxClinician.Items.Add(CurrentClinician.Name)
            CBoxClinician.SelectedIndex = CBoxClinician.Items.Count - 1
            ' Vision takes no free-text notes from a template.
            ClinicalNotes.Visible = False
            LblNotes.Visible = False
        End If
        CBoxConsult.SelectedIndex = 0

        If p Is Nothing Then
            AbortFlag = True
            Exit Sub
        End If
        PatientName = p.FullName
        PatientDOB = p.DateOfBirth
    End Sub

    Private Sub CBoxConsult_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CBoxConsult.SelectedIndexChanged
        If ClinicalSystem = Systems.GPASS Then
            ConsultType = CStr(CInt([Enum].Parse(GetType(NewGpass.EnumEncounterType), CBoxConsult.Text)))
        Else
            ConsultType = CBoxConsult.Text
        End If
    End Sub

#Region "Life of the form"

    Private Sub FrmBlank_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        If AbortFlag Then Exit Sub
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        If ClinicalSystem = Systems.GPASS Then
            gLoadHistory(p)
        Else
            vLoadHistory()
        End If
    End Sub

    Private Sub HistoryLoaded(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        BackgroundWorker1_RunWorkerCompleted(sender, e)
        FormLoaded = True
    End Sub

    ''' <summary>
    ''' Runs on the form's thread once the history is in ClinicalHistory and PrescribingHistory.
    ''' Templates override it to show the history.
    ''' </summary>
    Public Overridable Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs)
    End Sub

    Public Overridable Sub ToolStripButton6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton6.Click
        SaveEncounter()
        Me.Close()
    End Sub

    Public Overridable Sub ToolStripButton7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton7.Click
        Me.Close()
    End Sub

    Public Overridable Sub FrmBlank_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        SaveEncounter()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton1.Click
        Dim Key As New Legend
        Key.ShowDialog()
    End Sub

    ''' <summary>
    ''' Files the ticked items once. Nothing is filed for an aborted opening or when nothing is
    ''' ticked, attached or noted.
    ''' </summary>
    Private Sub SaveEncounter()
        If Saved Or AbortFlag Then Exit Sub
        Saved = True
        If Not RcCollection.Exists(Function(Rc) Rc.Value = 1) And Not ComboCollection.Exists(Function(Combo) Combo.Value = 1) _
            And Not AttachRedim And ClinicalNotes.Text = "" Then Exit Sub

        intSeq = 1
        rcData = ""
        rcData2 = ""
        Popup = False
        If ClinicalSystem = Systems.GPASS Then
            gCreateEncounter()
            gSetClinician(CBoxClinician.Text)
            gSubmitread()
            gSaveEncounter(ClinicalNotes.Text)
        Else
            Dim Wait As New VisionSave
            Wait.Show()
            Wait.Refresh()
            vSubmitread()
            vSaveEncounter(p.Surname, p.Forename, p.DateOfBirth.ToShortDateString, p.NHSNumber, p.PatientID)
            Wait.Close()
        End If
    End Sub

#End Region

#Region "History"

    ''' <summary>
    ''' Adds one row to ClinicalHistory. A second row with the same start date and code breaks the
    ''' table's key and is dropped.
    ''' </summary>
    Public Overridable Sub AddHistoryRow(ByVal StartDate As Date, ByVal DateRecorded As Date, ByVal Description As String, ByVal Extension As String, ByVal ReadCode As String, ByVal Priority As String, Optional ByVal Value As String = "")
        Dim Row As DataRow = ClinicalHistory.NewRow
        Row("StartDate") = StartDate
        Row("DateRecorded") = DateRecorded
        Row("ReadCodeDescription") = Description
        Row("ReadCodeMeaningExtension") = Extension
        Row("ReadCode") = ReadCode
        Row("Priority") = Priority
        Row("Value") = Value
        SyncLock ClinicalHistory
            Try
                ClinicalHistory.Rows.Add(Row)
            Catch ex As ConstraintException
            End Try
        End SyncLock
    End Sub

    ''' <summary>
    ''' Offers one history entry to a summary row. When its code starts with one of the codes given,
    ''' the code joins column 3, and the first such entry (the newest, as templates pass them newest
    ''' first) gives the row its date and text; the caption fills an untitled row.
    ''' </summary>
    Public Sub PopArray3(ByVal Row As Integer, ByVal ReadCode As String, ByVal Caption As String, ByVal StartDate As Date, ByVal Text As String, ByVal Code1 As String, Optional ByVal Code2 As String = "", Optional ByVal Code3 As String = "", Optional ByVal Code4 As String = "", Optional ByVal Code5 As String = "", Optional ByVal Code6 As String = "", Optional ByVal Code7 As String = "", Optional ByVal Code8 As String = "")
        For Each Code As String In New String() {Code1, Code2, Code3, Code4, Code5, Code6, Code7, Code8}
            If Code <> "" AndAlso ReadCode.StartsWith(Code) Then
                If GridArray3(Row, 0) = "" Then GridArray3(Row, 0) = Caption
                If GridArray3(Row, 1) = "" Then
                    GridArray3(Row, 1) = StartDate.ToShortDateString
                    GridArray3(Row, 2) = Text
                End If
                GridArray3(Row, 3) = GridArray3(Row, 3) & ReadCode & " "
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' The newest history row for any of the codes (five characters each), or Nothing.
    ''' </summary>
    Private Function LastEntry(ByVal Codes As List(Of String)) As DataRow
        Codes = Codes.FindAll(Function(Code) Code.Length >= 5).ConvertAll(Function(Code) Code.Substring(0, 5).Replace("'", "''"))
        If Codes.Count = 0 Then Return Nothing
        Dim Rows() As DataRow = ClinicalHistory.Select("readcode in('" & String.Join("','", Codes.ToArray) & "')", "startdate desc")
        If Rows.Length = 0 Then Return Nothing
        Return Rows(0)
    End Function

    Private Function ItemCodes(ByVal Ctrl As Object) As List(Of String)
        Dim Codes As New List(Of String)
        If TypeOf Ctrl Is RcCombo Then
            For Each Item As rcclass In CType(Ctrl, RcCombo).rclist
                Codes.Add(Item.ReadCode)
            Next
        Else
            Codes.Add(CType(Ctrl, RCvalue).ReadCode)
        End If
        Return Codes
    End Function

#End Region

#Region "Status marks"

    ''' <summary>
    ''' Marks each item from its newest history entry: recorded within a year of the consultation
    ''' passes, within 15 months is due soon, older is out of date. Unrecorded items keep no mark.
    ''' </summary>
    Public Sub RCChecks()
        Dim Items As New List(Of Object)(RcCollection.ToArray)
        Items.AddRange(ComboCollection.ToArray)
        For Each Item As Object In Items
            Dim Entry As DataRow = LastEntry(ItemCodes(Item))
            If Entry IsNot Nothing Then
                Dim Recorded As Date = CDate(Entry("StartDate"))
                If Recorded >= DateConsult.AddMonths(-12) Then
                    ChangeStatus("Pass", Item, LblDefault)
                ElseIf Recorded >= DateConsult.AddMonths(-15) Then
                    ChangeStatus("Unknown", Item, LblDefault)
                Else
                    ChangeStatus("Fail", Item, LblDefault)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Keeps the item's present mark (and its label's colour) so that ChangeStatus("Back") can put
    ''' it back.
    ''' </summary>
    Public Sub GetStatus(ByVal Ctrl As Object, ByVal Lbl As Label)
        If Not Marks.ContainsKey(Ctrl) Then Marks(Ctrl) = New Stack(Of Object())
        Marks(Ctrl).Push(New Object() {StatusOf(Ctrl), Ctrl.LblStatus.Image, Lbl.ForeColor})
    End Sub

    ''' <summary>
    ''' "Pass", "Fail" and "Unknown" set the item's mark (a tick, a red or a yellow ball) and colour
    ''' its group label; "Back" returns to the mark GetStatus kept last. Setting the mark an item
    ''' already shows drops the copy GetStatus has just kept, so one "Back" still undoes it.
    ''' </summary>
    Public Sub ChangeStatus(ByVal Status As String, ByVal Ctrl As Object, ByVal Lbl As Label)
        Dim Kept As Stack(Of Object()) = Nothing
        Marks.TryGetValue(Ctrl, Kept)
        If Status = "Back" Then
            If Kept Is Nothing OrElse Kept.Count = 0 Then Exit Sub
            Dim Mark() As Object = Kept.Pop
            Statuses(Ctrl) = CStr(Mark(0))
            Ctrl.LblStatus.Image = Mark(1)
            If Lbl IsNot LblDefault Then Lbl.ForeColor = CType(Mark(2), Color)
            Exit Sub
        End If
        If StatusOf(Ctrl) = Status Then
            If Kept IsNot Nothing AndAlso Kept.Count > 0 AndAlso CStr(Kept.Peek()(0)) = Status Then Kept.Pop()
            Exit Sub
        End If
        Statuses(Ctrl) = Status
        Select Case Status
            Case "Pass"
                Ctrl.LblStatus.Image = My.Resources.Resources.green_tick__3_
                If Lbl IsNot LblDefault Then Lbl.ForeColor = Color.Green
            Case "Fail"
                Ctrl.LblStatus.Image = My.Resources.Resources.bullet_ball_red__4_
                If Lbl IsNot LblDefault Then Lbl.ForeColor = Color.Red
            Case "Unknown"
                Ctrl.LblStatus.Image = My.Resources.Resources.bullet_ball_yellow__7_
                If Lbl IsNot LblDefault Then Lbl.ForeColor = Color.DarkOrange
        End Select
    End Sub

    Private Function StatusOf(ByVal Ctrl As Object) As String
        If Statuses.ContainsKey(Ctrl) Then Return Statuses(Ctrl)
        Return ""
    End Function

    ''' <summary>
    ''' Items a template fills from the history (their box coloured light yellow) are shown but
    ''' not ticked, so they are not filed again unless changed.
    ''' </summary>
    Public Sub SetHighlight()
        For Each Rc As RCvalue In RcCollection
            If Rc.vTextBox.BackColor = Color.LightYellow And Rc.Value = 1 Then Rc.Value = 0
        Next
        For Each Combo As RcCombo In ComboCollection
            If Combo.ComboBox1.BackColor = Color.LightYellow And Combo.Value = 1 Then Combo.Value = 0
        Next
    End Sub

    ''' <summary>
    ''' Every item takes the consultation date as its event date.
    ''' </summary>
    Public Sub SetDates()
        For Each Rc As RCvalue In RcCollection
            Rc.StartDate = DateConsult
        Next
        For Each Combo As RcCombo In ComboCollection
            Combo.StartDate = DateConsult
        Next
    End Sub

    ''' <summary>
    ''' Sets an item's tooltip to its code and newest history entry. With a summary row, the row's
    ''' date and text and the codes in its given column are shown instead, on the item and on its
    ''' group label.
    ''' </summary>
    Public Sub ToolTipText(ByVal Ctrl As Object, Optional ByVal Column As Integer = -1, Optional ByVal Row As Integer = -1, Optional ByVal Lbl As Label = Nothing)
        Dim Text As String
        If Row >= 0 Then
            If GridArray3(Row, 1) = "" Then
                Text = GridArray3(Row, 0) & ": no previous entry"
            Else
                Text = GridArray3(Row, 0) & ": " & GridArray3(Row, 1) & " " & GridArray3(Row, 2) & vbNewLine & "Read codes: " & GridArray3(Row, Column)
            End If
        Else
            Dim Entry As DataRow = LastEntry(ItemCodes(Ctrl))
            Text = Ctrl.ReadCode & " " & Ctrl.Description
            If Entry Is Nothing Then
                Text = Text & vbNewLine & "No previous entry"
            Else
                Text = Text & vbNewLine & "Last recorded " & CDate(Entry("StartDate")).ToShortDateString & ": " & CStr(Entry("ReadCodeDescription")) & " " & CStr(Entry("ReadCodeMeaningExtension"))
            End If
        End If
        Ctrl.SetToolTip = Text
        If Lbl IsNot Nothing Then ToolTip1.SetToolTip(Lbl, Text)
    End Sub

#End Region

#Region "Values"

    ''' <summary>
    ''' The first number in the text, as text; "0" when there is none.
    ''' </summary>
    Public Function GetScore(ByVal Text As String) As String
        Dim Score As Decimal = GetValue(Text)
        If Score < 0 Then Return "0"
        Return CStr(Score)
    End Function

    ''' <summary>
    ''' Body mass index to one decimal place from a height in metres and a weight in kilograms, or
    ''' "" when either is missing.
    ''' </summary>
    Public Function CalculateBMI(ByVal Height As String, ByVal Weight As String) As String
        Dim Metres As Decimal = GetValue(Height)
        Dim Kilograms As Decimal = GetValue(Weight)
        If Metres <= 0 Or Kilograms <= 0 Then Return ""
        Return Format(Kilograms / (Metres * Metres), "0.0")
    End Function

    ''' <summary>
    ''' The program the system opens web addresses with, from the command registered for http.
    ''' </summary>
    Public Function GetDefaultBrowser() As String
        Dim Key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("http\shell\open\command", False)
        If Key Is Nothing Then Return ""
        Dim Command As String = CStr(Key.GetValue("", "")).Trim
        Key.Close()
        If Command.StartsWith("""") Then Return Command.Substring(1, Command.IndexOf("""", 1) - 1)
        Return Command.Split(" "c)(0)
    End Function

    Public Shared Sub AddAttachment(ByVal FilePath As String, ByVal FileName As String, ByVal DeleteFile As Boolean)
        Dim Count As Integer = 0
        If AttachRedim And Attachments IsNot Nothing Then Count = UBound(Attachments, 1) + 1
        Dim List(Count, 2) As String
        For Row As Integer = 0 To Count - 1
            For Column As Integer = 0 To 2
                List(Row, Column) = Attachments(Row, Column)
            Next
        Next
        List(Count, 0) = FilePath
        List(Count, 1) = FileName
        List(Count, 2) = CStr(DeleteFile)
        Attachments = List
        AttachRedim = True
    End Sub

#End Region

End Class
