' Stand-in for the GPASS host's COM library NewGpass: the Patient interface. Its members are those that
' RenneRio's Patient class implements, plus ClinicalEventsLite, which gpasscode calls. PatientClass is the
' stand-in's own patient, read from the data file.

Namespace NewGpass

    Public Interface Patient
        Property AcceptanceDate As Date
        Property AcceptanceType As EnumAcceptanceType
        Property Address1 As String
        Property Address2 As String
        Property Address3 As String
        Property Address4 As String
        Property Address5 As String
        ReadOnly Property AgeInMonths As Integer
        ReadOnly Property AgeInWeeks As Integer
        ReadOnly Property AgeInYears As Integer
        ReadOnly Property Application() As Application
        Function Appointments() As IGPASSCollection
        Property BirthSurname As String
        Property CHINumber As Double
        Function ClinicalEvents() As IGPASSCollection
        Function ClinicalEventsLite() As IGPASSCollection
        Property ConfirmationDate As Date
        Property ContactPhone As String
        Property ContactRelationship As String
        Property DateOfBirth As Date
        Property DateOfEnlistmentJoining As Date
        Property DateOfEnlistmentLeaving As Date
        Function Deduct(ByVal ReasonForDeduction As Integer, ByVal DeductionDate As Date) As Integer
        ReadOnly Property DeductionDate As Date
        ReadOnly Property Diastolic As Integer
        Function Edit(ByVal ExcelicareID As String) As Integer
        Function EditSerialDispensingConsent() As Integer
        Property EmailAddress As String
        Function Encounters() As IGPASSCollection
        Property FootpathMiles As Double
        Property Forename As String
        ReadOnly Property FullName As String
        Function GetOtherData(ByVal ApplicationName As String, ByVal ItemName As String) As String
        ReadOnly Property Gravida As Integer
        ReadOnly Property HasActiveSerialRepeats As Boolean
        Property HealthBoardCipher As String
        ReadOnly Property Height As Double
        Property HomeAddress1 As String
        Property HomeAddress2 As String
        Property HomeAddress3 As String
        Property HomeAddress4 As String
        Property HomeAddress5 As String
        Property HomeGPName As String
        Property HomePostcode As String
        Property IsBornInUK As Boolean
        Property IsDeducted As Boolean
        Property IsDeductionPending As Boolean
        Property IsDispensing As Boolean
        Property IsFrozen As Boolean
        Property IsNewPatient As Boolean
        ReadOnly Property IsOrganDonor As Boolean
        Property IsPrivate As Boolean
        Property IsRecordRemovalPending As Boolean
        Property IsRecordSent As Boolean
        Property IsServiceDependant As Boolean
        Property IsStayLessThan15 As Boolean
        ReadOnly Property Key As String
        Property MaritalStatus As EnumMaritalStatus
        Property NHSNumber As String
        ReadOnly Property OccupationDescription As String
        Property OccupationReadCode As String
        Property OldAreaCode As String
        ReadOnly Property Parity As Integer
        Property PatientID As String
        Property Phone As String
        Property PlaceOfBirth As String
        Property Postcode As String
        Property PreviousAddress1 As String
        Property PreviousAddress2 As String
        Property PreviousAddress3 As String
        Property PreviousCHINumber As Double
        Property PreviousDateOfBirth As Date
        Property PreviousGPName As String
        Property PreviousHBCipher As String
        Property PreviousSurname As String
        Function ReAccept(ByVal AcceptanceDate As Date) As Integer
        Function ReadCodeEvents() As IGPASSCollection
        Property ReasonForDeduction As Integer
        Property RecordsReceivedDate As Date
        Property RegisteredClinician As Clinician
        Sub Reload()
        Property RoadMiles As Integer
        Sub Save()
        Function ScreeningProtocols(ByVal nProtocols As Integer) As IGPASSCollection
        Property SeenByClinician As Clinician
        Property SerialDispensing As SerialDispensing
        Property ServiceCode As EnumServiceCode
        Property ServiceNumber As String
        Sub SetOtherData(ByVal ApplicationName As String, ByVal ItemName As String, ByVal Data As String)
        Property Sex As EnumSex
        ReadOnly Property ShortAddress As String
        Property Surname As String
        ReadOnly Property Systolic As Integer
        Property Title As String
        Property UKEntryDate As Date
        Property UKEntryDate2 As Date
        Property UKLeavingDate As Date
        Sub Validate()
        Property WaterMiles As Double
        ReadOnly Property Weight As Double
    End Interface

End Namespace
