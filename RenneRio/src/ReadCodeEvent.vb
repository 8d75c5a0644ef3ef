''' <summary>
''' One coded entry, as read from the history or made from an item for filing. Plain fields with
''' no checks.
''' </summary>
Public Class ReadCodeEvent
    Public ReadCode As String
    Public ReadCodeDescription As String
    Public ReadCodeMeaningExtension As String
    Public termid As String
    Public StartDate As Date
    Public DateRecorded As Date
    Public EndDate As Date
    Public PlannedReviewDate As Date
    Public Priority As Short
    Public Value As Double
End Class
