Imports System.Reflection
Imports KeyboardTester.UCKey

''' <summary>
''' Each test drives a live frmKbTest with raw key messages through Send and checks what the form
''' shows.
''' </summary>
Public Class KeyTests
    <Fact>
    Sub PressAndReleaseShowTheKeyTheCodesAndTheEventLine()
        Dim form As frmKbTest = StartForm()
        Try
            ' In lParam the low word is the repeat count 1, bits 16-23 hold scan code 0x1E and bit
            ' 24 is clear. The scan label therefore shows (0x1E0001 And 0x1FF0000) >> 16 = 0x1E,
            ' padded to 0x01E.
            Send(form, frmKbTest.WM_KEYDOWN, &H41, &H1E0001)
            Assert.Equal(emStatus.Down, KeyOf(form, "31").Status)
            Assert.Equal("0x41", form.lblVKeyCode.Text)
            Assert.Equal("0x01E", form.lblKeyScanCode.Text)
            Send(form, frmKbTest.WM_KEYUP, &H41, Released Or &H1E0000)
            Assert.Equal(emStatus.Up, KeyOf(form, "31").Status)
            ' DisplayEvent prepends each entry, so the release reads before the press, and every
            ' entry keeps its trailing space.
            Assert.Equal("[ A - UP] [ A - DN] ", form.txtEvent.Text)
            ' Each extra release adds a 10-character entry, so 2 + 20 entries make 220 characters.
            ' That is over the 200 limit, so the text is cut to exactly 200.
            For i As Integer = 1 To 20
                Send(form, frmKbTest.WM_KEYUP, &H41, Released Or &H1E0000)
            Next
            Assert.Equal(200, form.txtEvent.Text.Length)
        Finally
            form.Close()
        End Try
    End Sub

    ' Each row is one branch of ProcessKeyPreview: the key it lights and how.
    <Theory>
    <InlineData(frmKbTest.WM_KEYDOWN, &H2D, &H1520001 , "75", emStatus.Down)>
    <InlineData(frmKbTest.WM_KEYDOWN, &H2D, &H520001, "99", emStatus.ExtDown)>
    <InlineData(frmKbTest.WM_KEYUP, &H2D, &HC1520001L, "75", emStatus.Up)>
    <InlineData(frmKbTest.WM_KEYUP, &H2D, &HC0520001L, "99", emStatus.Up)>
    <InlineData(frmKbTest.WM_KEYDOWN, &HD, &H11C0001, "108", emStatus.Down)>
    <InlineData(frmKbTest.WM_KEYDOWN, &HD, &H1C0001, "43", emStatus.Down)>
    <InlineData(frmKbTest.WM_KEYUP, &HD, &HC11C0001L, "108", emStatus.Up)>
    <InlineData(frmKbTest.WM_KEYDOWN, &HC, &H14C0001, "65", emStatus.Down)>
    <InlineData(frmKbTest.WM_KEYDOWN, &HC, &H4C0001, "97", emStatus.ExtDown)>
    <InlineData(frmKbTest.WM_KEYDOWN, &H11, &H11D0001, "64", emStatus.Down)>
    <InlineData(frmKbTest.WM_KEYDOWN, &H11, &H1D0001, "58", emStatus.Down)>
    <InlineData(frmKbTest.WM_KEYUP, &H11, &HC11D0001L, "64", emStatus.Up)>
    <InlineData(frmKbTest.WM_SYSKEYDOWN, &H12, &H21380001, "62", emStatus.Down)>
    <InlineData(frmKbTest.WM_SYSKEYDOWN, &H12, &H20380001, "60", emStatus.Down)>
    <InlineData(frmKbTest.WM_SYSKEYUP, &H12, &HC1380001L, "62", emStatus.Up)>
    <InlineData(frmKbTest.WM_KEYDOWN, &H10, &H360001, "57", emStatus.Down)>
    <InlineData(frmKbTest.WM_KEYDOWN, &H10, &H2A0001, "44", emStatus.Down)>
    <InlineData(frmKbTest.WM_KEYUP, &H10, &HC0360001L, "57", emStatus.Up)>
    <InlineData(frmKbTest.WM_KEYDOWN, &H2C, &H1370001, "124", emStatus.Down)>
    <InlineData(frmKbTest.WM_KEYUP, &H2C, &HC1370001L, "124", emStatus.Up)>
    Sub SharedCodesLightTheKeyThatTheFlagsName(ByVal msg As Integer, ByVal vk As Integer, ByVal lParam As Long, ByVal tag As String, ByVal status As emStatus)
        Dim form As frmKbTest = StartForm()
        Try
            ' Bit 24 picks the dedicated key: 0x1520001 lights Insert's key, while 0x520001 lights
            ' NumPad0 as ExtDown. Key-up rows also set bits 30 and 31, hence the Long literals,
            ' and the Shift rows differ only in scan code 0x36 against 0x2A.
            Send(form, msg, vk, lParam)
            Assert.Equal(status, KeyOf(form, tag).Status)
            ' A count of one shows that the shared code lit a single key and not its twin as well.
            Assert.Equal(1, NumberedKeys(form).Count(Function(k) k.Status = status))
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Sub ACodeThatNoKeyHoldsLightsAndLogsNothing()
        Dim form As frmKbTest = StartForm()
        Try
            form.chkWriteLog.Checked = True
            ' VK 7 falls to the Case Else branch, and with no control or config entry holding it,
            ' nothing is lit, listed or written.
            Send(form, frmKbTest.WM_KEYDOWN, &H7, &H10001)
            Send(form, frmKbTest.WM_KEYUP, &H7, Released Or &H10000)
            Assert.Equal("", form.txtEvent.Text)
            Assert.All(NumberedKeys(form), Sub(k) Assert.Equal(emStatus.Null, k.Status))
        Finally
            form.Close()
        End Try
        ' Because nothing was written, the Closed handler deleted the empty log.
        Assert.False(File.Exists(LogPath(form)))
    End Sub

    <Fact>
    Sub RepeatsShowTheDelayThenTheRateUntilTheKeyIsReleased()
        Dim form As frmKbTest = StartForm()
        Try
            Send(form, frmKbTest.WM_KEYDOWN, &H41, &H1E0001)
            ' The first press only records the key and the time, so the next repeat measures the
            ' delay.
            Threading.Thread.Sleep(300)
            Send(form, frmKbTest.WM_KEYDOWN, &H41, &H401E0001)
            Assert.Matches("^\d+(\.\d+)? ms$", form.lblDelayTime.Text)
            Assert.InRange(CDbl(form.lblDelayTime.Text.Split(" "c)(0)), 290, 2000)
            ' The first repeat measures only the delay, so no rate is shown yet.
            Assert.Equal("", form.lblTypematicRate.Text)
            Threading.Thread.Sleep(50)
            Send(form, frmKbTest.WM_KEYDOWN, &H41, &H401E0001)
            Threading.Thread.Sleep(50)
            Send(form, frmKbTest.WM_KEYDOWN, &H41, &H401E0001)
            ' The two later gaps of about 50 ms average to (50+50)/2 = 50, shown as 1000/50 = 20
            ' times/sec. Longer sleeps lower the rate, hence the range.
            Assert.Matches("^\d+(\.\d\d?)? times/sec$", form.lblTypematicRate.Text)
            Assert.InRange(CDbl(form.lblTypematicRate.Text.Split(" "c)(0)), 5, 21)

            Send(form, frmKbTest.WM_KEYUP, &H41, Released Or &H1E0000)
            ' The release clears LastKey and Clear empties the labels, so the next press starts a
            ' fresh delay measurement and the rate stays blank.
            form.btnClear.PerformClick()
            Send(form, frmKbTest.WM_KEYDOWN, &H41, &H1E0001)
            Send(form, frmKbTest.WM_KEYDOWN, &H41, &H401E0001)
            Assert.EndsWith(" ms", form.lblDelayTime.Text)
            Assert.Equal("", form.lblTypematicRate.Text)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Sub ClearReturnsEveryKeyToNullAndEmptiesTheLabels()
        Dim form As frmKbTest = StartForm()
        Try
            Send(form, frmKbTest.WM_KEYDOWN, &H41, &H1E0001)
            Send(form, frmKbTest.WM_KEYDOWN, &H41, &H401E0001)
            Send(form, frmKbTest.WM_KEYDOWN, &H41, &H401E0001)
            Send(form, frmKbTest.WM_KEYDOWN, &H2D, &H520001)
            ' The menu item calls btnClear_Click.
            form.ClearToolStripMenuItem.PerformClick()
            Assert.All(NumberedKeys(form), Sub(k) Assert.Equal(emStatus.Null, k.Status))
            For Each box As Control In New Control() {form.lblDelayTime, form.lblTypematicRate, form.lblVKeyCode, form.lblKeyScanCode, form.txtEvent}
                Assert.Equal("", box.Text)
            Next
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Sub ExitClosesTheWindowAndTheLog()
        Dim form As frmKbTest = StartForm()
        form.chkWriteLog.Checked = True
        Send(form, frmKbTest.WM_KEYDOWN, &H41, &H1E0001)
        form.ExitToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
        ' The Closed handler closes the writer, so the buffered line reaches the file, with the
        ' event text after the timestamp.
        Assert.EndsWith("A - DN", File.ReadAllText(LogPath(form)).Trim())
        File.Delete(LogPath(form))
    End Sub

    <Fact>
    Sub ActivationReleasesAMediaKeyThatIsNoLongerHeld()
        Dim form As frmKbTest = StartForm()
        Try
            ' VK 0xAC is Keys.BrowserHome, one of the keys the Activated handler checks; it goes
            ' through Case Else and lights tag 166 as Down.
            Send(form, frmKbTest.WM_KEYDOWN, &HAC, &H1320001)
            Dim events As String = form.txtEvent.Text
            ' The real keyboard state shows the key as not held, so the handler releases it with
            ' ShowEvent 0 and the event list stays unchanged.
            GetType(Form).GetMethod("OnActivated", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, New Object() {EventArgs.Empty})
            Assert.Equal(emStatus.Up, KeyOf(form, "166").Status)
            Assert.Equal(events, form.txtEvent.Text)
        Finally
            form.Close()
        End Try
    End Sub
End Class
