''' <summary>
''' Asks for the Vision user name and password that vLoadHistory tries when its own login fails.
''' </summary>
Public Class Settings

    Private Sub Settings_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        TxtUser.Text = Main.vUser
        TxtPassword.Text = Main.vPass
    End Sub

    Private Sub BtnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnOK.Click
        Main.vUser = TxtUser.Text
        Main.vPass = TxtPassword.Text
        Me.Close()
    End Sub

End Class
