' Set-up tool for the Vision stand-in (not part of any stand-in): builds the stand-in database
' of the Vision GP clinical system from stubs/vision-db.sql, and registers the browser stand-in
' (stubs/browser.sh) as the system's web browser in the Mono registry. stubs/start.sh runs it.
'   mono VisionDb.exe <database-file> <sql-script>    creates the database file (it must not exist)
'   mono VisionDb.exe --register-browser <command>     e.g. "/path/stubs/browser.sh" "%1"
Option Strict On

Imports System
Imports System.IO
Imports Microsoft.Win32
Imports Mono.Data.Sqlite

Namespace VisionDb

    Module Program
        Function Main(ByVal args As String()) As Integer
            Try
                If args.Length = 2 AndAlso args(0) = "--register-browser" Then
                    RegisterBrowser(args(1))
                    Return 0
                End If
                If args.Length = 2 AndAlso Not args(0).StartsWith("-", StringComparison.Ordinal) Then
                    CreateDatabase(args(0), args(1))
                    Return 0
                End If
                Console.Error.WriteLine("usage: VisionDb.exe <database-file> <sql-script>")
                Console.Error.WriteLine("       VisionDb.exe --register-browser <command>")
                Return 2
            Catch ex As Exception
                Console.Error.WriteLine("VisionDb: " & ex.Message)
                Return 1
            End Try
        End Function

        ''' <summary>Runs the script into a new file beside the target, then moves it into place,
        ''' so a failed run leaves no half-made database.</summary>
        Sub CreateDatabase(ByVal databasePath As String, ByVal scriptPath As String)
            If File.Exists(databasePath) Then Throw New IOException(databasePath & " already exists.")
            Dim script As String = File.ReadAllText(scriptPath)
            Dim full As String = Path.GetFullPath(databasePath)
            Directory.CreateDirectory(Path.GetDirectoryName(full))
            Dim temporary As String = full & ".new"
            If File.Exists(temporary) Then File.Delete(temporary)
            Try
                Using conn As New SqliteConnection("Data Source=" & temporary)
                    conn.Open()
                    Using tx As SqliteTransaction = conn.BeginTransaction()
                        Using cmd As New SqliteCommand(script, conn, tx)
                            cmd.ExecuteNonQuery()
                        End Using
                        tx.Commit()
                    End Using
                End Using
                File.Move(temporary, full)
            Finally
                If File.Exists(temporary) Then File.Delete(temporary)
            End Try
        End Sub

        ''' <summary>Sets the default value of HKEY_CLASSES_ROOT\http\shell\open\command.</summary>
        Sub RegisterBrowser(ByVal command As String)
            Using key As RegistryKey = Registry.ClassesRoot.CreateSubKey("http\shell\open\command")
                key.SetValue("", command)
            End Using
        End Sub
    End Module

End Namespace
