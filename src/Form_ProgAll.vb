''' <summary>
''' Shows the full broadcast-time schedule, passes its vertical scrolling to the main form's
''' Cmd_VScroll and hides itself when closed.
''' </summary>
Friend Class Form_ProgAll
    Inherits System.Windows.Forms.Form

    '全放送時刻スケジュール画面

    '［縦スクロールバーイベント］
    Private Sub VScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        My.Forms.FormMain.Cmd_VScroll()
    End Sub

    '［ 閉じるボタン ]
    Private Sub Cmd_Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_Close.Click
        ' Hiding instead of closing keeps the form and its contents alive for reuse.
        Me.Visible = False
    End Sub
End Class
