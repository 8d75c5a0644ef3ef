' Opens a fixed guidance document in the user's browser when one of four link labels on the form
' is clicked. Each handler builds a ProcessStartInfo whose executable is the path returned by
' GetDefaultBrowser and whose argument is the document address. It starts that process, waits for
' it to become idle, then passes its main window handle to SetForegroundWindow. Any exception
' inside the Try is caught and discarded, so a failed launch leaves the form unchanged.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.Compatibility.VB6

Partial Public Class Drugmisuse
    Inherits RenneRio.FrmBlank

#Region "Form Events"
    Private Sub LinkGPMonitoring_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkGPMonitoring.LinkClicked
        Dim oProc As New System.Diagnostics.Process
        ' GetDefaultBrowser runs before the Try, so an exception it raises is not caught by this
        ' handler.
        Dim oInfo As New System.Diagnostics.ProcessStartInfo(GetDefaultBrowser())
        oInfo.WindowStyle = ProcessWindowStyle.Normal
        Try
            oInfo.Arguments = "http://www.refhelp.scot.nhs.uk/index.php?option=com_content&view=article&id=930:referral-and-re-referral-of-patients-with-hepatitis-c&catid=87&Itemid=1415"
            oProc.StartInfo = oInfo
            oProc.Start()
            ' WaitForInputIdle throws if the started process has no message loop or has already
            ' exited, for example when the browser hands the address to an instance that is
            ' already running; the catch then skips the foreground step.
            oProc.WaitForInputIdle()
            SetForegroundWindow(oProc.MainWindowHandle)
        Catch ex As Exception

        Finally
            ' Dispose releases only this Process object's resources; the browser window stays
            ' open.
            oProc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The steps match the handler above; only the document argument differs.
    ''' </summary>
    Private Sub LinkMethPrescribing_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkMethPrescribing.LinkClicked
        Dim oProc As New System.Diagnostics.Process
        Dim oInfo As New System.Diagnostics.ProcessStartInfo(GetDefaultBrowser())
        oInfo.WindowStyle = ProcessWindowStyle.Normal
        Try
            oInfo.Arguments = "http://www.clinicaldocs.example/documentation/methadone_prescribing.pdf"
            oProc.StartInfo = oInfo
            oProc.Start()
            oProc.WaitForInputIdle()
            SetForegroundWindow(oProc.MainWindowHandle)
        Catch ex As Exception

        Finally
            oProc.Dispose()
        End Try
    End Sub
    Private Sub LinkBBVPrevention_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkBBVPrevention.LinkClicked
        Dim oProc As New System.Diagnostics.Process
        Dim oInfo As New System.Diagnostics.ProcessStartInfo(GetDefaultBrowser())
        oInfo.WindowStyle = ProcessWindowStyle.Normal
        Try
            oInfo.Arguments = "http://www.clinicaldocs.example/documentation/BBV_Prevention_Card.pdf"
            oProc.StartInfo = oInfo
            oProc.Start()
            oProc.WaitForInputIdle()
            SetForegroundWindow(oProc.MainWindowHandle)
        Catch ex As Exception

        Finally
            oProc.Dispose()
        End Try
    End Sub
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dim oProc As New System.Diagnostics.Process
        Dim oInfo As New System.Diagnostics.ProcessStartInfo(GetDefaultBrowser())
        oInfo.WindowStyle = ProcessWindowStyle.Normal
        Try
            oInfo.Arguments = "http://www.clinicaldocs.example/documentation/Drink_Drugs_Kids_Leaflet.pdf"
            oProc.StartInfo = oInfo
            oProc.Start()
            oProc.WaitForInputIdle()
            SetForegroundWindow(oProc.MainWindowHandle)
        Catch ex As Exception

        Finally
            ' This disposal runs whether or not Start succeeded.
            oProc.Dispose()
        End Try
    End Sub
#End Region

End Class
