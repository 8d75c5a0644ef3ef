Imports RenneRio
Imports Xunit

''' <summary>
''' Main.vSubmitread: ticked items become the &lt;data&gt; elements of the Vision filing message.
''' </summary>
Public Class SubmitTests

    ''' <summary>
    ''' RCvalues and combos land in these shared collections as they are constructed, so each test
    ''' starts them empty. The counters and output strings are reset too, and the consult date is
    ''' fixed so EVENTDATE is predictable.
    ''' </summary>
    Public Sub New()
        FrmBlank.RcCollection = New List(Of RCvalue)
        FrmBlank.ComboCollection = New List(Of RcCombo)
        FrmBlank.AttachRedim = False
        Main.rcData = "" : Main.rcData2 = "" : Main.intSeq = 1 : Main.Popup = False
        Main.DateConsult = #3/14/2024#
    End Sub

    ''' <summary>
    ''' The item is never added anywhere by hand; constructing it puts it among the items
    ''' vSubmitread reads, and Value = 1 ticks it.
    ''' </summary>
    Private Shared Function Ticked(ByVal ReadCode As String, ByVal Text As String, Optional ByVal Extension As String = "") As RCvalue
        Dim Rc As New RCvalue
        Rc.ReadCode = ReadCode
        Rc.vText = Text
        Rc.Extension = Extension
        Rc.Value = 1
        Return Rc
    End Function

    ''' <summary>
    ''' The expected fragment copies the message's exact line break and 12-space indent, so any
    ''' layout change in vSubmitread breaks these asserts.
    ''' </summary>
    Private Shared Function Attribute(ByVal Name As String, ByVal Value As String) As String
        Return "<name>" & Name & "</name>" & vbCrLf & "            <value>" & Value & "</value>"
    End Function

    <Fact>
    Public Sub NumericResultFilesValueAndMeasure()
        Ticked("44TB.", "58").Units = "MEA097"
        Main.vSubmitread()
        ' A five-character read code is filed padded with "00", so "44TB." becomes "44TB.00".
        Assert.Contains("<read_code>44TB.00</read_code>", Main.rcData)
        Assert.Contains(Attribute("NUM_RESULT", "58"), Main.rcData)
        Assert.Contains(Attribute("MEASURE", "MEA097"), Main.rcData)
        Assert.Contains(Attribute("EVENTDATE", "14/03/2024"), Main.rcData)
        Assert.Contains(Attribute("PRIORITY", "2"), Main.rcData)
    End Sub

    <Fact>
    Public Sub BloodPressureFilesSystolicAndDiastolic()
        ' The extension is split at its colons into systolic, diastolic and text. The text keeps
        ' its leading space.
        Ticked("246..", "", "132:84: seated")
        Main.vSubmitread()
        Assert.Contains("<entity>BP</entity>", Main.rcData)
        Assert.Contains(Attribute("SYSTOLIC", "132"), Main.rcData)
        Assert.Contains(Attribute("DIASTOLIC", "84"), Main.rcData)
        Assert.Contains(Attribute("TEXT", " seated"), Main.rcData)
    End Sub

    <Fact>
    Public Sub AlcoholFilesDrinkerAndUnits()
        Ticked("136..", "28")
        Ticked("1361.", "")
        Main.vSubmitread()
        ' Code 136.. with "28" files DRINKER 2 immediately followed by a UNITS attribute of 28.
        ' Code 1361. files DRINKER 1 with no units.
        Assert.Contains(Attribute("DRINKER", "2") & vbCrLf & "        </attribute>" & vbCrLf & "        <attribute>" & vbCrLf & "            " & Attribute("UNITS", "28"), Main.rcData)
        Assert.Contains(Attribute("DRINKER", "1"), Main.rcData)
        ' intSeq starts at 1, so the second ticked item is numbered 2.
        Assert.Contains("<sequence>2</sequence>", Main.rcData)
    End Sub

    <Fact>
    Public Sub ReviewCodesGoToTheSecondBatch()
        Ticked("8I25.", "")
        Dim Combo As New RcCombo
        Combo.AddToList(New rcclass("Declined", "Declined", 2, "", "", "22J..", "YamXX"), "1")
        Combo.ComboBox1.SelectedIndex = 0
        ' These two codes, one ticked and one chosen in a combo, go to rcData2 and set Popup,
        ' leaving rcData empty.
        Main.vSubmitread()
        Assert.True(Main.Popup)
        Assert.Equal("", Main.rcData)
        Assert.Contains("<read_code>8I25.00</read_code>", Main.rcData2)
        Assert.Contains("<read_code>22J..00</read_code>", Main.rcData2)
    End Sub

    <Fact>
    Public Sub GetValueTakesTheFirstNumber()
        ' GetValue returns the first number in the text, skipping a leading "<". Text with no
        ' number gives -1.
        Assert.Equal(5.2D, Main.GetValue("<5.2 mmol/L"))
        Assert.Equal(12D, Main.GetValue("12"))
        Assert.Equal(-1D, Main.GetValue("none"))
    End Sub

End Class
