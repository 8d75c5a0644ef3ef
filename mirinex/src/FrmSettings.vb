Imports RenneRio
''' <summary>
''' Edits the SCI-DC user, address, password and practice that the Diabetes constructor reads from
''' HKCU\Software\Talrivik, each value name prefixed with the Windows user name (Diabetes.SCIReg).
''' </summary>
Public Class FrmSettings

    Private Sub FrmSettings_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        TxtUser.Text = Diabetes.SCIUser
        TxtUrl.Text = Diabetes.SCIUrl
        TxtPassword.Text = Diabetes.SCIPass
        TxtPractice.Text = Diabetes.SCIPractice
    End Sub

    Private Sub BtnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnOK.Click
        Dim SCIKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Talrivik")
        SCIKey.SetValue(Diabetes.SCIReg & "SCIUser", TxtUser.Text)
        SCIKey.SetValue(Diabetes.SCIReg & "SCIurl", TxtUrl.Text)
        ' The constructor passes the stored text through Main.SimpleCrypt, which undoes this.
        SCIKey.SetValue(Diabetes.SCIReg & "SCIPass", Main.SimpleCrypt(TxtPassword.Text))
        SCIKey.SetValue(Diabetes.SCIReg & "SCIPractice", TxtPractice.Text)
        SCIKey.Close()
        Diabetes.SCIUser = TxtUser.Text
        Diabetes.SCIUrl = TxtUrl.Text
        Diabetes.SCIPass = TxtPassword.Text
        Diabetes.SCIPractice = TxtPractice.Text
        Me.Close()
    End Sub

End Class
