Imports System.IO

Public Class FileAndSheetTests
    Implements IDisposable

    ''' <summary>A fresh folder for each test's files, removed after the test.</summary>
    Private ReadOnly dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>Every text of the sheet's record and chart lists, row by row.</summary>
    Private Shared Function Records(ByVal s As frm温度シート) As List(Of String)
        Dim all As New List(Of String)
        For Each lv In {s.ListView1, s.LV到着座標, s.LV敷均座標, s.LV転圧座標}
            For Each it As ListViewItem In lv.Items
                all.Add(String.Join(",", it.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(x) x.Text)))
            Next
        Next
        Return all
    End Function

    <Fact>
    Sub NewSheetShowsSampleRecordAndEntryForm()
        Ui.Program(Sub(ui, f)
                    f.新規作成1.PerformClick()
                    Assert.Contains("ＨＳ舗装温度管理図|「新規追加」ボタンよりデータ入力を始めて下さい" & vbCr & "  " & vbLf & "１行目のデータは見本ファイルです", ui.Boxes)
                    Assert.Same(f温度, f.ActiveMdiChild)
                    Assert.Equal("（見本ファイル）", f温度.ListView1.Items(0).SubItems(1).Text)
                    Assert.Equal(259, f温度.ListView1.Items(0).SubItems.Count)
                    Assert.True(Application.OpenForms.OfType(Of frm温度データ入力).Any(Function(x) x.Visible))
                    ' A second new sheet while one is open is refused, with no second entry form.
                    f.新規作成1.PerformClick()
                    Assert.Contains("ＨＳ舗装温度管理図|現在開いているファイルを閉じてから新規ファイルを開いて下さい", ui.Boxes)
                    Assert.Single(Application.OpenForms.OfType(Of frm温度データ入力))
                End Sub)
    End Sub

    <Fact>
    Sub SavedSheetReopensToTheSameRecords()
        Dim file = Path.Combine(dir, "現場.hsn")
        Ui.Program(Sub(ui, f)
                    ui.AnswerFile("Save As", Nothing, file, Nothing, Path.Combine(dir, "控.hsn"), Path.Combine(dir, "現場")) ' Mono's title for a save dialog given none
                    ui.AnswerFile("ＡＳ温度管理ファイルを開く", file)
                    ui.AnswerBox("ＨＳ舗装温度管理")
                    ui.AnswerBox("保存確認", DialogResult.No)
                    f.新規作成1.PerformClick()
                    f.上書保存1.PerformClick() ' Cancel saves nothing
                    Assert.Equal("新規ファイル", f温度.Label11.Text)
                    f.上書保存1.PerformClick()
                    Assert.Equal(file, f温度.Label11.Text)
                    f温度.ListView1.Items(0).SubItems(2).Text = "第二工区"
                    f.上書保存1.PerformClick()
                    Dim saved = Records(f温度), sheet = f温度
                    f.ファイルを開く1.PerformClick() ' No (save first), then Cancel: the sheet stays
                    Assert.Same(sheet, f.ActiveMdiChild)
                    f.ファイルを開く1.PerformClick()
                    Assert.True(sheet.IsDisposed)
                    Assert.Single(f.MdiChildren)
                    Assert.Equal(saved, Records(f温度))
                    Assert.Equal("第二工区", f.TB工事名2.Text)
                    ' Saves that cannot write (the file has become a folder) say so.
                    System.IO.File.Delete(file) : Directory.CreateDirectory(file)
                    For Each m In {f.TSB保存, f.名前保存1}
                        ui.Boxes.Clear()
                        m.PerformClick()
                        Assert.Contains("ＨＳ舗装温度管理|データシートを保存できませんでした", ui.Boxes)
                    Next
                End Sub)
    End Sub

    ''' <summary>
    ''' Writes a two-point .hsd file as ファイルを開く1_Click reads it: the point count, then per point
    ''' 256 fields (16 header and limit fields, 60 groups of four, readings in the first 20), then the
    ''' arrival, spreading and rolling chart rows of 61 fields each. Opens it through the menu.
    ''' </summary>
    Private Function OpenHsd(ByVal ui As Ui, ByVal f As frmMain) As String
        Dim file = Path.Combine(dir, "旧.hsd")
        Dim q = Function(xs As IEnumerable(Of Object)) String.Join(",", xs.Select(Function(x) """" & CStr(x) & """"))
        Dim lines As New List(Of String) From {q({2})}
        For p = 1 To 2
            Dim rec As New List(Of Object) From {p, "旧工区" & p, "二行目" & p, "表層工", "密粒度", 2008, 5, 1, "建設", "測定", 160, 150, 150, 140, 140, 130}
            For k = 1 To 60
                rec.AddRange(If(k <= 20, New Object() {k, 155, 145, 135}, New Object() {"", "", "", ""}))
            Next
            lines.Add(q(rec))
        Next
        For Each t In {155, 145, 135}
            For p = 1 To 2
                lines.Add(q(New Object() {p}.Concat(Enumerable.Range(1, 60).Select(Function(k) CObj(If(k <= 20, 950 - 3 * t, 0))))))
            Next
        Next
        System.IO.File.WriteAllLines(file, lines)
        ui.AnswerFile("ＡＳ温度管理ファイルを開く", file)
        f.ファイルを開く1.PerformClick()
        Return file
    End Function

    <Fact>
    Sub OpenHsdShowsItsRecordsAndCloseHidesThem()
        Ui.Program(Sub(ui, f)
                    ' A short file is reported, and file number 1 is free again for the next open.
                    Dim bad = Path.Combine(dir, "短.hsd")
                    System.IO.File.WriteAllText(bad, """2"",""1""")
                    ui.AnswerBox("ＨＳ舗装温度管理")
                    ui.AnswerFile("ＡＳ温度管理ファイルを開く", bad)
                    f.ファイルを開く1.PerformClick()
                    Assert.Contains("ＨＳ舗装温度管理|ファイルを読み込めませんでした", ui.Boxes)
                    Assert.Empty(f.MdiChildren)
                    Dim file = OpenHsd(ui, f)
                    Assert.Same(f温度, f.ActiveMdiChild)
                    Assert.Equal(file, f温度.Label11.Text)
                    Assert.True(f.Toolbar図番1.Visible And f.GBox管理図.Visible And f.Radio管理図1.Checked)
                    Assert.Equal({"1", "2", "旧工区1", "二行目1"}, {f.TB番号1.Text, f.L図面数1.Text, f.TB工事名1.Text, f.TB工事名2.Text})
                    Assert.Equal(2, f温度.LV転圧座標.Items.Count)
                    ' Cut and copy in the toolbar's name box run no menu item (exit, close).
                    Dim 鍵 = Function(k As Keys) CBool(GetType(Control).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                                 Invoke(f.TB工事名1.TextBox, {Message.Create(f.TB工事名1.TextBox.Handle, &H100, IntPtr.Zero, IntPtr.Zero), Keys.Control Or k}))
                    Assert.Equal({False, False}, {鍵(Keys.X), 鍵(Keys.C)})
                    Assert.Equal("転　圧　温　度", f温度.ListView1.Items(1).SubItems(258).Text)
                    f.閉じる1.PerformClick()
                    Assert.Empty(f.MdiChildren)
                    Assert.False(f.Toolbar図番1.Visible Or f.GBox管理図.Visible)
                End Sub)
    End Sub

    <Fact>
    Sub PageToolbarMovesBetweenRecords()
        Ui.Program(Sub(ui, f)
                    ui.AnswerBox("メッセージ")
                    OpenHsd(ui, f)
                    ' The record number and project name boxes keep their designer widths (Mono sizes a
                    ' hosted text box by its text, down to nothing while empty).
                    Assert.Equal({20, 150, 150}, {f.TB番号1.Control.Width, f.TB工事名1.Control.Width, f.TB工事名2.Control.Width})
                    f.TB最前へ1.PerformClick()
                    Assert.False(f.TB前へ1.Enabled)
                    f.TB次へ1.PerformClick()
                    Assert.Equal({"2", "旧工区2", "2"}, {f.TB番号1.Text, f.TB工事名1.Text, f温度.LV基本.Items(0).SubItems(2).Text})
                    f.TB最終へ1.PerformClick()
                    Assert.False(f.TB次へ1.Enabled)
                    f.TB前へ1.PerformClick()
                    Assert.Equal({"1", "旧工区1", "1"}, {f.TB番号1.Text, f.TB工事名1.Text, f温度.LV基本.Items(0).SubItems(2).Text})
                    f.TB最終へ1.PerformClick()
                    Assert.Equal("2", f.TB番号1.Text)
                    Assert.Equal({"メッセージ|最前のページです", "メッセージ|最終のページです"}, ui.Boxes.Where(Function(b) b.StartsWith("メッセージ")))
                End Sub)
    End Sub

    ''' <summary>Draws the sheet panel as the screen does; returns its count of red pixels in the plot area.</summary>
    Private Shared Function RedInPlot() As Integer
        Using bmp As New Bitmap(f温度.Panel1.Width, f温度.Panel1.Height)
            f温度.Panel1.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
            Dim n = 0
            For x = 240 To 1040 Step 4
                For y = 380 To 620
                    Dim c = bmp.GetPixel(x, y)
                    If c.R > 200 And c.G < 100 And c.B < 100 Then n += 1
                Next
            Next
            Return n
        End Using
    End Function

    ''' <summary>Whether the sheet panel shows text at (x, y) as its 10 pt Mincho font draws it (a few edge pixels may differ).</summary>
    Private Shared Function Shows(ByVal text As String, ByVal x As Integer, ByVal y As Integer) As Boolean
        Using bmp As New Bitmap(f温度.Panel1.Width, f温度.Panel1.Height), ref As New Bitmap(120, 16), g = Graphics.FromImage(ref), font As New Font("ＭＳ Ｐ明朝", 10)
            f温度.Panel1.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
            g.Clear(Color.White)
            g.DrawString(text, font, Brushes.Black, 0, 0)
            Return Enumerable.Range(0, 120 * 16).Count(Function(i) (bmp.GetPixel(x + i Mod 120, y + i \ 120).R < 128) <> (ref.GetPixel(i Mod 120, i \ 120).R < 128)) < 20
        End Using
    End Function

    <Fact>
    Sub SheetChartShowsPagesOneToThreeAndZoomToggles()
        Ui.Program(Sub(ui, f)
                    OpenHsd(ui, f)
                    Assert.True(RedInPlot() > 0)
                    ' Rolling temperatures of trucks 11-20 and the first truck number left empty: the
                    ' rolling average is over its own 10 readings, and no average divides by N = 0.
                    For k = 10 To 19
                        f温度.ListView1.Items(0).SubItems(19 + 4 * k).Text = ""
                    Next
                    f温度.ListView1.Items(0).SubItems(16).Text = ""
                    Assert.True(Shows("平均= 135 ℃", 640, 700))
                    Dim title = f温度.Text
                    f.管理図21.PerformClick()
                    Assert.True(f.Radio管理図2.Checked)
                    Assert.Equal(0, RedInPlot())
                    f.管理図31.PerformClick()
                    Assert.Equal("3", f温度.LV基本.Items(0).SubItems(3).Text)
                    Assert.Equal(0, RedInPlot())
                    f.Radio管理図1.PerformClick()
                    Assert.Equal("1", f温度.LV基本.Items(0).SubItems(3).Text)
                    Dim click = Sub() GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                                    Invoke(f温度.Panel1, {New MouseEventArgs(MouseButtons.Left, 1, 50, 50, 0)})
                    click()
                    Assert.Equal(CStr(f温度.Height / 820), f温度.LV基本.Items(0).SubItems(5).Text)
                    RedInPlot()
                    Assert.NotEqual(title, f温度.Text)
                    click()
                    Assert.Equal("1.0", f温度.LV基本.Items(0).SubItems(4).Text)
                    RedInPlot()
                    Assert.Equal(title, f温度.Text)
                End Sub)
    End Sub

    <Fact>
    Sub ExitWhileUnlicensedShowsPurchaseNumberAndAsksNoSave()
        Dim shown As String = Nothing
        Ui.Run(Sub()
                   Ui.FreshRegistry()
                   Using ui As New Ui
                       ui.Answer(Of frm購入手続)(Sub(f)
                                                 shown = f.Label4.Text
                                                 f.閉じる.PerformClick()
                                             End Sub)
                       ui.RunProgram(Sub(f)
                                         f.新規作成1.PerformClick()
                                         f.終了1.PerformClick()
                                     End Sub)
                       Assert.DoesNotContain(ui.Boxes, Function(b) b.Contains("保存しなくていいですね"))
                   End Using
               End Sub)
        Assert.Equal(Ui.RegValue("Software\OBTARIX Office\ondo", "仮PassNO"), shown)
    End Sub
End Class
