Partial Friend Class FormMain
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
		Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
		Me.PCSet = New System.Windows.Forms.Button
		Me.Text_Memo = New System.Windows.Forms.TextBox
		Me._TimeProg_Name_15 = New System.Windows.Forms.TextBox
		Me._TimeProg_Time_15 = New System.Windows.Forms.TextBox
		Me._TimeProg_Name_14 = New System.Windows.Forms.TextBox
		Me._TimeProg_Time_14 = New System.Windows.Forms.TextBox
		Me._TimeProg_Name_13 = New System.Windows.Forms.TextBox
		Me._TimeProg_Time_13 = New System.Windows.Forms.TextBox
		Me._TimeProg_Name_12 = New System.Windows.Forms.TextBox
		Me._TimeProg_Time_12 = New System.Windows.Forms.TextBox
		Me._TimeProg_Name_11 = New System.Windows.Forms.TextBox
		Me._TimeProg_Time_11 = New System.Windows.Forms.TextBox
		Me._TimeProg_Name_10 = New System.Windows.Forms.TextBox
		Me._TimeProg_Time_10 = New System.Windows.Forms.TextBox
		Me._TimeProg_Name_9 = New System.Windows.Forms.TextBox
		Me._TimeProg_Time_9 = New System.Windows.Forms.TextBox
		Me._TimeProg_Name_8 = New System.Windows.Forms.TextBox
		Me._TimeProg_Time_8 = New System.Windows.Forms.TextBox
		Me._TimeProg_Name_7 = New System.Windows.Forms.TextBox
		Me._TimeProg_Time_7 = New System.Windows.Forms.TextBox
		Me._TimeProg_Name_6 = New System.Windows.Forms.TextBox
		Me._TimeProg_Time_6 = New System.Windows.Forms.TextBox
		Me._TimeProg_Name_5 = New System.Windows.Forms.TextBox
		Me._TimeProg_Time_5 = New System.Windows.Forms.TextBox
		Me._TimeProg_Name_4 = New System.Windows.Forms.TextBox
		Me._TimeProg_Time_4 = New System.Windows.Forms.TextBox
		Me._TimeProg_Name_3 = New System.Windows.Forms.TextBox
		Me._TimeProg_Time_3 = New System.Windows.Forms.TextBox
		Me._TimeProg_Name_2 = New System.Windows.Forms.TextBox
		Me._TimeProg_Time_2 = New System.Windows.Forms.TextBox
		Me._Com_Runnig_0 = New System.Windows.Forms.Button
		Me.Cmd_End = New System.Windows.Forms.Button
		Me.Cmd_ProgAll = New System.Windows.Forms.Button
		Me.PC_ID = New System.Windows.Forms.ComboBox
		Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
		Me.Cmd_Link = New System.Windows.Forms.Button
		Me._TimeProg_Time_1 = New System.Windows.Forms.TextBox
		Me._TimeProg_Name_1 = New System.Windows.Forms.TextBox
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.Com_OnOff = New System.Windows.Forms.Button
		Me.Text_Time = New System.Windows.Forms.TextBox
		Me.Cmd_Restart = New System.Windows.Forms.Label
		Me.Image3 = New System.Windows.Forms.PictureBox
		Me.Label_Version = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me._Label7_5 = New System.Windows.Forms.Label
		Me.Image2 = New System.Windows.Forms.PictureBox
		Me.Image1 = New System.Windows.Forms.PictureBox
		Me._CurrProg_14 = New System.Windows.Forms.Label
		Me._CurrProg_13 = New System.Windows.Forms.Label
		Me._CurrProg_12 = New System.Windows.Forms.Label
		Me._CurrProg_11 = New System.Windows.Forms.Label
		Me._CurrProg_10 = New System.Windows.Forms.Label
		Me._CurrProg_9 = New System.Windows.Forms.Label
		Me._CurrProg_8 = New System.Windows.Forms.Label
		Me._CurrProg_7 = New System.Windows.Forms.Label
		Me._CurrProg_6 = New System.Windows.Forms.Label
		Me._CurrProg_5 = New System.Windows.Forms.Label
		Me._CurrProg_4 = New System.Windows.Forms.Label
		Me._CurrProg_3 = New System.Windows.Forms.Label
		Me._CurrProg_2 = New System.Windows.Forms.Label
		Me._CurrProg_1 = New System.Windows.Forms.Label
		Me._Label2_6 = New System.Windows.Forms.Label
		Me._Label2_5 = New System.Windows.Forms.Label
		Me._Label7_0 = New System.Windows.Forms.Label
		Me._Label6_43 = New System.Windows.Forms.Label
		Me._Label7_4 = New System.Windows.Forms.Label
		Me._Label7_2 = New System.Windows.Forms.Label
		Me.Com_Runnig = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.CurrProg = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.TimeProg_Name = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.TimeProg_Time = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Panel2 = New System.Windows.Forms.Panel
		Me._CurrProg_15 = New System.Windows.Forms.Label
		Me._Label7_1 = New System.Windows.Forms.Label
		Me._Label7_3 = New System.Windows.Forms.Label
		Me.TimeProg_NameNow = New System.Windows.Forms.TextBox
		Me.TimeProg_TimeNow = New System.Windows.Forms.TextBox
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.TimeProg_LastTime = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Cmd_FormStart = New System.Windows.Forms.Button
		Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
		Me.スクリーンセーバー設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.Menu_ESC = New System.Windows.Forms.ToolStripMenuItem
		Me.時計の自動同期ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.時計の自動同期ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.タイムサーバーの設定を行う必要がありますToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ホームページへToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.本プログラムについてToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ユーザー登録ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.利用期限の更新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.バージョン情報ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.アップデート確認ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
		CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Com_Runnig, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CurrProg, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TimeProg_Name, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TimeProg_Time, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel2.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.MenuStrip1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Timer3
		'
		Me.Timer3.Interval = 10000
		'
		'PCSet
		'
		Me.PCSet.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.PCSet.Cursor = System.Windows.Forms.Cursors.Default
		Me.PCSet.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.PCSet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PCSet.Location = New System.Drawing.Point(8, 65)
		Me.PCSet.Name = "PCSet"
		Me.PCSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PCSet.Size = New System.Drawing.Size(196, 55)
		Me.PCSet.TabIndex = 68
		Me.PCSet.TabStop = False
		Me.PCSet.Text = "放送スケジュールファイルの選択"
		Me.PCSet.UseVisualStyleBackColor = False
		'
		'Text_Memo
		'
		Me.Text_Memo.AcceptsReturn = True
		Me.Text_Memo.BackColor = System.Drawing.Color.White
		Me.Text_Memo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text_Memo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Text_Memo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text_Memo.Location = New System.Drawing.Point(376, 225)
		Me.Text_Memo.MaxLength = 0
		Me.Text_Memo.Multiline = True
		Me.Text_Memo.Name = "Text_Memo"
		Me.Text_Memo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text_Memo.Size = New System.Drawing.Size(617, 56)
		Me.Text_Memo.TabIndex = 67
		'
		'_TimeProg_Name_15
		'
		Me._TimeProg_Name_15.AcceptsReturn = True
		Me._TimeProg_Name_15.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Name_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Name_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Name_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Name_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_15, CType(15, Short))
		Me._TimeProg_Name_15.Location = New System.Drawing.Point(120, 512)
		Me._TimeProg_Name_15.MaxLength = 0
		Me._TimeProg_Name_15.Name = "_TimeProg_Name_15"
		Me._TimeProg_Name_15.ReadOnly = True
		Me._TimeProg_Name_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Name_15.Size = New System.Drawing.Size(225, 24)
		Me._TimeProg_Name_15.TabIndex = 66
		Me._TimeProg_Name_15.Text = "88:88:00"
		'
		'_TimeProg_Time_15
		'
		Me._TimeProg_Time_15.AcceptsReturn = True
		Me._TimeProg_Time_15.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Time_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Time_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Time_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Time_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_15, CType(15, Short))
		Me._TimeProg_Time_15.Location = New System.Drawing.Point(40, 512)
		Me._TimeProg_Time_15.MaxLength = 0
		Me._TimeProg_Time_15.Name = "_TimeProg_Time_15"
		Me._TimeProg_Time_15.ReadOnly = True
		Me._TimeProg_Time_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Time_15.Size = New System.Drawing.Size(73, 24)
		Me._TimeProg_Time_15.TabIndex = 65
		Me._TimeProg_Time_15.Text = "88:88:00"
		Me._TimeProg_Time_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_TimeProg_Name_14
		'
		Me._TimeProg_Name_14.AcceptsReturn = True
		Me._TimeProg_Name_14.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Name_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Name_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Name_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Name_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_14, CType(14, Short))
		Me._TimeProg_Name_14.Location = New System.Drawing.Point(120, 480)
		Me._TimeProg_Name_14.MaxLength = 0
		Me._TimeProg_Name_14.Name = "_TimeProg_Name_14"
		Me._TimeProg_Name_14.ReadOnly = True
		Me._TimeProg_Name_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Name_14.Size = New System.Drawing.Size(225, 24)
		Me._TimeProg_Name_14.TabIndex = 64
		Me._TimeProg_Name_14.Text = "88:88:00"
		'
		'_TimeProg_Time_14
		'
		Me._TimeProg_Time_14.AcceptsReturn = True
		Me._TimeProg_Time_14.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Time_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Time_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Time_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Time_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_14, CType(14, Short))
		Me._TimeProg_Time_14.Location = New System.Drawing.Point(40, 480)
		Me._TimeProg_Time_14.MaxLength = 0
		Me._TimeProg_Time_14.Name = "_TimeProg_Time_14"
		Me._TimeProg_Time_14.ReadOnly = True
		Me._TimeProg_Time_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Time_14.Size = New System.Drawing.Size(73, 24)
		Me._TimeProg_Time_14.TabIndex = 63
		Me._TimeProg_Time_14.Text = "88:88:00"
		Me._TimeProg_Time_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_TimeProg_Name_13
		'
		Me._TimeProg_Name_13.AcceptsReturn = True
		Me._TimeProg_Name_13.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Name_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Name_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Name_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Name_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_13, CType(13, Short))
		Me._TimeProg_Name_13.Location = New System.Drawing.Point(120, 448)
		Me._TimeProg_Name_13.MaxLength = 0
		Me._TimeProg_Name_13.Name = "_TimeProg_Name_13"
		Me._TimeProg_Name_13.ReadOnly = True
		Me._TimeProg_Name_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Name_13.Size = New System.Drawing.Size(225, 24)
		Me._TimeProg_Name_13.TabIndex = 62
		Me._TimeProg_Name_13.Text = "88:88:00"
		'
		'_TimeProg_Time_13
		'
		Me._TimeProg_Time_13.AcceptsReturn = True
		Me._TimeProg_Time_13.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Time_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Time_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Time_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Time_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_13, CType(13, Short))
		Me._TimeProg_Time_13.Location = New System.Drawing.Point(40, 448)
		Me._TimeProg_Time_13.MaxLength = 0
		Me._TimeProg_Time_13.Name = "_TimeProg_Time_13"
		Me._TimeProg_Time_13.ReadOnly = True
		Me._TimeProg_Time_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Time_13.Size = New System.Drawing.Size(73, 24)
		Me._TimeProg_Time_13.TabIndex = 61
		Me._TimeProg_Time_13.Text = "88:88:00"
		Me._TimeProg_Time_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_TimeProg_Name_12
		'
		Me._TimeProg_Name_12.AcceptsReturn = True
		Me._TimeProg_Name_12.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Name_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Name_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Name_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Name_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_12, CType(12, Short))
		Me._TimeProg_Name_12.Location = New System.Drawing.Point(120, 416)
		Me._TimeProg_Name_12.MaxLength = 0
		Me._TimeProg_Name_12.Name = "_TimeProg_Name_12"
		Me._TimeProg_Name_12.ReadOnly = True
		Me._TimeProg_Name_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Name_12.Size = New System.Drawing.Size(225, 24)
		Me._TimeProg_Name_12.TabIndex = 60
		Me._TimeProg_Name_12.Text = "88:88:00"
		'
		'_TimeProg_Time_12
		'
		Me._TimeProg_Time_12.AcceptsReturn = True
		Me._TimeProg_Time_12.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Time_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Time_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Time_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Time_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_12, CType(12, Short))
		Me._TimeProg_Time_12.Location = New System.Drawing.Point(40, 416)
		Me._TimeProg_Time_12.MaxLength = 0
		Me._TimeProg_Time_12.Name = "_TimeProg_Time_12"
		Me._TimeProg_Time_12.ReadOnly = True
		Me._TimeProg_Time_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Time_12.Size = New System.Drawing.Size(73, 24)
		Me._TimeProg_Time_12.TabIndex = 59
		Me._TimeProg_Time_12.Text = "88:88:00"
		Me._TimeProg_Time_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_TimeProg_Name_11
		'
		Me._TimeProg_Name_11.AcceptsReturn = True
		Me._TimeProg_Name_11.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Name_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Name_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Name_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Name_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_11, CType(11, Short))
		Me._TimeProg_Name_11.Location = New System.Drawing.Point(120, 384)
		Me._TimeProg_Name_11.MaxLength = 0
		Me._TimeProg_Name_11.Name = "_TimeProg_Name_11"
		Me._TimeProg_Name_11.ReadOnly = True
		Me._TimeProg_Name_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Name_11.Size = New System.Drawing.Size(225, 24)
		Me._TimeProg_Name_11.TabIndex = 58
		Me._TimeProg_Name_11.Text = "88:88:00"
		'
		'_TimeProg_Time_11
		'
		Me._TimeProg_Time_11.AcceptsReturn = True
		Me._TimeProg_Time_11.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Time_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Time_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Time_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Time_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_11, CType(11, Short))
		Me._TimeProg_Time_11.Location = New System.Drawing.Point(40, 384)
		Me._TimeProg_Time_11.MaxLength = 0
		Me._TimeProg_Time_11.Name = "_TimeProg_Time_11"
		Me._TimeProg_Time_11.ReadOnly = True
		Me._TimeProg_Time_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Time_11.Size = New System.Drawing.Size(73, 24)
		Me._TimeProg_Time_11.TabIndex = 57
		Me._TimeProg_Time_11.Text = "88:88:00"
		Me._TimeProg_Time_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_TimeProg_Name_10
		'
		Me._TimeProg_Name_10.AcceptsReturn = True
		Me._TimeProg_Name_10.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Name_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Name_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Name_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Name_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_10, CType(10, Short))
		Me._TimeProg_Name_10.Location = New System.Drawing.Point(120, 352)
		Me._TimeProg_Name_10.MaxLength = 0
		Me._TimeProg_Name_10.Name = "_TimeProg_Name_10"
		Me._TimeProg_Name_10.ReadOnly = True
		Me._TimeProg_Name_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Name_10.Size = New System.Drawing.Size(225, 24)
		Me._TimeProg_Name_10.TabIndex = 56
		Me._TimeProg_Name_10.Text = "88:88:00"
		'
		'_TimeProg_Time_10
		'
		Me._TimeProg_Time_10.AcceptsReturn = True
		Me._TimeProg_Time_10.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Time_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Time_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Time_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Time_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_10, CType(10, Short))
		Me._TimeProg_Time_10.Location = New System.Drawing.Point(40, 352)
		Me._TimeProg_Time_10.MaxLength = 0
		Me._TimeProg_Time_10.Name = "_TimeProg_Time_10"
		Me._TimeProg_Time_10.ReadOnly = True
		Me._TimeProg_Time_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Time_10.Size = New System.Drawing.Size(73, 24)
		Me._TimeProg_Time_10.TabIndex = 55
		Me._TimeProg_Time_10.Text = "88:88:00"
		Me._TimeProg_Time_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_TimeProg_Name_9
		'
		Me._TimeProg_Name_9.AcceptsReturn = True
		Me._TimeProg_Name_9.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Name_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Name_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Name_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Name_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_9, CType(9, Short))
		Me._TimeProg_Name_9.Location = New System.Drawing.Point(120, 320)
		Me._TimeProg_Name_9.MaxLength = 0
		Me._TimeProg_Name_9.Name = "_TimeProg_Name_9"
		Me._TimeProg_Name_9.ReadOnly = True
		Me._TimeProg_Name_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Name_9.Size = New System.Drawing.Size(225, 24)
		Me._TimeProg_Name_9.TabIndex = 54
		Me._TimeProg_Name_9.Text = "88:88:00"
		'
		'_TimeProg_Time_9
		'
		Me._TimeProg_Time_9.AcceptsReturn = True
		Me._TimeProg_Time_9.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Time_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Time_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Time_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Time_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_9, CType(9, Short))
		Me._TimeProg_Time_9.Location = New System.Drawing.Point(40, 320)
		Me._TimeProg_Time_9.MaxLength = 0
		Me._TimeProg_Time_9.Name = "_TimeProg_Time_9"
		Me._TimeProg_Time_9.ReadOnly = True
		Me._TimeProg_Time_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Time_9.Size = New System.Drawing.Size(73, 24)
		Me._TimeProg_Time_9.TabIndex = 53
		Me._TimeProg_Time_9.Text = "88:88:00"
		Me._TimeProg_Time_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_TimeProg_Name_8
		'
		Me._TimeProg_Name_8.AcceptsReturn = True
		Me._TimeProg_Name_8.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Name_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Name_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Name_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Name_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_8, CType(8, Short))
		Me._TimeProg_Name_8.Location = New System.Drawing.Point(120, 288)
		Me._TimeProg_Name_8.MaxLength = 0
		Me._TimeProg_Name_8.Name = "_TimeProg_Name_8"
		Me._TimeProg_Name_8.ReadOnly = True
		Me._TimeProg_Name_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Name_8.Size = New System.Drawing.Size(225, 24)
		Me._TimeProg_Name_8.TabIndex = 52
		Me._TimeProg_Name_8.Text = "88:88:00"
		'
		'_TimeProg_Time_8
		'
		Me._TimeProg_Time_8.AcceptsReturn = True
		Me._TimeProg_Time_8.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Time_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Time_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Time_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Time_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_8, CType(8, Short))
		Me._TimeProg_Time_8.Location = New System.Drawing.Point(40, 288)
		Me._TimeProg_Time_8.MaxLength = 0
		Me._TimeProg_Time_8.Name = "_TimeProg_Time_8"
		Me._TimeProg_Time_8.ReadOnly = True
		Me._TimeProg_Time_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Time_8.Size = New System.Drawing.Size(73, 24)
		Me._TimeProg_Time_8.TabIndex = 51
		Me._TimeProg_Time_8.Text = "88:88:00"
		Me._TimeProg_Time_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_TimeProg_Name_7
		'
		Me._TimeProg_Name_7.AcceptsReturn = True
		Me._TimeProg_Name_7.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Name_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Name_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Name_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Name_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_7, CType(7, Short))
		Me._TimeProg_Name_7.Location = New System.Drawing.Point(120, 256)
		Me._TimeProg_Name_7.MaxLength = 0
		Me._TimeProg_Name_7.Name = "_TimeProg_Name_7"
		Me._TimeProg_Name_7.ReadOnly = True
		Me._TimeProg_Name_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Name_7.Size = New System.Drawing.Size(225, 24)
		Me._TimeProg_Name_7.TabIndex = 50
		Me._TimeProg_Name_7.Text = "88:88:00"
		'
		'_TimeProg_Time_7
		'
		Me._TimeProg_Time_7.AcceptsReturn = True
		Me._TimeProg_Time_7.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Time_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Time_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Time_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Time_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_7, CType(7, Short))
		Me._TimeProg_Time_7.Location = New System.Drawing.Point(40, 256)
		Me._TimeProg_Time_7.MaxLength = 0
		Me._TimeProg_Time_7.Name = "_TimeProg_Time_7"
		Me._TimeProg_Time_7.ReadOnly = True
		Me._TimeProg_Time_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Time_7.Size = New System.Drawing.Size(73, 24)
		Me._TimeProg_Time_7.TabIndex = 49
		Me._TimeProg_Time_7.Text = "88:88:00"
		Me._TimeProg_Time_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_TimeProg_Name_6
		'
		Me._TimeProg_Name_6.AcceptsReturn = True
		Me._TimeProg_Name_6.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Name_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Name_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Name_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Name_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_6, CType(6, Short))
		Me._TimeProg_Name_6.Location = New System.Drawing.Point(120, 224)
		Me._TimeProg_Name_6.MaxLength = 0
		Me._TimeProg_Name_6.Name = "_TimeProg_Name_6"
		Me._TimeProg_Name_6.ReadOnly = True
		Me._TimeProg_Name_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Name_6.Size = New System.Drawing.Size(225, 24)
		Me._TimeProg_Name_6.TabIndex = 48
		Me._TimeProg_Name_6.Text = "88:88:00"
		'
		'_TimeProg_Time_6
		'
		Me._TimeProg_Time_6.AcceptsReturn = True
		Me._TimeProg_Time_6.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Time_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Time_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Time_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Time_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_6, CType(6, Short))
		Me._TimeProg_Time_6.Location = New System.Drawing.Point(40, 224)
		Me._TimeProg_Time_6.MaxLength = 0
		Me._TimeProg_Time_6.Name = "_TimeProg_Time_6"
		Me._TimeProg_Time_6.ReadOnly = True
		Me._TimeProg_Time_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Time_6.Size = New System.Drawing.Size(73, 24)
		Me._TimeProg_Time_6.TabIndex = 47
		Me._TimeProg_Time_6.Text = "88:88:00"
		Me._TimeProg_Time_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_TimeProg_Name_5
		'
		Me._TimeProg_Name_5.AcceptsReturn = True
		Me._TimeProg_Name_5.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Name_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Name_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Name_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Name_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_5, CType(5, Short))
		Me._TimeProg_Name_5.Location = New System.Drawing.Point(120, 192)
		Me._TimeProg_Name_5.MaxLength = 0
		Me._TimeProg_Name_5.Name = "_TimeProg_Name_5"
		Me._TimeProg_Name_5.ReadOnly = True
		Me._TimeProg_Name_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Name_5.Size = New System.Drawing.Size(225, 24)
		Me._TimeProg_Name_5.TabIndex = 46
		Me._TimeProg_Name_5.Text = "88:88:00"
		'
		'_TimeProg_Time_5
		'
		Me._TimeProg_Time_5.AcceptsReturn = True
		Me._TimeProg_Time_5.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Time_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Time_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Time_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Time_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_5, CType(5, Short))
		Me._TimeProg_Time_5.Location = New System.Drawing.Point(40, 192)
		Me._TimeProg_Time_5.MaxLength = 0
		Me._TimeProg_Time_5.Name = "_TimeProg_Time_5"
		Me._TimeProg_Time_5.ReadOnly = True
		Me._TimeProg_Time_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Time_5.Size = New System.Drawing.Size(73, 24)
		Me._TimeProg_Time_5.TabIndex = 45
		Me._TimeProg_Time_5.Text = "88:88:00"
		Me._TimeProg_Time_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_TimeProg_Name_4
		'
		Me._TimeProg_Name_4.AcceptsReturn = True
		Me._TimeProg_Name_4.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Name_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Name_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Name_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Name_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_4, CType(4, Short))
		Me._TimeProg_Name_4.Location = New System.Drawing.Point(120, 160)
		Me._TimeProg_Name_4.MaxLength = 0
		Me._TimeProg_Name_4.Name = "_TimeProg_Name_4"
		Me._TimeProg_Name_4.ReadOnly = True
		Me._TimeProg_Name_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Name_4.Size = New System.Drawing.Size(225, 24)
		Me._TimeProg_Name_4.TabIndex = 44
		Me._TimeProg_Name_4.Text = "88:88:00"
		'
		'_TimeProg_Time_4
		'
		Me._TimeProg_Time_4.AcceptsReturn = True
		Me._TimeProg_Time_4.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Time_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Time_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Time_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Time_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_4, CType(4, Short))
		Me._TimeProg_Time_4.Location = New System.Drawing.Point(40, 160)
		Me._TimeProg_Time_4.MaxLength = 0
		Me._TimeProg_Time_4.Name = "_TimeProg_Time_4"
		Me._TimeProg_Time_4.ReadOnly = True
		Me._TimeProg_Time_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Time_4.Size = New System.Drawing.Size(73, 24)
		Me._TimeProg_Time_4.TabIndex = 43
		Me._TimeProg_Time_4.Text = "88:88:00"
		Me._TimeProg_Time_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_TimeProg_Name_3
		'
		Me._TimeProg_Name_3.AcceptsReturn = True
		Me._TimeProg_Name_3.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Name_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Name_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Name_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Name_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_3, CType(3, Short))
		Me._TimeProg_Name_3.Location = New System.Drawing.Point(120, 128)
		Me._TimeProg_Name_3.MaxLength = 0
		Me._TimeProg_Name_3.Name = "_TimeProg_Name_3"
		Me._TimeProg_Name_3.ReadOnly = True
		Me._TimeProg_Name_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Name_3.Size = New System.Drawing.Size(225, 24)
		Me._TimeProg_Name_3.TabIndex = 42
		Me._TimeProg_Name_3.Text = "88:88:00"
		'
		'_TimeProg_Time_3
		'
		Me._TimeProg_Time_3.AcceptsReturn = True
		Me._TimeProg_Time_3.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Time_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Time_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Time_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Time_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_3, CType(3, Short))
		Me._TimeProg_Time_3.Location = New System.Drawing.Point(40, 128)
		Me._TimeProg_Time_3.MaxLength = 0
		Me._TimeProg_Time_3.Name = "_TimeProg_Time_3"
		Me._TimeProg_Time_3.ReadOnly = True
		Me._TimeProg_Time_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Time_3.Size = New System.Drawing.Size(73, 24)
		Me._TimeProg_Time_3.TabIndex = 41
		Me._TimeProg_Time_3.Text = "88:88:00"
		Me._TimeProg_Time_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_TimeProg_Name_2
		'
		Me._TimeProg_Name_2.AcceptsReturn = True
		Me._TimeProg_Name_2.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Name_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Name_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Name_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Name_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_2, CType(2, Short))
		Me._TimeProg_Name_2.Location = New System.Drawing.Point(120, 96)
		Me._TimeProg_Name_2.MaxLength = 0
		Me._TimeProg_Name_2.Name = "_TimeProg_Name_2"
		Me._TimeProg_Name_2.ReadOnly = True
		Me._TimeProg_Name_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Name_2.Size = New System.Drawing.Size(225, 24)
		Me._TimeProg_Name_2.TabIndex = 40
		Me._TimeProg_Name_2.Text = "88:88:00"
		'
		'_TimeProg_Time_2
		'
		Me._TimeProg_Time_2.AcceptsReturn = True
		Me._TimeProg_Time_2.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Time_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Time_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Time_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Time_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_2, CType(2, Short))
		Me._TimeProg_Time_2.Location = New System.Drawing.Point(40, 96)
		Me._TimeProg_Time_2.MaxLength = 0
		Me._TimeProg_Time_2.Name = "_TimeProg_Time_2"
		Me._TimeProg_Time_2.ReadOnly = True
		Me._TimeProg_Time_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Time_2.Size = New System.Drawing.Size(73, 24)
		Me._TimeProg_Time_2.TabIndex = 39
		Me._TimeProg_Time_2.Text = "88:88:00"
		Me._TimeProg_Time_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_Com_Runnig_0
		'
		Me._Com_Runnig_0.BackColor = System.Drawing.Color.Cyan
		Me._Com_Runnig_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Com_Runnig_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Com_Runnig_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Com_Runnig.SetIndex(Me._Com_Runnig_0, CType(0, Short))
		Me._Com_Runnig_0.Location = New System.Drawing.Point(736, 149)
		Me._Com_Runnig_0.Name = "_Com_Runnig_0"
		Me._Com_Runnig_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Com_Runnig_0.Size = New System.Drawing.Size(257, 65)
		Me._Com_Runnig_0.TabIndex = 4
		Me._Com_Runnig_0.TabStop = False
		Me._Com_Runnig_0.Text = "放送中"
		Me._Com_Runnig_0.UseVisualStyleBackColor = False
		Me._Com_Runnig_0.Visible = False
		'
		'Cmd_End
		'
		Me.Cmd_End.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Cmd_End.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmd_End.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cmd_End.Location = New System.Drawing.Point(794, 159)
		Me.Cmd_End.Name = "Cmd_End"
		Me.Cmd_End.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmd_End.Size = New System.Drawing.Size(185, 55)
		Me.Cmd_End.TabIndex = 36
		Me.Cmd_End.TabStop = False
		Me.Cmd_End.Text = "プログラム終了"
		Me.Cmd_End.UseVisualStyleBackColor = False
		'
		'Cmd_ProgAll
		'
		Me.Cmd_ProgAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Cmd_ProgAll.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmd_ProgAll.Enabled = False
		Me.Cmd_ProgAll.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Cmd_ProgAll.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cmd_ProgAll.Location = New System.Drawing.Point(200, 8)
		Me.Cmd_ProgAll.Name = "Cmd_ProgAll"
		Me.Cmd_ProgAll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmd_ProgAll.Size = New System.Drawing.Size(129, 47)
		Me.Cmd_ProgAll.TabIndex = 34
		Me.Cmd_ProgAll.TabStop = False
		Me.Cmd_ProgAll.Text = "全ての放送予定表示"
		Me.Cmd_ProgAll.UseVisualStyleBackColor = False
		'
		'PC_ID
		'
		Me.PC_ID.BackColor = System.Drawing.SystemColors.Window
		Me.PC_ID.Cursor = System.Windows.Forms.Cursors.Default
		Me.PC_ID.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.PC_ID.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PC_ID.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
		Me.PC_ID.Location = New System.Drawing.Point(403, 65)
		Me.PC_ID.Name = "PC_ID"
		Me.PC_ID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PC_ID.Size = New System.Drawing.Size(73, 56)
		Me.PC_ID.TabIndex = 32
		'
		'Timer2
		'
		Me.Timer2.Interval = 1
		'
		'Cmd_Link
		'
		Me.Cmd_Link.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Cmd_Link.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmd_Link.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cmd_Link.Location = New System.Drawing.Point(576, 65)
		Me.Cmd_Link.Name = "Cmd_Link"
		Me.Cmd_Link.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmd_Link.Size = New System.Drawing.Size(161, 55)
		Me.Cmd_Link.TabIndex = 31
		Me.Cmd_Link.TabStop = False
		Me.Cmd_Link.Text = "リンク開始"
		Me.Cmd_Link.UseVisualStyleBackColor = False
		'
		'_TimeProg_Time_1
		'
		Me._TimeProg_Time_1.AcceptsReturn = True
		Me._TimeProg_Time_1.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Time_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Time_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Time_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Time_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_1, CType(1, Short))
		Me._TimeProg_Time_1.Location = New System.Drawing.Point(40, 64)
		Me._TimeProg_Time_1.MaxLength = 0
		Me._TimeProg_Time_1.Name = "_TimeProg_Time_1"
		Me._TimeProg_Time_1.ReadOnly = True
		Me._TimeProg_Time_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Time_1.Size = New System.Drawing.Size(73, 24)
		Me._TimeProg_Time_1.TabIndex = 25
		Me._TimeProg_Time_1.Text = "88:88:00"
		Me._TimeProg_Time_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'_TimeProg_Name_1
		'
		Me._TimeProg_Name_1.AcceptsReturn = True
		Me._TimeProg_Name_1.BackColor = System.Drawing.SystemColors.Window
		Me._TimeProg_Name_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TimeProg_Name_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TimeProg_Name_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._TimeProg_Name_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_1, CType(1, Short))
		Me._TimeProg_Name_1.Location = New System.Drawing.Point(120, 64)
		Me._TimeProg_Name_1.MaxLength = 0
		Me._TimeProg_Name_1.Name = "_TimeProg_Name_1"
		Me._TimeProg_Name_1.ReadOnly = True
		Me._TimeProg_Name_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeProg_Name_1.Size = New System.Drawing.Size(225, 24)
		Me._TimeProg_Name_1.TabIndex = 24
		Me._TimeProg_Name_1.Text = "88:88:00"
		'
		'Timer1
		'
		Me.Timer1.Interval = 1
		'
		'Com_OnOff
		'
		Me.Com_OnOff.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Com_OnOff.Cursor = System.Windows.Forms.Cursors.Default
		Me.Com_OnOff.Enabled = False
		Me.Com_OnOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Com_OnOff.Location = New System.Drawing.Point(832, 65)
		Me.Com_OnOff.Name = "Com_OnOff"
		Me.Com_OnOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Com_OnOff.Size = New System.Drawing.Size(161, 55)
		Me.Com_OnOff.TabIndex = 1
		Me.Com_OnOff.TabStop = False
		Me.Com_OnOff.Text = "放送開始"
		Me.Com_OnOff.UseVisualStyleBackColor = False
		'
		'Text_Time
		'
		Me.Text_Time.AcceptsReturn = True
		Me.Text_Time.BackColor = System.Drawing.Color.Yellow
		Me.Text_Time.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text_Time.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 44.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Text_Time.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text_Time.Location = New System.Drawing.Point(472, 150)
		Me.Text_Time.MaxLength = 0
		Me.Text_Time.Name = "Text_Time"
		Me.Text_Time.ReadOnly = True
		Me.Text_Time.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text_Time.Size = New System.Drawing.Size(217, 66)
		Me.Text_Time.TabIndex = 0
		Me.Text_Time.TabStop = False
		Me.Text_Time.Text = "00:00:00"
		Me.Text_Time.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Cmd_Restart
		'
		Me.Cmd_Restart.BackColor = System.Drawing.Color.Transparent
		Me.Cmd_Restart.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmd_Restart.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Cmd_Restart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Cmd_Restart.Location = New System.Drawing.Point(16, 27)
		Me.Cmd_Restart.Name = "Cmd_Restart"
		Me.Cmd_Restart.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmd_Restart.Size = New System.Drawing.Size(25, 33)
		Me.Cmd_Restart.TabIndex = 69
		Me.Cmd_Restart.Text = "Ｏ"
		Me.Cmd_Restart.Visible = False
		'
		'Image3
		'
		Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image3.ErrorImage = Nothing
		Me.Image3.Image = CType(resources.GetObject("Image3.Image"), System.Drawing.Image)
		Me.Image3.Location = New System.Drawing.Point(218, 65)
		Me.Image3.Name = "Image3"
		Me.Image3.Size = New System.Drawing.Size(65, 53)
		Me.Image3.TabIndex = 70
		Me.Image3.TabStop = False
		'
		'Label_Version
		'
		Me.Label_Version.BackColor = System.Drawing.Color.Transparent
		Me.Label_Version.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label_Version.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label_Version.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_Version.Location = New System.Drawing.Point(472, 35)
		Me.Label_Version.Name = "Label_Version"
		Me.Label_Version.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label_Version.Size = New System.Drawing.Size(128, 24)
		Me.Label_Version.TabIndex = 38
		Me.Label_Version.Text = "Version: 1.0.2"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(200, 32)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(9, 1)
		Me.Label1.TabIndex = 37
		Me.Label1.Text = "Label1"
		'
		'_Label7_5
		'
		Me._Label7_5.BackColor = System.Drawing.Color.Transparent
		Me._Label7_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label7_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_5, CType(5, Short))
		Me._Label7_5.Location = New System.Drawing.Point(616, 35)
		Me._Label7_5.Name = "_Label7_5"
		Me._Label7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_5.Size = New System.Drawing.Size(393, 25)
		Me._Label7_5.TabIndex = 33
		Me._Label7_5.Text = "著作・製作： obrotra 薬学部  (2015)"
		'
		'Image2
		'
		Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
		Me.Image2.Location = New System.Drawing.Point(752, 65)
		Me.Image2.Name = "Image2"
		Me.Image2.Size = New System.Drawing.Size(65, 53)
		Me.Image2.TabIndex = 71
		Me.Image2.TabStop = False
		'
		'Image1
		'
		Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
		Me.Image1.Location = New System.Drawing.Point(495, 65)
		Me.Image1.Name = "Image1"
		Me.Image1.Size = New System.Drawing.Size(65, 53)
		Me.Image1.TabIndex = 72
		Me.Image1.TabStop = False
		'
		'_CurrProg_14
		'
		Me._CurrProg_14.BackColor = System.Drawing.Color.Transparent
		Me._CurrProg_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._CurrProg_14.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._CurrProg_14.ForeColor = System.Drawing.Color.Blue
		Me.CurrProg.SetIndex(Me._CurrProg_14, CType(14, Short))
		Me._CurrProg_14.Location = New System.Drawing.Point(8, 480)
		Me._CurrProg_14.Name = "_CurrProg_14"
		Me._CurrProg_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CurrProg_14.Size = New System.Drawing.Size(33, 41)
		Me._CurrProg_14.TabIndex = 22
		Me._CurrProg_14.Text = "★"
		Me._CurrProg_14.Visible = False
		'
		'_CurrProg_13
		'
		Me._CurrProg_13.BackColor = System.Drawing.Color.Transparent
		Me._CurrProg_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._CurrProg_13.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._CurrProg_13.ForeColor = System.Drawing.Color.Blue
		Me.CurrProg.SetIndex(Me._CurrProg_13, CType(13, Short))
		Me._CurrProg_13.Location = New System.Drawing.Point(8, 448)
		Me._CurrProg_13.Name = "_CurrProg_13"
		Me._CurrProg_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CurrProg_13.Size = New System.Drawing.Size(33, 41)
		Me._CurrProg_13.TabIndex = 21
		Me._CurrProg_13.Text = "★"
		Me._CurrProg_13.Visible = False
		'
		'_CurrProg_12
		'
		Me._CurrProg_12.BackColor = System.Drawing.Color.Transparent
		Me._CurrProg_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._CurrProg_12.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._CurrProg_12.ForeColor = System.Drawing.Color.Blue
		Me.CurrProg.SetIndex(Me._CurrProg_12, CType(12, Short))
		Me._CurrProg_12.Location = New System.Drawing.Point(8, 416)
		Me._CurrProg_12.Name = "_CurrProg_12"
		Me._CurrProg_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CurrProg_12.Size = New System.Drawing.Size(33, 41)
		Me._CurrProg_12.TabIndex = 20
		Me._CurrProg_12.Text = "★"
		Me._CurrProg_12.Visible = False
		'
		'_CurrProg_11
		'
		Me._CurrProg_11.BackColor = System.Drawing.Color.Transparent
		Me._CurrProg_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._CurrProg_11.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._CurrProg_11.ForeColor = System.Drawing.Color.Blue
		Me.CurrProg.SetIndex(Me._CurrProg_11, CType(11, Short))
		Me._CurrProg_11.Location = New System.Drawing.Point(8, 384)
		Me._CurrProg_11.Name = "_CurrProg_11"
		Me._CurrProg_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CurrProg_11.Size = New System.Drawing.Size(33, 41)
		Me._CurrProg_11.TabIndex = 19
		Me._CurrProg_11.Text = "★"
		Me._CurrProg_11.Visible = False
		'
		'_CurrProg_10
		'
		Me._CurrProg_10.BackColor = System.Drawing.Color.Transparent
		Me._CurrProg_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._CurrProg_10.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._CurrProg_10.ForeColor = System.Drawing.Color.Blue
		Me.CurrProg.SetIndex(Me._CurrProg_10, CType(10, Short))
		Me._CurrProg_10.Location = New System.Drawing.Point(8, 352)
		Me._CurrProg_10.Name = "_CurrProg_10"
		Me._CurrProg_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CurrProg_10.Size = New System.Drawing.Size(33, 41)
		Me._CurrProg_10.TabIndex = 18
		Me._CurrProg_10.Text = "★"
		Me._CurrProg_10.Visible = False
		'
		'_CurrProg_9
		'
		Me._CurrProg_9.BackColor = System.Drawing.Color.Transparent
		Me._CurrProg_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._CurrProg_9.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._CurrProg_9.ForeColor = System.Drawing.Color.Blue
		Me.CurrProg.SetIndex(Me._CurrProg_9, CType(9, Short))
		Me._CurrProg_9.Location = New System.Drawing.Point(8, 320)
		Me._CurrProg_9.Name = "_CurrProg_9"
		Me._CurrProg_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CurrProg_9.Size = New System.Drawing.Size(33, 41)
		Me._CurrProg_9.TabIndex = 17
		Me._CurrProg_9.Text = "★"
		Me._CurrProg_9.Visible = False
		'
		'_CurrProg_8
		'
		Me._CurrProg_8.BackColor = System.Drawing.Color.Transparent
		Me._CurrProg_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._CurrProg_8.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._CurrProg_8.ForeColor = System.Drawing.Color.Blue
		Me.CurrProg.SetIndex(Me._CurrProg_8, CType(8, Short))
		Me._CurrProg_8.Location = New System.Drawing.Point(8, 288)
		Me._CurrProg_8.Name = "_CurrProg_8"
		Me._CurrProg_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CurrProg_8.Size = New System.Drawing.Size(33, 41)
		Me._CurrProg_8.TabIndex = 16
		Me._CurrProg_8.Text = "★"
		Me._CurrProg_8.Visible = False
		'
		'_CurrProg_7
		'
		Me._CurrProg_7.BackColor = System.Drawing.Color.Transparent
		Me._CurrProg_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._CurrProg_7.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._CurrProg_7.ForeColor = System.Drawing.Color.Blue
		Me.CurrProg.SetIndex(Me._CurrProg_7, CType(7, Short))
		Me._CurrProg_7.Location = New System.Drawing.Point(8, 256)
		Me._CurrProg_7.Name = "_CurrProg_7"
		Me._CurrProg_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CurrProg_7.Size = New System.Drawing.Size(33, 41)
		Me._CurrProg_7.TabIndex = 15
		Me._CurrProg_7.Text = "★"
		Me._CurrProg_7.Visible = False
		'
		'_CurrProg_6
		'
		Me._CurrProg_6.BackColor = System.Drawing.Color.Transparent
		Me._CurrProg_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._CurrProg_6.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._CurrProg_6.ForeColor = System.Drawing.Color.Blue
		Me.CurrProg.SetIndex(Me._CurrProg_6, CType(6, Short))
		Me._CurrProg_6.Location = New System.Drawing.Point(8, 224)
		Me._CurrProg_6.Name = "_CurrProg_6"
		Me._CurrProg_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CurrProg_6.Size = New System.Drawing.Size(33, 41)
		Me._CurrProg_6.TabIndex = 14
		Me._CurrProg_6.Text = "★"
		Me._CurrProg_6.Visible = False
		'
		'_CurrProg_5
		'
		Me._CurrProg_5.BackColor = System.Drawing.Color.Transparent
		Me._CurrProg_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._CurrProg_5.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._CurrProg_5.ForeColor = System.Drawing.Color.Blue
		Me.CurrProg.SetIndex(Me._CurrProg_5, CType(5, Short))
		Me._CurrProg_5.Location = New System.Drawing.Point(8, 192)
		Me._CurrProg_5.Name = "_CurrProg_5"
		Me._CurrProg_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CurrProg_5.Size = New System.Drawing.Size(33, 41)
		Me._CurrProg_5.TabIndex = 13
		Me._CurrProg_5.Text = "★"
		Me._CurrProg_5.Visible = False
		'
		'_CurrProg_4
		'
		Me._CurrProg_4.BackColor = System.Drawing.Color.Transparent
		Me._CurrProg_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._CurrProg_4.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._CurrProg_4.ForeColor = System.Drawing.Color.Blue
		Me.CurrProg.SetIndex(Me._CurrProg_4, CType(4, Short))
		Me._CurrProg_4.Location = New System.Drawing.Point(8, 160)
		Me._CurrProg_4.Name = "_CurrProg_4"
		Me._CurrProg_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CurrProg_4.Size = New System.Drawing.Size(33, 41)
		Me._CurrProg_4.TabIndex = 12
		Me._CurrProg_4.Text = "★"
		Me._CurrProg_4.Visible = False
		'
		'_CurrProg_3
		'
		Me._CurrProg_3.BackColor = System.Drawing.Color.Transparent
		Me._CurrProg_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._CurrProg_3.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._CurrProg_3.ForeColor = System.Drawing.Color.Blue
		Me.CurrProg.SetIndex(Me._CurrProg_3, CType(3, Short))
		Me._CurrProg_3.Location = New System.Drawing.Point(8, 128)
		Me._CurrProg_3.Name = "_CurrProg_3"
		Me._CurrProg_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CurrProg_3.Size = New System.Drawing.Size(33, 41)
		Me._CurrProg_3.TabIndex = 11
		Me._CurrProg_3.Text = "★"
		Me._CurrProg_3.Visible = False
		'
		'_CurrProg_2
		'
		Me._CurrProg_2.BackColor = System.Drawing.Color.Transparent
		Me._CurrProg_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._CurrProg_2.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._CurrProg_2.ForeColor = System.Drawing.Color.Blue
		Me.CurrProg.SetIndex(Me._CurrProg_2, CType(2, Short))
		Me._CurrProg_2.Location = New System.Drawing.Point(8, 96)
		Me._CurrProg_2.Name = "_CurrProg_2"
		Me._CurrProg_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CurrProg_2.Size = New System.Drawing.Size(33, 41)
		Me._CurrProg_2.TabIndex = 10
		Me._CurrProg_2.Text = "★"
		Me._CurrProg_2.Visible = False
		'
		'_CurrProg_1
		'
		Me._CurrProg_1.BackColor = System.Drawing.Color.Transparent
		Me._CurrProg_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._CurrProg_1.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._CurrProg_1.ForeColor = System.Drawing.Color.Blue
		Me.CurrProg.SetIndex(Me._CurrProg_1, CType(1, Short))
		Me._CurrProg_1.Location = New System.Drawing.Point(8, 64)
		Me._CurrProg_1.Name = "_CurrProg_1"
		Me._CurrProg_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CurrProg_1.Size = New System.Drawing.Size(33, 41)
		Me._CurrProg_1.TabIndex = 9
		Me._CurrProg_1.Text = "★"
		Me._CurrProg_1.Visible = False
		'
		'_Label2_6
		'
		Me._Label2_6.BackColor = System.Drawing.Color.Transparent
		Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_6, CType(6, Short))
		Me._Label2_6.Location = New System.Drawing.Point(167, 132)
		Me._Label2_6.Name = "_Label2_6"
		Me._Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_6.Size = New System.Drawing.Size(201, 25)
		Me._Label2_6.TabIndex = 8
		Me._Label2_6.Text = "未リンク状態"
		'
		'_Label2_5
		'
		Me._Label2_5.BackColor = System.Drawing.Color.Transparent
		Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_5, CType(5, Short))
		Me._Label2_5.Location = New System.Drawing.Point(31, 132)
		Me._Label2_5.Name = "_Label2_5"
		Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_5.Size = New System.Drawing.Size(145, 25)
		Me._Label2_5.TabIndex = 7
		Me._Label2_5.Text = "リンク更新時間："
		'
		'_Label7_0
		'
		Me._Label7_0.BackColor = System.Drawing.Color.Transparent
		Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label7_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_0, CType(0, Short))
		Me._Label7_0.Location = New System.Drawing.Point(32, 16)
		Me._Label7_0.Name = "_Label7_0"
		Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_0.Size = New System.Drawing.Size(193, 41)
		Me._Label7_0.TabIndex = 6
		Me._Label7_0.Text = "放送予定"
		'
		'_Label6_43
		'
		Me._Label6_43.BackColor = System.Drawing.Color.Transparent
		Me._Label6_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label6_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.SetIndex(Me._Label6_43, CType(43, Short))
		Me._Label6_43.Location = New System.Drawing.Point(288, 73)
		Me._Label6_43.Name = "_Label6_43"
		Me._Label6_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_43.Size = New System.Drawing.Size(121, 33)
		Me._Label6_43.TabIndex = 5
		Me._Label6_43.Text = "端末ID"
		'
		'_Label7_4
		'
		Me._Label7_4.BackColor = System.Drawing.Color.Transparent
		Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label7_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
		Me._Label7_4.Location = New System.Drawing.Point(16, 27)
		Me._Label7_4.Name = "_Label7_4"
		Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_4.Size = New System.Drawing.Size(449, 33)
		Me._Label7_4.TabIndex = 3
		Me._Label7_4.Text = "ＯＳＣＥ時間管理プログラム（端末用）"
		'
		'_Label7_2
		'
		Me._Label7_2.BackColor = System.Drawing.Color.Transparent
		Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label7_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
		Me._Label7_2.Location = New System.Drawing.Point(392, 153)
		Me._Label7_2.Name = "_Label7_2"
		Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_2.Size = New System.Drawing.Size(73, 57)
		Me._Label7_2.TabIndex = 2
		Me._Label7_2.Text = "現在時刻"
		'
		'Panel2
		'
		Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel2.Controls.Add(Me._TimeProg_Name_15)
		Me.Panel2.Controls.Add(Me._TimeProg_Time_15)
		Me.Panel2.Controls.Add(Me._TimeProg_Name_14)
		Me.Panel2.Controls.Add(Me._TimeProg_Time_14)
		Me.Panel2.Controls.Add(Me._TimeProg_Name_13)
		Me.Panel2.Controls.Add(Me._TimeProg_Time_13)
		Me.Panel2.Controls.Add(Me._TimeProg_Name_12)
		Me.Panel2.Controls.Add(Me._TimeProg_Time_12)
		Me.Panel2.Controls.Add(Me._TimeProg_Name_11)
		Me.Panel2.Controls.Add(Me._TimeProg_Time_11)
		Me.Panel2.Controls.Add(Me._TimeProg_Name_10)
		Me.Panel2.Controls.Add(Me._TimeProg_Time_10)
		Me.Panel2.Controls.Add(Me._TimeProg_Name_9)
		Me.Panel2.Controls.Add(Me._TimeProg_Time_9)
		Me.Panel2.Controls.Add(Me._TimeProg_Name_8)
		Me.Panel2.Controls.Add(Me._TimeProg_Time_8)
		Me.Panel2.Controls.Add(Me._TimeProg_Name_7)
		Me.Panel2.Controls.Add(Me._TimeProg_Time_7)
		Me.Panel2.Controls.Add(Me._TimeProg_Name_6)
		Me.Panel2.Controls.Add(Me._TimeProg_Time_6)
		Me.Panel2.Controls.Add(Me._TimeProg_Name_5)
		Me.Panel2.Controls.Add(Me._TimeProg_Time_5)
		Me.Panel2.Controls.Add(Me._TimeProg_Name_4)
		Me.Panel2.Controls.Add(Me._TimeProg_Time_4)
		Me.Panel2.Controls.Add(Me._TimeProg_Name_3)
		Me.Panel2.Controls.Add(Me._TimeProg_Time_3)
		Me.Panel2.Controls.Add(Me._TimeProg_Name_2)
		Me.Panel2.Controls.Add(Me._TimeProg_Time_2)
		Me.Panel2.Controls.Add(Me.Cmd_ProgAll)
		Me.Panel2.Controls.Add(Me._TimeProg_Time_1)
		Me.Panel2.Controls.Add(Me._TimeProg_Name_1)
		Me.Panel2.Controls.Add(Me.Label1)
		Me.Panel2.Controls.Add(Me._CurrProg_14)
		Me.Panel2.Controls.Add(Me._CurrProg_13)
		Me.Panel2.Controls.Add(Me._CurrProg_12)
		Me.Panel2.Controls.Add(Me._CurrProg_11)
		Me.Panel2.Controls.Add(Me._CurrProg_10)
		Me.Panel2.Controls.Add(Me._CurrProg_9)
		Me.Panel2.Controls.Add(Me._CurrProg_8)
		Me.Panel2.Controls.Add(Me._CurrProg_7)
		Me.Panel2.Controls.Add(Me._CurrProg_6)
		Me.Panel2.Controls.Add(Me._CurrProg_5)
		Me.Panel2.Controls.Add(Me._CurrProg_4)
		Me.Panel2.Controls.Add(Me._CurrProg_3)
		Me.Panel2.Controls.Add(Me._CurrProg_2)
		Me.Panel2.Controls.Add(Me._CurrProg_1)
		Me.Panel2.Controls.Add(Me._Label7_0)
		Me.Panel2.Location = New System.Drawing.Point(8, 160)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(360, 544)
		Me.Panel2.TabIndex = 74
		'
		'_CurrProg_15
		'
		Me._CurrProg_15.BackColor = System.Drawing.Color.Transparent
		Me._CurrProg_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._CurrProg_15.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._CurrProg_15.ForeColor = System.Drawing.Color.Blue
		Me._CurrProg_15.Location = New System.Drawing.Point(16, 672)
		Me._CurrProg_15.Name = "_CurrProg_15"
		Me._CurrProg_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CurrProg_15.Size = New System.Drawing.Size(33, 41)
		Me._CurrProg_15.TabIndex = 23
		Me._CurrProg_15.Text = "★"
		Me._CurrProg_15.Visible = False
		'
		'_Label7_1
		'
		Me._Label7_1.BackColor = System.Drawing.Color.Transparent
		Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label7_1.Location = New System.Drawing.Point(32, 12)
		Me._Label7_1.Name = "_Label7_1"
		Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_1.Size = New System.Drawing.Size(425, 73)
		Me._Label7_1.TabIndex = 26
		Me._Label7_1.Text = "次のプログラム"
		'
		'_Label7_3
		'
		Me._Label7_3.BackColor = System.Drawing.Color.Transparent
		Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label7_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label7_3.Location = New System.Drawing.Point(28, 155)
		Me._Label7_3.Name = "_Label7_3"
		Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_3.Size = New System.Drawing.Size(457, 73)
		Me._Label7_3.TabIndex = 29
		Me._Label7_3.Text = "放送開始まで"
		'
		'TimeProg_NameNow
		'
		Me.TimeProg_NameNow.AcceptsReturn = True
		Me.TimeProg_NameNow.BackColor = System.Drawing.SystemColors.Window
		Me.TimeProg_NameNow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TimeProg_NameNow.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TimeProg_NameNow.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 45.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TimeProg_NameNow.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_NameNow.Location = New System.Drawing.Point(24, 71)
		Me.TimeProg_NameNow.MaxLength = 0
		Me.TimeProg_NameNow.Name = "TimeProg_NameNow"
		Me.TimeProg_NameNow.ReadOnly = True
		Me.TimeProg_NameNow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TimeProg_NameNow.Size = New System.Drawing.Size(569, 67)
		Me.TimeProg_NameNow.TabIndex = 27
		Me.TimeProg_NameNow.Text = "88:88:00"
		'
		'TimeProg_TimeNow
		'
		Me.TimeProg_TimeNow.AcceptsReturn = True
		Me.TimeProg_TimeNow.BackColor = System.Drawing.SystemColors.Window
		Me.TimeProg_TimeNow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TimeProg_TimeNow.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TimeProg_TimeNow.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TimeProg_TimeNow.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TimeProg_TimeNow.Location = New System.Drawing.Point(312, 12)
		Me.TimeProg_TimeNow.MaxLength = 0
		Me.TimeProg_TimeNow.Name = "TimeProg_TimeNow"
		Me.TimeProg_TimeNow.ReadOnly = True
		Me.TimeProg_TimeNow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TimeProg_TimeNow.Size = New System.Drawing.Size(145, 44)
		Me.TimeProg_TimeNow.TabIndex = 30
		Me.TimeProg_TimeNow.TabStop = False
		Me.TimeProg_TimeNow.Text = "88:88:00"
		Me.TimeProg_TimeNow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel1.Controls.Add(Me.TimeProg_LastTime)
		Me.Panel1.Controls.Add(Me.TimeProg_TimeNow)
		Me.Panel1.Controls.Add(Me.TimeProg_NameNow)
		Me.Panel1.Controls.Add(Me._Label7_3)
		Me.Panel1.Controls.Add(Me._Label7_1)
		Me.Panel1.Location = New System.Drawing.Point(376, 289)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(616, 415)
		Me.Panel1.TabIndex = 73
		'
		'TimeProg_LastTime
		'
		Me.TimeProg_LastTime.BackColor = System.Drawing.Color.White
		Me.TimeProg_LastTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TimeProg_LastTime.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 110.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TimeProg_LastTime.ForeColor = System.Drawing.Color.Black
		Me.TimeProg_LastTime.Location = New System.Drawing.Point(24, 236)
		Me.TimeProg_LastTime.Name = "TimeProg_LastTime"
		Me.TimeProg_LastTime.Size = New System.Drawing.Size(568, 160)
		Me.TimeProg_LastTime.TabIndex = 75
		Me.TimeProg_LastTime.Text = "18:88:88"
		Me.TimeProg_LastTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.Silver
		Me.Label3.Location = New System.Drawing.Point(694, 129)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(298, 19)
		Me.Label3.TabIndex = 75
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Cmd_FormStart
		'
		Me.Cmd_FormStart.Location = New System.Drawing.Point(695, 151)
		Me.Cmd_FormStart.Name = "Cmd_FormStart"
		Me.Cmd_FormStart.Size = New System.Drawing.Size(33, 32)
		Me.Cmd_FormStart.TabIndex = 76
		Me.Cmd_FormStart.Text = "Cmd_FormStart"
		Me.Cmd_FormStart.UseVisualStyleBackColor = True
		Me.Cmd_FormStart.Visible = False
		'
		'ContextMenuStrip1
		'
		Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
		Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
		'
		'MenuStrip1
		'
		Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.スクリーンセーバー設定ToolStripMenuItem, Me.時計の自動同期ToolStripMenuItem, Me.ヘルプToolStripMenuItem})
		Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.MenuStrip1.Name = "MenuStrip1"
		Me.MenuStrip1.Size = New System.Drawing.Size(1002, 26)
		Me.MenuStrip1.TabIndex = 78
		Me.MenuStrip1.Text = "MenuStrip1"
		'
		'スクリーンセーバー設定ToolStripMenuItem
		'
		Me.スクリーンセーバー設定ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_ESC})
		Me.スクリーンセーバー設定ToolStripMenuItem.Name = "スクリーンセーバー設定ToolStripMenuItem"
		Me.スクリーンセーバー設定ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
		Me.スクリーンセーバー設定ToolStripMenuItem.Text = "スクリーンセーバー設定"
		'
		'Menu_ESC
		'
		Me.Menu_ESC.Checked = True
		Me.Menu_ESC.CheckOnClick = True
		Me.Menu_ESC.CheckState = System.Windows.Forms.CheckState.Checked
		Me.Menu_ESC.Name = "Menu_ESC"
		Me.Menu_ESC.Size = New System.Drawing.Size(220, 22)
		Me.Menu_ESC.Text = "スクリーンセーバーの停止"
		Me.Menu_ESC.ToolTipText = "55秒ごとに、キーボード入力が行われ、スクリーンセーバー、スリープが実行されない"
		'
		'時計の自動同期ToolStripMenuItem
		'
		Me.時計の自動同期ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.時計の自動同期ToolStripMenuItem1, Me.タイムサーバーの設定を行う必要がありますToolStripMenuItem})
		Me.時計の自動同期ToolStripMenuItem.Name = "時計の自動同期ToolStripMenuItem"
		Me.時計の自動同期ToolStripMenuItem.Size = New System.Drawing.Size(104, 22)
		Me.時計の自動同期ToolStripMenuItem.Text = "時計の自動同期"
		'
		'時計の自動同期ToolStripMenuItem1
		'
		Me.時計の自動同期ToolStripMenuItem1.Name = "時計の自動同期ToolStripMenuItem1"
		Me.時計の自動同期ToolStripMenuItem1.Size = New System.Drawing.Size(344, 22)
		Me.時計の自動同期ToolStripMenuItem1.Text = "時計の自動同期の実施（10分間隔）"
		'
		'タイムサーバーの設定を行う必要がありますToolStripMenuItem
		'
		Me.タイムサーバーの設定を行う必要がありますToolStripMenuItem.Name = "タイムサーバーの設定を行う必要がありますToolStripMenuItem"
		Me.タイムサーバーの設定を行う必要がありますToolStripMenuItem.Size = New System.Drawing.Size(344, 22)
		Me.タイムサーバーの設定を行う必要がありますToolStripMenuItem.Text = "注意） 時計サーバーの設定を行う必要があります"
		'
		'ヘルプToolStripMenuItem
		'
		Me.ヘルプToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ホームページへToolStripMenuItem, Me.本プログラムについてToolStripMenuItem, Me.ユーザー登録ToolStripMenuItem, Me.利用期限の更新ToolStripMenuItem, Me.バージョン情報ToolStripMenuItem, Me.アップデート確認ToolStripMenuItem})
		Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
		Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(56, 22)
		Me.ヘルプToolStripMenuItem.Text = "ヘルプ"
		'
		'ホームページへToolStripMenuItem
		'
		Me.ホームページへToolStripMenuItem.Name = "ホームページへToolStripMenuItem"
		Me.ホームページへToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
		Me.ホームページへToolStripMenuItem.Text = "プログラムのホームページへ"
		'
		'本プログラムについてToolStripMenuItem
		'
		Me.本プログラムについてToolStripMenuItem.Name = "本プログラムについてToolStripMenuItem"
		Me.本プログラムについてToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
		Me.本プログラムについてToolStripMenuItem.Text = "本プログラムについて"
		'
		'ユーザー登録ToolStripMenuItem
		'
		Me.ユーザー登録ToolStripMenuItem.Name = "ユーザー登録ToolStripMenuItem"
		Me.ユーザー登録ToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
		Me.ユーザー登録ToolStripMenuItem.Text = "ユーザー登録"
		'
		'利用期限の更新ToolStripMenuItem
		'
		Me.利用期限の更新ToolStripMenuItem.Name = "利用期限の更新ToolStripMenuItem"
		Me.利用期限の更新ToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
		Me.利用期限の更新ToolStripMenuItem.Text = "利用期限の更新"
		'
		'バージョン情報ToolStripMenuItem
		'
		Me.バージョン情報ToolStripMenuItem.Name = "バージョン情報ToolStripMenuItem"
		Me.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
		Me.バージョン情報ToolStripMenuItem.Text = "バージョン情報"
		'
		'アップデート確認ToolStripMenuItem
		'
		Me.アップデート確認ToolStripMenuItem.Name = "アップデート確認ToolStripMenuItem"
		Me.アップデート確認ToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
		Me.アップデート確認ToolStripMenuItem.Text = "アップデートの有無の確認"
		'
		'Timer4
		'
		Me.Timer4.Interval = 55000
		'
		'FormMain
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(13.0!, 24.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(1002, 711)
		Me.Controls.Add(Me.MenuStrip1)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Cmd_FormStart)
		Me.Controls.Add(Me._CurrProg_15)
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me.Text_Memo)
		Me.Controls.Add(Me.PCSet)
		Me.Controls.Add(Me._Com_Runnig_0)
		Me.Controls.Add(Me.Cmd_End)
		Me.Controls.Add(Me.PC_ID)
		Me.Controls.Add(Me.Com_OnOff)
		Me.Controls.Add(Me.Cmd_Restart)
		Me.Controls.Add(Me.Cmd_Link)
		Me.Controls.Add(Me.Text_Time)
		Me.Controls.Add(Me.Label_Version)
		Me.Controls.Add(Me._Label7_5)
		Me.Controls.Add(Me.Image3)
		Me.Controls.Add(Me.Image2)
		Me.Controls.Add(Me._Label2_6)
		Me.Controls.Add(Me._Label6_43)
		Me.Controls.Add(Me.Image1)
		Me.Controls.Add(Me._Label2_5)
		Me.Controls.Add(Me._Label7_4)
		Me.Controls.Add(Me.Panel2)
		Me.Controls.Add(Me._Label7_2)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(6, 58)
		Me.MainMenuStrip = Me.MenuStrip1
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "FormMain"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "OSCE時間管理プログラム（端末用）"
		CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Com_Runnig, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CurrProg, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TimeProg_Name, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TimeProg_Time, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel2.ResumeLayout(False)
		Me.Panel2.PerformLayout()
		Me.Panel1.ResumeLayout(False)
		Me.Panel1.PerformLayout()
		Me.MenuStrip1.ResumeLayout(False)
		Me.MenuStrip1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
