' Part of frmMain that holds its drawing resources: pens in several colors at widths 0.5, 1 and 2,
' and fonts in the ＭＳ Ｐゴシック and ＭＳ Ｐ明朝 families at sizes 6 to 16. All are field initializers, so
' each form instance creates its own set once, when it is constructed.
Option Strict Off
Option Explicit On
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    ' ページの設定
    ' 印刷プレビュー用ダイアログ

    '----set 追加 1.1.1 2008/10/08
    '----end set
    Dim PrintPageSettings As New System.Drawing.Printing.PageSettings '印刷設定用クラス    
    ' ペン
    ' 黒色の実線　太さ1　
    Private 黒線1 As New Pen(Color.Black, 1)
    ' 黒色の実線　太さ 0.5　
    Private 黒線05 As New Pen(Color.Black, 0.5)
    ' 赤色の実線　太さ１　
    Private 赤線1 As New Pen(Color.Red, 1)
    ' 青色の実線　太さ１　
    Private 青線1 As New Pen(Color.Blue, 1)
    ' 鼠色の実線　太さ１　
    Private 鼠線1 As New Pen(Color.Gray, 1)
    ' 鼠色の実線　太さ０．５　
    Private 鼠線05 As New Pen(Color.Gray, 0.5)
    ' 緑色の実線　太さ１　
    Private 緑線1 As New Pen(Color.Green, 1)
    ' 茶色の実線　太さ１　
    Private 茶線1 As New Pen(Color.Brown, 1)
    ' 黒色の実線　太さ2　
    Private 黒線2 As New Pen(Color.Black, 2)
    ' 赤色の実線　太さ２　
    Private 赤線2 As New Pen(Color.Red, 2)
    ' 青色の実線　太さ２　
    Private 青線2 As New Pen(Color.Blue, 2)
    ' 鼠色の実線　太さ２　
    Private 鼠線2 As New Pen(Color.Gray, 2)
    ' 緑色の実線　太さ２　
    Private 緑線2 As New Pen(Color.Green, 2)
    ' 茶色の実線　太さ２　
    Private 茶線2 As New Pen(Color.Brown, 2)

    ''' <summary>
    ''' Fonts come in Gothic (MSPG) and Mincho (MSPM) pairs; the size argument is in points, the
    ''' Font constructor's default unit.
    ''' </summary>
    Private ﾌｫﾝﾄ16MSPG As New Font("ＭＳ Ｐゴシック", 16)
    Private ﾌｫﾝﾄ16MSPM As New Font("ＭＳ Ｐ明朝", 16)
    Private ﾌｫﾝﾄ14MSPG As New Font("ＭＳ Ｐゴシック", 14)
    Private ﾌｫﾝﾄ14MSPM As New Font("ＭＳ Ｐ明朝", 14)
    Private ﾌｫﾝﾄ12MSPG As New Font("ＭＳ Ｐゴシック", 12)
    Private ﾌｫﾝﾄ12MSPM As New Font("ＭＳ Ｐ明朝", 12)
    Private ﾌｫﾝﾄ11MSPG As New Font("ＭＳ Ｐゴシック", 11)
    Private ﾌｫﾝﾄ11MSPM As New Font("ＭＳ Ｐ明朝", 11)
    Private ﾌｫﾝﾄ10MSPG As New Font("ＭＳ Ｐゴシック", 10)
    Private ﾌｫﾝﾄ10MSPM As New Font("ＭＳ Ｐ明朝", 10)
    Private ﾌｫﾝﾄ9MSPG As New Font("ＭＳ Ｐゴシック", 9)
    Private ﾌｫﾝﾄ9MSPM As New Font("ＭＳ Ｐ明朝", 9)
    Private ﾌｫﾝﾄ8MSPG As New Font("ＭＳ Ｐゴシック", 8)
    Private ﾌｫﾝﾄ8MSPM As New Font("ＭＳ Ｐ明朝", 8)
    Private ﾌｫﾝﾄ6MSPG As New Font("ＭＳ Ｐゴシック", 6)
    Private ﾌｫﾝﾄ6MSPM As New Font("ＭＳ Ｐ明朝", 6)
    ''' <summary>
    ''' Same gray and 0.5 width as 鼠線05 but a separate Pen object, so a style set on this pen leaves
    ''' 鼠線05 unchanged.
    ''' </summary>
    Private 鼠線05Dot As New Pen(Color.Gray, 0.5)

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit Dispose call; components stays
        ' Nothing when the designer created none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's cleanup runs on every path, including when disposing is False.
        MyBase.Dispose(disposing)
    End Sub
End Class
