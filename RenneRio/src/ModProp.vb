''' <summary>
''' Keeps values shared across the whole program: an RC-prefixed set, and a CRC-prefixed copy
''' without the integer extension, qualifier type or flag. Two standalone Short values sit alongside
''' them.
''' </summary>
Module ModProp
    Public RCStartDate As Date
    Public RCPriority As Short
    Public RCExtension As String
    Public RCExtInt As Integer
    Public RCNumValue As String
    Public RCQualValue As String
    Public RCQualType As String
    Public RCTypeFlag As Boolean
    Public RCEpisodeType As String
    Public CHKvalue As Short
    Public LabelStatus As Short
    Public CRCPriority As Short
    Public CRCExtension As String
    Public CRCNumValue As String
    Public CRCQualValue As String
    Public CRCEpisodeType As String
    Public CRCStartDate As Date

End Module
