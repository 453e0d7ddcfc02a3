Imports System.Reflection

' The forms share one X display and the log folder: no two tests run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts frmKbTest as Common.main does and feeds it Windows key messages.
''' </summary>
Module TestForm
    Public Const Released As Long = &HC0000001L

    ''' <summary>The shipped config loaded, the form shown; FrmLogo closes by itself.</summary>
    Function StartForm() As frmKbTest
        Common.ConfigG.Load("FlexMatrixTesterConfig.xml")
        Dim form As New frmKbTest
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>A key message with the scan code in bits 16-23 of lParam and flags above it.</summary>
    Sub Send(ByVal form As frmKbTest, ByVal msg As Integer, ByVal vk As Integer, ByVal lParam As Long)
        Dim m As Message = Message.Create(form.Handle, msg, New IntPtr(vk), New IntPtr(lParam))
        GetType(frmKbTest).GetMethod("ProcessKeyPreview", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, New Object() {m})
    End Sub

    ''' <summary>The on-screen keys with a numeric Tag: all but the three lamps.</summary>
    Function NumberedKeys(ByVal form As frmKbTest) As IEnumerable(Of UCKey)
        Return form.panKeyboard.Controls.OfType(Of UCKey)().Where(Function(k) IsNumeric(k.Tag))
    End Function

    Function KeyOf(ByVal form As frmKbTest, ByVal tag As String) As UCKey
        Return NumberedKeys(form).Single(Function(k) CStr(k.Tag) = tag)
    End Function

    Function LogPath(ByVal form As frmKbTest) As String
        Return Path.Combine(Application.StartupPath, "output", form.LogName)
    End Function
End Module
