' Connects a consultation form to the Vision clinical system through its COM login and filing
' objects and an ADO database connection. vGetPatient logs in, passes consultId and patientId to
' two registered window messages, and only when patientId is then above zero does it fetch patient
' XML and map it onto a Patient, looking up clinicians through vGetClinician and vClinician on the
' way. vLoadHistory reads the database rows for the patient held in FrmBlank.p and fills
' FrmBlank's history rows and Main's prescribing table, address, phone and practice fields.
' vSaveEncounter files one or two XML documents built from Main's prepared data, using the
' consultId, patientId and staffId left by vGetPatient, so vGetPatient must run before it.
Option Explicit On

Imports System.Xml
Imports System.IO

''' <summary>
''' All members are shared for the life of the process, so the three IDs below keep whatever values
''' the last call left in them. A later vGetPatient or vSaveEncounter starts from those values, not
''' from zero.
''' </summary>
Public Module Vision

    ''' <summary>
    ''' Module-level state shared by every call. Nothing in this module assigns consultId or
    ''' patientId after their initial zero; they change only through the calls they are passed to,
    ''' starting with SendMessageToApp in vGetPatient. staffId is set in vGetPatient and written
    ''' as staff_id by vSaveEncounter, so vGetPatient must run first.
    ''' </summary>
    Private consultId As Integer = 0
    Private staffId As Integer = 0
    ''' <summary>
    ''' patientId gates vGetPatient, which parses only when it is above zero. With consultId it also
    ''' selects the existing consultation that vSaveEncounter opens.
    ''' </summary>
    Private patientId As Integer = 0

    ''' <summary>
    ''' Returns the patient open in Vision and also sets staffId and Main.CurrentClinician. It
    ''' returns Nothing when no patient is selected or ParsePatient returns no XML. If the XML does
    ''' not parse it returns an empty Patient instead.
    ''' </summary>
    Public Function vGetPatient() As Patient
        'Opens Vision and returns the selected patient from vision
        Dim response As Integer
        Dim oDomdoc As New MSXML2.DOMDocument
        Dim lngMsgId As Integer, lngAppId As Long
        Dim objFiling As VVFILINGLib.VisionFilingObject
        Dim objPatientNode As MSXML2.IXMLDOMElement
        Dim objChildNode As MSXML2.IXMLDOMElement
        Dim pPatient As Patient
        Dim rfh As String
        Dim xmlStr As String, hPatient As String
        Dim objVision As New VISIONLOGINCOMLib.VisionLoginClass
        pPatient = Nothing


        ' Each Return below is preceded by objVision.Logout(), so any new early exit added to this
        ' function needs the same call to keep Login and Logout paired.
        response = objVision.Login()

        pPatient = New Patient

        lngAppId = 0
        lngMsgId = 0

        objVision.RegisterAppId(CInt(lngAppId))
        ' The two message names differ only in their final suffix. The first message is sent with
        ' consultId and the second with patientId, each to the topmost application, and the order
        ' matters because the patientId check below reads the value as it stands after both calls.
        lngMsgId = objVision.RegisterWindowMessage("INPS_E9F03C60B2FD11d388B400C04FC19B17_17")
        objVision.SendMessageToApp(1, lngMsgId, 0, 0, consultId, VISIONLOGINCOMLib.VisionAppOrder.VISION_APP_ORDER_TOPMOST)
        lngMsgId = objVision.RegisterWindowMessage("INPS_E9F03C60B2FD11d388B400C04FC19B17_15")
        objVision.SendMessageToApp(1, lngMsgId, 0, 0, patientId, VISIONLOGINCOMLib.VisionAppOrder.VISION_APP_ORDER_TOPMOST)

        objFiling = New VVFILINGLib.VisionFilingObject
        rfh = ""
        xmlStr = ""
        oDomdoc = New MSXML2.DOMDocument

        ' staffId and Main.CurrentClinician are refreshed only on this branch, so a call that
        ' finds no patient leaves the previous staffId in place for the next vSaveEncounter.
        If patientId > 0 Then
            staffId = CInt(vClinician)

            ' vGetClinician returns Nothing when the filing object gives back no clinician XML, so
            ' CurrentClinician can be Nothing even though a patient was found.
            Main.CurrentClinician = vGetClinician(objFiling, staffId)

            Dim hClinician As String = ""
            ' For example, a patientId of 42 gives the request
            ' "<patient><patient_id>42</patient_id></patient>". ParsePatient writes its reply into
            ' xmlStr, which the check below tests before any parsing.
            Dim xmlCon As String = "<patient><patient_id>" & patientId & "</patient_id></patient>"
            response = objFiling.ParsePatient(xmlCon, patientId, xmlStr)
            If xmlStr = "" Then
                objVision.Logout()
                Return Nothing
            End If
        Else
            objVision.Logout()
            Return Nothing
        End If

        ' These three settings must precede loadXML. With async off, the document is fully loaded
        ' when loadXML returns, so parseError can be read at once, and no external DTD or entity
        ' is fetched or validated against.
        oDomdoc.resolveExternals = False
        oDomdoc.validateOnParse = False
        oDomdoc.async = False
        oDomdoc.loadXML(xmlStr)
        ' A non-empty parseError.reason is the only failure signal checked. The reason is shown to
        ' the user before the half-filled Patient is returned.
        If oDomdoc.parseError.reason <> "" Then
            MsgBox(oDomdoc.parseError.reason)
            objVision.Logout()
            Return pPatient
        End If

        objPatientNode = oDomdoc.documentElement
        ' Only element nodes (nodeType 1) are mapped, so whitespace text and comments between
        ' elements are skipped. Element names not listed below are ignored, and a repeated element
        ' overwrites the value set by the earlier one.
        For Each objChildNode In objPatientNode.childNodes
            If objChildNode.nodeType = 1 Then
                Select Case objChildNode.nodeName
                    Case "patient_id"
                        pPatient.PatientID = CStr(objChildNode.nodeTypedValue)
                    Case "surname"
                        pPatient.Surname = CStr(objChildNode.nodeTypedValue)
                    Case "forename"
                        pPatient.Forename = CStr(objChildNode.nodeTypedValue)
                    Case "sex"
                        ' Only the exact values "F" and "M" map to a sex, and anything else,
                        ' including an empty element, becomes Unknown.
                        Select Case objChildNode.nodeTypedValue
                            Case "F"
                                pPatient.Sex = NewGpass.EnumSex.Female
                            Case "M"
                                pPatient.Sex = NewGpass.EnumSex.Male
                            Case Else
                                pPatient.Sex = NewGpass.EnumSex.Unknown
                        End Select
                    Case "DOB"
                        ' CDate throws on text it cannot read as a date, and nothing in this
                        ' function catches that.
                        pPatient.DateOfBirth = CDate(objChildNode.nodeTypedValue)
                    Case "nhs_no"
                        pPatient.NHSNumber = CStr(objChildNode.nodeTypedValue)
                    Case "chi_no"
                        ' An empty chi_no leaves CHINumber unset. Otherwise the text is converted
                        ' to a Double, so leading zeros are dropped: "0123" is stored as 123.
                        If objChildNode.nodeTypedValue <> "" Then
                            pPatient.CHINumber = CDbl(objChildNode.nodeTypedValue)
                        End If
                    Case "usual_gp_id"
                        ' Each clinician ID triggers its own ParseClinician round trip through
                        ' vGetClinician. When no clinician XML comes back, DirectCast passes
                        ' Nothing through and the property is set to Nothing.
                        pPatient.SeenByClinician = DirectCast(vGetClinician(objFiling, CInt(objChildNode.nodeTypedValue)), NewGpass.Clinician)
                    Case "reg_gp_id"
                        pPatient.RegisteredClinician = DirectCast(vGetClinician(objFiling, CInt(objChildNode.nodeTypedValue)), NewGpass.Clinician)
                    Case "reg_status"
                        ' Several status codes collapse onto the same service code. REG001, REG002
                        ' and REG012 map to Registered, REG003 and REG004 to Temporary_Resident,
                        ' REG007 and REG008 to GMS_Restriction, and REG009, REG010 and REG011 each
                        ' get their own value. Every other code, including ones not listed such as
                        ' REG006, ends up Unknown.
                        Select Case CStr(objChildNode.nodeTypedValue)
                            Case "REG001"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Registered
                            Case "REG002"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Registered
                            Case "REG003"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Temporary_Resident
                            Case "REG004"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Temporary_Resident
                            Case "REG005"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Unknown
                            Case "REG007"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.GMS_Restriction
                            Case "REG008"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.GMS_Restriction
                            Case "REG009"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Patient_Choice

                            Case "REG010"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Denovo_Temporary_Resident
                            Case "REG011"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Non_Gms
                            Case "REG012"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Registered
                            Case "REG013"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Unknown
                            Case "REG014"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Unknown
                            Case "REG015"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Unknown
                            Case "REG016"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Unknown
                            Case "REG017"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Unknown
                            Case "REG018"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Unknown
                            Case "REG019"
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Unknown
                            Case Else
                                pPatient.ServiceCode = NewGpass.EnumServiceCode.Unknown
                        End Select

                End Select
            End If
        Next objChildNode

        objVision.Logout()
        Return pPatient
    End Function

    ''' <summary>
    ''' Builds a staff_id request, lets the filing object fill xmlClin, and returns a Clinician
    ''' whose name is title, surname and forename joined by single spaces, with the ID as text. For
    ''' example, ID 7 with "Dr", "Lee" and "Sam" gives ("Dr Lee Sam", "7"). It returns Nothing when
    ''' the reply is empty.
    ''' </summary>
    Public Function vGetClinician(ByVal objFiling As VVFILINGLib.VisionFilingObject, ByVal ClinicianID As Integer) As Clinician
        Dim hClinician As String = ""
        Dim xmlClin As String = ""
        Dim xmlCon As String = "<clinician><staff_id>" & CStr(ClinicianID) & "</staff_id></clinician>"
        ' Result is passed in as the second argument of ParseClinician. Its value is never read
        ' after the call.
        Dim Result As Integer = 1
        objFiling.ParseClinician(xmlCon, Result, xmlClin)

        If xmlClin <> "" Then
            Dim vXMLDoc As New XmlDocument
            ' Clearing XmlResolver stops LoadXml from fetching any external DTD or entity named in
            ' the reply.
            vXMLDoc.XmlResolver = Nothing
            vXMLDoc.LoadXml(xmlClin)

            ' The reply's first child node must be the clinician element itself. A leading XML
            ' declaration or comment would be the first child instead, and this cast would then
            ' throw.
            Dim clinNode As XmlElement = CType(vXMLDoc.ChildNodes(0), XmlElement)

            ' Item returns Nothing for a missing child, so the reply must contain title, surname
            ' and forename elements or reading InnerText fails.
            Dim Title As String = clinNode.Item("title").InnerText
            Dim Surname As String = clinNode.Item("surname").InnerText
            Dim Forename As String = clinNode.Item("forename").InnerText

            Return New Clinician(Title & " " & Surname & " " & Forename, CStr(ClinicianID))
        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' Sends an empty request to ParseClinician and returns, as text, the Long passed as its second
    ''' argument. vGetPatient turns that text back into staffId with CInt. If the call leaves the
    ''' variable untouched, the result is "0".
    ''' </summary>
    Public Function vClinician() As String
        Dim objFiling As VVFILINGLib.VisionFilingObject
        Dim lngPatientId As Long
        Dim rfh As String
        Dim lngErrorStatus As Integer
        Dim xmlDom As MSXML2.DOMDocument
        Dim res As VVFILINGLib.VvParsePatientConstants
        objFiling = New VVFILINGLib.VisionFilingObject

        rfh = ""
        xmlDom = New MSXML2.DOMDocument

        res = objFiling.ParseClinician("", lngPatientId, rfh)

        lngErrorStatus = res
        Return lngPatientId.ToString
    End Function

    ''' <summary>
    ''' Loads history for FrmBlank.p over one ADO connection in a fixed order: clinical events, then
    ''' either therapy or repeats, then address and phone, then practice details. It returns without
    ''' doing anything when PatientID is empty. CLng(PatientID) is used in every query, so the ID
    ''' must be numeric text.
    ''' </summary>
    Public Sub vLoadHistory()
        Dim rsMasterQ As ADODB.Recordset
        Dim Results As ReadCodeEvent
        Dim PEvent As PrescribingEvent
        Dim DateRecorded, StartDate, EndDate, PlannedReviewDate, DateStamp, PEndDate, SendDate As Date
        Dim Priority, BTxt, NTxt As String
        Dim ECode As String
        Dim adConnection As ADODB.Connection
        Dim Value As Double
        Dim TRow As DataRow
        ' One ReadCodeEvent and one PrescribingEvent are reused for every row, which is why each
        ' loop below resets their fields before reading a row.
        Results = New ReadCodeEvent
        PEvent = New PrescribingEvent
        If FrmBlank.p.PatientID = "" Then
            Return
        End If

        ' 1 January 1800 serves as the "no date" value. It is later detected by comparing against
        ' 1900, as in the StartDate fallback.
        StartDate = New Date(1800, 1, 1)
        EndDate = New Date(1800, 1, 1)
        PlannedReviewDate = New Date(1800, 1, 1)
        PEndDate = New Date(1800, 1, 1)

        adConnection = New ADODB.Connection
        With adConnection
            .ConnectionString = "Provider=VisOLEDB;User ID='talrivik'; Password='YOUR_DB_PASSWORD'; Data Source='P:\'; Location='1'"
            ' The fixed-credential string is written with single quotes and converted here to
            ' double quotes before the first Open.
            .ConnectionString = Replace(.ConnectionString, "'", """")
            Try
                .Open()
            Catch ex As Exception
                ' The fallback uses the user name and password held in Main and is not passed
                ' through the quote replacement, so it keeps its single quotes.
                .ConnectionString = "Provider=VisOLEDB;User ID='" & Main.vUser & "'; Password='" & Main.vPass & "'; Data Source='P:\'; Location='1'"
                Try
                    .Open()
                Catch ex2 As Exception
                    ' If both attempts fail, the user is told history is unavailable and the
                    ' Settings dialog opens modally. The sub then exits before any query runs, so
                    ' no history rows are added.
                    MsgBox("Unable to connect as user " & Main.vUser & " - patient history will not be available for this consultation!" & vbNewLine & vbNewLine & "Please ensure your Vision user name and password are entered correctly.")
                    Dim settingsFrm As New Settings
                    settingsFrm.ShowDialog()
                    Exit Sub
                End Try
            End Try
        End With
        Try
            rsMasterQ = New ADODB.Recordset
            rsMasterQ.Open("SELECT * from patient " & _
                   " WHERE auditflag = '1'", adConnection)
            If rsMasterQ.RecordCount > 0 Then
                rsMasterQ.MoveFirst()
            End If
            rsMasterQ.Close()


        Catch ex As Exception

        End Try


        Try
            'Load History
            rsMasterQ = New ADODB.Recordset
            ' If CLng fails on the patient ID, or any field read below throws, the empty Catch
            ' ends this whole clinical section silently. Rows already passed to AddHistoryRow stay
            ' on the form, and prescribing loading still runs afterwards.
            rsMasterQ.Open("SELECT * from clinical " & _
                            " WHERE auditflag = '1' AND master_id = " & CLng(FrmBlank.p.PatientID), adConnection)
            PlannedReviewDate = New Date(1800, 1, 1)
            PEndDate = New Date(1800, 1, 1)
            ' MoveFirst is skipped for an empty set. EOF is then already true, so the loop body
            ' never runs.
            If rsMasterQ.RecordCount > 0 Then
                rsMasterQ.MoveFirst()
            End If
            While Not rsMasterQ.EOF

                ' Every field is reset before each row so that values from the previous clinical
                ' row cannot leak into this one. The ReadCode default of "ZZZZZ" is replaced only
                ' when read_code is present.
                Results.DateRecorded = New Date(1800, 1, 1)
                Results.EndDate = New Date(1800, 1, 1)
                Results.PlannedReviewDate = New Date(1800, 1, 1)
                Results.Priority = 0
                Results.ReadCode = "ZZZZZ"
                Results.ReadCodeDescription = ""
                Results.ReadCodeMeaningExtension = ""
                Results.StartDate = New Date(1800, 1, 1)
                Results.termid = ""
                Results.Value = 0.0

                ' Each column is copied only when it is not DBNull, so a null column keeps the
                ' reset default above.
                If IsDBNull(rsMasterQ.Fields("sysdate").Value) = False Then Results.DateRecorded = rsMasterQ.Fields("sysdate").Value
                If IsDBNull(rsMasterQ.Fields("Eventdate").Value) = False Then Results.StartDate = rsMasterQ.Fields("Eventdate").Value
                If IsDBNull(rsMasterQ.Fields("read_term").Value) = False Then Results.ReadCodeDescription = rsMasterQ.Fields("read_term").Value
                If IsDBNull(rsMasterQ.Fields("text").Value) = False Then Results.ReadCodeMeaningExtension = rsMasterQ.Fields("text").Value
                ' A missing Eventdate leaves the 1800 sentinel, which is below 1900, so StartDate
                ' falls back to the sysdate recording date. If sysdate was null too, both dates
                ' stay at the sentinel.
                If Results.StartDate < #1/1/1900# Then
                    Results.StartDate = Results.DateRecorded
                End If

                ' A row whose read_code is DBNull adds no history row at all, because every
                ' AddHistoryRow call sits inside this branch.
                If IsDBNull(rsMasterQ.Fields("read_code").Value) = False Then
                    ECode = rsMasterQ.Fields("read_code").Value
                    ' Codes are cut to their first five characters, so "246..00" becomes "246..".
                    ' An empty code becomes "ZZZZZ.00" and then "ZZZZZ". A non-empty code shorter
                    ' than five characters makes Substring throw, which ends the clinical loop
                    ' through the outer Catch.
                    If ECode = "" Then ECode = "ZZZZZ.00"
                    ECode = ECode.Substring(0, 5)
                    Results.ReadCode = ECode
                    ' Every code beginning with "136" except "136X." shows its UNITS value as both
                    ' the number and the text.
                    If ECode.Substring(0, 3) = "136" And ECode <> "136X." Then
                        If IsDBNull(rsMasterQ.Fields("UNITS").Value) = False Then
                            Value = rsMasterQ.Fields("UNITS").Value
                            Results.Value = Value
                            Results.ReadCodeMeaningExtension = CStr(Value)
                        End If
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                    ElseIf ECode = "246.." Then
                        If IsDBNull(rsMasterQ.Fields("Diastolic").Value) = False Then
                            Value = 0
                            Value = CDbl(rsMasterQ.Fields("Diastolic").Value)
                            Results.Value = Value
                            Results.ReadCodeMeaningExtension = CStr(Value)
                        End If
                        Results.ReadCodeDescription = "Diastolic blood pressure"
                        Results.ReadCode = "246A."
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                        If IsDBNull(rsMasterQ.Fields("Systolic").Value) = False Then
                            Value = 0
                            Value = CDbl(rsMasterQ.Fields("Systolic").Value)
                            Results.Value = Value
                            Results.ReadCodeMeaningExtension = CStr(Value)
                        End If
                        Results.ReadCodeDescription = "Systolic blood pressure"
                        Results.ReadCode = "2469."
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)

                    ElseIf ECode = "22A.." Then
                        If IsDBNull(rsMasterQ.Fields("WeightKG").Value) = False Then
                            Value = 0
                            Value = CDbl(rsMasterQ.Fields("WeightKG").Value)
                            Results.Value = Value
                            Results.ReadCodeMeaningExtension = CStr(Value)
                        End If
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                        If IsDBNull(rsMasterQ.Fields("BMI").Value) = False Then
                            Value = 0
                            Value = CDbl(rsMasterQ.Fields("BMI").Value)
                            Results.Value = Value
                            Results.ReadCodeMeaningExtension = CStr(Value)
                        End If
                        Results.ReadCodeDescription = "Body mass index"
                        Results.ReadCode = "22K.."
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                    ElseIf ECode = "22N0." Then
                        If IsDBNull(rsMasterQ.Fields("WAIST_CM").Value) = False Then
                            Value = CDbl(rsMasterQ.Fields("WAIST_CM").Value)
                            Results.Value = Value
                            Results.ReadCodeMeaningExtension = CStr(Value)
                        End If
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                    ElseIf ECode = "229.." Then
                        If IsDBNull(rsMasterQ.Fields("HeightCM").Value) = False Then
                            Value = CDbl(rsMasterQ.Fields("HeightCM").Value)
                            Results.Value = Value
                            Results.ReadCodeMeaningExtension = CStr(Value)
                        End If
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                    ElseIf ECode = "44PH." Or ECode = "44TB." Or ECode = "451F." Or ECode = "451E." Or ECode = "44P5." Or ECode = "44J3." Or ECode = "46TC." Or ECode = "44P.." Or ECode = "44lD." Or ECode = "42W.." Or ECode = "42W1." Or ECode = "42W2." Or ECode = "42W3." Or ECode = "42W4." Or ECode = "42W5." Or ECode = "42c.." Or ECode = "42QE." Then
                        If IsDBNull(rsMasterQ.Fields("Num_Result").Value) = False Then
                            Value = CDbl(rsMasterQ.Fields("Num_Result").Value)
                            Results.Value = Value
                            Results.ReadCodeMeaningExtension = CStr(Value)
                        End If
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                    ElseIf ECode = "388k." Or ECode = "388z." Or ECode = "388f." Or ECode = "3885." Or ECode = "38D6." Then
                        If IsDBNull(rsMasterQ.Fields("NUMERIC1").Value) = False Then
                            Value = CDbl(rsMasterQ.Fields("NUMERIC1").Value)
                            Results.Value = Value
                            Results.ReadCodeMeaningExtension = CStr(Value) & " " & Results.ReadCodeMeaningExtension
                        End If
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                    ElseIf ECode = "43h3." Then
                        ' Only the qualifiers P/A001 and P/A002 replace the text, with a negative
                        ' or positive PCR wording. Any other qualifier leaves the recorded text as
                        ' it was.
                        If IsDBNull(rsMasterQ.Fields("QUALIFIER").Value) = False Then
                            If rsMasterQ.Fields("QUALIFIER").Value <> "" Then
                                If rsMasterQ.Fields("QUALIFIER").Value = "P/A001" Then Results.ReadCodeMeaningExtension = "PCR negative"
                                If rsMasterQ.Fields("QUALIFIER").Value = "P/A002" Then Results.ReadCodeMeaningExtension = "PCR positive"
                            End If
                        End If
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                    ElseIf ECode = "43k1." Then
                        If IsDBNull(rsMasterQ.Fields("QUALIFIER").Value) = False Then
                            If rsMasterQ.Fields("QUALIFIER").Value <> "" Then
                                If rsMasterQ.Fields("QUALIFIER").Value = "P/A001" Then Results.ReadCodeMeaningExtension = "Antigen negative"
                                If rsMasterQ.Fields("QUALIFIER").Value = "P/A002" Then Results.ReadCodeMeaningExtension = "Antigen positive"
                            End If
                        End If
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                    ElseIf ECode = "42Qf." Then
                        ' The N/A001 to N/A003 qualifiers put "Normal", "Abnormal" or "Potentially
                        ' abnormal" in front of the existing text. The same pattern is repeated
                        ' for 32Z.., 44qB., 4130., 5858., 567.. and 569...
                        If IsDBNull(rsMasterQ.Fields("QUALIFIER").Value) = False Then
                            If rsMasterQ.Fields("QUALIFIER").Value <> "" Then
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A001" Then Results.ReadCodeMeaningExtension = "Normal " & Results.ReadCodeMeaningExtension
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A002" Then Results.ReadCodeMeaningExtension = "Abnormal " & Results.ReadCodeMeaningExtension
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A003" Then Results.ReadCodeMeaningExtension = "Potentially abnormal " & Results.ReadCodeMeaningExtension
                            End If
                        End If
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                    ElseIf ECode = "32Z.." Then
                        If IsDBNull(rsMasterQ.Fields("QUALIFIER").Value) = False Then
                            If rsMasterQ.Fields("QUALIFIER").Value <> "" Then
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A001" Then Results.ReadCodeMeaningExtension = "Normal " & Results.ReadCodeMeaningExtension
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A002" Then Results.ReadCodeMeaningExtension = "Abnormal " & Results.ReadCodeMeaningExtension
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A003" Then Results.ReadCodeMeaningExtension = "Potentially abnormal " & Results.ReadCodeMeaningExtension
                            End If
                        End If
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                    ElseIf ECode = "44qB." Then
                        If IsDBNull(rsMasterQ.Fields("QUALIFIER").Value) = False Then
                            If rsMasterQ.Fields("QUALIFIER").Value <> "" Then
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A001" Then Results.ReadCodeMeaningExtension = "Normal " & Results.ReadCodeMeaningExtension
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A002" Then Results.ReadCodeMeaningExtension = "Abnormal " & Results.ReadCodeMeaningExtension
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A003" Then Results.ReadCodeMeaningExtension = "Potentially abnormal " & Results.ReadCodeMeaningExtension
                            End If
                        End If
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                    ElseIf ECode = "4130." Then
                        If IsDBNull(rsMasterQ.Fields("QUALIFIER").Value) = False Then
                            If rsMasterQ.Fields("QUALIFIER").Value <> "" Then
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A001" Then Results.ReadCodeMeaningExtension = "Normal " & Results.ReadCodeMeaningExtension
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A002" Then Results.ReadCodeMeaningExtension = "Abnormal " & Results.ReadCodeMeaningExtension
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A003" Then Results.ReadCodeMeaningExtension = "Potentially abnormal " & Results.ReadCodeMeaningExtension
                            End If
                        End If
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                    ElseIf ECode = "5858." Then
                        If IsDBNull(rsMasterQ.Fields("QUALIFIER").Value) = False Then
                            If rsMasterQ.Fields("QUALIFIER").Value <> "" Then
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A001" Then Results.ReadCodeMeaningExtension = "Normal " & Results.ReadCodeMeaningExtension
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A002" Then Results.ReadCodeMeaningExtension = "Abnormal " & Results.ReadCodeMeaningExtension
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A003" Then Results.ReadCodeMeaningExtension = "Potentially abnormal " & Results.ReadCodeMeaningExtension
                            End If
                        End If
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                    ElseIf ECode = "567.." Then
                        If IsDBNull(rsMasterQ.Fields("QUALIFIER").Value) = False Then
                            If rsMasterQ.Fields("QUALIFIER").Value <> "" Then
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A001" Then Results.ReadCodeMeaningExtension = "Normal " & Results.ReadCodeMeaningExtension
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A002" Then Results.ReadCodeMeaningExtension = "Abnormal " & Results.ReadCodeMeaningExtension
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A003" Then Results.ReadCodeMeaningExtension = "Potentially abnormal " & Results.ReadCodeMeaningExtension
                            End If
                        End If
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                    ElseIf ECode = "569.." Then
                        If IsDBNull(rsMasterQ.Fields("QUALIFIER").Value) = False Then
                            If rsMasterQ.Fields("QUALIFIER").Value <> "" Then
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A001" Then Results.ReadCodeMeaningExtension = "Normal " & Results.ReadCodeMeaningExtension
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A002" Then Results.ReadCodeMeaningExtension = "Abnormal " & Results.ReadCodeMeaningExtension
                                If rsMasterQ.Fields("QUALIFIER").Value = "N/A003" Then Results.ReadCodeMeaningExtension = "Potentially abnormal " & Results.ReadCodeMeaningExtension
                            End If
                        End If
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                    Else
                        ' Any other code is added as recorded, with no extra value column read.
                        FrmBlank.MainInstance.AddHistoryRow(Results.StartDate, Results.DateRecorded, Results.ReadCodeDescription, Results.ReadCodeMeaningExtension, Results.ReadCode, CStr(Results.Priority), Results.Value)
                    End If
                End If

                rsMasterQ.MoveNext()

            End While

            rsMasterQ.Close()
        Catch ex As Exception

        End Try


        'Prescribing
        Try

        ' This section sits in a Try with only a Finally. An exception from here to the end of the
        ' practice lookup skips every later section and leaves vLoadHistory, after the connection
        ' is closed. The two prescribing blocks test Repeats in opposite ways, so at most one of
        ' them runs.
        If Main.Prescriptions = True And Main.Repeats = False Then

            rsMasterQ = New ADODB.Recordset
            rsMasterQ.Open("SELECT * from therapy " & _
                          " WHERE auditflag = '1' AND master_id = " & CLng(FrmBlank.p.PatientID), adConnection)
            PlannedReviewDate = New Date(1800, 1, 1)
            PEndDate = New Date(1800, 1, 1)
            If rsMasterQ.RecordCount > 0 Then
                rsMasterQ.MoveFirst()
            End If

            While Not rsMasterQ.EOF

                PEvent.PDate = New Date(1800, 1, 1)
                PEvent.BNFChapter = ""
                PEvent.DrugName = ""
                PEvent.Dose = ""
                PEvent.Acute = False
                PEvent.Inactive = False

                ' rid is declared inside the loop and starts empty for each row, so a null
                ' repeat_id leaves the prescription marked as not acute.
                Dim rid As String = ""

                If IsDBNull(rsMasterQ.Fields("Eventdate").Value) = False Then PEvent.PDate = rsMasterQ.Fields("Eventdate").Value
                If IsDBNull(rsMasterQ.Fields("bnf_code").Value) = False Then PEvent.BNFChapter = rsMasterQ.Fields("bnf_code").Value
                If IsDBNull(rsMasterQ.Fields("name").Value) = False Then PEvent.DrugName = rsMasterQ.Fields("name").Value
                If IsDBNull(rsMasterQ.Fields("dosage").Value) = False Then PEvent.Dose = rsMasterQ.Fields("dosage").Value

                If IsDBNull(rsMasterQ.Fields("repeat_id").Value) = False Then rid = rsMasterQ.Fields("repeat_id").Value
                ' Only a repeat_id of exactly "0" marks the issue as acute.
                If rid = "0" Then PEvent.Acute = True

                If IsDBNull(rsMasterQ.Fields("inactive").Value) = False Then PEvent.Inactive = rsMasterQ.Fields("inactive").Value


                TRow = Main.PrescribingHistory.NewRow
                TRow("Date") = PEvent.PDate.Date
                TRow("BNFChapter") = PEvent.BNFChapter
                ' The drug name and dose are joined with "; ", so "Drug X" with "one daily" gives
                ' "Drug X; one daily". An empty dose leaves a trailing "; ".
                TRow("DrugName") = PEvent.DrugName & "; " & PEvent.Dose
                TRow("Acute") = PEvent.Acute
                TRow("Inactive") = PEvent.Inactive
                Try


                    ' A failed Add, for example a constraint or type error in PrescribingHistory,
                    ' drops just that row, and the loop carries on with the next one.
                    Main.PrescribingHistory.Rows.Add(TRow)

                Catch ex As Exception

                End Try


                rsMasterQ.MoveNext()

            End While

            rsMasterQ.Close()

        End If

        If Main.Prescriptions = True And Main.Repeats = True Then

            rsMasterQ = New ADODB.Recordset
            ' In repeats mode the date is last_issue rather than the event date, and Acute is
            ' never set, so every row is stored as not acute.
            rsMasterQ.Open("SELECT * from repeats " & _
                          " WHERE auditflag = '1' AND master_id = " & CLng(FrmBlank.p.PatientID), adConnection)
            PlannedReviewDate = New Date(1800, 1, 1)
            PEndDate = New Date(1800, 1, 1)

            If rsMasterQ.RecordCount > 0 Then
                rsMasterQ.MoveFirst()
            End If

            While Not rsMasterQ.EOF

                PEvent.PDate = New Date(1800, 1, 1)
                PEvent.BNFChapter = ""
                PEvent.DrugName = ""
                PEvent.Dose = ""
                PEvent.Acute = False
                PEvent.Inactive = False

                If IsDBNull(rsMasterQ.Fields("last_issue").Value) = False Then PEvent.PDate = rsMasterQ.Fields("last_issue").Value
                If IsDBNull(rsMasterQ.Fields("bnf_code").Value) = False Then PEvent.BNFChapter = rsMasterQ.Fields("bnf_code").Value
                If IsDBNull(rsMasterQ.Fields("drugname").Value) = False Then PEvent.DrugName = rsMasterQ.Fields("drugname").Value
                If IsDBNull(rsMasterQ.Fields("dosage").Value) = False Then PEvent.Dose = rsMasterQ.Fields("dosage").Value

                If IsDBNull(rsMasterQ.Fields("inactive").Value) = False Then PEvent.Inactive = rsMasterQ.Fields("inactive").Value

                TRow = Main.PrescribingHistory.NewRow
                TRow("Date") = PEvent.PDate.Date
                TRow("BNFChapter") = PEvent.BNFChapter
                TRow("DrugName") = PEvent.DrugName & "; " & PEvent.Dose
                TRow("Acute") = PEvent.Acute
                TRow("Inactive") = PEvent.Inactive

                Try


                    Main.PrescribingHistory.Rows.Add(TRow)

                Catch ex As Exception

                End Try

                rsMasterQ.MoveNext()

            End While

            rsMasterQ.Close()

        End If

        If Main.LoadDemographics = True Then

            rsMasterQ = New ADODB.Recordset
            ' Only the first address row that reads without an exception is used: Exit While stops
            ' after it. A row that throws is skipped and the next one is tried. Address fields
            ' whose column is null keep whatever FrmBlank.p already held.
            rsMasterQ.Open("SELECT * FROM newadd WHERE auditflag = 1  AND category = 'ADD001' AND master_ty = 1 AND master_id = " & CLng(FrmBlank.p.PatientID), adConnection)

            If rsMasterQ.RecordCount > 0 Then
                rsMasterQ.MoveFirst()
            End If

            While Not rsMasterQ.EOF
                Try

                    If IsDBNull(rsMasterQ.Fields("house_name").Value) = False Then FrmBlank.p.Address1 = rsMasterQ.Fields("house_name").Value
                    BTxt = ""
                    NTxt = ""
                    If IsDBNull(rsMasterQ.Fields("house_no").Value) = False Then BTxt = rsMasterQ.Fields("house_no").Value & " "
                    If IsDBNull(rsMasterQ.Fields("road_name").Value) = False Then
                        NTxt = rsMasterQ.Fields("road_name").Value
                    End If
                    ' The house number gets a trailing space before the road name, so 12 and "High
                    ' Street" give "12 High Street". A null road leaves just "12 ".
                    FrmBlank.p.Address2 = BTxt + NTxt
                    If IsDBNull(rsMasterQ.Fields("local_name").Value) = False Then FrmBlank.p.Address3 = rsMasterQ.Fields("local_name").Value
                    If IsDBNull(rsMasterQ.Fields("town_name").Value) = False Then FrmBlank.p.Address4 = rsMasterQ.Fields("town_name").Value
                    If IsDBNull(rsMasterQ.Fields("county_nam").Value) = False Then FrmBlank.p.Address5 = rsMasterQ.Fields("county_nam").Value
                    If IsDBNull(rsMasterQ.Fields("postcode").Value) = False Then FrmBlank.p.Postcode = rsMasterQ.Fields("postcode").Value
                    Exit While
                Catch ex As Exception
                End Try


                rsMasterQ.MoveNext()

            End While

            rsMasterQ.Close()

            rsMasterQ = New ADODB.Recordset
            ' This loop has no Exit While, so each non-null number overwrites Phone in turn and
            ' the last one read wins.
            rsMasterQ.Open("SELECT * FROM telephone WHERE auditflag = 1 AND category = 'COM001' AND master_ty = 1 AND master_id = " & CLng(FrmBlank.p.PatientID), adConnection)

            If rsMasterQ.RecordCount > 0 Then
                rsMasterQ.MoveFirst()
            End If

            While Not rsMasterQ.EOF

                Try
                    If IsDBNull(rsMasterQ.Fields("number").Value) = False Then FrmBlank.p.Phone = rsMasterQ.Fields("number").Value
                Catch ex As Exception
                End Try


                rsMasterQ.MoveNext()

            End While

            rsMasterQ.Close()
        End If

        If Main.LoadPracticeInfo = True Then


            'loads the main practice health professional information

            Dim PracticeID As String = ""
            rsMasterQ = New ADODB.Recordset

            ' Only the first PRA001 practice row is used. Its entity_id becomes the key for the
            ' telephone lookup, and its name is stored in Main.PracticeName.
            rsMasterQ.Open("SELECT * FROM practice WHERE auditflag = 1  AND category = 'PRA001'", adConnection)

            If rsMasterQ.RecordCount > 0 Then
                rsMasterQ.MoveFirst()
            End If

            While Not rsMasterQ.EOF
                Try
                    If IsDBNull(rsMasterQ.Fields("entity_id").Value) = False Then
                        PracticeID = rsMasterQ.Fields("entity_id").Value
                    End If
                    If IsDBNull(rsMasterQ.Fields("name").Value) = False Then
                        Main.PracticeName = rsMasterQ.Fields("name").Value
                    End If
                    Exit While

                Catch ex As Exception

                End Try


                rsMasterQ.MoveNext()

            End While

            rsMasterQ.Close()



            'Load telephone number of main health professional
            If PracticeID <> "" Then
            rsMasterQ = New ADODB.Recordset

            rsMasterQ.Open("SELECT * FROM telephone WHERE master_id = " & PracticeID & " AND master_ty = 61 AND auditflag = 1 AND category = 'COM003'", adConnection)
            If rsMasterQ.RecordCount > 0 Then
                rsMasterQ.MoveFirst()
            End If
            While Not rsMasterQ.EOF

                Try
                    If IsDBNull(rsMasterQ.Fields("number").Value) = False Then Main.PracticeTel = rsMasterQ.Fields("number").Value
                    Exit While
                Catch ex As Exception

                End Try


                rsMasterQ.MoveNext()

            End While

            rsMasterQ.Close()
            End If

        End If

        Finally
            ' Disconnect from the Vision Database
            adConnection.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Logs in, checks that pDOB reads as a date, and files a document built from Main.rcData. When
    ''' Main.Popup is set, it files a second document from Main.rcData2 with validation 2. It then
    ''' reports by message box any failure to match or file, logs out, and deletes flagged
    ''' attachments. pSurname, pForename and pDOB are used only in the message text.
    ''' </summary>
    Public Sub vSaveEncounter(ByVal pSurname As String, ByVal pForename As String, ByVal pDOB As String, Optional ByVal pNHSno As String = "", Optional ByVal pID As String = "")
        Dim sngHours As Single
        Dim intMins As Integer
        Dim sngTotalHours As Single
        Dim dteDOB As DateTime, DOBstring As String, DOBstring2 As String, szEffDate As String
        Dim TotTime As Integer
        Dim RecTime As Integer
        Dim encObj As Encounter
        Dim SQLCommand As String
        Dim NewPatient As Boolean
        Dim Anon As String
        Dim DobSecure As Integer
        Dim DeleteFile As Boolean
        Dim Matched As Boolean
        Dim Filed As Boolean
        Dim Matched2 As Boolean
        Dim Filed2 As Boolean
        Dim SourceName As String
        Dim sDate As String
        Dim Problem As String
        Dim MessageText As String
        Dim PIDI As String
        Dim DateConsult As String
        Dim ConsultType As String
        Dim Dname As String
        Dim sTime As String
        Dim i As Integer
        Dim Result As Integer
        Dim pFiling As Boolean
        Dim Attach As String
        Dim FileName As String
        Dim DeleteAct As Boolean, DeleteNorm As Boolean
        Dim ComText As String = ""
        Dim DoneConsID As Integer = 0
        Dim EncType As Short = 2
        Dim dNow As DateTime
        Dim hNow As String
        ' hNow is formatted as 24-hour hours and minutes, for example "14:05". It becomes the
        ' end_time of any new consultation in both documents.
        dNow = Now
        hNow = Format(dNow, "HH:mm")
        MessageText = ""
        Problem = ""
        Dim objVision As New VISIONLOGINCOMLib.VisionLoginClass
        objVision.Login()

        Dim savefile As New VVFILINGLib.VisionFilingObject

        ' A pDOB that IsDate rejects stops the save before anything is filed, after showing the
        ' message and logging out.
        If IsDate(pDOB) = True Then
            dteDOB = pDOB
        Else
            Problem &= " BAD Date of birth"
            MessageText = Problem
            MsgBox(MessageText)
            savefile = Nothing
            objVision.Logout()
            Exit Sub
        End If

        ' A non-zero consultId means filing goes into the consultation already open for that
        ' patient. In that case no consultation element is written below, and unless
        ' Main.NoSaveWarning is set the SaveWarning dialog is shown modally first.
        If consultId <> 0 Then
            savefile.OpenExistingConsultation(patientId, consultId)
        End If

        If consultId <> 0 Then
            If Main.NoSaveWarning = False Then
                Dim swarn As New SaveWarning()
                swarn.ShowDialog()
            End If
        End If

        Dim xmlStr As String = ""
        xmlStr = xmlStr & "<?xml version=""1.0"" encoding=""UTF-8""?>" & vbCrLf
        xmlStr = xmlStr & "<vision_filer xmlns:xsi=""http://www.w3.org/2000/10/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""VisionFiler.xsd"">" & vbCrLf

        ' A new consultation element is written only when consultId is zero. Its type, date and
        ' start time come from Main, and the date is written as two-digit day, two-digit month and
        ' four-digit year separated by slashes.
        If consultId = 0 Then
            xmlStr = xmlStr & "    <consultation>" & vbCrLf
            xmlStr = xmlStr & "        <type>" & Main.ConsultType & "</type>" & vbCrLf
            xmlStr = xmlStr & "        <date>" & Format(Main.DateConsult, "dd/MM/yyyy") & "</date>" & vbCrLf
            xmlStr = xmlStr & "        <start_time>" & Main.sTime & "</start_time>" & vbCrLf
            xmlStr = xmlStr & "        <end_time>" & hNow & "</end_time>" & vbCrLf
            xmlStr = xmlStr & "    </consultation>" & vbCrLf
        End If

        ' Validation and SDA are sent as two separate options elements. EncType is fixed at 2
        ' here, so SDA is always 2.
        xmlStr = xmlStr & "    <options>" & vbCrLf
        xmlStr = xmlStr & "        <validation>1</validation>" & vbCrLf
        xmlStr = xmlStr & "    </options>" & vbCrLf

        xmlStr = xmlStr & "    <options>" & vbCrLf
        xmlStr = xmlStr & "        <SDA>" & EncType & "</SDA>" & vbCrLf
        xmlStr = xmlStr & "    </options>" & vbCrLf

        xmlStr = xmlStr & "    <patient>" & vbCrLf
        xmlStr = xmlStr & "        <patient_id>" & pID & "</patient_id>" & vbCrLf
        xmlStr = xmlStr & "    </patient>" & vbCrLf
        xmlStr = xmlStr & "    <clinician>" & vbCrLf
        ' staffId is whatever the last vGetPatient set, and it is still zero if that never reached
        ' a patient.
        xmlStr = xmlStr & "        <staff_id>" & staffId & "</staff_id>" & vbCrLf
        xmlStr = xmlStr & "    </clinician>" & vbCrLf

        ' Main.rcData is inserted verbatim between the clinician element and the closing tag, so
        ' it must already be well-formed filer XML for the document to parse.
        xmlStr = xmlStr & Main.rcData
        xmlStr = xmlStr & "</vision_filer>" & vbCrLf

        ' Send the file
        Dim FilingResult As Integer
        Dim ResultMessage As String = ""
        ' FilingResult is overwritten by the second filing and never read. Success is judged only
        ' from the XML reply placed in ResultMessage.
        FilingResult = savefile.File(xmlStr, ResultMessage)

        Dim resultXml As New XmlDocument()
        resultXml.XmlResolver = Nothing
        Matched = False : Filed = False : Matched2 = False : Filed2 = False
        ' A reply that fails to parse sets resultXml to Nothing, leaving Matched and Filed False,
        ' so it is reported as not matched and not filed.
        Try
            resultXml.LoadXml(ResultMessage)
        Catch
            resultXml = Nothing
        End Try

        If Not resultXml Is Nothing Then
            Dim response As XmlElement
            ' The reply's root element must be named response. Only a matched or filed child whose
            ' text is exactly "Y" sets a flag, and an absent child or any other text leaves it
            ' False.
            response = CType(resultXml("response"), XmlElement)
            If Not response("matched") Is Nothing Then
                If response("matched").InnerText = "Y" Then
                    Matched = True
                End If
            End If
            If Not response("filed") Is Nothing Then
                If response("filed").InnerText = "Y" Then
                    Filed = True
                End If
            End If
        End If

        ' The second document repeats the first one's consultation, patient and clinician parts
        ' but sends validation 2 and Main.rcData2. Its reply is judged the same way into Matched2
        ' and Filed2.
        If Main.Popup = True Then
            xmlStr = ""
            xmlStr = xmlStr & "<?xml version=""1.0"" encoding=""UTF-8""?>" & vbCrLf
            xmlStr = xmlStr & "<vision_filer xmlns:xsi=""http://www.w3.org/2000/10/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""VisionFiler.xsd"">" & vbCrLf

            If consultId = 0 Then
                xmlStr = xmlStr & "    <consultation>" & vbCrLf
                xmlStr = xmlStr & "        <type>" & Main.ConsultType & "</type>" & vbCrLf
                xmlStr = xmlStr & "        <date>" & Format(Main.DateConsult, "dd/MM/yyyy") & "</date>" & vbCrLf
                xmlStr = xmlStr & "        <start_time>" & Main.sTime & "</start_time>" & vbCrLf
                xmlStr = xmlStr & "        <end_time>" & hNow & "</end_time>" & vbCrLf
                xmlStr = xmlStr & "    </consultation>" & vbCrLf
            End If

            xmlStr = xmlStr & "    <options>" & vbCrLf
            xmlStr = xmlStr & "        <validation>2</validation>" & vbCrLf
            xmlStr = xmlStr & "    </options>" & vbCrLf

            xmlStr = xmlStr & "    <options>" & vbCrLf
            xmlStr = xmlStr & "        <SDA>" & EncType & "</SDA>" & vbCrLf
            xmlStr = xmlStr & "    </options>" & vbCrLf

            xmlStr = xmlStr & "    <patient>" & vbCrLf
            xmlStr = xmlStr & "        <patient_id>" & pID & "</patient_id>" & vbCrLf
            xmlStr = xmlStr & "    </patient>" & vbCrLf
            xmlStr = xmlStr & "    <clinician>" & vbCrLf
            xmlStr = xmlStr & "        <staff_id>" & staffId & "</staff_id>" & vbCrLf
            xmlStr = xmlStr & "    </clinician>" & vbCrLf

            xmlStr = xmlStr & Main.rcData2
            xmlStr = xmlStr & "</vision_filer>" & vbCrLf

            ResultMessage = ""
            ' Send the file
            FilingResult = savefile.File(xmlStr, ResultMessage)

            resultXml = New XmlDocument()
            resultXml.XmlResolver = Nothing
            Try
                resultXml.LoadXml(ResultMessage)
            Catch
                resultXml = Nothing
            End Try

            If Not resultXml Is Nothing Then
                Dim response As XmlElement
                response = CType(resultXml("response"), XmlElement)
                If Not response("matched") Is Nothing Then
                    If response("matched").InnerText = "Y" Then
                        Matched2 = True
                    End If
                End If
                If Not response("filed") Is Nothing Then
                    If response("filed").InnerText = "Y" Then
                        Filed2 = True
                    End If
                End If
            End If
        Else
            ' Without the popup pass, both second flags count as success, so only the first
            ' filing's reply decides the outcome.
            Filed2 = True
            Matched2 = True
        End If

        ' For example, if both filings matched but the first was not filed, Problem is a line
        ' break followed by "Data not filed". The message then shows surname, forename and DOB, a
        ' blank line, and that text.
        If Matched = False Or Matched2 = False Then
            Problem = "Patient not matched"
        End If
        If Filed = False Or Filed2 = False Then
            Problem = Problem & vbNewLine & "Data not filed"
        End If

        If Problem <> "" Then
            MessageText = pSurname & " " & pForename & " " & pDOB & vbNewLine & Problem

        End If
        If MessageText <> "" Then
            MsgBox(MessageText)
        End If

        ' Logout happens before the attachment cleanup, so deleting files does not depend on the
        ' Vision session.
        objVision.Logout()
        objVision = Nothing

        ' Any attachments must now be deleted, regardless of if they were filed ok
        If FrmBlank.AttachRedim = True Then

            Dim AttachFileName As String
            Dim AttachDeleteFile As Boolean
            ' Attachments is read as a two-dimensional array with one row per file. Column 0 holds
            ' the path and column 2 a flag that CBool converts. Only flagged rows are deleted,
            ' missing files are skipped, and delete errors are ignored, all whatever the filing
            ' result.
            For i = LBound(FrmBlank.Attachments) To UBound(FrmBlank.Attachments)
                AttachFileName = FrmBlank.Attachments(i, 0)
                AttachDeleteFile = CBool(FrmBlank.Attachments(i, 2))
                If AttachDeleteFile = True Then
                    Try
                        If File.Exists(AttachFileName) = True Then
                            File.Delete(AttachFileName)

                        End If
                    Catch
                    End Try
                End If
            Next i
            ' Setting Attachments to Nothing drops every entry, including those whose flag was
            ' false and whose files were kept on disk.
            FrmBlank.Attachments = Nothing
        End If

    End Sub
End Module
