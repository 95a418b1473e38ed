' Lets the user choose where the broadcast schedule CSV comes from: a fixed default path, or a
' file picked by hand. The option buttons switch between these modes. The select button fills the
' file name and folder boxes from a file dialog. Closing checks that the chosen file exists, then
' hides the form and hands control back to FormMain.
Option Strict Off
Option Explicit On
Friend Class Form_PCSetting
    Inherits System.Windows.Forms.Form

    Private Sub Op_ContFile_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Op_ContFile.CheckedChanged
        ' Op_ContFile is a control array. Index 0 restores the fixed default path and locks the
        ' file controls. Index 1 only unlocks them and keeps whatever text they already hold.
        Dim Index As Short = Op_ContFile.GetIndex(eventSender)
        If Index = 0 Then
            Text_FileName.Text = "c:\OSCE\OSCE放送スケジュール.csv"
            Text_FileFolder.Text = "c:\OSCE\"
            Label1.Enabled = False
            Text_FileName.Enabled = False
            Cmd_SelectFile.Enabled = False
        ElseIf Index = 1 Then
            Label1.Enabled = True
            Text_FileName.Enabled = True
            Cmd_SelectFile.Enabled = True
        End If
    End Sub

    Private Sub Cmd_SelectFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_SelectFile.Click

        OpenFileDialog1.FileName = "*.csv"
        OpenFileDialog1.InitialDirectory = Text_FileFolder.Text
        OpenFileDialog1.Filter = "カンマ区切り(*.csv)|*.csv|すべてのファイル(*.*)|*.*"
        OpenFileDialog1.FilterIndex = 1

        OpenFileDialog1.ShowDialog()

        Dim buf As String

        If OpenFileDialog1.FileName = "*.csv" Then
            buf = MsgBox("放送スケジュールファイル「OSCE放送スケジュール.csv」を確認できません。" & vbLf & vbCr & vbLf & vbCr & "ファイルを指定してください", , "注目！！！")
        Else
            Text_FileName.Text = OpenFileDialog1.FileName
            ' Scans backward from the second-to-last character for the last backslash, at most 100
            ' characters. For "c:\OSCE\a.csv" (length 13), i=5 finds "\" at position 8, so the
            ' folder becomes "c:\OSCE\". If no backslash is found, the folder box keeps its old
            ' value.
            For i As Short = 1 To 100
                If Mid(OpenFileDialog1.FileName, Len(OpenFileDialog1.FileName) - i, 1) = "\" Then
                    Text_FileFolder.Text = Mid(OpenFileDialog1.FileName, 1, Len(OpenFileDialog1.FileName) - i)
                    Exit For
                End If
            Next
        End If

    End Sub

    Private Sub Cmd_Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_Close.Click

        Dim buf As String

        ' Option 0 checks the fixed path, not the text box. Exit Sub keeps the form open until the
        ' file exists.
        If Op_ContFile.Item(0).Checked = True Then
            If My.Computer.FileSystem.FileExists("c:\OSCE\OSCE放送スケジュール.csv") = True Then
            Else
                buf = MsgBox("放送スケジュールファイルを確認できません。" & vbLf & vbCr & vbLf & vbCr & "このコンピューター内の指定フォルダ「c:\OSCE\」に放送スケジュールファイル「OSCE放送スケジュール.csv」があることを確認してください", , "注目！！！")
                Exit Sub
            End If
        Else
            If My.Computer.FileSystem.FileExists(Text_FileName.Text) = True Then
            Else
                buf = MsgBox("放送スケジュールファイル「OSCE放送スケジュール.csv」を確認できません。" & vbLf & vbCr & vbLf & vbCr & "再度ファイルを指定してください", , "注目！！！")
                Exit Sub
            End If
        End If

        ' Only after the check passes is FormMain re-enabled and its Timer2 and Timer6 started.
        Me.Visible = False
        FormMain.Timer2.Enabled = True
        FormMain.Timer6.Enabled = True
        FormMain.Enabled = True
        FormMain.Activate()

    End Sub
End Class
