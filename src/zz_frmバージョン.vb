Public Class frmバージョン
    Inherits System.Windows.Forms.Form
End Class
