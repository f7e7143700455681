<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' These Public fields can be read and written by any code that holds this form instance. They
  ''' have no initializers, so both strings start as Nothing rather than an empty string.
  ''' </summary>
  Public DefFullPath, DefPath As String
  ''' <summary>
  ''' A class-level Dim is Private, so only this class can see Lb1flg. It starts as False.
  ''' </summary>
  Dim Lb1flg As Boolean
  ''' <summary>
  ''' KaiSet starts at 0 until something assigns it.
  ''' </summary>
  Public KaiSet As Integer
  Public DefSaveFileName As String
  ''' <summary>
  ''' Lbtmp is a 64-bit Long and starts at 0. Assigning it to a 32-bit Integer can overflow if the
  ''' value grows past Integer range.
  ''' </summary>
  Public Lbtmp As Long
  ''' <summary>
  ''' ChkBoxFlg is Public and starts as False.
  ''' </summary>
  Public ChkBoxFlg As Boolean

  ''' <summary>
  ''' A Container disposes every component added to it when the container itself is disposed.
  ''' </summary>
  Private components As System.ComponentModel.IContainer

  Friend WithEvents RadioButton309 As RadioButton
  Friend WithEvents RadioButton307 As RadioButton
  Friend WithEvents TextBox304 As TextBox
  Friend WithEvents TextBox303 As TextBox
  Friend WithEvents RadioButton308 As RadioButton
  Friend WithEvents TextBox3 As TextBox
  Friend WithEvents TextBox18 As TextBox
  Friend WithEvents TextBox17 As TextBox
  Friend WithEvents TextBox19 As TextBox
  Friend WithEvents TextBox16 As TextBox
  Friend WithEvents TextBox4 As TextBox
  Friend WithEvents Button1 As Button
  Friend WithEvents TextBox15 As TextBox
  Friend WithEvents Label6 As Label
  Friend WithEvents Label8 As Label
  Friend WithEvents Label9 As Label
  Friend WithEvents Label10 As Label
  Friend WithEvents Label11 As Label
  Friend WithEvents Label12 As Label
  Friend WithEvents Label13 As Label
  Friend WithEvents CheckBox3 As CheckBox
  Friend WithEvents CheckBox4 As CheckBox
  Friend WithEvents CheckBox5 As CheckBox
  Friend WithEvents CheckBox6 As CheckBox
  Friend WithEvents Panel1 As Panel
  Friend WithEvents CheckBox9 As CheckBox
  Friend WithEvents CheckBox8 As CheckBox
  Friend WithEvents CheckBox7 As CheckBox
  Friend WithEvents Panel3 As Panel
  Friend WithEvents Panel4 As Panel
  ''' <summary>
  ''' The same applies here: a rename must update every Handles clause that names this field.
  ''' </summary>
  Friend WithEvents バージョン情報ToolStripMenuItem As ToolStripMenuItem
  Friend WithEvents 更新履歴ToolStripMenuItem As ToolStripMenuItem
  Friend WithEvents Label14 As Label
  Friend WithEvents ToolTip1 As ToolTip
  Friend WithEvents CheckBox10 As CheckBox
  Friend WithEvents ListBox1 As ListBox
  Friend WithEvents Panel5 As Panel
  Friend WithEvents Panel6 As Panel
  Friend WithEvents Button7 As Button
  Friend WithEvents Button8 As Button
  Friend WithEvents TextBox1 As TextBox
  Friend WithEvents Button10 As Button
  Friend WithEvents Button9 As Button
  Friend WithEvents Panel7 As Panel
  Friend WithEvents CheckBox11 As CheckBox
  Friend WithEvents Button16 As Button
  Friend WithEvents Panel17 As Panel
  Friend WithEvents RadioButton3 As RadioButton
  Friend WithEvents RadioButton4 As RadioButton
  Friend WithEvents Label15 As Label
  Friend WithEvents 件削除ToolStripMenuItem As ToolStripMenuItem
  Friend WithEvents 件削除ToolStripMenuItem1 As ToolStripMenuItem
  Friend WithEvents CheckBox13 As CheckBox
  Friend WithEvents TextBox2 As TextBox
  Friend WithEvents Panel10 As Panel
  Friend WithEvents Label23 As Label
  Friend WithEvents Label21 As Label
  Friend WithEvents Panel18 As Panel
  Friend WithEvents RadioButton6 As RadioButton
  Friend WithEvents RadioButton5 As RadioButton
  Friend WithEvents Button17 As Button
  Friend WithEvents Button6 As Button
  Friend WithEvents TextBox8 As TextBox
  Friend WithEvents TextBox6 As TextBox
  Friend WithEvents TextBox5 As TextBox
  Friend WithEvents Button3 As Button
  Friend WithEvents Label25 As Label
  Friend WithEvents CheckBox29 As CheckBox
  ''' <summary>
  ''' The designer can regenerate these declarations, so hand edits in this block may be lost when
  ''' the form is saved in the designer.
  ''' </summary>
  Friend WithEvents RadioButton400 As RadioButton
  Friend WithEvents TextBox400 As TextBox
  Friend WithEvents Label26 As Label

End Class
