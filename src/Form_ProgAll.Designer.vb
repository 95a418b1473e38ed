<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_ProgAll
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Cmd_Close As System.Windows.Forms.Button
	Public WithEvents VScroll1 As System.Windows.Forms.VScrollBar
	Public WithEvents _TimeProg_Name_20 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_20 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_19 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_19 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_18 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_18 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_17 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_17 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_16 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_16 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_15 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_15 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_14 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_14 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_13 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_13 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_12 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_12 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_11 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_11 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_10 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_10 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_9 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_9 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_8 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_8 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_7 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_7 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_6 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_6 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_5 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_5 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_4 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_4 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_3 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_3 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_2 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_2 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Name_1 As System.Windows.Forms.TextBox
	Public WithEvents _TimeProg_Time_1 As System.Windows.Forms.TextBox
	Public WithEvents _Label7_4 As System.Windows.Forms.Label
	Public WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents TimeProg_Name As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents TimeProg_Time As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Cmd_Close = New System.Windows.Forms.Button
        Me.VScroll1 = New System.Windows.Forms.VScrollBar
        Me._TimeProg_Name_20 = New System.Windows.Forms.TextBox
        Me._TimeProg_Time_20 = New System.Windows.Forms.TextBox
        Me._TimeProg_Name_19 = New System.Windows.Forms.TextBox
        Me._TimeProg_Time_19 = New System.Windows.Forms.TextBox
        Me._TimeProg_Name_18 = New System.Windows.Forms.TextBox
        Me._TimeProg_Time_18 = New System.Windows.Forms.TextBox
        Me._TimeProg_Name_17 = New System.Windows.Forms.TextBox
        Me._TimeProg_Time_17 = New System.Windows.Forms.TextBox
        Me._TimeProg_Name_16 = New System.Windows.Forms.TextBox
        Me._TimeProg_Time_16 = New System.Windows.Forms.TextBox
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
        Me._TimeProg_Name_1 = New System.Windows.Forms.TextBox
        Me._TimeProg_Time_1 = New System.Windows.Forms.TextBox
        Me._Label7_4 = New System.Windows.Forms.Label
        Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.TimeProg_Name = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.TimeProg_Time = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeProg_Name, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeProg_Time, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Cmd_Close
        '
        Me.Cmd_Close.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Cmd_Close.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_Close.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmd_Close.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_Close.Location = New System.Drawing.Point(280, 14)
        Me.Cmd_Close.Name = "Cmd_Close"
        Me.Cmd_Close.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_Close.Size = New System.Drawing.Size(121, 33)
        Me.Cmd_Close.TabIndex = 42
        Me.Cmd_Close.Text = "閉じる"
        Me.Cmd_Close.UseVisualStyleBackColor = False
        '
        'VScroll1
        '
        Me.VScroll1.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll1.LargeChange = 5
        Me.VScroll1.Location = New System.Drawing.Point(400, 56)
        Me.VScroll1.Maximum = 104
        Me.VScroll1.Minimum = 1
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.Size = New System.Drawing.Size(25, 633)
        Me.VScroll1.TabIndex = 41
        Me.VScroll1.TabStop = True
        Me.VScroll1.Value = 1
        '
        '_TimeProg_Name_20
        '
        Me._TimeProg_Name_20.AcceptsReturn = True
        Me._TimeProg_Name_20.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_20, CType(20, Short))
        Me._TimeProg_Name_20.Location = New System.Drawing.Point(104, 664)
        Me._TimeProg_Name_20.MaxLength = 0
        Me._TimeProg_Name_20.Name = "_TimeProg_Name_20"
        Me._TimeProg_Name_20.ReadOnly = True
        Me._TimeProg_Name_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_20.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_20.TabIndex = 39
        Me._TimeProg_Name_20.Text = "88:88:00"
        '
        '_TimeProg_Time_20
        '
        Me._TimeProg_Time_20.AcceptsReturn = True
        Me._TimeProg_Time_20.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_20, CType(20, Short))
        Me._TimeProg_Time_20.Location = New System.Drawing.Point(8, 664)
        Me._TimeProg_Time_20.MaxLength = 0
        Me._TimeProg_Time_20.Name = "_TimeProg_Time_20"
        Me._TimeProg_Time_20.ReadOnly = True
        Me._TimeProg_Time_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_20.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_20.TabIndex = 38
        Me._TimeProg_Time_20.Text = "88:88:00"
        Me._TimeProg_Time_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_19
        '
        Me._TimeProg_Name_19.AcceptsReturn = True
        Me._TimeProg_Name_19.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_19, CType(19, Short))
        Me._TimeProg_Name_19.Location = New System.Drawing.Point(104, 632)
        Me._TimeProg_Name_19.MaxLength = 0
        Me._TimeProg_Name_19.Name = "_TimeProg_Name_19"
        Me._TimeProg_Name_19.ReadOnly = True
        Me._TimeProg_Name_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_19.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_19.TabIndex = 37
        Me._TimeProg_Name_19.Text = "88:88:00"
        '
        '_TimeProg_Time_19
        '
        Me._TimeProg_Time_19.AcceptsReturn = True
        Me._TimeProg_Time_19.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_19, CType(19, Short))
        Me._TimeProg_Time_19.Location = New System.Drawing.Point(8, 632)
        Me._TimeProg_Time_19.MaxLength = 0
        Me._TimeProg_Time_19.Name = "_TimeProg_Time_19"
        Me._TimeProg_Time_19.ReadOnly = True
        Me._TimeProg_Time_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_19.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_19.TabIndex = 36
        Me._TimeProg_Time_19.Text = "88:88:00"
        Me._TimeProg_Time_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_18
        '
        Me._TimeProg_Name_18.AcceptsReturn = True
        Me._TimeProg_Name_18.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_18, CType(18, Short))
        Me._TimeProg_Name_18.Location = New System.Drawing.Point(104, 600)
        Me._TimeProg_Name_18.MaxLength = 0
        Me._TimeProg_Name_18.Name = "_TimeProg_Name_18"
        Me._TimeProg_Name_18.ReadOnly = True
        Me._TimeProg_Name_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_18.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_18.TabIndex = 35
        Me._TimeProg_Name_18.Text = "88:88:00"
        '
        '_TimeProg_Time_18
        '
        Me._TimeProg_Time_18.AcceptsReturn = True
        Me._TimeProg_Time_18.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_18, CType(18, Short))
        Me._TimeProg_Time_18.Location = New System.Drawing.Point(8, 600)
        Me._TimeProg_Time_18.MaxLength = 0
        Me._TimeProg_Time_18.Name = "_TimeProg_Time_18"
        Me._TimeProg_Time_18.ReadOnly = True
        Me._TimeProg_Time_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_18.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_18.TabIndex = 34
        Me._TimeProg_Time_18.Text = "88:88:00"
        Me._TimeProg_Time_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_17
        '
        Me._TimeProg_Name_17.AcceptsReturn = True
        Me._TimeProg_Name_17.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_17, CType(17, Short))
        Me._TimeProg_Name_17.Location = New System.Drawing.Point(104, 568)
        Me._TimeProg_Name_17.MaxLength = 0
        Me._TimeProg_Name_17.Name = "_TimeProg_Name_17"
        Me._TimeProg_Name_17.ReadOnly = True
        Me._TimeProg_Name_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_17.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_17.TabIndex = 33
        Me._TimeProg_Name_17.Text = "88:88:00"
        '
        '_TimeProg_Time_17
        '
        Me._TimeProg_Time_17.AcceptsReturn = True
        Me._TimeProg_Time_17.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_17, CType(17, Short))
        Me._TimeProg_Time_17.Location = New System.Drawing.Point(8, 568)
        Me._TimeProg_Time_17.MaxLength = 0
        Me._TimeProg_Time_17.Name = "_TimeProg_Time_17"
        Me._TimeProg_Time_17.ReadOnly = True
        Me._TimeProg_Time_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_17.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_17.TabIndex = 32
        Me._TimeProg_Time_17.Text = "88:88:00"
        Me._TimeProg_Time_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_16
        '
        Me._TimeProg_Name_16.AcceptsReturn = True
        Me._TimeProg_Name_16.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_16, CType(16, Short))
        Me._TimeProg_Name_16.Location = New System.Drawing.Point(104, 536)
        Me._TimeProg_Name_16.MaxLength = 0
        Me._TimeProg_Name_16.Name = "_TimeProg_Name_16"
        Me._TimeProg_Name_16.ReadOnly = True
        Me._TimeProg_Name_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_16.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_16.TabIndex = 31
        Me._TimeProg_Name_16.Text = "88:88:00"
        '
        '_TimeProg_Time_16
        '
        Me._TimeProg_Time_16.AcceptsReturn = True
        Me._TimeProg_Time_16.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_16, CType(16, Short))
        Me._TimeProg_Time_16.Location = New System.Drawing.Point(8, 536)
        Me._TimeProg_Time_16.MaxLength = 0
        Me._TimeProg_Time_16.Name = "_TimeProg_Time_16"
        Me._TimeProg_Time_16.ReadOnly = True
        Me._TimeProg_Time_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_16.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_16.TabIndex = 30
        Me._TimeProg_Time_16.Text = "88:88:00"
        Me._TimeProg_Time_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_15
        '
        Me._TimeProg_Name_15.AcceptsReturn = True
        Me._TimeProg_Name_15.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_15, CType(15, Short))
        Me._TimeProg_Name_15.Location = New System.Drawing.Point(104, 504)
        Me._TimeProg_Name_15.MaxLength = 0
        Me._TimeProg_Name_15.Name = "_TimeProg_Name_15"
        Me._TimeProg_Name_15.ReadOnly = True
        Me._TimeProg_Name_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_15.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_15.TabIndex = 29
        Me._TimeProg_Name_15.Text = "88:88:00"
        '
        '_TimeProg_Time_15
        '
        Me._TimeProg_Time_15.AcceptsReturn = True
        Me._TimeProg_Time_15.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_15, CType(15, Short))
        Me._TimeProg_Time_15.Location = New System.Drawing.Point(8, 504)
        Me._TimeProg_Time_15.MaxLength = 0
        Me._TimeProg_Time_15.Name = "_TimeProg_Time_15"
        Me._TimeProg_Time_15.ReadOnly = True
        Me._TimeProg_Time_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_15.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_15.TabIndex = 28
        Me._TimeProg_Time_15.Text = "88:88:00"
        Me._TimeProg_Time_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_14
        '
        Me._TimeProg_Name_14.AcceptsReturn = True
        Me._TimeProg_Name_14.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_14, CType(14, Short))
        Me._TimeProg_Name_14.Location = New System.Drawing.Point(104, 472)
        Me._TimeProg_Name_14.MaxLength = 0
        Me._TimeProg_Name_14.Name = "_TimeProg_Name_14"
        Me._TimeProg_Name_14.ReadOnly = True
        Me._TimeProg_Name_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_14.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_14.TabIndex = 27
        Me._TimeProg_Name_14.Text = "88:88:00"
        '
        '_TimeProg_Time_14
        '
        Me._TimeProg_Time_14.AcceptsReturn = True
        Me._TimeProg_Time_14.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_14, CType(14, Short))
        Me._TimeProg_Time_14.Location = New System.Drawing.Point(8, 472)
        Me._TimeProg_Time_14.MaxLength = 0
        Me._TimeProg_Time_14.Name = "_TimeProg_Time_14"
        Me._TimeProg_Time_14.ReadOnly = True
        Me._TimeProg_Time_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_14.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_14.TabIndex = 26
        Me._TimeProg_Time_14.Text = "88:88:00"
        Me._TimeProg_Time_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_13
        '
        Me._TimeProg_Name_13.AcceptsReturn = True
        Me._TimeProg_Name_13.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_13, CType(13, Short))
        Me._TimeProg_Name_13.Location = New System.Drawing.Point(104, 440)
        Me._TimeProg_Name_13.MaxLength = 0
        Me._TimeProg_Name_13.Name = "_TimeProg_Name_13"
        Me._TimeProg_Name_13.ReadOnly = True
        Me._TimeProg_Name_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_13.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_13.TabIndex = 25
        Me._TimeProg_Name_13.Text = "88:88:00"
        '
        '_TimeProg_Time_13
        '
        Me._TimeProg_Time_13.AcceptsReturn = True
        Me._TimeProg_Time_13.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_13, CType(13, Short))
        Me._TimeProg_Time_13.Location = New System.Drawing.Point(8, 440)
        Me._TimeProg_Time_13.MaxLength = 0
        Me._TimeProg_Time_13.Name = "_TimeProg_Time_13"
        Me._TimeProg_Time_13.ReadOnly = True
        Me._TimeProg_Time_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_13.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_13.TabIndex = 24
        Me._TimeProg_Time_13.Text = "88:88:00"
        Me._TimeProg_Time_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_12
        '
        Me._TimeProg_Name_12.AcceptsReturn = True
        Me._TimeProg_Name_12.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_12, CType(12, Short))
        Me._TimeProg_Name_12.Location = New System.Drawing.Point(104, 408)
        Me._TimeProg_Name_12.MaxLength = 0
        Me._TimeProg_Name_12.Name = "_TimeProg_Name_12"
        Me._TimeProg_Name_12.ReadOnly = True
        Me._TimeProg_Name_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_12.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_12.TabIndex = 23
        Me._TimeProg_Name_12.Text = "88:88:00"
        '
        '_TimeProg_Time_12
        '
        Me._TimeProg_Time_12.AcceptsReturn = True
        Me._TimeProg_Time_12.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_12, CType(12, Short))
        Me._TimeProg_Time_12.Location = New System.Drawing.Point(8, 408)
        Me._TimeProg_Time_12.MaxLength = 0
        Me._TimeProg_Time_12.Name = "_TimeProg_Time_12"
        Me._TimeProg_Time_12.ReadOnly = True
        Me._TimeProg_Time_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_12.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_12.TabIndex = 22
        Me._TimeProg_Time_12.Text = "88:88:00"
        Me._TimeProg_Time_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_11
        '
        Me._TimeProg_Name_11.AcceptsReturn = True
        Me._TimeProg_Name_11.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_11, CType(11, Short))
        Me._TimeProg_Name_11.Location = New System.Drawing.Point(104, 376)
        Me._TimeProg_Name_11.MaxLength = 0
        Me._TimeProg_Name_11.Name = "_TimeProg_Name_11"
        Me._TimeProg_Name_11.ReadOnly = True
        Me._TimeProg_Name_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_11.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_11.TabIndex = 21
        Me._TimeProg_Name_11.Text = "88:88:00"
        '
        '_TimeProg_Time_11
        '
        Me._TimeProg_Time_11.AcceptsReturn = True
        Me._TimeProg_Time_11.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_11, CType(11, Short))
        Me._TimeProg_Time_11.Location = New System.Drawing.Point(8, 376)
        Me._TimeProg_Time_11.MaxLength = 0
        Me._TimeProg_Time_11.Name = "_TimeProg_Time_11"
        Me._TimeProg_Time_11.ReadOnly = True
        Me._TimeProg_Time_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_11.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_11.TabIndex = 20
        Me._TimeProg_Time_11.Text = "88:88:00"
        Me._TimeProg_Time_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_10
        '
        Me._TimeProg_Name_10.AcceptsReturn = True
        Me._TimeProg_Name_10.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_10, CType(10, Short))
        Me._TimeProg_Name_10.Location = New System.Drawing.Point(104, 344)
        Me._TimeProg_Name_10.MaxLength = 0
        Me._TimeProg_Name_10.Name = "_TimeProg_Name_10"
        Me._TimeProg_Name_10.ReadOnly = True
        Me._TimeProg_Name_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_10.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_10.TabIndex = 19
        Me._TimeProg_Name_10.Text = "88:88:00"
        '
        '_TimeProg_Time_10
        '
        Me._TimeProg_Time_10.AcceptsReturn = True
        Me._TimeProg_Time_10.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_10, CType(10, Short))
        Me._TimeProg_Time_10.Location = New System.Drawing.Point(8, 344)
        Me._TimeProg_Time_10.MaxLength = 0
        Me._TimeProg_Time_10.Name = "_TimeProg_Time_10"
        Me._TimeProg_Time_10.ReadOnly = True
        Me._TimeProg_Time_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_10.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_10.TabIndex = 18
        Me._TimeProg_Time_10.Text = "88:88:00"
        Me._TimeProg_Time_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_9
        '
        Me._TimeProg_Name_9.AcceptsReturn = True
        Me._TimeProg_Name_9.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_9, CType(9, Short))
        Me._TimeProg_Name_9.Location = New System.Drawing.Point(104, 312)
        Me._TimeProg_Name_9.MaxLength = 0
        Me._TimeProg_Name_9.Name = "_TimeProg_Name_9"
        Me._TimeProg_Name_9.ReadOnly = True
        Me._TimeProg_Name_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_9.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_9.TabIndex = 17
        Me._TimeProg_Name_9.Text = "88:88:00"
        '
        '_TimeProg_Time_9
        '
        Me._TimeProg_Time_9.AcceptsReturn = True
        Me._TimeProg_Time_9.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_9, CType(9, Short))
        Me._TimeProg_Time_9.Location = New System.Drawing.Point(8, 312)
        Me._TimeProg_Time_9.MaxLength = 0
        Me._TimeProg_Time_9.Name = "_TimeProg_Time_9"
        Me._TimeProg_Time_9.ReadOnly = True
        Me._TimeProg_Time_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_9.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_9.TabIndex = 16
        Me._TimeProg_Time_9.Text = "88:88:00"
        Me._TimeProg_Time_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_8
        '
        Me._TimeProg_Name_8.AcceptsReturn = True
        Me._TimeProg_Name_8.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_8, CType(8, Short))
        Me._TimeProg_Name_8.Location = New System.Drawing.Point(104, 280)
        Me._TimeProg_Name_8.MaxLength = 0
        Me._TimeProg_Name_8.Name = "_TimeProg_Name_8"
        Me._TimeProg_Name_8.ReadOnly = True
        Me._TimeProg_Name_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_8.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_8.TabIndex = 15
        Me._TimeProg_Name_8.Text = "88:88:00"
        '
        '_TimeProg_Time_8
        '
        Me._TimeProg_Time_8.AcceptsReturn = True
        Me._TimeProg_Time_8.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_8, CType(8, Short))
        Me._TimeProg_Time_8.Location = New System.Drawing.Point(8, 280)
        Me._TimeProg_Time_8.MaxLength = 0
        Me._TimeProg_Time_8.Name = "_TimeProg_Time_8"
        Me._TimeProg_Time_8.ReadOnly = True
        Me._TimeProg_Time_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_8.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_8.TabIndex = 14
        Me._TimeProg_Time_8.Text = "88:88:00"
        Me._TimeProg_Time_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_7
        '
        Me._TimeProg_Name_7.AcceptsReturn = True
        Me._TimeProg_Name_7.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_7, CType(7, Short))
        Me._TimeProg_Name_7.Location = New System.Drawing.Point(104, 248)
        Me._TimeProg_Name_7.MaxLength = 0
        Me._TimeProg_Name_7.Name = "_TimeProg_Name_7"
        Me._TimeProg_Name_7.ReadOnly = True
        Me._TimeProg_Name_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_7.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_7.TabIndex = 13
        Me._TimeProg_Name_7.Text = "88:88:00"
        '
        '_TimeProg_Time_7
        '
        Me._TimeProg_Time_7.AcceptsReturn = True
        Me._TimeProg_Time_7.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_7, CType(7, Short))
        Me._TimeProg_Time_7.Location = New System.Drawing.Point(8, 248)
        Me._TimeProg_Time_7.MaxLength = 0
        Me._TimeProg_Time_7.Name = "_TimeProg_Time_7"
        Me._TimeProg_Time_7.ReadOnly = True
        Me._TimeProg_Time_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_7.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_7.TabIndex = 12
        Me._TimeProg_Time_7.Text = "88:88:00"
        Me._TimeProg_Time_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_6
        '
        Me._TimeProg_Name_6.AcceptsReturn = True
        Me._TimeProg_Name_6.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_6, CType(6, Short))
        Me._TimeProg_Name_6.Location = New System.Drawing.Point(104, 216)
        Me._TimeProg_Name_6.MaxLength = 0
        Me._TimeProg_Name_6.Name = "_TimeProg_Name_6"
        Me._TimeProg_Name_6.ReadOnly = True
        Me._TimeProg_Name_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_6.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_6.TabIndex = 11
        Me._TimeProg_Name_6.Text = "88:88:00"
        '
        '_TimeProg_Time_6
        '
        Me._TimeProg_Time_6.AcceptsReturn = True
        Me._TimeProg_Time_6.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_6, CType(6, Short))
        Me._TimeProg_Time_6.Location = New System.Drawing.Point(8, 216)
        Me._TimeProg_Time_6.MaxLength = 0
        Me._TimeProg_Time_6.Name = "_TimeProg_Time_6"
        Me._TimeProg_Time_6.ReadOnly = True
        Me._TimeProg_Time_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_6.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_6.TabIndex = 10
        Me._TimeProg_Time_6.Text = "88:88:00"
        Me._TimeProg_Time_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_5
        '
        Me._TimeProg_Name_5.AcceptsReturn = True
        Me._TimeProg_Name_5.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_5, CType(5, Short))
        Me._TimeProg_Name_5.Location = New System.Drawing.Point(104, 184)
        Me._TimeProg_Name_5.MaxLength = 0
        Me._TimeProg_Name_5.Name = "_TimeProg_Name_5"
        Me._TimeProg_Name_5.ReadOnly = True
        Me._TimeProg_Name_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_5.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_5.TabIndex = 9
        Me._TimeProg_Name_5.Text = "88:88:00"
        '
        '_TimeProg_Time_5
        '
        Me._TimeProg_Time_5.AcceptsReturn = True
        Me._TimeProg_Time_5.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_5, CType(5, Short))
        Me._TimeProg_Time_5.Location = New System.Drawing.Point(8, 184)
        Me._TimeProg_Time_5.MaxLength = 0
        Me._TimeProg_Time_5.Name = "_TimeProg_Time_5"
        Me._TimeProg_Time_5.ReadOnly = True
        Me._TimeProg_Time_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_5.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_5.TabIndex = 8
        Me._TimeProg_Time_5.Text = "88:88:00"
        Me._TimeProg_Time_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_4
        '
        Me._TimeProg_Name_4.AcceptsReturn = True
        Me._TimeProg_Name_4.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_4, CType(4, Short))
        Me._TimeProg_Name_4.Location = New System.Drawing.Point(104, 152)
        Me._TimeProg_Name_4.MaxLength = 0
        Me._TimeProg_Name_4.Name = "_TimeProg_Name_4"
        Me._TimeProg_Name_4.ReadOnly = True
        Me._TimeProg_Name_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_4.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_4.TabIndex = 7
        Me._TimeProg_Name_4.Text = "88:88:00"
        '
        '_TimeProg_Time_4
        '
        Me._TimeProg_Time_4.AcceptsReturn = True
        Me._TimeProg_Time_4.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_4, CType(4, Short))
        Me._TimeProg_Time_4.Location = New System.Drawing.Point(8, 152)
        Me._TimeProg_Time_4.MaxLength = 0
        Me._TimeProg_Time_4.Name = "_TimeProg_Time_4"
        Me._TimeProg_Time_4.ReadOnly = True
        Me._TimeProg_Time_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_4.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_4.TabIndex = 6
        Me._TimeProg_Time_4.Text = "88:88:00"
        Me._TimeProg_Time_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_3
        '
        Me._TimeProg_Name_3.AcceptsReturn = True
        Me._TimeProg_Name_3.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_3, CType(3, Short))
        Me._TimeProg_Name_3.Location = New System.Drawing.Point(104, 120)
        Me._TimeProg_Name_3.MaxLength = 0
        Me._TimeProg_Name_3.Name = "_TimeProg_Name_3"
        Me._TimeProg_Name_3.ReadOnly = True
        Me._TimeProg_Name_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_3.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_3.TabIndex = 5
        Me._TimeProg_Name_3.Text = "88:88:00"
        '
        '_TimeProg_Time_3
        '
        Me._TimeProg_Time_3.AcceptsReturn = True
        Me._TimeProg_Time_3.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_3, CType(3, Short))
        Me._TimeProg_Time_3.Location = New System.Drawing.Point(8, 120)
        Me._TimeProg_Time_3.MaxLength = 0
        Me._TimeProg_Time_3.Name = "_TimeProg_Time_3"
        Me._TimeProg_Time_3.ReadOnly = True
        Me._TimeProg_Time_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_3.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_3.TabIndex = 4
        Me._TimeProg_Time_3.Text = "88:88:00"
        Me._TimeProg_Time_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_2
        '
        Me._TimeProg_Name_2.AcceptsReturn = True
        Me._TimeProg_Name_2.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_2, CType(2, Short))
        Me._TimeProg_Name_2.Location = New System.Drawing.Point(104, 88)
        Me._TimeProg_Name_2.MaxLength = 0
        Me._TimeProg_Name_2.Name = "_TimeProg_Name_2"
        Me._TimeProg_Name_2.ReadOnly = True
        Me._TimeProg_Name_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_2.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_2.TabIndex = 3
        Me._TimeProg_Name_2.Text = "88:88:00"
        '
        '_TimeProg_Time_2
        '
        Me._TimeProg_Time_2.AcceptsReturn = True
        Me._TimeProg_Time_2.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_2, CType(2, Short))
        Me._TimeProg_Time_2.Location = New System.Drawing.Point(8, 88)
        Me._TimeProg_Time_2.MaxLength = 0
        Me._TimeProg_Time_2.Name = "_TimeProg_Time_2"
        Me._TimeProg_Time_2.ReadOnly = True
        Me._TimeProg_Time_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_2.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_2.TabIndex = 2
        Me._TimeProg_Time_2.Text = "88:88:00"
        Me._TimeProg_Time_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_TimeProg_Name_1
        '
        Me._TimeProg_Name_1.AcceptsReturn = True
        Me._TimeProg_Name_1.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Name_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Name_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Name_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Name_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Name.SetIndex(Me._TimeProg_Name_1, CType(1, Short))
        Me._TimeProg_Name_1.Location = New System.Drawing.Point(104, 56)
        Me._TimeProg_Name_1.MaxLength = 0
        Me._TimeProg_Name_1.Name = "_TimeProg_Name_1"
        Me._TimeProg_Name_1.ReadOnly = True
        Me._TimeProg_Name_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Name_1.Size = New System.Drawing.Size(281, 28)
        Me._TimeProg_Name_1.TabIndex = 1
        Me._TimeProg_Name_1.Text = "88:88:00"
        '
        '_TimeProg_Time_1
        '
        Me._TimeProg_Time_1.AcceptsReturn = True
        Me._TimeProg_Time_1.BackColor = System.Drawing.SystemColors.Window
        Me._TimeProg_Time_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TimeProg_Time_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TimeProg_Time_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TimeProg_Time_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeProg_Time.SetIndex(Me._TimeProg_Time_1, CType(1, Short))
        Me._TimeProg_Time_1.Location = New System.Drawing.Point(8, 56)
        Me._TimeProg_Time_1.MaxLength = 0
        Me._TimeProg_Time_1.Name = "_TimeProg_Time_1"
        Me._TimeProg_Time_1.ReadOnly = True
        Me._TimeProg_Time_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeProg_Time_1.Size = New System.Drawing.Size(89, 28)
        Me._TimeProg_Time_1.TabIndex = 0
        Me._TimeProg_Time_1.Text = "88:88:00"
        Me._TimeProg_Time_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Label7_4
        '
        Me._Label7_4.BackColor = System.Drawing.Color.Transparent
        Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label7_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
        Me._Label7_4.Location = New System.Drawing.Point(19, 16)
        Me._Label7_4.Name = "_Label7_4"
        Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_4.Size = New System.Drawing.Size(260, 33)
        Me._Label7_4.TabIndex = 40
        Me._Label7_4.Text = "全放送スケジュール"
        '
        'Label7
        '
        '
        'TimeProg_Name
        '
        '
        'TimeProg_Time
        '
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'Form_ProgAll
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(423, 699)
        Me.Controls.Add(Me.Cmd_Close)
        Me.Controls.Add(Me.VScroll1)
        Me.Controls.Add(Me._TimeProg_Name_20)
        Me.Controls.Add(Me._TimeProg_Time_20)
        Me.Controls.Add(Me._TimeProg_Name_19)
        Me.Controls.Add(Me._TimeProg_Time_19)
        Me.Controls.Add(Me._TimeProg_Name_18)
        Me.Controls.Add(Me._TimeProg_Time_18)
        Me.Controls.Add(Me._TimeProg_Name_17)
        Me.Controls.Add(Me._TimeProg_Time_17)
        Me.Controls.Add(Me._TimeProg_Name_16)
        Me.Controls.Add(Me._TimeProg_Time_16)
        Me.Controls.Add(Me._TimeProg_Name_15)
        Me.Controls.Add(Me._TimeProg_Time_15)
        Me.Controls.Add(Me._TimeProg_Name_14)
        Me.Controls.Add(Me._TimeProg_Time_14)
        Me.Controls.Add(Me._TimeProg_Name_13)
        Me.Controls.Add(Me._TimeProg_Time_13)
        Me.Controls.Add(Me._TimeProg_Name_12)
        Me.Controls.Add(Me._TimeProg_Time_12)
        Me.Controls.Add(Me._TimeProg_Name_11)
        Me.Controls.Add(Me._TimeProg_Time_11)
        Me.Controls.Add(Me._TimeProg_Name_10)
        Me.Controls.Add(Me._TimeProg_Time_10)
        Me.Controls.Add(Me._TimeProg_Name_9)
        Me.Controls.Add(Me._TimeProg_Time_9)
        Me.Controls.Add(Me._TimeProg_Name_8)
        Me.Controls.Add(Me._TimeProg_Time_8)
        Me.Controls.Add(Me._TimeProg_Name_7)
        Me.Controls.Add(Me._TimeProg_Time_7)
        Me.Controls.Add(Me._TimeProg_Name_6)
        Me.Controls.Add(Me._TimeProg_Time_6)
        Me.Controls.Add(Me._TimeProg_Name_5)
        Me.Controls.Add(Me._TimeProg_Time_5)
        Me.Controls.Add(Me._TimeProg_Name_4)
        Me.Controls.Add(Me._TimeProg_Time_4)
        Me.Controls.Add(Me._TimeProg_Name_3)
        Me.Controls.Add(Me._TimeProg_Time_3)
        Me.Controls.Add(Me._TimeProg_Name_2)
        Me.Controls.Add(Me._TimeProg_Time_2)
        Me.Controls.Add(Me._TimeProg_Name_1)
        Me.Controls.Add(Me._TimeProg_Time_1)
        Me.Controls.Add(Me._Label7_4)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(169, 213)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_ProgAll"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "放送スケジュール"
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeProg_Name, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeProg_Time, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
#End Region
End Class
