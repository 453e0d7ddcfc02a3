''' <summary>
''' Starts the form with the shipped config and checks each of the 149 numbered keys against the
''' config entry found by matching its Tag in KeyNo, both its virtual-key code and its caption. It
''' then checks two fixed key codes, the lamp caption and the title.
''' </summary>
Public Class StartTests
    <Fact>
    Sub EveryKeyHoldsItsCodeAndCaptionAndTheTitleNamesTheVersion()
        Dim form As frmKbTest = StartForm()
        Try
            Dim keys = NumberedKeys(form).ToList()
            Assert.Equal(149, keys.Count)
            For Each key As UCKey In keys
                Dim i As Integer = Array.IndexOf(Common.ConfigG.KeyNo, CInt(key.Tag))
                Assert.Equal(Common.ConfigG.KeyVKCode(i), key.VKCode)
                Assert.Equal(Common.ConfigG.KeyDisplay(i), key.lblKey.Text)
            Next
            Assert.Equal(Windows.Forms.Keys.A, KeyOf(form, "31").VKCode)
            Assert.Equal(Windows.Forms.Keys.Separator, KeyOf(form, "108").VKCode)
            Assert.Equal("CapsLock", form.UcKeyCapsLockLed.lblKey.Text)
            Assert.Equal("KeyboardTester 1.0", form.Text)
        Finally
            form.Close()
        End Try
    End Sub
End Class
