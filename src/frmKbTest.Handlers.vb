' Runs the keyboard tester form. ProcessKeyPreview intercepts each key-down and key-up message and
' works out the exact key from the virtual-key code and the flag bits in lParam. It separates left
' and right modifiers, and numpad keys from the navigation block. It passes that key to
' SetKeyDisplay, which updates every matching UCKey directly on panKeyboard. SetKeyDisplay then
' feeds DisplayEvent, which writes the on-screen event list and the log, and MeasureTypematic,
' which times key auto-repeat. SetKeyboardIndicator copies the NumLock, CapsLock and ScrollLock
' toggle states onto three LED controls. Log writes are skipped while LogStream is Nothing, and
' Closed deletes the log file if nothing was written to it.
Imports System.IO
Imports KeyboardTester.UCKey
Imports Microsoft.Win32

Partial Public Class frmKbTest
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The logo dialog is modal, so loading waits until it is closed. SetKeyboardIndicator runs
    ''' before LogStream is opened, so the LED states found at startup are shown but not logged.
    ''' </summary>
    Private Sub frmKbTest_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim FrmLogo As New FrmLogo
        FrmLogo.ShowDialog()

        SetTitle()
        IsRegistered = RegisterCheck()
        ' Only direct children of panKeyboard are loaded.
        For Each ctrl As Control In panKeyboard.Controls
            ' GetType Is compares exact types, so a control derived from UCKey would be skipped
            ' here and in every other loop over panKeyboard.
            If ctrl.GetType Is GetType(UCKey) Then DirectCast(ctrl, UCKey).LoadData()
        Next

        SetKeyboardIndicator()

        ' Each session gets its own file named by the start time in yyyy-MM-dd-HHmmss form, so
        ' files from separate runs do not collide at second resolution.
        If Not Directory.Exists(Application.StartupPath & "\output") Then Directory.CreateDirectory(Application.StartupPath & "\output")
        LogName = Format(Date.Now, "yyyy-MM-dd-HHmmss") & ".log"
        LogStream = File.Open(Application.StartupPath & "\output\" & LogName, FileMode.OpenOrCreate)
        LogWriter = New StreamWriter(LogStream)

    End Sub

    ''' <summary>
    ''' The writer is closed first so its buffered lines are flushed before the length is read. A
    ''' file that stays empty (for example, logging never checked) is deleted, so quiet sessions
    ''' leave no file behind.
    ''' </summary>
    Private Sub frmKbTest_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        LogWriter.Close()
        LogStream.Close()
        LogStream = File.Open(Application.StartupPath & "\output\" & LogName, FileMode.Open)
        Dim logLen As Long = LogStream.Length
        LogStream.Close()
        If logLen = 0 Then File.Delete(Application.StartupPath & "\output\" & LogName)

    End Sub

    ''' <summary>
    ''' Runs for every key message before normal handling. The function never assigns a result, so
    ''' it returns False and the key still reaches the focused control. It ends by calling
    ''' SetKeyboardIndicator for every message, including ones that are not key down or up.
    ''' </summary>
    Protected Overrides Function ProcessKeyPreview(ByRef m As System.Windows.Forms.Message) As Boolean
        Const WM_KEYDOWN As Integer = &H100
        Const WM_SYSKEYDOWN As Integer = &H104
        Const WM_KEYUP As Integer = &H101
        Const WM_SYSKEYUP As Integer = &H105
        CWinFunc.GetKeyboardState(KeyState)

        'List of Key List http://www.pinvoke.net/default.aspx/Constants.WM_INPUT
        '----------------- Key Down events ----------------------
        Select Case m.Msg

            Case WM_SYSKEYDOWN, WM_KEYDOWN
                ' The virtual-key code is shown padded to two hex digits. The scan code takes bits
                ' 16 to 24 of lParam, which holds the scan code plus the extended-key bit. A right
                ' Ctrl press (scan 0x1D, extended) shows as 0x11D, and a plain A shows as 0x01E.
                lblVKeyCode.Text = "0x" & Hex(m.WParam.ToInt64).PadLeft(2, "0")
                lblKeyScanCode.Text = "0x" & Hex((m.LParam.ToInt64 And &H1FF0000) >> 16).PadLeft(3, "0")

                Select Case m.WParam.ToInt64
                    ' Keys.Clear through Keys.Menu covers codes 12 to 18. Enter, Shift, Ctrl and
                    ' Alt share one code per pair, so the inner Select splits them by lParam.
                    Case Keys.Clear To Keys.Menu
                        Select Case m.WParam.ToInt64
                            Case Keys.Clear
                                ' Bit 24 of lParam (&H1000000) is the extended-key flag. When it
                                ' is set, Clear is the dedicated key. When it is clear, the
                                ' message comes from numpad 5 with NumLock off, so NumPad5 is
                                ' marked ExtDown instead.
                                If m.LParam.ToInt64 And &H1000000 Then
                                    SetKeyDisplay(Keys.Clear, UCKey.emStatus.Down)
                                Else
                                    SetKeyDisplay(Keys.NumPad5, UCKey.emStatus.ExtDown)
                                End If
                            Case Keys.Return
                                If m.LParam.ToInt64 And &H1000000 Then 'NumpadEnter (Ext)
                                    ' The numpad Enter arrives as Return with the extended bit
                                    ' set, and is shown on the key whose VKCode is Keys.Separator.
                                    SetKeyDisplay(Keys.Separator, UCKey.emStatus.Down)
                                Else
                                    SetKeyDisplay(Keys.Return, UCKey.emStatus.Down)
                                End If

                            Case 14, 15 'Undefined
                                SetKeyDisplay(m.WParam.ToInt64, UCKey.emStatus.Down)
                            Case Keys.ShiftKey 'RShift scan code 0x36
                                ' Shift has no extended bit to tell the sides apart, so the
                                ' scan-code byte (bits 16 to 23) is compared with 0x36. Anything
                                ' else is treated as left Shift.
                                If (m.LParam.ToInt64 And &HFF0000) = &H360000 Then
                                    SetKeyDisplay(Keys.RShiftKey, UCKey.emStatus.Down, 1)
                                Else
                                    SetKeyDisplay(Keys.LShiftKey, UCKey.emStatus.Down, 1)
                                End If
                            Case Keys.ControlKey
                                If m.LParam.ToInt64 And &H1000000 Then
                                    SetKeyDisplay(Keys.RControlKey, UCKey.emStatus.Down, 1)
                                Else
                                    SetKeyDisplay(Keys.LControlKey, UCKey.emStatus.Down, 1)
                                End If
                            Case Keys.Menu 'Alt
                                If m.LParam.ToInt64 And &H1000000 Then
                                    SetKeyDisplay(Keys.RMenu, UCKey.emStatus.Down, 1)
                                Else
                                    SetKeyDisplay(Keys.LMenu, UCKey.emStatus.Down, 1)
                                End If
                        End Select

                    ' Prior To Down covers Page Up, Page Down, End, Home and the four arrows (33
                    ' to 40), with Insert and Delete added. The extended bit marks the dedicated
                    ' navigation keys. Without it, the same code comes from the numpad with
                    ' NumLock off and is shown as the matching NumPad key in ExtDown state.
                    Case Keys.Prior To Keys.Down, Keys.Insert, Keys.Delete
                        Select Case m.WParam.ToInt64
                            Case Keys.Insert
                                If m.LParam.ToInt64 And &H1000000 Then
                                    SetKeyDisplay(Keys.Insert, UCKey.emStatus.Down)
                                Else
                                    SetKeyDisplay(Keys.NumPad0, UCKey.emStatus.ExtDown)
                                End If
                            Case Keys.Delete
                                If m.LParam.ToInt64 And &H1000000 Then
                                    SetKeyDisplay(Keys.Delete, UCKey.emStatus.Down)
                                Else
                                    SetKeyDisplay(Keys.Decimal, UCKey.emStatus.ExtDown)
                                End If
                            Case Keys.End
                                If m.LParam.ToInt64 And &H1000000 Then
                                    SetKeyDisplay(Keys.End, UCKey.emStatus.Down)
                                Else
                                    SetKeyDisplay(Keys.NumPad1, UCKey.emStatus.ExtDown)
                                End If
                            Case Keys.Down
                                If m.LParam.ToInt64 And &H1000000 Then
                                    SetKeyDisplay(Keys.Down, UCKey.emStatus.Down)
                                Else
                                    SetKeyDisplay(Keys.NumPad2, UCKey.emStatus.ExtDown)
                                End If
                            Case Keys.Next 'Page Down
                                If m.LParam.ToInt64 And &H1000000 Then
                                    SetKeyDisplay(Keys.Next, UCKey.emStatus.Down)
                                Else
                                    SetKeyDisplay(Keys.NumPad3, UCKey.emStatus.ExtDown)
                                End If
                            Case Keys.Left
                                If m.LParam.ToInt64 And &H1000000 Then
                                    SetKeyDisplay(Keys.Left, UCKey.emStatus.Down)
                                Else
                                    SetKeyDisplay(Keys.NumPad4, UCKey.emStatus.ExtDown)
                                End If
                            Case Keys.Right
                                If m.LParam.ToInt64 And &H1000000 Then
                                    SetKeyDisplay(Keys.Right, UCKey.emStatus.Down)
                                Else
                                    SetKeyDisplay(Keys.NumPad6, UCKey.emStatus.ExtDown)
                                End If
                            Case Keys.Home
                                If m.LParam.ToInt64 And &H1000000 Then
                                    SetKeyDisplay(Keys.Home, UCKey.emStatus.Down)
                                Else
                                    SetKeyDisplay(Keys.NumPad7, UCKey.emStatus.ExtDown)
                                End If
                            Case Keys.Up
                                If m.LParam.ToInt64 And &H1000000 Then
                                    SetKeyDisplay(Keys.Up, UCKey.emStatus.Down)
                                Else
                                    SetKeyDisplay(Keys.NumPad8, UCKey.emStatus.ExtDown)
                                End If
                            Case Keys.Prior 'Page Up
                                If m.LParam.ToInt64 And &H1000000 Then
                                    SetKeyDisplay(Keys.Prior, UCKey.emStatus.Down)
                                Else
                                    SetKeyDisplay(Keys.NumPad9, UCKey.emStatus.ExtDown)
                                End If
                        End Select

                    ' Any other code is shown as-is. Codes with no matching UCKey change nothing
                    ' on screen, and DisplayEvent ignores them.
                    Case Else
                        SetKeyDisplay(m.WParam.ToInt64, UCKey.emStatus.Down)
                End Select

            ' The key-up path uses the same decoding as key-down, but sends Up in every case,
            ' including the numpad keys that were marked ExtDown.
            Case WM_SYSKEYUP, WM_KEYUP
                lblVKeyCode.Text = "0x" & Hex(m.WParam.ToInt64).PadLeft(2, "0")
                lblKeyScanCode.Text = "0x" & Hex((m.LParam.ToInt64 And &H1FF0000) >> 16).PadLeft(3, "0")
                Select Case m.WParam.ToInt64
                    Case Keys.Clear To Keys.Menu
                        Select Case m.WParam.ToInt64
                            Case Keys.Clear
                                ' IIf picks between two Keys values from the extended bit, and its
                                ' Object result is converted back to Keys on the call.
                                SetKeyDisplay(IIf(m.LParam.ToInt64 And &H1000000, Keys.Clear, Keys.NumPad5), UCKey.emStatus.Up)
                            Case Keys.Return
                                If m.LParam.ToInt64 And &H1000000 Then 'NumpadEnter (Ext)
                                    SetKeyDisplay(Keys.Separator, UCKey.emStatus.Up)
                                Else
                                    SetKeyDisplay(Keys.Return, UCKey.emStatus.Up)
                                End If
                            Case 14, 15 'Undefined
                                SetKeyDisplay(m.WParam.ToInt64, UCKey.emStatus.Up)
                            Case Keys.ShiftKey 'RShift scan code 0x36
                                SetKeyDisplay(IIf((m.LParam.ToInt64 And &HFF0000) = &H360000, Keys.RShiftKey, Keys.LShiftKey), UCKey.emStatus.Up)
                            Case Keys.ControlKey
                                SetKeyDisplay(IIf(m.LParam.ToInt64 And &H1000000, Keys.RControlKey, Keys.LControlKey), UCKey.emStatus.Up)
                            Case Keys.Menu 'Alt
                                SetKeyDisplay(IIf(m.LParam.ToInt64 And &H1000000, Keys.RMenu, Keys.LMenu), UCKey.emStatus.Up)
                        End Select

                    Case Keys.Prior To Keys.Down, Keys.Insert, Keys.Delete
                        Select Case m.WParam.ToInt64
                            Case Keys.Insert
                                SetKeyDisplay(IIf(m.LParam.ToInt64 And &H1000000, Keys.Insert, Keys.NumPad0), UCKey.emStatus.Up)
                            Case Keys.Delete
                                SetKeyDisplay(IIf(m.LParam.ToInt64 And &H1000000, Keys.Delete, Keys.Decimal), UCKey.emStatus.Up)
                            Case Keys.End
                                SetKeyDisplay(IIf(m.LParam.ToInt64 And &H1000000, Keys.End, Keys.NumPad1), UCKey.emStatus.Up)
                            Case Keys.Down
                                SetKeyDisplay(IIf(m.LParam.ToInt64 And &H1000000, Keys.Down, Keys.NumPad2), UCKey.emStatus.Up)
                            Case Keys.Next 'Page Down
                                SetKeyDisplay(IIf(m.LParam.ToInt64 And &H1000000, Keys.Next, Keys.NumPad3), UCKey.emStatus.Up)
                            Case Keys.Left
                                SetKeyDisplay(IIf(m.LParam.ToInt64 And &H1000000, Keys.Left, Keys.NumPad4), UCKey.emStatus.Up)
                            Case Keys.Right
                                SetKeyDisplay(IIf(m.LParam.ToInt64 And &H1000000, Keys.Right, Keys.NumPad6), UCKey.emStatus.Up)
                            Case Keys.Home
                                SetKeyDisplay(IIf(m.LParam.ToInt64 And &H1000000, Keys.Home, Keys.NumPad7), UCKey.emStatus.Up)
                            Case Keys.Up
                                SetKeyDisplay(IIf(m.LParam.ToInt64 And &H1000000, Keys.Up, Keys.NumPad8), UCKey.emStatus.Up)
                            Case Keys.Prior 'Page Up
                                SetKeyDisplay(IIf(m.LParam.ToInt64 And &H1000000, Keys.Prior, Keys.NumPad9), UCKey.emStatus.Up)
                        End Select

                    Case Else
                        SetKeyDisplay(m.WParam.ToInt64, UCKey.emStatus.Up)

                End Select

                ' Unless RegisterCheck succeeded at load, five BlockKeys entries are set back to
                ' ExtDown after every key release, without events. Each entry is divided by two
                ' with integer division to get the key code.
                If Not IsRegistered Then
                    SetKeyDisplay(BlockKeys(0) \ 2, UCKey.emStatus.ExtDown, 0)
                    SetKeyDisplay(BlockKeys(1) \ 2, UCKey.emStatus.ExtDown, 0)
                    SetKeyDisplay(BlockKeys(2) \ 2, UCKey.emStatus.ExtDown, 0)
                    SetKeyDisplay(BlockKeys(3) \ 2, UCKey.emStatus.ExtDown, 0)
                    SetKeyDisplay(BlockKeys(4) \ 2, UCKey.emStatus.ExtDown, 0)
                End If


            Case Else
        End Select


        SetKeyboardIndicator()
    End Function

    ''' <summary>
    ''' Finds the key's display name by its position in Common.ConfigG.KeyVKCode, so KeyName must be
    ''' ordered the same way. Keys not in that table are neither listed nor logged.
    ''' </summary>
    Sub DisplayEvent(ByVal keyValue As Keys, ByVal Status As UCKey.emStatus)
        Dim loc As Integer = Array.IndexOf(Common.ConfigG.KeyVKCode, keyValue)
        If loc <> -1 Then
            Dim eventInfo As String
            Select Case Status
                Case emStatus.Down
                    ' New events are added at the front, so the newest one is read first.
                    txtEvent.Text = "[ " & Common.ConfigG.KeyName(loc) & " - DN] " & txtEvent.Text
                    eventInfo = Common.ConfigG.KeyName(loc) & " - DN"
                Case emStatus.Up
                    txtEvent.Text = "[ " & Common.ConfigG.KeyName(loc) & " - UP] " & txtEvent.Text
                    eventInfo = Common.ConfigG.KeyName(loc) & " - UP"
                Case emStatus.ExtDown
                    txtEvent.Text = "[ " & Common.ConfigG.KeyName(loc) & " - EXDOWN] " & txtEvent.Text
                    eventInfo = Common.ConfigG.KeyName(loc) & " - EXDOWN"
            End Select
            ' Only the first 200 characters are kept, so the oldest entries are cut off, possibly
            ' in the middle of an entry.
            If txtEvent.Text.Length > 200 Then txtEvent.Text = txtEvent.Text.Substring(0, 200)
            ' For a status other than Down, Up or ExtDown, eventInfo stays Nothing. VB compares
            ' Nothing as equal to "", so nothing is logged.
            If LogStream IsNot Nothing And eventInfo <> "" Then WriteLog(eventInfo)
        End If
    End Sub

    ''' <summary>
    ''' Sets the status on every UCKey whose VKCode matches, so duplicate keys on the panel all
    ''' change together. When ShowEvent is zero, only the drawing changes: no list entry, no log
    ''' line and no typematic timing. Silent resets and status reconciliation use that mode.
    ''' </summary>
    Sub SetKeyDisplay(ByVal keyValue As Keys, ByVal Status As UCKey.emStatus, Optional ByVal ShowEvent As Boolean = 1)
        For Each ctrl As Control In panKeyboard.Controls
            If ctrl.GetType Is GetType(UCKey) Then
                If DirectCast(ctrl, UCKey).VKCode = keyValue Then
                    DirectCast(ctrl, UCKey).Status = Status
                End If
            End If
        Next
        If ShowEvent Then
            DisplayEvent(keyValue, Status)
            MeasureTypematic(keyValue, Status)
        End If

    End Sub
    ''' <summary>
    ''' Returns the status of the last matching UCKey. With no match, it returns the enum's default
    ''' (zero) value because the result is never assigned.
    ''' </summary>
    Function GetKeyDisplay(ByVal keyValue As Keys) As UCKey.emStatus
        For Each ctrl As Control In panKeyboard.Controls
            If ctrl.GetType Is GetType(UCKey) Then
                If DirectCast(ctrl, UCKey).VKCode = keyValue Then
                    GetKeyDisplay = DirectCast(ctrl, UCKey).Status
                End If
            End If
        Next

    End Function

    ''' <summary>
    ''' Reads the toggle bit (bit 0) of each lock key from the keyboard state array. An LED's status
    ''' changes, and a line is logged, only when it differs from what is already shown, so repeated
    ''' calls produce no duplicate entries.
    ''' </summary>
    Sub SetKeyboardIndicator()
        Dim eventInfo As String = ""
        Dim isSetup As Boolean = False
        CWinFunc.GetKeyboardState(KeyState)
        If KeyState(Keys.NumLock) And 1 Then
            If UcKeyNumLockLed.Status <> emStatus.LightOn Then
                UcKeyNumLockLed.Status = emStatus.LightOn
                eventInfo = "NumLock Led - ON"
            End If
        Else
            If UcKeyNumLockLed.Status <> emStatus.LightOff Then
                UcKeyNumLockLed.Status = emStatus.LightOff
                eventInfo = "NumLock Led - OFF"
            End If
        End If
        ' Each LED is logged separately, and eventInfo is cleared so the next LED's check starts
        ' empty.
        If LogStream IsNot Nothing And eventInfo <> "" Then
            WriteLog(eventInfo)
            eventInfo = ""
        End If

        If KeyState(Keys.CapsLock) And 1 Then
            If UcKeyCapsLockLed.Status <> emStatus.LightOn Then
                UcKeyCapsLockLed.Status = emStatus.LightOn
                eventInfo = "CapsLock Led - ON"
            End If
        Else
            If UcKeyCapsLockLed.Status <> emStatus.LightOff Then
                UcKeyCapsLockLed.Status = emStatus.LightOff
                eventInfo = "CapsLock Led - OFF"
            End If
        End If
        If LogStream IsNot Nothing And eventInfo <> "" Then
            WriteLog(eventInfo)
            eventInfo = ""
        End If

        If KeyState(Keys.Scroll) And 1 Then
            If UcKeyScrollLockLed.Status <> emStatus.LightOn Then
                UcKeyScrollLockLed.Status = emStatus.LightOn
                eventInfo = "ScrollLock Led - ON"
            End If
        Else
            If UcKeyScrollLockLed.Status <> emStatus.LightOff Then
                UcKeyScrollLockLed.Status = emStatus.LightOff
                eventInfo = "ScrollLock Led - OFF"
            End If
        End If
        If LogStream IsNot Nothing And eventInfo <> "" Then
            WriteLog(eventInfo)
            eventInfo = ""
        End If
    End Sub

    ''' <summary>
    ''' Uses the auto-repeat key-downs of a held key. The first Down records LastKey and opens the
    ''' delay phase. The next Down of the same key measures the delay, for example 500 ms. Each
    ''' later Down measures the repeat interval. A Down of a different key starts a new delay
    ''' measurement for that key.
    ''' </summary>
    Sub MeasureTypematic(vKey As Keys, status As UCKey.emStatus)
        If status = UCKey.emStatus.Down Or status = UCKey.emStatus.ExtDown Then
            If LastKey = vKey Then
                If IsInDelay Then
                    DelayTime = Date.Now.Subtract(LastKeyDownTime).TotalMilliseconds
                    IsInDelay = False
                    IsFirstTypematic = True
                    lblDelayTime.Text = DelayTime.ToString & " ms"
                Else
                    If IsFirstTypematic Then
                        TypematicTime = Date.Now.Subtract(LastKeyDownTime).TotalMilliseconds
                        IsFirstTypematic = False
                    Else
                        ' After the first interval, each new interval is averaged equally with the
                        ' running value. With 33 ms held and a new 35 ms, the result is 34 ms.
                        TypematicTime = (TypematicTime + Date.Now.Subtract(LastKeyDownTime).TotalMilliseconds) / 2
                    End If
                    If TypematicTime <> 0 Then
                        ' The rate is 1000 divided by the interval in ms, so 34 ms shows as 29.41
                        ' times/sec. The zero check avoids dividing by zero when two downs land in
                        ' the same clock tick.
                        lblTypematicRate.Text = Format(1000 / TypematicTime, "#.##") & " times/sec"
                    End If
                End If

            Else
                LastKey = vKey
                IsInDelay = True
            End If
            LastKeyDownTime = Date.Now
        ElseIf status = UCKey.emStatus.Up Then
            ' Releasing the held key forgets it, so pressing it again measures a fresh delay. Any
            ' release ends the delay phase.
            If LastKey = vKey Then
                LastKey = Keys.None
            End If
            IsInDelay = False
        Else
            ' Statuses other than Down, ExtDown and Up (for example, the Null used by Clear) reset
            ' both phases.
            IsFirstTypematic = True
            IsInDelay = False
        End If

    End Sub

    ''' <summary>
    ''' When the form regains focus, the launch and media keys are checked. If the key state's high
    ''' bit (&amp;H80) shows one released while it is still drawn Down, it is set Up silently. Then
    ''' the LEDs are refreshed.
    ''' </summary>
    Private Sub frmKbTest_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        CWinFunc.GetKeyboardState(KeyState)
        If (KeyState(Keys.BrowserHome) And &H80) = 0 And GetKeyDisplay(Keys.BrowserHome) = emStatus.Down Then
            SetKeyDisplay(Keys.BrowserHome, UCKey.emStatus.Up, 0)
        End If
        If (KeyState(Keys.LaunchMail) And &H80) = 0 And GetKeyDisplay(Keys.LaunchMail) = emStatus.Down Then
            SetKeyDisplay(Keys.LaunchMail, UCKey.emStatus.Up, 0)
        End If
        If (KeyState(Keys.LaunchApplication1) And &H80) = 0 And GetKeyDisplay(Keys.LaunchApplication1) = emStatus.Down Then
            SetKeyDisplay(Keys.LaunchApplication1, UCKey.emStatus.Up, 0)
        End If
        If (KeyState(Keys.LaunchApplication2) And &H80) = 0 And GetKeyDisplay(Keys.LaunchApplication2) = emStatus.Down Then
            SetKeyDisplay(Keys.LaunchApplication2, UCKey.emStatus.Up, 0)
        End If
        If (KeyState(Keys.SelectMedia) And &H80) = 0 And GetKeyDisplay(Keys.SelectMedia) = emStatus.Down Then
            SetKeyDisplay(Keys.SelectMedia, UCKey.emStatus.Up, 0)
        End If
        SetKeyboardIndicator()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clearing sets every UCKey to Null and resets the timing values and labels. The LEDs are
    ''' rebuilt from the real lock states rather than left blank.
    ''' </summary>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        For Each ctrl As Control In panKeyboard.Controls
            If ctrl.GetType Is GetType(UCKey) Then
                DirectCast(ctrl, UCKey).Status = UCKey.emStatus.Null
            End If
        Next
        SetKeyboardIndicator()

        TypematicTime = 0
        DelayTime = 0
        lblDelayTime.Text = ""
        lblTypematicRate.Text = ""
        txtEvent.Text = ""
        lblVKeyCode.Text = ""
        lblKeyScanCode.Text = ""
        ' Moves focus away from the Clear button.
        UcKeyScrollLockLed.Focus()
    End Sub


    ''' <summary>
    ''' Keeps the version text up to its second dot, so only the first two parts appear in the
    ''' title. The version must contain at least two dots for Substring to get a valid length.
    ''' </summary>
    Private Sub SetTitle()
        Dim i As Integer = Application.ProductVersion.IndexOf(".")
        i = Application.ProductVersion.IndexOf(".", i + 1)
        Me.Text = Application.ProductName & " " & Application.ProductVersion.Substring(0, i)
    End Sub

    ''' <summary>
    ''' Each line is the current date and time, the LogSpace separator and the event text. Nothing
    ''' is written unless the checkbox is ticked, but the file is still created at load.
    ''' </summary>
    Private Sub WriteLog(info As String)
        If chkWriteLog.Checked Then LogWriter.WriteLine(Date.Now.ToString & LogSpace & info)
    End Sub

    ''' <summary>
    ''' The checkbox and the menu item mirror each other. Each handler sets the other control, and
    ''' the chain stops because setting an unchanged value raises no further change event.
    ''' </summary>
    Private Sub chkWriteLog_CheckedChanged(sender As Object, e As EventArgs) Handles chkWriteLog.CheckedChanged
        WriteToLogFileToolStripMenuItem.Checked = chkWriteLog.Checked
    End Sub

    ''' <summary>
    ''' Reuses the button handlers. They ignore their arguments, so Nothing is passed.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        btnExit_Click(Nothing, Nothing)
    End Sub

    Private Sub ClearToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearToolStripMenuItem.Click
        btnClear_Click(Nothing, Nothing)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Dim FrmAbout As New FrmAbout
        FrmAbout.ShowDialog()
    End Sub

    Private Sub WriteToLogFileToolStripMenuItem_CheckStateChanged(sender As Object, e As EventArgs) Handles WriteToLogFileToolStripMenuItem.CheckStateChanged
        chkWriteLog.Checked = WriteToLogFileToolStripMenuItem.CheckState = CheckState.Checked
    End Sub

    Private Sub WriteToLogFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WriteToLogFileToolStripMenuItem.Click

    End Sub
End Class
