Imports Microsoft.Win32

' The registry is a temporary folder (MONO_REGISTRY_PATH in the test command).
Public Class LicenceTests
    ''' <summary>
    ''' Creates the key when it is absent, so a test can read it before anything was stored; each
    ''' call returns a new handle.
    ''' </summary>
    Private Shared Function ProductKey() As RegistryKey
        Return Registry.LocalMachine.CreateSubKey("SOFTWARE\" & Application.CompanyName & "\" & Application.ProductName)
    End Function

    <Fact>
    Sub RegisterCheckRefusesWhenNothingOrAKeyThatDoesNotMatchIsStored()
        ' The registry folder starts empty, so this is the case where nothing is stored.
        Assert.False(RegisterCheck())
        Using key As RegistryKey = ProductKey()
            ' The refusal must not have written anything under the key.
            Assert.Empty(key.GetValueNames())
            key.SetValue("UserName", "Someone")
            ' Stores a user name and an encrypted key that RegisterCheck is expected to refuse.
            key.SetValue("RegKey", Security.Encrypt("0123ABCD" & Date.Today.ToShortDateString()))
        End Using
        Try
            Assert.False(RegisterCheck())
        Finally
            ' RegisterCheck closes Registry.LocalMachine, and Mono with it every key opened before.
            Using key As RegistryKey = ProductKey()
                key.DeleteValue("UserName")
                key.DeleteValue("RegKey")
            End Using
        End Try
    End Sub

    <Fact>
    Sub RegisterValidateRefusesAWrongKeyAndStoresNothing()
        ' A wrong key must return False, and the check below confirms it also left no values
        ' behind.
        Assert.False(RegisterValidate("Someone", "0123ABCD"))
        Using key As RegistryKey = ProductKey()
            Assert.Empty(key.GetValueNames())
        End Using
    End Sub

    <Fact>
    Sub TheAboutBoxShowsTheRefusalOfAnEmptyNameAndKey()
        Using about As New FrmAbout
            about.Show()
            Assert.Equal("KeyboardTester 1.0.0", about.lblProduct.Text)
            ' Both the name and key boxes are still empty when Register is clicked.
            about.btnRegister.PerformClick()
            Assert.Contains("not valid", about.lblRegister.Text)
            ' After the refusal, txtKey is still shown.
            Assert.True(about.txtKey.Visible)
        End Using
        Using key As RegistryKey = ProductKey()
            Assert.Empty(key.GetValueNames())
        End Using
    End Sub
End Class
