' Stand-in for VVFILINGLib, the COM filing library of the Vision GP clinical system (the host
' program). RenneRio's Vision module uses it to read the selected patient and clinicians as XML
' and to file a consultation's data. Only the members that code calls are here. Patients and
' staff are rows of the stand-in database (the SQLite file named by VISION_DB, made from
' stubs/vision-db.sql); each filed message is appended to the file named by VISION_FILED_OUT.
Option Strict On

Imports System
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml

Namespace VVFILINGLib

    ''' <summary>How a Parse call went.</summary>
    Public Enum VvParsePatientConstants
        ''' <summary>Found: the reply holds its XML.</summary>
        vvParseFound = 0
        ''' <summary>No such patient or clinician: the reply is "".</summary>
        vvParseNotFound = 1
        ''' <summary>The request is not XML of the expected shape: the reply is "".</summary>
        vvParseBadRequest = 2
        ''' <summary>The database could not be read: the reply is "".</summary>
        vvParseNoDatabase = 3
    End Enum

    Public Class VisionFilingObject

        ''' <summary>
        ''' Answers a request &lt;patient&gt;&lt;patient_id&gt;N&lt;/patient_id&gt;&lt;/patient&gt;
        ''' (an empty request asks for patientId) with the patient's XML in reply:
        ''' &lt;patient&gt; holding patient_id, surname, forename, sex, DOB (yyyy-MM-dd), nhs_no,
        ''' chi_no, usual_gp_id, reg_gp_id, reg_status; an element whose column is NULL is left out.
        ''' patientId is set to the id found. An unknown patient gives reply "".
        ''' </summary>
        Public Function ParsePatient(ByVal request As String, ByRef patientId As Integer, ByRef reply As String) As VvParsePatientConstants
            reply = ""
            Dim id As Integer = patientId
            If Not String.IsNullOrWhiteSpace(request) AndAlso Not RequestedId(request, "patient", "patient_id", id) Then
                Return VvParsePatientConstants.vvParseBadRequest
            End If
            Dim row As Object()
            Try
                row = VisionDatabase.FirstRow("SELECT patient_id, surname, forename, sex, DOB, nhs_no, chi_no, usual_gp_id, reg_gp_id, reg_status FROM patient WHERE patient_id = @id AND auditflag = 1", id)
            Catch ex As Exception When VisionDatabase.IsUnavailable(ex)
                Return VvParsePatientConstants.vvParseNoDatabase
            End Try
            If row Is Nothing Then Return VvParsePatientConstants.vvParseNotFound

            Dim names As String() = {"patient_id", "surname", "forename", "sex", "DOB", "nhs_no", "chi_no", "usual_gp_id", "reg_gp_id", "reg_status"}
            reply = BuildXml("patient", names, row, omitNull:=True)
            patientId = id
            Return VvParsePatientConstants.vvParseFound
        End Function

        ''' <summary>
        ''' Answers a request &lt;clinician&gt;&lt;staff_id&gt;N&lt;/staff_id&gt;&lt;/clinician&gt;
        ''' with that staff member's XML in reply: &lt;clinician&gt; holding title, surname and
        ''' forename (always all three, empty when NULL), no XML declaration. An empty request asks
        ''' for the logged-in staff member (VISION_STAFF_ID). staffId is set to the id asked for
        ''' (for an empty request, even when that staff member is not in the database). An unknown
        ''' staff member gives reply "".
        ''' </summary>
        Public Function ParseClinician(ByVal request As String, ByRef staffId As Integer, ByRef reply As String) As VvParsePatientConstants
            reply = ""
            Dim id As Integer
            If String.IsNullOrWhiteSpace(request) Then
                id = VisionSettings.StaffId()
                staffId = id
            ElseIf Not RequestedId(request, "clinician", "staff_id", id) Then
                Return VvParsePatientConstants.vvParseBadRequest
            End If
            Dim row As Object()
            Try
                row = VisionDatabase.FirstRow("SELECT title, surname, forename FROM staff WHERE staff_id = @id", id)
            Catch ex As Exception When VisionDatabase.IsUnavailable(ex)
                Return VvParsePatientConstants.vvParseNoDatabase
            End Try
            If row Is Nothing Then Return VvParsePatientConstants.vvParseNotFound

            reply = BuildXml("clinician", {"title", "surname", "forename"}, row, omitNull:=False)
            staffId = id
            Return VvParsePatientConstants.vvParseFound
        End Function

        ''' <summary>
        ''' Opens a consultation that is already open in Vision so that what is filed next goes
        ''' into it: 0 when consultationId is the open consultation (VISION_CONSULTATION_ID, above
        ''' 0) and patientId the selected patient (VISION_PATIENT_ID); 1 otherwise.
        ''' </summary>
        Public Function OpenExistingConsultation(ByVal patientId As Integer, ByVal consultationId As Integer) As Integer
            Dim open As Integer = VisionSettings.ConsultationId()
            If open > 0 AndAlso consultationId = open AndAlso patientId = VisionSettings.PatientId() Then Return 0
            Return 1
        End Function

        ''' <summary>
        ''' Files a message: appends it as given to the file named by VISION_FILED_OUT (every
        ''' message, filed or not) and answers in resultMessage
        ''' &lt;response&gt;&lt;matched&gt;Y|N&lt;/matched&gt;&lt;filed&gt;Y|N&lt;/filed&gt;&lt;/response&gt;:
        ''' matched when its &lt;patient&gt;&lt;patient_id&gt; is a patient in the database, filed
        ''' when matched, the message is well-formed XML and it was written. Returns 0 when filed,
        ''' 1 otherwise.
        ''' </summary>
        Public Function File(ByVal message As String, ByRef resultMessage As String) As Integer
            If message Is Nothing Then message = ""
            Dim wellFormed As Boolean = True
            Dim patientIdText As String = Nothing
            Try
                Dim doc As New XmlDocument()
                doc.XmlResolver = Nothing
                doc.LoadXml(message)
                Dim node As XmlNode = doc.SelectSingleNode("/*/patient/patient_id")
                If node IsNot Nothing Then patientIdText = node.InnerText
            Catch ex As XmlException
                wellFormed = False
                Dim m As Match = Regex.Match(message, "<patient>\s*<patient_id>([^<]*)</patient_id>")
                If m.Success Then patientIdText = m.Groups(1).Value
            End Try

            Dim matched As Boolean = False
            Dim id As Integer
            If patientIdText IsNot Nothing AndAlso Integer.TryParse(patientIdText.Trim(), NumberStyles.Integer, CultureInfo.InvariantCulture, id) Then
                Try
                    matched = VisionDatabase.FirstRow("SELECT patient_id FROM patient WHERE patient_id = @id AND auditflag = 1", id) IsNot Nothing
                Catch ex As Exception When VisionDatabase.IsUnavailable(ex)
                    matched = False
                End Try
            End If

            Dim written As Boolean = False
            Dim outPath As String = Environment.GetEnvironmentVariable("VISION_FILED_OUT")
            If Not String.IsNullOrEmpty(outPath) Then
                Try
                    If Not message.EndsWith(vbLf, StringComparison.Ordinal) Then message &= vbLf
                    IO.File.AppendAllText(outPath, message, New UTF8Encoding(False))
                    written = True
                Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
                    written = False
                End Try
            End If

            Dim filed As Boolean = matched AndAlso wellFormed AndAlso written
            resultMessage = "<response><matched>" & If(matched, "Y", "N") & "</matched><filed>" & If(filed, "Y", "N") & "</filed></response>"
            Return If(filed, 0, 1)
        End Function

        ''' <summary>Reads the whole number in &lt;root&gt;&lt;child&gt;N&lt;/child&gt;&lt;/root&gt;.</summary>
        Private Shared Function RequestedId(ByVal request As String, ByVal root As String, ByVal child As String, ByRef id As Integer) As Boolean
            Try
                Dim doc As New XmlDocument()
                doc.XmlResolver = Nothing
                doc.LoadXml(request)
                Dim node As XmlNode = doc.SelectSingleNode("/" & root & "/" & child)
                Return node IsNot Nothing AndAlso Integer.TryParse(node.InnerText.Trim(), NumberStyles.Integer, CultureInfo.InvariantCulture, id)
            Catch ex As XmlException
                Return False
            End Try
        End Function

        ''' <summary>&lt;root&gt; with one child element per column, values as text (dates as
        ''' yyyy-MM-dd); no XML declaration.</summary>
        Private Shared Function BuildXml(ByVal root As String, ByVal names As String(), ByVal values As Object(), ByVal omitNull As Boolean) As String
            Dim text As New StringBuilder()
            Dim settings As New XmlWriterSettings()
            settings.OmitXmlDeclaration = True
            settings.Indent = True
            Using writer As XmlWriter = XmlWriter.Create(text, settings)
                writer.WriteStartElement(root)
                For i As Integer = 0 To names.Length - 1
                    Dim value As Object = values(i)
                    If value Is Nothing OrElse TypeOf value Is DBNull Then
                        If omitNull Then Continue For
                        writer.WriteElementString(names(i), "")
                    ElseIf TypeOf value Is DateTime Then
                        writer.WriteElementString(names(i), DirectCast(value, DateTime).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture))
                    Else
                        writer.WriteElementString(names(i), Convert.ToString(value, CultureInfo.InvariantCulture))
                    End If
                Next
                writer.WriteEndElement()
            End Using
            Return text.ToString()
        End Function
    End Class

End Namespace
