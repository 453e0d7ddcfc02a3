Partial Class frmKbTest
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtEvent As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblDelayTime As System.Windows.Forms.Label
    Friend WithEvents lblTypematicRate As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblVKeyCode As System.Windows.Forms.Label
    Friend WithEvents lblKeyScanCode As System.Windows.Forms.Label
    Friend WithEvents chkWriteLog As System.Windows.Forms.CheckBox

End Class
