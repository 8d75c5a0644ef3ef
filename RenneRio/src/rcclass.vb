Public Class rcclass
    'dims should be declared public, to avoid special code for properties as under. 
    Public Caption As String
    Public Description As String
    Public ReadCode As String
    Public TermID As String
    Public TermIDE As String
    Public Priority As Short
    Public Extension As String
    Public HiddenExtension As String
    Public EpisodeType As String

    ''' <summary>
    ''' The parameters do not follow field order: Rcode and Term_ID come after the extensions, so
    ''' named arguments avoid mix-ups. Omitted extensions, code and Term_ID are empty (a blank
    ''' list entry), an omitted Term_ID_E becomes "000000", and an omitted Type becomes an empty
    ''' string.
    ''' </summary>
    Public Sub New(ByVal ReadCaption As String, ByVal ReadDescription As String, ByVal RC_Priority As Short, Optional ByVal ReadExtension As String = "", Optional ByVal ReadHiddenExtension As String = "", Optional ByVal Rcode As String = "", Optional ByVal Term_ID As String = "", Optional ByVal Term_ID_E As String = "000000", Optional ByVal [Type] As String = "")

        Caption = ReadCaption
        Description = ReadDescription
        Extension = ReadExtension
        HiddenExtension = ReadHiddenExtension
        ReadCode = Rcode
        TermID = Term_ID
        TermIDE = Term_ID_E
        Priority = RC_Priority
        EpisodeType = [Type]
    End Sub

End Class
