' Stand-in for Word (the host program), as the drug misuse template drives it through COM:
' CreateObject("Word.Application") and the types of Microsoft.Office.Interop.Word. Only the
' members that code calls are here. A document is an RTF file whose named bookmarks are written
' {\*\bkmkstart Name}...{\*\bkmkend Name}: Selection.GoTo selects what a bookmark holds, TypeText
' replaces the selection, Font.Bold/Color format it, Document.Save writes the
' document back to its file and PrintOut writes it to the file named by the setting
' WORD_PRINT_OUT (the stand-in's printer; nothing is printed when it is unset).
Option Strict On

Imports System.Collections.Generic
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

Namespace Microsoft.Office.Interop.Word

    Public Enum WdGoToItem
        wdGoToBookmark = -1
    End Enum

    ''' <summary>A colour as Word writes it: &amp;HBBGGRR.</summary>
    Public Enum WdColor
        wdColorBlack = 0
    End Enum

    <ProgId("Word.Application")>
    Public Class Application

        Friend ReadOnly Opened As New List(Of Document)
        Public Property Visible As Boolean
        Public Property ActivePrinter As String = ""
        Public ReadOnly Property Documents As Documents
        Public ReadOnly Property Selection As Selection

        Public Sub New()
            Documents = New Documents(Me)
            Selection = New Selection(Me)
        End Sub

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        ''' <summary>Ends the instance; open documents are closed without saving.</summary>
        Public Sub Quit()
            Opened.Clear()
        End Sub

        Friend Function Active() As Document
            If Opened.Count = 0 Then Throw New COMException("This command is not available because no document is open.")
            Return Opened(Opened.Count - 1)
        End Function

    End Class

    Public Class Documents

        Private ReadOnly Owner As Application

        Friend Sub New(ByVal Owner As Application)
            Me.Owner = Owner
        End Sub

        ''' <summary>Opens an RTF file; it becomes the active document, selected at its end.</summary>
        Public Function Open(ByVal FileName As Object) As Document
            Dim Opened As New Document(Owner, CStr(FileName))
            Owner.Opened.Add(Opened)
            Return Opened
        End Function

    End Class

    Public Class Document

        Private ReadOnly Owner As Application
        Public ReadOnly Property FullName As String
        Friend Rtf As String
        Friend SelStart, SelEnd As Integer

        Friend Sub New(ByVal Owner As Application, ByVal FileName As String)
            Me.Owner = Owner
            FullName = Path.GetFullPath(FileName)
            Rtf = File.ReadAllText(FullName, Encoding.GetEncoding(28591))
            SelStart = Math.Max(Rtf.LastIndexOf("}"c), 0)
            SelEnd = SelStart
        End Sub

        Public Sub Save()
            File.WriteAllText(FullName, Rtf, Encoding.GetEncoding(28591))
        End Sub

        ''' <summary>Writes the document to the file WORD_PRINT_OUT names.</summary>
        Public Sub PrintOut()
            Dim Printer As String = Environment.GetEnvironmentVariable("WORD_PRINT_OUT")
            If Not String.IsNullOrEmpty(Printer) Then File.WriteAllText(Printer, Rtf, Encoding.GetEncoding(28591))
        End Sub

        ''' <summary>Closes the document, saving it first when SaveChanges is True.</summary>
        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
            If SaveChanges IsNot Nothing AndAlso CBool(SaveChanges) Then Save()
            Owner.Opened.Remove(Me)
        End Sub

        ''' <summary>Puts Text in place of the selection, which then ends just after it.</summary>
        Friend Sub Replace(ByVal Text As String)
            Rtf = Rtf.Substring(0, SelStart) & Text & Rtf.Substring(SelEnd)
            SelStart += Text.Length
            SelEnd = SelStart
        End Sub

        ''' <summary>Wraps the selected text in a group with the given control words; the selection
        ''' then holds the group. An empty selection is left as it is.</summary>
        Friend Sub Format(ByVal Control As String)
            If SelEnd = SelStart Then Exit Sub
            Dim Group As String = "{" & Control & " " & Rtf.Substring(SelStart, SelEnd - SelStart) & "}"
            Rtf = Rtf.Substring(0, SelStart) & Group & Rtf.Substring(SelEnd)
            SelEnd = SelStart + Group.Length
        End Sub

        ''' <summary>The index of a colour in the colour table, adding the table or the colour when
        ''' missing (the selection moves with the text after them).</summary>
        Friend Function ColourIndex(ByVal Colour As Integer) As Integer
            Dim Entry As String = "\red" & (Colour And &HFF) & "\green" & ((Colour >> 8) And &HFF) & "\blue" & ((Colour >> 16) And &HFF)
            Dim Table As Integer = Rtf.IndexOf("{\colortbl")
            If Table < 0 Then
                Dim FontTable As Integer = Rtf.IndexOf("{\fonttbl")
                Table = If(FontTable < 0, Rtf.IndexOf("{"c) + 1, GroupEnd(FontTable))
                Insert(Table, "{\colortbl;}")
            End If
            Dim Entries() As String = Rtf.Substring(Table + 10, GroupEnd(Table) - Table - 11).Split(";"c)
            Dim Index As Integer = Array.IndexOf(Entries, Entry)
            If Index >= 0 Then Return Index
            Insert(GroupEnd(Table) - 1, Entry & ";")
            Return Entries.Length - 1
        End Function

        Private Sub Insert(ByVal At As Integer, ByVal Text As String)
            Rtf = Rtf.Insert(At, Text)
            If At <= SelStart Then SelStart += Text.Length
            If At <= SelEnd Then SelEnd += Text.Length
        End Sub

        ''' <summary>The index just after the group that opens at Start.</summary>
        Private Function GroupEnd(ByVal Start As Integer) As Integer
            Dim Depth As Integer = 0
            Dim At As Integer = Start
            Do
                Select Case Rtf(At)
                    Case "\"c : At += 1
                    Case "{"c : Depth += 1
                    Case "}"c : Depth -= 1
                End Select
                At += 1
            Loop Until Depth = 0
            Return At
        End Function

    End Class

    Public Class Selection

        Private ReadOnly Owner As Application
        Public ReadOnly Property Font As Font

        Friend Sub New(ByVal Owner As Application)
            Me.Owner = Owner
            Font = New Font(Owner)
        End Sub

        ''' <summary>Selects what the named bookmark of the active document holds.</summary>
        Public Sub [GoTo](Optional ByVal What As Object = Nothing, Optional ByVal Which As Object = Nothing, Optional ByVal Count As Object = Nothing, Optional ByVal Name As Object = Nothing)
            Dim Doc As Document = Owner.Active
            Dim Start As String = "{\*\bkmkstart " & CStr(Name) & "}"
            Dim StartAt As Integer = Doc.Rtf.IndexOf(Start)
            Dim EndAt As Integer = Doc.Rtf.IndexOf("{\*\bkmkend " & CStr(Name) & "}")
            If StartAt < 0 Or EndAt < 0 Then Throw New COMException("This bookmark does not exist.")
            Doc.SelStart = StartAt + Start.Length
            Doc.SelEnd = EndAt
        End Sub

        ''' <summary>Types the text in place of the selection.</summary>
        Public Sub TypeText(Optional ByVal Text As String = "")
            Dim Escaped As New StringBuilder
            For Each C As Char In Text
                Select Case C
                    Case "\"c, "{"c, "}"c : Escaped.Append("\"c).Append(C)
                    Case ControlChars.Lf : Escaped.Append("\par ")
                    Case ControlChars.Cr
                    Case Else
                        If AscW(C) < 128 Then Escaped.Append(C) Else Escaped.Append("\u" & (AscW(C) - If(AscW(C) > 32767, 65536, 0)) & "?")
                End Select
            Next
            Owner.Active.Replace(Escaped.ToString)
        End Sub

    End Class

    ''' <summary>The font of the selection: setting a property formats the selected text.</summary>
    Public Class Font

        Private ReadOnly Owner As Application
        Private IsBold As Boolean
        Private Colour As WdColor

        Friend Sub New(ByVal Owner As Application)
            Me.Owner = Owner
        End Sub

        Public Property Bold As Boolean
            Get
                Return IsBold
            End Get
            Set(ByVal Value As Boolean)
                IsBold = Value
                Owner.Active.Format(If(Value, "\b", "\b0"))
            End Set
        End Property

        Public Property Color As WdColor
            Get
                Return Colour
            End Get
            Set(ByVal Value As WdColor)
                Colour = Value
                Dim Doc As Document = Owner.Active
                Doc.Format("\cf" & Doc.ColourIndex(Value))
            End Set
        End Property

    End Class

End Namespace
