' Stand-in: a plain window for the user registration (ユーザー登録), which goes to the program's
' author, a sign-in service that can't be had here. It enters no key: the trial check stays in force.
Option Strict Off
Option Explicit On
Friend Class Form_User
    Inherits System.Windows.Forms.Form

    'ユーザー登録画面

End Class
