Public Class f024_登録情報送信
    Inherits System.Windows.Forms.Form

End Class
