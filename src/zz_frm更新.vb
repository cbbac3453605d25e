Public Class frm更新
    Inherits System.Windows.Forms.Form
End Class
