' Drives an embedded browser through a remote login, then opens a podiatry page for the CHI number
' held in FrmBlank.p and reads a block of meta tags from it. Load builds the login and target URLs
' and starts navigation. Each DocumentCompleted does one of several things: it forwards to the
' target page after the login marker, closes the form on known error pages, fills and submits the
' login form, or parses the meta block into form-level flags and display strings, and then starts
' the timer. The timer waits until the browser's Url is Nothing, compares the parsed identity with
' FrmBlank.p, asks the user to confirm and, on Yes, sets matching Diabetes controls to 1. Parsed
' state lives in fields that are never reset, so each form instance serves a single lookup.
Imports RenneRio
''' <summary>
''' Signs in to SCI-DC in the embedded browser, opens the podiatry page for the patient selected in
''' Talrivik, reads the foot-screening meta tags, and ticks the matching Diabetes form boxes once the
''' user agrees.
''' </summary>
Public Class frmSCIDC

    ''' <summary>
    ''' Sent as the rmtSystem login field; the login-complete marker checked in DocumentCompleted
    ''' carries the same text as its content attribute.
    ''' </summary>
    Const rmtSystem As String = "Talrivik"

    Dim DocText() As String
    Dim strResult() As String
    Dim StrSearch As String
    ''' <summary>
    ''' StringFound turns on at the start marker and stays on, so every following line is collected;
    ''' MetaFound turns on at the end marker and stops the scan.
    ''' </summary>
    Dim StringFound As Boolean = False
    Dim MetaFound As Boolean = False
    ''' <summary>
    ''' Per-foot, per-test flags are only ever set to True, so more than one can end up True for the
    ''' same foot if the tag text matches several keywords.
    ''' </summary>
    Dim LPulsePresent As Boolean = False
    Dim LPulseAbsent As Boolean = False
    Dim LPulseAmputee As Boolean = False
    Dim RPulsePresent As Boolean = False
    Dim RPulseAbsent As Boolean = False
    Dim RPulseAmputee As Boolean = False
    Dim LSensPresent As Boolean = False
    Dim LSensAbsent As Boolean = False
    Dim LSensAmputee As Boolean = False
    Dim RSensPresent As Boolean = False
    Dim RSensAbsent As Boolean = False
    Dim RSensAmputee As Boolean = False
    ''' <summary>
    ''' Set from the risk status tag alongside the RiskStatus display text.
    ''' </summary>
    Dim StatusLow As Boolean = False
    Dim StatusMed As Boolean = False
    Dim StatusHigh As Boolean = False
    Dim StatusFootDisease As Boolean = False
    ''' <summary>
    ''' True if any pulse or sensation value was amputee; it switches Result to the variant carrying
    ''' the note.
    ''' </summary>
    Dim Amputee As Boolean = False
    Dim MetaTag As String = ""
    ''' <summary>
    ''' Default texts stay in the summary when no matching tag is found.
    ''' </summary>
    Dim PpulseRight As String = "Right Foot Pulses - No data found"
    Dim PpulseLeft As String = "Left Foot Pulses - No data found"
    Dim SensLeft As String = "Left Foot Sensation - No data found"
    Dim SensRight As String = "Right Foot Sensation - No data found"
    Dim RiskStatus As String = "Risk Status - No data found"
    ''' <summary>
    ''' Built after parsing and shown in the confirmation box raised by the timer.
    ''' </summary>
    Dim Result As String = ""
    ''' <summary>
    ''' Identity values read from the page, compared with FrmBlank.p once the timer fires.
    ''' </summary>
    Dim FinalCHI As Double
    Dim FinalDOB As Date
    Dim FinalForename As String = ""
    Dim FinalSurname As String = ""


    Private sci_user As String
    Private sci_pass As String
    Private sci_url As String
    Private sci_chi As String
    Private sci_finalURL As String
    Private sci_loginURL As String

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' InStr returns the match position, and any nonzero position counts as True, so this
        ' branch runs when the page contains the login-complete marker.
        If InStr(WebBrowser1.DocumentText, "<meta name=""Login Complete"" content=""Talrivik"">") Then
            WebBrowser1.Navigate(sci_finalURL)
        Else
            ' A login page with again=1 means the submitted credentials were rejected; the
            ' auto-fill branch below excludes again=1, so a rejected login is not resubmitted.
            If InStr(WebBrowser1.Document.Url.LocalPath.ToLower, "/login.asp") > 0 And InStr(WebBrowser1.Document.Url.Query.ToLower, "again=1") > 0 Then
                MsgBox("We have been unable to connect you automatically to SCI-DC" & ControlChars.CrLf & "Your password saved in Talrivik may be incorrect." & ControlChars.CrLf & _
                       "NOTE: If you change your password in SCI-DC you will also have to change your password in Talrivik")
                Me.Close()
            End If
            ' Reaching preform.asp means the patient record could not be opened.
            If InStr(WebBrowser1.Document.Url.LocalPath.ToLower, "/preform.asp") Then
                MsgBox("We have been unable to connect to the patients record on SCI-DC" & ControlChars.CrLf & ControlChars.CrLf & _
                       "Please check that you have access")
                Me.Close()
            End If
            If InStr(WebBrowser1.Document.Url.LocalPath.ToLower, "/expiry.asp") Then
                MsgBox("We have been unable to connect you automatically to SCI-DC" & ControlChars.CrLf & "Your password may have expired, please login normally to correct." & ControlChars.CrLf & _
                       "NOTE: If you change your password in SCI-DC you will also have to change your password in Talrivik")
                Me.Close()
            End If
            If InStr(WebBrowser1.Document.Url.LocalPath.ToLower, "/loginerror.asp") Then
                MsgBox("We have been unable to connect you automatically to SCI-DC" & ControlChars.CrLf & "Your password may have expired or you may not have access to this practice, please login normally to correct." & ControlChars.CrLf & _
                       "NOTE: If you change your password in SCI-DC you will also have to change your password in Talrivik")
                Me.Close()
            End If
            ' Fills the login form fields by name and clicks submit1; the next DocumentCompleted
            ' then sees either the login marker or one of the error pages.
            If InStr(WebBrowser1.Document.Url.LocalPath.ToLower, "/login.asp") > 0 And InStr(WebBrowser1.Document.Url.Query.ToLower, "again=1") = 0 Then
                With WebBrowser1.Document
                    .All("UserID").InnerText = Diabetes.SCIUser
                    .All("Pass").InnerText = Diabetes.SCIPass
                    .All("rmtPracticeID").InnerText = Diabetes.SCIPractice
                    .All("rmtSystem").InnerText = rmtSystem
                    .All("rmtSystemHost").InnerText = "Vision"
                    .GetElementById("submit1").InvokeMember("click")
                End With
            End If
            If InStr(WebBrowser1.DocumentText, "<!-- META TAGS -->") Then
                Dim i As Integer
                ' Splitting on line feed leaves any carriage return at the end of each line, which
                ' does not affect the Contains tests.
                DocText = Split(WebBrowser1.DocumentText, Chr(10))
                ' MetaTag accumulates every line from the start marker through the end marker,
                ' joined without separators.
                For Each StrSearch In DocText
                    If MetaFound = False Then
                        If StrSearch.Contains("<!-- META TAGS -->") Then StringFound = True
                        If StringFound = True Then MetaTag = (MetaTag & StrSearch)
                        If StrSearch.Contains("<!-- END META TAGS -->") Then MetaFound = True
                    End If
                    If MetaFound = True Then Exit For
                Next
                If MetaFound Then
                    ' Splitting on ">" yields one piece per tag with its attributes inside, so
                    ' each keyword test below looks at a single tag.
                    strResult = Split(MetaTag, ">")
                    ' Within one group the later keyword test overwrites the display text. For
                    ' example, a piece containing both "present" and "amputee" shows Amputee, but
                    ' both flags become True.
                    For i = 0 To UBound(strResult)
                        If strResult(i).ToLower.Contains("peripheral pulses right") Then
                            If strResult(i).ToLower.Contains("present") Then PpulseRight = "Right Foot Pulses - Present" : RPulsePresent = True
                            If strResult(i).ToLower.Contains("absent") Then PpulseRight = "Right Foot Pulses - Absent" : RPulseAbsent = True
                            If strResult(i).ToLower.Contains("amputee") Then PpulseRight = "Right Foot Pulses - Amputee" : RPulseAmputee = True : Amputee = True
                        End If
                        If strResult(i).ToLower.Contains("peripheral pulses left") Then
                            If strResult(i).ToLower.Contains("present") Then PpulseLeft = "Left Foot Pulses - Present" : LPulsePresent = True
                            If strResult(i).ToLower.Contains("absent") Then PpulseLeft = "Left Foot Pulses - Absent" : LPulseAbsent = True
                            If strResult(i).ToLower.Contains("amputee") Then PpulseLeft = "Left Foot Pulses - Amputee" : LPulseAmputee = True : Amputee = True
                        End If
                        If strResult(i).ToLower.Contains("sensation left") Then
                            If strResult(i).ToLower.Contains("present") Then SensLeft = "Left Foot Sensation - Present" : LSensPresent = True
                            If strResult(i).ToLower.Contains("absent") Then SensLeft = "Left Foot Sensation - Absent" : LSensAbsent = True
                            If strResult(i).ToLower.Contains("amputee") Then SensLeft = "Left Foot Sensation - Amputee" : LSensAmputee = True : Amputee = True
                        End If
                        If strResult(i).ToLower.Contains("sensation right") Then
                            If strResult(i).ToLower.Contains("present") Then SensRight = "Right Foot Sensation - Present" : RSensPresent = True
                            If strResult(i).ToLower.Contains("absent") Then SensRight = "Right Foot Sensation - Absent" : RSensAbsent = True
                            If strResult(i).ToLower.Contains("amputee") Then SensRight = "Right Foot Sensation - Amputee" : RSensAmputee = True : Amputee = True
                        End If
                        ' Keywords are tested in the order low, moderate, high, active foot
                        ' disease, and the last match sets RiskStatus.
                        If strResult(i).ToLower.Contains("risk status") Then
                            If strResult(i).ToLower.Contains("low") Then RiskStatus = "Risk Status - Low" : StatusLow = True
                            If strResult(i).ToLower.Contains("moderate") Then RiskStatus = "Risk Status - Moderate" : StatusMed = True
                            If strResult(i).ToLower.Contains("high") Then RiskStatus = "Risk Status - High" : StatusHigh = True
                            If strResult(i).ToLower.Contains("active foot disease") Then RiskStatus = "Risk Status - Active Foot Disease" : StatusFootDisease = True
                        End If

                        ' For the piece <meta name="chi" content="123", splitting on quotes gives
                        ' "<meta name=", "chi", " content=", "123", "", so index 3 is the content
                        ' value; the same layout is assumed for surname, forename and date of
                        ' birth.
                        If strResult(i).ToLower.Contains("name=""chi""") Then
                            Dim CHIarray() As String
                            CHIarray = Split(strResult(i), """")

                            FinalCHI = CHIarray(3)
                        End If

                        If strResult(i).ToLower.Contains("surname") Then
                            Dim surnameRay() As String
                            surnameRay = Split(strResult(i), """")
                            FinalSurname = surnameRay(3)
                        End If

                        If strResult(i).ToLower.Contains("fname1") Then
                            Dim forenameray() As String
                            forenameray = Split(strResult(i), """")
                            ' Only the first character of the forename is kept, matching the
                            ' first-letter comparison in the timer.
                            FinalForename = forenameray(3).Substring(0, 1)
                        End If

                        ' Any tag whose lowercased text contains "dob" is treated as the date of
                        ' birth, and its content is converted to Date on assignment.
                        If strResult(i).ToLower.Contains("dob") Then
                            Dim DOBray() As String
                            DOBray = Split(strResult(i), """")
                            FinalDOB = DOBray(3)
                        End If

                    Next

                    ' Both variants carry the same five lines; the amputee variant adds a note
                    ' because the Yes branch writes only present and absent results.
                    If Amputee = False Then
                        Result = PpulseRight & ControlChars.CrLf & PpulseLeft & ControlChars.CrLf & SensRight & ControlChars.CrLf & SensLeft & ControlChars.CrLf & RiskStatus
                    Else
                        Result = PpulseRight & ControlChars.CrLf & PpulseLeft & ControlChars.CrLf & SensRight & ControlChars.CrLf & SensLeft & ControlChars.CrLf & RiskStatus & ControlChars.CrLf & ControlChars.CrLf & _
                                "Note: To avoid unnecessary multiple entries," & ControlChars.CrLf & "'Amputee' results will not be passed across to TalriVik."
                    End If

                End If

            End If

            ' Reached for every completed page other than the one carrying the login marker, so
            ' the timer runs from the first login page onwards.
            mytimer.Start()
        End If
    End Sub


    ''' <summary>
    ''' A 100 ms timer polls until the browser reports no Url before any dialog is shown.
    ''' </summary>
    Private WithEvents mytimer As New Windows.Forms.Timer
    Private Sub mytimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles mytimer.Tick
        ' Ticks while Url is set do nothing, and the timer keeps running.
        If WebBrowser1.Url Is Nothing Then
            Me.WebBrowser1.Hide()

            mytimer.Stop()

            If MetaFound Then
                With RenneRio.FrmBlank.p
                    Dim chimatch, DOBmatch, forenamematch, surNamematch As Boolean

                    DOBmatch = False
                    chimatch = False
                    forenamematch = False
                    surNamematch = False

                    Dim Title As String = ""
                    Dim strCHI As String = ""
                    Dim name As String = ""
                    Dim resultString As String = ""


                    ' Date of birth and CHI number must be exactly equal; FinalCHI is a Double, so
                    ' leading zeros in the page value do not matter.
                    If FinalDOB = .DateOfBirth Then DOBmatch = True
                    If FinalCHI = .CHINumber Then chimatch = True

                    ' The forename is matched on its first letter only and the surname in full,
                    ' both ignoring case.
                    If FinalForename.ToLower = .Forename.ToLower.Substring(0, 1) Then forenamematch = True
                    If FinalSurname.ToLower = .Surname.ToLower Then surNamematch = True

                    ' Title carries the date-of-birth text with a mismatch suffix when needed;
                    ' strCHI and name follow the same pattern.
                    If Not DOBmatch Then Title = FinalDOB & " - Does not match patient selected in clinical system" Else Title = FinalDOB

                    If Not chimatch Then strCHI = FinalCHI & " - Does not match patient selected in clinical system" Else strCHI = FinalCHI

                    If Not forenamematch Or Not surNamematch Then name = FinalForename & ". " & FinalSurname & " - Does not match patient selected in clinical system" Else name = FinalForename & ". " & FinalSurname


                    ' The heading says matched only when all four comparisons succeed, but the
                    ' user is asked to confirm in either case.
                    If DOBmatch = True And chimatch = True And forenamematch = True And surNamematch = True Then
                        resultString = "Patient details successfully matched:" & ControlChars.CrLf & ControlChars.CrLf & _
                                        "Name: " & name & ControlChars.CrLf & "D.O.B: " & Title & ControlChars.CrLf & "CHI No: " & strCHI
                    Else
                        resultString = "PATIENT DETAILS NOT MATCHED:" & ControlChars.CrLf & ControlChars.CrLf & _
                                        "Name: " & name & ControlChars.CrLf & "D.O.B: " & Title & ControlChars.CrLf & "CHI No: " & strCHI
                    End If


                    Dim ans As MsgBoxResult
                    ' DefaultButton2 makes No the default, so pressing Enter does not transfer
                    ' results.
                    ans = MsgBox(resultString & ControlChars.CrLf & ControlChars.CrLf & Result & ControlChars.CrLf & ControlChars.CrLf & "Do you wish to pass these results across to TalriVik?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Foot Screening")


                    ' Only present and absent results set a Diabetes control to 1; amputee and
                    ' risk status results are never written, and no control is cleared.
                    If ans = MsgBoxResult.Yes Then
                        If LPulseAbsent Then Diabetes.RCLPAbsent.Value = 1
                        If LPulsePresent Then Diabetes.RCLPPresent.Value = 1
                        If RPulseAbsent Then Diabetes.RCRPAbsent.Value = 1
                        If RPulsePresent Then Diabetes.RCRPPresent.Value = 1
                        If LSensAbsent Then Diabetes.RCLSAbnormal.Value = 1
                        If LSensPresent Then Diabetes.RCLSNormal.Value = 1
                        If RSensAbsent Then Diabetes.RCRSAbnormal.Value = 1
                        If RSensPresent Then Diabetes.RCRSNormal.Value = 1
                    End If

                End With

            Else
                MsgBox("No foot screening data relevant to TalriVik was found.")
            End If

            Me.Close()
        End If

    End Sub

    Private Sub frmSCIDC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' PadLeft builds the ten-character id, e.g. 123456789 becomes 0123456789.
        sci_chi = FrmBlank.p.CHINumber.ToString.PadLeft(10, "0")

        sci_loginURL = Diabetes.SCIUrl & "/login.asp"
        ' The target URL is stored here and used only after the page with the login marker
        ' completes.
        sci_finalURL = Diabetes.SCIUrl & "/scidc/forms/podiatry.asp?patid=" & sci_chi & " &hospid=CHI"

        WebBrowser1.Navigate(sci_loginURL)

        ' The interval is set here, but the timer does not start until DocumentCompleted calls
        ' Start.
        mytimer.Interval = 100
    End Sub

End Class
