Imports KeyboardTester.UCKey

Public Class LogTests
    <Fact>
    Sub TheLogHoldsTheEventsWrittenWhileLoggingIsOn()
        Dim form As frmKbTest = StartForm()
        Try
            ' The menu item and the check box stay in step both ways: clicking the item checks the
            ' box, and unchecking the box clears the item.
            form.WriteToLogFileToolStripMenuItem.PerformClick()
            Assert.True(form.chkWriteLog.Checked)
            ' Key A, with scan code 0x1E in bits 16-23 and repeat count 1 in the low word.
            Send(form, frmKbTest.WM_KEYDOWN, &H41, &H1E0001)
            form.chkWriteLog.Checked = False
            Assert.False(form.WriteToLogFileToolStripMenuItem.Checked)
            ' Logging is off by now, so this B press must not reach the file.
            Send(form, frmKbTest.WM_KEYDOWN, &H42, &H300001)
        Finally
            form.Close()
        End Try
        Dim lines As String() = File.ReadAllLines(LogPath(form))
        File.Delete(LogPath(form))
        ' Only the A press was logged.
        Assert.Equal(1, lines.Length)
        Assert.Matches("^\S.* {5}A - DN$", lines(0))
        ' The tail "     A - DN" is 11 characters (5 spaces plus 6), so what is left must be the
        ' timestamp.
        Assert.True(Date.TryParse(lines(0).Substring(0, lines(0).Length - 11), Nothing))
    End Sub

    <Fact>
    Sub ASessionThatLoggedNothingLeavesNoFile()
        Dim form As frmKbTest = StartForm()
        ' Logging was never switched on, so this press writes nothing.
        Send(form, frmKbTest.WM_KEYDOWN, &H41, &H1E0001)
        form.Close()
        Assert.False(File.Exists(LogPath(form)))
    End Sub

    ' Needs the X server's keyboard: xdotool toggles Caps Lock, which GetKeyboardState reads.
    <Fact>
    Sub TheCapsLockLampFollowsTheKeyboardAndKeepsItsStateOnKeyRelease()
        Dim form As frmKbTest = StartForm()
        Try
            Assert.Equal(emStatus.LightOff, form.UcKeyCapsLockLed.Status)
            form.chkWriteLog.Checked = True
            ' WaitForExit makes sure Caps Lock has toggled before the message is sent.
            Process.Start("xdotool", "key Caps_Lock").WaitForExit()
            Send(form, frmKbTest.WM_KEYDOWN, &H41, &H1E0001)
            Assert.Equal(emStatus.LightOn, form.UcKeyCapsLockLed.Status)
            ' Released sets bits 30 and 31 (the key was down and is now going up). It is ORed with
            ' scan code 0x1E and sent twice to show that key-ups do not flip the lamp.
            Send(form, frmKbTest.WM_KEYUP, &H41, Released Or &H1E0000)
            Send(form, frmKbTest.WM_KEYUP, &H41, Released Or &H1E0000)
            Assert.Equal(emStatus.LightOn, form.UcKeyCapsLockLed.Status)
            Assert.Equal(emStatus.LightOff, form.UcKeyNumLockLed.Status)
            Assert.Equal(emStatus.LightOff, form.UcKeyScrollLockLed.Status)
            ' Key 31 is A, it now shows Up, and it is the only numbered key whose status changed.
            Assert.Equal(emStatus.Up, KeyOf(form, "31").Status)
            Assert.Equal(1, NumberedKeys(form).Count(Function(k) k.Status <> emStatus.Null))
        Finally
            ' Toggling again in Finally restores Caps Lock for the tests that follow, even after a
            ' failure.
            Process.Start("xdotool", "key Caps_Lock").WaitForExit()
            form.Close()
        End Try
        Dim lines As String() = File.ReadAllLines(LogPath(form))
        File.Delete(LogPath(form))
        ' Exactly one lamp line, the Caps Lock ON, despite the two key-ups.
        Assert.Equal(1, lines.Count(Function(l) l.EndsWith("CapsLock Led - ON")))
        Assert.Equal(1, lines.Count(Function(l) l.Contains("Led")))
    End Sub
End Class
