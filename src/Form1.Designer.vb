Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label24 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.RadioButton101 = New System.Windows.Forms.RadioButton()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.RadioButton102 = New System.Windows.Forms.RadioButton()
        Me.RadioButton103 = New System.Windows.Forms.RadioButton()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.RadioButton104 = New System.Windows.Forms.RadioButton()
        Me.RadioButton110 = New System.Windows.Forms.RadioButton()
        Me.RadioButton105 = New System.Windows.Forms.RadioButton()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.RadioButton106 = New System.Windows.Forms.RadioButton()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.RadioButton109 = New System.Windows.Forms.RadioButton()
        Me.RadioButton107 = New System.Windows.Forms.RadioButton()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.RadioButton108 = New System.Windows.Forms.RadioButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TextBox206 = New System.Windows.Forms.TextBox()
        Me.RadioButton201 = New System.Windows.Forms.RadioButton()
        Me.TextBox210 = New System.Windows.Forms.TextBox()
        Me.RadioButton202 = New System.Windows.Forms.RadioButton()
        Me.RadioButton203 = New System.Windows.Forms.RadioButton()
        Me.TextBox209 = New System.Windows.Forms.TextBox()
        Me.RadioButton204 = New System.Windows.Forms.RadioButton()
        Me.RadioButton210 = New System.Windows.Forms.RadioButton()
        Me.RadioButton205 = New System.Windows.Forms.RadioButton()
        Me.TextBox208 = New System.Windows.Forms.TextBox()
        Me.TextBox201 = New System.Windows.Forms.TextBox()
        Me.TextBox205 = New System.Windows.Forms.TextBox()
        Me.RadioButton206 = New System.Windows.Forms.RadioButton()
        Me.TextBox207 = New System.Windows.Forms.TextBox()
        Me.TextBox202 = New System.Windows.Forms.TextBox()
        Me.RadioButton209 = New System.Windows.Forms.RadioButton()
        Me.RadioButton207 = New System.Windows.Forms.RadioButton()
        Me.TextBox204 = New System.Windows.Forms.TextBox()
        Me.TextBox203 = New System.Windows.Forms.TextBox()
        Me.RadioButton208 = New System.Windows.Forms.RadioButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TextBox400 = New System.Windows.Forms.TextBox()
        Me.RadioButton400 = New System.Windows.Forms.RadioButton()
        Me.TextBox306 = New System.Windows.Forms.TextBox()
        Me.RadioButton301 = New System.Windows.Forms.RadioButton()
        Me.TextBox310 = New System.Windows.Forms.TextBox()
        Me.RadioButton302 = New System.Windows.Forms.RadioButton()
        Me.RadioButton303 = New System.Windows.Forms.RadioButton()
        Me.TextBox309 = New System.Windows.Forms.TextBox()
        Me.RadioButton304 = New System.Windows.Forms.RadioButton()
        Me.RadioButton310 = New System.Windows.Forms.RadioButton()
        Me.RadioButton305 = New System.Windows.Forms.RadioButton()
        Me.TextBox308 = New System.Windows.Forms.TextBox()
        Me.TextBox301 = New System.Windows.Forms.TextBox()
        Me.TextBox305 = New System.Windows.Forms.TextBox()
        Me.RadioButton306 = New System.Windows.Forms.RadioButton()
        Me.TextBox307 = New System.Windows.Forms.TextBox()
        Me.TextBox302 = New System.Windows.Forms.TextBox()
        Me.RadioButton309 = New System.Windows.Forms.RadioButton()
        Me.RadioButton307 = New System.Windows.Forms.RadioButton()
        Me.TextBox304 = New System.Windows.Forms.TextBox()
        Me.TextBox303 = New System.Windows.Forms.TextBox()
        Me.RadioButton308 = New System.Windows.Forms.RadioButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.バージョン情報ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.更新履歴ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lb_ver = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.削除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.件削除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.全削除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.件削除ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Label24 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(5, 47)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(41, 12)
        Label24.TabIndex = 5
        Label24.Text = "後文字"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(11, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(243, 273)
        Me.TabControl1.TabIndex = 3
        Me.TabControl1.Tag = "2"
        Me.ToolTip1.SetToolTip(Me.TabControl1, "普段利用する定形文字を30個まで登録できます" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "編集する場合は右上の「編集可」チェックボックスにチェックを入れてください")
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CheckBox23)
        Me.TabPage1.Controls.Add(Me.CheckBox22)
        Me.TabPage1.Controls.Add(Me.CheckBox21)
        Me.TabPage1.Controls.Add(Me.CheckBox20)
        Me.TabPage1.Controls.Add(Me.CheckBox19)
        Me.TabPage1.Controls.Add(Me.CheckBox18)
        Me.TabPage1.Controls.Add(Me.CheckBox17)
        Me.TabPage1.Controls.Add(Me.CheckBox16)
        Me.TabPage1.Controls.Add(Me.CheckBox15)
        Me.TabPage1.Controls.Add(Me.CheckBox14)
        Me.TabPage1.Controls.Add(Me.TextBox106)
        Me.TabPage1.Controls.Add(Me.RadioButton101)
        Me.TabPage1.Controls.Add(Me.TextBox110)
        Me.TabPage1.Controls.Add(Me.RadioButton102)
        Me.TabPage1.Controls.Add(Me.RadioButton103)
        Me.TabPage1.Controls.Add(Me.TextBox109)
        Me.TabPage1.Controls.Add(Me.RadioButton104)
        Me.TabPage1.Controls.Add(Me.RadioButton110)
        Me.TabPage1.Controls.Add(Me.RadioButton105)
        Me.TabPage1.Controls.Add(Me.TextBox108)
        Me.TabPage1.Controls.Add(Me.TextBox101)
        Me.TabPage1.Controls.Add(Me.TextBox105)
        Me.TabPage1.Controls.Add(Me.RadioButton106)
        Me.TabPage1.Controls.Add(Me.TextBox107)
        Me.TabPage1.Controls.Add(Me.TextBox102)
        Me.TabPage1.Controls.Add(Me.RadioButton109)
        Me.TabPage1.Controls.Add(Me.RadioButton107)
        Me.TabPage1.Controls.Add(Me.TextBox104)
        Me.TabPage1.Controls.Add(Me.TextBox103)
        Me.TabPage1.Controls.Add(Me.RadioButton108)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(235, 247)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "1"
        Me.TabPage1.Text = "Page1"
        Me.ToolTip1.SetToolTip(Me.TabPage1, "普段利用する定形文字を30個まで登録できます" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "編集する場合は右" &
        "上の「編集可」チェックボックスにチェックを入れてください" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(215, 217)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox23.TabIndex = 110
        Me.ToolTip1.SetToolTip(Me.CheckBox23, "チェックを入れると関連付けしたフォルダに保存されます")
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(215, 194)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox22.TabIndex = 110
        Me.ToolTip1.SetToolTip(Me.CheckBox22, "チェックを入れると関連付けしたフォルダに保存されます")
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(215, 171)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox21.TabIndex = 110
        Me.ToolTip1.SetToolTip(Me.CheckBox21, "チェックを入れると関連付けしたフォルダに保存されます")
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(215, 148)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox20.TabIndex = 110
        Me.ToolTip1.SetToolTip(Me.CheckBox20, "チェックを入れると関連付けしたフォルダに保存されます")
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(215, 125)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox19.TabIndex = 110
        Me.ToolTip1.SetToolTip(Me.CheckBox19, "チェックを入れると関連付けしたフォルダに保存されます")
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(215, 102)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox18.TabIndex = 110
        Me.ToolTip1.SetToolTip(Me.CheckBox18, "チェックを入れると関連付けしたフォルダに保存されます")
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(215, 79)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox17.TabIndex = 110
        Me.ToolTip1.SetToolTip(Me.CheckBox17, "チェックを入れると関連付けしたフォルダに保存されます")
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(215, 56)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox16.TabIndex = 110
        Me.ToolTip1.SetToolTip(Me.CheckBox16, "チェックを入れると関連付けしたフォルダに保存されます")
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(215, 33)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox15.TabIndex = 110
        Me.ToolTip1.SetToolTip(Me.CheckBox15, "チェックを入れると関連付けしたフォルダに保存されます" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「設定」で保存する" &
        "フォルダを指定してください" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(215, 10)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox14.TabIndex = 110
        Me.ToolTip1.SetToolTip(Me.CheckBox14, "チェックを入れると関連付けしたフォルダに保存されます" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「設定」で保存す" &
        "るフォルダを指定してください")
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'TextBox106
        '
        Me.TextBox106.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox106.Location = New System.Drawing.Point(26, 122)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(185, 19)
        Me.TextBox106.TabIndex = 105
        Me.TextBox106.Tag = "SaveFolderYes"
        '
        'RadioButton101
        '
        Me.RadioButton101.AutoSize = True
        Me.RadioButton101.Location = New System.Drawing.Point(6, 10)
        Me.RadioButton101.Name = "RadioButton101"
        Me.RadioButton101.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton101.TabIndex = 3
        Me.RadioButton101.Tag = "1"
        Me.RadioButton101.UseVisualStyleBackColor = True
        '
        'TextBox110
        '
        Me.TextBox110.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox110.Location = New System.Drawing.Point(26, 214)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(185, 19)
        Me.TextBox110.TabIndex = 109
        Me.TextBox110.Tag = "SaveFolderYes"
        '
        'RadioButton102
        '
        Me.RadioButton102.AutoSize = True
        Me.RadioButton102.Location = New System.Drawing.Point(6, 33)
        Me.RadioButton102.Name = "RadioButton102"
        Me.RadioButton102.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton102.TabIndex = 4
        Me.RadioButton102.Tag = "1"
        Me.RadioButton102.UseVisualStyleBackColor = True
        '
        'RadioButton103
        '
        Me.RadioButton103.AutoSize = True
        Me.RadioButton103.Location = New System.Drawing.Point(6, 56)
        Me.RadioButton103.Name = "RadioButton103"
        Me.RadioButton103.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton103.TabIndex = 5
        Me.RadioButton103.Tag = "1"
        Me.RadioButton103.UseVisualStyleBackColor = True
        '
        'TextBox109
        '
        Me.TextBox109.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox109.Location = New System.Drawing.Point(26, 191)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(185, 19)
        Me.TextBox109.TabIndex = 108
        Me.TextBox109.Tag = "SaveFolderYes"
        '
        'RadioButton104
        '
        Me.RadioButton104.AutoSize = True
        Me.RadioButton104.Location = New System.Drawing.Point(6, 79)
        Me.RadioButton104.Name = "RadioButton104"
        Me.RadioButton104.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton104.TabIndex = 7
        Me.RadioButton104.Tag = "1"
        Me.RadioButton104.UseVisualStyleBackColor = True
        '
        'RadioButton110
        '
        Me.RadioButton110.AutoSize = True
        Me.RadioButton110.Location = New System.Drawing.Point(6, 217)
        Me.RadioButton110.Name = "RadioButton110"
        Me.RadioButton110.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton110.TabIndex = 8
        Me.RadioButton110.Tag = "1"
        Me.RadioButton110.UseVisualStyleBackColor = True
        '
        'RadioButton105
        '
        Me.RadioButton105.AutoSize = True
        Me.RadioButton105.Location = New System.Drawing.Point(6, 102)
        Me.RadioButton105.Name = "RadioButton105"
        Me.RadioButton105.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton105.TabIndex = 9
        Me.RadioButton105.Tag = "1"
        Me.RadioButton105.UseVisualStyleBackColor = True
        '
        'TextBox108
        '
        Me.TextBox108.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox108.Location = New System.Drawing.Point(26, 168)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(185, 19)
        Me.TextBox108.TabIndex = 107
        Me.TextBox108.Tag = "SaveFolderYes"
        '
        'TextBox101
        '
        Me.TextBox101.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox101.Location = New System.Drawing.Point(26, 7)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(185, 19)
        Me.TextBox101.TabIndex = 100
        Me.TextBox101.Tag = "SaveFolderYes"
        '
        'TextBox105
        '
        Me.TextBox105.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox105.Location = New System.Drawing.Point(26, 99)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(185, 19)
        Me.TextBox105.TabIndex = 104
        Me.TextBox105.Tag = "SaveFolderYes"
        '
        'RadioButton106
        '
        Me.RadioButton106.AutoSize = True
        Me.RadioButton106.Location = New System.Drawing.Point(6, 125)
        Me.RadioButton106.Name = "RadioButton106"
        Me.RadioButton106.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton106.TabIndex = 11
        Me.RadioButton106.Tag = "1"
        Me.RadioButton106.UseVisualStyleBackColor = True
        '
        'TextBox107
        '
        Me.TextBox107.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox107.Location = New System.Drawing.Point(26, 145)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(185, 19)
        Me.TextBox107.TabIndex = 106
        Me.TextBox107.Tag = "SaveFolderYes"
        '
        'TextBox102
        '
        Me.TextBox102.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox102.Location = New System.Drawing.Point(26, 30)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(185, 19)
        Me.TextBox102.TabIndex = 101
        Me.TextBox102.Tag = "SaveFolderYes"
        '
        'RadioButton109
        '
        Me.RadioButton109.AutoSize = True
        Me.RadioButton109.Location = New System.Drawing.Point(6, 194)
        Me.RadioButton109.Name = "RadioButton109"
        Me.RadioButton109.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton109.TabIndex = 10
        Me.RadioButton109.Tag = "1"
        Me.RadioButton109.UseVisualStyleBackColor = True
        '
        'RadioButton107
        '
        Me.RadioButton107.AutoSize = True
        Me.RadioButton107.Location = New System.Drawing.Point(6, 148)
        Me.RadioButton107.Name = "RadioButton107"
        Me.RadioButton107.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton107.TabIndex = 6
        Me.RadioButton107.Tag = "1"
        Me.RadioButton107.UseVisualStyleBackColor = True
        '
        'TextBox104
        '
        Me.TextBox104.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox104.Location = New System.Drawing.Point(26, 76)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(185, 19)
        Me.TextBox104.TabIndex = 103
        Me.TextBox104.Tag = "SaveFolderYes"
        '
        'TextBox103
        '
        Me.TextBox103.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox103.Location = New System.Drawing.Point(26, 53)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(185, 19)
        Me.TextBox103.TabIndex = 102
        Me.TextBox103.Tag = "SaveFolderYes"
        '
        'RadioButton108
        '
        Me.RadioButton108.AutoSize = True
        Me.RadioButton108.Checked = True
        Me.RadioButton108.Location = New System.Drawing.Point(6, 171)
        Me.RadioButton108.Name = "RadioButton108"
        Me.RadioButton108.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton108.TabIndex = 2
        Me.RadioButton108.TabStop = True
        Me.RadioButton108.Tag = "1"
        Me.RadioButton108.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TextBox206)
        Me.TabPage2.Controls.Add(Me.RadioButton201)
        Me.TabPage2.Controls.Add(Me.TextBox210)
        Me.TabPage2.Controls.Add(Me.RadioButton202)
        Me.TabPage2.Controls.Add(Me.RadioButton203)
        Me.TabPage2.Controls.Add(Me.TextBox209)
        Me.TabPage2.Controls.Add(Me.RadioButton204)
        Me.TabPage2.Controls.Add(Me.RadioButton210)
        Me.TabPage2.Controls.Add(Me.RadioButton205)
        Me.TabPage2.Controls.Add(Me.TextBox208)
        Me.TabPage2.Controls.Add(Me.TextBox201)
        Me.TabPage2.Controls.Add(Me.TextBox205)
        Me.TabPage2.Controls.Add(Me.RadioButton206)
        Me.TabPage2.Controls.Add(Me.TextBox207)
        Me.TabPage2.Controls.Add(Me.TextBox202)
        Me.TabPage2.Controls.Add(Me.RadioButton209)
        Me.TabPage2.Controls.Add(Me.RadioButton207)
        Me.TabPage2.Controls.Add(Me.TextBox204)
        Me.TabPage2.Controls.Add(Me.TextBox203)
        Me.TabPage2.Controls.Add(Me.RadioButton208)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(235, 247)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Page2"
        Me.ToolTip1.SetToolTip(Me.TabPage2, "普段利用する定形文字を30個まで登録できます")
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TextBox206
        '
        Me.TextBox206.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox206.Location = New System.Drawing.Point(26, 122)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(185, 19)
        Me.TextBox206.TabIndex = 115
        '
        'RadioButton201
        '
        Me.RadioButton201.AutoSize = True
        Me.RadioButton201.Location = New System.Drawing.Point(6, 10)
        Me.RadioButton201.Name = "RadioButton201"
        Me.RadioButton201.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton201.TabIndex = 23
        Me.RadioButton201.TabStop = True
        Me.RadioButton201.Tag = "2"
        Me.RadioButton201.UseVisualStyleBackColor = True
        '
        'TextBox210
        '
        Me.TextBox210.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox210.Location = New System.Drawing.Point(26, 214)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(185, 19)
        Me.TextBox210.TabIndex = 119
        '
        'RadioButton202
        '
        Me.RadioButton202.AutoSize = True
        Me.RadioButton202.Location = New System.Drawing.Point(6, 33)
        Me.RadioButton202.Name = "RadioButton202"
        Me.RadioButton202.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton202.TabIndex = 24
        Me.RadioButton202.TabStop = True
        Me.RadioButton202.Tag = "2"
        Me.RadioButton202.UseVisualStyleBackColor = True
        '
        'RadioButton203
        '
        Me.RadioButton203.AutoSize = True
        Me.RadioButton203.Location = New System.Drawing.Point(6, 56)
        Me.RadioButton203.Name = "RadioButton203"
        Me.RadioButton203.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton203.TabIndex = 25
        Me.RadioButton203.TabStop = True
        Me.RadioButton203.Tag = "2"
        Me.RadioButton203.UseVisualStyleBackColor = True
        '
        'TextBox209
        '
        Me.TextBox209.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox209.Location = New System.Drawing.Point(26, 191)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(185, 19)
        Me.TextBox209.TabIndex = 118
        '
        'RadioButton204
        '
        Me.RadioButton204.AutoSize = True
        Me.RadioButton204.Location = New System.Drawing.Point(6, 79)
        Me.RadioButton204.Name = "RadioButton204"
        Me.RadioButton204.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton204.TabIndex = 27
        Me.RadioButton204.TabStop = True
        Me.RadioButton204.Tag = "2"
        Me.RadioButton204.UseVisualStyleBackColor = True
        '
        'RadioButton210
        '
        Me.RadioButton210.AutoSize = True
        Me.RadioButton210.Location = New System.Drawing.Point(6, 217)
        Me.RadioButton210.Name = "RadioButton210"
        Me.RadioButton210.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton210.TabIndex = 28
        Me.RadioButton210.TabStop = True
        Me.RadioButton210.Tag = "2"
        Me.RadioButton210.UseVisualStyleBackColor = True
        '
        'RadioButton205
        '
        Me.RadioButton205.AutoSize = True
        Me.RadioButton205.Location = New System.Drawing.Point(6, 102)
        Me.RadioButton205.Name = "RadioButton205"
        Me.RadioButton205.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton205.TabIndex = 29
        Me.RadioButton205.TabStop = True
        Me.RadioButton205.Tag = "2"
        Me.RadioButton205.UseVisualStyleBackColor = True
        '
        'TextBox208
        '
        Me.TextBox208.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox208.Location = New System.Drawing.Point(26, 168)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(185, 19)
        Me.TextBox208.TabIndex = 117
        '
        'TextBox201
        '
        Me.TextBox201.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox201.Location = New System.Drawing.Point(26, 7)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(185, 19)
        Me.TextBox201.TabIndex = 110
        '
        'TextBox205
        '
        Me.TextBox205.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox205.Location = New System.Drawing.Point(26, 99)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(185, 19)
        Me.TextBox205.TabIndex = 114
        '
        'RadioButton206
        '
        Me.RadioButton206.AutoSize = True
        Me.RadioButton206.Location = New System.Drawing.Point(6, 125)
        Me.RadioButton206.Name = "RadioButton206"
        Me.RadioButton206.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton206.TabIndex = 31
        Me.RadioButton206.TabStop = True
        Me.RadioButton206.Tag = "2"
        Me.RadioButton206.UseVisualStyleBackColor = True
        '
        'TextBox207
        '
        Me.TextBox207.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox207.Location = New System.Drawing.Point(26, 145)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(185, 19)
        Me.TextBox207.TabIndex = 116
        '
        'TextBox202
        '
        Me.TextBox202.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox202.Location = New System.Drawing.Point(26, 30)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(185, 19)
        Me.TextBox202.TabIndex = 111
        '
        'RadioButton209
        '
        Me.RadioButton209.AutoSize = True
        Me.RadioButton209.Location = New System.Drawing.Point(6, 194)
        Me.RadioButton209.Name = "RadioButton209"
        Me.RadioButton209.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton209.TabIndex = 30
        Me.RadioButton209.TabStop = True
        Me.RadioButton209.Tag = "2"
        Me.RadioButton209.UseVisualStyleBackColor = True
        '
        'RadioButton207
        '
        Me.RadioButton207.AutoSize = True
        Me.RadioButton207.Location = New System.Drawing.Point(6, 148)
        Me.RadioButton207.Name = "RadioButton207"
        Me.RadioButton207.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton207.TabIndex = 26
        Me.RadioButton207.TabStop = True
        Me.RadioButton207.Tag = "2"
        Me.RadioButton207.UseVisualStyleBackColor = True
        '
        'TextBox204
        '
        Me.TextBox204.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox204.Location = New System.Drawing.Point(26, 76)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(185, 19)
        Me.TextBox204.TabIndex = 113
        '
        'TextBox203
        '
        Me.TextBox203.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox203.Location = New System.Drawing.Point(26, 53)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(185, 19)
        Me.TextBox203.TabIndex = 112
        '
        'RadioButton208
        '
        Me.RadioButton208.AutoSize = True
        Me.RadioButton208.Location = New System.Drawing.Point(6, 171)
        Me.RadioButton208.Name = "RadioButton208"
        Me.RadioButton208.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton208.TabIndex = 22
        Me.RadioButton208.TabStop = True
        Me.RadioButton208.Tag = "2"
        Me.RadioButton208.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TextBox400)
        Me.TabPage3.Controls.Add(Me.RadioButton400)
        Me.TabPage3.Controls.Add(Me.TextBox306)
        Me.TabPage3.Controls.Add(Me.RadioButton301)
        Me.TabPage3.Controls.Add(Me.TextBox310)
        Me.TabPage3.Controls.Add(Me.RadioButton302)
        Me.TabPage3.Controls.Add(Me.RadioButton303)
        Me.TabPage3.Controls.Add(Me.TextBox309)
        Me.TabPage3.Controls.Add(Me.RadioButton304)
        Me.TabPage3.Controls.Add(Me.RadioButton310)
        Me.TabPage3.Controls.Add(Me.RadioButton305)
        Me.TabPage3.Controls.Add(Me.TextBox308)
        Me.TabPage3.Controls.Add(Me.TextBox301)
        Me.TabPage3.Controls.Add(Me.TextBox305)
        Me.TabPage3.Controls.Add(Me.RadioButton306)
        Me.TabPage3.Controls.Add(Me.TextBox307)
        Me.TabPage3.Controls.Add(Me.TextBox302)
        Me.TabPage3.Controls.Add(Me.RadioButton309)
        Me.TabPage3.Controls.Add(Me.RadioButton307)
        Me.TabPage3.Controls.Add(Me.TextBox304)
        Me.TabPage3.Controls.Add(Me.TextBox303)
        Me.TabPage3.Controls.Add(Me.RadioButton308)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(235, 247)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Page3"
        Me.ToolTip1.SetToolTip(Me.TabPage3, "普段利用する定形文字を30個まで登録できます")
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TextBox400
        '
        Me.TextBox400.Location = New System.Drawing.Point(138, 221)
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.Size = New System.Drawing.Size(40, 19)
        Me.TextBox400.TabIndex = 131
        Me.TextBox400.Visible = False
        '
        'RadioButton400
        '
        Me.RadioButton400.AutoSize = True
        Me.RadioButton400.Location = New System.Drawing.Point(53, 224)
        Me.RadioButton400.Name = "RadioButton400"
        Me.RadioButton400.Size = New System.Drawing.Size(68, 16)
        Me.RadioButton400.TabIndex = 130
        Me.RadioButton400.TabStop = True
        Me.RadioButton400.Text = "StateDef"
        Me.RadioButton400.UseVisualStyleBackColor = True
        Me.RadioButton400.Visible = False
        '
        'TextBox306
        '
        Me.TextBox306.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox306.Location = New System.Drawing.Point(26, 122)
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New System.Drawing.Size(185, 19)
        Me.TextBox306.TabIndex = 125
        '
        'RadioButton301
        '
        Me.RadioButton301.AutoSize = True
        Me.RadioButton301.Location = New System.Drawing.Point(6, 10)
        Me.RadioButton301.Name = "RadioButton301"
        Me.RadioButton301.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton301.TabIndex = 23
        Me.RadioButton301.Tag = "3"
        Me.RadioButton301.UseVisualStyleBackColor = True
        '
        'TextBox310
        '
        Me.TextBox310.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox310.Location = New System.Drawing.Point(26, 214)
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Size = New System.Drawing.Size(185, 19)
        Me.TextBox310.TabIndex = 129
        '
        'RadioButton302
        '
        Me.RadioButton302.AutoSize = True
        Me.RadioButton302.Location = New System.Drawing.Point(6, 33)
        Me.RadioButton302.Name = "RadioButton302"
        Me.RadioButton302.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton302.TabIndex = 24
        Me.RadioButton302.Tag = "3"
        Me.RadioButton302.UseVisualStyleBackColor = True
        '
        'RadioButton303
        '
        Me.RadioButton303.AutoSize = True
        Me.RadioButton303.Location = New System.Drawing.Point(6, 56)
        Me.RadioButton303.Name = "RadioButton303"
        Me.RadioButton303.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton303.TabIndex = 25
        Me.RadioButton303.Tag = "3"
        Me.RadioButton303.UseVisualStyleBackColor = True
        '
        'TextBox309
        '
        Me.TextBox309.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox309.Location = New System.Drawing.Point(26, 191)
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New System.Drawing.Size(185, 19)
        Me.TextBox309.TabIndex = 128
        '
        'RadioButton304
        '
        Me.RadioButton304.AutoSize = True
        Me.RadioButton304.Location = New System.Drawing.Point(6, 79)
        Me.RadioButton304.Name = "RadioButton304"
        Me.RadioButton304.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton304.TabIndex = 27
        Me.RadioButton304.Tag = "3"
        Me.RadioButton304.UseVisualStyleBackColor = True
        '
        'RadioButton310
        '
        Me.RadioButton310.AutoSize = True
        Me.RadioButton310.Location = New System.Drawing.Point(6, 217)
        Me.RadioButton310.Name = "RadioButton310"
        Me.RadioButton310.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton310.TabIndex = 28
        Me.RadioButton310.Tag = "3"
        Me.RadioButton310.UseVisualStyleBackColor = True
        '
        'RadioButton305
        '
        Me.RadioButton305.AutoSize = True
        Me.RadioButton305.Location = New System.Drawing.Point(6, 102)
        Me.RadioButton305.Name = "RadioButton305"
        Me.RadioButton305.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton305.TabIndex = 29
        Me.RadioButton305.Tag = "3"
        Me.RadioButton305.UseVisualStyleBackColor = True
        '
        'TextBox308
        '
        Me.TextBox308.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox308.Location = New System.Drawing.Point(26, 168)
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New System.Drawing.Size(185, 19)
        Me.TextBox308.TabIndex = 127
        '
        'TextBox301
        '
        Me.TextBox301.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox301.Location = New System.Drawing.Point(26, 7)
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New System.Drawing.Size(185, 19)
        Me.TextBox301.TabIndex = 120
        '
        'TextBox305
        '
        Me.TextBox305.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox305.Location = New System.Drawing.Point(26, 99)
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New System.Drawing.Size(185, 19)
        Me.TextBox305.TabIndex = 124
        '
        'RadioButton306
        '
        Me.RadioButton306.AutoSize = True
        Me.RadioButton306.Location = New System.Drawing.Point(6, 125)
        Me.RadioButton306.Name = "RadioButton306"
        Me.RadioButton306.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton306.TabIndex = 31
        Me.RadioButton306.Tag = "3"
        Me.RadioButton306.UseVisualStyleBackColor = True
        '
        'TextBox307
        '
        Me.TextBox307.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox307.Location = New System.Drawing.Point(26, 145)
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New System.Drawing.Size(185, 19)
        Me.TextBox307.TabIndex = 126
        '
        'TextBox302
        '
        Me.TextBox302.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox302.Location = New System.Drawing.Point(26, 30)
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New System.Drawing.Size(185, 19)
        Me.TextBox302.TabIndex = 121
        '
        'RadioButton309
        '
        Me.RadioButton309.AutoSize = True
        Me.RadioButton309.Location = New System.Drawing.Point(6, 194)
        Me.RadioButton309.Name = "RadioButton309"
        Me.RadioButton309.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton309.TabIndex = 30
        Me.RadioButton309.Tag = "3"
        Me.RadioButton309.UseVisualStyleBackColor = True
        '
        'RadioButton307
        '
        Me.RadioButton307.AutoSize = True
        Me.RadioButton307.Location = New System.Drawing.Point(6, 148)
        Me.RadioButton307.Name = "RadioButton307"
        Me.RadioButton307.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton307.TabIndex = 26
        Me.RadioButton307.Tag = "3"
        Me.RadioButton307.UseVisualStyleBackColor = True
        '
        'TextBox304
        '
        Me.TextBox304.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox304.Location = New System.Drawing.Point(26, 76)
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New System.Drawing.Size(185, 19)
        Me.TextBox304.TabIndex = 123
        '
        'TextBox303
        '
        Me.TextBox303.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox303.Location = New System.Drawing.Point(26, 53)
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New System.Drawing.Size(185, 19)
        Me.TextBox303.TabIndex = 122
        '
        'RadioButton308
        '
        Me.RadioButton308.AutoSize = True
        Me.RadioButton308.Checked = True
        Me.RadioButton308.Location = New System.Drawing.Point(6, 171)
        Me.RadioButton308.Name = "RadioButton308"
        Me.RadioButton308.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton308.TabIndex = 22
        Me.RadioButton308.TabStop = True
        Me.RadioButton308.Tag = "3"
        Me.RadioButton308.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(182, 4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "編集可"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(4, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(116, 19)
        Me.DateTimePicker1.TabIndex = 100
        Me.ToolTip1.SetToolTip(Me.DateTimePicker1, "月日の変更をします")
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(9, 27)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(76, 16)
        Me.CheckBox2.TabIndex = 3
        Me.CheckBox2.Text = "西暦は2桁"
        Me.ToolTip1.SetToolTip(Me.CheckBox2, "リネームされる月日を西暦部分を4文字にするか" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2文字にするか設定します")
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(6, 36)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(164, 45)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "実　行"
        Me.ToolTip1.SetToolTip(Me.Button2, "ファイルの移動・コピーを実行します")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(6, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(115, 29)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "ターゲットフォルダ指定"
        Me.ToolTip1.SetToolTip(Me.Button5, "ファイルを取り込むフォルダを指定します" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで指定したフォルダを「ファイルを取得」ボタンで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ファイル取得します")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(127, 8)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(516, 19)
        Me.TextBox21.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBox21, "フォルダ指定された場所が表示されます")
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.CheckBox30)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.CheckBox27)
        Me.Panel2.Controls.Add(Me.CheckBox26)
        Me.Panel2.Controls.Add(Me.CheckBox25)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Location = New System.Drawing.Point(6, 58)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(472, 86)
        Me.Panel2.TabIndex = 9
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(183, 41)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(126, 16)
        Me.CheckBox30.TabIndex = 31
        Me.CheckBox30.Text = "oldフォルダに移動する"
        Me.ToolTip1.SetToolTip(Me.CheckBox30, "保存先に日付違いの同名ファイルが存在する場合には" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "旧ファイルをoldフォルダに移動します")
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AllowDrop = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Window
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(68, 4)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(385, 19)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Label16"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(313, 63)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(156, 16)
        Me.CheckBox27.TabIndex = 24
        Me.CheckBox27.Text = "元ファイルは残す(コピーする)"
        Me.ToolTip1.SetToolTip(Me.CheckBox27, "チェックonでコピー、offで移動")
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(313, 45)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(147, 16)
        Me.CheckBox26.TabIndex = 23
        Me.CheckBox26.Text = "保存先フォルダを指定する"
        Me.ToolTip1.SetToolTip(Me.CheckBox26, "チェックを入れると保存先フォルダを指定できます" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "定形文字に関連し" &
        "た保存フォルダが設定されていなくて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここにチェックが無ければ、保存先は元のファイルの場所と同じになります")
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(183, 63)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(122, 16)
        Me.CheckBox25.TabIndex = 23
        Me.CheckBox25.Text = "ファイル名を変更する"
        Me.ToolTip1.SetToolTip(Me.CheckBox25, "チェックを外すとファイル名は変更しません" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "したがって、ファイルを移動ま" &
        "たはコピーするだけです" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(4, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(57, 12)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "保存ﾌｧｲﾙ"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 753)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(774, 22)
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem1, Me.ToolStripMenuItem3, Me.終了ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(774, 24)
        Me.MenuStrip1.TabIndex = 11
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(43, 20)
        Me.ToolStripMenuItem2.Text = "設定"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(43, 20)
        Me.ToolStripMenuItem1.Text = "履歴"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バージョン情報ToolStripMenuItem, Me.更新履歴ToolStripMenuItem})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(43, 20)
        Me.ToolStripMenuItem3.Text = "情報"
        '
        'バージョン情報ToolStripMenuItem
        '
        Me.バージョン情報ToolStripMenuItem.Name = "バージョン情報ToolStripMenuItem"
        Me.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.バージョン情報ToolStripMenuItem.Text = "バージョン情報"
        '
        '更新履歴ToolStripMenuItem
        '
        Me.更新履歴ToolStripMenuItem.Name = "更新履歴ToolStripMenuItem"
        Me.更新履歴ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.更新履歴ToolStripMenuItem.Text = "更新履歴"
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.終了ToolStripMenuItem.Text = "終了"
        '
        'lb_ver
        '
        Me.lb_ver.Location = New System.Drawing.Point(536, 30)
        Me.lb_ver.Name = "lb_ver"
        Me.lb_ver.Size = New System.Drawing.Size(213, 14)
        Me.lb_ver.TabIndex = 12
        Me.lb_ver.Text = "Label7"
        Me.lb_ver.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox3
        '
        Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3.Location = New System.Drawing.Point(92, 1)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(96, 19)
        Me.TextBox3.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBox3, "カレンダーで設定された日付が表示されます" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで直接編集もできます")
        '
        'TextBox18
        '
        Me.TextBox18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox18.Location = New System.Drawing.Point(92, 74)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(37, 19)
        Me.TextBox18.TabIndex = 6
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox18, "文字と文字の間に区切るための文字を設定します" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "必要なければ、" &
        "文字を削除すれば区切り文字はなくなります")
        '
        'TextBox17
        '
        Me.TextBox17.AllowDrop = True
        Me.TextBox17.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox17.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox17.Location = New System.Drawing.Point(91, 2)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(170, 19)
        Me.TextBox17.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBox17, "他からファイルをドラッグでファイル名を読み込みます" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最初から直接キーボード" &
        "から打ち込んでも可能です" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右の「貼り付け」ボタンでクリップボードから取り込み" &
        "ます")
        '
        'TextBox19
        '
        Me.TextBox19.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox19.Location = New System.Drawing.Point(92, 96)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(96, 19)
        Me.TextBox19.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.TextBox19, "キーボードから直接打ち込みます" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "リネームしたい文字列の最後に追加さ" &
        "れます")
        '
        'TextBox16
        '
        Me.TextBox16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox16.Location = New System.Drawing.Point(92, 27)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(35, 19)
        Me.TextBox16.TabIndex = 4
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox16, "文字と文字の間に区切るための文字を設定します" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "必要なければ、" &
        "文字を削除すれば区切り文字はなくなります")
        '
        'TextBox4
        '
        Me.TextBox4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox4.Location = New System.Drawing.Point(92, 2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(37, 19)
        Me.TextBox4.TabIndex = 3
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox4, "文字と文字の間に区切るための文字を設定します" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "必要なければ、" &
        "文字を削除すれば区切り文字はなくなります")
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(263, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(61, 20)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "貼り付け"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox15.Location = New System.Drawing.Point(91, 2)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(170, 19)
        Me.TextBox15.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBox15, "右側の定形文字から選択された文字が入ります" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで直接編集も可能です")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(34, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "月日"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 12)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "区切文字1"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "定形文字"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(4, 30)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 12)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "区切文字2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 12)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "自由文字1"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(4, 76)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 12)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "区切文字3"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(4, 98)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 12)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "自由文字2"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(69, 3)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.CheckBox3, "チェックを外すとリネームされる文字に月日が含まれません")
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(69, 4)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.CheckBox4, "チェックを外すとリネームされる文字に区切り文字1が含まれません")
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(68, 5)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.CheckBox5, "チェックを外すとリネームされる文字に定形文字が含まれません")
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(69, 29)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.CheckBox6, "チェックを外すとリネームされる文字に区切り文字2が含まれません")
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.Panel13)
        Me.Panel1.Controls.Add(Me.Panel17)
        Me.Panel1.Controls.Add(Me.Panel11)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Location = New System.Drawing.Point(6, 145)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(472, 270)
        Me.Panel1.TabIndex = 6
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.CheckBox29)
        Me.Panel10.Controls.Add(Me.Label25)
        Me.Panel10.Controls.Add(Label24)
        Me.Panel10.Controls.Add(Me.Label23)
        Me.Panel10.Controls.Add(Me.Button3)
        Me.Panel10.Controls.Add(Me.Label21)
        Me.Panel10.Controls.Add(Me.Panel18)
        Me.Panel10.Controls.Add(Me.Button17)
        Me.Panel10.Controls.Add(Me.Button6)
        Me.Panel10.Controls.Add(Me.TextBox8)
        Me.Panel10.Controls.Add(Me.TextBox6)
        Me.Panel10.Controls.Add(Me.TextBox5)
        Me.Panel10.Location = New System.Drawing.Point(114, 180)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(354, 85)
        Me.Panel10.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.Panel10, "作成される文字列に<$C>が含まれていれば" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自動的にここで作成される" &
        "文字列が入ります" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "実行するたびにカウントアップまたはカウントダウンします")
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(5, 64)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(123, 16)
        Me.CheckBox29.TabIndex = 7
        Me.CheckBox29.Text = "カウント数を保存する"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(130, 62)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(210, 18)
        Me.Label25.TabIndex = 6
        Me.Label25.Text = "Label25"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label25, "ここの文字列が作成される文字列の<$C>の部分と置き換わります")
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(5, 26)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 12)
        Me.Label23.TabIndex = 5
        Me.Label23.Text = "カウント"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(263, 28)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(83, 24)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "<$C>をコピー"
        Me.ToolTip1.SetToolTip(Me.Button3, "クリップボードに<$C>をコピーします")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(4, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 12)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "前文字"
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.RadioButton6)
        Me.Panel18.Controls.Add(Me.RadioButton5)
        Me.Panel18.Location = New System.Drawing.Point(168, 4)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(90, 48)
        Me.Panel18.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Panel18, "カウントアップするかカウントダウンするかここで選択します")
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(4, 25)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(85, 16)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "カウントダウン"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(4, 3)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton5.TabIndex = 0
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "カウントアップ"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(127, 29)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(32, 23)
        Me.Button17.TabIndex = 2
        Me.Button17.Text = "▼"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(127, 6)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(32, 23)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "▲"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(48, 42)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(73, 19)
        Me.TextBox8.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBox8, "カウントアップまたはカウントダウン文字列の最後の文字です")
        '
        'TextBox6
        '
        Me.TextBox6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox6.Location = New System.Drawing.Point(80, 21)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(41, 19)
        Me.TextBox6.TabIndex = 1
        Me.TextBox6.Text = "1"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox6, "カウントアップまたはカウントダウンする数値です" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "任意の数値を手入力または右" &
        "側のボタンで設定します" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(48, 1)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(73, 19)
        Me.TextBox5.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBox5, "カウントアップまたはカウントダウン文字列の最初の文字です")
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Panel16)
        Me.Panel13.Controls.Add(Me.Panel15)
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Location = New System.Drawing.Point(4, 4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(336, 172)
        Me.Panel13.TabIndex = 1
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Label8)
        Me.Panel16.Controls.Add(Me.CheckBox4)
        Me.Panel16.Controls.Add(Me.TextBox4)
        Me.Panel16.Location = New System.Drawing.Point(1, 25)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(166, 23)
        Me.Panel16.TabIndex = 30
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.TextBox3)
        Me.Panel15.Controls.Add(Me.CheckBox3)
        Me.Panel15.Controls.Add(Me.Label6)
        Me.Panel15.Location = New System.Drawing.Point(1, 3)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(188, 20)
        Me.Panel15.TabIndex = 29
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.TextBox19)
        Me.Panel14.Controls.Add(Me.Label13)
        Me.Panel14.Controls.Add(Me.Panel6)
        Me.Panel14.Controls.Add(Me.Label12)
        Me.Panel14.Controls.Add(Me.TextBox18)
        Me.Panel14.Controls.Add(Me.CheckBox6)
        Me.Panel14.Controls.Add(Me.Panel5)
        Me.Panel14.Controls.Add(Me.Label10)
        Me.Panel14.Controls.Add(Me.CheckBox8)
        Me.Panel14.Controls.Add(Me.TextBox16)
        Me.Panel14.Controls.Add(Me.CheckBox9)
        Me.Panel14.Location = New System.Drawing.Point(1, 47)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(327, 117)
        Me.Panel14.TabIndex = 28
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.CheckBox7)
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.Button1)
        Me.Panel6.Controls.Add(Me.TextBox17)
        Me.Panel6.Location = New System.Drawing.Point(1, 48)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(325, 23)
        Me.Panel6.TabIndex = 12
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(68, 5)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.CheckBox7, "チェックを外すとリネームされる文字に自由文字1が含まれません")
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.TextBox15)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.CheckBox5)
        Me.Panel5.Location = New System.Drawing.Point(1, 2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(267, 23)
        Me.Panel5.TabIndex = 11
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(69, 77)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.CheckBox8, "チェックを外すとリネームされる文字に区切り文字3が含まれません")
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(69, 98)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.CheckBox9, "チェックを外すとリネームされる文字に自由文字2が含まれません")
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.RadioButton3)
        Me.Panel17.Controls.Add(Me.RadioButton4)
        Me.Panel17.Location = New System.Drawing.Point(3, 181)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(104, 39)
        Me.Panel17.TabIndex = 17
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(3, 1)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(93, 16)
        Me.RadioButton3.TabIndex = 0
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "定形文字が先"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(3, 18)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(93, 16)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "定形文字が後"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.RadioButton2)
        Me.Panel11.Controls.Add(Me.RadioButton1)
        Me.Panel11.Location = New System.Drawing.Point(3, 226)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(104, 39)
        Me.Panel11.TabIndex = 17
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(3, 20)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton2.TabIndex = 0
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "月日が最後"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(3, 2)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "月日が最初"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.CheckBox12)
        Me.Panel7.Controls.Add(Me.CheckBox11)
        Me.Panel7.Controls.Add(Me.Button8)
        Me.Panel7.Controls.Add(Me.Button10)
        Me.Panel7.Controls.Add(Me.TextBox1)
        Me.Panel7.Controls.Add(Me.Button9)
        Me.Panel7.Location = New System.Drawing.Point(341, 4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(126, 95)
        Me.Panel7.TabIndex = 16
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(11, 21)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox12.TabIndex = 16
        Me.CheckBox12.Text = "全角"
        Me.ToolTip1.SetToolTip(Me.CheckBox12, "チェックを入れると階数文字は全角になります" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外すと半角になります")
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(11, 4)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox11.TabIndex = 16
        Me.CheckBox11.Text = "階表記"
        Me.ToolTip1.SetToolTip(Me.CheckBox11, "チェックを入れると階数文字は漢字表記になります" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外すと階をFと" &
        "表記します")
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(34, 66)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(83, 24)
        Me.Button8.TabIndex = 13
        Me.Button8.Text = "<$F>をコピー"
        Me.ToolTip1.SetToolTip(Me.Button8, "クリップボードに<&K>の文字をコピーします" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字列の必要な場所に貼り付け" &
        "てください" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<&K>は階数文字に置き換えられます" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(82, 31)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(33, 22)
        Me.Button10.TabIndex = 15
        Me.Button10.Text = "▼"
        Me.ToolTip1.SetToolTip(Me.Button10, "このボタンで階数が下がります" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "地下階数は設定メニューで変更します" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(10, 38)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(49, 23)
        Me.TextBox1.TabIndex = 14
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(82, 9)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(33, 22)
        Me.Button9.TabIndex = 15
        Me.Button9.Text = "▲"
        Me.ToolTip1.SetToolTip(Me.Button9, "このボタンで階数が上がります" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最高階数は設定メニューで変更します")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.DateTimePicker1)
        Me.Panel3.Controls.Add(Me.CheckBox2)
        Me.Panel3.Controls.Add(Me.Button7)
        Me.Panel3.Location = New System.Drawing.Point(341, 102)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(126, 73)
        Me.Panel3.TabIndex = 8
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(36, 45)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(83, 24)
        Me.Button7.TabIndex = 13
        Me.Button7.Text = "<$D>をコピー"
        Me.ToolTip1.SetToolTip(Me.Button7, "クリップボードに<&D>の文字をコピーします" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "文字列の必要な場所に貼り付け" &
        "てください" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<&D>は日付に置き換えられます")
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.CheckBox1)
        Me.Panel4.Controls.Add(Me.TabControl1)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Location = New System.Drawing.Point(481, 59)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(261, 314)
        Me.Panel4.TabIndex = 14
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(3, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "定形文字"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(4, 2)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(89, 33)
        Me.Button11.TabIndex = 21
        Me.Button11.Text = "ファイルを取得"
        Me.ToolTip1.SetToolTip(Me.Button11, "ターゲットフォルダのファイルを取り込みます")
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(652, 5)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(77, 24)
        Me.Button12.TabIndex = 22
        Me.Button12.Text = "フォルダを開く"
        Me.ToolTip1.SetToolTip(Me.Button12, "ターゲットフォルダを開きます")
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(650, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(95, 26)
        Me.Button4.TabIndex = 28
        Me.Button4.Text = "フォルダを開く"
        Me.ToolTip1.SetToolTip(Me.Button4, "保存先フォルダを開きます")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AllowDrop = True
        Me.Label5.BackColor = System.Drawing.Color.Honeydew
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(74, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(564, 25)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Label5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label5, "ドラッグでフォルダ指定できます")
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(652, 32)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(77, 24)
        Me.Button14.TabIndex = 22
        Me.Button14.Text = "フォルダを開く"
        Me.ToolTip1.SetToolTip(Me.Button14, "保存先フォルダを開きます")
        Me.Button14.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(134, 11)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(121, 16)
        Me.CheckBox10.TabIndex = 19
        Me.CheckBox10.Text = "PdfViwerと連動する"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.AllowDrop = True
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.BackColor = System.Drawing.Color.Honeydew
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(13, 112)
        Me.ListBox1.MultiColumn = True
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(69, 41)
        Me.ListBox1.TabIndex = 20
        Me.ListBox1.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.削除ToolStripMenuItem, Me.件削除ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(117, 48)
        '
        '削除ToolStripMenuItem
        '
        Me.削除ToolStripMenuItem.Name = "削除ToolStripMenuItem"
        Me.削除ToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.削除ToolStripMenuItem.Text = "全削除"
        '
        '件削除ToolStripMenuItem
        '
        Me.件削除ToolStripMenuItem.Name = "件削除ToolStripMenuItem"
        Me.件削除ToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.件削除ToolStripMenuItem.Text = "1件削除"
        '
        'Panel8
        '
        Me.Panel8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label26)
        Me.Panel8.Controls.Add(Me.CheckBox13)
        Me.Panel8.Controls.Add(Me.TextBox2)
        Me.Panel8.Controls.Add(Me.Label15)
        Me.Panel8.Controls.Add(Me.Label5)
        Me.Panel8.Controls.Add(Me.Button4)
        Me.Panel8.Controls.Add(Me.CheckBox24)
        Me.Panel8.Controls.Add(Me.Panel9)
        Me.Panel8.Controls.Add(Me.Label4)
        Me.Panel8.Controls.Add(Me.Label7)
        Me.Panel8.Controls.Add(Me.Panel1)
        Me.Panel8.Controls.Add(Me.Panel2)
        Me.Panel8.Controls.Add(Me.Panel4)
        Me.Panel8.Location = New System.Drawing.Point(12, 249)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(751, 499)
        Me.Panel8.TabIndex = 24
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(715, 389)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 12)
        Me.Label26.TabIndex = 7
        Me.Label26.Text = "■"
        Me.Label26.Visible = False
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(391, 35)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(152, 16)
        Me.CheckBox13.TabIndex = 32
        Me.CheckBox13.Text = "サブフォルダに日付を入れる"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(74, 34)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(165, 19)
        Me.TextBox2.TabIndex = 31
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(574, 408)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(162, 10)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Label15"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(255, 36)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(130, 16)
        Me.CheckBox24.TabIndex = 16
        Me.CheckBox24.Text = "サブフォルダを作成する"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Button14)
        Me.Panel9.Controls.Add(Me.TextBox7)
        Me.Panel9.Controls.Add(Me.TextBox21)
        Me.Panel9.Controls.Add(Me.Button13)
        Me.Panel9.Controls.Add(Me.Button5)
        Me.Panel9.Controls.Add(Me.Button12)
        Me.Panel9.Location = New System.Drawing.Point(6, 421)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(736, 73)
        Me.Panel9.TabIndex = 25
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(127, 37)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(516, 19)
        Me.TextBox7.TabIndex = 1
        '
        'Button13
        '
        Me.Button13.Enabled = False
        Me.Button13.Location = New System.Drawing.Point(6, 33)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(115, 26)
        Me.Button13.TabIndex = 8
        Me.Button13.Text = "保存先フォルダ"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "ｻﾌﾞﾌｫﾙﾀﾞ名"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(27, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 12)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "保存先"
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(22, 228)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 12)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "元ファイル名"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.CheckBox28)
        Me.Panel12.Controls.Add(Me.CheckBox10)
        Me.Panel12.Controls.Add(Me.Button11)
        Me.Panel12.Location = New System.Drawing.Point(12, 27)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(421, 39)
        Me.Panel12.TabIndex = 26
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(277, 11)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(94, 16)
        Me.CheckBox28.TabIndex = 19
        Me.CheckBox28.Text = "Logを表示する"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Window
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(88, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(675, 20)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(31, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 12)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "元フォルダ"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 12)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "選択ファイル"
        '
        'Label19
        '
        Me.Label19.AllowDrop = True
        Me.Label19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.BackColor = System.Drawing.SystemColors.Window
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(87, 225)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(565, 19)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "Label19"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(536, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(213, 13)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "Label20"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowDrop = True
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.DataGridView1.Location = New System.Drawing.Point(88, 97)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(674, 125)
        Me.DataGridView1.TabIndex = 33
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.全削除ToolStripMenuItem, Me.件削除ToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(117, 48)
        '
        '全削除ToolStripMenuItem
        '
        Me.全削除ToolStripMenuItem.Name = "全削除ToolStripMenuItem"
        Me.全削除ToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.全削除ToolStripMenuItem.Text = "全削除"
        '
        '件削除ToolStripMenuItem1
        '
        Me.件削除ToolStripMenuItem1.Name = "件削除ToolStripMenuItem1"
        Me.件削除ToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
        Me.件削除ToolStripMenuItem1.Text = "1件削除"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(12, 197)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(52, 25)
        Me.Button15.TabIndex = 34
        Me.Button15.Text = "Button15"
        Me.Button15.UseVisualStyleBackColor = True
        Me.Button15.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(18, 156)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(44, 12)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "Label22"
        Me.Label22.Visible = False
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(13, 171)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(51, 20)
        Me.Button16.TabIndex = 36
        Me.Button16.Text = "Button16"
        Me.Button16.UseVisualStyleBackColor = True
        Me.Button16.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(774, 775)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lb_ver)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(790, 1000)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(790, 750)
        Me.Name = "Form1"
        Me.Text = "FileReNameTool"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
