Partial Public Class frm温度シート
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' These column header fields are Friend, so code anywhere in the same assembly can reach them
    ''' by name. Renaming or removing one breaks those references at compile time. The field name
    ''' alone does not say which list the column belongs to.
    ''' </summary>
    Friend WithEvents ColumnHeader186 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader187 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader188 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader189 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader190 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader191 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader192 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader193 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader194 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader195 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader196 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader197 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader198 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' The numbering is not in order here: 5, 11 and 12 sit between 198 and 199. Field declaration
    ''' order has no effect at run time. A column's position comes from the order it is added to a
    ''' list's Columns collection, not from where or how it is declared.
    ''' </summary>
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader199 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader200 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader201 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader202 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader203 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader204 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader205 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader206 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader207 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader208 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader209 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader210 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader211 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader212 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader213 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader214 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader215 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader216 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader217 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader218 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader219 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader220 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader221 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader222 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader223 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader224 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader225 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader226 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader227 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader228 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader229 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader230 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader231 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader232 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader233 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader234 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader235 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader236 As System.Windows.Forms.ColumnHeader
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
    Friend WithEvents LV基本 As System.Windows.Forms.ListView
    Friend WithEvents LV到着座標 As System.Windows.Forms.ListView
    ''' <summary>
    ''' A declaration only reserves the field. It stays Nothing until an instance is assigned, and
    ''' reading Text or Width before then throws a NullReferenceException. The same holds for every
    ''' header and list field in this region.
    ''' </summary>
    Friend WithEvents ColumnHeader257 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader258 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader259 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader260 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader261 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader262 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader263 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader264 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader265 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader266 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader267 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader268 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader269 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader270 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader271 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader272 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader273 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader274 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader275 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader276 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader277 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader278 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader279 As System.Windows.Forms.ColumnHeader

#End Region

End Class
