' Holds one selectable Read code entry as a control built from a checkbox caption, code and term
' labels, a coloured status badge and a value box that accepts only numeric-style keystrokes.
' Property setters store values in private fields or child controls and raise a matching change
' event so the host can react. Clicking Command1 copies the entry's state into a FrmPopUp and into
' shared RC-prefixed variables, fills a history list from ClinicalHistory, and shows the dialog
' modally. Once it closes, the entry reloads its fields from the shared variables and raises their
' change events. Each instance registers itself in FrmBlank.RcCollection when constructed.
Imports RenneRio.RCvalue
Imports System.Runtime.InteropServices

Public Class RCvalue
    ''' <summary>
    ''' Change events carry no arguments, so a handler must read the property back. Units,
    ''' QualifierType, EpisodeTypeFlag, Visibility and SetToolTip raise none of them.
    ''' </summary>
    Public Event PriorityChange()
    Public Event LabelStatusChange()
    Public Event ExtensionChange()
    Public Event HiddenExtChange()
    Public Event CaptionChange()
    Public Event DescriptionChange()
    Public Event RCtermIDChange()
    Public Event RCtermIDEChange()
    Public Event StartDateChange()
    Public Event ReadCodeChange()
    Public Event ValueChange()
    Public Event vTextStatusChange()
    Public Event vTextChange()
    Public Event QualifierChange()
    Public Event EpisodeTypeChange()


    ''' <summary>
    ''' Defaults to today in UserControl_Initialize. The popup only preloads it when it is later
    ''' than 1 January 1900 and the box is checked.
    ''' </summary>
    Private dStartdate As Date
    ''' <summary>
    ''' Single-letter status code that picks the badge styling in LabelStatus.
    ''' </summary>
    Private StrLblStatus As String
    Private StrDescription As String
    Private StrExtension As String
    Private StrHiddenExtension As String
    ''' <summary>
    ''' Qualifier type tags such as P/A, P/N, N/A or TST select which option list the popup's
    ''' qualifier combo receives.
    ''' </summary>
    Private StrQualType As String
    Private StrQualValue As String
    ''' <summary>
    ''' When True and the system is VISION, the popup shows its episode type combo.
    ''' </summary>
    Private TypeFlag As Boolean = False
    Private StrEpisodeType As String
    ''' <summary>
    ''' Priority in the clinical system's own numbering. It is 2 after construction, and unticking
    ''' the box resets it to 2 for GPASS or 3 for VISION.
    ''' </summary>
    Private intPriority As Short
    Dim r_visibility As Boolean = True
    ''' <summary>
    ''' Length of the hidden extension, computed on each click and passed on through RCExtInt.
    ''' </summary>
    Private ExtInt As Integer
    Private StrUnits As String

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        UserControl_Initialize()
        FrmBlank.RcCollection.Add(Me)
    End Sub

    Public Property Units() As String
        Get
            Units = StrUnits
        End Get

        Set(ByVal NewValue As String)
            StrUnits = NewValue
        End Set
    End Property

    ''' <summary>
    ''' Stores the flag and applies it to Visible at once, so the getter returns the last value
    ''' assigned here even if Visible was changed directly.
    ''' </summary>
    Public Property Visibility() As Boolean
        Get
            Visibility = r_visibility ' Reports the value of the member variable.
        End Get
        Set(ByVal value As Boolean) ' Sets the value of the member variable.
            r_visibility = value
            Me.Visible = value
        End Set
    End Property


    Public Event OnChange(ByVal Sender As Object, ByVal e As OnChangeEventArgs)


    ''' <summary>
    ''' Opens the detail popup for this entry. Its steps run in a fixed order: copy the current
    ''' values out, build the history list, show the dialog, read the shared results back, and
    ''' restore the checkbox.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Command1.Click

        Dim myFORM As New FrmPopUp
        Dim RcDR As DataRow()
        Dim RcIndex As Short
        Dim history As ReadCodeEvent

        ' Saves the check state before the dialog because setting vText later ticks the box
        ' whenever the returned value is non-empty.
        CHKvalue = Check1.CheckState
        myFORM.lblReadCode.Text = ReadCode
        myFORM.Text = Caption
        myFORM.Text1.Text = StrExtension
        myFORM.LblDescription.Text = StrDescription
        myFORM.TxtHidden.Text = StrHiddenExtension
        ' A Nothing units string compares equal to "" in VB, so it also yields a blank unit label.
        If StrUnits <> "" Then
            ' Codes are tested in order and the first one contained wins. Units text containing
            ' "MEA166" shows "kgs", and unrecognised non-empty text is shown unchanged.
            If StrUnits.Contains("MEA074") Then
                myFORM.LblUnits.Text = "metres"
            ElseIf StrUnits.Contains("MEA166") Then
                myFORM.LblUnits.Text = "kgs"
            ElseIf StrUnits.Contains("MEA150") Then
                myFORM.LblUnits.Text = "cm"
            ElseIf StrUnits.Contains("MEA001") Then
                myFORM.LblUnits.Text = "%"
            ElseIf StrUnits.Contains("MEA097") Then
                myFORM.LblUnits.Text = "mmol/mol"
            ElseIf StrUnits.Contains("MEA090") Then
                myFORM.LblUnits.Text = "ml/min"
            ElseIf StrUnits.Contains("MEA142") Then
                myFORM.LblUnits.Text = "umol/L"
            ElseIf StrUnits.Contains("MEA096") Then
                myFORM.LblUnits.Text = "mmol/L"
            ElseIf StrUnits.Contains("MEA086") Then
                myFORM.LblUnits.Text = "mg/mmol"
            Else
                myFORM.LblUnits.Text = StrUnits
            End If
        Else
            myFORM.LblUnits.Text = ""
        End If
        ' vTextStatus False means the value panel is not collapsed, so the popup also gets its
        ' value label and box, prefilled from vText.
        If vTextStatus = False Then
            myFORM.LblValue.Visible = True
            myFORM.LblValue.BringToFront()
            myFORM.TxtValue.Visible = True
            myFORM.TxtValue.Text = vText
            myFORM.TxtValue.BringToFront()
        End If
        ' Example: an unchecked entry, or one whose date is 1 January 1900 or earlier, opens the
        ' picker on DateConsult instead.
        If dStartdate > New Date(1900, 1, 1) And Check1.CheckState = CheckState.Checked Then
            myFORM.DTPicker1.Value = dStartdate
        Else
            myFORM.DTPicker1.Value = DateConsult
        End If

        If ClinicalSystem = FrmBlank.Systems.VISION Then
            myFORM.LblDate.Text = "Event Date"
            myFORM.CmboVPriority.Visible = True
            myFORM.CmboGPPriority.Visible = False
            myFORM.CmboVPriority.BringToFront()
            ' The VISION combo takes the priority as plain text, for example "2", rather than
            ' through a selected index.
            myFORM.CmboVPriority.Text = CStr(intPriority)

            RCTypeFlag = TypeFlag
            If TypeFlag = True Then
                myFORM.CmboType.Visible = True
                myFORM.CmboType.BringToFront()
                myFORM.LblType.Visible = True
                myFORM.LblType.BringToFront()
                ' Index 0 is the blank choice. EPI001 to EPI004 map to indices 1 to 4, and any
                ' other text, or Nothing, falls back to 0.
                If StrEpisodeType = "" Then
                    myFORM.CmboType.SelectedIndex = 0
                ElseIf StrEpisodeType.Contains("EPI001") Then
                    myFORM.CmboType.SelectedIndex = 1
                ElseIf StrEpisodeType.Contains("EPI002") Then
                    myFORM.CmboType.SelectedIndex = 2
                ElseIf StrEpisodeType.Contains("EPI003") Then
                    myFORM.CmboType.SelectedIndex = 3
                ElseIf StrEpisodeType.Contains("EPI004") Then
                    myFORM.CmboType.SelectedIndex = 4
                Else
                    myFORM.CmboType.SelectedIndex = 0
                End If
            End If
            ' Copies the qualifier type to the shared RCQualType before the branches. An empty or
            ' Nothing type leaves the qualifier controls hidden.
            RCQualType = StrQualType
            If StrQualType <> "" Then
                myFORM.CmboQualifier.Visible = True
                myFORM.CmboQualifier.BringToFront()
                myFORM.LblQualifier.Visible = True
                myFORM.LblQualifier.BringToFront()
                ' Each tag test is independent, so a type string containing several tags appends
                ' each list in turn, and the last matching block sets the selection.
                If StrQualType.Contains("P/A") Then
                    myFORM.CmboQualifier.Items.Add("")
                    myFORM.CmboQualifier.Items.Add("Absent")
                    myFORM.CmboQualifier.Items.Add("Present")
                    ' Every list starts with an empty item, so index 0 means no qualifier and
                    ' coded value NNN001 selects index 1.
                    If StrQualValue = "" Then
                        myFORM.CmboQualifier.SelectedIndex = 0
                    ElseIf StrQualValue.Contains("P/A001") Then
                        myFORM.CmboQualifier.SelectedIndex = 1
                    ElseIf StrQualValue.Contains("P/A002") Then
                        myFORM.CmboQualifier.SelectedIndex = 2
                    Else
                        myFORM.CmboQualifier.SelectedIndex = 0
                    End If
                End If
                If StrQualType.Contains("P/N") Then
                    myFORM.CmboQualifier.Items.Add("")
                    myFORM.CmboQualifier.Items.Add("Negative")
                    myFORM.CmboQualifier.Items.Add("Positive")
                    If StrQualValue = "" Then
                        myFORM.CmboQualifier.SelectedIndex = 0
                    ElseIf StrQualValue.Contains("P/N001") Then
                        myFORM.CmboQualifier.SelectedIndex = 1
                    ElseIf StrQualValue.Contains("P/N002") Then
                        myFORM.CmboQualifier.SelectedIndex = 2
                    Else
                        myFORM.CmboQualifier.SelectedIndex = 0
                    End If
                End If
                If StrQualType.Contains("N/A") Then
                    myFORM.CmboQualifier.Items.Add("")
                    myFORM.CmboQualifier.Items.Add("Normal")
                    myFORM.CmboQualifier.Items.Add("Abnormal")
                    myFORM.CmboQualifier.Items.Add("Potential abnormal")
                    If StrQualValue = "" Then
                        myFORM.CmboQualifier.SelectedIndex = 0
                    ElseIf StrQualValue.Contains("N/A001") Then
                        myFORM.CmboQualifier.SelectedIndex = 1
                    ElseIf StrQualValue.Contains("N/A002") Then
                        myFORM.CmboQualifier.SelectedIndex = 2
                    ElseIf StrQualValue.Contains("N/A003") Then
                        myFORM.CmboQualifier.SelectedIndex = 3
                    Else
                        myFORM.CmboQualifier.SelectedIndex = 0
                    End If
                End If
                If StrQualType.Contains("TST") Then
                    myFORM.CmboQualifier.Items.Add("")
                    myFORM.CmboQualifier.Items.Add("Very high")
                    myFORM.CmboQualifier.Items.Add("High")
                    myFORM.CmboQualifier.Items.Add("Normal")
                    myFORM.CmboQualifier.Items.Add("Low")
                    myFORM.CmboQualifier.Items.Add("Very low")
                    myFORM.CmboQualifier.Items.Add("Abnormal")
                    myFORM.CmboQualifier.Items.Add("Potential abnormal")
                    myFORM.CmboQualifier.Items.Add("Outside ref range")
                    ' Example: StrQualValue "TST003" selects index 3, "Normal". A value that
                    ' contains none of the listed codes resets to the empty item.
                    If StrQualValue = "" Then
                        myFORM.CmboQualifier.SelectedIndex = 0
                    ElseIf StrQualValue.Contains("TST001") Then
                        myFORM.CmboQualifier.SelectedIndex = 1
                    ElseIf StrQualValue.Contains("TST002") Then
                        myFORM.CmboQualifier.SelectedIndex = 2
                    ElseIf StrQualValue.Contains("TST003") Then
                        myFORM.CmboQualifier.SelectedIndex = 3
                    ElseIf StrQualValue.Contains("TST004") Then
                        myFORM.CmboQualifier.SelectedIndex = 4
                    ElseIf StrQualValue.Contains("TST005") Then
                        myFORM.CmboQualifier.SelectedIndex = 5
                    ElseIf StrQualValue.Contains("TST006") Then
                        myFORM.CmboQualifier.SelectedIndex = 6
                    ElseIf StrQualValue.Contains("TST007") Then
                        myFORM.CmboQualifier.SelectedIndex = 7
                    ElseIf StrQualValue.Contains("TST008") Then
                        myFORM.CmboQualifier.SelectedIndex = 8
                    Else
                        myFORM.CmboQualifier.SelectedIndex = 0
                    End If
                End If
            End If
        End If
        If ClinicalSystem = FrmBlank.Systems.GPASS Then
            myFORM.CmboVPriority.Visible = False
            myFORM.CmboGPPriority.Visible = True
            myFORM.CmboGPPriority.BringToFront()
            ' GPASS priorities map in reverse order: 2 selects index 0, 1 selects index 1, and 0
            ' selects index 2. Any other value leaves the combo unselected.
            If intPriority = 2 Then myFORM.CmboGPPriority.SelectedIndex = 0
            If intPriority = 1 Then myFORM.CmboGPPriority.SelectedIndex = 1
            If intPriority = 0 Then myFORM.CmboGPPriority.SelectedIndex = 2
        End If
        ' HiddenExt must have been assigned before the click, because the field starts as Nothing
        ' and reading Length on it would throw.
        ExtInt = Me.StrHiddenExtension.Length
        RCExtInt = ExtInt

        'READCODE LIST
        '------------
        RcDR = ClinicalHistory.Select("readcode in('" & Me.ReadCode.Substring(0, 5) & "')", "startdate desc")
        ' A single ReadCodeEvent is reused for every row. Each pass resets its fields first, so a
        ' null column never carries over the previous row's value.
        history = New ReadCodeEvent
        '------------

        If RcDR.Length > 0 Then myFORM.LstHistory.Items.Clear()
        ' ReadCode must hold at least five characters, since the filter above uses its first five.
        ' The rows come back newest start date first.
        For RcIndex = 0 To RcDR.GetUpperBound(0)
            history.StartDate = New Date(1800, 1, 1)
            history.DateRecorded = New Date(1800, 1, 1)
            history.ReadCode = ""
            history.ReadCodeDescription = ""
            history.ReadCodeMeaningExtension = ""
            If IsDBNull(RcDR(RcIndex)("StartDate")) = False Then history.StartDate = CDate(RcDR(RcIndex)("StartDate"))
            If IsDBNull(RcDR(RcIndex)("DateRecorded")) = False Then history.DateRecorded = CDate(RcDR(RcIndex)("DateRecorded"))
            If IsDBNull(RcDR(RcIndex)("ReadCode")) = False Then history.ReadCode = CStr(RcDR(RcIndex)("ReadCode"))
            If IsDBNull(RcDR(RcIndex)("ReadCodeDescription")) = False Then history.ReadCodeDescription = CStr(RcDR(RcIndex)("ReadCodeDescription"))
            If IsDBNull(RcDR(RcIndex)("ReadCodeMeaningExtension")) = False Then history.ReadCodeMeaningExtension = CStr(RcDR(RcIndex)("ReadCodeMeaningExtension"))

            If history.StartDate < New Date(1900, 1, 1) Then
                history.StartDate = history.DateRecorded
            End If

            ' Codes shorter than five characters become "ZZZZZ" so that the following Substring
            ' cannot throw. They then match only an entry whose own code starts with ZZZZZ.
            If history.ReadCode.Length < 5 Then history.ReadCode = "ZZZZZ"
            If history.ReadCode.Substring(0, 5) = ReadCode.Substring(0, 5) Then
                ' Example: own code "ABCDE12" lists a row with code "ABCDE" and start date 3 March
                ' 2010 as that date, " - ", and the row's meaning extension.
                myFORM.LstHistory.Items.Add(history.StartDate & " - " & history.ReadCodeMeaningExtension)
            End If

        Next

        ' ShowDialog blocks until the popup closes, and the form is disposed straight away. From
        ' here on the values come only from the shared RC variables, whatever they hold at this
        ' point.
        myFORM.ShowDialog()
        myFORM.Dispose()
        StrExtension = RCExtension
        dStartdate = RCStartDate
        intPriority = RCPriority
        vText = RCNumValue
        StrQualValue = RCQualValue
        StrEpisodeType = RCEpisodeType

        ' Reloaded values are announced in this fixed order. Caption, HiddenExt and Units are not
        ' reloaded, so they raise nothing.
        RaiseEvent StartDateChange()
        RaiseEvent ExtensionChange()
        RaiseEvent PriorityChange()
        RaiseEvent vTextChange()
        RaiseEvent QualifierChange()
        RaiseEvent EpisodeTypeChange()

        Check1.CheckState = CHKvalue
    End Sub

    ''' <summary>
    ''' Sets the defaults that the constructor relies on. Other string fields remain Nothing until
    ''' they are assigned.
    ''' </summary>
    Private Sub UserControl_Initialize()
        dStartdate = Today
        StrExtension = ""
        intPriority = 2
    End Sub

    Public Property Caption() As String
        Get
            ' The caption is stored only as the checkbox text, so no separate field exists for it.
            Caption = Check1.Text
        End Get
        Set(ByVal NewValue As String)
            Check1.Text = NewValue
            RaiseEvent CaptionChange()
        End Set
    End Property
    Public Property Description() As String
        Get
            Description = StrDescription
        End Get
        Set(ByVal NewValue As String)
            StrDescription = NewValue
            RaiseEvent DescriptionChange()
        End Set
    End Property
    Public Property QualifierType() As String
        Get
            QualifierType = StrQualType
        End Get
        Set(ByVal NewValue As String)
            StrQualType = NewValue
        End Set
    End Property
    Public Property QualifierValue() As String
        Get
            QualifierValue = StrQualValue
        End Get
        Set(ByVal NewValue As String)
            StrQualValue = NewValue
            RaiseEvent QualifierChange()
        End Set
    End Property
    Public Property EpisodeTypeFlag() As Boolean
        Get
            EpisodeTypeFlag = TypeFlag
        End Get
        Set(ByVal NewValue As Boolean)
            TypeFlag = NewValue
        End Set
    End Property
    Public Property EpisodeType() As String
        Get
            EpisodeType = StrEpisodeType
        End Get
        Set(ByVal NewValue As String)
            StrEpisodeType = NewValue
            RaiseEvent EpisodeTypeChange()
        End Set
    End Property
    ''' <summary>
    ''' Besides returning the stored code, the getter reapplies the badge styling for "0", "C", "L",
    ''' "P" and "X". Any other code, including "M" and "R", only sets the badge back colour to
    ''' Check1's.
    ''' </summary>
    Public Property LabelStatus() As String
        Get
            Dim ch As String
            ch = StrLblStatus
            LabelStatus = ch
            Select Case ch
                Case "0"
                    LblStatus.BackColor = Drawing.Color.Transparent
                    LblStatus.ForeColor = Drawing.Color.Transparent
                    LblStatus.Text = ""
                Case "C"
                    LblStatus.BackColor = Drawing.Color.Yellow
                    LblStatus.ForeColor = Drawing.Color.Red
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = "C"
                Case "L"
                    LblStatus.BackColor = Drawing.Color.Yellow
                    LblStatus.ForeColor = Drawing.Color.Blue
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = "L"
                Case "P"
                    LblStatus.BackColor = Drawing.Color.Yellow
                    LblStatus.ForeColor = Drawing.Color.Blue
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = "P"
                Case "X"
                    LblStatus.BackColor = Drawing.Color.Red
                    LblStatus.ForeColor = Drawing.Color.Black
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = " "
                Case Else
                    LblStatus.BackColor = Check1.BackColor
            End Select
        End Get
        Set(ByVal NewValue As String)
            ' "0" hides the badge by making it transparent. "X" shows a blank red badge. "C", "L",
            ' "P" and "M" show the letter on yellow. "R" shows a blue letter on the checkbox
            ' colour, and unknown codes blend foreground and background into the checkbox colour.
            Dim ch As String
            ch = NewValue
            StrLblStatus = NewValue
            Select Case ch
                Case "0"
                    LblStatus.BackColor = Drawing.Color.Transparent
                    LblStatus.ForeColor = Drawing.Color.Transparent
                    LblStatus.Text = ""
                Case "C"
                    LblStatus.BackColor = Drawing.Color.Yellow
                    LblStatus.ForeColor = Drawing.Color.Red
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = "C"
                Case "L"
                    LblStatus.BackColor = Drawing.Color.Yellow
                    LblStatus.ForeColor = Drawing.Color.Blue
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = "L"
                Case "P"
                    LblStatus.BackColor = Drawing.Color.Yellow
                    LblStatus.ForeColor = Drawing.Color.Blue
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = "P"
                Case "M"
                    LblStatus.BackColor = Drawing.Color.Yellow
                    LblStatus.ForeColor = Drawing.Color.Lime
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = "M"
                Case "X"
                    LblStatus.BackColor = Drawing.Color.Red
                    LblStatus.ForeColor = Drawing.Color.Black
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = " "
                Case "R"
                    LblStatus.BackColor = Check1.BackColor
                    LblStatus.ForeColor = Drawing.Color.Blue
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = "R"
                Case Else
                    LblStatus.BackColor = Check1.BackColor
                    LblStatus.ForeColor = Check1.BackColor
            End Select
            RaiseEvent LabelStatusChange()
        End Set
    End Property
    ''' <summary>
    ''' True collapses the value panel and False shows it. The state lives only in SplitContainer1,
    ''' so no separate field holds it.
    ''' </summary>
    Public Property vTextStatus() As Boolean
        Get
            vTextStatus = SplitContainer1.Panel2Collapsed
        End Get
        Set(ByVal NewValue As Boolean)
            SplitContainer1.Panel2Collapsed = NewValue
            RaiseEvent vTextStatusChange()
        End Set
    End Property
    Public Property ReadCode() As String
        Get
            ReadCode = lblReadCode.Text
        End Get
        Set(ByVal NewValue As String)
            lblReadCode.Text = NewValue
            RaiseEvent ReadCodeChange()
        End Set
    End Property
    Public Property vText() As String
        Get
            vText = vTextBox.Text
        End Get
        Set(ByVal NewValue As String)
            vTextBox.Text = NewValue
            RaiseEvent vTextChange()
        End Set
    End Property
    Public Property RCtermID() As String
        Get
            RCtermID = Me.lblRCTermID.Text
        End Get
        Set(ByVal NewValue As String)
            Me.lblRCTermID.Text = NewValue
            RaiseEvent RCtermIDChange()
        End Set
    End Property
    Public Property RCtermIDE() As String
        Get
            RCtermIDE = Me.lblRCTermIDE.Text
        End Get
        Set(ByVal NewValue As String)
            Me.lblRCTermIDE.Text = NewValue
            RaiseEvent RCtermIDEChange()
        End Set
    End Property
    Public Property Extension() As String
        Get
            Extension = StrExtension
        End Get
        Set(ByVal NewValue As String)
            StrExtension = NewValue
            RaiseEvent ExtensionChange()
        End Set
    End Property
    Public Property HiddenExt() As String
        Get
            HiddenExt = StrHiddenExtension
        End Get
        Set(ByVal NewValue As String)
            StrHiddenExtension = NewValue
            RaiseEvent HiddenExtChange()
        End Set
    End Property
    Public Property Priority() As Short
        Get
            Priority = intPriority
        End Get
        Set(ByVal NewValue As Short)
            intPriority = NewValue
            RaiseEvent PriorityChange()
        End Set
    End Property
    Public Property StartDate() As Date
        Get
            StartDate = dStartdate
        End Get
        Set(ByVal NewValue As Date)
            dStartdate = NewValue
            RaiseEvent StartDateChange()
        End Set
    End Property
    ''' <summary>
    ''' Returns the CheckState number: 0 unchecked, 1 checked, 2 indeterminate. Setting it can also
    ''' trigger Check1_CheckedChanged, which raises ValueChange a second time.
    ''' </summary>
    Public Property Value() As Short
        Get
            Value = Check1.CheckState
        End Get
        Set(ByVal NewValue As Short)
            Check1.CheckState = CInt(NewValue)
            RaiseEvent ValueChange()
        End Set
    End Property

    ''' <summary>
    ''' Accepts digits, colon, angle brackets, plus, minus, full stop and Backspace. Any other
    ''' keystroke beeps and is swallowed. Text assigned through vText does not pass through this
    ''' filter.
    ''' </summary>
    Private Sub vTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles vTextBox.KeyPress
        If IsNumeric(e.KeyChar) Or CStr(e.KeyChar) = ":" Or CStr(e.KeyChar) = "<" _
        Or CStr(e.KeyChar) = ">" Or CStr(e.KeyChar) = "+" Or CStr(e.KeyChar) = "-" _
        Or CStr(e.KeyChar) = "." Or e.KeyChar = Chr(Keys.Back) Then
            e.Handled = False
        Else
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
            e.Handled = True
        End If

    End Sub

    Public Sub vTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vTextBox.TextChanged
        ' Any non-empty value ticks the box. Clearing the text does not untick it.
        If vTextBox.Text <> "" Then
            Check1.CheckState = CheckState.Checked
        End If
        RaiseEvent vTextChange()
    End Sub

    Private rc_tooltiptext As String

    ''' <summary>
    ''' The getter returns the last text assigned here. The setter applies the same tip to the
    ''' badge, the checkbox and the value box.
    ''' </summary>
    Public Property SetToolTip() As String
        Get
            Return rc_tooltiptext
        End Get
        Set(ByVal Value As String)
            ' text for the control's ToolTip
            Me.RcToolTip.SetToolTip(Me.LblStatus, Value)
            Me.RcToolTip.SetToolTip(Me.Check1, Value)
            Me.RcToolTip.SetToolTip(Me.vTextBox, Value)
            rc_tooltiptext = Value
        End Set
    End Property

    Public Sub Check1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check1.CheckedChanged
        ' Unticking clears the value unless the box is coloured LightYellow, and clears Extension,
        ' which raises ExtensionChange. Priority is reset through the field directly, so
        ' PriorityChange is not raised.
        If Check1.Checked = False Then
            If vTextBox.BackColor <> Drawing.Color.LightYellow Then
                vTextBox.Text = ""
            End If
            Extension = ""
            If ClinicalSystem = FrmBlank.Systems.GPASS Then intPriority = "2"
            If ClinicalSystem = FrmBlank.Systems.VISION Then intPriority = "3"
        End If
        ' Raised on every change of Checked, both when ticking and when unticking.
        RaiseEvent ValueChange()
    End Sub

    ''' <summary>
    ''' Event data that carries only a checked flag. The ProgId attribute gives the type a
    ''' COM-visible program identifier.
    ''' </summary>
    <ProgId("OnChangeEventArgs_NET.OnChangeEventArgs")> _
    Public NotInheritable Class OnChangeEventArgs
        Inherits EventArgs
        Public [checked] As Boolean

        Public Sub New(ByVal [checked] As Boolean)
            Me.[checked] = [checked]
        End Sub
    End Class

End Class
