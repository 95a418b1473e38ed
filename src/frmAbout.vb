Option Strict Off
Option Explicit On
''' <summary>
''' A form that declares no members; everything it does comes from Form.
''' </summary>
Friend Class frmAbout
    Inherits System.Windows.Forms.Form

    'バージョン情報と利用期限の表示（表示のみ）

End Class
