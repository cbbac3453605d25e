Imports System.Reflection

''' <summary>
''' The data entry form as the program opens it: Module1.Main, then ファイル > 新規作成 on the
''' main window, which shows the sample sheet and the entry form for it.
''' </summary>
Public Class EntryFormTests

    ''' <summary>Runs act on the entry form that 新規作成 opens, then closes it and the program.</summary>
    Private Shared Sub OnNewSheet(ByVal act As Action(Of Ui, frm温度データ入力))
        Ui.Program(Sub(ui, m)
                       For Each caption In {"ＨＳ舗装温度管理", "HS舗装温度管理", "メッセージ"}
                           ui.AnswerBox(caption)
                       Next
                       m.新規作成1.PerformClick()
                       ' Single fails the test unless the click leaves exactly one visible entry
                       ' form open.
                       act(ui, Application.OpenForms.OfType(Of frm温度データ入力)().Single(Function(x) x.Visible))
                       ' ToList copies the forms first because Close removes each from
                       ' Application.OpenForms, which would change the collection during the loop;
                       ' hidden entry forms are closed too.
                       For Each g In Application.OpenForms.OfType(Of frm温度データ入力)().ToList()
                           g.Close()
                       Next
                   End Sub)
    End Sub

    ''' <summary>Raises a control's event as a user's action does, through its protected On… method.</summary>
    Private Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        ' GetMethod looks only for an instance method of that name on Control; a name it cannot
        ' find returns Nothing and Invoke then throws.
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    Private Shared Sub Enter(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        ' Setting Text alone raises only TextChanged; the KeyPress with ChrW(13) runs the box's
        ' handler as a user's Enter key does.
        Raise(box, "OnKeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)))
    End Sub

    ''' <summary>Row i of the form's list, checked to be 259 columns and the same in the sheet's list.</summary>
    Private Shared Function Row(ByVal f As frm温度データ入力, ByVal i As Integer) As String()
        ' SubItems is not generic, hence Cast; 259 is the first column plus 258 subitems, the
        ' highest index the tests read being 258.
        Dim r = f.ListView1.Items(i).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray()
        Assert.Equal(259, r.Length)
        ' Comparing with row i of f温度's list makes every Row call also check that the two lists
        ' agree.
        Assert.Equal(r, f温度.ListView1.Items(i).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray())
        Return r
    End Function

    ''' <summary>Every list holds n records numbered 1..n, and both counts say n.</summary>
    Private Shared Sub Counts(ByVal f As frm温度データ入力, ByVal n As Integer)
        ' For n = 4 the expected texts are 1, 2, 3, 4 in order, so records must be renumbered
        ' after an insert or delete, and all five lists must have the same length.
        For Each lv In {f.ListView1, f温度.ListView1, f温度.LV到着座標, f温度.LV敷均座標, f温度.LV転圧座標}
            Assert.Equal(Enumerable.Range(1, n).Select(Function(k) CStr(k)), lv.Items.Cast(Of ListViewItem)().Select(Function(it) it.Text))
        Next
        ' Only the last coordinate row's width is checked; n = 0 would make Items(-1) throw.
        Assert.Equal(61, f温度.LV転圧座標.Items(n - 1).SubItems.Count)
        Assert.Equal(CStr(n), f.L図面数.Text)
        Assert.Equal(CStr(n), f温度.LV基本.Items(0).SubItems(1).Text)
    End Sub

    <Fact>
    Sub DataEntryMenuOpensTheFormForTheActiveSheet()
        ' Closing the first form and reopening through データ入力 checks that a new instance is made,
        ' loaded with the sample sheet's record 1, and that the toolbar is hidden only while the
        ' form is open.
        OnNewSheet(Sub(ui, f)
                       f.閉じる.PerformClick()
                       Assert.True(fMain.Toolbar図番1.Visible)
                       fMain.データ入力1.PerformClick()
                       Dim g = Application.OpenForms.OfType(Of frm温度データ入力)().Single()
                       Assert.NotSame(f, g)
                       Assert.Equal("（見本ファイル）", g.TextBox1.Text)
                       Assert.Equal("1", g.TB番号.Text)
                       Assert.False(fMain.Toolbar図番1.Visible)
                   End Sub)
    End Sub

    <Fact>
    Sub SelectingARecordFillsTheBoxes_EnterWritesHeaderAndTarget()
        OnNewSheet(Sub(ui, f)
                       Assert.Equal(1, f.ListView1.Items.Count)
                       Assert.Equal("表層工", f.TextBox3.Text)
                       ' Blanking TextBox3 before the click shows that selecting a row reloads the
                       ' boxes from it; the three Enter calls then land in columns 2, 15 and 256.
                       f.TextBox3.Text = ""
                       f.ListView1.Items(0).Selected = True
                       Raise(f.ListView1, "OnClick", EventArgs.Empty)
                       Assert.Equal("表層工", f.TextBox3.Text)
                       Assert.Equal("160", f.TextBox10.Text)
                       Enter(f.TextBox2, "○○工区")
                       Enter(f.TextBox15, "125")
                       Enter(f.TB到着温度, "165")
                       Dim r = Row(f, 0)
                       Assert.Equal({"○○工区", "125", "165"}, {r(2), r(15), r(256)})
                       Assert.Equal("165", f.Lb到着温度.Text)
                       ' With no record selected, a click on the list and Enter in a target box throw nothing.
                       f.ListView1.SelectedItems.Clear()
                       Raise(f.ListView1, "OnClick", EventArgs.Empty)
                       Enter(f.TB到着温度, "170")
                   End Sub)
    End Sub

    <Fact>
    Sub TemperatureWithEnterLandsInTheListsAndCoordinates_WrongValueIsRefused()
        OnNewSheet(Sub(ui, f)
                       Enter(f.到着TBox1, "160")
                       Assert.Equal("470", f温度.LV到着座標.Items(0).SubItems(1).Text)
                       Enter(f.敷均TBox1, "95")
                       Enter(f.転圧TBox1, "abc")
                       Enter(f.到着TBox13, "150a")
                       Dim r = Row(f, 0)
                       ' Columns 16 to 19 are checked together after all four entries; each box
                       ' tested is empty after Enter whether its value was kept or refused, and
                       ' ui.Boxes must hold the refusal's caption and text joined by a bar.
                       Assert.Equal({"1", "160", "144", "136"}, r.Skip(16).Take(4))
                       Assert.Equal("", f.敷均TBox1.Text & f.転圧TBox1.Text & f.到着TBox13.Text)
                       Assert.Contains("ＨＳ舗装温度管理|入力にミスがあります。再入力してください !", ui.Boxes)
                   End Sub)
    End Sub

    <Fact>
    Sub AddAppendsRecordsOfEachKind()
        OnNewSheet(Sub(ui, f)
                       ' Clicked in the order 3, 2, 1, the kinds land as rows 1, 2 and 3: kinds 3
                       ' and 2 copy the current record's names, kind 1 starts as （新規） with blanks,
                       ' and each writes its label in its own column, 256, 258 or 257.
                       f.TB新規追加3.PerformClick()
                       f.TB新規追加2.PerformClick()
                       f.TB新規追加1.PerformClick()
                       Counts(f, 4)
                       Assert.Equal("4", f.TB番号.Text)
                       Dim r3 = Row(f, 1), r2 = Row(f, 2), r1 = Row(f, 3)
                       Assert.Equal({"（見本ファイル）", "表層工", "160", "130", "", "到　着　温　度"}, {r3(1), r3(3), r3(10), r3(15), r3(17), r3(256)})
                       Assert.Equal({"（見本ファイル）", "表層工", "", "転　圧　温　度"}, {r2(1), r2(3), r2(10), r2(258)})
                       Assert.Equal({"（新規）", "", "", "敷　均　温　度"}, {r1(1), r1(3), r1(10), r1(257)})
                   End Sub)
    End Sub

    <Fact>
    Sub InsertPutsRecordsOfEachKindAboveTheSelectedOne()
        OnNewSheet(Sub(ui, f)
                       ' Each insert goes in at the selected row and pushes the earlier ones down,
                       ' so after 3, 2, 1 the rows run sample, kind 1, kind 2, kind 3, then the
                       ' renamed 第２ record, and TB番号 stays 2.
                       f.TB新規追加3.PerformClick()
                       Enter(f.TextBox1, "第２")
                       f.TB１行挿入3.PerformClick()
                       f.TB１行挿入2.PerformClick()
                       f.TB１行挿入1.PerformClick()
                       Counts(f, 5)
                       Assert.Equal("2", f.TB番号.Text)
                       Dim r1 = Row(f, 1), r2 = Row(f, 2), r3 = Row(f, 3)
                       Assert.Equal({"（新規）", "", "", "到　着　温　度"}, {r1(1), r1(3), r1(10), r1(256)})
                       Assert.Equal({"第２", "表層工", "", "転　圧　温　度"}, {r2(1), r2(3), r2(10), r2(258)})
                       Assert.Equal({"第２", "表層工", "160", "130", ""}, {r3(1), r3(3), r3(10), r3(15), r3(17)})
                       Assert.Equal("第２", Row(f, 4)(1))
                       ' Columns 256 onward of the two copied kinds must match the record they
                       ' were inserted above.
                       Assert.All({r2, r3}, Sub(r) Assert.Equal(Row(f, 4).Skip(256), r.Skip(256)))
                       ' With no record selected, inserting asks for one and inserts nothing.
                       f.ListView1.SelectedItems.Clear()
                       f.TB１行挿入1.PerformClick()
                       f.TB１行挿入3.PerformClick()
                       Counts(f, 5)
                       Assert.Contains("HS舗装温度管理|挿入する行（測点）を指定してください !", ui.Boxes)
                   End Sub)
    End Sub

    <Fact>
    Sub DeleteLeavesConsistentCountsAndASheetThatSaves()
        OnNewSheet(Sub(ui, f)
                       ui.AnswerBox("確認", DialogResult.Yes)
                       f.TB新規追加1.PerformClick()
                       f.TB１行削除.PerformClick()
                       Counts(f, 1)
                       Assert.Equal("（見本ファイル）", f.TextBox1.Text)
                       ' Label11 gives the save path without extension, as the .hsn appended to
                       ' read it shows; the file is deleted before the asserts, so a failure still
                       ' removes it.
                       Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "entry-delete")
                       f温度.Label11.Text = path
                       fMain.上書保存1.PerformClick()
                       Dim lines = IO.File.ReadAllLines(path & ".hsn")
                       IO.File.Delete(path & ".hsn")
                       Assert.Equal(5, lines.Length)
                       Assert.StartsWith("""1"",", lines(0))
                   End Sub)
    End Sub

    <Fact>
    Sub MoveSwitchPageAndCloseUpdateTheMainWindow()
        OnNewSheet(Sub(ui, f)
                       f.TB新規追加1.PerformClick()
                       ' Going back from the added record 2 to record 1 shows the sample's 157;
                       ' switching to 管理図 2 then empties that box, and TB次へ returns to record 2 so
                       ' the main window shows its names after Close.
                       f.TB前へ.PerformClick()
                       Assert.Equal({"（見本ファイル）", "157"}, {f.TextBox1.Text, f.到着TBox1.Text})
                       f.RB管理図2.PerformClick()
                       Assert.Equal("2", f温度.LV基本.Items(0).SubItems(3).Text)
                       Assert.True(fMain.Radio管理図2.Checked)
                       Assert.Equal("", f.到着TBox1.Text)
                       f.TB次へ.PerformClick()
                       f.Close()
                       Assert.True(fMain.Toolbar図番1.Visible)
                       ' The main window shows the current (added) record's names, not the first's.
                       Assert.Equal({"2", "2", "（新規）"}, {fMain.TB番号1.Text, fMain.L図面数1.Text, fMain.TB工事名1.Text})
                   End Sub)
    End Sub
End Class
