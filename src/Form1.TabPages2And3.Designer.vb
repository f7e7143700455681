Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox210 As TextBox
    Friend WithEvents RadioButton202 As RadioButton
    Friend WithEvents RadioButton203 As RadioButton
    Friend WithEvents TextBox209 As TextBox
    Friend WithEvents RadioButton204 As RadioButton
    Friend WithEvents RadioButton210 As RadioButton
    Friend WithEvents RadioButton205 As RadioButton
    Friend WithEvents TextBox208 As TextBox
    Friend WithEvents TextBox201 As TextBox
    Friend WithEvents TextBox205 As TextBox
    Friend WithEvents RadioButton206 As RadioButton
    Friend WithEvents TextBox207 As TextBox
    Friend WithEvents TextBox202 As TextBox
    Friend WithEvents RadioButton209 As RadioButton
    Friend WithEvents RadioButton207 As RadioButton
    Friend WithEvents TextBox204 As TextBox
    Friend WithEvents TextBox203 As TextBox
    Friend WithEvents RadioButton208 As RadioButton
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TextBox306 As TextBox
    Friend WithEvents RadioButton301 As RadioButton
    Friend WithEvents TextBox310 As TextBox
    Friend WithEvents RadioButton302 As RadioButton
    Friend WithEvents RadioButton303 As RadioButton
    Friend WithEvents TextBox309 As TextBox
    Friend WithEvents RadioButton304 As RadioButton
    Friend WithEvents RadioButton310 As RadioButton
    Friend WithEvents RadioButton305 As RadioButton
    Friend WithEvents TextBox308 As TextBox
    Friend WithEvents TextBox301 As TextBox
    Friend WithEvents TextBox305 As TextBox
    Friend WithEvents RadioButton306 As RadioButton
    Friend WithEvents TextBox307 As TextBox
    Friend WithEvents TextBox302 As TextBox
End Class
