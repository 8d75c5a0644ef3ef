' Patient objects that satisfy the NewGpass.Patient interface keep a small set of demographic
' values in private fields. These are five address lines, CHI number, date of birth, forename,
' surname, patient ID, phone, postcode, seen-by clinician and sex. Matching properties read and
' write those fields, and FullName is built from the two name fields. The remaining members return
' a fixed Nothing, 0 or False and keep nothing they are given. Several members come in pairs: one
' public method with no Implements clause and one numbered twin that carries the interface
' binding. Calls through a NewGpass.Patient reference therefore reach only the numbered twin.
Imports NewGpass

Public Class Patient
    Implements NewGpass.Patient

    ''' <summary>
    ''' The address lines start as empty strings, so reading them before any set gives "" rather
    ''' than Nothing. The setters store whatever arrives, including Nothing, without trimming or
    ''' checks.
    ''' </summary>
    Dim _Address1 As String = ""
    Dim _Address2 As String = ""
    Dim _Address3 As String = ""
    Dim _Address4 As String = ""
    Dim _Address5 As String = ""
    ''' <summary>
    ''' This starts at -1, so CHINumber reads -1 until a value is assigned. Callers can therefore
    ''' tell an unset number from a real one only by testing for -1.
    ''' </summary>
    Dim _CHINumber As Double = -1
    ''' <summary>
    ''' Assigning Nothing to a DateTime gives its default value, Date.MinValue, and DateOfBirth
    ''' returns that until it is set.
    ''' </summary>
    Dim _DateOfBirth As DateTime = Nothing
    Dim _Forename As String = ""
    Dim _PatientID As String = ""
    Dim _Phone As String = ""
    Dim _Postcode As String = ""
    ''' <summary>
    ''' This has no initializer, so SeenByClinician returns Nothing until a clinician is assigned.
    ''' It is the only object reference this class keeps.
    ''' </summary>
    Dim _SeenByClinician As Clinician
    ''' <summary>
    ''' The sex is held as a plain Integer that starts at 0, so Sex yields the EnumSex value whose
    ''' underlying number is 0 until it is set.
    ''' </summary>
    Dim _sex As Integer
    Dim _Surname As String = ""

    ''' <summary>
    ''' This has no Implements clause, so it is reached only through a Patient-typed reference. Code
    ''' holding a NewGpass.Patient reference calls Application1 instead, and both return Nothing.
    ''' </summary>
    Public ReadOnly Property Application() As NewGpass.Application
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' This is not bound to the interface. Interface callers reach GetOtherData1, and both return
    ''' Nothing for any application and item name.
    ''' </summary>
    Public Function GetOtherData(ByVal ApplicationName As String, ByVal ItemName As String) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' Only Key1 is bound to NewGpass.Patient.Key. This unbound twin also returns Nothing.
    ''' </summary>
    Public ReadOnly Property Key() As String
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Reload, Save, SetOtherData and Validate here carry no Implements clause. Their interface
    ''' counterparts are Reload1, Save1, SetOtherData1 and Validate1, so a change made here does not
    ''' affect interface callers.
    ''' </summary>
    Public Sub Reload()
    End Sub

    Public Sub Save()
    End Sub

    Public Sub SetOtherData(ByVal ApplicationName As String, ByVal ItemName As String, ByVal Data As String)
    End Sub

    Public Sub Validate()
    End Sub

    ''' <summary>
    ''' In a Date property, Return Nothing yields Date.MinValue rather than a null reference. The
    ''' same holds for every Date member below that returns Nothing.
    ''' </summary>
    Public Property AcceptanceDate As Date Implements NewGpass.Patient.AcceptanceDate
        Get
            Return Nothing
        End Get
        Set(ByVal value As Date)
        End Set
    End Property

    ''' <summary>
    ''' For an enum type, Return Nothing gives the enum's zero value. This applies here and to
    ''' MaritalStatus and ServiceCode.
    ''' </summary>
    Public Property AcceptanceType As NewGpass.EnumAcceptanceType Implements NewGpass.Patient.AcceptanceType
        Get
            Return Nothing
        End Get
        Set(ByVal value As NewGpass.EnumAcceptanceType)
        End Set
    End Property

    ''' <summary>
    ''' Assigning to the property name sets VB's implicit return value. Every field-backed property
    ''' in this class reads its field this way.
    ''' </summary>
    Public Property Address1 As String Implements NewGpass.Patient.Address1
        Get
            Address1 = _Address1
        End Get
        Set(ByVal value As String)
            _Address1 = value
        End Set
    End Property

    Public Property Address2 As String Implements NewGpass.Patient.Address2
        Get
            Address2 = _Address2
        End Get
        Set(ByVal value As String)
            _Address2 = value
        End Set
    End Property

    Public Property Address3 As String Implements NewGpass.Patient.Address3
        Get
            Address3 = _Address3
        End Get
        Set(ByVal value As String)
            _Address3 = value
        End Set
    End Property

    Public Property Address4 As String Implements NewGpass.Patient.Address4
        Get
            Address4 = _Address4
        End Get
        Set(ByVal value As String)
            _Address4 = value
        End Set
    End Property

    Public Property Address5 As String Implements NewGpass.Patient.Address5
        Get
            Address5 = _Address5
        End Get
        Set(ByVal value As String)
            _Address5 = value
        End Set
    End Property

    ''' <summary>
    ''' AgeInMonths, AgeInWeeks and AgeInYears are not computed from _DateOfBirth. They return 0
    ''' whatever DateOfBirth holds.
    ''' </summary>
    Public ReadOnly Property AgeInMonths As Integer Implements NewGpass.Patient.AgeInMonths
        Get
            Return 0
        End Get
    End Property

    Public ReadOnly Property AgeInWeeks As Integer Implements NewGpass.Patient.AgeInWeeks
        Get
            Return 0
        End Get
    End Property

    Public ReadOnly Property AgeInYears As Integer Implements NewGpass.Patient.AgeInYears
        Get
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' This is the member that callers of NewGpass.Patient.Application actually reach.
    ''' </summary>
    Public ReadOnly Property Application1() As NewGpass.Application Implements NewGpass.Patient.Application
      Get
          Return Nothing
      End Get
    End Property

    ''' <summary>
    ''' Appointments, ClinicalEvents, Encounters, ReadCodeEvents and ScreeningProtocols all return
    ''' Nothing. Interface callers that loop over the result must test for Nothing before using it.
    ''' </summary>
    Public Function Appointments() As NewGpass.IGPASSCollection Implements NewGpass.Patient.Appointments
        Return Nothing
    End Function

    Public Property BirthSurname As String Implements NewGpass.Patient.BirthSurname
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' The CHI number is kept as a Double. It reads back exactly what was last set, or -1 if
    ''' nothing was set.
    ''' </summary>
    Public Property CHINumber As Double Implements NewGpass.Patient.CHINumber
        Get
            CHINumber = _CHINumber
        End Get
        Set(ByVal value As Double)
            _CHINumber = value
        End Set
    End Property

    Public Function ClinicalEvents() As NewGpass.IGPASSCollection Implements NewGpass.Patient.ClinicalEvents
        Return Nothing
    End Function

    ''' <summary>
    ''' It implements NewGpass.Patient.ClinicalEventsLite, so it is also reached through a
    ''' NewGpass.Patient reference, as gpasscode's history load does.
    ''' </summary>
    Public Function ClinicalEventsLite() As NewGpass.IGPASSCollection Implements NewGpass.Patient.ClinicalEventsLite
        Return Nothing
    End Function

    Public Property ConfirmationDate As Date Implements NewGpass.Patient.ConfirmationDate
        Get
            Return Nothing
        End Get
        Set(ByVal value As Date)
        End Set
    End Property

    Public Property ContactPhone As String Implements NewGpass.Patient.ContactPhone
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property ContactRelationship As String Implements NewGpass.Patient.ContactRelationship
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' This returns the stored date, which is Date.MinValue before the first set.
    ''' </summary>
    Public Property DateOfBirth As Date Implements NewGpass.Patient.DateOfBirth
        Get
            DateOfBirth = _DateOfBirth
        End Get
        Set(ByVal value As Date)
            _DateOfBirth = value
        End Set
    End Property

    Public Property DateOfEnlistmentJoining As Date Implements NewGpass.Patient.DateOfEnlistmentJoining
        Get
            Return Nothing
        End Get
        Set(ByVal value As Date)
        End Set
    End Property

    Public Property DateOfEnlistmentLeaving As Date Implements NewGpass.Patient.DateOfEnlistmentLeaving
        Get
            Return Nothing
        End Get
        Set(ByVal value As Date)
        End Set
    End Property

    ''' <summary>
    ''' Deduct returns 0 and changes nothing. IsDeducted, DeductionDate and ReasonForDeduction keep
    ''' returning their fixed values afterwards.
    ''' </summary>
    Public Function Deduct(ByVal ReasonForDeduction As Integer, ByVal DeductionDate As Date) As Integer Implements NewGpass.Patient.Deduct
        Return 0
    End Function

    Public ReadOnly Property DeductionDate As Date Implements NewGpass.Patient.DeductionDate
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Diastolic As Integer Implements NewGpass.Patient.Diastolic
        Get
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' The ExcelicareID argument is not read, and the result is 0.
    ''' </summary>
    Public Function Edit(ByVal ExcelicareID As String) As Integer Implements NewGpass.Patient.Edit
        Return 0
    End Function

    Public Function EditSerialDispensingConsent() As Integer Implements NewGpass.Patient.EditSerialDispensingConsent
        Return 0
    End Function

    Public Property EmailAddress As String Implements NewGpass.Patient.EmailAddress
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Function Encounters() As NewGpass.IGPASSCollection Implements NewGpass.Patient.Encounters
        Return Nothing
    End Function

    Public Property FootpathMiles As Double Implements NewGpass.Patient.FootpathMiles
        Get
            Return 0
        End Get
        Set(ByVal value As Double)
        End Set
    End Property

    ''' <summary>
    ''' The stored forename is also the first half of FullName.
    ''' </summary>
    Public Property Forename As String Implements NewGpass.Patient.Forename
        Get
            Forename = _Forename
        End Get
        Set(ByVal value As String)
            _Forename = value
        End Set
    End Property

    ''' <summary>
    ''' The two fields are joined with one space. For example, Forename "Ann" and Surname "Lee" give
    ''' "Ann Lee". Left unset, both are "" and the result is a single space. Only a surname of "Lee"
    ''' gives " Lee". A field set to Nothing is treated as "" by the &amp; operator.
    ''' </summary>
    Public ReadOnly Property FullName As String Implements NewGpass.Patient.FullName
        Get
            FullName = _Forename & " " & _Surname
        End Get
    End Property

    ''' <summary>
    ''' This is the interface-bound GetOtherData. Because SetOtherData1 stores nothing, it returns
    ''' Nothing even right after a set.
    ''' </summary>
    Public Function GetOtherData1(ByVal ApplicationName As String, ByVal ItemName As String) As String Implements NewGpass.Patient.GetOtherData
        Return Nothing
    End Function

    Public ReadOnly Property Gravida As Integer Implements NewGpass.Patient.Gravida
        Get
            Return 0
        End Get
    End Property

    Public ReadOnly Property HasActiveSerialRepeats As Boolean Implements NewGpass.Patient.HasActiveSerialRepeats
        Get
            Return False
        End Get
    End Property

    Public Property HealthBoardCipher As String Implements NewGpass.Patient.HealthBoardCipher
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public ReadOnly Property Height As Double Implements NewGpass.Patient.Height
        Get
            Return 0
        End Get
    End Property

    Public Property HomeAddress1 As String Implements NewGpass.Patient.HomeAddress1
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property HomeAddress2 As String Implements NewGpass.Patient.HomeAddress2
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property HomeAddress3 As String Implements NewGpass.Patient.HomeAddress3
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property HomeAddress4 As String Implements NewGpass.Patient.HomeAddress4
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property HomeAddress5 As String Implements NewGpass.Patient.HomeAddress5
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property HomeGPName As String Implements NewGpass.Patient.HomeGPName
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property HomePostcode As String Implements NewGpass.Patient.HomePostcode
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property IsBornInUK As Boolean Implements NewGpass.Patient.IsBornInUK
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Property IsDeducted As Boolean Implements NewGpass.Patient.IsDeducted
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Property IsDeductionPending As Boolean Implements NewGpass.Patient.IsDeductionPending
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Property IsDispensing As Boolean Implements NewGpass.Patient.IsDispensing
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Property IsFrozen As Boolean Implements NewGpass.Patient.IsFrozen
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Property IsNewPatient As Boolean Implements NewGpass.Patient.IsNewPatient
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public ReadOnly Property IsOrganDonor As Boolean Implements NewGpass.Patient.IsOrganDonor
        Get
            Return False
        End Get
    End Property

    Public Property IsPrivate As Boolean Implements NewGpass.Patient.IsPrivate
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Property IsRecordRemovalPending As Boolean Implements NewGpass.Patient.IsRecordRemovalPending
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Property IsRecordSent As Boolean Implements NewGpass.Patient.IsRecordSent
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Property IsServiceDependant As Boolean Implements NewGpass.Patient.IsServiceDependant
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Property IsStayLessThan15 As Boolean Implements NewGpass.Patient.IsStayLessThan15
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' This is the interface-bound Key, and it returns Nothing.
    ''' </summary>
    Public ReadOnly Property Key1 As String Implements NewGpass.Patient.Key
        Get
            Return Nothing
        End Get
    End Property

    Public Property MaritalStatus As NewGpass.EnumMaritalStatus Implements NewGpass.Patient.MaritalStatus
        Get
            Return Nothing
        End Get
        Set(ByVal value As NewGpass.EnumMaritalStatus)
        End Set
    End Property

    Public Property NHSNumber As String Implements NewGpass.Patient.NHSNumber
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public ReadOnly Property OccupationDescription As String Implements NewGpass.Patient.OccupationDescription
        Get
            Return Nothing
        End Get
    End Property

    Public Property OccupationReadCode As String Implements NewGpass.Patient.OccupationReadCode
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property OldAreaCode As String Implements NewGpass.Patient.OldAreaCode
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public ReadOnly Property Parity As Integer Implements NewGpass.Patient.Parity
        Get
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' PatientID is "" until assigned. No other member derives from it, and Key and Key1 do not
    ''' return it.
    ''' </summary>
    Public Property PatientID As String Implements NewGpass.Patient.PatientID
        Get
            PatientID = _PatientID
        End Get
        Set(ByVal value As String)
            _PatientID = value
        End Set
    End Property

    ''' <summary>
    ''' Phone is backed by _Phone, while ContactPhone keeps no value and returns Nothing.
    ''' </summary>
    Public Property Phone As String Implements NewGpass.Patient.Phone
        Get
            Phone = _Phone
        End Get
        Set(ByVal value As String)
            _Phone = value
        End Set
    End Property

    Public Property PlaceOfBirth As String Implements NewGpass.Patient.PlaceOfBirth
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Postcode is backed by _Postcode, while HomePostcode returns Nothing. The two are
    ''' independent.
    ''' </summary>
    Public Property Postcode As String Implements NewGpass.Patient.Postcode
        Get
            Postcode = _Postcode
        End Get
        Set(ByVal value As String)
            _Postcode = value
        End Set
    End Property

    Public Property PreviousAddress1 As String Implements NewGpass.Patient.PreviousAddress1
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property PreviousAddress2 As String Implements NewGpass.Patient.PreviousAddress2
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property PreviousAddress3 As String Implements NewGpass.Patient.PreviousAddress3
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property PreviousCHINumber As Double Implements NewGpass.Patient.PreviousCHINumber
        Get
            Return 0
        End Get
        Set(ByVal value As Double)
        End Set
    End Property

    Public Property PreviousDateOfBirth As Date Implements NewGpass.Patient.PreviousDateOfBirth
        Get
            Return Nothing
        End Get
        Set(ByVal value As Date)
        End Set
    End Property

    Public Property PreviousGPName As String Implements NewGpass.Patient.PreviousGPName
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property PreviousHBCipher As String Implements NewGpass.Patient.PreviousHBCipher
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property PreviousSurname As String Implements NewGpass.Patient.PreviousSurname
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' The acceptance date passed in is not used. ReAccept returns 0, and AcceptanceDate still
    ''' reads as Date.MinValue.
    ''' </summary>
    Public Function ReAccept(ByVal AcceptanceDate As Date) As Integer Implements NewGpass.Patient.ReAccept
        Return 0
    End Function

    Public Function ReadCodeEvents() As NewGpass.IGPASSCollection Implements NewGpass.Patient.ReadCodeEvents
        Return Nothing
    End Function

    Public Property ReasonForDeduction As Integer Implements NewGpass.Patient.ReasonForDeduction
        Get
            Return 0
        End Get
        Set(ByVal value As Integer)
        End Set
    End Property

    Public Property RecordsReceivedDate As Date Implements NewGpass.Patient.RecordsReceivedDate
        Get
            Return Nothing
        End Get
        Set(ByVal value As Date)
        End Set
    End Property

    ''' <summary>
    ''' RegisteredClinician returns Nothing and keeps no value. Only SeenByClinician holds a
    ''' clinician.
    ''' </summary>
    Public Property RegisteredClinician As NewGpass.Clinician Implements NewGpass.Patient.RegisteredClinician
        Get
            Return Nothing
        End Get
        Set(ByVal value As NewGpass.Clinician)
        End Set
    End Property

    ''' <summary>
    ''' Reload1 is empty. Calling it through the interface leaves every field as it was and does not
    ''' restore the initial defaults.
    ''' </summary>
    Public Sub Reload1() Implements NewGpass.Patient.Reload
    End Sub

    Public Property RoadMiles As Integer Implements NewGpass.Patient.RoadMiles
        Get
            Return 0
        End Get
        Set(ByVal value As Integer)
        End Set
    End Property

    ''' <summary>
    ''' Save1 is empty, so set values live only in this instance for as long as it exists.
    ''' </summary>
    Public Sub Save1() Implements NewGpass.Patient.Save
    End Sub

    Public Function ScreeningProtocols(ByVal nProtocols As Integer) As NewGpass.IGPASSCollection Implements NewGpass.Patient.ScreeningProtocols
        Return Nothing
    End Function

    ''' <summary>
    ''' The getter returns whatever clinician was last assigned, or Nothing before that.
    ''' </summary>
    Public Property SeenByClinician As NewGpass.Clinician Implements NewGpass.Patient.SeenByClinician
        Get
            SeenByClinician = _SeenByClinician
        End Get
        Set(ByVal value As NewGpass.Clinician)
            _SeenByClinician = value
        End Set
    End Property

    Public Property SerialDispensing As NewGpass.SerialDispensing Implements NewGpass.Patient.SerialDispensing
        Get
            Return Nothing
        End Get
        Set(ByVal value As NewGpass.SerialDispensing)
        End Set
    End Property

    Public Property ServiceCode As NewGpass.EnumServiceCode Implements NewGpass.Patient.ServiceCode
        Get
            Return Nothing
        End Get
        Set(ByVal value As NewGpass.EnumServiceCode)
        End Set
    End Property

    Public Property ServiceNumber As String Implements NewGpass.Patient.ServiceNumber
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' The arguments are dropped, so nothing set here can be read back through GetOtherData1.
    ''' </summary>
    Public Sub SetOtherData1(ByVal ApplicationName As String, ByVal ItemName As String, ByVal Data As String) Implements NewGpass.Patient.SetOtherData
    End Sub

    ''' <summary>
    ''' The value round-trips through _sex. The setter stores the enum's underlying integer with
    ''' CInt, and the getter converts it back with CType, so any EnumSex value reads back unchanged.
    ''' </summary>
    Public Property Sex As NewGpass.EnumSex Implements NewGpass.Patient.Sex
        Get
            Sex = CType(_sex, NewGpass.EnumSex)
        End Get
        Set(ByVal value As NewGpass.EnumSex)
            _sex = CInt(value)
        End Set
    End Property

    ''' <summary>
    ''' ShortAddress does not combine Address1 to Address5 or Postcode. It returns Nothing even when
    ''' those are set.
    ''' </summary>
    Public ReadOnly Property ShortAddress As String Implements NewGpass.Patient.ShortAddress
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' The stored surname is the second half of FullName.
    ''' </summary>
    Public Property Surname As String Implements NewGpass.Patient.Surname
        Get
            Surname = _Surname

        End Get
        Set(ByVal value As String)
            _Surname = value
        End Set
    End Property

    ''' <summary>
    ''' Systolic, Diastolic, Height and Weight return 0 regardless of any other state.
    ''' </summary>
    Public ReadOnly Property Systolic As Integer Implements NewGpass.Patient.Systolic
        Get
            Return 0
        End Get
    End Property

    Public Property Title As String Implements NewGpass.Patient.Title
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property UKEntryDate As Date Implements NewGpass.Patient.UKEntryDate
        Get
            Return Nothing
        End Get
        Set(ByVal value As Date)
        End Set
    End Property

    Public Property UKEntryDate2 As Date Implements NewGpass.Patient.UKEntryDate2
        Get
            Return Nothing
        End Get
        Set(ByVal value As Date)
        End Set
    End Property

    Public Property UKLeavingDate As Date Implements NewGpass.Patient.UKLeavingDate
        Get
            Return Nothing
        End Get
        Set(ByVal value As Date)
        End Set
    End Property

    ''' <summary>
    ''' Validate1 is empty, so calling it through the interface performs no checks and never throws.
    ''' </summary>
    Public Sub Validate1() Implements NewGpass.Patient.Validate
    End Sub

    Public Property WaterMiles As Double Implements NewGpass.Patient.WaterMiles
        Get
            Return 0
        End Get
        Set(ByVal value As Double)
        End Set
    End Property

    Public ReadOnly Property Weight As Double Implements NewGpass.Patient.Weight
        Get
            Return 0
        End Get
    End Property
End Class
