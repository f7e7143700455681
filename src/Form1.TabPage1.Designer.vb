Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents Button2 As Button
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents Button5 As Button
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 終了ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents lb_ver As Label
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TextBox106 As TextBox
    Friend WithEvents RadioButton101 As RadioButton
    Friend WithEvents TextBox110 As TextBox
    Friend WithEvents RadioButton102 As RadioButton
    Friend WithEvents RadioButton103 As RadioButton
    Friend WithEvents TextBox109 As TextBox
    Friend WithEvents RadioButton104 As RadioButton
    Friend WithEvents RadioButton110 As RadioButton
    Friend WithEvents RadioButton105 As RadioButton
    Friend WithEvents TextBox108 As TextBox
    Friend WithEvents TextBox101 As TextBox
    Friend WithEvents TextBox105 As TextBox
    Friend WithEvents RadioButton106 As RadioButton
    Friend WithEvents TextBox107 As TextBox
    Friend WithEvents TextBox102 As TextBox
    Friend WithEvents RadioButton109 As RadioButton
    Friend WithEvents RadioButton107 As RadioButton
    Friend WithEvents TextBox104 As TextBox
    Friend WithEvents TextBox103 As TextBox
    Friend WithEvents RadioButton108 As RadioButton
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TextBox206 As TextBox
    Friend WithEvents RadioButton201 As RadioButton
End Class
