Imports RenneRio
Imports Xunit

''' <summary>
''' The base form: its history table and the status marks of its items.
''' </summary>
Public Class FrmBlankTests

    ''' <summary>
    ''' Each test gets a fresh FrmBlank from the constructor, because xUnit builds a new instance of
    ''' the class for every test.
    ''' </summary>
    Private Blank As FrmBlank

    Public Sub New()
        ' Selecting patient 0 is the reason the opening aborts. Building the form inside Answering
        ' lets the timer close any message box it shows, so the constructor cannot hang.
        UseVision(0)
        Answering(Sub() Blank = New FrmBlank)
    End Sub

    <Fact>
    Public Sub NoPatientAbortsTheOpening()
        Assert.True(Main.AbortFlag)
        ' MainInstance points at this form even when the opening aborts.
        Assert.Same(Blank, FrmBlank.MainInstance)
    End Sub

    <Fact>
    Public Sub AddHistoryRowKeepsOneRowPerDateAndCode()
        ' The third call has the same first date and read code as this one. It adds no row and
        ' leaves this row's description and empty Value unchanged. The omitted Value argument
        ' shows up as "".
        Blank.AddHistoryRow(#3/14/2024#, #3/15/2024#, "Systolic", "142", "2469.", "2")
        Blank.AddHistoryRow(#3/14/2024#, #3/15/2024#, "Diastolic", "86", "246A.", "3", "86")
        Blank.AddHistoryRow(#3/14/2024#, #3/16/2024#, "Systolic again", "150", "2469.", "2", "150")
        ' Rows come back sorted by readcode, so "2469." comes before "246A." and sits at index 0.
        Dim Rows() As DataRow = Main.ClinicalHistory.Select("", "readcode")
        Assert.Equal(2, Rows.Length)
        Assert.Equal("Systolic", Rows(0)("ReadCodeDescription"))
        Assert.Equal("", Rows(0)("Value"))
        Assert.Equal("86", Rows(1)("Value"))
        Assert.Equal("3", Rows(1)("Priority"))
    End Sub

    <Fact>
    Public Sub ChangeStatusMarksAndBackRestores()
        Dim Rc As New RCvalue
        Dim Group As New Label
        ' This local shadows the field, so the form is reached through Me.Blank. It holds the
        ' label's starting image for the identity checks.
        Dim Blank As Image = Rc.LblStatus.Image
        Me.Blank.GetStatus(Rc, Group)
        Me.Blank.ChangeStatus("Pass", Rc, Group)
        Assert.Equal(Color.Green, Group.ForeColor)
        Assert.NotSame(Blank, Rc.LblStatus.Image)
        ' A second Pass (ValueChange fires twice when code ticks an item) is undone by one Back.
        Me.Blank.GetStatus(Rc, Group)
        Me.Blank.ChangeStatus("Pass", Rc, Group)
        Me.Blank.ChangeStatus("Back", Rc, Group)
        ' Assert.Same needs Back to put back the very image object it started with, not an equal
        ' copy.
        Assert.Same(Blank, Rc.LblStatus.Image)
        Assert.Equal(SystemColors.ControlText, Group.ForeColor)
    End Sub

    <Fact>
    Public Sub BackUndoesMarksInTurn()
        Dim Rc As New RCvalue
        Dim Group As New Label
        Blank.GetStatus(Rc, Group)
        Blank.ChangeStatus("Fail", Rc, Group)
        ' The image after Fail is captured so the Back below can be checked against this exact
        ' object.
        Dim Failed As Image = Rc.LblStatus.Image
        Blank.GetStatus(Rc, Group)
        Blank.ChangeStatus("Pass", Rc, Group)
        Blank.ChangeStatus("Back", Rc, Group)
        Assert.Same(Failed, Rc.LblStatus.Image)
        Assert.Equal(Color.Red, Group.ForeColor)
        Blank.ChangeStatus("Back", Rc, Group)
        ' After these two further Backs the group is at its default colour, so undoing never runs
        ' past the first mark into another colour.
        Blank.ChangeStatus("Back", Rc, Group)
        Assert.Equal(SystemColors.ControlText, Group.ForeColor)
    End Sub

End Class
