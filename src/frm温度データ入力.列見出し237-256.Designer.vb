Partial Class frm温度データ入力
    Inherits System.Windows.Forms.Form

    Friend WithEvents ColumnHeader237 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader238 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader239 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader240 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader241 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader242 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader243 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader244 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader245 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader246 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader247 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader248 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader249 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader250 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader251 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader252 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader253 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader254 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader255 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader256 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
End Class
