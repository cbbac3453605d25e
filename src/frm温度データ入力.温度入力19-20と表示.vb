' Takes keyboard entry for chart columns 19 and 20 of a 20-column asphalt temperature chart page,
' and draws that chart on Panel1 with arrival, spreading and compaction series. On Enter, a text
' box checks that its value is between 100 and 190, turns it into a plot y coordinate in one of
' f温度's coordinate lists, and writes the column number and the raw text into ListView1 on this
' form and on f温度. It then forces Panel1 to repaint. The page number Pn (1 to 3) is stored as text
' in f温度.LV基本 row 0, column 3, and selects which 20 of 60 columns are in use; the shared fields a,
' Pn, H and M are recomputed from it at the start of each handler. The radio buttons set the page,
' and finishing the compaction entry of column 20 moves to the next page. The navigation buttons
' move the 1-based record number in TB番号, and closing copies the current drawing number and names
' back to fMain.
Partial Public Class frm温度データ入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Record number of the chart being painted, 1-based, reloaded from f温度.LV基本 at the start of
    ''' every Panel1_Paint.
    ''' </summary>
    Dim 図面No As Integer

    ''' <summary>
    ''' Pens and fonts are built once in New and reused on every paint instead of being created for
    ''' each call.
    ''' </summary>
    Dim 黒線1, 赤線1, 青線1, 鼠線1, 鼠線05, 緑線1 As Pen
    Dim ﾌｫﾝﾄ14MSPG, ﾌｫﾝﾄ10MSPG, ﾌｫﾝﾄ10MSPM, ﾌｫﾝﾄ6MSPG As Font
    ''' <summary>
    ''' Gray half-width pen like 鼠線05; Panel1_Paint switches it to a dash style before drawing the
    ''' column centre lines.
    ''' </summary>
    Dim 鼠線05Dot As Pen

    ''' <summary>
    ''' InitializeComponent has to run before any control is touched; the drawing tools are created
    ''' after it and kept for the form's lifetime.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        黒線1 = New Pen(Color.Black, 1) : 赤線1 = New Pen(Color.Red, 1) : 青線1 = New Pen(Color.Blue, 1)
        鼠線1 = New Pen(Color.Gray, 1) : 鼠線05 = New Pen(Color.Gray, 0.5) : 緑線1 = New Pen(Color.Green, 1)
        ﾌｫﾝﾄ14MSPG = New Font("ＭＳ Ｐゴシック", 14) : ﾌｫﾝﾄ10MSPG = New Font("ＭＳ Ｐゴシック", 10)
        ﾌｫﾝﾄ10MSPM = New Font("ＭＳ Ｐ明朝", 10) : ﾌｫﾝﾄ6MSPG = New Font("ＭＳ Ｐゴシック", 6)
        鼠線05Dot = New Pen(Color.Gray, 0.5)
    End Sub

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses of the RB管理図 handlers bind; they choose chart
    ''' page 1, 2 or 3.
    ''' </summary>
    Friend WithEvents RB管理図3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB管理図2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB管理図1 As System.Windows.Forms.RadioButton
    Public WithEvents 閉じる As System.Windows.Forms.Button

#Region " 単独ページ入力 "
    '--------------------------------------------------------------
    ' Panel1  キー入力 舗装温度表示追加
    '--------------------------------------------------------------
    Private Sub 転圧TBox19_KeyPress(sender As Object, e As KeyPressEventArgs) Handles 転圧TBox19.KeyPress
        ' a is the 0-based row of the current record. H shifts the coordinate lists by 20 columns
        ' per page, and M shifts ListView1 by 80, which is four text columns per chart column; for
        ' Pn = 2, H = 20 and M = 80. Failures in these four lines come before On Error and do not
        ' reach L1.
        a = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)   '  Pn = 1 のとき 1 ～ 20
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)

        ' From here any conversion failure, such as letters in the box, jumps to L1.
        On Error GoTo L1
        ' Only Enter stores anything; other keys fall through to the repaint below.
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' An empty box stores 0 as the coordinate, which Panel1_Paint treats as no point; the
            ' column label is cleared only when all three boxes of column 19 are empty.
            If 転圧TBox19.Text = "" Then
                f温度.LV転圧座標.Items(a).SubItems(19 + H).Text = 0
                If 到着TBox19.Text = "" And 敷均TBox19.Text = "" And 転圧TBox19.Text = "" Then
                    Lbl19.Text = ""
                End If
            Else
                ' Text is compared with numbers by implicit conversion; zero, negative values and
                ' anything outside 100 to 190 go to L1.
                If 転圧TBox19.Text > 0 Then
                    If 転圧TBox19.Text < 100 Or 転圧TBox19.Text > 190 Then
                        GoTo L1
                    End If
                    ' Lbl19 holds the absolute chart column, 19 on page 1 and 39 on page 2.
                    Lbl19.Text = (19 + H)
                    ' Maps temperature to a design-unit y: 190 gives 380, the top edge of the
                    ' frame, and each degree lower adds 3; for 150, 380 + 40 × 3 = 500.
                    f温度.LV転圧座標.Items(a).SubItems(19 + H).Text = 380 + (190 - CDbl(転圧TBox19.Text)) * 3
                Else
                    GoTo L1
                End If
            End If
            '        管理項目１１つメ以降は管理データを入力する（管理項目最大６０×３’ 管理図）
            ListView1.SelectedItems(0).SubItems(88 + M).Text = Lbl19.Text
            ' Chart column k keeps its label in ListView1 column 16 + 4(k − 1) and its arrival,
            ' spreading and compaction values in the next three, so column 19 uses 88 and 91, plus
            ' M. The same values go to the selected row here and to row a of f温度.
            ListView1.SelectedItems(0).SubItems(91 + M).Text = 転圧TBox19.Text
            f温度.ListView1.Items(a).SubItems(88 + M).Text = Lbl19.Text
            f温度.ListView1.Items(a).SubItems(91 + M).Text = 転圧TBox19.Text
            到着TBox20.Focus()
        End If

        ' Hiding and reshowing Panel1 makes it repaint with the new point; this runs after every
        ' key, not only Enter.
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub

L1:
        ' Reached on any rejected or unconvertible value; the box is emptied and refocused so the
        ' same field is typed again.
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox19.Text = ""
        転圧TBox19.Focus()
    End Sub
    '--------------------------------------------------------------
    Private Sub 到着TBox20_KeyPress(sender As Object, e As KeyPressEventArgs) Handles 到着TBox20.KeyPress
        ' a, Pn, H and M are recomputed on each key because a radio button may have changed the
        ' page since the last entry.
        a = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)   '  Pn = 1 のとき 1 ～ 20
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then
            If 到着TBox20.Text = "" Then
                f温度.LV到着座標.Items(a).SubItems(20 + H).Text = 0
                ' The label of column 20 is cleared only when its arrival, spreading and
                ' compaction boxes are all empty.
                If 到着TBox20.Text = "" And 敷均TBox20.Text = "" And 転圧TBox20.Text = "" Then
                    Lbl20.Text = ""
                End If
            Else
                If 到着TBox20.Text > 0 Then
                    If 到着TBox20.Text < 100 Or 到着TBox20.Text > 190 Then
                        GoTo L1
                    End If
                    Lbl20.Text = (20 + H)
                    ' Same mapping as column 19; for 120 degrees, 380 + 70 × 3 = 590.
                    f温度.LV到着座標.Items(a).SubItems(20 + H).Text = 380 + (190 - CDbl(到着TBox20.Text)) * 3
                Else
                    GoTo L1
                End If
            End If
            '        管理項目１１つメ以降は管理データを入力する（管理項目最大６０×３’ 管理図）
            ListView1.SelectedItems(0).SubItems(92 + M).Text = Lbl20.Text
            ' Column 20 uses ListView1 column 92 for its label and 93, 94 and 95 for arrival,
            ' spreading and compaction, each plus M.
            ListView1.SelectedItems(0).SubItems(93 + M).Text = 到着TBox20.Text
            f温度.ListView1.Items(a).SubItems(92 + M).Text = Lbl20.Text
            f温度.ListView1.Items(a).SubItems(93 + M).Text = 到着TBox20.Text
            敷均TBox20.Focus()
        End If

        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub

L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox20.Text = ""
        到着TBox20.Focus()
    End Sub
    '--------------------------------------------------------------
    Private Sub 敷均TBox20_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles 敷均TBox20.KeyPress
        ' Spreading temperature for column 20 goes to LV敷均座標 and to ListView1 column 94 + M; focus
        ' then moves on to compaction.
        a = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)   '  Pn = 1 のとき 1 ～ 20
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then
            If 敷均TBox20.Text = "" Then
                f温度.LV敷均座標.Items(a).SubItems(20 + H).Text = 0
                If 到着TBox20.Text = "" And 敷均TBox20.Text = "" And 転圧TBox20.Text = "" Then
                    Lbl20.Text = ""
                End If
            Else
                If 敷均TBox20.Text > 0 Then
                    If 敷均TBox20.Text < 100 Or 敷均TBox20.Text > 190 Then
                        GoTo L1
                    End If
                    Lbl20.Text = (20 + H)
                    f温度.LV敷均座標.Items(a).SubItems(20 + H).Text = 380 + (190 - CDbl(敷均TBox20.Text)) * 3
                Else
                    GoTo L1
                End If
            End If
            '        管理項目１１から２０は M/T をカウントする（管理項目６０×３’ 管理図）
            ListView1.SelectedItems(0).SubItems(92 + M).Text = Lbl20.Text
            ListView1.SelectedItems(0).SubItems(94 + M).Text = 敷均TBox20.Text
            f温度.ListView1.Items(a).SubItems(92 + M).Text = Lbl20.Text
            f温度.ListView1.Items(a).SubItems(94 + M).Text = 敷均TBox20.Text
            転圧TBox20.Focus()
        End If

        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub

L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox20.Text = ""
        敷均TBox20.Focus()
    End Sub
    '--------------------------------------------------------------
    Private Sub 転圧TBox20_KeyPress(sender As Object, e As KeyPressEventArgs) Handles 転圧TBox20.KeyPress
        ' Compaction temperature for column 20 goes to LV転圧座標 and to ListView1 column 95 + M; this
        ' is the last box of the page.
        a = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)   '  Pn = 1 のとき 1 ～ 20
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then
            If 転圧TBox20.Text = "" Then
                f温度.LV転圧座標.Items(a).SubItems(20 + H).Text = 0
                If 到着TBox20.Text = "" And 敷均TBox20.Text = "" And 転圧TBox20.Text = "" Then
                    Lbl20.Text = ""
                End If
            Else
                If 転圧TBox20.Text > 0 Then
                    If 転圧TBox20.Text < 100 Or 転圧TBox20.Text > 190 Then
                        GoTo L1
                    End If
                    Lbl20.Text = (20 + H)
                    f温度.LV転圧座標.Items(a).SubItems(20 + H).Text = 380 + (190 - CDbl(転圧TBox20.Text)) * 3
                Else
                    GoTo L1
                End If
            End If
            '        管理項目１１から２０は M/T をカウントする（管理項目６０×３’ 管理図）
            ListView1.SelectedItems(0).SubItems(92 + M).Text = Lbl20.Text
            ListView1.SelectedItems(0).SubItems(95 + M).Text = 転圧TBox20.Text
            f温度.ListView1.Items(a).SubItems(92 + M).Text = Lbl20.Text
            f温度.ListView1.Items(a).SubItems(95 + M).Text = 転圧TBox20.Text
            ' Finishing the page moves to the next one: 1 to 2, 2 to 3, and anything else back to
            ' 1. The CheckedChanged handlers then rewrite Pn and redraw both panels, so no panel
            ' toggle is needed here.
            If Pn = 1 Then
                ' Those handlers do not test Checked, so each button whose state changes writes
                ' its own page number, and the value left in LV基本 is the one written last.
                RB管理図1.Checked = False
                RB管理図2.Checked = True
                RB管理図3.Checked = False
            ElseIf Pn = 2 Then
                RB管理図1.Checked = False
                RB管理図2.Checked = False
                RB管理図3.Checked = True
            Else
                RB管理図1.Checked = True
                RB管理図2.Checked = False
                RB管理図3.Checked = False
            End If
            到着TBox1.Focus()
        End If
        ' Keeps the normal path out of the L1 error block.
        Exit Sub

L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox20.Text = ""
        転圧TBox20.Focus()
    End Sub

#End Region

#Region " Panel1 "
    '--------------------------------------------------------------
    ' 図面パネル
    '--------------------------------------------------------------
    Private Sub Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

        図面No = CInt(f温度.LV基本.Items(0).SubItems(2).Text)
        ' 図面No selects the record row and Pn the page; j runs over the absolute columns H to H +
        ' 19, which are drawn at local positions j − H.
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)   '  Pn = 1 のとき 1 ～ 20
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        鼠線05Dot.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Dim prevY, n, j, y, Xa, Ya As Integer
        Const 横倍率 As Single = 0.7751938
        Const 縦倍率 As Single = 0.8333333
        Dim 中央揃え As New StringFormat()
        中央揃え.Alignment = StringAlignment.Center
        ' Everything below is written in design units and scaled to the panel by 横倍率 and 縦倍率.
        e.Graphics.ScaleTransform(横倍率, 縦倍率)
        ' Xa and Ya move the design frame, whose corner is at (230, 380), to (40, 10), leaving
        ' space on the left for the temperature scale.
        Xa = 190
        Ya = 370
        ' 外枠 
        e.Graphics.DrawRectangle(黒線1, 230 - Xa, 380 - Ya, 800, 240)

        'ラベル 横 
        For n = 0 To 6
            ' Seven black lines, 30 units apart, split the 240-unit height into eight 10-degree
            ' bands, which matches 3 units per degree.
            e.Graphics.DrawLine(黒線1, 230 - Xa, 410 - Ya + n * 30, 1030 - Xa, 410 - Ya + n * 30)
        Next n
        ' 縦
        For n = 0 To 38
            ' Thin gray lines every 6 units mark 2-degree steps from 386 to 614.
            e.Graphics.DrawLine(鼠線05, 230 - Xa, 386 - Ya + n * 6, 1030 - Xa, 386 - Ya + n * 6)
        Next n
        ' 実線
        For n = 0 To 18
            ' Solid lines at 270 + 40n are the borders between the 20 columns, each 40 units wide.
            e.Graphics.DrawLine(鼠線1, 270 - Xa + n * 40, 380 - Ya, 270 - Xa + n * 40, 620 - Ya)
        Next n
        ' 破線
        For n = 0 To 19
            ' Dashed lines at 250 + 40n are the column centres where points are plotted, each with
            ' a short black tick at the bottom edge.
            e.Graphics.DrawLine(鼠線05Dot, 250 - Xa + n * 40, 380 - Ya, 250 - Xa + n * 40, 620 - Ya)
            e.Graphics.DrawLine(黒線1, 250 - Xa + n * 40, 616 - Ya, 250 - Xa + n * 40, 620 - Ya)
        Next n
        ' Resetting and reapplying the same scale leaves the transform unchanged for the text that
        ' follows.
        e.Graphics.ResetTransform()
        e.Graphics.ScaleTransform(横倍率, 縦倍率)

        ' 温度目盛
        With e.Graphics
            ' Scale labels step 30 units per 10 degrees so they line up with the black lines, from
            ' 190 at the top edge to 110 at the bottom.
            .DrawString("190", ﾌｫﾝﾄ10MSPG, Brushes.Black, 205 - Xa, 375 - Ya)
            .DrawString("180", ﾌｫﾝﾄ10MSPG, Brushes.Black, 205 - Xa, 405 - Ya)
            .DrawString("170", ﾌｫﾝﾄ10MSPG, Brushes.Black, 205 - Xa, 435 - Ya)
            .DrawString("160", ﾌｫﾝﾄ10MSPG, Brushes.Black, 205 - Xa, 465 - Ya)
            .DrawString("150", ﾌｫﾝﾄ10MSPG, Brushes.Black, 205 - Xa, 495 - Ya)
            .DrawString("140", ﾌｫﾝﾄ10MSPG, Brushes.Black, 205 - Xa, 525 - Ya)
            .DrawString("130", ﾌｫﾝﾄ10MSPG, Brushes.Black, 205 - Xa, 555 - Ya)
            .DrawString("120", ﾌｫﾝﾄ10MSPG, Brushes.Black, 205 - Xa, 585 - Ya)
            .DrawString("110", ﾌｫﾝﾄ10MSPG, Brushes.Black, 205 - Xa, 615 - Ya)
            .DrawString("温", ﾌｫﾝﾄ14MSPG, Brushes.Black, 160 - Xa, 440 - Ya, 中央揃え)
            .DrawString("度", ﾌｫﾝﾄ14MSPG, Brushes.Black, 160 - Xa, 500 - Ya, 中央揃え)
            .DrawString("（℃）", ﾌｫﾝﾄ14MSPG, Brushes.Black, 160 - Xa, 560 - Ya, 中央揃え)

            ' The legend above the frame shows each marker between two short strokes in its series
            ' colour, matching what is plotted below.
            .DrawString("到着温度", ﾌｫﾝﾄ10MSPM, Brushes.Black, 475 - Xa, 350 - Ya)
            .DrawString("□", ﾌｫﾝﾄ6MSPG, Brushes.Red, 450 - Xa, 350 - Ya, 中央揃え)
            .DrawLine(赤線1, 430 - Xa, 354 - Ya, 447 - Xa, 354 - Ya)
            .DrawLine(赤線1, 453 - Xa, 354 - Ya, 470 - Xa, 354 - Ya)
            .DrawString("敷均温度", ﾌｫﾝﾄ10MSPM, Brushes.Black, 595 - Xa, 350 - Ya)
            .DrawString("▲", ﾌｫﾝﾄ6MSPG, Brushes.Blue, 570 - Xa, 350 - Ya, 中央揃え)
            .DrawLine(青線1, 550 - Xa, 354 - Ya, 567 - Xa, 354 - Ya)
            .DrawLine(青線1, 573 - Xa, 354 - Ya, 590 - Xa, 354 - Ya)
            .DrawString("転圧温度", ﾌｫﾝﾄ10MSPM, Brushes.Black, 715 - Xa, 350 - Ya)
            .DrawString("○", ﾌｫﾝﾄ6MSPG, Brushes.Green, 690 - Xa, 350 - Ya, 中央揃え)
            .DrawLine(緑線1, 670 - Xa, 354 - Ya, 687 - Xa, 354 - Ya)
            .DrawLine(緑線1, 693 - Xa, 354 - Ya, 710 - Xa, 354 - Ya)
        End With

        ' 図番
        For j = H To 19 + H
            ' Reads each column's label from ListView1 column 16 + 4j of record 図面No; with Pn = 1
            ' and j = 0 that is column 16, centred at x = 60.
            e.Graphics.DrawString(f温度.ListView1.Items(図面No - 1).SubItems(16 + j * 4).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 250 - Xa + 40 * (j - H), 625 - Ya, 中央揃え)
        Next j

        '赤を含めた表示

        '到着温度を入力した時の処理　開始
        For j = H To 19 + H
            ' Coordinates are kept as text and converted when assigned to the Integer y;
            ' coordinate column j + 1 belongs to absolute chart column j + 1.
            y = f温度.LV到着座標.Items(図面No - 1).SubItems(j + 1).Text     '到着温度
            ' Zero means no entry; otherwise the marker is drawn 4 units higher so the small glyph
            ' centres on the point.
            If y <> 0 Then
                ' 到着温度の時の□の位置変更
                e.Graphics.DrawString("□", ﾌｫﾝﾄ6MSPG, Brushes.Red, 250 - Xa + 40 * (j - H), y - 4 - Ya, 中央揃え)
            End If

            '起点となる１行目
            If j <> H Then
                '　終点となる１行目
                prevY = f温度.LV到着座標.Items(図面No - 1).SubItems(j).Text

                '実線結ぶ
                If y <> 0 And prevY <> 0 Then
                    ' A segment joins the previous column to this one only when both have values,
                    ' so an empty column breaks the line. The j <> H test skips the page's first
                    ' column, which has nothing before it on this page.
                    e.Graphics.DrawLine(赤線1, 250 - Xa + 40 * (j - (1 + H)), prevY - Ya, 250 - Xa + 40 * (j - H), y - Ya)
                End If
            End If

        Next j
        '敷均温度を入力した時の処理　開始
        For j = H To 19 + H
            ' Spreading temperatures follow the same rules, drawn in blue with ▲.
            y = f温度.LV敷均座標.Items(図面No - 1).SubItems(j + 1).Text     '敷均温度
            If y <> 0 Then
                ' 敷均温度の時の▲の位置変更
                e.Graphics.DrawString("▲", ﾌｫﾝﾄ6MSPG, Brushes.Blue, 250 - Xa + 40 * (j - H), y - 4 - Ya, 中央揃え)
            End If

            '起点となる１行目
            If j <> H Then
                '　終点となる１行目
                prevY = f温度.LV敷均座標.Items(図面No - 1).SubItems(j).Text

                '実線結ぶ
                If y <> 0 And prevY <> 0 Then
                    e.Graphics.DrawLine(青線1, 250 - Xa + 40 * (j - (1 + H)), prevY - Ya, 250 - Xa + 40 * (j - H), y - Ya)
                End If
            End If
        Next j

        '転圧温度を入力した時の処理　開始
        For j = H To 19 + H
            ' Compaction temperatures follow the same rules, drawn in green with ○.
            y = f温度.LV転圧座標.Items(図面No - 1).SubItems(j + 1).Text     '転圧温度
            If y <> 0 Then
                ' 転圧温度の時の○の位置変更
                e.Graphics.DrawString("○", ﾌｫﾝﾄ6MSPG, Brushes.Green, 250 - Xa + 40 * (j - H), y - 4 - Ya, 中央揃え)
            End If

            '起点となる１行目
            If j <> H Then
                '　終点となる１行目
                prevY = f温度.LV転圧座標.Items(図面No - 1).SubItems(j).Text

                '実線結ぶ
                If y <> 0 And prevY <> 0 Then
                    e.Graphics.DrawLine(緑線1, 250 - Xa + 40 * (j - (1 + H)), prevY - Ya, 250 - Xa + 40 * (j - H), y - Ya)
                End If
            End If

        Next j
        ' Leaves the Graphics with the same scale the paint started with.
        e.Graphics.ResetTransform()
        e.Graphics.ScaleTransform(横倍率, 縦倍率)
    End Sub
#End Region

#Region " 表示関連処理 "
    '--------------------------------------------------------------
    '　データグリッド上下キー最前・最終トリガー処理　レコード番号の更新
    '--------------------------------------------------------------
    Private Sub TB最前へ_Click(sender As Object, e As System.EventArgs) Handles TB最前へ.Click
        ' Any error, such as a non-numeric record number or a missing row, ends the handler
        ' silently at L0.
        On Error GoTo L0
        ' TB番号 holds the 1-based record number as text, so this test is a string comparison with
        ' "1".
        If TB番号.Text = "1" Then
            MessageBox.Show("最前のページです", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            TB番号.Text = 1
            ' The row is selected first, and ListView1_Click is then run as if that row had been
            ' clicked.
            ListView1.Items(CInt(TB番号.Text) - 1).Selected = True
            ListView1_Click(ListView1, New EventArgs())
        End If

L0:
    End Sub
    '--------------------------------------------------------------
    '　データグリッド上キー処理　レコード番号の更新
    '--------------------------------------------------------------
    Private Sub TB前へ_Click(sender As Object, e As System.EventArgs) Handles TB前へ.Click
        On Error GoTo L0
        If TB番号.Text = "1" Then
            MessageBox.Show("最前のページです", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' Steps back one record; the number is converted back to text when assigned.
            TB番号.Text = CInt(TB番号.Text) - 1
            ListView1.Items(CInt(TB番号.Text) - 1).Selected = True
            ListView1_Click(ListView1, New EventArgs())
        End If
L0:
    End Sub
    '--------------------------------------------------------------
    '　データグリッド下キー処理　レコード番号の更新
    '--------------------------------------------------------------
    Private Sub TB次へ_Click(sender As Object, e As System.EventArgs) Handles TB次へ.Click
        On Error GoTo L0
        ' L図面数 holds the record count, so the last record is reached when the two numbers match.
        If CInt(TB番号.Text) = CInt(L図面数.Text) Then
            MessageBox.Show("最終のページです", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            TB番号.Text = CInt(TB番号.Text) + 1
            ListView1.Items(CInt(TB番号.Text) - 1).Selected = True
            ListView1_Click(ListView1, New EventArgs())
        End If

L0:
    End Sub
    '--------------------------------------------------------------
    '　データグリッド下キー処理　レコード番号の更新
    '--------------------------------------------------------------
    Private Sub TB最終へ_Click(sender As Object, e As System.EventArgs) Handles TB最終へ.Click
        On Error GoTo L0
        Dim i As Integer
        ' Jumps straight to the last record, using the count as its 1-based number.
        i = CInt(L図面数.Text)
        If CInt(TB番号.Text) = i Then
            MessageBox.Show("最終のページです", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            TB番号.Text = i
            ListView1.Items(CInt(TB番号.Text) - 1).Selected = True
            ListView1_Click(ListView1, New EventArgs())
        End If
L0:
    End Sub

    '-------------------------------------------------------------
    ' 「閉じる」ボタン
    '--------------------------------------------------------------
    Private Sub frm温度データ入力_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Restores the main window's drawing toolbar and chart selector, which stay in use after
        ' this form closes.
        fMain.Toolbar図番1.Visible = True
        fMain.GBox管理図.Visible = True
        ' Copies the current drawing number, drawing count and that record's two project names back
        ' to the main window, as 閉じる_Click does.
        fMain.TB番号1.Text = f温度.LV基本.Items(0).SubItems(2).Text
        fMain.L図面数1.Text = f温度.LV基本.Items(0).SubItems(1).Text
        fMain.TB工事名1.Text = f温度.ListView1.Items(CInt(fMain.TB番号1.Text) - 1).SubItems(1).Text
        fMain.TB工事名2.Text = f温度.ListView1.Items(CInt(fMain.TB番号1.Text) - 1).SubItems(2).Text ' AA, BBではなくあえて住所、工事場所に変えた

        ' Toggling f温度.Panel1 makes the main chart repaint with the values entered here.
        f温度.Panel1.Visible = False
        f温度.Panel1.Visible = True
    End Sub
    '--------------------------------------------------------------
    Private Sub TB閉じる_Click(sender As Object, e As System.EventArgs) Handles TB閉じる.Click
        閉じる_Click(閉じる, New EventArgs())
    End Sub
    '--------------------------------------------------------------
    Private Sub 閉じる_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 閉じる.MouseEnter
        ' Highlights the close button while the pointer is over it; MouseLeave restores the plain
        ' colour.
        Me.閉じる.BackColor = Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub 閉じる_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 閉じる.MouseLeave
        Me.閉じる.BackColor = Color.FromArgb(240, 240, 240)
    End Sub
    '--------------------------------------------------------------
    Private Sub 閉じる_Click(sender As Object, e As EventArgs) Handles 閉じる.Click
        ' Same copy-back as the Closing handler; Me.Close then raises Closing, which does it once
        ' more.
        fMain.Toolbar図番1.Visible = True
        fMain.GBox管理図.Visible = True
        fMain.TB番号1.Text = f温度.LV基本.Items(0).SubItems(2).Text
        fMain.L図面数1.Text = f温度.LV基本.Items(0).SubItems(1).Text
        fMain.TB工事名1.Text = f温度.ListView1.Items(CInt(fMain.TB番号1.Text) - 1).SubItems(1).Text
        fMain.TB工事名2.Text = f温度.ListView1.Items(CInt(fMain.TB番号1.Text) - 1).SubItems(2).Text ' AA, BBではなくあえて住所、工事場所に変えた

        f温度.Panel1.Visible = False
        f温度.Panel1.Visible = True

        Me.Close()

    End Sub
#End Region

    ''' <summary>
    ''' Writes page 1 into LV基本 without testing Checked, so it also runs when this button is
    ''' unchecked; any error ends the handler silently.
    ''' </summary>
    Private Sub RB管理図1_CheckedChanged(sender As Object, e As EventArgs) Handles RB管理図1.CheckedChanged
        On Error GoTo L0
        'ダンプトラック
        f温度.LV基本.Items(0).SubItems(3).Text = 1

        ' Reruns ListView1_Click with the new page stored, then colours and titles the group box
        ' for trucks 1 to 20.
        ListView1_Click(Me.ListView1, New EventArgs())
        GroupBox1.BackColor = System.Drawing.Color.DodgerBlue
        GroupBox1.Text = "アスファルト温度管理図（１）　ダンプトラック　1台目～２０台目"
        到着TBox1.Focus()

        ' Keeps the main window's page selector in step with this form.
        fMain.Radio管理図1.Checked = True
        fMain.Radio管理図2.Checked = False
        fMain.Radio管理図3.Checked = False

        ' Repaints both this form's chart and f温度's chart for the new page.
        Panel1.Visible = False
        Panel1.Visible = True
        f温度.Panel1.Visible = False
        f温度.Panel1.Visible = True

        Exit Sub
L0:
    End Sub

    ''' <summary>
    ''' Page 2 covers absolute columns 21 to 40, so the entry handlers use H = 20 and M = 80.
    ''' </summary>
    Private Sub RB管理図2_CheckedChanged(sender As Object, e As EventArgs) Handles RB管理図2.CheckedChanged
        On Error GoTo L0
        f温度.LV基本.Items(0).SubItems(3).Text = 2

        ListView1_Click(Me.ListView1, New EventArgs())
        GroupBox1.BackColor = System.Drawing.Color.SlateBlue
        GroupBox1.Text = "アスファルト温度管理図（２）　ダンプトラック　２1台目～４０台目"
        到着TBox1.Focus()

        fMain.Radio管理図1.Checked = False
        fMain.Radio管理図2.Checked = True
        fMain.Radio管理図3.Checked = False

        Panel1.Visible = False
        Panel1.Visible = True

        f温度.Panel1.Visible = False
        f温度.Panel1.Visible = True
        Exit Sub
L0:
    End Sub

    ''' <summary>
    ''' Page 3 covers absolute columns 41 to 60, so the entry handlers use H = 40 and M = 160.
    ''' </summary>
    Private Sub RB管理図3_CheckedChanged(sender As Object, e As EventArgs) Handles RB管理図3.CheckedChanged
        On Error GoTo L0
        f温度.LV基本.Items(0).SubItems(3).Text = 3

        ListView1_Click(Me.ListView1, New EventArgs())
        GroupBox1.BackColor = System.Drawing.Color.DarkGreen
        GroupBox1.Text = "アスファルト温度管理図（３）　ダンプトラック　４1台目～６０台目"
        到着TBox1.Focus()

        fMain.Radio管理図1.Checked = False
        fMain.Radio管理図2.Checked = False
        fMain.Radio管理図3.Checked = True

        Panel1.Visible = False
        Panel1.Visible = True

        f温度.Panel1.Visible = False
        f温度.Panel1.Visible = True

        Exit Sub
L0:
    End Sub
End Class
