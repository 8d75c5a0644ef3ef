' Stand-in for the GPASS host's COM library NewGpass: PatientClass, the host's own patient (what
' BrowsePatients and PatientsQuery2 give). Its properties come from a <patient> element of the data file
' (attributes named as the properties) and its events from the element's children; what callers set or save
' is kept in this object, which the stand-in holds for the whole process.

Imports System.Globalization
Imports System.Reflection

Namespace NewGpass

    Public Class PatientClass
        Implements Patient

        Friend ReadOnly Events As New List(Of ClinicalEvent)
        Friend ReadOnly EncounterList As New List(Of Encounter)
        Private ReadOnly _otherData As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Property AcceptanceDate As Date Implements Patient.AcceptanceDate
        Public Property AcceptanceType As EnumAcceptanceType Implements Patient.AcceptanceType
        Public Property Address1 As String = "" Implements Patient.Address1
        Public Property Address2 As String = "" Implements Patient.Address2
        Public Property Address3 As String = "" Implements Patient.Address3
        Public Property Address4 As String = "" Implements Patient.Address4
        Public Property Address5 As String = "" Implements Patient.Address5
        Public Property BirthSurname As String = "" Implements Patient.BirthSurname
        Public Property CHINumber As Double Implements Patient.CHINumber
        Public Property ConfirmationDate As Date Implements Patient.ConfirmationDate
        Public Property ContactPhone As String = "" Implements Patient.ContactPhone
        Public Property ContactRelationship As String = "" Implements Patient.ContactRelationship
        Public Property DateOfBirth As Date Implements Patient.DateOfBirth
        Public Property DateOfEnlistmentJoining As Date Implements Patient.DateOfEnlistmentJoining
        Public Property DateOfEnlistmentLeaving As Date Implements Patient.DateOfEnlistmentLeaving
        Public Property DeductionDate As Date Implements Patient.DeductionDate
        Public Property EmailAddress As String = "" Implements Patient.EmailAddress
        Public Property FootpathMiles As Double Implements Patient.FootpathMiles
        Public Property Forename As String = "" Implements Patient.Forename
        Public Property Gravida As Integer Implements Patient.Gravida
        Public Property HasActiveSerialRepeats As Boolean Implements Patient.HasActiveSerialRepeats
        Public Property HealthBoardCipher As String = "" Implements Patient.HealthBoardCipher
        Public Property HomeAddress1 As String = "" Implements Patient.HomeAddress1
        Public Property HomeAddress2 As String = "" Implements Patient.HomeAddress2
        Public Property HomeAddress3 As String = "" Implements Patient.HomeAddress3
        Public Property HomeAddress4 As String = "" Implements Patient.HomeAddress4
        Public Property HomeAddress5 As String = "" Implements Patient.HomeAddress5
        Public Property HomeGPName As String = "" Implements Patient.HomeGPName
        Public Property HomePostcode As String = "" Implements Patient.HomePostcode
        Public Property IsBornInUK As Boolean Implements Patient.IsBornInUK
        Public Property IsDeducted As Boolean Implements Patient.IsDeducted
        Public Property IsDeductionPending As Boolean Implements Patient.IsDeductionPending
        Public Property IsDispensing As Boolean Implements Patient.IsDispensing
        Public Property IsFrozen As Boolean Implements Patient.IsFrozen
        Public Property IsNewPatient As Boolean Implements Patient.IsNewPatient
        Public Property IsOrganDonor As Boolean Implements Patient.IsOrganDonor
        Public Property IsPrivate As Boolean Implements Patient.IsPrivate
        Public Property IsRecordRemovalPending As Boolean Implements Patient.IsRecordRemovalPending
        Public Property IsRecordSent As Boolean Implements Patient.IsRecordSent
        Public Property IsServiceDependant As Boolean Implements Patient.IsServiceDependant
        Public Property IsStayLessThan15 As Boolean Implements Patient.IsStayLessThan15
        Public Property MaritalStatus As EnumMaritalStatus Implements Patient.MaritalStatus
        Public Property NHSNumber As String = "" Implements Patient.NHSNumber
        Public Property OccupationDescription As String = "" Implements Patient.OccupationDescription
        Public Property OccupationReadCode As String = "" Implements Patient.OccupationReadCode
        Public Property OldAreaCode As String = "" Implements Patient.OldAreaCode
        Public Property Parity As Integer Implements Patient.Parity
        Public Property PatientID As String = "" Implements Patient.PatientID
        Public Property Phone As String = "" Implements Patient.Phone
        Public Property PlaceOfBirth As String = "" Implements Patient.PlaceOfBirth
        Public Property Postcode As String = "" Implements Patient.Postcode
        Public Property PreviousAddress1 As String = "" Implements Patient.PreviousAddress1
        Public Property PreviousAddress2 As String = "" Implements Patient.PreviousAddress2
        Public Property PreviousAddress3 As String = "" Implements Patient.PreviousAddress3
        Public Property PreviousCHINumber As Double Implements Patient.PreviousCHINumber
        Public Property PreviousDateOfBirth As Date Implements Patient.PreviousDateOfBirth
        Public Property PreviousGPName As String = "" Implements Patient.PreviousGPName
        Public Property PreviousHBCipher As String = "" Implements Patient.PreviousHBCipher
        Public Property PreviousSurname As String = "" Implements Patient.PreviousSurname
        Public Property ReasonForDeduction As Integer Implements Patient.ReasonForDeduction
        Public Property RecordsReceivedDate As Date Implements Patient.RecordsReceivedDate
        Public Property RegisteredClinician As Clinician Implements Patient.RegisteredClinician
        Public Property RoadMiles As Integer Implements Patient.RoadMiles
        Public Property SeenByClinician As Clinician Implements Patient.SeenByClinician
        Public Property SerialDispensing As SerialDispensing Implements Patient.SerialDispensing
        Public Property ServiceCode As EnumServiceCode Implements Patient.ServiceCode
        Public Property ServiceNumber As String = "" Implements Patient.ServiceNumber
        Public Property Sex As EnumSex Implements Patient.Sex
        Public Property Surname As String = "" Implements Patient.Surname
        Public Property Title As String = "" Implements Patient.Title
        Public Property UKEntryDate As Date Implements Patient.UKEntryDate
        Public Property UKEntryDate2 As Date Implements Patient.UKEntryDate2
        Public Property UKLeavingDate As Date Implements Patient.UKLeavingDate
        Public Property WaterMiles As Double Implements Patient.WaterMiles

        Public ReadOnly Property Application As Application Implements Patient.Application
            Get
                Return Store.Host
            End Get
        End Property

        Public ReadOnly Property Key As String Implements Patient.Key
            Get
                Return PatientID
            End Get
        End Property

        Public ReadOnly Property FullName As String Implements Patient.FullName
            Get
                Return JoinNonEmpty(" ", Title, Forename, Surname)
            End Get
        End Property

        Public ReadOnly Property ShortAddress As String Implements Patient.ShortAddress
            Get
                Return JoinNonEmpty(", ", Address1, Postcode)
            End Get
        End Property

        Public ReadOnly Property AgeInYears As Integer Implements Patient.AgeInYears
            Get
                Return AgeInMonths \ 12
            End Get
        End Property

        Public ReadOnly Property AgeInMonths As Integer Implements Patient.AgeInMonths
            Get
                If DateOfBirth = Date.MinValue Then Return 0
                Dim months As Integer = (Today.Year - DateOfBirth.Year) * 12 + Today.Month - DateOfBirth.Month
                If Today.Day < DateOfBirth.Day Then months -= 1
                Return Math.Max(months, 0)
            End Get
        End Property

        Public ReadOnly Property AgeInWeeks As Integer Implements Patient.AgeInWeeks
            Get
                If DateOfBirth = Date.MinValue Then Return 0
                Return Math.Max(CInt((Today - DateOfBirth.Date).TotalDays) \ 7, 0)
            End Get
        End Property

        ''' <summary>Weight, Height, Systolic and Diastolic are the latest such value among the patient's events.</summary>
        Public ReadOnly Property Weight As Double Implements Patient.Weight
            Get
                Return Latest("Weight")
            End Get
        End Property

        Public ReadOnly Property Height As Double Implements Patient.Height
            Get
                Return Latest("Height")
            End Get
        End Property

        Public ReadOnly Property Systolic As Integer Implements Patient.Systolic
            Get
                Return CInt(Latest("Systolic"))
            End Get
        End Property

        Public ReadOnly Property Diastolic As Integer Implements Patient.Diastolic
            Get
                Return CInt(Latest("Diastolic"))
            End Get
        End Property

        ''' <summary>
        ''' All the patient's events (from the data file, then those saved, in that order), read anew as from
        ''' the host's records: changing a returned event (gLoadHistory relabels INR values) leaves the record as
        ''' it was.
        ''' </summary>
        Public Function ClinicalEvents() As IGPASSCollection Implements Patient.ClinicalEvents
            Return New GenericCollection(Events.Select(AddressOf CopyOf))
        End Function

        Public Function ClinicalEventsLite() As IGPASSCollection Implements Patient.ClinicalEventsLite
            Return ClinicalEvents()
        End Function

        Public Function ReadCodeEvents() As IGPASSCollection Implements Patient.ReadCodeEvents
            Return New GenericCollection(Events.OfType(Of ReadCodeEvent)().Select(AddressOf CopyOf))
        End Function

        Public Function Encounters() As IGPASSCollection Implements Patient.Encounters
            Return New GenericCollection(EncounterList)
        End Function

        ''' <summary>The stand-in keeps no appointments or screening protocols: both collections are empty.</summary>
        Public Function Appointments() As IGPASSCollection Implements Patient.Appointments
            Return New GenericCollection(New Object() {})
        End Function

        Public Function ScreeningProtocols(ByVal nProtocols As Integer) As IGPASSCollection Implements Patient.ScreeningProtocols
            Return New GenericCollection(New Object() {})
        End Function

        Public Function GetOtherData(ByVal ApplicationName As String, ByVal ItemName As String) As String Implements Patient.GetOtherData
            Dim data As String = ""
            _otherData.TryGetValue(ApplicationName & "/" & ItemName, data)
            Return data
        End Function

        Public Sub SetOtherData(ByVal ApplicationName As String, ByVal ItemName As String, ByVal Data As String) Implements Patient.SetOtherData
            _otherData(ApplicationName & "/" & ItemName) = Data
        End Sub

        Public Function Deduct(ByVal ReasonForDeduction As Integer, ByVal DeductionDate As Date) As Integer Implements Patient.Deduct
            IsDeducted = True
            Me.ReasonForDeduction = ReasonForDeduction
            Me.DeductionDate = DeductionDate
            Return 0
        End Function

        Public Function ReAccept(ByVal AcceptanceDate As Date) As Integer Implements Patient.ReAccept
            IsDeducted = False
            Me.AcceptanceDate = AcceptanceDate
            Return 0
        End Function

        ''' <summary>The host's edit dialogs have no stand-in: nothing is changed and 0 is returned.</summary>
        Public Function Edit(ByVal ExcelicareID As String) As Integer Implements Patient.Edit
            Return 0
        End Function

        Public Function EditSerialDispensingConsent() As Integer Implements Patient.EditSerialDispensingConsent
            Return 0
        End Function

        ''' <summary>The record is this object itself, so there is nothing to read again.</summary>
        Public Sub Reload() Implements Patient.Reload
        End Sub

        Public Sub Validate() Implements Patient.Validate
            If String.IsNullOrEmpty(Surname) Then Throw New InvalidOperationException("The patient " & PatientID & " has no surname.")
        End Sub

        Public Sub Save() Implements Patient.Save
            Validate()
            Store.AppendSaved("Patient", "PatientID", PatientID, "Surname", Surname, "Forename", Forename, "OtherData", Store.JoinData(_otherData))
        End Sub

        Private Function Latest(ByVal label As String) As Double
            Dim result As Double = 0
            Dim newest As Date = Date.MinValue
            For Each ev As ClinicalEvent In Events
                Dim value As Double = 0
                If TypeOf ev Is GPASSValuesEvent Then
                    Dim gv = DirectCast(ev, GPASSValuesEvent)
                    If gv.ValueLabel = label Then Double.TryParse(gv.Value, NumberStyles.Float, CultureInfo.InvariantCulture, value)
                ElseIf TypeOf ev Is ScreeningEvent Then
                    Dim sc = DirectCast(ev, ScreeningEvent)
                    Select Case label
                        Case "Weight" : value = sc.Weight
                        Case "Height" : value = sc.Height
                        Case "Systolic" : value = sc.Systolic
                        Case "Diastolic" : value = sc.Diastolic
                    End Select
                End If
                If value > 0 AndAlso ev.Date >= newest Then
                    result = value
                    newest = ev.Date
                End If
            Next
            Return result
        End Function

        Private Shared Function CopyOf(ByVal ev As ClinicalEvent) As ClinicalEvent
            Return DirectCast(GetType(Object).GetMethod("MemberwiseClone", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ev, Nothing), ClinicalEvent)
        End Function

        Private Shared Function JoinNonEmpty(ByVal separator As String, ByVal ParamArray parts() As String) As String
            Return String.Join(separator, parts.Where(Function(s) Not String.IsNullOrEmpty(s)))
        End Function

    End Class

End Namespace
