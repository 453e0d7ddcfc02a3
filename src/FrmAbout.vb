''' <summary>
''' Help > About: the product, its version and copyright, and the registration.
''' </summary>
Public Class FrmAbout

    Private Sub FrmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProduct.Text = Application.ProductName & " " & Application.ProductVersion
        ' RegisterCheck decides on each load whether the entry fields are hidden and the label
        ' names UserName.
        If RegisterCheck() Then ShowRegistered()
    End Sub

    Private Sub ShowRegistered()
        lblRegister.Text = "Registered to " & UserName
        lblUserName.Visible = False
        txtUserName.Visible = False
        lblKey.Visible = False
        txtKey.Visible = False
        btnRegister.Visible = False
    End Sub

    Private Sub btnRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        If RegisterValidate(txtUserName.Text, txtKey.Text) Then
            ShowRegistered()
            ' ShowRegistered must run first, because it sets the label text that this note is
            ' appended to. The main form reads its registration only when it loads, which is why a
            ' restart is asked for.
            lblRegister.Text &= ". The program is registered: restart it to use it."
        Else
            ' The entry fields stay visible, so another key can be tried.
            lblRegister.Text = "The registration key is not valid. Nothing was registered."
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
