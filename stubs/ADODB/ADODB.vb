' Stand-in for ADODB (Microsoft ActiveX Data Objects), the outside database library that
' RenneRio's Vision.vLoadHistory uses to read Vision's clinical database. Only the members that
' code calls are here. The Vision OLE DB provider ("Provider=VisOLEDB;...") is stood in for by
' the SQLite database file that the setting VISION_DB names, read through Mono.Data.Sqlite.
Option Strict On

Imports System
Imports System.Collections.Generic
Imports Mono.Data.Sqlite

Namespace ADODB

    ''' <summary>
    ''' A connection to Vision's database. Open reads ConnectionString: only the VisOLEDB provider
    ''' is known; its Data Source and credentials are not used, the database is the SQLite file
    ''' named by the environment variable VISION_DB.
    ''' </summary>
    Public Class Connection
        Private _sqlite As SqliteConnection

        Public Property ConnectionString As String = ""

        Public Sub Open()
            If _sqlite IsNot Nothing Then
                Throw New InvalidOperationException("The connection is already open.")
            End If
            Dim provider As String = ReadProvider(ConnectionString)
            If Not String.Equals(provider, "VisOLEDB", StringComparison.OrdinalIgnoreCase) Then
                Throw New InvalidOperationException("Provider not found: '" & provider & "'.")
            End If
            Dim path As String = Environment.GetEnvironmentVariable("VISION_DB")
            If String.IsNullOrEmpty(path) Then
                Throw New InvalidOperationException("Cannot open the Vision database: the setting VISION_DB is not set.")
            End If
            If Not IO.File.Exists(path) Then
                Throw New IO.FileNotFoundException("Cannot open the Vision database: no file " & path & ".", path)
            End If
            Dim builder As New SqliteConnectionStringBuilder()
            builder.DataSource = path
            builder.FailIfMissing = True
            Dim conn As New SqliteConnection(builder.ToString())
            conn.Open()
            _sqlite = conn
        End Sub

        Public Sub Close()
            If _sqlite Is Nothing Then
                Throw New InvalidOperationException("The connection is not open.")
            End If
            _sqlite.Dispose()
            _sqlite = Nothing
        End Sub

        ''' <summary>The open SQLite connection, for Recordset.Open.</summary>
        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                If _sqlite Is Nothing Then
                    Throw New InvalidOperationException("The connection is not open.")
                End If
                Return _sqlite
            End Get
        End Property

        ''' <summary>The value of Provider in an OLE DB connection string ("" when none).</summary>
        Private Shared Function ReadProvider(ByVal text As String) As String
            For Each part As String In If(text, "").Split(";"c)
                Dim eq As Integer = part.IndexOf("="c)
                If eq > 0 AndAlso part.Substring(0, eq).Trim().Equals("Provider", StringComparison.OrdinalIgnoreCase) Then
                    Return part.Substring(eq + 1).Trim().Trim(""""c, "'"c)
                End If
            Next
            Return ""
        End Function
    End Class

    ''' <summary>
    ''' The rows of one query, read whole when opened. A recordset that has rows starts on the
    ''' first; EOF is True after the last. NULL comes back as DBNull.Value, DATETIME columns as Date.
    ''' </summary>
    Public Class Recordset
        Private _rows As List(Of Object())
        Private _columns As Dictionary(Of String, Integer)
        Private _position As Integer

        Public Sub Open(ByVal source As String, ByVal activeConnection As Connection)
            If _rows IsNot Nothing Then
                Throw New InvalidOperationException("The recordset is already open.")
            End If
            If activeConnection Is Nothing Then
                Throw New ArgumentNullException(NameOf(activeConnection))
            End If
            Dim rows As New List(Of Object())
            Dim columns As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
            Using cmd As New SqliteCommand(source, activeConnection.Sqlite)
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    For i As Integer = 0 To reader.FieldCount - 1
                        Dim name As String = reader.GetName(i)
                        If Not columns.ContainsKey(name) Then columns.Add(name, i)
                    Next
                    While reader.Read()
                        Dim values(reader.FieldCount - 1) As Object
                        reader.GetValues(values)
                        rows.Add(values)
                    End While
                End Using
            End Using
            _rows = rows
            _columns = columns
            _position = 0
        End Sub

        Public ReadOnly Property RecordCount As Integer
            Get
                Return OpenRows.Count
            End Get
        End Property

        Public ReadOnly Property EOF As Boolean
            Get
                Return _position >= OpenRows.Count
            End Get
        End Property

        Public Sub MoveFirst()
            If OpenRows.Count = 0 Then
                Throw New InvalidOperationException("Either BOF or EOF is True: the recordset has no rows.")
            End If
            _position = 0
        End Sub

        Public Sub MoveNext()
            If EOF Then
                Throw New InvalidOperationException("Either BOF or EOF is True: there is no current record.")
            End If
            _position += 1
        End Sub

        Public ReadOnly Property Fields As Fields
            Get
                Return New Fields(Me)
            End Get
        End Property

        Public Sub Close()
            If _rows Is Nothing Then
                Throw New InvalidOperationException("The recordset is not open.")
            End If
            _rows = Nothing
            _columns = Nothing
        End Sub

        Private ReadOnly Property OpenRows As List(Of Object())
            Get
                If _rows Is Nothing Then
                    Throw New InvalidOperationException("The recordset is closed.")
                End If
                Return _rows
            End Get
        End Property

        ''' <summary>The value of a column in the current row; name matched case-insensitively.</summary>
        Friend Function CurrentValue(ByVal name As String) As Object
            Dim rows As List(Of Object()) = OpenRows
            Dim index As Integer
            If name Is Nothing OrElse Not _columns.TryGetValue(name, index) Then
                Throw New IndexOutOfRangeException("Item cannot be found in the collection: '" & name & "'.")
            End If
            If _position >= rows.Count Then
                Throw New InvalidOperationException("Either BOF or EOF is True: there is no current record.")
            End If
            Dim value As Object = rows(_position)(index)
            If value Is Nothing Then Return DBNull.Value
            Return value
        End Function
    End Class

    ''' <summary>The columns of a recordset, by name: Fields("name").</summary>
    Public Class Fields
        Private ReadOnly _owner As Recordset

        Friend Sub New(ByVal owner As Recordset)
            _owner = owner
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Field
            Get
                ' Read now, so a missing column or a closed recordset fails here as in ADO.
                Return New Field(_owner.CurrentValue(name))
            End Get
        End Property
    End Class

    ''' <summary>One column of the current row.</summary>
    Public Class Field
        Private ReadOnly _value As Object

        Friend Sub New(ByVal value As Object)
            _value = value
        End Sub

        Public ReadOnly Property Value As Object
            Get
                Return _value
            End Get
        End Property
    End Class

End Namespace
