<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_PCSetting
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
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
	Public WithEvents Text_FileName_waku As System.Windows.Forms.TextBox
	Public WithEvents _Op_ContFile_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Op_ContFile_0 As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Op_ContFile As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'メモ: 以下のプロシージャは、Windows フォーム デザイナで必要です。
	'変更するには、Windows フォーム デザイナを使用します。
	'コード エディタを使用して変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Cmd_Close = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Text_FileName = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Cmd_SelectFile = New System.Windows.Forms.Button
		Me.Text_FileName_waku = New System.Windows.Forms.TextBox
		Me._Op_ContFile_1 = New System.Windows.Forms.RadioButton
		Me._Op_ContFile_0 = New System.Windows.Forms.RadioButton
		Me.Text_FileFolder = New System.Windows.Forms.Label
		Me.Op_ContFile = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Frame1.SuspendLayout()
		CType(Me.Op_ContFile, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.Cmd_Close.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Cmd_Close.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmd_Close.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Cmd_Close.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cmd_Close.Location = New System.Drawing.Point(247, 206)
		Me.Cmd_Close.Name = "Cmd_Close"
		Me.Cmd_Close.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmd_Close.Size = New System.Drawing.Size(235, 49)
		Me.Cmd_Close.TabIndex = 6
		Me.Cmd_Close.Text = "選択完了（閉じる）"
		Me.Cmd_Close.UseVisualStyleBackColor = False
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Frame1.Controls.Add(Me.Text_FileName)
		Me.Frame1.Controls.Add(Me.Label6)
		Me.Frame1.Controls.Add(Me.Label2)
		Me.Frame1.Controls.Add(Me.Label1)
		Me.Frame1.Controls.Add(Me.Cmd_SelectFile)
		Me.Frame1.Controls.Add(Me.Text_FileName_waku)
		Me.Frame1.Controls.Add(Me._Op_ContFile_1)
		Me.Frame1.Controls.Add(Me._Op_ContFile_0)
		Me.Frame1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(16, 16)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(684, 177)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "放送スケジュールファイルの選択"
		Me.Text_FileName.AutoSize = True
		Me.Text_FileName.BackColor = System.Drawing.Color.White
		Me.Text_FileName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Text_FileName.Location = New System.Drawing.Point(278, 138)
		Me.Text_FileName.Name = "Text_FileName"
		Me.Text_FileName.Size = New System.Drawing.Size(54, 15)
		Me.Text_FileName.TabIndex = 13
		Me.Text_FileName.Text = "c:\OSCE\OSCE放送スケジュール.csv"
		Me.Label6.AutoSize = True
		Me.Label6.Location = New System.Drawing.Point(520, 174)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(93, 27)
		Me.Label6.TabIndex = 12
		Me.Label6.Text = "Label6"
		Me.Label2.AutoSize = True
		Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label2.Location = New System.Drawing.Point(581, 45)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(91, 16)
		Me.Label2.TabIndex = 11
		Me.Label2.Text = "（デフォルト）"
		Me.Label1.AutoSize = True
		Me.Label1.Enabled = False
		Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label1.Location = New System.Drawing.Point(267, 110)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(130, 14)
		Me.Label1.TabIndex = 9
		Me.Label1.Text = "選択されたファイル"
		Me.Cmd_SelectFile.BackColor = System.Drawing.SystemColors.Control
		Me.Cmd_SelectFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmd_SelectFile.Enabled = False
		Me.Cmd_SelectFile.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
		Me.Cmd_SelectFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cmd_SelectFile.Location = New System.Drawing.Point(36, 107)
		Me.Cmd_SelectFile.Name = "Cmd_SelectFile"
		Me.Cmd_SelectFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmd_SelectFile.Size = New System.Drawing.Size(224, 57)
		Me.Cmd_SelectFile.TabIndex = 8
		Me.Cmd_SelectFile.Text = "   放送スケジュールファイル 　 「OSCE放送スケジュール.csv」の選択"
		Me.Cmd_SelectFile.UseVisualStyleBackColor = False
		Me.Text_FileName_waku.AcceptsReturn = True
		Me.Text_FileName_waku.BackColor = System.Drawing.SystemColors.Window
		Me.Text_FileName_waku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Text_FileName_waku.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text_FileName_waku.Enabled = False
		Me.Text_FileName_waku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Text_FileName_waku.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text_FileName_waku.Location = New System.Drawing.Point(270, 130)
		Me.Text_FileName_waku.MaxLength = 0
		Me.Text_FileName_waku.Multiline = True
		Me.Text_FileName_waku.Name = "Text_FileName_waku"
		Me.Text_FileName_waku.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text_FileName_waku.Size = New System.Drawing.Size(402, 32)
		Me.Text_FileName_waku.TabIndex = 3
		Me.Text_FileName_waku.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._Op_ContFile_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Op_ContFile_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Op_ContFile_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Op_ContFile_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Op_ContFile.SetIndex(Me._Op_ContFile_1, CType(1, Short))
		Me._Op_ContFile_1.Location = New System.Drawing.Point(16, 64)
		Me._Op_ContFile_1.Name = "_Op_ContFile_1"
		Me._Op_ContFile_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Op_ContFile_1.Size = New System.Drawing.Size(529, 41)
		Me._Op_ContFile_1.TabIndex = 2
		Me._Op_ContFile_1.TabStop = True
		Me._Op_ContFile_1.Text = "他のコンピューターや他のフォルダにあるファイルを使用"
		Me._Op_ContFile_1.UseVisualStyleBackColor = False
		Me._Op_ContFile_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Op_ContFile_0.Checked = True
		Me._Op_ContFile_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Op_ContFile_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Op_ContFile_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Op_ContFile.SetIndex(Me._Op_ContFile_0, CType(0, Short))
		Me._Op_ContFile_0.Location = New System.Drawing.Point(16, 32)
		Me._Op_ContFile_0.Name = "_Op_ContFile_0"
		Me._Op_ContFile_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Op_ContFile_0.Size = New System.Drawing.Size(597, 41)
		Me._Op_ContFile_0.TabIndex = 1
		Me._Op_ContFile_0.TabStop = True
		Me._Op_ContFile_0.Text = "このコンピューターのフォルダ「c:\OSCE\」にあるファイルを使用"
		Me._Op_ContFile_0.UseVisualStyleBackColor = False
		Me.Text_FileFolder.AutoSize = True
		Me.Text_FileFolder.BackColor = System.Drawing.Color.White
		Me.Text_FileFolder.Enabled = False
		Me.Text_FileFolder.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Text_FileFolder.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Text_FileFolder.Location = New System.Drawing.Point(502, 206)
		Me.Text_FileFolder.Name = "Text_FileFolder"
		Me.Text_FileFolder.Size = New System.Drawing.Size(80, 15)
		Me.Text_FileFolder.TabIndex = 10
		Me.Text_FileFolder.Text = "c:\OSCE\"
		Me.Text_FileFolder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Text_FileFolder.Visible = False
		Me.OpenFileDialog1.FileName = "OpenFileDialog1"
		Me.Label3.AutoSize = True
		Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label3.Location = New System.Drawing.Point(29, 332)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(618, 16)
		Me.Label3.TabIndex = 12
		Me.Label3.Text = "このコンピューターのフォルダ「c:\OSCE\」にインストールする必要があり、移動できません。"
		Me.Label4.AutoSize = True
		Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label4.Location = New System.Drawing.Point(29, 306)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(644, 16)
		Me.Label4.TabIndex = 13
		Me.Label4.Text = "しかし、本プログラムが使用するシステムファイル（プログラム・音声データ・設定ファイルなど）は"
		Me.Label5.AutoSize = True
		Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label5.Location = New System.Drawing.Point(29, 279)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(609, 16)
		Me.Label5.TabIndex = 14
		Me.Label5.Text = "（備考）  放送スケジュールファイルは、どのフォルダに保存しても利用することができます。"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(714, 364)
		Me.ControlBox = False
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Text_FileFolder)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Cmd_Close)
		Me.Controls.Add(Me.Frame1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(3, 29)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form_PCSetting"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "　放送スケジュールの管理"
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		CType(Me.Op_ContFile, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
	Public WithEvents Cmd_SelectFile As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Text_FileFolder As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Text_FileName As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
#End Region 
End Class
