' Handles Enter in the temperature boxes for measurement points 9 to 12, with one KeyPress handler
' per box (arrival, spreading and rolling). Each handler checks that the reading is between 100
' and 190, turns it into a coordinate in the matching coordinate list on f温度, and copies the
' reading and its label into the selected row of ListView1 and into row a of f温度.ListView1. All
' handlers share the fields a, Pn, H and M and recompute them on entry. Focus then moves arrival →
' spreading → rolling → next point's arrival. Bad input goes to L1, which shows an error, clears
' the box and refocuses it.
Partial Public Class frm温度データ入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every handler overwrites these at its start, so values left by an earlier key press are
    ''' never used.
    ''' </summary>
    Dim a, Pn, H, M As Integer
    Dim グリッド行, 測点数 As Integer

    Private Sub 転圧TBox9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles 転圧TBox9.KeyPress
        ' TB番号 is one-based and a is the zero-based row, e.g. 5 gives row 4. This runs before On
        ' Error, so an error here does not reach L1.
        a = CInt(TB番号.Text) - 1
        ' The text in column 3 of the first LV基本 row is converted implicitly to Integer.
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        ' H offsets the coordinate column by Pn: Pn=1 gives 0, Pn=2 gives 20, so point 9 writes
        ' column 29.
        H = 20 * (Pn - 1)
        ' M is four times H because each point uses four ListView1 columns (label, arrival,
        ' spreading, rolling). Pn=2 gives 80, which puts point 9's label in column 128.
        M = 80 * (Pn - 1)   '温度データ入力等で、データを転記するポイントの算定

        ' From here any runtime error jumps to L1, for example when ListView1 has no selected row
        ' or the text cannot be converted in the coordinate formula.
        On Error GoTo L1
        ' The handler runs on every key press, but only Enter commits the value. Other keys fall
        ' through to the panel refresh.
        If e.KeyChar = ChrW(Keys.Enter) Then        'エンターキーを押すと
            If 転圧TBox9.Text = "" Then             'もし、「転圧TBox9」が空ならば
                ' An empty box writes "0", so clearing a reading overwrites any earlier coordinate
                ' for this point.
                f温度.LV転圧座標.Items(a).SubItems(9 + H).Text = "0"                '「転圧座標」をゼロに

                ' The label is cleared only when all three readings for the point are empty.
                ' Otherwise it keeps the column index set by another box, and that index is still
                ' copied to ListView1 below.
                If 到着TBox9.Text = "" And 敷均TBox9.Text = "" And 転圧TBox9.Text = "" Then         'もし、「敷均TBox9」「到着TBox9」「転圧TBox9」が両方とも空ならば
                    Lbl9.Text = ""
                End If
            Else
                'もし、「転圧TBox9」が0以下ならば
                If Val(転圧TBox9.Text) <= 0 Then
                    ' Val reads only a leading number, so text such as "abc" gives 0 and is
                    ' rejected here.
                    GoTo L1
                End If

                'もし、「転圧TBox9」が100未満、又は190を超えているならば
                If Val(転圧TBox9.Text) < 100 Or Val(転圧TBox9.Text) > 190 Then
                    ' Accepted values run from 100 to 190 inclusive, so 99.9 and 190.5 both go to
                    ' L1.
                    GoTo L1
                End If

                ' The label holds the coordinate column index (9 + H), not the temperature. With
                ' Pn=1 it shows "9".
                Lbl9.Text = 9 + H
                ' The formula maps 190 to 380, 150 to 380 + 40 * 3 = 500, and 100 to 650, so
                ' higher temperatures give smaller values. "150abc" passes the Val checks but
                ' fails the implicit conversion here and goes to L1.
                f温度.LV転圧座標.Items(a).SubItems(9 + H).Text = 380 + (190 - 転圧TBox9.Text) * 3       '「転圧座標」に値を入力

            End If
            ' ListView1 holds point n's label in column 4n + 12 + M, with arrival, spreading and
            ' rolling at +1, +2 and +3. For point 9 that means columns 48 and 51. This also runs
            ' for an empty box, which writes empty text.
            ListView1.SelectedItems(0).SubItems(48 + M).Text = Lbl9.Text
            ListView1.SelectedItems(0).SubItems(51 + M).Text = 転圧TBox9.Text

            ' The same values are mirrored into f温度.ListView1. The local list is addressed by its
            ' selected row and the other by row a.
            f温度.ListView1.Items(a).SubItems(48 + M).Text = Lbl9.Text
            f温度.ListView1.Items(a).SubItems(51 + M).Text = 転圧TBox9.Text

            到着TBox10.Focus()      '「到着TBox10」にカーソルを移動　

        End If

        ' Hiding and reshowing the panel forces it to redraw. This happens on every key press,
        ' including keys other than Enter.
        Panel1.Visible = False
        Panel1.Visible = True
        ' Exit Sub stops the normal path from falling through into the error block.
        Exit Sub
