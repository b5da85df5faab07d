Public Class f025_ライセンスキー入力
    Inherits System.Windows.Forms.Form

End Class
