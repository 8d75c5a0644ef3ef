' Holds a clinician's name and GP code as implementations of the NewGpass Clinician interface.
' Both values are set once, in the constructor, and are then only read back through Name and
' GPCode, so an instance keeps the same identity for its whole life.
Imports NewGpass
Imports System
Imports System.Drawing.Imaging
Imports Microsoft.VisualBasic

Public Class Clinician
    Implements NewGpass.Clinician
    ''' <summary>
    ''' Has no initializer, but the only constructor always assigns it, so it holds whatever code
    ''' the caller passed, including Nothing.
    ''' </summary>
    Private _GPCode As String
    Private _Name As String = ""

    ''' <summary>
    ''' Both arguments are strings and the name comes first, so swapping them at a call site
    ''' compiles but silently exchanges name and code. Values are stored exactly as given, with no
    ''' trimming or checking.
    ''' </summary>
    Public Sub New(ByVal ClinicianName As String, ByVal ClinicianCode As String)
        _Name = ClinicianName
        _GPCode = ClinicianCode
    End Sub

    Public ReadOnly Property Application() As NewGpass.Application Implements NewGpass.Clinician.Application
        Get

        End Get
    End Property

    Public Function GetOtherData(ByVal ApplicationName As String, ByVal ItemName As String) As String Implements NewGpass.Clinician.GetOtherData

    End Function

    Public ReadOnly Property GMCNumber() As String Implements NewGpass.Clinician.GMCNumber
        Get

        End Get
    End Property

    Public ReadOnly Property GPCode() As String Implements NewGpass.Clinician.GPCode
        Get
            ' Returns the code passed to the constructor unchanged, because nothing in the class
            ' writes _GPCode afterwards.
            Return Me._GPCode
        End Get
    End Property

    Public ReadOnly Property IsActive() As Boolean Implements NewGpass.Clinician.IsActive
        Get

        End Get
    End Property

    Public ReadOnly Property IsGP() As Boolean Implements NewGpass.Clinician.IsGP
        Get

        End Get
    End Property

    Public ReadOnly Property Key() As String Implements NewGpass.Clinician.Key
        Get

        End Get
    End Property

    Public ReadOnly Property Name() As String Implements NewGpass.Clinician.Name
        Get
            ' Returns the constructor's name argument, since no member reassigns _Name once the
            ' instance is built.
            Return Me._Name
        End Get
    End Property

    Public Sub Reload() Implements NewGpass.Clinician.Reload

    End Sub

    Public Sub Save() Implements NewGpass.Clinician.Save

    End Sub

    Public Sub SetOtherData(ByVal ApplicationName As String, ByVal ItemName As String, ByVal Data As String) Implements NewGpass.Clinician.SetOtherData

    End Sub

    Public ReadOnly Property Sex() As NewGpass.EnumSex Implements NewGpass.Clinician.Sex
        Get

        End Get
    End Property

    Public Sub Validate() Implements NewGpass.Clinician.Validate

    End Sub

    Public ReadOnly Property Application1() As NewGpass.Application
        Get

        End Get
    End Property

    Public Function GetOtherData1(ByVal ApplicationName As String, ByVal ItemName As String) As String

    End Function

    Public ReadOnly Property Key1() As String
        Get

        End Get
    End Property

    Public Sub Reload1()

    End Sub

    Public Sub Save1()

    End Sub

    Public Sub SetOtherData1(ByVal ApplicationName As String, ByVal ItemName As String, ByVal Data As String)

    End Sub


    Public Sub Validate1()

    End Sub

End Class