L1:
        ' Validation failures jump here before any coordinate or list is written. The box is
        ' emptied and refocused, and the panel refresh is skipped.
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox9.Text = ""
        転圧TBox9.Focus()
    End Sub

    ''' <summary>
    ''' Arrival reading at point 10, handled like 転圧TBox9. The coordinate goes to LV到着座標 column 10 +
    ''' H and the reading to ListView1 column 53 + M.
    ''' </summary>
    Private Sub 到着TBox10_KeyPress(sender As Object, e As KeyPressEventArgs) Handles 到着TBox10.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)   '温度データ入力等で、データを転記するポイントの算定

        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then            'エンターキーを押すと
            If 到着TBox10.Text = "" Then                ''もし、「到着TBox10」が空ならば
                ' Zeroes only the arrival coordinate. The spreading and rolling coordinates for
                ' point 10 stay as they are.
                f温度.LV到着座標.Items(a).SubItems(10 + H).Text = "0"                  '「到着座標」をゼロに

                If 到着TBox10.Text = "" And 敷均TBox10.Text = "" And 転圧TBox10.Text = "" Then         'もし、「敷均TBox10」「到着TBox10」「転圧TBox10」が両方とも空ならば
                    Lbl10.Text = ""
                End If
            Else
                'もし、「到着TBox10.Text」が0以下ならば
                If Val(到着TBox10.Text) <= 0 Then
                    GoTo L1
                End If

                'もし、「到着TBox10」が100未満、又は190を超えているならば
                If Val(到着TBox10.Text) < 100 Or Val(到着TBox10.Text) > 190 Then
                    GoTo L1
                End If

                ' With Pn=1 the label shows "10". With Pn=2 it shows "30".
                Lbl10.Text = 10 + H                 'ラベルに列の番号を表示
                f温度.LV到着座標.Items(a).SubItems(10 + H).Text = 380 + (190 - 到着TBox10.Text) * 3     '「到着座標」に値を入力

            End If

            ' Column 52 + M is point 10's label column, and all three point-10 handlers write to
            ' it.
            ListView1.SelectedItems(0).SubItems(52 + M).Text = Lbl10.Text
            ListView1.SelectedItems(0).SubItems(53 + M).Text = 到着TBox10.Text
            f温度.ListView1.Items(a).SubItems(52 + M).Text = Lbl10.Text
            f温度.ListView1.Items(a).SubItems(53 + M).Text = 到着TBox10.Text

            敷均TBox10.Focus()      '「敷均TBox10」にカーソルを移動　

        End If

        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox10.Text = ""
        到着TBox10.Focus()
    End Sub

    ''' <summary>
    ''' Spreading reading at point 10. It writes LV敷均座標 column 10 + H and ListView1 column 54 + M,
    ''' then moves to rolling.
    ''' </summary>
    Private Sub 敷均TBox10_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles 敷均TBox10.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)   '温度データ入力等で、データを転記するポイントの算定

        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then            'エンターキーを押すと
            If 敷均TBox10.Text = "" Then                'もし、「敷均TBox10」が空ならば
                f温度.LV敷均座標.Items(a).SubItems(10 + H).Text = "0"                 '「敷均座標」をゼロに

                If 到着TBox10.Text = "" And 敷均TBox10.Text = "" And 転圧TBox10.Text = "" Then         'もし、「敷均TBox10」「到着TBox10」「転圧TBox10」が両方とも空ならば
                    Lbl10.Text = ""
                End If
            Else
                'もし、「敷均TBox10.Text」が0以下ならば
                If Val(敷均TBox10.Text) <= 0 Then
                    ' A value of zero or less, including non-numeric text, is rejected.
                    GoTo L1
                End If

                'もし、「敷均TBox10」が100未満、又は190を超えているならば
                If Val(敷均TBox10.Text) < 100 Or Val(敷均TBox10.Text) > 190 Then
                    GoTo L1
                End If

                Lbl10.Text = 10 + H                 'ラベルに列の番号を表示
                ' For example, 160 gives 380 + 30 * 3 = 470.
                f温度.LV敷均座標.Items(a).SubItems(10 + H).Text = 380 + (190 - 敷均TBox10.Text) * 3     '「敷均座標」に値を入力

            End If

            ' Spreading sits two columns after the label: 52 + M and 54 + M.
            ListView1.SelectedItems(0).SubItems(52 + M).Text = Lbl10.Text
            ListView1.SelectedItems(0).SubItems(54 + M).Text = 敷均TBox10.Text
            f温度.ListView1.Items(a).SubItems(52 + M).Text = Lbl10.Text
            f温度.ListView1.Items(a).SubItems(54 + M).Text = 敷均TBox10.Text

            転圧TBox10.Focus()      '「転圧TBox10」にカーソルを移動　

        End If

        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox10.Text = ""
        敷均TBox10.Focus()
    End Sub

    ''' <summary>
    ''' Rolling reading at point 10. It writes LV転圧座標 column 10 + H and ListView1 column 55 + M,
    ''' then moves to the next point's arrival box.
    ''' </summary>
    Private Sub 転圧TBox10_KeyPress(sender As Object, e As KeyPressEventArgs) Handles 転圧TBox10.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)   '温度データ入力等で、データを転記するポイントの算定

        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then        'エンターキーを押すと
            If 転圧TBox10.Text = "" Then            'もし、「転圧TBox10」が空ならば
                f温度.LV転圧座標.Items(a).SubItems(10 + H).Text = "0"                    '「転圧座標」をゼロに

                ' The label is cleared only when all three point-10 boxes are empty.
                If 到着TBox10.Text = "" And 敷均TBox10.Text = "" And 転圧TBox10.Text = "" Then         'もし、「敷均TBox10」「到着TBox10」「転圧TBox10」が両方とも空ならば
                    Lbl10.Text = ""
                End If
            Else
                'もし、「転圧TBox10」が0以下ならば
                If Val(転圧TBox10.Text) <= 0 Then
                    GoTo L1
                End If

                'もし、「転圧TBox10」が100未満、又は190を超えているならば
                If Val(転圧TBox10.Text) < 100 Or Val(転圧TBox10.Text) > 190 Then
                    GoTo L1
                End If

                Lbl10.Text = 10 + H                 'ラベルに列の番号を表示
                ' The reading at the range edges gives 100 → 650 and 190 → 380.
                f温度.LV転圧座標.Items(a).SubItems(10 + H).Text = 380 + (190 - 転圧TBox10.Text) * 3       '「転圧座標」に値を入力

            End If

            ' Rolling sits three columns after the label: 52 + M and 55 + M.
            ListView1.SelectedItems(0).SubItems(52 + M).Text = Lbl10.Text
            ListView1.SelectedItems(0).SubItems(55 + M).Text = 転圧TBox10.Text
            f温度.ListView1.Items(a).SubItems(52 + M).Text = Lbl10.Text
            f温度.ListView1.Items(a).SubItems(55 + M).Text = 転圧TBox10.Text

            到着TBox11.Focus()      '「到着TBox11」にカーソルを移動　

        End If

        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox10.Text = ""
        転圧TBox10.Focus()
    End Sub

    ''' <summary>
    ''' Arrival reading at point 11. It writes LV到着座標 column 11 + H, the label to ListView1 column
    ''' 56 + M and the reading to 57 + M.
    ''' </summary>
    Private Sub 到着TBox11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles 到着TBox11.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)   '温度データ入力等で、データを転記するポイントの算定

        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then        'エンターキーを押すと
            If 到着TBox11.Text = "" Then            '「到着TBox11」が空ならば
                ' Zeroes only the arrival coordinate for point 11.
                f温度.LV到着座標.Items(a).SubItems(11 + H).Text = "0"                  '「到着座標」をゼロに

                If 到着TBox11.Text = "" And 敷均TBox11.Text = "" And 転圧TBox11.Text = "" Then         'もし、「敷均TBox11」「到着TBox11」「転圧TBox11」が両方とも空ならば
                    Lbl11.Text = ""
                End If
            Else
                'もし、「到着TBox11.Text」が0以下ならば
                If Val(到着TBox11.Text) <= 0 Then
                    GoTo L1
                End If

                'もし、「到着TBox11」が100未満、又は190を超えているならば
                If Val(到着TBox11.Text) < 100 Or Val(到着TBox11.Text) > 190 Then
                    GoTo L1
                End If

                ' With Pn=2, H=20 and the label shows "31".
                Lbl11.Text = 11 + H                 'ラベルに列の番号を表示
                f温度.LV到着座標.Items(a).SubItems(11 + H).Text = 380 + (190 - 到着TBox11.Text) * 3     '「到着座標」に値を入力

            End If

            ' For point 11 the label column is 4 * 11 + 12 = 56, plus M.
            ListView1.SelectedItems(0).SubItems(56 + M).Text = Lbl11.Text
            ListView1.SelectedItems(0).SubItems(57 + M).Text = 到着TBox11.Text
            f温度.ListView1.Items(a).SubItems(56 + M).Text = Lbl11.Text
            f温度.ListView1.Items(a).SubItems(57 + M).Text = 到着TBox11.Text

            敷均TBox11.Focus()      '「敷均TBox11」にカーソルを移動　

        End If

        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox11.Text = ""
        到着TBox11.Focus()
    End Sub

    ''' <summary>
    ''' Spreading reading at point 11. It writes LV敷均座標 column 11 + H and ListView1 column 58 + M,
    ''' then moves to 転圧TBox11.
    ''' </summary>
    Private Sub 敷均TBox11_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles 敷均TBox11.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)   '温度データ入力等で、データを転記するポイントの算定

        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then        'エンターキーを押すと
            If 敷均TBox11.Text = "" Then            '「敷均TBox11」が空ならば
                f温度.LV敷均座標.Items(a).SubItems(11 + H).Text = "0"                   '「敷均座標」をゼロに

                If 到着TBox11.Text = "" And 敷均TBox11.Text = "" And 転圧TBox11.Text = "" Then         'もし、「敷均TBox11」「到着TBox11」「転圧TBox11」が両方とも空ならば
                    Lbl11.Text = ""
                End If
            Else
                'もし、「敷均TBox11.Text」が0以下ならば
                If Val(敷均TBox11.Text) <= 0 Then
                    GoTo L1
                End If

                'もし、「敷均TBox11」が100未満、又は190を超えているならば
                If Val(敷均TBox11.Text) < 100 Or Val(敷均TBox11.Text) > 190 Then
                    GoTo L1
                End If

                Lbl11.Text = 11 + H                 'ラベルに列の番号を表示
                ' For example, 120 gives 380 + 70 * 3 = 590.
                f温度.LV敷均座標.Items(a).SubItems(11 + H).Text = 380 + (190 - 敷均TBox11.Text) * 3    '「敷均座標」に値を入力

            End If

            ' The label column 56 + M is shared with the other point-11 handlers.
            ListView1.SelectedItems(0).SubItems(56 + M).Text = Lbl11.Text
            ListView1.SelectedItems(0).SubItems(58 + M).Text = 敷均TBox11.Text
            f温度.ListView1.Items(a).SubItems(56 + M).Text = Lbl11.Text
            f温度.ListView1.Items(a).SubItems(58 + M).Text = 敷均TBox11.Text

            転圧TBox11.Focus()      '「転圧TBox11」にカーソルを移動　

        End If

        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox11.Text = ""
        敷均TBox11.Focus()
    End Sub

    ''' <summary>
    ''' Rolling reading at point 11. It writes LV転圧座標 column 11 + H and ListView1 column 59 + M,
    ''' then moves on to point 12.
    ''' </summary>
    Private Sub 転圧TBox11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles 転圧TBox11.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)   '温度データ入力等で、データを転記するポイントの算定

        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then        'エンターキーを押すと
            If 転圧TBox11.Text = "" Then            '「転圧TBox11」が空ならば
                f温度.LV転圧座標.Items(a).SubItems(11 + H).Text = "0"                    '「転圧座標」をゼロに

                If 到着TBox11.Text = "" And 敷均TBox11.Text = "" And 転圧TBox11.Text = "" Then         'もし、「敷均TBox11」「到着TBox11」「転圧TBox11」が両方とも空ならば
                    Lbl11.Text = ""
                End If
            Else
                'もし、「転圧TBox11.Text」が0以下ならば
                If Val(転圧TBox11.Text) <= 0 Then
                    GoTo L1
                End If

                'もし、「転圧TBox11」が100未満、又は190を超えているならば
                If Val(転圧TBox11.Text) < 100 Or Val(転圧TBox11.Text) > 190 Then
                    GoTo L1
                End If

                Lbl11.Text = 11 + H                 'ラベルに列の番号を表示
                ' 190 - Text uses implicit string-to-number conversion, so a malformed value
                ' raises an error and goes to L1.
                f温度.LV転圧座標.Items(a).SubItems(11 + H).Text = 380 + (190 - 転圧TBox11.Text) * 3       '「転圧座標」に値を入力

            End If

            ' The selected row and row a receive the same label and reading.
            ListView1.SelectedItems(0).SubItems(56 + M).Text = Lbl11.Text
            ListView1.SelectedItems(0).SubItems(59 + M).Text = 転圧TBox11.Text

            f温度.ListView1.Items(a).SubItems(56 + M).Text = Lbl11.Text
            f温度.ListView1.Items(a).SubItems(59 + M).Text = 転圧TBox11.Text

            到着TBox12.Focus()      '「到着TBox12」にカーソルを移動　

        End If

        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox11.Text = ""
        転圧TBox11.Focus()
    End Sub

    ''' <summary>
    ''' Arrival reading at point 12. It writes LV到着座標 column 12 + H, the label to ListView1 column
    ''' 60 + M and the reading to 61 + M.
    ''' </summary>
    Private Sub 到着TBox12_KeyPress(sender As Object, e As KeyPressEventArgs) Handles 到着TBox12.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)   '温度データ入力等で、データを転記するポイントの算定

        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then        'エンターキーを押すと
            If 到着TBox12.Text = "" Then            '到着TBox12が空ならば
                f温度.LV到着座標.Items(a).SubItems(12 + H).Text = "0"            '座標をゼロに

                If 到着TBox12.Text = "" And 敷均TBox12.Text = "" And 転圧TBox12.Text = "" Then         'もし、「敷均TBox12」「到着TBox12」「転圧TBox12」が両方とも空ならば
                    Lbl12.Text = ""
                End If
            Else
                'もし、「到着TBox12.Text」が0以下ならば
                If Val(到着TBox12.Text) <= 0 Then
                    GoTo L1
                End If

                'もし、「到着TBox12」が100未満、又は190を超えているならば
                If Val(到着TBox12.Text) < 100 Or Val(到着TBox12.Text) > 190 Then
                    GoTo L1
                End If

                ' With Pn=1 the label shows "12".
                Lbl12.Text = 12 + H                 'ラベルに列の番号を表示
                f温度.LV到着座標.Items(a).SubItems(12 + H).Text = 380 + (190 - 到着TBox12.Text) * 3         '座標に値を入力

            End If

            ' For point 12 the label column is 4 * 12 + 12 = 60, plus M.
            ListView1.SelectedItems(0).SubItems(60 + M).Text = Lbl12.Text
            ListView1.SelectedItems(0).SubItems(61 + M).Text = 到着TBox12.Text
            f温度.ListView1.Items(a).SubItems(60 + M).Text = Lbl12.Text
            f温度.ListView1.Items(a).SubItems(61 + M).Text = 到着TBox12.Text

            敷均TBox12.Focus()          '「敷均TBox12」にカーソルを移動　

        End If

        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox12.Text = ""
        到着TBox12.Focus()
    End Sub

    ''' <summary>
    ''' Spreading reading at point 12. It writes LV敷均座標 column 12 + H and ListView1 column 62 + M,
    ''' then moves to 転圧TBox12.
    ''' </summary>
    Private Sub 敷均TBox12_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles 敷均TBox12.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)   '温度データ入力等で、データを転記するポイントの算定

        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then        'エンターキーを押すと
            If 敷均TBox12.Text = "" Then            '敷均TBox12が空ならば
                f温度.LV敷均座標.Items(a).SubItems(12 + H).Text = "0"            '座標をゼロに

                If 到着TBox12.Text = "" And 敷均TBox12.Text = "" And 転圧TBox12.Text = "" Then         'もし、「敷均TBox12」「到着TBox12」「転圧TBox12」が両方とも空ならば
                    Lbl12.Text = ""
                End If
            Else
                'もし、「敷均TBox12.Text」が0以下ならば
                If Val(敷均TBox12.Text) <= 0 Then
                    GoTo L1
                End If

                'もし、「敷均TBox12」が100未満、又は190を超えているならば
                If Val(敷均TBox12.Text) < 100 Or Val(敷均TBox12.Text) > 190 Then
                    GoTo L1
                End If

                Lbl12.Text = 12 + H                 'ラベルに列の番号を表示
                ' For example, 140 gives 380 + 50 * 3 = 530.
                f温度.LV敷均座標.Items(a).SubItems(12 + H).Text = 380 + (190 - 敷均TBox12.Text) * 3         '座標に値を入力

            End If

            ' Spreading for point 12 is label + 2, that is 62 + M.
            ListView1.SelectedItems(0).SubItems(60 + M).Text = Lbl12.Text
            ListView1.SelectedItems(0).SubItems(62 + M).Text = 敷均TBox12.Text
            f温度.ListView1.Items(a).SubItems(60 + M).Text = Lbl12.Text
            f温度.ListView1.Items(a).SubItems(62 + M).Text = 敷均TBox12.Text

            転圧TBox12.Focus()          '「転圧TBox12」にカーソルを移動　

        End If

        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox12.Text = ""
        敷均TBox12.Focus()
    End Sub

    ''' <summary>
    ''' Rolling reading at point 12, the last point handled here. It writes LV転圧座標 column 12 + H and
    ''' then hands focus to point 13's arrival box.
    ''' </summary>
    Private Sub 転圧TBox12_KeyPress(sender As Object, e As KeyPressEventArgs) Handles 転圧TBox12.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)   '温度データ入力等で、データを転記するポイントの算定

        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then                      'エンターキーを押すと
            If 転圧TBox12.Text = "" Then                          '転圧TBox12が空ならば
                f温度.LV転圧座標.Items(a).SubItems(12 + H).Text = "0"          '座標をゼロに

                If 到着TBox12.Text = "" And 敷均TBox12.Text = "" And 転圧TBox12.Text = "" Then         'もし、「敷均TBox12」「到着TBox12」「転圧TBox12」が両方とも空ならば
                    Lbl12.Text = ""
                End If
            Else
                'もし、「転圧TBox12.Text」が0以下ならば
                If Val(転圧TBox12.Text) <= 0 Then
                    GoTo L1
                End If

                'もし、「転圧TBox12」が100未満、又は190を超えているならば
                If Val(転圧TBox12.Text) < 100 Or Val(転圧TBox12.Text) > 190 Then
                    GoTo L1
                End If

                Lbl12.Text = 12 + H                 'ラベルに列の番号を表示
                ' With Pn=3, H=40, so the coordinate goes to column 52. A reading of 180 gives
                ' 410.
                f温度.LV転圧座標.Items(a).SubItems(12 + H).Text = 380 + (190 - 転圧TBox12.Text) * 3         '座標に値を入力

            End If

            ' Label column 60 + M, followed by the rolling reading three columns later.
            ListView1.SelectedItems(0).SubItems(60 + M).Text = Lbl12.Text
            ' Rolling at point 12 goes to 63 + M.
            ListView1.SelectedItems(0).SubItems(63 + M).Text = 転圧TBox12.Text

            ' The mirror into f温度.ListView1 uses the same two columns on row a.
            f温度.ListView1.Items(a).SubItems(60 + M).Text = Lbl12.Text
            f温度.ListView1.Items(a).SubItems(63 + M).Text = 転圧TBox12.Text

            到着TBox13.Focus()          '「到着TBox13」にカーソルを移動　

        End If

        ' The panel refresh happens after Enter and after any other key.
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        ' As in every handler, a rejected value leaves the coordinate list and ListView1
        ' unchanged.
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox12.Text = ""
        転圧TBox12.Focus()
    End Sub

End Class
