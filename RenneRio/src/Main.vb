Imports System
Imports NewGpass
Imports System.Convert
Imports System.Xml
Imports System.Security
Imports System.Security.Cryptography
Imports System.Management
Imports System.Threading

''' <summary>
''' All state lives in public module-level fields, so every method here shares one copy of values
''' such as the output buffers, the sequence counter and the consultation date. No method in this
''' module resets rcData, rcData2, intSeq or Popup; they are only appended to, incremented or set to
''' True.
''' </summary>
Public Module Main

    ''' <summary>
    ''' Typed handle onto the NewGpass application interface; no method in this module reads it.
    ''' </summary>
    Public Gpass As NewGpass.IGPASSApplication
    ''' <summary>
    ''' Late-bound encounter object that gSubmitread attaches to each ReadCodeEvent before saving
    ''' it, so it has to be set before that call.
    ''' </summary>
    Public NewEncounter As Object
    Public ConsultType As String = ""
    ''' <summary>
    ''' Fallback start date for every submit path, used whenever an item's own StartDate equals
    ''' Today or is on or before 1 January 1900.
    ''' </summary>
    Public DateConsult As Date
    Public AlcResult As Double
    Public PatientSex As Short
    Public gUser As Object
    Public pt As Patient
    Public EncounterType As EnumEncounterType = Nothing
    Public PatientName As String
    Public PatientDOB As Date
    Public CurrentClinician As Object
    Public ClinicalSystem As Short
    ''' <summary>
    ''' Sequence number that vSubmitread writes into each data block and then increments once per
    ''' block, in both rcData and rcData2, so numbers stay unique across the two buffers; its
    ''' starting value comes from outside this module.
    ''' </summary>
    Public intSeq As Integer
    Public sTime As String
    ''' <summary>
    ''' Filled by GetClinicalSystem with the number of matching processes owned by the current user.
    ''' </summary>
    Public ConmgrCount As Short = 0

    Public mtx As Mutex

    Public vUser As String
    Public vPass As String
    Public eUser As String
    Public ePass As String
    Public AbortFlag As Boolean = False
    ''' <summary>
    ''' XML fragment built up by vSubmitread: one data element per ticked item that is not routed to
    ''' rcData2, followed by attachment elements. It is only ever appended to here, so calling
    ''' vSubmitread twice without clearing it repeats the earlier items.
    ''' </summary>
    Public rcData As String = ""
    ''' <summary>
    ''' Receives only the blocks for codes that also set Popup, in the same element layout as
    ''' rcData.
    ''' </summary>
    Public rcData2 As String = ""
    Public attachData As String = ""
    Public NoSaveWarning As Boolean = False
    ''' <summary>
    ''' Set to True by vSubmitread whenever an item lands in rcData2; it is never set back to False
    ''' here.
    ''' </summary>
    Public Popup As Boolean = False
    Public Prescriptions As Boolean = False
    Public Repeats As Boolean = False
    Public CareValues As Boolean = False
    Public LoadDemographics As Boolean = False
    Public LoadPracticeInfo As Boolean = False
    Public PracticeName As String = ""
    Public PracticeTel As String = ""

    Public ClinicalHistory As DataTable
    Public PrescribingHistory As DataTable


    ''' <summary>
    ''' ANSI entry point of the Win32 ini reader. getinisetting passes a preallocated String as
    ''' lpReturnedString and relies on the VB Declare convention that a ByVal String buffer is
    ''' copied back after the call.
    ''' </summary>
    Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" _
                    (ByVal lpSectionName As String, ByVal lpKeyName As String, ByVal lpDefault _
                    As String, ByVal lpReturnedString As String, ByVal nsize As Integer, ByVal lpfilename As String) As Integer

    ''' <summary>
    ''' Sets ClinicalSystem to one fixed member of FrmBlank.Systems rather than detecting it. As a
    ''' side effect it stores in ConmgrCount how many conmgr.exe processes the current user owns, so
    ''' code that reads ConmgrCount depends on this call having run first.
    ''' </summary>
    Public Function GetClinicalSystem() As Short
        ClinicalSystem = FrmBlank.Systems.VISION
        ConmgrCount = GetProcessCountForCurrentUser("conmgr.exe")
        Return ClinicalSystem
    End Function
    ''' <summary>
    ''' Writes each ticked item directly as a NewGpass ReadCodeEvent, first from
    ''' FrmBlank.RcCollection and then from FrmBlank.ComboCollection. Each event is filled in,
    ''' validated and saved in turn. The return value is a fixed string and carries no result.
    ''' </summary>
    Public Function gSubmitread() As String

        For Each Rc As RCvalue In FrmBlank.RcCollection
            With Rc
                ' Only items whose Value is 1 are written, in collection order.
                If .Value = 1 Then
                    Dim rcevent As NewGpass.ReadCodeEvent = New NewGpass.ReadCodeEventClass
                    Dim GPASSValues As NewGpass.GPASSValuesEvent = New NewGpass.GPASSValuesEventClass
                    Dim scevent As NewGpass.ScreeningEvent = New NewGpass.ScreeningEventClass
                    Dim RCstr As String = ""
                    ' Builds the meaning extension from up to three parts, putting the visible
                    ' text and the hidden extension in brackets when the free Extension follows.
                    ' For example, vText "7.2", HiddenExt "mmol/L" and Extension "fasting" give
                    ' "(7.2 - mmol/L) fasting"; with no HiddenExt this becomes "(7.2) fasting";
                    ' with only Extension set, that text is used alone.
                    If .HiddenExt <> "" Then
                        If .vText <> "" Then
                            If .Extension <> "" Then
                                RCstr = "(" & .vText & " - " & .HiddenExt & ") " & .Extension
                            Else
                                RCstr = "(" & .vText & " - " & .HiddenExt & ")"
                            End If
                        Else
                            If .Extension <> "" Then
                                RCstr = "(" & .HiddenExt & ") " & .Extension
                            Else
                                RCstr = .HiddenExt
                            End If
                        End If
                    Else
                        If .vText <> "" Then
                            If .Extension <> "" Then
                                RCstr = "(" & .vText & ") " & .Extension
                            Else
                                RCstr = .vText
                            End If
                        Else
                            RCstr = .Extension
                        End If
                    End If
                    rcevent.ReadCodeMeaningExtension = RCstr

                    rcevent.Priority = .Priority

                    ' The item's own date is used only when it differs from Today and is later
                    ' than 1 January 1900. An unset Date (year 1) or today's date falls back to
                    ' DateConsult. Today is midnight, so a StartDate carrying a time of day today
                    ' is not equal to it; that date is kept and truncated by .Date.
                    If .StartDate <> Today And .StartDate > DateSerial(1900, 1, 1) Then
                        rcevent.StartDate = .StartDate.Date
                    Else
                        rcevent.StartDate = DateConsult
                    End If
                    ' Date is always today's date, whatever StartDate was chosen above.
                    rcevent.Date = Today

                    ' The message only warns and execution continues. Substring(0, 5) then keeps
                    ' the first five characters, so a seven-character code loses its last two, and
                    ' a code shorter than five throws.
                    If .ReadCode.Length <> 5 And .ReadCode.Length <> 7 Then
                        MsgBox(.ReadCode & " is not a valid read code")
                    End If
                    rcevent.ReadCode = .ReadCode.Substring(0, 5)
                    rcevent.TermID = .RCtermID

                    rcevent.Encounter = NewEncounter

                    ' Validate runs before Save on each event. There is no Try here, so an
                    ' exception from either call ends both loops and propagates to the caller, and
                    ' the items saved before it remain saved.
                    rcevent.Validate()
                    rcevent.Save()


                End If
            End With
        Next

        ' Combo items go through the same date, code and save steps, but their text comes only
        ' from Extension and HiddenExtension.
        For Each combo As RcCombo In FrmBlank.ComboCollection

            With combo
                If .Value = 1 Then
                    Dim rcevent As NewGpass.ReadCodeEvent = New NewGpass.ReadCodeEventClass
                    ' This rewrites the combo's own Extension property, so the object keeps the
                    ' bracketed form after the call. For example, HiddenExtension "L" with
                    ' Extension "note" leaves Extension as "(L) note", and a HiddenExtension with
                    ' an empty Extension leaves just the hidden text.
                    If .HiddenExtension <> "" Then
                        If .Extension <> "" Then
                            .Extension = "(" & .HiddenExtension & ") " & .Extension
                        Else
                            .Extension = .HiddenExtension
                        End If
                    End If
                    rcevent.ReadCodeMeaningExtension = .Extension
                    rcevent.Priority = .Priority
                    If .StartDate <> Today And .StartDate > DateSerial(1900, 1, 1) Then
                        rcevent.StartDate = .StartDate.Date
                    Else
                        rcevent.StartDate = DateConsult
                    End If
                    rcevent.Date = Today
                    If .ReadCode.Length <> 5 And .ReadCode.Length <> 7 Then
                        MsgBox(.ReadCode & " is not a valid read code")
                    End If
                    rcevent.ReadCode = .ReadCode.Substring(0, 5)
                    rcevent.TermID = .RCtermID

                    rcevent.Encounter = NewEncounter

                    rcevent.Validate()
                    rcevent.Save()
                End If
            End With
        Next

        gSubmitread = "test"


    End Function

    ''' <summary>
    ''' Builds XML text for each ticked item instead of saving events, appending it to rcData or
    ''' rcData2, and then appends attachment elements to rcData. The ReadCodeEvent objects here only
    ''' hold the normalised code, dates, value and text while each block is formed. Every block has
    ''' the same outline: process flag Y, the current intSeq, the seven-character read code,
    ''' optional attributes that vary by code, then EVENTDATE and PRIORITY.
    ''' </summary>
    Public Function vSubmitread() As String


        For Each Rc As RCvalue In FrmBlank.RcCollection

            Dim rcevent As ReadCodeEvent
            Dim ReadTerm As String
            With Rc
                ' As in gSubmitread, only items with Value 1 are processed, and in list order, so
                ' intSeq follows the order of RcCollection and then ComboCollection.
                If .Value = 1 Then

                    rcevent = New ReadCodeEvent

                    If .ReadCode.Length <> 5 And .ReadCode.Length <> 7 Then
                        MsgBox(.ReadCode & " is not a valid read code")
                    End If
                    ' A five-character code is padded with "00" to seven characters, so "229.."
                    ' becomes "229..00"; a seven-character code is kept as it is. A code of any
                    ' other length matches neither branch.
                    If .ReadCode.Length = 5 Then
                        rcevent.ReadCode = .ReadCode & "00"
                    End If
                    If .ReadCode.Length = 7 Then
                        rcevent.ReadCode = .ReadCode
                    End If


                    ' All the branches below match on this five-character prefix, so a
                    ' seven-character code is classified only by its first five characters.
                    ReadTerm = rcevent.ReadCode.Substring(0, 5)


                    If .StartDate <> Today And .StartDate > DateSerial(1900, 1, 1) Then
                        rcevent.StartDate = .StartDate.Date
                    Else
                        rcevent.StartDate = DateConsult
                    End If
                    rcevent.DateRecorded = Today

                    ' Drinker is set to 0, 1 or 2 from fixed lists of codes beginning "136" and is
                    ' written into the DRINKER attribute. A "136" code that is in none of the
                    ' lists keeps 0.
                    Dim Drinker As Integer
                    Drinker = 0
                    If ReadTerm.Substring(0, 3) = "136" Then
                        If ReadTerm = "1367." Or ReadTerm = "136A." Or ReadTerm = "136B." Or ReadTerm = "136C." Or _
                        ReadTerm = "136D." Or ReadTerm = "136E." Then
                            Drinker = 0
                        End If
                        If ReadTerm = "1361." Or ReadTerm = "136M." Then
                            Drinker = 1
                        End If
                        If ReadTerm = "136.." Or ReadTerm = "1362." Or ReadTerm = "1363." Or _
                       ReadTerm = "1364." Or ReadTerm = "1365." Or ReadTerm = "1366." Or ReadTerm = "1368." Or ReadTerm = "1369." _
                       Or ReadTerm = "136F." Or ReadTerm = "136G." Or ReadTerm = "136H." Or ReadTerm = "136I." Or ReadTerm = "136J." Or ReadTerm = "136K." _
                       Or ReadTerm = "136L." Or ReadTerm = "136N." Or ReadTerm = "136O." Or ReadTerm = "136P." Or _
                      ReadTerm = "136Q." Or ReadTerm = "136Z." Then
                            Drinker = 2
                        End If
                    End If

                    ' A leading "<" or ">" in the text selects one of two operator strings for
                    ' cvalue; GetValue still extracts the number that follows.
                    Dim cvalue As String = ""
                    If .vText <> "" Then
                        If .vText.StartsWith("<") Then
                            cvalue = "OPR001"
                        ElseIf .vText.StartsWith(">") Then
                            cvalue = "OPR004"
                        Else
                            cvalue = ""
                        End If

                        rcevent.Value = Convert.ToDouble(GetValue(.vText))
                    Else
                        ' Missing text gives -1, the same result as text with no readable number.
                        ' Checks below that use Value > 0 therefore skip both cases, while the
                        ' general branch uses Value > -1, which also admits zero.
                        rcevent.Value = -1
                    End If


                    ' Each of these values is read once per item and written only by the branches
                    ' that use it: Units in MEASURE, Qualifier in QUALIFIER and Episode in
                    ' EPISODE.
                    Dim Units As String = .Units
                    Dim Qualifier As String = .QualifierValue
                    Dim Episode As String = .EpisodeType
                    'added when converting screening to writeback
                    rcevent.ReadCodeMeaningExtension = SecurityElement.Escape(.Extension)
                    rcevent.Priority = .Priority

                    ' Codes beginning "136" produce an ALCOHOL block. "136Z." differs only in
                    ' folding the numeric value into TEXT instead of writing a separate UNITS
                    ' attribute.
                    If ReadTerm.Substring(0, 3) = "136" Then
                        If ReadTerm <> "136Z." Then
                            rcData = rcData & "    " & "<data>" & vbCrLf
                            rcData = rcData & "        " & "<process>Y</process>" & vbCrLf
                            rcData = rcData & "        " & "<sequence>" & intSeq & "</sequence>" & vbCrLf
                            rcData = rcData & "        " & "<entity>ALCOHOL</entity>" & vbCrLf
                            rcData = rcData & "        " & "<read_code>" & rcevent.ReadCode & "</read_code>" & vbCrLf
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>DRINKER</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & Drinker & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                            ' UNITS is written only for a value above zero, so a recorded 0 or a
                            ' missing value (-1) produces no UNITS attribute.
                            If rcevent.Value > 0 Then
                                rcData = rcData & "        " & "<attribute>" & vbCrLf
                                rcData = rcData & "            " & "<name>UNITS</name>" & vbCrLf
                                rcData = rcData & "            " & "<value>" & rcevent.Value & "</value>" & vbCrLf
                                rcData = rcData & "        " & "</attribute>" & vbCrLf
                            End If
                            If rcevent.ReadCodeMeaningExtension <> "" Then
                                rcData = rcData & "        " & "<attribute>" & vbCrLf
                                rcData = rcData & "            " & "<name>TEXT</name>" & vbCrLf
                                rcData = rcData & "            " & "<value>" & rcevent.ReadCodeMeaningExtension & "</value>" & vbCrLf
                                rcData = rcData & "        " & "</attribute>" & vbCrLf
                            End If
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>EVENTDATE</name>" & vbCrLf
                            ' Format with "dd/MM/yyyy" uses the current culture's date separator
                            ' for the slash, and the time of day is dropped.
                            rcData = rcData & "            " & "<value>" & Format(rcevent.StartDate, "dd/MM/yyyy") & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>PRIORITY</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & rcevent.Priority & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                            rcData = rcData & "    " & "</data>" & vbCrLf
                            intSeq = intSeq + 1
                        Else
                            ' For "136Z." with value 3 and HiddenExt "units", TEXT becomes "(3
                            ' units) " followed by the escaped extension. Without a positive
                            ' value, the plain extension is used if there is one.
                            rcData = rcData & "    " & "<data>" & vbCrLf
                            rcData = rcData & "        " & "<process>Y</process>" & vbCrLf
                            rcData = rcData & "        " & "<sequence>" & intSeq & "</sequence>" & vbCrLf
                            rcData = rcData & "        " & "<entity>ALCOHOL</entity>" & vbCrLf
                            rcData = rcData & "        " & "<read_code>" & rcevent.ReadCode & "</read_code>" & vbCrLf
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>DRINKER</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & Drinker & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                            If rcevent.Value > 0 Then
                                rcData = rcData & "        " & "<attribute>" & vbCrLf
                                rcData = rcData & "            " & "<name>TEXT</name>" & vbCrLf
                                rcData = rcData & "            " & "<value>" & "(" & rcevent.Value & " " & .HiddenExt & ") " & rcevent.ReadCodeMeaningExtension & "</value>" & vbCrLf
                                rcData = rcData & "        " & "</attribute>" & vbCrLf
                            ElseIf rcevent.ReadCodeMeaningExtension <> "" Then
                                rcData = rcData & "        " & "<attribute>" & vbCrLf
                                rcData = rcData & "            " & "<name>TEXT</name>" & vbCrLf
                                rcData = rcData & "            " & "<value>" & rcevent.ReadCodeMeaningExtension & "</value>" & vbCrLf
                                rcData = rcData & "        " & "</attribute>" & vbCrLf
                            End If
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>EVENTDATE</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & Format(rcevent.StartDate, "dd/MM/yyyy") & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>PRIORITY</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & rcevent.Priority & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                            rcData = rcData & "    " & "</data>" & vbCrLf
                            intSeq = intSeq + 1
                        End If
                    ElseIf (ReadTerm = "44PH." Or ReadTerm = "44TB." Or ReadTerm = "42W5." Or ReadTerm = "451F." Or _
                        ReadTerm = "46TC." Or ReadTerm = "44J3." Or ReadTerm = "44P5." Or ReadTerm = "44P.." Or ReadTerm = "44lD." Or ReadTerm = "42QE.") Then
                        ' These codes share one numeric layout: NUM_RESULT and MEASURE are added
                        ' together only for a positive value, followed by TEXT if there is any. No
                        ' entity tag is written.
                        rcData = rcData & "    " & "<data>" & vbCrLf
                        rcData = rcData & "        " & "<process>Y</process>" & vbCrLf
                        rcData = rcData & "        " & "<sequence>" & intSeq & "</sequence>" & vbCrLf
                        rcData = rcData & "        " & "<read_code>" & rcevent.ReadCode & "</read_code>" & vbCrLf
                        If rcevent.Value > 0 Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>NUM_RESULT</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & rcevent.Value & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>MEASURE</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & Units & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        If rcevent.ReadCodeMeaningExtension <> "" Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>TEXT</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & rcevent.ReadCodeMeaningExtension & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>EVENTDATE</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & Format(rcevent.StartDate, "dd/MM/yyyy") & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>PRIORITY</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & rcevent.Priority & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "    " & "</data>" & vbCrLf
                        intSeq = intSeq + 1
                    ElseIf (ReadTerm = "229..") Then
                        rcData = rcData & "    " & "<data>" & vbCrLf
                        rcData = rcData & "        " & "<process>Y</process>" & vbCrLf
                        rcData = rcData & "        " & "<sequence>" & intSeq & "</sequence>" & vbCrLf
                        rcData = rcData & "        " & "<entity>HEIGHT</entity>" & vbCrLf
                        rcData = rcData & "        " & "<read_code>" & rcevent.ReadCode & "</read_code>" & vbCrLf
                        If rcevent.Value > 0 Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>HEIGHTCM</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & rcevent.Value & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>MEASURE</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & Units & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        If rcevent.ReadCodeMeaningExtension <> "" Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>TEXT</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & rcevent.ReadCodeMeaningExtension & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>EVENTDATE</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & Format(rcevent.StartDate, "dd/MM/yyyy") & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>PRIORITY</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & rcevent.Priority & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "    " & "</data>" & vbCrLf
                        intSeq = intSeq + 1
                    ElseIf (ReadTerm = "22N0.") Then
                        rcData = rcData & "    " & "<data>" & vbCrLf
                        rcData = rcData & "        " & "<process>Y</process>" & vbCrLf
                        rcData = rcData & "        " & "<sequence>" & intSeq & "</sequence>" & vbCrLf
                        rcData = rcData & "        " & "<entity>WAIST</entity>" & vbCrLf
                        rcData = rcData & "        " & "<read_code>" & rcevent.ReadCode & "</read_code>" & vbCrLf
                        If rcevent.Value > 0 Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>WAIST_CM</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & rcevent.Value & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>MEASURE</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & Units & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        If rcevent.ReadCodeMeaningExtension <> "" Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>TEXT</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & rcevent.ReadCodeMeaningExtension & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>EVENTDATE</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & Format(rcevent.StartDate, "dd/MM/yyyy") & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>PRIORITY</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & rcevent.Priority & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "    " & "</data>" & vbCrLf
                        intSeq = intSeq + 1
                    ElseIf (ReadTerm = "22A..") Then
                        rcData = rcData & "    " & "<data>" & vbCrLf
                        rcData = rcData & "        " & "<process>Y</process>" & vbCrLf
                        rcData = rcData & "        " & "<sequence>" & intSeq & "</sequence>" & vbCrLf
                        rcData = rcData & "        " & "<entity>WEIGHT</entity>" & vbCrLf
                        rcData = rcData & "        " & "<read_code>" & rcevent.ReadCode & "</read_code>" & vbCrLf

                        Dim ArrayValues As Array
                        Dim WeightKG As String
                        ' The extension is read as weight:BMI:text, and elements 0, 1 and 2 are
                        ' all accessed, so text with fewer than two colons raises an index error
                        ' here. For example, "70 kg:24.2: " gives WEIGHTKG 70 and BMI 24.2, and
                        ' its lone-space third part suppresses TEXT.
                        ArrayValues = Split(rcevent.ReadCodeMeaningExtension, ":")

                        ' A first part that contains no digits still writes WEIGHTKG, with
                        ' GetValue's -1 as its value.
                        If ArrayValues(0) <> "" Then
                            WeightKG = GetValue(ArrayValues(0))
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>WEIGHTKG</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & WeightKG & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>MEASURE</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & Units & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        If ArrayValues(1) <> "" Then
                            Dim BMI As String
                            BMI = GetValue(ArrayValues(1))
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>BMI</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & BMI & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        ' TEXT is skipped only when the third part is exactly one space, so an
                        ' empty third part still writes an empty TEXT element.
                        If ArrayValues(2) <> " " Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>TEXT</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & ArrayValues(2) & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>EVENTDATE</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & Format(rcevent.StartDate, "dd/MM/yyyy") & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>PRIORITY</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & rcevent.Priority & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "    " & "</data>" & vbCrLf
                        intSeq = intSeq + 1
                    ElseIf (ReadTerm = "246.." Or ReadTerm = "2464." Or ReadTerm = "2466.") Then
                        rcData = rcData & "    " & "<data>" & vbCrLf
                        rcData = rcData & "        " & "<process>Y</process>" & vbCrLf
                        rcData = rcData & "        " & "<sequence>" & intSeq & "</sequence>" & vbCrLf
                        rcData = rcData & "        " & "<entity>BP</entity>" & vbCrLf
                        rcData = rcData & "        " & "<read_code>" & rcevent.ReadCode & "</read_code>" & vbCrLf

                        Dim Result As Array
                        Dim Systolic As String
                        Dim Diastolic As String
                        ' Blood pressure uses the same colon layout, systolic:diastolic:text. For
                        ' example, "140:90: " gives SYSTOLIC 140 and DIASTOLIC 90 with no TEXT,
                        ' and at least two colons are needed.
                        Result = Split(rcevent.ReadCodeMeaningExtension, ":")
                        If Result(0) <> "" Then
                            Systolic = GetValue(Result(0))
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>SYSTOLIC</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & Systolic & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        If Result(1) <> "" Then
                            Diastolic = GetValue(Result(1))
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>DIASTOLIC</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & Diastolic & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        If Result(2) <> " " Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>TEXT</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & Result(2) & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>EVENTDATE</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & Format(rcevent.StartDate, "dd/MM/yyyy") & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>PRIORITY</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & rcevent.Priority & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "    " & "</data>" & vbCrLf
                        intSeq = intSeq + 1
                    ElseIf (ReadTerm = "388k." Or ReadTerm = "388z." Or ReadTerm = "388f." Or ReadTerm = "3885." Or ReadTerm = "38D6.") Then
                        rcData = rcData & "    " & "<data>" & vbCrLf
                        rcData = rcData & "        " & "<process>Y</process>" & vbCrLf
                        rcData = rcData & "        " & "<sequence>" & intSeq & "</sequence>" & vbCrLf
                        rcData = rcData & "        " & "<read_code>" & rcevent.ReadCode & "</read_code>" & vbCrLf
                        If rcevent.Value > 0 Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>NUMERIC1</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & rcevent.Value & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        If rcevent.ReadCodeMeaningExtension <> "" Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>TEXT</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & rcevent.ReadCodeMeaningExtension & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>EVENTDATE</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & Format(rcevent.StartDate, "dd/MM/yyyy") & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>PRIORITY</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & rcevent.Priority & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "    " & "</data>" & vbCrLf
                        intSeq = intSeq + 1
                    ElseIf (ReadTerm = "42Qf.") Then
                        rcData = rcData & "    " & "<data>" & vbCrLf
                        rcData = rcData & "        " & "<process>Y</process>" & vbCrLf
                        rcData = rcData & "        " & "<sequence>" & intSeq & "</sequence>" & vbCrLf
                        rcData = rcData & "        " & "<read_code>" & rcevent.ReadCode & "</read_code>" & vbCrLf
                        If Qualifier <> "" Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>QUALIFIER</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & Qualifier & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        If rcevent.Value > 0 Then
                            rcevent.ReadCodeMeaningExtension = "(" & rcevent.Value & ") " & rcevent.ReadCodeMeaningExtension
                        End If
                        If rcevent.ReadCodeMeaningExtension <> "" Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>TEXT</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & rcevent.ReadCodeMeaningExtension & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>EVENTDATE</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & Format(rcevent.StartDate, "dd/MM/yyyy") & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>PRIORITY</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & rcevent.Priority & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "    " & "</data>" & vbCrLf
                        intSeq = intSeq + 1

                    ElseIf ReadTerm = "43h3." Or ReadTerm = "32Z.." Or ReadTerm = "44qB." Or ReadTerm = "4130." Or ReadTerm = "5858." Or _
                          ReadTerm = "567.." Or ReadTerm = "569.." Or ReadTerm = "43k1." Or ReadTerm = "4JQC." Or ReadTerm = "4JQD." Then
                        ' These codes carry QUALIFIER and TEXT but never the numeric value, even
                        ' when one was parsed.
                        rcData = rcData & "    " & "<data>" & vbCrLf
                        rcData = rcData & "        " & "<process>Y</process>" & vbCrLf
                        rcData = rcData & "        " & "<sequence>" & intSeq & "</sequence>" & vbCrLf
                        rcData = rcData & "        " & "<read_code>" & rcevent.ReadCode & "</read_code>" & vbCrLf
                        If Qualifier <> "" Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>QUALIFIER</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & Qualifier & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        If rcevent.ReadCodeMeaningExtension <> "" Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>TEXT</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & rcevent.ReadCodeMeaningExtension & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>EVENTDATE</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & Format(rcevent.StartDate, "dd/MM/yyyy") & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>PRIORITY</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & rcevent.Priority & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "    " & "</data>" & vbCrLf
                        intSeq = intSeq + 1
                    ElseIf ReadTerm = "22J.." Or ReadTerm = "8I25." Or ReadTerm = "8I24." Or ReadTerm = "8I2K." Or _
                            ReadTerm = "8I26." Or ReadTerm = "8I28." Or ReadTerm = "8I2H." Or _
                            ReadTerm = "8B3V." Or ReadTerm = "8I2b." Or ReadTerm = "66R1." Or _
                            ReadTerm = "66R2." Or ReadTerm = "9H91." Or ReadTerm = "8I2F0" Then
                        ' Matching codes set Popup and go to rcData2 instead of rcData, with only
                        ' TEXT, EVENTDATE and PRIORITY attributes. intSeq still advances, so the
                        ' numbering is shared with rcData.
                        Popup = True
                        rcData2 = rcData2 & "    " & "<data>" & vbCrLf
                        rcData2 = rcData2 & "        " & "<process>Y</process>" & vbCrLf
                        rcData2 = rcData2 & "        " & "<sequence>" & intSeq & "</sequence>" & vbCrLf
                        rcData2 = rcData2 & "        " & "<read_code>" & rcevent.ReadCode & "</read_code>" & vbCrLf
                        If rcevent.ReadCodeMeaningExtension <> "" Then
                            rcData2 = rcData2 & "        " & "<attribute>" & vbCrLf
                            rcData2 = rcData2 & "            " & "<name>TEXT</name>" & vbCrLf
                            rcData2 = rcData2 & "            " & "<value>" & rcevent.ReadCodeMeaningExtension & "</value>" & vbCrLf
                            rcData2 = rcData2 & "        " & "</attribute>" & vbCrLf
                        End If
                        rcData2 = rcData2 & "        " & "<attribute>" & vbCrLf
                        rcData2 = rcData2 & "            " & "<name>EVENTDATE</name>" & vbCrLf
                        rcData2 = rcData2 & "            " & "<value>" & Format(rcevent.StartDate, "dd/MM/yyyy") & "</value>" & vbCrLf
                        rcData2 = rcData2 & "        " & "</attribute>" & vbCrLf
                        rcData2 = rcData2 & "        " & "<attribute>" & vbCrLf
                        rcData2 = rcData2 & "            " & "<name>PRIORITY</name>" & vbCrLf
                        rcData2 = rcData2 & "            " & "<value>" & rcevent.Priority & "</value>" & vbCrLf
                        rcData2 = rcData2 & "        " & "</attribute>" & vbCrLf
                        rcData2 = rcData2 & "    " & "</data>" & vbCrLf
                        intSeq = intSeq + 1
                    Else
                        ' Catch-all branch for every other code: HiddenExt and the value are
                        ' merged into TEXT, and EPISODE, when set, is placed between EVENTDATE and
                        ' PRIORITY.
                        rcData = rcData & "    " & "<data>" & vbCrLf
                        rcData = rcData & "        " & "<process>Y</process>" & vbCrLf
                        rcData = rcData & "        " & "<sequence>" & intSeq & "</sequence>" & vbCrLf
                        rcData = rcData & "        " & "<read_code>" & rcevent.ReadCode & "</read_code>" & vbCrLf
                        ' With HiddenExt "mmHg" and value 5, TEXT is "5 - mmHg " followed by the
                        ' extension. With no positive value but some extension, "mmHg " is put in
                        ' front of it; with neither, TEXT is just "mmHg".
                        If .HiddenExt <> "" Then
                            If rcevent.Value > 0 Then
                                rcevent.ReadCodeMeaningExtension = rcevent.Value & " - " & .HiddenExt & " " & rcevent.ReadCodeMeaningExtension
                            ElseIf rcevent.ReadCodeMeaningExtension <> "" Then
                                rcevent.ReadCodeMeaningExtension = .HiddenExt & " " & rcevent.ReadCodeMeaningExtension
                            Else
                                rcevent.ReadCodeMeaningExtension = .HiddenExt
                            End If
                        Else
                            ' Without HiddenExt the value is put in front even when it is 0,
                            ' because only the -1 sentinel is excluded; value 0 with an empty
                            ' extension gives TEXT "0 ".
                            If rcevent.Value > -1 Then
                                rcevent.ReadCodeMeaningExtension = rcevent.Value & " " & rcevent.ReadCodeMeaningExtension
                            End If
                        End If
                        If rcevent.ReadCodeMeaningExtension <> "" Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>TEXT</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & rcevent.ReadCodeMeaningExtension & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>EVENTDATE</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & Format(rcevent.StartDate, "dd/MM/yyyy") & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        If Episode <> "" Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>EPISODE</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & Episode & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>PRIORITY</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & rcevent.Priority & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "    " & "</data>" & vbCrLf
                        intSeq = intSeq + 1
                    End If

                End If
            End With
        Next
        ' The combo pass follows the item pass but does no value parsing and routes a shorter list
        ' of codes to rcData2. ComboEvent and Episode2 are reused across iterations.
        Dim ComboEvent As ReadCodeEvent
        Dim Episode2 As String
        For Each combo As RcCombo In FrmBlank.ComboCollection
            With combo
                ' Episode2 is read before the Value check, so it is refreshed for every combo,
                ' ticked or not.
                Episode2 = .EpisodeType
                If .Value = 1 Then
                    ComboEvent = New ReadCodeEvent
                    ComboEvent.Priority = .Priority

                    ' Same date rule as the item pass: a StartDate equal to Today or not after 1
                    ' January 1900 falls back to DateConsult.
                    If .StartDate <> Today And .StartDate > DateSerial(1900, 1, 1) Then
                        ComboEvent.StartDate = .StartDate.Date
                    Else
                        ComboEvent.StartDate = DateConsult
                    End If
                    ComboEvent.DateRecorded = Today

                    If .ReadCode.Length <> 5 And .ReadCode.Length <> 7 Then
                        MsgBox(.ReadCode & " is not a valid read code")
                    End If
                    ' Same padding as for items: a five-character code gets "00" appended and a
                    ' seven-character code is kept.
                    If .ReadCode.Length = 5 Then
                        ComboEvent.ReadCode = .ReadCode & "00"
                    End If
                    If .ReadCode.Length = 7 Then
                        ComboEvent.ReadCode = .ReadCode
                    End If

                    ' Escaping happens here, before the hidden extension is put in brackets in
                    ' front of the text further down.
                    ComboEvent.ReadCodeMeaningExtension = SecurityElement.Escape(.Extension)


                    Dim ComboTerm As String
                    ComboTerm = ComboEvent.ReadCode.Substring(0, 5)


                    ' Only these seven codes send a combo to rcData2 and set Popup; all of them
                    ' also appear in the rcData2 list used for RcCollection items.
                    If ComboTerm = "22J.." Or ComboTerm = "8I25." Or ComboTerm = "8I24." Or ComboTerm = "8I2K." Or _
                            ComboTerm = "8I26." Or ComboTerm = "8I28." Or ComboTerm = "8I2H." Then

                        Popup = True
                        rcData2 = rcData2 & "    " & "<data>" & vbCrLf
                        rcData2 = rcData2 & "        " & "<process>Y</process>" & vbCrLf
                        rcData2 = rcData2 & "        " & "<sequence>" & intSeq & "</sequence>" & vbCrLf
                        rcData2 = rcData2 & "        " & "<read_code>" & ComboEvent.ReadCode & "</read_code>" & vbCrLf
                        If ComboEvent.ReadCodeMeaningExtension <> "" Then
                            rcData2 = rcData2 & "        " & "<attribute>" & vbCrLf
                            rcData2 = rcData2 & "            " & "<name>TEXT</name>" & vbCrLf
                            rcData2 = rcData2 & "            " & "<value>" & ComboEvent.ReadCodeMeaningExtension & "</value>" & vbCrLf
                            rcData2 = rcData2 & "        " & "</attribute>" & vbCrLf
                        End If
                        rcData2 = rcData2 & "        " & "<attribute>" & vbCrLf
                        rcData2 = rcData2 & "            " & "<name>EVENTDATE</name>" & vbCrLf
                        rcData2 = rcData2 & "            " & "<value>" & Format(ComboEvent.StartDate, "dd/MM/yyyy") & "</value>" & vbCrLf
                        rcData2 = rcData2 & "        " & "</attribute>" & vbCrLf
                        rcData2 = rcData2 & "        " & "<attribute>" & vbCrLf
                        rcData2 = rcData2 & "            " & "<name>PRIORITY</name>" & vbCrLf
                        rcData2 = rcData2 & "            " & "<value>" & ComboEvent.Priority & "</value>" & vbCrLf
                        rcData2 = rcData2 & "        " & "</attribute>" & vbCrLf
                        rcData2 = rcData2 & "    " & "</data>" & vbCrLf
                        intSeq = intSeq + 1

                    Else

                        rcData = rcData & "    " & "<data>" & vbCrLf
                        rcData = rcData & "        " & "<process>Y</process>" & vbCrLf
                        rcData = rcData & "        " & "<sequence>" & intSeq & "</sequence>" & vbCrLf
                        rcData = rcData & "        " & "<read_code>" & ComboEvent.ReadCode & "</read_code>" & vbCrLf
                        ' Unlike gSubmitread, this builds the bracketed text on the event and
                        ' leaves the combo's Extension unchanged. HiddenExtension "L" with
                        ' Extension "note" gives "(L) note", and with no Extension just "(L)".
                        If .HiddenExtension <> "" Then
                            If ComboEvent.ReadCodeMeaningExtension <> "" Then
                                ComboEvent.ReadCodeMeaningExtension = "(" & .HiddenExtension & ")" & " " & ComboEvent.ReadCodeMeaningExtension
                            Else
                                ComboEvent.ReadCodeMeaningExtension = "(" & .HiddenExtension & ")"
                            End If
                        End If
                        If ComboEvent.ReadCodeMeaningExtension <> "" Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>TEXT</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & ComboEvent.ReadCodeMeaningExtension & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>EVENTDATE</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & Format(ComboEvent.StartDate, "dd/MM/yyyy") & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        If Episode2 <> "" Then
                            rcData = rcData & "        " & "<attribute>" & vbCrLf
                            rcData = rcData & "            " & "<name>EPISODE</name>" & vbCrLf
                            rcData = rcData & "            " & "<value>" & Episode2 & "</value>" & vbCrLf
                            rcData = rcData & "        " & "</attribute>" & vbCrLf
                        End If
                        rcData = rcData & "        " & "<attribute>" & vbCrLf
                        rcData = rcData & "            " & "<name>PRIORITY</name>" & vbCrLf
                        rcData = rcData & "            " & "<value>" & ComboEvent.Priority & "</value>" & vbCrLf
                        rcData = rcData & "        " & "</attribute>" & vbCrLf
                        rcData = rcData & "    " & "</data>" & vbCrLf
                        intSeq = intSeq + 1

                    End If

                End If
            End With
        Next

        'added for xml attachments

        If FrmBlank.AttachRedim = True Then
            ' Attachments is read as a two-dimensional array across its first dimension, with
            ' column 0 written as the file and column 1 shown as an original file name inside the
            ' text. Nothing is read unless AttachRedim is True.
            For rc As Integer = LBound(FrmBlank.Attachments) To UBound(FrmBlank.Attachments)

                Dim extension As String = ""
                Dim freetext As String = ""
                extension = FrmBlank.Attachments(rc, 0)
                freetext = "Attached using TalriVik" & " (Original file name" & " - " & FrmBlank.Attachments(rc, 1) & ")"
                ' Attachment elements carry a fixed type string and go only to rcData, after every
                ' data block. They neither use nor advance intSeq.
                rcData = rcData & "    " & "<attachment>" & vbCrLf
                rcData = rcData & "      " & "<type>MMT011</type>" & vbCrLf
                rcData = rcData & "      " & "<text>" & freetext & "</text>" & vbCrLf
                rcData = rcData & "      " & "<file>" & extension & "</file>" & vbCrLf
                rcData = rcData & "    " & "</attachment>" & vbCrLf
            Next
        End If
        ' The returned string is fixed; the real results are read from rcData, rcData2, Popup and
        ' intSeq.
        vSubmitread = "test"
    End Function
    ''' <summary>
    ''' Extracts a number from free text: the whole string if IsNumeric accepts it, otherwise the
    ''' first run of digits and dots, with -1 meaning nothing usable. For "BP 120/80" the run is
    ''' "120" and the loop stops at "/", giving 120. For "1.2.3" the run fails IsNumeric and -1 is
    ''' returned.
    ''' </summary>
    Public Function GetValue(ByVal Extension As String) As Decimal
        Try
            GetValue = Decimal.MinusOne
            Dim Value As String
            Dim charFound As Boolean
            If IsNumeric(Extension) Then
                ' The string is converted to Decimal by late-bound conversion in the current
                ' culture. Text that IsNumeric accepts but that Decimal cannot hold therefore
                ' lands in the Catch and gives -1.
                GetValue = Extension
            Else
                Value = ""
                charFound = False
                For Each c As Char In Extension
                    ' A dot counts as part of the number, so "v2.5x" gives 2.5. A comma or minus
                    ' sign ends the run once it has started; before the first digit it is skipped.
                    If IsNumeric(c) Or c = "." Then
                        Value = Value & c
                        charFound = True
                    Else
                        If charFound Then
                            Exit For
                        End If
                    End If
                Next
                If IsNumeric(Value) Then
                    GetValue = Value
                End If

            End If

        Catch ex As Exception
            ' Any exception, such as an out-of-range number, gives the same -1 sentinel that the
            ' callers test against.
            GetValue = Decimal.MinusOne
        End Try
    End Function
    ''' <summary>
    ''' Uses WMI to count running processes with the given name that belong to the current Windows
    ''' user. Backslashes and apostrophes in the name are escaped for the WQL string literal before
    ''' the query is built.
    ''' </summary>
    Public Function GetProcessCountForCurrentUser(ByVal ProcessName As String) As Int32
        Dim count As Int32 = 0
        Try
            Dim managedProcesses As ManagementObjectSearcher = New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_Process WHERE Name = '" & Replace(Replace(ProcessName, "\", "\\"), "'", "\'") & "'")
            Dim processCollection As ManagementObjectCollection = managedProcesses.Get
            Dim argList(1) As Object
            For Each mo As ManagementObject In processCollection
                ' GetOwner returns 0 on success and fills argList with the user name at index 0
                ' and the domain at index 1. A process with a non-zero result, such as one whose
                ' owner cannot be read, is not counted.
                If CUInt(mo.InvokeMethod("GetOwner", argList)) = 0 Then
                    'we now have the owner and domain 
                    Dim strOwner As String = argList(1).ToString()
                    Dim strOwnerDomian As String = argList(0).ToString()
                    If My.User.Name = strOwner & "\" & strOwnerDomian Then
                        count = count + 1
                    End If
                End If
            Next
        Catch ex As Exception
            ' Any WMI failure shows a warning and returns the count reached so far, which is 0 if
            ' the query itself failed.
            MsgBox("Warning: Cannot detect the number of open consultations." & vbCrLf & vbCrLf & "TalriVik only supports one open consultation." & vbCrLf & _
                    "If necessary exit TalriVik and close any unwanted consultations." & vbCrLf & vbCrLf & _
                    "If this error has not been encountered before please inform the TalriVik Help Desk on 01632 960000.")
        End Try
        Return count
    End Function
    ''' <summary>
    ''' Reads one key from an ini file in the application's startup folder. The buffer holds 255
    ''' spaces, but the size passed is 50, so at most 49 characters come back. A missing key or file
    ''' yields the default, a single space.
    ''' </summary>
    Public Function getinisetting(ByVal section As String, ByVal key As String) As String
        Dim SName As String, KeyName As String, StrDef As String, Reply As String, ReplySize As Integer
        Dim RetLen As Long, ReturnedString As String, Length As Integer, IniFile As String
        IniFile = Windows.Forms.Application.StartupPath & "\talrivik.ini"
        ReturnedString = Space(255)
        Length = Len(ReturnedString)
        StrDef = " "
        ' RetLen is the number of characters copied, excluding the terminating null, so Mid$
        ' strips the remaining padding and the null.
        RetLen = GetPrivateProfileString(section, key, StrDef, ReturnedString, 50, IniFile)
        ReturnedString = Mid$(ReturnedString, 1, RetLen)
        Reply = ReturnedString
        Return Reply
    End Function

    ''' <summary>
    ''' Flips each character code around 128: codes below 128 gain 128 and codes above 128 lose 128,
    ''' so running the function twice restores the original text. For example, "A" (65) becomes
    ''' Chr(193) and then "A" again. Asc and Chr work in the system ANSI code page, so the mapping
    ''' depends on that page.
    ''' </summary>
    Public Function SimpleCrypt(ByVal [Text] As String) As String
        Dim I As Integer
        Dim A As String = ""
        For I = 1 To Len([Text])
            If Asc(Mid([Text], I, 1)) < 128 Then
                A = Asc(Mid([Text], I, 1)) + 128
            ElseIf Asc(Mid([Text], I, 1)) > 128 Then
                A = Asc(Mid([Text], I, 1)) - 128
            End If
            ' The Mid statement replaces one character of the local ByVal copy of Text, so the
            ' caller's string is left unchanged.
            Mid([Text], I, 1) = Chr(A)
        Next
        Return [Text]
    End Function
End Module
