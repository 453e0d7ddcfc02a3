' Holds the state and child controls of a Windows Forms form that shows a keyboard built from
' UCKey controls. It declares Win32 keyboard message codes, fields for the last key pressed and
' its timing, a log file stream and writer, a Boolean flag, a File/Action/Help menu, and about 150
' UCKey fields. No methods are declared here, so the code that uses these fields lives in another
' part of this Partial class. The compiler merges all parts into one type.
Partial Public Class frmKbTest
    Inherits System.Windows.Forms.Form

    '====================================================================
    'Win32 API message constants
    Public Const WM_KEYDOWN As Integer = &H100
    ''' <summary>
    ''' These are the standard Win32 message IDs. A key press posts WM_KEYDOWN (&amp;H100), and
    ''' releasing the key posts WM_KEYUP (&amp;H101).
    ''' </summary>
    Public Const WM_KEYUP As Integer = &H101
    ''' <summary>
    ''' The SYS variants (&amp;H104 and &amp;H105) are sent instead of the plain key messages when
    ''' Alt is held or F10 is pressed. Code that tests only WM_KEYDOWN or WM_KEYUP would miss those
    ''' keystrokes.
    ''' </summary>
    Public Const WM_SYSKEYDOWN As Integer = &H104
    Public Const WM_SYSKEYUP As Integer = &H105
    ''' <summary>
    ''' WM_CHAR (&amp;H102) is not a raw key event. It is generated from a WM_KEYDOWN by message
    ''' translation and carries a character, so a single key press can yield both messages.
    ''' </summary>
    Public Const WM_CHAR As Integer = &H102


    ''' <summary>
    ''' Until something assigns it, this holds DateTime.MinValue. Any time difference measured from
    ''' it before the first key press would be very large.
    ''' </summary>
    Public LastKeyDownTime As DateTime 'time of the last key press
    ''' <summary>
    ''' The default is Keys.None (zero), so the first real key never matches a stored previous key.
    ''' </summary>
    Public LastKey As Keys 'last key pressed
    ''' <summary>
    ''' Both typematic flags start as False when the form is created.
    ''' </summary>
    Public IsInDelay As Boolean 'in delay or in typematic rate?
    Public IsFirstTypematic As Boolean 'first typematic repetition?

    ''' <summary>
    ''' The writer wraps a stream. Disposing a StreamWriter flushes its buffer and by default also
    ''' closes the underlying stream, so disposing the stream alone can lose text still held in the
    ''' writer's buffer.
    ''' </summary>
    Public LogStream As IO.FileStream
    ''' <summary>
    ''' This field is Nothing until assigned. Opening a FileStream with a Nothing path throws.
    ''' </summary>
    Public LogName As String 'log filename
    Public LogWriter As IO.StreamWriter

    ''' <summary>
    ''' The default is False.
    ''' </summary>
    Public IsRegistered As Boolean 'licensed?

    '====================================================================
    'MainMenu controls
    Friend WithEvents MainMenu As MenuStrip
    ''' <summary>
    ''' Because these items are declared WithEvents, any handler with a matching Handles clause is
    ''' attached to whatever instance the field holds. Assigning a new item to the field moves the
    ''' handler to the new item.
    ''' </summary>
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ActionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WriteToLogFileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    '====================================================================
    Friend WithEvents PictureBox1 As PictureBox
    ''' <summary>
    ''' Label6 and Label7 are plain designer controls. What they show is decided wherever they are
    ''' configured.
    ''' </summary>
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The number in each UcKey field name does not match the order of declaration, and some
    ''' numbers are absent from the list. Don't rely on the names to infer a key's position or a
    ''' count of keys. Every field stays Nothing until it is created and assigned.
    ''' </summary>
    Friend WithEvents UcKey129 As UCKey
    Friend WithEvents UcKey130 As UCKey
    Friend WithEvents UcKey131 As UCKey
    Friend WithEvents UcKey132 As UCKey
    Friend WithEvents UcKey133 As UCKey
    Friend WithEvents UcKey134 As UCKey
    Friend WithEvents UcKey135 As UCKey
    Friend WithEvents UcKey136 As UCKey
    Friend WithEvents UcKey137 As UCKey
    Friend WithEvents UcKey138 As UCKey
    Friend WithEvents UcKey139 As UCKey
    Friend WithEvents UcKey140 As UCKey
    Friend WithEvents UcKey141 As UCKey
    Friend WithEvents UcKey142 As UCKey
    Friend WithEvents UcKey143 As UCKey
    Friend WithEvents UcKey144 As UCKey
    Friend WithEvents UcKey145 As UCKey
    Friend WithEvents UcKey146 As UCKey
    Friend WithEvents UcKey128 As UCKey
    Friend WithEvents UcKey127 As UCKey
    Friend WithEvents UcKey124 As UCKey
    Friend WithEvents UcKey125 As UCKey
    Friend WithEvents UcKey126 As UCKey
    Friend WithEvents UcKey123 As UCKey
    Friend WithEvents UcKey121 As UCKey
    Friend WithEvents UcKey120 As UCKey
    Friend WithEvents UcKey119 As UCKey
    Friend WithEvents UcKey104 As UCKey
    Friend WithEvents UcKey105 As UCKey
    Friend WithEvents UcKey106 As UCKey
    Friend WithEvents UcKey107 As UCKey
    Friend WithEvents UcKey108 As UCKey
    Friend WithEvents UcKey109 As UCKey
    Friend WithEvents UcKey110 As UCKey
    Friend WithEvents UcKey112 As UCKey
    Friend WithEvents UcKey113 As UCKey
    Friend WithEvents UcKey114 As UCKey
    Friend WithEvents UcKey115 As UCKey
    Friend WithEvents UcKey116 As UCKey
    Friend WithEvents UcKey117 As UCKey
    Friend WithEvents UcKey118 As UCKey
    Friend WithEvents UcKey87 As UCKey
    Friend WithEvents UcKey102 As UCKey
    Friend WithEvents UcKey103 As UCKey
    Friend WithEvents UcKey79 As UCKey
    Friend WithEvents UcKey89 As UCKey
    Friend WithEvents UcKey91 As UCKey
    Friend WithEvents UcKey92 As UCKey
    Friend WithEvents UcKey93 As UCKey
    Friend WithEvents UcKey94 As UCKey
    Friend WithEvents UcKey95 As UCKey
    Friend WithEvents UcKey96 As UCKey
    Friend WithEvents UcKey97 As UCKey
    Friend WithEvents UcKey98 As UCKey
    Friend WithEvents UcKey99 As UCKey
    Friend WithEvents UcKey100 As UCKey
    Friend WithEvents UcKey101 As UCKey
    Friend WithEvents UcKey88 As UCKey
    Friend WithEvents UcKey90 As UCKey
    Friend WithEvents UcKey83 As UCKey
    Friend WithEvents UcKey84 As UCKey
    Friend WithEvents UcKey85 As UCKey
    Friend WithEvents UcKey86 As UCKey
    Friend WithEvents UcKey80 As UCKey
    Friend WithEvents UcKey81 As UCKey
    Friend WithEvents UcKey82 As UCKey
    Friend WithEvents UcKey75 As UCKey
    Friend WithEvents UcKey76 As UCKey
    Friend WithEvents UcKey77 As UCKey
    Friend WithEvents UcKey78 As UCKey
    Friend WithEvents UcKey74 As UCKey
    Friend WithEvents UcKey73 As UCKey
    Friend WithEvents UcKey67 As UCKey
    Friend WithEvents UcKey72 As UCKey
    Friend WithEvents UcKey53 As UCKey
    Friend WithEvents UcKey55 As UCKey
    Friend WithEvents UcKey20 As UCKey
    Friend WithEvents UcKey52 As UCKey
    Friend WithEvents UcKey21 As UCKey
    Friend WithEvents UcKey36 As UCKey
    Friend WithEvents UcKey37 As UCKey
    Friend WithEvents UcKey68 As UCKey
    Friend WithEvents UcKey70 As UCKey
    Friend WithEvents UcKey71 As UCKey
    Friend WithEvents UcKey54 As UCKey
    Friend WithEvents UcKey56 As UCKey
    Friend WithEvents UcKey57 As UCKey
    Friend WithEvents UcKey58 As UCKey
    Friend WithEvents UcKey59 As UCKey
    Friend WithEvents UcKey60 As UCKey
    Friend WithEvents UcKey61 As UCKey
    Friend WithEvents UcKey62 As UCKey
    Friend WithEvents UcKey63 As UCKey
    Friend WithEvents UcKey64 As UCKey
    Friend WithEvents UcKey65 As UCKey
    Friend WithEvents UcKey66 As UCKey
    Friend WithEvents UcKey38 As UCKey
    Friend WithEvents UcKey39 As UCKey
    Friend WithEvents UcKey41 As UCKey
    Friend WithEvents UcKey42 As UCKey
    Friend WithEvents UcKey43 As UCKey
    Friend WithEvents UcKey44 As UCKey
    Friend WithEvents UcKey45 As UCKey
    Friend WithEvents UcKey46 As UCKey
    Friend WithEvents UcKey47 As UCKey
    Friend WithEvents UcKey48 As UCKey
    Friend WithEvents UcKey49 As UCKey
    Friend WithEvents UcKey50 As UCKey
    Friend WithEvents UcKey51 As UCKey
    Friend WithEvents UcKey22 As UCKey
    Friend WithEvents UcKey23 As UCKey
    Friend WithEvents UcKey24 As UCKey
    Friend WithEvents UcKey25 As UCKey
    Friend WithEvents UcKey26 As UCKey
    Friend WithEvents UcKey27 As UCKey
    Friend WithEvents UcKey28 As UCKey
    Friend WithEvents UcKey29 As UCKey
    Friend WithEvents UcKey30 As UCKey
    Friend WithEvents UcKey31 As UCKey
    Friend WithEvents UcKey32 As UCKey
    Friend WithEvents UcKey33 As UCKey
    Friend WithEvents UcKey34 As UCKey
    Friend WithEvents UcKey35 As UCKey
    Friend WithEvents UcKey40 As UCKey
    Friend WithEvents UcKey19 As UCKey
    Friend WithEvents UcKey15 As UCKey
    Friend WithEvents UcKey16 As UCKey
    Friend WithEvents UcKey17 As UCKey
    Friend WithEvents UcKey18 As UCKey
    Friend WithEvents UcKey11 As UCKey
    Friend WithEvents UcKey12 As UCKey
    Friend WithEvents UcKey13 As UCKey
    Friend WithEvents UcKey14 As UCKey
    Friend WithEvents UcKey6 As UCKey
    Friend WithEvents UcKey7 As UCKey
    Friend WithEvents UcKey8 As UCKey
    Friend WithEvents UcKey9 As UCKey
    Friend WithEvents UcKey10 As UCKey
    Friend WithEvents UcKey5 As UCKey
    Friend WithEvents UcKey4 As UCKey
    Friend WithEvents UcKey3 As UCKey
    Friend WithEvents UcKey2 As UCKey
    Friend WithEvents UcKey1 As UCKey
    ''' <summary>
    ''' panKeyboard is a separate Panel field from Panel1. Which controls each panel contains is set
    ''' where the controls are added to the panels.
    ''' </summary>
    Friend WithEvents panKeyboard As Panel
    Friend WithEvents UcKey147 As UCKey
    Friend WithEvents UcKey148 As UCKey
    Friend WithEvents UcKey149 As UCKey
    Friend WithEvents UcKey151 As UCKey
    Friend WithEvents UcKey111 As UCKey
    Friend WithEvents UcKey122 As UCKey
    ''' <summary>
    ''' The three LED fields use the same UCKey type as the keys.
    ''' </summary>
    Friend WithEvents UcKeyScrollLockLed As UCKey
    Friend WithEvents UcKeyCapsLockLed As UCKey
    Friend WithEvents UcKeyNumLockLed As UCKey
    ''' <summary>
    ''' Like every control field here, Panel1 is Friend WithEvents. Other code in the same assembly
    ''' can therefore reach it, and Handles clauses can bind to its events.
    ''' </summary>
    Friend WithEvents Panel1 As Panel

End Class
