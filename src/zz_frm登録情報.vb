Public Class frm登録情報
    Inherits System.Windows.Forms.Form
End Class
