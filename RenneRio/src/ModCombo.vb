''' <summary>
''' Holds program-wide shared values in two parallel sets. The C-prefixed set repeats the other
''' set's types but has no integer extension or type flag.
''' </summary>
Module ModCombo
    Public CmboStartDate As Date
    Public CmboPriority As Short
    Public CmboExtension As String
    Public CmboExtInt As Integer
    Public CmboNumValue As String
    Public CmboTypeFlag As Boolean
    Public CmboEpisodeType As String
    Public CCmboEpisodeType As String
    Public CCmboPriority As Short
    Public CCmboExtension As String
    Public CCmboNumValue As String
    Public CCmboStartDate As Date
End Module
