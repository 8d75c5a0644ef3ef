' A Windows Forms user control that wraps a drop-down (ComboBox1) of rcclass items and copies the
' chosen item's caption, description, read code, term ids, extensions and episode type into its
' own properties. AddToList keeps rclist and the drop-down in step, so drop-down index i always
' maps to collection item i + 1. Picking an entry copies that item's values in and raises change
' events. The info button opens a FrmComboPopUp dialog filled from the current state and from
' ClinicalHistory rows with the same five-character read code prefix, then reads the edited values
' back from ModCombo's shared fields. Construction registers the control in
' FrmBlank.ComboCollection and sets defaults of today's date, an empty extension and priority 2.
Imports Microsoft.VisualBasic.Collection
Partial Public Class RcCombo
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Each property setter stores its value and then raises the matching event. A selection raises
    ''' all of these except LabelStatusChange and ListChange, and listeners see several of them
    ''' twice: once from a setter and once from the explicit RaiseEvent block.
    ''' </summary>
    Public Event CaptionChange()
    Public Event PriorityChange()
    Public Event LabelStatusChange()
    Public Event DescriptionChange()
    Public Event ExtensionChange()
    Public Event HiddenExtensionChange()
    Public Event RCtermIDChange()
    Public Event RCtermIDEChange()
    Public Event StartDateChange()
    Public Event ReadCodeChange()
    Public Event ValueChange()
    Public Event SelectedIndexChanged()
    Public Event ListChange()
    Public Event EpisodeTypeChange()

    Private dStartdate As Date
    Private StrLblStatus As String
    Private StrCaption As String
    Private StrDescription As String
    Private StrExtension As String
    Private StrHiddenExtension As String
    ''' <summary>
    ''' On GPASS, priorities 2, 1 and 0 map to popup entries 0, 1 and 2. A selection resets this to
    ''' 2 on GPASS or 3 on VISION.
    ''' </summary>
    Private intPriority As Short
    Private strReadcode As String
    Private strRCTermID As String
    Private strRCTermIDE As String
    ''' <summary>
    ''' Set to 1 when a selection brings a non-empty read code and to 0 when it does not.
    ''' </summary>
    Private intValue As Short = 0
    Private ExtInt As Integer
    Private TypeFlag As Boolean = False
    Private StrEpisodeType As String

    ''' <summary>
    ''' These two public fields are updated only by the selection handler and raise no event of
    ''' their own.
    ''' </summary>
    Public SelectedIndex As Integer
    Public CText As String
    ''' <summary>
    ''' This is a 1-based Visual Basic Collection. Its order must match ComboBox1.Items, because the
    ''' selection handler looks items up by list position plus one.
    ''' </summary>
    Public rclist As New Microsoft.VisualBasic.Collection

    Private rc_tooltiptext As String

	''' <summary>
	''' Items that are not rcclass are ignored without error. The collection add runs first, so a
	''' duplicate key throws ArgumentException before the caption reaches the drop-down, and the two
	''' lists stay the same length.
	''' </summary>
	Public Sub AddToList(ByVal Item As Object, ByVal Key As String)
		If TypeOf Item Is rcclass Then
			Dim rc As rcclass = Item
			rclist.Add(rc, Key)
			Dim r As Object
			r = rc.Caption
			ComboBox1.Items.Add((r))
			'UPGRADE_NOTE: Object r may not be destroyed until it is garbage collected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6E35BFF6-CD74-4B09-9689-3E1A43DF8969"'
			r = Nothing
		End If
	End Sub
	Private Sub BtnInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnInfo.Click
		' Without a read code the popup is not shown and no events are raised.
		If ReadCode = "" Then Exit Sub

		Dim F As New FrmComboPopUp


		Dim RsComboHistory As DataRow()

		F.lblReadCode.Text = ReadCode
		F.Text = Caption
		F.Text1.Text = StrExtension
		F.LblDescription.Text = StrDescription
		F.TxtHidden.Text = StrHiddenExtension
		' The stored date is used only when it is after 1900 and the combo shows text.
		' Otherwise the consultation date is used.
		If dStartdate > #1/1/1900# And ComboBox1.Text <> "" Then
			F.DTPicker1.Value = dStartdate
		Else
			F.DTPicker1.Value = DateConsult
		End If


        ' On VISION the priority is shown as text in CmboVPriority. The episode-type selector is
        ' shown only when EpisodeTypeFlag is set.
        If ClinicalSystem = FrmBlank.Systems.VISION Then
            F.LblDate.Text = "Event Date"

            F.CmboVPriority.Visible = True
            F.CmboVPriority.BringToFront()
            F.CmboVPriority.Text = intPriority

            ' The popup reads this shared flag, so it must be set before ShowDialog.
            CmboTypeFlag = TypeFlag 'pass flag to comboboxpopup
            If TypeFlag = True Then
                F.CmboType.Visible = True
                F.CmboType.BringToFront()
                F.LblType.Visible = True
                F.LblType.BringToFront()
                'UPGRADE_WARNING: Couldn't resolve default property of object StrEpisodeType. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                If StrEpisodeType = "" Then
                    F.CmboType.SelectedIndex = 0
                    'UPGRADE_WARNING: Couldn't resolve default property of object StrEpisodeType. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                ElseIf StrEpisodeType.Contains("EPI001") Then
                    F.CmboType.SelectedIndex = 1
                    'UPGRADE_WARNING: Couldn't resolve default property of object StrEpisodeType. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                ElseIf StrEpisodeType.Contains("EPI002") Then
                    F.CmboType.SelectedIndex = 2
                    'UPGRADE_WARNING: Couldn't resolve default property of object StrEpisodeType. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                ElseIf StrEpisodeType.Contains("EPI003") Then
                    F.CmboType.SelectedIndex = 3
                    'UPGRADE_WARNING: Couldn't resolve default property of object StrEpisodeType. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                ElseIf StrEpisodeType.Contains("EPI004") Then
                    F.CmboType.SelectedIndex = 4
                Else
                    F.CmboType.SelectedIndex = 0
                End If
            End If

        End If
		' Priority 2 maps to index 0, 1 to 1 and 0 to 2. Any other value, such as the 3 a VISION
		' selection sets, leaves the popup's own default selection.
		If ClinicalSystem = FrmBlank.Systems.GPASS Then
			F.CmboVPriority.Visible = False
			F.CmboGPPriority.Visible = True
			F.CmboGPPriority.BringToFront()

			If intPriority = 2 Then F.CmboGPPriority.SelectedIndex = 0
			If intPriority = 1 Then F.CmboGPPriority.SelectedIndex = 1
			If intPriority = 0 Then F.CmboGPPriority.SelectedIndex = 2
		End If

		' StrHiddenExtension must not be Nothing here, because its Length is read. A selection
		' sets it from the chosen item.
		ExtInt = StrHiddenExtension.Length
		CmboExtInt = ExtInt 'use in readcodes.dll

		' The filter keeps rows whose readcode equals the first five characters, with single
		' quotes doubled for the DataTable expression, newest start date first. For example,
		' "ABCDE12" gives readcode in('ABCDE'). ReadCode must have at least five characters or
		' Substring throws.
		RsComboHistory = ClinicalHistory.Select("readcode in('" & ReadCode.Substring(0, 5).Replace("'", "''") & "')", "startdate desc")

		Dim ReadCodeEvent As New ReadCodeEvent

		' The list is cleared only when history exists, so with no matching rows the popup keeps
		' whatever its list already held.
		If RsComboHistory.Length > 0 Then
			F.LstHistory.Items.Clear()
		End If
		Dim CntR As Short
		' For an empty result GetUpperBound(0) is -1, so the loop body never runs.
		For CntR = 0 To RsComboHistory.GetUpperBound(0)
			' One ReadCodeEvent is reused for every row, so each field is reset first. Otherwise a
			' DBNull column would keep the previous row's value.
			ReadCodeEvent.StartDate = #1/1/1800#
			ReadCodeEvent.DateRecorded = #1/1/1800#
			ReadCodeEvent.ReadCode = ""
			ReadCodeEvent.ReadCodeDescription = ""
			ReadCodeEvent.ReadCodeMeaningExtension = ""

			If Not IsDBNull(RsComboHistory(CntR).Item("StartDate")) Then ReadCodeEvent.StartDate = RsComboHistory(CntR).Item("StartDate")
			If Not IsDBNull(RsComboHistory(CntR).Item("DateRecorded")) Then ReadCodeEvent.DateRecorded = RsComboHistory(CntR).Item("DateRecorded")
			If Not IsDBNull(RsComboHistory(CntR).Item("ReadCode")) Then ReadCodeEvent.ReadCode = RsComboHistory(CntR).Item("ReadCode")
			If Not IsDBNull(RsComboHistory(CntR).Item("ReadCodeDescription")) Then ReadCodeEvent.ReadCodeDescription = RsComboHistory(CntR).Item("ReadCodeDescription")
			If Not IsDBNull(RsComboHistory(CntR).Item("ReadCodeMeaningExtension")) Then ReadCodeEvent.ReadCodeMeaningExtension = RsComboHistory(CntR).Item("ReadCodeMeaningExtension")
			' A start date before 1900, including the 1800 reset value left by a null column,
			' falls back to the recorded date.
			If ReadCodeEvent.StartDate < #1/1/1900# Then ReadCodeEvent.StartDate = ReadCodeEvent.DateRecorded

			' Codes shorter than five characters are replaced so the Substring below cannot throw,
			' and the row then fails the prefix comparison.
			If ReadCodeEvent.ReadCode.Length < 5 Then ReadCodeEvent.ReadCode = "ZZZZZ"

			' For example, a row code "ABCDE00" against ReadCode "ABCDE12" compares "ABCDE" with
			' "ABCDE" and is listed.
			If ReadCodeEvent.ReadCode.Substring(0, 5) = ReadCode.Substring(0, 5) Then
				' The date is turned into text by string concatenation, so its format follows the
				' current culture.
				F.LstHistory.Items.Add(ReadCodeEvent.StartDate & " - " & ReadCodeEvent.ReadCodeMeaningExtension)
			End If
		Next

		' ShowDialog blocks until the popup closes. Only then are the ModCombo values read back
		' below.
		F.ShowDialog()
		F.Dispose()

        ' The values are copied back whatever way the dialog was closed. Private fields are
        ' written directly, so no setter events fire until the four explicit RaiseEvent calls
        ' below. ReadCode and HiddenExtension are not read back.
        StrEpisodeType = ModCombo.CmboEpisodeType
        StrExtension = ModCombo.CmboExtension

        'UPGRADE_WARNING: Couldn't resolve default property of object CmboStartDate. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        dStartdate = ModCombo.CmboStartDate
        'UPGRADE_WARNING: Couldn't resolve default property of object CmboPriority. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        intPriority = ModCombo.CmboPriority


        RaiseEvent StartDateChange()
        RaiseEvent ExtensionChange()
        RaiseEvent PriorityChange()
        RaiseEvent EpisodeTypeChange()
	End Sub
    ''' <summary>
    ''' This and the following properties store the value in a private field and raise the matching
    ''' change event.
    ''' </summary>
    Public Property ReadCode() As String
        Get
            ReadCode = strReadcode
        End Get
        Set(ByVal value As String)
            strReadcode = value
            RaiseEvent ReadCodeChange()
        End Set
    End Property
    Public Property Caption() As String
        Get
            Caption = StrCaption
        End Get
        Set(ByVal value As String)
            StrCaption = value
            RaiseEvent CaptionChange()
        End Set
    End Property
    Public Property Description() As String
        Get
            Description = StrDescription
        End Get
        Set(ByVal value As String)
            StrDescription = value
            RaiseEvent DescriptionChange()
        End Set
    End Property

    Public Property RCtermIDE() As String
        Get
            RCtermIDE = strRCTermIDE
        End Get
        Set(ByVal value As String)
            strRCTermIDE = value
            RaiseEvent RCtermIDEChange()
        End Set
    End Property
    Public Property RCtermID() As String
        Get
            RCtermID = strRCTermID
        End Get
        Set(ByVal value As String)
            strRCTermID = value
            RaiseEvent RCtermIDChange()
        End Set
    End Property

    Public Property Extension() As String
        Get
            Extension = StrExtension
        End Get
        Set(ByVal value As String)
            StrExtension = value
            RaiseEvent ExtensionChange()
        End Set
    End Property

    Public Property HiddenExtension() As String
        Get
            HiddenExtension = StrHiddenExtension
        End Get
        Set(ByVal value As String)
            StrHiddenExtension = value
            RaiseEvent HiddenExtensionChange()
        End Set
    End Property

    Public Property Priority() As Short
        Get
            Priority = intPriority
        End Get
        Set(ByVal value As Short)
            intPriority = value
            RaiseEvent PriorityChange()
        End Set
    End Property

    Public Property StartDate() As Date
        Get
            StartDate = dStartdate
        End Get
        Set(ByVal value As Date)
            dStartdate = value
            RaiseEvent StartDateChange()
        End Set
    End Property

    Public Property Value() As Short
        Get
            Value = intValue
        End Get
        Set(ByVal value As Short)
            intValue = value
            RaiseEvent ValueChange()
        End Set
    End Property

    Public Property EpisodeType() As String
        Get
            EpisodeType = StrEpisodeType
        End Get
        Set(ByVal value As String)
            StrEpisodeType = value
            RaiseEvent EpisodeTypeChange()
        End Set
    End Property
    ''' <summary>
    ''' This raises no event. It controls the episode type in the popup only when ClinicalSystem is
    ''' FrmBlank.Systems.VISION.
    ''' </summary>
    Public Property EpisodeTypeFlag() As Boolean
        Get
            EpisodeTypeFlag = TypeFlag
        End Get
        Set(ByVal value As Boolean)
            TypeFlag = value
        End Set
    End Property
    ''' <summary>
    ''' Reading this property also reapplies the label styling.
    ''' </summary>
    Public Property LabelStatus() As String
        Get
            LabelStatus = StrLblStatus

            ' The getter handles "0", "C", "L", "P" and "X". For any other stored value, including
            ' "M" and "R", it only clears the background and leaves the text and foreground as
            ' they were.
            Select Case LabelStatus
                Case "0"
                    LblStatus.BackColor = Color.Transparent
                    LblStatus.ForeColor = Color.Transparent
                    LblStatus.Text = ""
                Case "C"
                    LblStatus.BackColor = Color.Yellow
                    LblStatus.ForeColor = Color.Red
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = "C"
                Case "L"
                    LblStatus.BackColor = Color.Yellow
                    LblStatus.ForeColor = Color.Blue
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = "L"
                Case "P"
                    LblStatus.BackColor = Color.Yellow
                    LblStatus.ForeColor = Color.Blue
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = "P"
                Case "X"
                    LblStatus.BackColor = Color.Red
                    LblStatus.ForeColor = Color.Black
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    ' "X" shows a single space, so the label appears as a red block with no
                    ' letter.
                    LblStatus.Text = " "

                Case Else
                    LblStatus.BackColor = Color.Transparent
            End Select

        End Get
        Set(ByVal value As String)
            StrLblStatus = value
            ' The setter knows two more codes than the getter, "M" and "R". Each bold case builds
            ' a new Font from the label's current font.
            Select Case value
                Case "0"
                    LblStatus.BackColor = Color.Transparent
                    LblStatus.ForeColor = Color.Transparent
                    LblStatus.Text = ""
                Case "C"
                    LblStatus.BackColor = Color.Yellow
                    LblStatus.ForeColor = Color.Red
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = "C"
                Case "L"
                    LblStatus.BackColor = Color.Yellow
                    LblStatus.ForeColor = Color.Blue
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = "L"
                Case "P"
                    LblStatus.BackColor = Color.Yellow
                    LblStatus.ForeColor = Color.Blue
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = "P"
                Case "M"
                    LblStatus.BackColor = Color.Yellow
                    LblStatus.ForeColor = Color.Lime
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = "M"
                Case "X"
                    LblStatus.BackColor = Color.Red
                    LblStatus.ForeColor = Color.Black
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = " "
                Case "R"
                    LblStatus.BackColor = Color.Transparent
                    LblStatus.ForeColor = Color.Blue
                    LblStatus.Font = New Font(LblStatus.Font, FontStyle.Bold)
                    LblStatus.Text = "R"

                ' Unknown codes hide the colours but leave the previous text and font in place.
                Case Else
                    LblStatus.BackColor = Color.Transparent
                    LblStatus.ForeColor = Color.Transparent
            End Select
            RaiseEvent LabelStatusChange()
        End Set

  End Property

    ''' <summary>
    ''' The getter returns only the last text set. The setter applies the same tooltip to both the
    ''' status label and the drop-down.
    ''' </summary>
    Public Property SetToolTip() As String
        Get
            Return rc_tooltiptext


        End Get
        Set(ByVal value As String)
            RcToolTip.SetToolTip(Me.LblStatus, value)
            RcToolTip.SetToolTip(Me.ComboBox1, value)
            rc_tooltiptext = value

        End Set
    End Property
    ''' <summary>
    ''' Priority 2 is the value that selects the first GPASS popup entry.
    ''' </summary>
    Private Sub UserControl_Initialize()

        dStartdate = Today
        StrExtension = ""
        intPriority = CShort(2)

    End Sub

    Public Sub New()

        InitializeComponent()
        UserControl_Initialize()
        ' Every instance, including those the designer creates, is added to the shared
        ' FrmBlank.ComboCollection during construction.
        FrmBlank.ComboCollection.Add(Me)

    End Sub

    ''' <summary>
    ''' ComboBox1.SelectedIndex must not be -1 here. Position 0 would then be passed to the 1-based
    ''' collection, which throws.
    ''' </summary>
    Public Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim Cbo As rcclass
        ' Drop-down index 0 maps to collection item 1, because the Collection is 1-based.
        Cbo = rclist.Item(ComboBox1.SelectedIndex + 1)
        SelectedIndex = ComboBox1.SelectedIndex
        CText = ComboBox1.Text


        Caption = Cbo.Caption
        Description = Cbo.Description
        ReadCode = Cbo.ReadCode
        RCtermID = Cbo.TermID
        RCtermIDE = Cbo.TermIDE
        ' Priority is reset through the field, so no event fires here. On a system other than
        ' GPASS or VISION the previous priority stays.
        If ClinicalSystem = FrmBlank.Systems.GPASS Then intPriority = 2
        If ClinicalSystem = FrmBlank.Systems.VISION Then intPriority = 3
        Extension = Cbo.Extension
        HiddenExtension = Cbo.HiddenExtension
        EpisodeType = Cbo.EpisodeType
        ' Any start date from earlier popup edits is discarded in favour of the consultation date.
        StartDate = DateConsult

        If ReadCode = "" Then
            intValue = CShort(0)
        Else
            intValue = CShort(1)
        End If

        ' Most of these events were already raised by the setters above. They fire again here,
        ' together with SelectedIndexChanged and ValueChange, which no setter raised.
        RaiseEvent CaptionChange()
        RaiseEvent DescriptionChange()
        RaiseEvent PriorityChange()
        RaiseEvent RCtermIDChange()
        RaiseEvent RCtermIDEChange()
        RaiseEvent ReadCodeChange()
        RaiseEvent ExtensionChange()
        RaiseEvent HiddenExtensionChange()
        RaiseEvent StartDateChange()
        RaiseEvent SelectedIndexChanged()
        RaiseEvent ValueChange()
        RaiseEvent EpisodeTypeChange()

    End Sub

End Class
