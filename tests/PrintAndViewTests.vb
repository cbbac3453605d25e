Imports System.Drawing.Printing

''' <summary>
''' Print, preview and page setup of the sheet, view toggles and window layouts, licence end date
''' and operation guide, through the main window's menu items. Printing needs a
''' CUPS printer (README), even when the test catches the page with a PreviewPrintController.
''' </summary>
Public Class PrintAndViewTests

    ''' <summary>Runs the program (Ui.RunProgram) with act in the main window; the entry form that 新規作成
    ''' opens is closed, and dialog answers the other forms (Print, Page Setup, preview) by their caption.</summary>
    Private Shared Sub 起動(ByVal ui As Ui, ByVal act As Action(Of frmMain), Optional ByVal dialog As Action(Of Form) = Nothing)
        ui.AnswerBox("ＨＳ舗装温度管理図", DialogResult.Yes)
        ui.Answer(Of frm温度データ入力)(Sub(f) f.Close())
        ui.RunProgram(act, dialog)
    End Sub

    Private Shared Function 全部(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(全部(x)))
    End Function

    ''' <summary>Rightmost x with a red (arrival) pixel in the chart band y 380–620 of the page.</summary>
    Private Shared Function 右端(ByVal 絵 As Bitmap) As Integer
        Return Enumerable.Range(0, 絵.Width).Last(Function(x) Enumerable.Range(380, 240).Any(
            Function(y) 絵.GetPixel(x, y).R > 200 AndAlso 絵.GetPixel(x, y).G < 80))
    End Function

    <Fact>
    Sub PageSetupThenPrintShowsFiveTruckColumnsUnlicensed()
        Dim 頁 As Image = Nothing, 横 As Boolean, 全 As Bitmap = Nothing, 欠 As Bitmap = Nothing
        Ui.Run(Sub()
                   Ui.FreshRegistry()
                   Using ui As New Ui
                       起動(ui, Sub(f)
                                      f.新規作成1.PerformClick()
                                      f.ページ設定1.PerformClick()
                                      Dim プレビュー As New PreviewPrintController
                                      f.PrintDocument1.PrintController = プレビュー
                                      f.印刷1.PerformClick()
                                      横 = f.PrintDocument1.DefaultPageSettings.Landscape
                                      頁 = プレビュー.GetPreviewPageInfo()(0).Image
                                      ' Spreading 140 on trucks 1-20; then truck 3 blank.
                                      Dim 刷 = Function(値 As String)
                                                  f温度.ListView1.Items(0).SubItems(26).Text = 値
                                                  Dim p As New PreviewPrintController
                                                  f.PrintDocument1.PrintController = p
                                                  f.PrintDocument1.Print()
                                                  Return DirectCast(p.GetPreviewPageInfo()(0).Image, Bitmap)
                                              End Function
                                      For k = 0 To 19 : f温度.ListView1.Items(0).SubItems(18 + 4 * k).Text = "140" : Next
                                      全 = 刷("140")
                                      欠 = 刷("")
                                  End Sub,
                              Sub(d)
                                  If d.Text = "Page Setup" Then 全部(d).OfType(Of RadioButton).First(Function(r) r.Text = "L&andscape").Checked = True
                                  If d.Text = "Page Setup" OrElse d.Text = "Print" Then 全部(d).OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                              End Sub)
                   End Using
               End Sub)
        Assert.True(横)
        ' Truck k is plotted at x = 250 + 40k: five columns end at 410, twenty would reach the edge.
        Assert.InRange(右端(DirectCast(頁, Bitmap)), 405, 430)
        ' The spreading line (y 685) reads Max, Min and average 140 both times: the scan ends at the blank, and
        ' the average divides by the readings summed, not by N = 20.
        Assert.True(Enumerable.Range(230, 570).All(Function(x) Enumerable.Range(687, 11).All(Function(y) 全.GetPixel(x, y) = 欠.GetPixel(x, y))))
    End Sub

    <Fact>
    Sub PrintPreviewShowsTheChartInLandscape()
        Dim 赤 As Integer, 横 As Boolean, 同じ As Boolean
        Ui.Run(Sub()
                   Ui.FreshRegistry()
                   Using ui As New Ui
                       起動(ui, Sub(f)
                                      f.新規作成1.PerformClick()
                                      ' A print first leaves the Print dialog's controller on the document.
                                      f.印刷1.PerformClick()
                                      Dim 元 = f.PrintDocument1.PrintController
                                      f.印刷プレビュー1.PerformClick()
                                      横 = f.PrintDocument1.DefaultPageSettings.Landscape
                                      ' A print after the preview still goes to the printer.
                                      同じ = f.PrintDocument1.PrintController Is 元
                                  End Sub,
                              Sub(d)
                                  If d.Text = "Print" Then 全部(d).OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                                  If Not TypeOf d Is PrintPreviewDialog Then Return
                                  Dim c = DirectCast(d, PrintPreviewDialog).PrintPreviewControl
                                  Dim 絵 As New Bitmap(c.Width, c.Height)
                                  c.DrawToBitmap(絵, New Rectangle(0, 0, c.Width, c.Height))
                                  赤 = (From x In Enumerable.Range(0, 絵.Width), y In Enumerable.Range(0, 絵.Height)
                                         Where 絵.GetPixel(x, y).R > 200 AndAlso 絵.GetPixel(x, y).G < 80).Count()
                                  d.Close()
                              End Sub)
                       Assert.DoesNotContain(ui.Boxes, Function(b) b.StartsWith("Error|"))
                   End Using
               End Sub)
        Assert.True(横)
        Assert.True(赤 > 0, "the preview shows no red arrival line")
        Assert.True(同じ, "the preview left its controller on the document")
    End Sub

    <Fact>
    Sub ToolbarAndStatusBarToggleAndWindowsTileAndCascade()
        Dim 表示 As New List(Of String), 配置 As New List(Of String)
        Ui.Run(Sub()
                   Ui.FreshRegistry()
                   Using ui As New Ui
                       起動(ui, Sub(f)
                                      For Each m In {f.ツールバー1, f.ツールバー1, f.ステータスﾊﾞｰ1, f.ステータスﾊﾞｰ1}
                                          m.PerformClick()
                                          表示.Add(f.ToolStrip1.Visible & "/" & f.ツールバー1.Checked & " " & f.StatusStrip1.Visible & "/" & f.ステータスﾊﾞｰ1.Checked)
                                      Next
                                      f.新規作成1.PerformClick()
                                      Dim 表 = f.ActiveMdiChild, 二 As New Form With {.MdiParent = f}
                                      二.Show()
                                      For Each m In {f.上下表示1, f.左右表示1, f.重ね表示1}
                                          m.PerformClick()
                                          配置.Add((表.Left = 二.Left) & "/" & (表.Top = 二.Top))
                                      Next
                                  End Sub)
                   End Using
               End Sub)
        Assert.Equal({"False/False True/True", "True/True True/True", "True/True False/False", "True/True True/True"}, 表示)
        ' Stacked (same left), side by side (same top), then cascaded (both offset).
        Assert.Equal({"True/False", "False/True", "False/False"}, 配置)
    End Sub

    <Fact>
    Sub LicenceEndDateSaysNotRegistered()
        Dim boxes = Ui.Program(Sub(ui, f)
                                   ui.AnswerBox("ライセンス期限")
                                   f.ライセンス期限1.PerformClick()
                               End Sub)
        Assert.Contains(boxes, Function(b) b.StartsWith("ライセンス期限|") AndAlso b.Contains("ライセンス登録がされていません。"))
    End Sub

    <Fact>
    Sub OperationGuidePagesAndDontShowAgain()
        Dim 題 As String = Nothing, 一覧 As Boolean, 起動時 As Integer, メニューから As Boolean
        Ui.Run(Sub()
                   Ui.FreshRegistry()
                   Using ui As New Ui
                       ui.Answer(Of frm操作説明)(Sub(g)
                                                For i = 1 To 8 : g.ButtonM1.PerformClick() : Next
                                                題 = g.Labelタイトル.Text
                                                For i = 1 To 7 : g.ButtonM2.PerformClick() : Next
                                                一覧 = g.GroupBoxM1.Visible And Not g.PictureBox1.Visible
                                                g.ButtonM2.PerformClick()
                                                g.CheckBox1.Checked = True
                                                g.BtnOK.PerformClick()
                                            End Sub)
                       起動(ui, Sub(f) Return)
                       Assert.Contains("ＨＳ舗装温度管理図|簡易操作説明は終わりました、それでは新規よりお始め下さい。", ui.Boxes)
                       Assert.Contains("ＨＳ舗装温度管理図|これより前はありません。", ui.Boxes)
                   End Using
               End Sub)
        Assert.Equal("7．印刷する", 題)
        Assert.True(一覧)
        Assert.Equal("1", Ui.RegValue("Software\OBTARIX Office\ondo", "Ksetumei"))
        ' The next start skips the guide; the help menu still opens it.
        Ui.Run(Sub()
                   Using ui As New Ui
                       ui.Answer(Of frm操作説明)(Sub(g)
                                                起動時 += 1
                                                g.Close()
                                            End Sub)
                       起動(ui, Sub(f)
                                      f.操作説明1.PerformClick()
                                      Dim g = Application.OpenForms.OfType(Of frm操作説明).Single()
                                      メニューから = g.Visible
                                      g.Close()
                                  End Sub)
                   End Using
               End Sub)
        Assert.Equal(0, 起動時)
        Assert.True(メニューから)
    End Sub

End Class
