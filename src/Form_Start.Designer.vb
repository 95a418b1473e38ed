<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Start
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me._Label7_4 = New System.Windows.Forms.Label
        Me._Label7_5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label_Now = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Cmd_StartInstall = New System.Windows.Forms.Button
        Me.Op_Inst_1 = New System.Windows.Forms.RadioButton
        Me.Op_Inst_0 = New System.Windows.Forms.RadioButton
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button_Update = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        '_Label7_4
        '
        Me._Label7_4.BackColor = System.Drawing.Color.Transparent
        Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label7_4.ForeColor = System.Drawing.Color.Blue
        Me._Label7_4.Location = New System.Drawing.Point(24, 48)
        Me._Label7_4.Name = "_Label7_4"
        Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_4.Size = New System.Drawing.Size(656, 72)
        Me._Label7_4.TabIndex = 4
        Me._Label7_4.Text = "ＯＳＣＥ時間管理プログラム"
        '
        '_Label7_5
        '
        Me._Label7_5.BackColor = System.Drawing.Color.Transparent
        Me._Label7_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label7_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label7_5.Location = New System.Drawing.Point(24, 16)
        Me._Label7_5.Name = "_Label7_5"
        Me._Label7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_5.Size = New System.Drawing.Size(272, 25)
        Me._Label7_5.TabIndex = 34
        Me._Label7_5.Text = "サンプル大学 薬学部 製作"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(16, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(256, 72)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "（端末用）"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(216, 224)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(472, 24)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "(c) 2010-2015 Sample University, Taro Yamada. All rights reserved."
        '
        'Label_Now
        '
        Me.Label_Now.BackColor = System.Drawing.Color.White
        Me.Label_Now.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Now.Location = New System.Drawing.Point(48, 176)
        Me.Label_Now.Name = "Label_Now"
        Me.Label_Now.Size = New System.Drawing.Size(600, 32)
        Me.Label_Now.TabIndex = 37
        Me.Label_Now.Text = "起動中、初期設定を行います"
        Me.Label_Now.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Frame1.Controls.Add(Me.Button2)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Cmd_StartInstall)
        Me.Frame1.Controls.Add(Me.Op_Inst_1)
        Me.Frame1.Controls.Add(Me.Op_Inst_0)
        Me.Frame1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Frame1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(40, 272)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(616, 199)
        Me.Frame1.TabIndex = 38
        Me.Frame1.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(459, 127)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2.Size = New System.Drawing.Size(121, 59)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "プログラムの終了"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(535, 25)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "音声ファイル・設定ファイルをインストールします"
        '
        'Cmd_StartInstall
        '
        Me.Cmd_StartInstall.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_StartInstall.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_StartInstall.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Cmd_StartInstall.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_StartInstall.Location = New System.Drawing.Point(36, 127)
        Me.Cmd_StartInstall.Name = "Cmd_StartInstall"
        Me.Cmd_StartInstall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_StartInstall.Size = New System.Drawing.Size(392, 59)
        Me.Cmd_StartInstall.TabIndex = 3
        Me.Cmd_StartInstall.Text = "インストール開始"
        Me.Cmd_StartInstall.UseVisualStyleBackColor = False
        '
        'Op_Inst_1
        '
        Me.Op_Inst_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Op_Inst_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Op_Inst_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Op_Inst_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Op_Inst_1.Location = New System.Drawing.Point(16, 80)
        Me.Op_Inst_1.Name = "Op_Inst_1"
        Me.Op_Inst_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Op_Inst_1.Size = New System.Drawing.Size(536, 41)
        Me.Op_Inst_1.TabIndex = 2
        Me.Op_Inst_1.TabStop = True
        Me.Op_Inst_1.Text = "マニュアルインストール（他のPCからコピーする）"
        Me.Op_Inst_1.UseVisualStyleBackColor = False
        '
        'Op_Inst_0
        '
        Me.Op_Inst_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Op_Inst_0.Checked = True
        Me.Op_Inst_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Op_Inst_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Op_Inst_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Op_Inst_0.Location = New System.Drawing.Point(16, 48)
        Me.Op_Inst_0.Name = "Op_Inst_0"
        Me.Op_Inst_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Op_Inst_0.Size = New System.Drawing.Size(584, 41)
        Me.Op_Inst_0.TabIndex = 1
        Me.Op_Inst_0.TabStop = True
        Me.Op_Inst_0.Text = "インターネット経由でのインストール（サンプル大学に接続）"
        Me.Op_Inst_0.UseVisualStyleBackColor = False
        '
        'Timer10
        '
        Me.Timer10.Interval = 10000
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(621, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(35, 16)
        Me.Button1.TabIndex = 39
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(260, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(360, 50)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "試用版（             ）"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(417, 126)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(166, 36)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "  インストールから    2か月間使用できます"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(260, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(408, 61)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "             利用期限が過ぎました               利用登録することで無償で利用できます"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(332, 176)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 42)
        Me.Button3.TabIndex = 42
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button_Update
        '
        Me.Button_Update.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Update.Location = New System.Drawing.Point(332, 176)
        Me.Button_Update.Name = "Button_Update"
        Me.Button_Update.Size = New System.Drawing.Size(147, 42)
        Me.Button_Update.TabIndex = 43
        Me.Button_Update.Text = "利用期限の更新"
        Me.Button_Update.UseVisualStyleBackColor = True
        Me.Button_Update.Visible = False
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.Location = New System.Drawing.Point(509, 176)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(147, 42)
        Me.Button4.TabIndex = 44
        Me.Button4.Text = "終了（閉じる）"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Form_Start
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(699, 490)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button_Update)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Label_Now)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me._Label7_5)
        Me.Controls.Add(Me._Label7_4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(100, 100)
        Me.Name = "Form_Start"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ＯＳＣＥ時間管理プログラム（端末用）"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents _Label7_4 As System.Windows.Forms.Label
    Public WithEvents _Label7_5 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label_Now As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Cmd_StartInstall As System.Windows.Forms.Button
    Public WithEvents Op_Inst_1 As System.Windows.Forms.RadioButton
    Public WithEvents Op_Inst_0 As System.Windows.Forms.RadioButton
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button_Update As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
