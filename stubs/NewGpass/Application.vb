' Stand-in for the GPASS host's COM library NewGpass: the Application object that callers make with
' CreateObject("newgpass.Application"), its interface IGPASSApplication, the current User and the practice
' Premises. Everything comes from the data file (setting GPASS_DATA); BrowsePatients gives the patient whose
' PatientID is the setting GPASS_PATIENT_ID.

Imports System.Globalization
Imports System.Runtime.InteropServices

Namespace NewGpass

    Public Interface IGPASSApplication
        Function Clinicians() As GenericCollection
        ReadOnly Property CurrentUser As User
        Function BrowsePatients() As Patient
        Function PatientsQuery2(ByVal Surname As String, ByVal Forename As String, ByVal DateOfBirth As String,
                                Optional ByVal Sex As String = "", Optional ByVal Postcode As String = "",
                                Optional ByVal PatientID As String = "", Optional ByVal CHINumberFrom As String = "",
                                Optional ByVal CHINumberTo As String = "", Optional ByVal NHSNumber As String = "") As GenericCollection
        ReadOnly Property Premises As GenericCollection
    End Interface

    <ProgId("newgpass.Application")>
    Public Class Application
        Implements IGPASSApplication

        Public Function Clinicians() As GenericCollection Implements IGPASSApplication.Clinicians
            Store.EnsureLoaded(Me)
            Return New GenericCollection(Store.Clinicians)
        End Function

        Public ReadOnly Property CurrentUser As User Implements IGPASSApplication.CurrentUser
            Get
                Store.EnsureLoaded(Me)
                Return Store.CurrentUser
            End Get
        End Property

        ''' <summary>The patient whose PatientID is GPASS_PATIENT_ID, or Nothing when none is selected.</summary>
        Public Function BrowsePatients() As Patient Implements IGPASSApplication.BrowsePatients
            Store.EnsureLoaded(Me)
            Dim id As String = Environment.GetEnvironmentVariable("GPASS_PATIENT_ID")
            If String.IsNullOrEmpty(id) Then Return Nothing
            Return Store.Patients.Find(Function(p) p.PatientID = id)
        End Function

        ''' <summary>
        ''' The patients that match every argument given; an empty argument matches all. Names, sex and
        ''' postcode ignore case (postcode and NHS number also spaces); sex matches by the start of its name
        ''' ("M", "Male"); the CHI number must lie between CHINumberFrom and CHINumberTo (the same number for
        ''' an exact one).
        ''' </summary>
        Public Function PatientsQuery2(ByVal Surname As String, ByVal Forename As String, ByVal DateOfBirth As String,
                                       Optional ByVal Sex As String = "", Optional ByVal Postcode As String = "",
                                       Optional ByVal PatientID As String = "", Optional ByVal CHINumberFrom As String = "",
                                       Optional ByVal CHINumberTo As String = "", Optional ByVal NHSNumber As String = "") As GenericCollection Implements IGPASSApplication.PatientsQuery2
            Store.EnsureLoaded(Me)
            Dim found As New List(Of PatientClass)
            For Each pat As PatientClass In Store.Patients
                If Not Same(pat.Surname, Surname) Then Continue For
                If Not Same(pat.Forename, Forename) Then Continue For
                If Not String.IsNullOrEmpty(DateOfBirth) AndAlso Not (IsDate(DateOfBirth) AndAlso CDate(DateOfBirth).Date = pat.DateOfBirth.Date) Then Continue For
                If Not String.IsNullOrEmpty(Sex) AndAlso Not pat.Sex.ToString().StartsWith(Sex, StringComparison.OrdinalIgnoreCase) Then Continue For
                If Not Same(NoSpaces(pat.Postcode), NoSpaces(Postcode)) Then Continue For
                If Not Same(pat.PatientID, PatientID) Then Continue For
                If Not (Bound(CHINumberFrom, Double.MinValue) <= pat.CHINumber AndAlso pat.CHINumber <= Bound(CHINumberTo, Double.MaxValue)) Then Continue For
                If Not Same(NoSpaces(pat.NHSNumber), NoSpaces(NHSNumber)) Then Continue For
                found.Add(pat)
            Next
            Return New GenericCollection(found)
        End Function

        Public ReadOnly Property Premises As GenericCollection Implements IGPASSApplication.Premises
            Get
                Store.EnsureLoaded(Me)
                Return New GenericCollection(Store.PremisesList)
            End Get
        End Property

        Private Shared Function Same(ByVal value As String, ByVal wanted As String) As Boolean
            Return String.IsNullOrEmpty(wanted) OrElse String.Equals(If(value, "").Trim(), wanted.Trim(), StringComparison.OrdinalIgnoreCase)
        End Function

        Private Shared Function NoSpaces(ByVal text As String) As String
            Return If(text, "").Replace(" ", "")
        End Function

        ''' <summary>The number in text; ifEmpty for no text; NaN (which matches nothing) for text that is no number.</summary>
        Private Shared Function Bound(ByVal text As String, ByVal ifEmpty As Double) As Double
            If String.IsNullOrEmpty(text) Then Return ifEmpty
            Dim number As Double
            If Double.TryParse(text.Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, number) Then Return number
            Return Double.NaN
        End Function

    End Class

    ''' <summary>The user logged in to GPASS: the data file's &lt;user&gt; element.</summary>
    Public Class User
        Public Property UserID As String = ""
    End Class

    ''' <summary>A practice premises: a &lt;premises&gt; element of the data file.</summary>
    Public Class Premises
        Public Property Name As String = ""
        Public Property Telephone1 As String = ""
    End Class

End Namespace
