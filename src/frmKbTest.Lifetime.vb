' Holds keyboard-test state and the form's lifecycle: controls are built on construction, and
' contained components are released on explicit disposal.
Partial Public Class frmKbTest
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Upper bound 255 gives 256 entries, indexes 0 through 255.
    ''' </summary>
    Private KeyState(255) As Byte
    Private DelayTime As Double = 0
    Private TypematicTime As Double = 0
    Private LogSpace As String = "     "
    Private BlockKeys(5) As Byte

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only on explicit disposal, not during finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
