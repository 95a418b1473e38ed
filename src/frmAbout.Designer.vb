<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
	Public WithEvents lblVersion As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Text_LimitDate As System.Windows.Forms.TextBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Text_ProgID1 As System.Windows.Forms.TextBox
	'メモ: 以下のプロシージャは、Windows フォーム デザイナで必要です。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.lblVersion = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Text_LimitDate = New System.Windows.Forms.TextBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.Text_ProgID1 = New System.Windows.Forms.TextBox
		Me.SuspendLayout()
		Me.lblVersion.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblVersion.Location = New System.Drawing.Point(24, 16)
		Me.lblVersion.Name = "lblVersion"
		Me.lblVersion.Size = New System.Drawing.Size(360, 25)
		Me.lblVersion.TabIndex = 0
		Me.lblVersion.Text = "Version:"
		Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label1.Location = New System.Drawing.Point(24, 56)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(120, 22)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "利用期限"
		Me.Text_LimitDate.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Text_LimitDate.Location = New System.Drawing.Point(150, 53)
		Me.Text_LimitDate.Name = "Text_LimitDate"
		Me.Text_LimitDate.ReadOnly = True
		Me.Text_LimitDate.Size = New System.Drawing.Size(234, 22)
		Me.Text_LimitDate.TabIndex = 2
		Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label2.Location = New System.Drawing.Point(24, 92)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(120, 22)
		Me.Label2.TabIndex = 3
		Me.Label2.Text = "ライセンスID"
		Me.Text_ProgID1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Text_ProgID1.Location = New System.Drawing.Point(150, 89)
		Me.Text_ProgID1.Name = "Text_ProgID1"
		Me.Text_ProgID1.ReadOnly = True
		Me.Text_ProgID1.Size = New System.Drawing.Size(234, 22)
		Me.Text_ProgID1.TabIndex = 4
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(410, 132)
		Me.Controls.Add(Me.lblVersion)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Text_LimitDate)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Text_ProgID1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmAbout"
		Me.Text = "本プログラムについて"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
