' Stand-in for the GPASS host's COM library NewGpass: the host's records. They are read from the data file
' named by the setting GPASS_DATA and kept in memory for the whole process, so every Application made with
' CreateObject sees the same patients and what has been saved to them. Each Save also appends a line to the
' file named by the setting GPASS_SAVED_OUT (when it is set).

Imports System.Globalization
Imports System.IO
Imports System.Xml

Namespace NewGpass

    Friend Module Store

        Friend Host As Application
        Friend ReadOnly Clinicians As New List(Of ClinicianClass)
        Friend ReadOnly Patients As New List(Of PatientClass)
        Friend ReadOnly PremisesList As New List(Of Premises)
        Friend CurrentUser As User
        Private ReadOnly Terms As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Private _loadedFrom As String

        ''' <summary>
        ''' Reads the data file the first time, and again only when GPASS_DATA names another file (which
        ''' drops what was saved to the records of the earlier one).
        ''' </summary>
        Friend Sub EnsureLoaded(Optional ByVal app As Application = Nothing)
            Dim path As String = Environment.GetEnvironmentVariable("GPASS_DATA")
            If String.IsNullOrEmpty(path) Then
                Throw New InvalidOperationException("GPASS_DATA is not set: it must name the GPASS data file.")
            End If
            If path = _loadedFrom Then Return

            Dim doc As New XmlDocument()
            doc.Load(path)
            Clinicians.Clear()
            Patients.Clear()
            PremisesList.Clear()
            Terms.Clear()
            CurrentUser = Nothing
            Host = If(app, New Application())

            For Each el As XmlElement In doc.DocumentElement.SelectNodes("term")
                Terms(el.GetAttribute("ReadCode")) = el.GetAttribute("Description")
            Next
            For Each el As XmlElement In doc.DocumentElement.SelectNodes("user")
                CurrentUser = New User()
                SetFromAttributes(CurrentUser, el)
            Next
            For Each el As XmlElement In doc.DocumentElement.SelectNodes("clinician")
                Dim clin As New ClinicianClass()
                SetFromAttributes(clin, el)
                Clinicians.Add(clin)
            Next
            For Each el As XmlElement In doc.DocumentElement.SelectNodes("premises")
                Dim prem As New Premises()
                SetFromAttributes(prem, el)
                PremisesList.Add(prem)
            Next
            For Each el As XmlElement In doc.DocumentElement.SelectNodes("patient")
                Patients.Add(ReadPatient(el))
            Next
            _loadedFrom = path
        End Sub

        Private Function ReadPatient(ByVal el As XmlElement) As PatientClass
            Dim pat As New PatientClass()
            SetFromAttributes(pat, el)
            For Each child As XmlElement In el.ChildNodes.OfType(Of XmlElement)()
                Dim ev As Object
                Select Case child.Name
                    Case "readcode" : ev = New ReadCodeEventClass()
                    Case "value" : ev = New GPASSValuesEventClass()
                    Case "screening" : ev = New ScreeningEventClass()
                    Case "drug" : ev = New PrescribedDrug()
                    Case "otherdata"
                        pat.SetOtherData(child.GetAttribute("ApplicationName"), child.GetAttribute("ItemName"), child.GetAttribute("Data"))
                        Continue For
                    Case Else
                        Throw New InvalidDataException("Unknown element <" & child.Name & "> in patient " & pat.PatientID & ".")
                End Select
                SetFromAttributes(ev, child)
                pat.Events.Add(DirectCast(ev, ClinicalEvent))
            Next
            Return pat
        End Function

        ''' <summary>
        ''' Each attribute of the element names a writable property of the object; its text is converted to
        ''' the property's type (dates as yyyy-MM-dd, numbers with a dot, enums by name, clinicians by Key).
        ''' </summary>
        Private Sub SetFromAttributes(ByVal target As Object, ByVal el As XmlElement)
            For Each attr As XmlAttribute In el.Attributes
                Dim prop = target.GetType().GetProperty(attr.Name)
                If prop Is Nothing OrElse Not prop.CanWrite Then
                    Throw New InvalidDataException("<" & el.Name & "> has no property " & attr.Name & ".")
                End If
                Dim type As Type = prop.PropertyType
                Dim value As Object
                If type.IsEnum Then
                    value = [Enum].Parse(type, attr.Value, True)
                ElseIf type Is GetType(Clinician) Then
                    value = Clinicians.Find(Function(c) c.Key = attr.Value)
                Else
                    value = Convert.ChangeType(attr.Value, type, CultureInfo.InvariantCulture)
                End If
                prop.SetValue(target, value, Nothing)
            Next
        End Sub

        ''' <summary>The description of a Read code from the data file's &lt;term&gt; list, or "".</summary>
        Friend Function DescribeReadCode(ByVal readCode As String) As String
            EnsureLoaded()
            Dim text As String = ""
            If readCode IsNot Nothing Then Terms.TryGetValue(readCode, text)
            Return text
        End Function

        ''' <summary>Appends one line "Kind: name=value; name=value" to the file named by GPASS_SAVED_OUT.</summary>
        Friend Sub AppendSaved(ByVal kind As String, ByVal ParamArray namesAndValues() As Object)
            Dim path As String = Environment.GetEnvironmentVariable("GPASS_SAVED_OUT")
            If String.IsNullOrEmpty(path) Then Return
            Dim parts As New List(Of String)
            For i As Integer = 0 To namesAndValues.Length - 2 Step 2
                parts.Add(CStr(namesAndValues(i)) & "=" & Text(namesAndValues(i + 1)))
            Next
            File.AppendAllText(path, kind & ": " & String.Join("; ", parts) & Environment.NewLine)
        End Sub

        ''' <summary>Other data as "application/item=data" pairs joined with commas.</summary>
        Friend Function JoinData(ByVal data As Dictionary(Of String, String)) As String
            Return String.Join(", ", data.Select(Function(kv) kv.Key & "=" & kv.Value))
        End Function

        ''' <summary>A value as one line of text: dates as yyyy-MM-dd (with the time when it has one).</summary>
        Private Function Text(ByVal value As Object) As String
            If value Is Nothing Then Return ""
            If TypeOf value Is Date Then
                Dim d As Date = DirectCast(value, Date)
                Return d.ToString(If(d.TimeOfDay = TimeSpan.Zero, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"), CultureInfo.InvariantCulture)
            End If
            Return Convert.ToString(value, CultureInfo.InvariantCulture).Replace(vbCr, "").Replace(vbLf, "\n")
        End Function

    End Module

End Namespace
