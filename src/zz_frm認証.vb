Public Class frm認証
    Inherits System.Windows.Forms.Form
End Class
