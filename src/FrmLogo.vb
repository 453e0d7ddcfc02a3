''' <summary>
''' The splash shown before the main window; it closes itself after two seconds, or on a click.
''' </summary>
Public Class FrmLogo

    Private Sub FrmLogo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProduct.Text = Application.ProductName
    End Sub

    Private Sub tmrClose_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrClose.Tick, MyBase.Click, lblProduct.Click
        tmrClose.Stop()
        Me.Close()
    End Sub

End Class
