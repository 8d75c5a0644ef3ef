' Stand-in for VISIONLOGINCOMLib, the COM login library of the Vision GP clinical system (the host
' program). RenneRio's Vision module uses it to log in and to ask the running Vision for the open
' consultation and the selected patient. Only the members that code calls are here. What Vision
' would know is read from settings (environment variables): VISION_STAFF_ID (logged-in staff id),
' VISION_PATIENT_ID (selected patient, 0 or unset = none), VISION_CONSULTATION_ID (open
' consultation, 0 or unset = none).
Option Strict On

Imports System
Imports System.Collections.Generic
Imports VVFILINGLib

Namespace VISIONLOGINCOMLib

    ''' <summary>Where Vision's window goes when it is sent a message.</summary>
    Public Enum VisionAppOrder
        VISION_APP_ORDER_TOPMOST = 1
    End Enum

    ''' <summary>A session with the running Vision.</summary>
    Public Class VisionLoginClass
        ''' <summary>Message names and the ids given for them, the same for every instance.</summary>
        Private Shared ReadOnly _messageIds As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        Private Const FirstMessageId As Integer = &HC000

        ''' <summary>Logs in as the staff member logged in to Vision: 0 when there is one
        ''' (VISION_STAFF_ID above 0), 1 when there is none.</summary>
        Public Function Login() As Integer
            Return If(VisionSettings.StaffId() > 0, 0, 1)
        End Function

        Public Function Logout() As Integer
            Return 0
        End Function

        ''' <summary>Tells Vision the id this program goes by; nothing here depends on it.</summary>
        Public Function RegisterAppId(ByVal appId As Integer) As Integer
            Return 0
        End Function

        ''' <summary>The id of a named message: the same name always gives the same id (names
        ''' compared without case); a new name gets the next free id.</summary>
        Public Function RegisterWindowMessage(ByVal messageName As String) As Integer
            If String.IsNullOrEmpty(messageName) Then Return 0
            SyncLock _messageIds
                Dim id As Integer
                If Not _messageIds.TryGetValue(messageName, id) Then
                    id = FirstMessageId + _messageIds.Count
                    _messageIds.Add(messageName, id)
                End If
                Return id
            End SyncLock
        End Function

        ''' <summary>
        ''' Sends a registered message to Vision and hands back its answer in result: for the
        ''' message whose name ends "_17" the open consultation id (VISION_CONSULTATION_ID), for
        ''' "_15" the selected patient id (VISION_PATIENT_ID). Returns 0 when answered; for any other
        ''' message 1, and result is left as it was.
        ''' </summary>
        Public Function SendMessageToApp(ByVal appId As Integer, ByVal messageId As Integer, ByVal wParam As Integer, ByVal lParam As Integer, ByRef result As Integer, ByVal order As VisionAppOrder) As Integer
            Dim name As String = MessageName(messageId)
            If name Is Nothing Then Return 1
            If name.EndsWith("_17", StringComparison.Ordinal) Then
                result = VisionSettings.ConsultationId()
                Return 0
            End If
            If name.EndsWith("_15", StringComparison.Ordinal) Then
                result = VisionSettings.PatientId()
                Return 0
            End If
            Return 1
        End Function

        Private Shared Function MessageName(ByVal messageId As Integer) As String
            SyncLock _messageIds
                For Each pair As KeyValuePair(Of String, Integer) In _messageIds
                    If pair.Value = messageId Then Return pair.Key
                Next
            End SyncLock
            Return Nothing
        End Function
    End Class

End Namespace
