''' <summary>
''' One key of the on-screen keyboard, or one lock lamp. Its colour shows the last event of the
''' key it stands for.
''' </summary>
Public Class UCKey

    Public Enum emStatus
        Null
        Down
        Up
        ExtDown
        LightOn
        LightOff
    End Enum

    ''' <summary>
    ''' -1 until LoadData: no key sends it, while Keys.None is lit by the unregistered pass at the
    ''' end of a key release in frmKbTest.ProcessKeyPreview.
    ''' </summary>
    Public VKCode As Keys = -1
    Private mStatus As emStatus

    Public Property Status() As emStatus
        Get
            Return mStatus
        End Get
        Set(ByVal value As emStatus)
            mStatus = value
            Select Case value
                Case emStatus.Down
                    lblKey.BackColor = Color.Red
                Case emStatus.Up
                    lblKey.BackColor = Color.LightGreen
                Case emStatus.ExtDown
                    lblKey.BackColor = Color.Orange
                Case emStatus.LightOn
                    lblKey.BackColor = Color.Lime
                Case emStatus.LightOff
                    lblKey.BackColor = Color.DarkGreen
                Case Else
                    lblKey.BackColor = SystemColors.Control
            End Select
        End Set
    End Property

    ''' <summary>
    ''' A key whose Tag is a KeyNo of the config takes that entry's code and caption; a lamp shows
    ''' its Tag.
    ''' </summary>
    Sub LoadData()
        Dim loc As Integer = -1
        If IsNumeric(Tag) Then loc = Array.IndexOf(Common.ConfigG.KeyNo, CInt(Tag))
        If loc <> -1 Then
            VKCode = Common.ConfigG.KeyVKCode(loc)
            lblKey.Text = Common.ConfigG.KeyDisplay(loc)
        Else
            lblKey.Text = Tag
        End If
    End Sub

    ' Every key and character goes on to frmKbTest.ProcessKeyPreview: none moves the focus or
    ' opens a menu.
    Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
        Return True
    End Function

    Protected Overrides Function IsInputChar(ByVal charCode As Char) As Boolean
        Return True
    End Function

End Class
