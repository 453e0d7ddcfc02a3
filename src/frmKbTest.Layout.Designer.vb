Partial Class frmKbTest
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKbTest))
        Me.panKeyboard = New System.Windows.Forms.Panel
        Me.UcKeyScrollLockLed = New UCKey
        Me.UcKeyCapsLockLed = New UCKey
        Me.UcKeyNumLockLed = New UCKey
        Me.UcKey111 = New UCKey
        Me.UcKey122 = New UCKey
        Me.UcKey151 = New UCKey
        Me.UcKey149 = New UCKey
        Me.UcKey148 = New UCKey
        Me.UcKey147 = New UCKey
        Me.UcKey129 = New UCKey
        Me.UcKey130 = New UCKey
        Me.UcKey131 = New UCKey
        Me.UcKey132 = New UCKey
        Me.UcKey133 = New UCKey
        Me.UcKey134 = New UCKey
        Me.UcKey135 = New UCKey
        Me.UcKey136 = New UCKey
        Me.UcKey137 = New UCKey
        Me.UcKey138 = New UCKey
        Me.UcKey139 = New UCKey
        Me.UcKey140 = New UCKey
        Me.UcKey141 = New UCKey
        Me.UcKey142 = New UCKey
        Me.UcKey143 = New UCKey
        Me.UcKey144 = New UCKey
        Me.UcKey145 = New UCKey
        Me.UcKey146 = New UCKey
        Me.UcKey128 = New UCKey
        Me.UcKey127 = New UCKey
        Me.UcKey124 = New UCKey
        Me.UcKey125 = New UCKey
        Me.UcKey126 = New UCKey
        Me.UcKey123 = New UCKey
        Me.UcKey121 = New UCKey
        Me.UcKey120 = New UCKey
        Me.UcKey119 = New UCKey
        Me.UcKey104 = New UCKey
        Me.UcKey105 = New UCKey
        Me.UcKey106 = New UCKey
        Me.UcKey107 = New UCKey
        Me.UcKey108 = New UCKey
        Me.UcKey109 = New UCKey
        Me.UcKey110 = New UCKey
        Me.UcKey112 = New UCKey
        Me.UcKey113 = New UCKey
        Me.UcKey114 = New UCKey
        Me.UcKey115 = New UCKey
        Me.UcKey116 = New UCKey
        Me.UcKey117 = New UCKey
        Me.UcKey118 = New UCKey
        Me.UcKey87 = New UCKey
        Me.UcKey102 = New UCKey
        Me.UcKey103 = New UCKey
        Me.UcKey79 = New UCKey
        Me.UcKey89 = New UCKey
        Me.UcKey91 = New UCKey
        Me.UcKey92 = New UCKey
        Me.UcKey93 = New UCKey
        Me.UcKey94 = New UCKey
        Me.UcKey95 = New UCKey
        Me.UcKey96 = New UCKey
        Me.UcKey97 = New UCKey
        Me.UcKey98 = New UCKey
        Me.UcKey99 = New UCKey
        Me.UcKey100 = New UCKey
        Me.UcKey101 = New UCKey
        Me.UcKey88 = New UCKey
        Me.UcKey90 = New UCKey
        Me.UcKey83 = New UCKey
        Me.UcKey84 = New UCKey
        Me.UcKey85 = New UCKey
        Me.UcKey86 = New UCKey
        Me.UcKey80 = New UCKey
        Me.UcKey81 = New UCKey
        Me.UcKey82 = New UCKey
        Me.UcKey75 = New UCKey
        Me.UcKey76 = New UCKey
        Me.UcKey77 = New UCKey
        Me.UcKey78 = New UCKey
        Me.UcKey74 = New UCKey
        Me.UcKey73 = New UCKey
        Me.UcKey67 = New UCKey
        Me.UcKey72 = New UCKey
        Me.UcKey53 = New UCKey
        Me.UcKey55 = New UCKey
        Me.UcKey20 = New UCKey
        Me.UcKey52 = New UCKey
        Me.UcKey21 = New UCKey
        Me.UcKey36 = New UCKey
        Me.UcKey37 = New UCKey
        Me.UcKey68 = New UCKey
        Me.UcKey70 = New UCKey
        Me.UcKey71 = New UCKey
        Me.UcKey54 = New UCKey
        Me.UcKey56 = New UCKey
        Me.UcKey57 = New UCKey
        Me.UcKey58 = New UCKey
        Me.UcKey59 = New UCKey
        Me.UcKey60 = New UCKey
        Me.UcKey61 = New UCKey
        Me.UcKey62 = New UCKey
        Me.UcKey63 = New UCKey
        Me.UcKey64 = New UCKey
        Me.UcKey65 = New UCKey
        Me.UcKey66 = New UCKey
        Me.UcKey38 = New UCKey
        Me.UcKey39 = New UCKey
        Me.UcKey41 = New UCKey
        Me.UcKey42 = New UCKey
        Me.UcKey43 = New UCKey
        Me.UcKey44 = New UCKey
        Me.UcKey45 = New UCKey
        Me.UcKey46 = New UCKey
        Me.UcKey47 = New UCKey
        Me.UcKey48 = New UCKey
        Me.UcKey49 = New UCKey
        Me.UcKey50 = New UCKey
        Me.UcKey51 = New UCKey
        Me.UcKey22 = New UCKey
        Me.UcKey23 = New UCKey
        Me.UcKey24 = New UCKey
        Me.UcKey25 = New UCKey
        Me.UcKey26 = New UCKey
        Me.UcKey27 = New UCKey
        Me.UcKey28 = New UCKey
        Me.UcKey29 = New UCKey
        Me.UcKey30 = New UCKey
        Me.UcKey31 = New UCKey
        Me.UcKey32 = New UCKey
        Me.UcKey33 = New UCKey
        Me.UcKey34 = New UCKey
        Me.UcKey35 = New UCKey
        Me.UcKey40 = New UCKey
        Me.UcKey19 = New UCKey
        Me.UcKey15 = New UCKey
        Me.UcKey16 = New UCKey
        Me.UcKey17 = New UCKey
        Me.UcKey18 = New UCKey
        Me.UcKey11 = New UCKey
        Me.UcKey12 = New UCKey
        Me.UcKey13 = New UCKey
        Me.UcKey14 = New UCKey
        Me.UcKey6 = New UCKey
        Me.UcKey7 = New UCKey
        Me.UcKey8 = New UCKey
        Me.UcKey9 = New UCKey
        Me.UcKey10 = New UCKey
        Me.UcKey5 = New UCKey
        Me.UcKey4 = New UCKey
        Me.UcKey3 = New UCKey
        Me.UcKey2 = New UCKey
        Me.UcKey1 = New UCKey
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.chkWriteLog = New System.Windows.Forms.CheckBox
        Me.lblKeyScanCode = New System.Windows.Forms.Label
        Me.lblVKeyCode = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.lblTypematicRate = New System.Windows.Forms.Label
        Me.lblDelayTime = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtEvent = New System.Windows.Forms.TextBox
        Me.MainMenu = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WriteToLogFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.panKeyboard.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.MainMenu.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panKeyboard
        '
        Me.panKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.panKeyboard.Controls.Add(Me.UcKeyScrollLockLed)
        Me.panKeyboard.Controls.Add(Me.UcKeyCapsLockLed)
        Me.panKeyboard.Controls.Add(Me.UcKeyNumLockLed)
        Me.panKeyboard.Controls.Add(Me.UcKey111)
        Me.panKeyboard.Controls.Add(Me.UcKey122)
        Me.panKeyboard.Controls.Add(Me.UcKey151)
        Me.panKeyboard.Controls.Add(Me.UcKey149)
        Me.panKeyboard.Controls.Add(Me.UcKey148)
        Me.panKeyboard.Controls.Add(Me.UcKey147)
        Me.panKeyboard.Controls.Add(Me.UcKey129)
        Me.panKeyboard.Controls.Add(Me.UcKey130)
        Me.panKeyboard.Controls.Add(Me.UcKey131)
        Me.panKeyboard.Controls.Add(Me.UcKey132)
        Me.panKeyboard.Controls.Add(Me.UcKey133)
        Me.panKeyboard.Controls.Add(Me.UcKey134)
        Me.panKeyboard.Controls.Add(Me.UcKey135)
        Me.panKeyboard.Controls.Add(Me.UcKey136)
        Me.panKeyboard.Controls.Add(Me.UcKey137)
        Me.panKeyboard.Controls.Add(Me.UcKey138)
        Me.panKeyboard.Controls.Add(Me.UcKey139)
        Me.panKeyboard.Controls.Add(Me.UcKey140)
        Me.panKeyboard.Controls.Add(Me.UcKey141)
        Me.panKeyboard.Controls.Add(Me.UcKey142)
        Me.panKeyboard.Controls.Add(Me.UcKey143)
        Me.panKeyboard.Controls.Add(Me.UcKey144)
        Me.panKeyboard.Controls.Add(Me.UcKey145)
        Me.panKeyboard.Controls.Add(Me.UcKey146)
        Me.panKeyboard.Controls.Add(Me.UcKey128)
        Me.panKeyboard.Controls.Add(Me.UcKey127)
        Me.panKeyboard.Controls.Add(Me.UcKey124)
        Me.panKeyboard.Controls.Add(Me.UcKey125)
        Me.panKeyboard.Controls.Add(Me.UcKey126)
        Me.panKeyboard.Controls.Add(Me.UcKey123)
        Me.panKeyboard.Controls.Add(Me.UcKey121)
        Me.panKeyboard.Controls.Add(Me.UcKey120)
        Me.panKeyboard.Controls.Add(Me.UcKey119)
        Me.panKeyboard.Controls.Add(Me.UcKey104)
        Me.panKeyboard.Controls.Add(Me.UcKey105)
        Me.panKeyboard.Controls.Add(Me.UcKey106)
        Me.panKeyboard.Controls.Add(Me.UcKey107)
        Me.panKeyboard.Controls.Add(Me.UcKey108)
        Me.panKeyboard.Controls.Add(Me.UcKey109)
        Me.panKeyboard.Controls.Add(Me.UcKey110)
        Me.panKeyboard.Controls.Add(Me.UcKey112)
        Me.panKeyboard.Controls.Add(Me.UcKey113)
        Me.panKeyboard.Controls.Add(Me.UcKey114)
        Me.panKeyboard.Controls.Add(Me.UcKey115)
        Me.panKeyboard.Controls.Add(Me.UcKey116)
        Me.panKeyboard.Controls.Add(Me.UcKey117)
        Me.panKeyboard.Controls.Add(Me.UcKey118)
        Me.panKeyboard.Controls.Add(Me.UcKey87)
        Me.panKeyboard.Controls.Add(Me.UcKey102)
        Me.panKeyboard.Controls.Add(Me.UcKey103)
        Me.panKeyboard.Controls.Add(Me.UcKey79)
        Me.panKeyboard.Controls.Add(Me.UcKey89)
        Me.panKeyboard.Controls.Add(Me.UcKey91)
        Me.panKeyboard.Controls.Add(Me.UcKey92)
        Me.panKeyboard.Controls.Add(Me.UcKey93)
        Me.panKeyboard.Controls.Add(Me.UcKey94)
        Me.panKeyboard.Controls.Add(Me.UcKey95)
        Me.panKeyboard.Controls.Add(Me.UcKey96)
        Me.panKeyboard.Controls.Add(Me.UcKey97)
        Me.panKeyboard.Controls.Add(Me.UcKey98)
        Me.panKeyboard.Controls.Add(Me.UcKey99)
        Me.panKeyboard.Controls.Add(Me.UcKey100)
        Me.panKeyboard.Controls.Add(Me.UcKey101)
        Me.panKeyboard.Controls.Add(Me.UcKey88)
        Me.panKeyboard.Controls.Add(Me.UcKey90)
        Me.panKeyboard.Controls.Add(Me.UcKey83)
        Me.panKeyboard.Controls.Add(Me.UcKey84)
        Me.panKeyboard.Controls.Add(Me.UcKey85)
        Me.panKeyboard.Controls.Add(Me.UcKey86)
        Me.panKeyboard.Controls.Add(Me.UcKey80)
        Me.panKeyboard.Controls.Add(Me.UcKey81)
        Me.panKeyboard.Controls.Add(Me.UcKey82)
        Me.panKeyboard.Controls.Add(Me.UcKey75)
        Me.panKeyboard.Controls.Add(Me.UcKey76)
        Me.panKeyboard.Controls.Add(Me.UcKey77)
        Me.panKeyboard.Controls.Add(Me.UcKey78)
        Me.panKeyboard.Controls.Add(Me.UcKey74)
        Me.panKeyboard.Controls.Add(Me.UcKey73)
        Me.panKeyboard.Controls.Add(Me.UcKey67)
        Me.panKeyboard.Controls.Add(Me.UcKey72)
        Me.panKeyboard.Controls.Add(Me.UcKey53)
        Me.panKeyboard.Controls.Add(Me.UcKey55)
        Me.panKeyboard.Controls.Add(Me.UcKey20)
        Me.panKeyboard.Controls.Add(Me.UcKey52)
        Me.panKeyboard.Controls.Add(Me.UcKey21)
        Me.panKeyboard.Controls.Add(Me.UcKey36)
        Me.panKeyboard.Controls.Add(Me.UcKey37)
        Me.panKeyboard.Controls.Add(Me.UcKey68)
        Me.panKeyboard.Controls.Add(Me.UcKey70)
        Me.panKeyboard.Controls.Add(Me.UcKey71)
        Me.panKeyboard.Controls.Add(Me.UcKey54)
        Me.panKeyboard.Controls.Add(Me.UcKey56)
        Me.panKeyboard.Controls.Add(Me.UcKey57)
        Me.panKeyboard.Controls.Add(Me.UcKey58)
        Me.panKeyboard.Controls.Add(Me.UcKey59)
        Me.panKeyboard.Controls.Add(Me.UcKey60)
        Me.panKeyboard.Controls.Add(Me.UcKey61)
        Me.panKeyboard.Controls.Add(Me.UcKey62)
        Me.panKeyboard.Controls.Add(Me.UcKey63)
        Me.panKeyboard.Controls.Add(Me.UcKey64)
        Me.panKeyboard.Controls.Add(Me.UcKey65)
        Me.panKeyboard.Controls.Add(Me.UcKey66)
        Me.panKeyboard.Controls.Add(Me.UcKey38)
        Me.panKeyboard.Controls.Add(Me.UcKey39)
        Me.panKeyboard.Controls.Add(Me.UcKey41)
        Me.panKeyboard.Controls.Add(Me.UcKey42)
        Me.panKeyboard.Controls.Add(Me.UcKey43)
        Me.panKeyboard.Controls.Add(Me.UcKey44)
        Me.panKeyboard.Controls.Add(Me.UcKey45)
        Me.panKeyboard.Controls.Add(Me.UcKey46)
        Me.panKeyboard.Controls.Add(Me.UcKey47)
        Me.panKeyboard.Controls.Add(Me.UcKey48)
        Me.panKeyboard.Controls.Add(Me.UcKey49)
        Me.panKeyboard.Controls.Add(Me.UcKey50)
        Me.panKeyboard.Controls.Add(Me.UcKey51)
        Me.panKeyboard.Controls.Add(Me.UcKey22)
        Me.panKeyboard.Controls.Add(Me.UcKey23)
        Me.panKeyboard.Controls.Add(Me.UcKey24)
        Me.panKeyboard.Controls.Add(Me.UcKey25)
        Me.panKeyboard.Controls.Add(Me.UcKey26)
        Me.panKeyboard.Controls.Add(Me.UcKey27)
        Me.panKeyboard.Controls.Add(Me.UcKey28)
        Me.panKeyboard.Controls.Add(Me.UcKey29)
        Me.panKeyboard.Controls.Add(Me.UcKey30)
        Me.panKeyboard.Controls.Add(Me.UcKey31)
        Me.panKeyboard.Controls.Add(Me.UcKey32)
        Me.panKeyboard.Controls.Add(Me.UcKey33)
        Me.panKeyboard.Controls.Add(Me.UcKey34)
        Me.panKeyboard.Controls.Add(Me.UcKey35)
        Me.panKeyboard.Controls.Add(Me.UcKey40)
        Me.panKeyboard.Controls.Add(Me.UcKey19)
        Me.panKeyboard.Controls.Add(Me.UcKey15)
        Me.panKeyboard.Controls.Add(Me.UcKey16)
        Me.panKeyboard.Controls.Add(Me.UcKey17)
        Me.panKeyboard.Controls.Add(Me.UcKey18)
        Me.panKeyboard.Controls.Add(Me.UcKey11)
        Me.panKeyboard.Controls.Add(Me.UcKey12)
        Me.panKeyboard.Controls.Add(Me.UcKey13)
        Me.panKeyboard.Controls.Add(Me.UcKey14)
        Me.panKeyboard.Controls.Add(Me.UcKey6)
        Me.panKeyboard.Controls.Add(Me.UcKey7)
        Me.panKeyboard.Controls.Add(Me.UcKey8)
        Me.panKeyboard.Controls.Add(Me.UcKey9)
        Me.panKeyboard.Controls.Add(Me.UcKey10)
        Me.panKeyboard.Controls.Add(Me.UcKey5)
        Me.panKeyboard.Controls.Add(Me.UcKey4)
        Me.panKeyboard.Controls.Add(Me.UcKey3)
        Me.panKeyboard.Controls.Add(Me.UcKey2)
        Me.panKeyboard.Controls.Add(Me.UcKey1)
        Me.panKeyboard.Location = New System.Drawing.Point(16, 134)
        Me.panKeyboard.Name = "panKeyboard"
        Me.panKeyboard.Size = New System.Drawing.Size(969, 360)
        Me.panKeyboard.TabIndex = 0
        '
        'UcKeyScrollLockLed
        '
        Me.UcKeyScrollLockLed.Location = New System.Drawing.Point(904, 8)
        Me.UcKeyScrollLockLed.Name = "UcKeyScrollLockLed"
        Me.UcKeyScrollLockLed.Size = New System.Drawing.Size(64, 16)
        Me.UcKeyScrollLockLed.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKeyScrollLockLed.TabIndex = 347
        Me.UcKeyScrollLockLed.Tag = "ScrollLock"
        '
        'UcKeyCapsLockLed
        '
        Me.UcKeyCapsLockLed.Location = New System.Drawing.Point(840, 8)
        Me.UcKeyCapsLockLed.Name = "UcKeyCapsLockLed"
        Me.UcKeyCapsLockLed.Size = New System.Drawing.Size(64, 16)
        Me.UcKeyCapsLockLed.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKeyCapsLockLed.TabIndex = 346
        Me.UcKeyCapsLockLed.Tag = "CapsLock"
        '
        'UcKeyNumLockLed
        '
        Me.UcKeyNumLockLed.Location = New System.Drawing.Point(776, 8)
        Me.UcKeyNumLockLed.Name = "UcKeyNumLockLed"
        Me.UcKeyNumLockLed.Size = New System.Drawing.Size(64, 16)
        Me.UcKeyNumLockLed.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKeyNumLockLed.TabIndex = 345
        Me.UcKeyNumLockLed.Tag = "NumLock"
        '
        'UcKey111
        '
        Me.UcKey111.Location = New System.Drawing.Point(808, 56)
        Me.UcKey111.Name = "UcKey111"
        Me.UcKey111.Size = New System.Drawing.Size(40, 40)
        Me.UcKey111.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey111.TabIndex = 344
        Me.UcKey111.Tag = "193"
        '
        'UcKey122
        '
        Me.UcKey122.Location = New System.Drawing.Point(728, 96)
        Me.UcKey122.Name = "UcKey122"
        Me.UcKey122.Size = New System.Drawing.Size(40, 40)
        Me.UcKey122.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey122.TabIndex = 343
        Me.UcKey122.Tag = "65"
        '
        'UcKey151
        '
        Me.UcKey151.Location = New System.Drawing.Point(928, 96)
        Me.UcKey151.Name = "UcKey151"
        Me.UcKey151.Size = New System.Drawing.Size(40, 40)
        Me.UcKey151.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey151.TabIndex = 341
        Me.UcKey151.Tag = "70"
        '
        'UcKey149
        '
        Me.UcKey149.Location = New System.Drawing.Point(888, 96)
        Me.UcKey149.Name = "UcKey149"
        Me.UcKey149.Size = New System.Drawing.Size(40, 40)
        Me.UcKey149.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey149.TabIndex = 339
        Me.UcKey149.Tag = "69"
        '
        'UcKey148
        '
        Me.UcKey148.Location = New System.Drawing.Point(544, 232)
        Me.UcKey148.Name = "UcKey148"
        Me.UcKey148.Size = New System.Drawing.Size(40, 40)
        Me.UcKey148.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey148.TabIndex = 338
        Me.UcKey148.Tag = "42"
        '
        'UcKey147
        '
        Me.UcKey147.Location = New System.Drawing.Point(88, 272)
        Me.UcKey147.Name = "UcKey147"
        Me.UcKey147.Size = New System.Drawing.Size(40, 40)
        Me.UcKey147.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey147.TabIndex = 337
        Me.UcKey147.Tag = "45"
        '
        'UcKey129
        '
        Me.UcKey129.Location = New System.Drawing.Point(928, 56)
        Me.UcKey129.Name = "UcKey129"
        Me.UcKey129.Size = New System.Drawing.Size(40, 40)
        Me.UcKey129.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey129.TabIndex = 336
        Me.UcKey129.Tag = "196"
        '
        'UcKey130
        '
        Me.UcKey130.Location = New System.Drawing.Point(888, 56)
        Me.UcKey130.Name = "UcKey130"
        Me.UcKey130.Size = New System.Drawing.Size(40, 40)
        Me.UcKey130.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey130.TabIndex = 335
        Me.UcKey130.Tag = "195"
        '
        'UcKey131
        '
        Me.UcKey131.Location = New System.Drawing.Point(848, 56)
        Me.UcKey131.Name = "UcKey131"
        Me.UcKey131.Size = New System.Drawing.Size(40, 40)
        Me.UcKey131.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey131.TabIndex = 334
        Me.UcKey131.Tag = "194"
        '
        'UcKey132
        '
        Me.UcKey132.Location = New System.Drawing.Point(768, 56)
        Me.UcKey132.Name = "UcKey132"
        Me.UcKey132.Size = New System.Drawing.Size(40, 40)
        Me.UcKey132.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey132.TabIndex = 333
        Me.UcKey132.Tag = "192"
        '
        'UcKey133
        '
        Me.UcKey133.Location = New System.Drawing.Point(728, 56)
        Me.UcKey133.Name = "UcKey133"
        Me.UcKey133.Size = New System.Drawing.Size(40, 40)
        Me.UcKey133.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey133.TabIndex = 332
        Me.UcKey133.Tag = "191"
        '
        'UcKey134
        '
        Me.UcKey134.Location = New System.Drawing.Point(688, 56)
        Me.UcKey134.Name = "UcKey134"
        Me.UcKey134.Size = New System.Drawing.Size(40, 40)
        Me.UcKey134.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey134.TabIndex = 331
        Me.UcKey134.Tag = "190"
        '
        'UcKey135
        '
        Me.UcKey135.Location = New System.Drawing.Point(512, 56)
        Me.UcKey135.Name = "UcKey135"
        Me.UcKey135.Size = New System.Drawing.Size(40, 40)
        Me.UcKey135.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey135.TabIndex = 330
        Me.UcKey135.Tag = "151"
        '
        'UcKey136
        '
        Me.UcKey136.Location = New System.Drawing.Point(472, 56)
        Me.UcKey136.Name = "UcKey136"
        Me.UcKey136.Size = New System.Drawing.Size(40, 40)
        Me.UcKey136.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey136.TabIndex = 329
        Me.UcKey136.Tag = "150"
        '
        'UcKey137
        '
        Me.UcKey137.Location = New System.Drawing.Point(432, 56)
        Me.UcKey137.Name = "UcKey137"
        Me.UcKey137.Size = New System.Drawing.Size(40, 40)
        Me.UcKey137.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey137.TabIndex = 328
        Me.UcKey137.Tag = "149"
        '
        'UcKey138
        '
        Me.UcKey138.Location = New System.Drawing.Point(392, 56)
        Me.UcKey138.Name = "UcKey138"
        Me.UcKey138.Size = New System.Drawing.Size(40, 40)
        Me.UcKey138.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey138.TabIndex = 327
        Me.UcKey138.Tag = "148"
        '
        'UcKey139
        '
        Me.UcKey139.Location = New System.Drawing.Point(344, 56)
        Me.UcKey139.Name = "UcKey139"
        Me.UcKey139.Size = New System.Drawing.Size(40, 40)
        Me.UcKey139.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey139.TabIndex = 326
        Me.UcKey139.Tag = "147"
        '
        'UcKey140
        '
        Me.UcKey140.Location = New System.Drawing.Point(304, 56)
        Me.UcKey140.Name = "UcKey140"
        Me.UcKey140.Size = New System.Drawing.Size(40, 40)
        Me.UcKey140.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey140.TabIndex = 325
        Me.UcKey140.Tag = "146"
        '
        'UcKey141
        '
        Me.UcKey141.Location = New System.Drawing.Point(264, 56)
        Me.UcKey141.Name = "UcKey141"
        Me.UcKey141.Size = New System.Drawing.Size(40, 40)
        Me.UcKey141.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey141.TabIndex = 324
        Me.UcKey141.Tag = "145"
        '
        'UcKey142
        '
        Me.UcKey142.Location = New System.Drawing.Point(224, 56)
        Me.UcKey142.Name = "UcKey142"
        Me.UcKey142.Size = New System.Drawing.Size(40, 40)
        Me.UcKey142.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey142.TabIndex = 323
        Me.UcKey142.Tag = "144"
        '
        'UcKey143
        '
        Me.UcKey143.Location = New System.Drawing.Point(176, 56)
        Me.UcKey143.Name = "UcKey143"
        Me.UcKey143.Size = New System.Drawing.Size(40, 40)
        Me.UcKey143.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey143.TabIndex = 322
        Me.UcKey143.Tag = "143"
        '
        'UcKey144
        '
        Me.UcKey144.Location = New System.Drawing.Point(136, 56)
        Me.UcKey144.Name = "UcKey144"
        Me.UcKey144.Size = New System.Drawing.Size(40, 40)
        Me.UcKey144.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey144.TabIndex = 321
        Me.UcKey144.Tag = "142"
        '
        'UcKey145
        '
        Me.UcKey145.Location = New System.Drawing.Point(96, 56)
        Me.UcKey145.Name = "UcKey145"
        Me.UcKey145.Size = New System.Drawing.Size(40, 40)
        Me.UcKey145.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey145.TabIndex = 320
        Me.UcKey145.Tag = "141"
        '
        'UcKey146
        '
        Me.UcKey146.Location = New System.Drawing.Point(56, 56)
        Me.UcKey146.Name = "UcKey146"
        Me.UcKey146.Size = New System.Drawing.Size(40, 40)
        Me.UcKey146.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey146.TabIndex = 319
        Me.UcKey146.Tag = "140"
        '
        'UcKey128
        '
        Me.UcKey128.Location = New System.Drawing.Point(424, 312)
        Me.UcKey128.Name = "UcKey128"
        Me.UcKey128.Size = New System.Drawing.Size(48, 40)
        Me.UcKey128.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey128.TabIndex = 318
        Me.UcKey128.Tag = "62"
        '
        'UcKey127
        '
        Me.UcKey127.Location = New System.Drawing.Point(152, 312)
        Me.UcKey127.Name = "UcKey127"
        Me.UcKey127.Size = New System.Drawing.Size(48, 40)
        Me.UcKey127.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey127.TabIndex = 317
        Me.UcKey127.Tag = "60"
        '
        'UcKey124
        '
        Me.UcKey124.Location = New System.Drawing.Point(848, 96)
        Me.UcKey124.Name = "UcKey124"
        Me.UcKey124.Size = New System.Drawing.Size(40, 40)
        Me.UcKey124.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey124.TabIndex = 316
        Me.UcKey124.Tag = "68"
        '
        'UcKey125
        '
        Me.UcKey125.Location = New System.Drawing.Point(808, 96)
        Me.UcKey125.Name = "UcKey125"
        Me.UcKey125.Size = New System.Drawing.Size(40, 40)
        Me.UcKey125.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey125.TabIndex = 315
        Me.UcKey125.Tag = "67"
        '
        'UcKey126
        '
        Me.UcKey126.Location = New System.Drawing.Point(768, 96)
        Me.UcKey126.Name = "UcKey126"
        Me.UcKey126.Size = New System.Drawing.Size(40, 40)
        Me.UcKey126.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey126.TabIndex = 314
        Me.UcKey126.Tag = "66"
        '
        'UcKey123
        '
        Me.UcKey123.Location = New System.Drawing.Point(288, 8)
        Me.UcKey123.Name = "UcKey123"
        Me.UcKey123.Size = New System.Drawing.Size(40, 40)
        Me.UcKey123.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey123.TabIndex = 313
        Me.UcKey123.Tag = "167"
        '
        'UcKey121
        '
        Me.UcKey121.Location = New System.Drawing.Point(240, 8)
        Me.UcKey121.Name = "UcKey121"
        Me.UcKey121.Size = New System.Drawing.Size(40, 40)
        Me.UcKey121.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey121.TabIndex = 311
        Me.UcKey121.Tag = "166"
        '
        'UcKey120
        '
        Me.UcKey120.Location = New System.Drawing.Point(200, 8)
        Me.UcKey120.Name = "UcKey120"
        Me.UcKey120.Size = New System.Drawing.Size(40, 40)
        Me.UcKey120.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey120.TabIndex = 310
        Me.UcKey120.Tag = "165"
        '
        'UcKey119
        '
        Me.UcKey119.Location = New System.Drawing.Point(696, 8)
        Me.UcKey119.Name = "UcKey119"
        Me.UcKey119.Size = New System.Drawing.Size(40, 40)
        Me.UcKey119.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey119.TabIndex = 309
        Me.UcKey119.Tag = "177"
        '
        'UcKey104
        '
        Me.UcKey104.Location = New System.Drawing.Point(656, 8)
        Me.UcKey104.Name = "UcKey104"
        Me.UcKey104.Size = New System.Drawing.Size(40, 40)
        Me.UcKey104.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey104.TabIndex = 308
        Me.UcKey104.Tag = "176"
        '
        'UcKey105
        '
        Me.UcKey105.Location = New System.Drawing.Point(616, 8)
        Me.UcKey105.Name = "UcKey105"
        Me.UcKey105.Size = New System.Drawing.Size(40, 40)
        Me.UcKey105.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey105.TabIndex = 307
        Me.UcKey105.Tag = "175"
        '
        'UcKey106
        '
        Me.UcKey106.Location = New System.Drawing.Point(576, 8)
        Me.UcKey106.Name = "UcKey106"
        Me.UcKey106.Size = New System.Drawing.Size(40, 40)
        Me.UcKey106.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey106.TabIndex = 306
        Me.UcKey106.Tag = "174"
        '
        'UcKey107
        '
        Me.UcKey107.Location = New System.Drawing.Point(536, 8)
        Me.UcKey107.Name = "UcKey107"
        Me.UcKey107.Size = New System.Drawing.Size(40, 40)
        Me.UcKey107.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey107.TabIndex = 305
        Me.UcKey107.Tag = "173"
        '
        'UcKey108
        '
        Me.UcKey108.Location = New System.Drawing.Point(496, 8)
        Me.UcKey108.Name = "UcKey108"
        Me.UcKey108.Size = New System.Drawing.Size(40, 40)
        Me.UcKey108.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey108.TabIndex = 304
        Me.UcKey108.Tag = "172"
        '
        'UcKey109
        '
        Me.UcKey109.Location = New System.Drawing.Point(456, 8)
        Me.UcKey109.Name = "UcKey109"
        Me.UcKey109.Size = New System.Drawing.Size(40, 40)
        Me.UcKey109.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey109.TabIndex = 303
        Me.UcKey109.Tag = "171"
        '
        'UcKey110
        '
        Me.UcKey110.Location = New System.Drawing.Point(416, 8)
        Me.UcKey110.Name = "UcKey110"
        Me.UcKey110.Size = New System.Drawing.Size(40, 40)
        Me.UcKey110.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey110.TabIndex = 302
        Me.UcKey110.Tag = "170"
        '
        'UcKey112
        '
        Me.UcKey112.Location = New System.Drawing.Point(368, 8)
        Me.UcKey112.Name = "UcKey112"
        Me.UcKey112.Size = New System.Drawing.Size(40, 40)
        Me.UcKey112.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey112.TabIndex = 300
        Me.UcKey112.Tag = "169"
        '
        'UcKey113
        '
        Me.UcKey113.Location = New System.Drawing.Point(328, 8)
        Me.UcKey113.Name = "UcKey113"
        Me.UcKey113.Size = New System.Drawing.Size(40, 40)
        Me.UcKey113.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey113.TabIndex = 299
        Me.UcKey113.Tag = "168"
        '
        'UcKey114
        '
        Me.UcKey114.Location = New System.Drawing.Point(160, 8)
        Me.UcKey114.Name = "UcKey114"
        Me.UcKey114.Size = New System.Drawing.Size(40, 40)
        Me.UcKey114.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey114.TabIndex = 298
        Me.UcKey114.Tag = "164"
        '
        'UcKey115
        '
        Me.UcKey115.Location = New System.Drawing.Point(80, 8)
        Me.UcKey115.Name = "UcKey115"
        Me.UcKey115.Size = New System.Drawing.Size(40, 40)
        Me.UcKey115.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey115.TabIndex = 297
        Me.UcKey115.Tag = "163"
        '
        'UcKey116
        '
        Me.UcKey116.Location = New System.Drawing.Point(120, 8)
        Me.UcKey116.Name = "UcKey116"
        Me.UcKey116.Size = New System.Drawing.Size(40, 40)
        Me.UcKey116.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey116.TabIndex = 296
        Me.UcKey116.Tag = "162"
        '
        'UcKey117
        '
        Me.UcKey117.Location = New System.Drawing.Point(40, 8)
        Me.UcKey117.Name = "UcKey117"
        Me.UcKey117.Size = New System.Drawing.Size(40, 40)
        Me.UcKey117.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey117.TabIndex = 295
        Me.UcKey117.Tag = "161"
        '
        'UcKey118
        '
        Me.UcKey118.Location = New System.Drawing.Point(0, 8)
        Me.UcKey118.Name = "UcKey118"
        Me.UcKey118.Size = New System.Drawing.Size(40, 40)
        Me.UcKey118.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey118.TabIndex = 294
        Me.UcKey118.Tag = "160"
        '
        'UcKey87
        '
        Me.UcKey87.Location = New System.Drawing.Point(640, 96)
        Me.UcKey87.Name = "UcKey87"
        Me.UcKey87.Size = New System.Drawing.Size(40, 40)
        Me.UcKey87.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey87.TabIndex = 293
        Me.UcKey87.Tag = "126"
        '
        'UcKey102
        '
        Me.UcKey102.Location = New System.Drawing.Point(600, 96)
        Me.UcKey102.Name = "UcKey102"
        Me.UcKey102.Size = New System.Drawing.Size(40, 40)
        Me.UcKey102.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey102.TabIndex = 292
        Me.UcKey102.Tag = "125"
        '
        'UcKey103
        '
        Me.UcKey103.Location = New System.Drawing.Point(560, 96)
        Me.UcKey103.Name = "UcKey103"
        Me.UcKey103.Size = New System.Drawing.Size(40, 40)
        Me.UcKey103.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey103.TabIndex = 291
        Me.UcKey103.Tag = "124"
        '
        'UcKey79
        '
        Me.UcKey79.Location = New System.Drawing.Point(512, 96)
        Me.UcKey79.Name = "UcKey79"
        Me.UcKey79.Size = New System.Drawing.Size(40, 40)
        Me.UcKey79.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey79.TabIndex = 290
        Me.UcKey79.Tag = "123"
        '
        'UcKey89
        '
        Me.UcKey89.Location = New System.Drawing.Point(472, 96)
        Me.UcKey89.Name = "UcKey89"
        Me.UcKey89.Size = New System.Drawing.Size(40, 40)
        Me.UcKey89.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey89.TabIndex = 289
        Me.UcKey89.Tag = "122"
        '
        'UcKey91
        '
        Me.UcKey91.Location = New System.Drawing.Point(432, 96)
        Me.UcKey91.Name = "UcKey91"
        Me.UcKey91.Size = New System.Drawing.Size(40, 40)
        Me.UcKey91.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey91.TabIndex = 288
        Me.UcKey91.Tag = "121"
        '
        'UcKey92
        '
        Me.UcKey92.Location = New System.Drawing.Point(392, 96)
        Me.UcKey92.Name = "UcKey92"
        Me.UcKey92.Size = New System.Drawing.Size(40, 40)
        Me.UcKey92.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey92.TabIndex = 287
        Me.UcKey92.Tag = "120"
        '
        'UcKey93
        '
        Me.UcKey93.Location = New System.Drawing.Point(344, 96)
        Me.UcKey93.Name = "UcKey93"
        Me.UcKey93.Size = New System.Drawing.Size(40, 40)
        Me.UcKey93.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey93.TabIndex = 286
        Me.UcKey93.Tag = "119"
        '
        'UcKey94
        '
        Me.UcKey94.Location = New System.Drawing.Point(304, 96)
        Me.UcKey94.Name = "UcKey94"
        Me.UcKey94.Size = New System.Drawing.Size(40, 40)
        Me.UcKey94.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey94.TabIndex = 285
        Me.UcKey94.Tag = "118"
        '
        'UcKey95
        '
        Me.UcKey95.Location = New System.Drawing.Point(264, 96)
        Me.UcKey95.Name = "UcKey95"
        Me.UcKey95.Size = New System.Drawing.Size(40, 40)
        Me.UcKey95.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey95.TabIndex = 284
        Me.UcKey95.Tag = "117"
        '
        'UcKey96
        '
        Me.UcKey96.Location = New System.Drawing.Point(224, 96)
        Me.UcKey96.Name = "UcKey96"
        Me.UcKey96.Size = New System.Drawing.Size(40, 40)
        Me.UcKey96.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey96.TabIndex = 283
        Me.UcKey96.Tag = "116"
        '
        'UcKey97
        '
        Me.UcKey97.Location = New System.Drawing.Point(176, 96)
        Me.UcKey97.Name = "UcKey97"
        Me.UcKey97.Size = New System.Drawing.Size(40, 40)
        Me.UcKey97.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey97.TabIndex = 282
        Me.UcKey97.Tag = "115"
        '
        'UcKey98
        '
        Me.UcKey98.Location = New System.Drawing.Point(136, 96)
        Me.UcKey98.Name = "UcKey98"
        Me.UcKey98.Size = New System.Drawing.Size(40, 40)
        Me.UcKey98.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey98.TabIndex = 281
        Me.UcKey98.Tag = "114"
        '
        'UcKey99
        '
        Me.UcKey99.Location = New System.Drawing.Point(96, 96)
        Me.UcKey99.Name = "UcKey99"
        Me.UcKey99.Size = New System.Drawing.Size(40, 40)
        Me.UcKey99.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey99.TabIndex = 280
        Me.UcKey99.Tag = "113"
        '
        'UcKey100
        '
        Me.UcKey100.Location = New System.Drawing.Point(56, 96)
        Me.UcKey100.Name = "UcKey100"
        Me.UcKey100.Size = New System.Drawing.Size(40, 40)
        Me.UcKey100.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey100.TabIndex = 279
        Me.UcKey100.Tag = "112"
        '
        'UcKey101
        '
        Me.UcKey101.Location = New System.Drawing.Point(0, 96)
        Me.UcKey101.Name = "UcKey101"
        Me.UcKey101.Size = New System.Drawing.Size(48, 40)
        Me.UcKey101.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey101.TabIndex = 278
        Me.UcKey101.Tag = "110"
        '
        'UcKey88
        '
        Me.UcKey88.Location = New System.Drawing.Point(888, 312)
        Me.UcKey88.Name = "UcKey88"
        Me.UcKey88.Size = New System.Drawing.Size(40, 40)
        Me.UcKey88.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey88.TabIndex = 277
        Me.UcKey88.Tag = "104"
        '
        'UcKey90
        '
        Me.UcKey90.Location = New System.Drawing.Point(808, 312)
        Me.UcKey90.Name = "UcKey90"
        Me.UcKey90.Size = New System.Drawing.Size(80, 40)
        Me.UcKey90.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey90.TabIndex = 276
        Me.UcKey90.Tag = "99"
        '
        'UcKey83
        '
        Me.UcKey83.Location = New System.Drawing.Point(928, 272)
        Me.UcKey83.Name = "UcKey83"
        Me.UcKey83.Size = New System.Drawing.Size(40, 80)
        Me.UcKey83.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey83.TabIndex = 275
        Me.UcKey83.Tag = "108"
        '
        'UcKey84
        '
        Me.UcKey84.Location = New System.Drawing.Point(888, 272)
        Me.UcKey84.Name = "UcKey84"
        Me.UcKey84.Size = New System.Drawing.Size(40, 40)
        Me.UcKey84.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey84.TabIndex = 274
        Me.UcKey84.Tag = "103"
        '
        'UcKey85
        '
        Me.UcKey85.Location = New System.Drawing.Point(848, 272)
        Me.UcKey85.Name = "UcKey85"
        Me.UcKey85.Size = New System.Drawing.Size(40, 40)
        Me.UcKey85.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey85.TabIndex = 273
        Me.UcKey85.Tag = "98"
        '
        'UcKey86
        '
        Me.UcKey86.Location = New System.Drawing.Point(808, 272)
        Me.UcKey86.Name = "UcKey86"
        Me.UcKey86.Size = New System.Drawing.Size(40, 40)
        Me.UcKey86.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey86.TabIndex = 272
        Me.UcKey86.Tag = "93"
        '
        'UcKey80
        '
        Me.UcKey80.Location = New System.Drawing.Point(888, 232)
        Me.UcKey80.Name = "UcKey80"
        Me.UcKey80.Size = New System.Drawing.Size(40, 40)
        Me.UcKey80.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey80.TabIndex = 271
        Me.UcKey80.Tag = "102"
        '
        'UcKey81
        '
        Me.UcKey81.Location = New System.Drawing.Point(848, 232)
        Me.UcKey81.Name = "UcKey81"
        Me.UcKey81.Size = New System.Drawing.Size(40, 40)
        Me.UcKey81.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey81.TabIndex = 270
        Me.UcKey81.Tag = "97"
        '
        'UcKey82
        '
        Me.UcKey82.Location = New System.Drawing.Point(808, 232)
        Me.UcKey82.Name = "UcKey82"
        Me.UcKey82.Size = New System.Drawing.Size(40, 40)
        Me.UcKey82.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey82.TabIndex = 269
        Me.UcKey82.Tag = "92"
        '
        'UcKey75
        '
        Me.UcKey75.Location = New System.Drawing.Point(928, 192)
        Me.UcKey75.Name = "UcKey75"
        Me.UcKey75.Size = New System.Drawing.Size(40, 80)
        Me.UcKey75.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey75.TabIndex = 268
        Me.UcKey75.Tag = "106"
        '
        'UcKey76
        '
        Me.UcKey76.Location = New System.Drawing.Point(888, 192)
        Me.UcKey76.Name = "UcKey76"
        Me.UcKey76.Size = New System.Drawing.Size(40, 40)
        Me.UcKey76.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey76.TabIndex = 267
        Me.UcKey76.Tag = "101"
        '
        'UcKey77
        '
        Me.UcKey77.Location = New System.Drawing.Point(848, 192)
        Me.UcKey77.Name = "UcKey77"
        Me.UcKey77.Size = New System.Drawing.Size(40, 40)
        Me.UcKey77.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey77.TabIndex = 266
        Me.UcKey77.Tag = "96"
        '
        'UcKey78
        '
        Me.UcKey78.Location = New System.Drawing.Point(808, 192)
        Me.UcKey78.Name = "UcKey78"
        Me.UcKey78.Size = New System.Drawing.Size(40, 40)
        Me.UcKey78.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey78.TabIndex = 265
        Me.UcKey78.Tag = "91"
        '
        'UcKey74
        '
        Me.UcKey74.Location = New System.Drawing.Point(712, 272)
        Me.UcKey74.Name = "UcKey74"
        Me.UcKey74.Size = New System.Drawing.Size(40, 40)
        Me.UcKey74.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey74.TabIndex = 264
        Me.UcKey74.Tag = "83"
        '
        'UcKey73
        '
        Me.UcKey73.Location = New System.Drawing.Point(752, 312)
        Me.UcKey73.Name = "UcKey73"
        Me.UcKey73.Size = New System.Drawing.Size(40, 40)
        Me.UcKey73.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey73.TabIndex = 263
        Me.UcKey73.Tag = "89"
        '
        'UcKey67
        '
        Me.UcKey67.Location = New System.Drawing.Point(712, 312)
        Me.UcKey67.Name = "UcKey67"
        Me.UcKey67.Size = New System.Drawing.Size(40, 40)
        Me.UcKey67.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey67.TabIndex = 262
        Me.UcKey67.Tag = "84"
        '
        'UcKey72
        '
        Me.UcKey72.Location = New System.Drawing.Point(672, 312)
        Me.UcKey72.Name = "UcKey72"
        Me.UcKey72.Size = New System.Drawing.Size(40, 40)
        Me.UcKey72.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey72.TabIndex = 261
        Me.UcKey72.Tag = "79"
        '
        'UcKey53
        '
        Me.UcKey53.Location = New System.Drawing.Point(752, 152)
        Me.UcKey53.Name = "UcKey53"
        Me.UcKey53.Size = New System.Drawing.Size(40, 40)
        Me.UcKey53.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey53.TabIndex = 260
        Me.UcKey53.Tag = "85"
        '
        'UcKey55
        '
        Me.UcKey55.Location = New System.Drawing.Point(752, 192)
        Me.UcKey55.Name = "UcKey55"
        Me.UcKey55.Size = New System.Drawing.Size(40, 40)
        Me.UcKey55.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey55.TabIndex = 259
        Me.UcKey55.Tag = "86"
        '
        'UcKey20
        '
        Me.UcKey20.Location = New System.Drawing.Point(712, 192)
        Me.UcKey20.Name = "UcKey20"
        Me.UcKey20.Size = New System.Drawing.Size(40, 40)
        Me.UcKey20.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey20.TabIndex = 258
        Me.UcKey20.Tag = "81"
        '
        'UcKey52
        '
        Me.UcKey52.Location = New System.Drawing.Point(672, 192)
        Me.UcKey52.Name = "UcKey52"
        Me.UcKey52.Size = New System.Drawing.Size(40, 40)
        Me.UcKey52.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey52.TabIndex = 257
        Me.UcKey52.Tag = "76"
        '
        'UcKey21
        '
        Me.UcKey21.Location = New System.Drawing.Point(568, 312)
        Me.UcKey21.Name = "UcKey21"
        Me.UcKey21.Size = New System.Drawing.Size(48, 40)
        Me.UcKey21.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey21.TabIndex = 256
        Me.UcKey21.Tag = "64"
        '
        'UcKey36
        '
        Me.UcKey36.Location = New System.Drawing.Point(520, 312)
        Me.UcKey36.Name = "UcKey36"
        Me.UcKey36.Size = New System.Drawing.Size(48, 40)
        Me.UcKey36.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey36.TabIndex = 255
        Me.UcKey36.Tag = "129"
        '
        'UcKey37
        '
        Me.UcKey37.Location = New System.Drawing.Point(472, 312)
        Me.UcKey37.Name = "UcKey37"
        Me.UcKey37.Size = New System.Drawing.Size(48, 40)
        Me.UcKey37.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey37.TabIndex = 254
        Me.UcKey37.Tag = "128"
        '
        'UcKey68
        '
        Me.UcKey68.Location = New System.Drawing.Point(200, 312)
        Me.UcKey68.Name = "UcKey68"
        Me.UcKey68.Size = New System.Drawing.Size(224, 40)
        Me.UcKey68.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey68.TabIndex = 253
        Me.UcKey68.Tag = "61"
        '
        'UcKey70
        '
        Me.UcKey70.Location = New System.Drawing.Point(104, 312)
        Me.UcKey70.Name = "UcKey70"
        Me.UcKey70.Size = New System.Drawing.Size(48, 40)
        Me.UcKey70.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey70.TabIndex = 251
        Me.UcKey70.Tag = "127"
        '
        'UcKey71
        '
        Me.UcKey71.Location = New System.Drawing.Point(0, 312)
        Me.UcKey71.Name = "UcKey71"
        Me.UcKey71.Size = New System.Drawing.Size(104, 40)
        Me.UcKey71.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey71.TabIndex = 250
        Me.UcKey71.Tag = "58"
        '
        'UcKey54
        '
        Me.UcKey54.Location = New System.Drawing.Point(528, 272)
        Me.UcKey54.Name = "UcKey54"
        Me.UcKey54.Size = New System.Drawing.Size(128, 40)
        Me.UcKey54.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey54.TabIndex = 249
        Me.UcKey54.Tag = "57"
        '
        'UcKey56
        '
        Me.UcKey56.Location = New System.Drawing.Point(488, 272)
        Me.UcKey56.Name = "UcKey56"
        Me.UcKey56.Size = New System.Drawing.Size(40, 40)
        Me.UcKey56.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey56.TabIndex = 248
        Me.UcKey56.Tag = "55"
        '
        'UcKey57
        '
        Me.UcKey57.Location = New System.Drawing.Point(448, 272)
        Me.UcKey57.Name = "UcKey57"
        Me.UcKey57.Size = New System.Drawing.Size(40, 40)
        Me.UcKey57.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey57.TabIndex = 247
        Me.UcKey57.Tag = "54"
        '
        'UcKey58
        '
        Me.UcKey58.Location = New System.Drawing.Point(408, 272)
        Me.UcKey58.Name = "UcKey58"
        Me.UcKey58.Size = New System.Drawing.Size(40, 40)
        Me.UcKey58.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey58.TabIndex = 246
        Me.UcKey58.Tag = "53"
        '
        'UcKey59
        '
        Me.UcKey59.Location = New System.Drawing.Point(368, 272)
        Me.UcKey59.Name = "UcKey59"
        Me.UcKey59.Size = New System.Drawing.Size(40, 40)
        Me.UcKey59.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey59.TabIndex = 245
        Me.UcKey59.Tag = "52"
        '
        'UcKey60
        '
        Me.UcKey60.Location = New System.Drawing.Point(328, 272)
        Me.UcKey60.Name = "UcKey60"
        Me.UcKey60.Size = New System.Drawing.Size(40, 40)
        Me.UcKey60.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey60.TabIndex = 244
        Me.UcKey60.Tag = "51"
        '
        'UcKey61
        '
        Me.UcKey61.Location = New System.Drawing.Point(288, 272)
        Me.UcKey61.Name = "UcKey61"
        Me.UcKey61.Size = New System.Drawing.Size(40, 40)
        Me.UcKey61.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey61.TabIndex = 243
        Me.UcKey61.Tag = "50"
        '
        'UcKey62
        '
        Me.UcKey62.Location = New System.Drawing.Point(248, 272)
        Me.UcKey62.Name = "UcKey62"
        Me.UcKey62.Size = New System.Drawing.Size(40, 40)
        Me.UcKey62.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey62.TabIndex = 242
        Me.UcKey62.Tag = "49"
        '
        'UcKey63
        '
        Me.UcKey63.Location = New System.Drawing.Point(208, 272)
        Me.UcKey63.Name = "UcKey63"
        Me.UcKey63.Size = New System.Drawing.Size(40, 40)
        Me.UcKey63.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey63.TabIndex = 241
        Me.UcKey63.Tag = "48"
        '
        'UcKey64
        '
        Me.UcKey64.Location = New System.Drawing.Point(168, 272)
        Me.UcKey64.Name = "UcKey64"
        Me.UcKey64.Size = New System.Drawing.Size(40, 40)
        Me.UcKey64.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey64.TabIndex = 240
        Me.UcKey64.Tag = "47"
        '
        'UcKey65
        '
        Me.UcKey65.Location = New System.Drawing.Point(128, 272)
        Me.UcKey65.Name = "UcKey65"
        Me.UcKey65.Size = New System.Drawing.Size(40, 40)
        Me.UcKey65.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey65.TabIndex = 239
        Me.UcKey65.Tag = "46"
        '
        'UcKey66
        '
        Me.UcKey66.Location = New System.Drawing.Point(0, 272)
        Me.UcKey66.Name = "UcKey66"
        Me.UcKey66.Size = New System.Drawing.Size(88, 40)
        Me.UcKey66.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey66.TabIndex = 238
        Me.UcKey66.Tag = "44"
        '
        'UcKey38
        '
        Me.UcKey38.Location = New System.Drawing.Point(584, 232)
        Me.UcKey38.Name = "UcKey38"
        Me.UcKey38.Size = New System.Drawing.Size(72, 40)
        Me.UcKey38.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey38.TabIndex = 237
        Me.UcKey38.Tag = "43"
        '
        'UcKey39
        '
        Me.UcKey39.Location = New System.Drawing.Point(504, 232)
        Me.UcKey39.Name = "UcKey39"
        Me.UcKey39.Size = New System.Drawing.Size(40, 40)
        Me.UcKey39.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey39.TabIndex = 236
        Me.UcKey39.Tag = "41"
        '
        'UcKey41
        '
        Me.UcKey41.Location = New System.Drawing.Point(464, 232)
        Me.UcKey41.Name = "UcKey41"
        Me.UcKey41.Size = New System.Drawing.Size(40, 40)
        Me.UcKey41.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey41.TabIndex = 235
        Me.UcKey41.Tag = "40"
        '
        'UcKey42
        '
        Me.UcKey42.Location = New System.Drawing.Point(424, 232)
        Me.UcKey42.Name = "UcKey42"
        Me.UcKey42.Size = New System.Drawing.Size(40, 40)
        Me.UcKey42.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey42.TabIndex = 234
        Me.UcKey42.Tag = "39"
        '
        'UcKey43
        '
        Me.UcKey43.Location = New System.Drawing.Point(384, 232)
        Me.UcKey43.Name = "UcKey43"
        Me.UcKey43.Size = New System.Drawing.Size(40, 40)
        Me.UcKey43.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey43.TabIndex = 233
        Me.UcKey43.Tag = "38"
        '
        'UcKey44
        '
        Me.UcKey44.Location = New System.Drawing.Point(344, 232)
        Me.UcKey44.Name = "UcKey44"
        Me.UcKey44.Size = New System.Drawing.Size(40, 40)
        Me.UcKey44.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey44.TabIndex = 232
        Me.UcKey44.Tag = "37"
        '
        'UcKey45
        '
        Me.UcKey45.Location = New System.Drawing.Point(304, 232)
        Me.UcKey45.Name = "UcKey45"
        Me.UcKey45.Size = New System.Drawing.Size(40, 40)
        Me.UcKey45.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey45.TabIndex = 231
        Me.UcKey45.Tag = "36"
        '
        'UcKey46
        '
        Me.UcKey46.Location = New System.Drawing.Point(264, 232)
        Me.UcKey46.Name = "UcKey46"
        Me.UcKey46.Size = New System.Drawing.Size(40, 40)
        Me.UcKey46.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey46.TabIndex = 230
        Me.UcKey46.Tag = "35"
        '
        'UcKey47
        '
        Me.UcKey47.Location = New System.Drawing.Point(224, 232)
        Me.UcKey47.Name = "UcKey47"
        Me.UcKey47.Size = New System.Drawing.Size(40, 40)
        Me.UcKey47.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey47.TabIndex = 229
        Me.UcKey47.Tag = "34"
        '
        'UcKey48
        '
        Me.UcKey48.Location = New System.Drawing.Point(184, 232)
        Me.UcKey48.Name = "UcKey48"
        Me.UcKey48.Size = New System.Drawing.Size(40, 40)
        Me.UcKey48.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey48.TabIndex = 228
        Me.UcKey48.Tag = "33"
        '
        'UcKey49
        '
        Me.UcKey49.Location = New System.Drawing.Point(144, 232)
        Me.UcKey49.Name = "UcKey49"
        Me.UcKey49.Size = New System.Drawing.Size(40, 40)
        Me.UcKey49.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey49.TabIndex = 227
        Me.UcKey49.Tag = "32"
        '
        'UcKey50
        '
        Me.UcKey50.Location = New System.Drawing.Point(104, 232)
        Me.UcKey50.Name = "UcKey50"
        Me.UcKey50.Size = New System.Drawing.Size(40, 40)
        Me.UcKey50.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey50.TabIndex = 226
        Me.UcKey50.Tag = "31"
        '
        'UcKey51
        '
        Me.UcKey51.Location = New System.Drawing.Point(0, 232)
        Me.UcKey51.Name = "UcKey51"
        Me.UcKey51.Size = New System.Drawing.Size(104, 40)
        Me.UcKey51.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey51.TabIndex = 225
        Me.UcKey51.Tag = "30"
        '
        'UcKey22
        '
        Me.UcKey22.Location = New System.Drawing.Point(520, 192)
        Me.UcKey22.Name = "UcKey22"
        Me.UcKey22.Size = New System.Drawing.Size(40, 40)
        Me.UcKey22.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey22.TabIndex = 224
        Me.UcKey22.Tag = "28"
        '
        'UcKey23
        '
        Me.UcKey23.Location = New System.Drawing.Point(560, 192)
        Me.UcKey23.Name = "UcKey23"
        Me.UcKey23.Size = New System.Drawing.Size(96, 40)
        Me.UcKey23.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey23.TabIndex = 223
        Me.UcKey23.Tag = "29"
        '
        'UcKey24
        '
        Me.UcKey24.Location = New System.Drawing.Point(480, 192)
        Me.UcKey24.Name = "UcKey24"
        Me.UcKey24.Size = New System.Drawing.Size(40, 40)
        Me.UcKey24.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey24.TabIndex = 222
        Me.UcKey24.Tag = "27"
        '
        'UcKey25
        '
        Me.UcKey25.Location = New System.Drawing.Point(440, 192)
        Me.UcKey25.Name = "UcKey25"
        Me.UcKey25.Size = New System.Drawing.Size(40, 40)
        Me.UcKey25.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey25.TabIndex = 221
        Me.UcKey25.Tag = "26"
        '
        'UcKey26
        '
        Me.UcKey26.Location = New System.Drawing.Point(400, 192)
        Me.UcKey26.Name = "UcKey26"
        Me.UcKey26.Size = New System.Drawing.Size(40, 40)
        Me.UcKey26.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey26.TabIndex = 220
        Me.UcKey26.Tag = "25"
        '
        'UcKey27
        '
        Me.UcKey27.Location = New System.Drawing.Point(360, 192)
        Me.UcKey27.Name = "UcKey27"
        Me.UcKey27.Size = New System.Drawing.Size(40, 40)
        Me.UcKey27.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey27.TabIndex = 219
        Me.UcKey27.Tag = "24"
        '
        'UcKey28
        '
        Me.UcKey28.Location = New System.Drawing.Point(320, 192)
        Me.UcKey28.Name = "UcKey28"
        Me.UcKey28.Size = New System.Drawing.Size(40, 40)
        Me.UcKey28.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey28.TabIndex = 218
        Me.UcKey28.Tag = "23"
        '
        'UcKey29
        '
        Me.UcKey29.Location = New System.Drawing.Point(280, 192)
        Me.UcKey29.Name = "UcKey29"
        Me.UcKey29.Size = New System.Drawing.Size(40, 40)
        Me.UcKey29.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey29.TabIndex = 217
        Me.UcKey29.Tag = "22"
        '
        'UcKey30
        '
        Me.UcKey30.Location = New System.Drawing.Point(240, 192)
        Me.UcKey30.Name = "UcKey30"
        Me.UcKey30.Size = New System.Drawing.Size(40, 40)
        Me.UcKey30.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey30.TabIndex = 216
        Me.UcKey30.Tag = "21"
        '
        'UcKey31
        '
        Me.UcKey31.Location = New System.Drawing.Point(200, 192)
        Me.UcKey31.Name = "UcKey31"
        Me.UcKey31.Size = New System.Drawing.Size(40, 40)
        Me.UcKey31.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey31.TabIndex = 215
        Me.UcKey31.Tag = "20"
        '
        'UcKey32
        '
        Me.UcKey32.Location = New System.Drawing.Point(160, 192)
        Me.UcKey32.Name = "UcKey32"
        Me.UcKey32.Size = New System.Drawing.Size(40, 40)
        Me.UcKey32.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey32.TabIndex = 214
        Me.UcKey32.Tag = "19"
        '
        'UcKey33
        '
        Me.UcKey33.Location = New System.Drawing.Point(120, 192)
        Me.UcKey33.Name = "UcKey33"
        Me.UcKey33.Size = New System.Drawing.Size(40, 40)
        Me.UcKey33.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey33.TabIndex = 213
        Me.UcKey33.Tag = "18"
        '
        'UcKey34
        '
        Me.UcKey34.Location = New System.Drawing.Point(80, 192)
        Me.UcKey34.Name = "UcKey34"
        Me.UcKey34.Size = New System.Drawing.Size(40, 40)
        Me.UcKey34.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey34.TabIndex = 212
        Me.UcKey34.Tag = "17"
        '
        'UcKey35
        '
        Me.UcKey35.Location = New System.Drawing.Point(0, 192)
        Me.UcKey35.Name = "UcKey35"
        Me.UcKey35.Size = New System.Drawing.Size(80, 40)
        Me.UcKey35.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey35.TabIndex = 211
        Me.UcKey35.Tag = "16"
        '
        'UcKey40
        '
        Me.UcKey40.Location = New System.Drawing.Point(496, 152)
        Me.UcKey40.Name = "UcKey40"
        Me.UcKey40.Size = New System.Drawing.Size(40, 40)
        Me.UcKey40.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey40.TabIndex = 210
        Me.UcKey40.Tag = "13"
        '
        'UcKey19
        '
        Me.UcKey19.Location = New System.Drawing.Point(928, 152)
        Me.UcKey19.Name = "UcKey19"
        Me.UcKey19.Size = New System.Drawing.Size(40, 40)
        Me.UcKey19.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey19.TabIndex = 209
        Me.UcKey19.Tag = "105"
        '
        'UcKey15
        '
        Me.UcKey15.Location = New System.Drawing.Point(888, 152)
        Me.UcKey15.Name = "UcKey15"
        Me.UcKey15.Size = New System.Drawing.Size(40, 40)
        Me.UcKey15.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey15.TabIndex = 208
        Me.UcKey15.Tag = "100"
        '
        'UcKey16
        '
        Me.UcKey16.Location = New System.Drawing.Point(848, 152)
        Me.UcKey16.Name = "UcKey16"
        Me.UcKey16.Size = New System.Drawing.Size(40, 40)
        Me.UcKey16.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey16.TabIndex = 207
        Me.UcKey16.Tag = "95"
        '
        'UcKey17
        '
        Me.UcKey17.Location = New System.Drawing.Point(808, 152)
        Me.UcKey17.Name = "UcKey17"
        Me.UcKey17.Size = New System.Drawing.Size(40, 40)
        Me.UcKey17.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey17.TabIndex = 206
        Me.UcKey17.Tag = "90"
        '
        'UcKey18
        '
        Me.UcKey18.Location = New System.Drawing.Point(712, 152)
        Me.UcKey18.Name = "UcKey18"
        Me.UcKey18.Size = New System.Drawing.Size(40, 40)
        Me.UcKey18.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey18.TabIndex = 205
        Me.UcKey18.Tag = "80"
        '
        'UcKey11
        '
        Me.UcKey11.Location = New System.Drawing.Point(672, 152)
        Me.UcKey11.Name = "UcKey11"
        Me.UcKey11.Size = New System.Drawing.Size(40, 40)
        Me.UcKey11.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey11.TabIndex = 204
        Me.UcKey11.Tag = "75"
        '
        'UcKey12
        '
        Me.UcKey12.Location = New System.Drawing.Point(536, 152)
        Me.UcKey12.Name = "UcKey12"
        Me.UcKey12.Size = New System.Drawing.Size(120, 40)
        Me.UcKey12.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey12.TabIndex = 203
        Me.UcKey12.Tag = "15"
        '
        'UcKey13
        '
        Me.UcKey13.Location = New System.Drawing.Point(456, 152)
        Me.UcKey13.Name = "UcKey13"
        Me.UcKey13.Size = New System.Drawing.Size(40, 40)
        Me.UcKey13.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey13.TabIndex = 202
        Me.UcKey13.Tag = "12"
        '
        'UcKey14
        '
        Me.UcKey14.Location = New System.Drawing.Point(416, 152)
        Me.UcKey14.Name = "UcKey14"
        Me.UcKey14.Size = New System.Drawing.Size(40, 40)
        Me.UcKey14.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey14.TabIndex = 201
        Me.UcKey14.Tag = "11"
        '
        'UcKey6
        '
        Me.UcKey6.Location = New System.Drawing.Point(376, 152)
        Me.UcKey6.Name = "UcKey6"
        Me.UcKey6.Size = New System.Drawing.Size(40, 40)
        Me.UcKey6.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey6.TabIndex = 200
        Me.UcKey6.Tag = "10"
        '
        'UcKey7
        '
        Me.UcKey7.Location = New System.Drawing.Point(336, 152)
        Me.UcKey7.Name = "UcKey7"
        Me.UcKey7.Size = New System.Drawing.Size(40, 40)
        Me.UcKey7.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey7.TabIndex = 199
        Me.UcKey7.Tag = "9"
        '
        'UcKey8
        '
        Me.UcKey8.Location = New System.Drawing.Point(296, 152)
        Me.UcKey8.Name = "UcKey8"
        Me.UcKey8.Size = New System.Drawing.Size(40, 40)
        Me.UcKey8.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey8.TabIndex = 198
        Me.UcKey8.Tag = "8"
        '
        'UcKey9
        '
        Me.UcKey9.Location = New System.Drawing.Point(256, 152)
        Me.UcKey9.Name = "UcKey9"
        Me.UcKey9.Size = New System.Drawing.Size(40, 40)
        Me.UcKey9.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey9.TabIndex = 197
        Me.UcKey9.Tag = "7"
        '
        'UcKey10
        '
        Me.UcKey10.Location = New System.Drawing.Point(216, 152)
        Me.UcKey10.Name = "UcKey10"
        Me.UcKey10.Size = New System.Drawing.Size(40, 40)
        Me.UcKey10.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey10.TabIndex = 196
        Me.UcKey10.Tag = "6"
        '
        'UcKey5
        '
        Me.UcKey5.Location = New System.Drawing.Point(176, 152)
        Me.UcKey5.Name = "UcKey5"
        Me.UcKey5.Size = New System.Drawing.Size(40, 40)
        Me.UcKey5.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey5.TabIndex = 195
        Me.UcKey5.Tag = "5"
        '
        'UcKey4
        '
        Me.UcKey4.Location = New System.Drawing.Point(136, 152)
        Me.UcKey4.Name = "UcKey4"
        Me.UcKey4.Size = New System.Drawing.Size(40, 40)
        Me.UcKey4.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey4.TabIndex = 194
        Me.UcKey4.Tag = "4"
        '
        'UcKey3
        '
        Me.UcKey3.Location = New System.Drawing.Point(96, 152)
        Me.UcKey3.Name = "UcKey3"
        Me.UcKey3.Size = New System.Drawing.Size(40, 40)
        Me.UcKey3.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey3.TabIndex = 193
        Me.UcKey3.Tag = "3"
        '
        'UcKey2
        '
        Me.UcKey2.Location = New System.Drawing.Point(56, 152)
        Me.UcKey2.Name = "UcKey2"
        Me.UcKey2.Size = New System.Drawing.Size(40, 40)
        Me.UcKey2.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey2.TabIndex = 192
        Me.UcKey2.Tag = "2"
        '
        'UcKey1
        '
        Me.UcKey1.Location = New System.Drawing.Point(0, 152)
        Me.UcKey1.Name = "UcKey1"
        Me.UcKey1.Size = New System.Drawing.Size(56, 40)
        Me.UcKey1.Status = CType(UCKey.emStatus.Null, Object)
        Me.UcKey1.TabIndex = 191
        Me.UcKey1.Tag = "1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.chkWriteLog)
        Me.Panel1.Controls.Add(Me.lblKeyScanCode)
        Me.Panel1.Controls.Add(Me.lblVKeyCode)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.btnExit)
        Me.Panel1.Controls.Add(Me.btnClear)
        Me.Panel1.Controls.Add(Me.lblTypematicRate)
        Me.Panel1.Controls.Add(Me.lblDelayTime)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtEvent)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(16, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(968, 101)
        Me.Panel1.TabIndex = 1
        '
        'chkWriteLog
        '
        Me.chkWriteLog.Location = New System.Drawing.Point(552, 7)
        Me.chkWriteLog.Name = "chkWriteLog"
        Me.chkWriteLog.Size = New System.Drawing.Size(144, 24)
        Me.chkWriteLog.TabIndex = 11
        Me.chkWriteLog.TabStop = False
        Me.chkWriteLog.Text = "Write to Log file"
        '
        'lblKeyScanCode
        '
        Me.lblKeyScanCode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKeyScanCode.Location = New System.Drawing.Point(368, 39)
        Me.lblKeyScanCode.Name = "lblKeyScanCode"
        Me.lblKeyScanCode.Size = New System.Drawing.Size(104, 23)
        Me.lblKeyScanCode.TabIndex = 10
        '
        'lblVKeyCode
        '
        Me.lblVKeyCode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVKeyCode.Location = New System.Drawing.Point(368, 15)
        Me.lblVKeyCode.Name = "lblVKeyCode"
        Me.lblVKeyCode.Size = New System.Drawing.Size(104, 23)
        Me.lblVKeyCode.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(248, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 23)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Key Scan Code:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(248, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 23)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Virtual Key Code:"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(864, 7)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(96, 56)
        Me.btnExit.TabIndex = 6
        Me.btnExit.TabStop = False
        Me.btnExit.Text = "Exit"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(752, 7)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(96, 56)
        Me.btnClear.TabIndex = 5
        Me.btnClear.TabStop = False
        Me.btnClear.Text = "Clear"
        '
        'lblTypematicRate
        '
        Me.lblTypematicRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTypematicRate.Location = New System.Drawing.Point(96, 39)
        Me.lblTypematicRate.Name = "lblTypematicRate"
        Me.lblTypematicRate.Size = New System.Drawing.Size(120, 23)
        Me.lblTypematicRate.TabIndex = 4
        '
        'lblDelayTime
        '
        Me.lblDelayTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDelayTime.Location = New System.Drawing.Point(96, 15)
        Me.lblDelayTime.Name = "lblDelayTime"
        Me.lblDelayTime.Size = New System.Drawing.Size(120, 23)
        Me.lblDelayTime.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Repeat Rate:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Delay Time:"
        '
        'txtEvent
        '
        Me.txtEvent.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtEvent.ForeColor = System.Drawing.Color.Black
        Me.txtEvent.Location = New System.Drawing.Point(1, 71)
        Me.txtEvent.Name = "txtEvent"
        Me.txtEvent.ReadOnly = True
        Me.txtEvent.Size = New System.Drawing.Size(959, 22)
        Me.txtEvent.TabIndex = 0
        Me.txtEvent.TabStop = False
        Me.txtEvent.WordWrap = False
        '
        'MainMenu
        '
        Me.MainMenu.BackColor = System.Drawing.SystemColors.MenuBar
        Me.MainMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ActionToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MainMenu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(997, 24)
        Me.MainMenu.TabIndex = 12
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FileToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ActionToolStripMenuItem
        '
        Me.ActionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearToolStripMenuItem, Me.WriteToLogFileToolStripMenuItem})
        Me.ActionToolStripMenuItem.Name = "ActionToolStripMenuItem"
        Me.ActionToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.ActionToolStripMenuItem.Text = "&Action"
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ClearToolStripMenuItem.Text = "&Clear"
        '
        'WriteToLogFileToolStripMenuItem
        '
        Me.WriteToLogFileToolStripMenuItem.CheckOnClick = True
        Me.WriteToLogFileToolStripMenuItem.Name = "WriteToLogFileToolStripMenuItem"
        Me.WriteToLogFileToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.WriteToLogFileToolStripMenuItem.Text = "&Write to Log File"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 500)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 48)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(197, 532)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(576, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Copyright Notice: This free software can be ONLY used with Rentarel HID products" & _
            "."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(196, 503)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(417, 18)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Rentarel - The Leader of Human Input Device Products"
        '
        'frmKbTest
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(997, 557)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.panKeyboard)
        Me.Controls.Add(Me.MainMenu)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmKbTest"
        Me.panKeyboard.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
