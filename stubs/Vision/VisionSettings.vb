' Part of the stand-in for the Vision GP clinical system (VISIONLOGINCOMLib, VVFILINGLib): what
' the running Vision would know, read from settings (environment variables), and the stand-in
' database (the SQLite file named by VISION_DB) through Mono.Data.Sqlite.
Option Strict On

Imports System
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace VVFILINGLib

    Friend Module VisionSettings
        ''' <summary>The logged-in staff id (VISION_STAFF_ID; 0 when unset).</summary>
        Function StaffId() As Integer
            Return WholeNumber("VISION_STAFF_ID")
        End Function

        ''' <summary>The selected patient id (VISION_PATIENT_ID; 0 when unset = none selected).</summary>
        Function PatientId() As Integer
            Return WholeNumber("VISION_PATIENT_ID")
        End Function

        ''' <summary>The open consultation id (VISION_CONSULTATION_ID; 0 when unset = none open).</summary>
        Function ConsultationId() As Integer
            Return WholeNumber("VISION_CONSULTATION_ID")
        End Function

        Private Function WholeNumber(ByVal name As String) As Integer
            Dim text As String = Environment.GetEnvironmentVariable(name)
            If String.IsNullOrWhiteSpace(text) Then Return 0
            Dim value As Integer
            If Not Integer.TryParse(text.Trim(), NumberStyles.Integer, CultureInfo.InvariantCulture, value) Then
                Throw New InvalidOperationException("The setting " & name & " must be a whole number, not '" & text & "'.")
            End If
            Return value
        End Function
    End Module

    Friend Module VisionDatabase
        ''' <summary>The first row of a query that takes one parameter @id; Nothing when none.
        ''' Throws when VISION_DB is unset or its file is absent.</summary>
        Function FirstRow(ByVal sql As String, ByVal id As Integer) As Object()
            Dim path As String = Environment.GetEnvironmentVariable("VISION_DB")
            If String.IsNullOrEmpty(path) Then
                Throw New DatabaseUnavailableException("The setting VISION_DB is not set.")
            End If
            If Not IO.File.Exists(path) Then
                Throw New DatabaseUnavailableException("No Vision database file " & path & ".")
            End If
            Dim builder As New SqliteConnectionStringBuilder()
            builder.DataSource = path
            builder.FailIfMissing = True
            Using conn As New SqliteConnection(builder.ToString())
                conn.Open()
                Using cmd As New SqliteCommand(sql, conn)
                    cmd.Parameters.Add(New SqliteParameter("@id", id))
                    Using reader As SqliteDataReader = cmd.ExecuteReader()
                        If Not reader.Read() Then Return Nothing
                        Dim values(reader.FieldCount - 1) As Object
                        reader.GetValues(values)
                        Return values
                    End Using
                End Using
            End Using
        End Function

        Function IsUnavailable(ByVal ex As Exception) As Boolean
            Return TypeOf ex Is DatabaseUnavailableException OrElse TypeOf ex Is SqliteException
        End Function
    End Module

    Friend Class DatabaseUnavailableException
        Inherits Exception

        Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

End Namespace
