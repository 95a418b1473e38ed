Option Strict Off
Option Explicit On
Friend Class Form_User
    Inherits System.Windows.Forms.Form

    'ユーザー登録画面

End Class
