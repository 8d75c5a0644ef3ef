' Stand-in for the GPASS host's COM library NewGpass: the Clinician interface (the members that RenneRio's
' Clinician class implements) and ClinicianClass, the stand-in's own clinician, read from the data file.
' The CoClass attribute lets callers write New NewGpass.Clinician, as with the COM library.

Imports System.Runtime.InteropServices

Namespace NewGpass

    <CoClass(GetType(ClinicianClass))>
    Public Interface Clinician
        ReadOnly Property Application() As Application
        Function GetOtherData(ByVal ApplicationName As String, ByVal ItemName As String) As String
        ReadOnly Property GMCNumber() As String
        ReadOnly Property GPCode() As String
        ReadOnly Property IsActive() As Boolean
        ReadOnly Property IsGP() As Boolean
        ReadOnly Property Key() As String
        ReadOnly Property Name() As String
        Sub Reload()
        Sub Save()
        Sub SetOtherData(ByVal ApplicationName As String, ByVal ItemName As String, ByVal Data As String)
        ReadOnly Property Sex() As EnumSex
        Sub Validate()
    End Interface

    ''' <summary>
    ''' A clinician of the data file (a &lt;clinician&gt; element whose attributes name these properties),
    ''' or an empty one made with New. Other data is kept in memory.
    ''' </summary>
    Public Class ClinicianClass
        Implements Clinician

        Private ReadOnly _otherData As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Property Key As String = "" Implements Clinician.Key
        Public Property Name As String = "" Implements Clinician.Name
        Public Property GPCode As String = "" Implements Clinician.GPCode
        Public Property GMCNumber As String = "" Implements Clinician.GMCNumber
        Public Property IsGP As Boolean Implements Clinician.IsGP
        Public Property IsActive As Boolean = True Implements Clinician.IsActive
        Public Property Sex As EnumSex Implements Clinician.Sex

        Public ReadOnly Property Application As Application Implements Clinician.Application
            Get
                Return Store.Host
            End Get
        End Property

        Public Function GetOtherData(ByVal ApplicationName As String, ByVal ItemName As String) As String Implements Clinician.GetOtherData
            Dim data As String = ""
            _otherData.TryGetValue(ApplicationName & "/" & ItemName, data)
            Return data
        End Function

        Public Sub SetOtherData(ByVal ApplicationName As String, ByVal ItemName As String, ByVal Data As String) Implements Clinician.SetOtherData
            _otherData(ApplicationName & "/" & ItemName) = Data
        End Sub

        ''' <summary>The record is this object itself, so there is nothing to read again.</summary>
        Public Sub Reload() Implements Clinician.Reload
        End Sub

        Public Sub Validate() Implements Clinician.Validate
            If String.IsNullOrEmpty(Name) Then Throw New InvalidOperationException("The clinician has no name.")
        End Sub

        Public Sub Save() Implements Clinician.Save
            Validate()
            Store.AppendSaved("Clinician", "Key", Key, "Name", Name, "OtherData", Store.JoinData(_otherData))
        End Sub

    End Class

End Namespace
