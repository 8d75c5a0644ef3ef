Imports RenneRio
Imports Xunit

Public Class SubmitTests

    Private Shared Function Ticked(ByVal ReadCode As String, ByVal Text As String, Optional ByVal Extension As String = "") As RCvalue
        Dim Rc As New RCvalue
        Rc.ReadCode = ReadCode
        Rc.HiddenExt = ""
        Rc.vText = Text
        Rc.Extension = Extension
        Rc.Value = 1
        Return Rc
    End Function

    <Fact>
    Public Sub BloodPressureFilesSystolicAndDiastolic()
        FrmBlank.RcCollection = New List(Of RCvalue)
        FrmBlank.ComboCollection = New List(Of RcCombo)
        Main.rcData = "" : Main.rcData2 = "" : Main.intSeq = 1
        Ticked("246..", "", "132:84: seated")
        Main.vSubmitread()
        Assert.Contains("<entity>BP</entity>", Main.rcData)
        Assert.Contains("<name>SYSTOLIC</name>" & vbCrLf & "            <value>132</value>", Main.rcData)
        Assert.Contains("<name>DIASTOLIC</name>" & vbCrLf & "            <value>84</value>", Main.rcData)
    End Sub

End Class
