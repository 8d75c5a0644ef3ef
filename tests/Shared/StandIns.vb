' Shared by the test projects: the stand-in settings a test runs with, and a closer for the modal
' dialogs (message boxes) that the code under test shows.
Imports System.IO
Imports System.Reflection
Imports System.Threading

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Public Module StandIns

    ''' <summary>
    ''' The repository, four folders above tests/X.Tests/bin/Debug.
    ''' </summary>
    Public ReadOnly Repo As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
    Private Database As String

    ''' <summary>
    ''' Points the Vision stand-in at the sample database (made once from stubs/vision-db.sql) with
    ''' the given patient selected, and returns the empty file that filing appends to.
    ''' </summary>
    Public Function UseVision(Optional ByVal PatientId As Integer = 1, Optional ByVal ConsultationId As Integer = 0) As String
        If Database Is Nothing Then
            Database = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString & ".db")
            Dim Tool As New Process
            Tool.StartInfo = New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VisionDb.exe") & """ """ & Database & """ """ & Path.Combine(Repo, "stubs", "vision-db.sql") & """")
            Tool.StartInfo.UseShellExecute = False
            Tool.Start()
            Tool.WaitForExit()
        End If
        Dim Filed As String = Path.GetTempFileName
        Environment.SetEnvironmentVariable("VISION_DB", Database)
        Environment.SetEnvironmentVariable("VISION_PATIENT_ID", CStr(PatientId))
        Environment.SetEnvironmentVariable("VISION_CONSULTATION_ID", CStr(ConsultationId))
        Environment.SetEnvironmentVariable("VISION_STAFF_ID", "1")
        Environment.SetEnvironmentVariable("VISION_FILED_OUT", Filed)
        Return Filed
    End Function

    ''' <summary>
    ''' Runs the action while a timer closes each modal dialog it opens (a message box then answers
    ''' Cancel, or No where it has no Cancel); returns the titles of the dialogs closed.
    ''' </summary>
    Public Function Answering(ByVal Action As Action) As List(Of String)
        Dim Closed As New List(Of String)
        Using Closer As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler Closer.Tick, Sub()
                                        For Each Dialog As Form In Application.OpenForms
                                            If Dialog.Modal Then
                                                Closed.Add(Dialog.Text)
                                                Dialog.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            Closer.Start()
            Action()
        End Using
        Return Closed
    End Function

    ''' <summary>
    ''' Shows a template and pumps its messages until its history has loaded.
    ''' </summary>
    Public Sub ShowLoaded(ByVal Template As RenneRio.FrmBlank)
        Template.Show()
        Dim Until As Date = Now.AddSeconds(30)
        Do Until Template.FormLoaded Or Now > Until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Raises a control's protected event method, as a click of a person would.
    ''' </summary>
    Public Sub Raise(ByVal Target As Control, ByVal Method As String, ByVal Args As EventArgs)
        Target.GetType.GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, New Object() {Args})
    End Sub

    ''' <summary>
    ''' Clicks the node of the template's tree that has this key.
    ''' </summary>
    Public Sub ClickNode(ByVal Template As RenneRio.FrmBlank, ByVal Key As String)
        Dim Node As TreeNode = Template.TreeView1.Nodes.Find(Key, True)(0)
        Raise(Template.TreeView1, "OnNodeMouseClick", New TreeNodeMouseClickEventArgs(Node, MouseButtons.Left, 1, 0, 0))
    End Sub

End Module
