Imports RenneRio
Imports Xunit

''' <summary>
''' The "i" button of a coded list: its pop-up lists the code's history and hands back the text typed,
''' in the room its hidden text leaves.
''' </summary>
Public Class PopUpTests

    <Fact>
    Public Sub ComboPopUpListsHistoryAndReturnsTheText()
        Dim Blank As FrmBlank = Nothing
        UseVision(0)
        ' The form is needed because AddHistoryRow puts the row into Main.ClinicalHistory, which
        ' the pop-up lists for the combo's code.
        Answering(Sub() Blank = New FrmBlank)
        Blank.AddHistoryRow(#3/14/2024#, #3/14/2024#, "Proteinuria", "2+ on dipstick", "4678.", "2")
        Dim Combo As New RcCombo
        ' The 990-character argument is the hidden text. With that taken, the pop-up's text box is
        ' capped at a MaxLength of 10.
        Combo.AddToList(New rcclass("Proteinuria", "Proteinuria", 2, "", New String("x"c, 990), "4678.", "00djY"), "1")
        Combo.ComboBox1.SelectedIndex = 0
        Dim Listed As String = "", Room As Integer, Shown As Date
        ' ShowDialog blocks the click, so this timer does the typing instead. Each tick finds the
        ' first modal form, records its date, sets a new one, reads the first history line, types
        ' into Text1 and presses OK.
        Using Typist As New Timer With {.Interval = 100}
            AddHandler Typist.Tick, Sub()
                                        For Each Dialog As Form In Application.OpenForms
                                            If Dialog.Modal Then
                                                Dim Picker As DateTimePicker = CType(Dialog.Controls.Find("DTPicker1", True)(0), DateTimePicker)
                                                Shown = Picker.Value.Date
                                                Picker.Value = #3/1/2026#
                                                Listed = CStr(CType(Dialog.Controls.Find("LstHistory", True)(0), ListBox).Items(0))
                                                Dim Text1 As TextBox = CType(Dialog.Controls.Find("Text1", True)(0), TextBox)
                                                Text1.Text = "checked"
                                                Room = Text1.MaxLength
                                                CType(Dialog.Controls.Find("BtnOK", True)(0), Button).PerformClick()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            Typist.Start()
            ' Each PerformClick returns only after the timer has closed that dialog. The second
            ' opening's recorded date is therefore the one set during the first.
            Combo.BtnInfo.PerformClick()
            Combo.BtnInfo.PerformClick()
        End Using
        ' The second opening shows the date chosen in the first.
        Assert.Equal(#3/1/2026#, Shown)
        ' A history line is the row's date as dd/MM/yyyy, " - ", then its extension.
        Assert.Equal("14/03/2024 - 2+ on dipstick", Listed)
        Assert.Equal(10, Room)
        Assert.Equal("checked", Combo.Extension)
    End Sub

End Class
