' Handles row deletion and field-by-field entry for the temperature data grid, keeping this form's
' ListView1 in step with the same row on f温度 and its three coordinate lists. Each edit handler
' takes the target row from TB番号, which is 1-based, and writes the box text into the selected item
' here and into row TB番号-1 of f温度.ListView1. It then moves focus to the next box, so pressing
' Enter walks the user through TextBox1–9, the three temperature boxes, TextBox10–15 and then the
' per-point arrival, spreading and compaction boxes. The per-point handlers also turn an accepted
' temperature into a plotting value stored in that stage's coordinate list on f温度. The selected
' item and TB番号 must name the same row, because this form's list is addressed by selection and
' f温度's lists by index.
Partial Public Class frm温度データ入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Removes the row numbered in TB番号 from this form and from the four matching lists on f温度,
    ''' renumbers what is left, updates the point total and reselects a neighbouring row. For
    ''' example, with 5 rows, deleting row 3 removes index 2, old rows 4 and 5 become 3 and 4, the
    ''' total becomes 4 and index 2 is selected.
    ''' </summary>
    Private Sub TB１行削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB１行削除.Click
        ' This check catches only a row number of 0 or a blank box. A non-numeric TB番号 is not
        ' caught here and raises at the CInt conversion that follows.
        If TB番号.Text = "0" Or TB番号.Text = Nothing Then
            MessageBox.Show("削除する行（測点）を指定してください !", "HS舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        グリッド行 = CInt(TB番号.Text)
        測点数 = Me.ListView1.Items.Count
        Dim i As Integer
        ' The name is read before the selection check, so a TB番号 larger than the row count raises
        ' an index error here even though nothing would be deleted. The name joins columns 1 and 2
        ' with a full-width space.
        Dim 工事名 As String
        工事名 = ListView1.Items.Item(グリッド行 - 1).SubItems(1).Text + "　" + ListView1.Items.Item(グリッド行 - 1).SubItems(2).Text

        ' With no item selected, the routine ends without deleting anything and without a message.
        If ListView1.SelectedItems.Count > 0 Then
            ' Only Yes falls through to the deletion. No, or any other result, leaves every list
            ' untouched.
            Select Case MessageBox.Show("工事名　" & 工事名 & "　のデータを消去しますか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                Case DialogResult.Yes
                Case DialogResult.No
                    Exit Sub
                Case Else
                    Exit Sub
            End Select

            ' At least one measuring point must remain, so a list with a single row is only
            ' reported and never emptied.
            If 測点数 < 2 Then
                MessageBox.Show("１測点は削除出来ません !", "HS舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' This list removes the selected item, while the f温度 lists remove index グリッド行-1.
                ' Both must refer to the same row, or the two forms fall out of step.
                Me.ListView1.Items.Remove(Me.ListView1.SelectedItems(0))
                f温度.ListView1.Items.Remove(f温度.ListView1.Items(グリッド行 - 1))
                f温度.LV到着座標.Items.Remove(f温度.LV到着座標.Items(グリッド行 - 1))
                f温度.LV敷均座標.Items.Remove(f温度.LV敷均座標.Items(グリッド行 - 1))
                f温度.LV転圧座標.Items.Remove(f温度.LV転圧座標.Items(グリッド行 - 1))

                ' After removal there are 測点数-1 rows at indices 0 to 測点数-2. Their texts are
                ' rewritten as 1, 2, 3 and so on, so the numbering has no gap on any of the five
                ' lists.
                For i = 0 To 測点数 - 2 Step 1
                    Me.ListView1.Items.Item(i).Text = CStr(i + 1)
                    f温度.ListView1.Items.Item(i).Text = CStr(i + 1)  '温度測点行
                    f温度.LV到着座標.Items.Item(i).Text = CStr(i + 1) '到着座標行

                    f温度.LV敷均座標.Items.Item(i).Text = CStr(i + 1) '敷均座標行

                    f温度.LV転圧座標.Items.Item(i).Text = CStr(i + 1) '転圧座標行
                Next i
                '図面数総Ｐ
                f温度.LV基本.Items.Item(0).SubItems(1).Text = CStr(測点数 - 1)
                ' The new point count is stored in LV基本 item 0, column 1 on f温度 and shown in L図面数,
                ' so both stay equal to the row count.
                L図面数.Text = CStr(測点数 - 1)
                ' If the last row was deleted (for example row 5 of 5), the new last row at index
                ' 3 is selected. Otherwise index グリッド行-1 now holds the row that followed the
                ' deleted one.
                If グリッド行 = 測点数 Then
                    Me.ListView1.Items.Item(グリッド行 - 2).Selected = True
                Else
                    Me.ListView1.Items.Item(グリッド行 - 1).Selected = True
                End If
                ' ListView1_Click is called directly so the form reloads its fields from the new
                ' selection, just as if the user had clicked it.
                Call ListView1_Click(Me.ListView1, New System.EventArgs())
            End If
        End If
ERROR_P:
    End Sub


    ''' <summary>
    ''' TB番号 is re-parsed on every key press, not only on Enter. The parse comes before On Error, so
    ''' a non-numeric TB番号 raises out, while later failures such as no selected item jump to ERROR_P
    ''' and end silently.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        On Error GoTo ERROR_P

        ' Only Enter commits the text to column 1 of both lists. Other keys just type into the
        ' box.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.ListView1.SelectedItems(0).SubItems(1).Text = Me.TextBox1.Text
            f温度.ListView1.Items(グリッド行).SubItems(1).Text = Me.TextBox1.Text
            Me.TextBox2.Focus()
        End If
ERROR_P:
    End Sub
    ''' <summary>
    ''' Same pattern as TextBox1_KeyPress, for column 2, with focus then moving to TextBox3.
    ''' </summary>
    Private Sub TextBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        On Error GoTo ERROR_P

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.ListView1.SelectedItems(0).SubItems(2).Text = Me.TextBox2.Text
            f温度.ListView1.Items(グリッド行).SubItems(2).Text = Me.TextBox2.Text
            Me.TextBox3.Focus()
        End If
ERROR_P:
    End Sub
    ''' <summary>
    ''' Same pattern for column 3. Each TextBoxN handler writes column N and focuses the box after
    ''' it.
    ''' </summary>
    Private Sub TextBox3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        On Error GoTo ERROR_P

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.ListView1.SelectedItems(0).SubItems(3).Text = Me.TextBox3.Text
            f温度.ListView1.Items(グリッド行).SubItems(3).Text = Me.TextBox3.Text
            Me.TextBox4.Focus()
        End If
ERROR_P:

    End Sub
    Private Sub TextBox4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        On Error GoTo ERROR_P

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.ListView1.SelectedItems(0).SubItems(4).Text = Me.TextBox4.Text
            f温度.ListView1.Items(グリッド行).SubItems(4).Text = Me.TextBox4.Text
            Me.TextBox5.Focus()
        End If

ERROR_P:

    End Sub
    Private Sub TextBox5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        On Error GoTo ERROR_P

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.ListView1.SelectedItems(0).SubItems(5).Text = Me.TextBox5.Text
            f温度.ListView1.Items(グリッド行).SubItems(5).Text = Me.TextBox5.Text
            Me.TextBox6.Focus()
        End If
ERROR_P:

    End Sub
    Private Sub TextBox6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        On Error GoTo ERROR_P

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.ListView1.SelectedItems(0).SubItems(6).Text = Me.TextBox6.Text
            f温度.ListView1.Items(グリッド行).SubItems(6).Text = Me.TextBox6.Text
            Me.TextBox7.Focus()
        End If
ERROR_P:

    End Sub
    Private Sub TextBox7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        On Error GoTo ERROR_P

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.ListView1.SelectedItems(0).SubItems(7).Text = Me.TextBox7.Text
            f温度.ListView1.Items(グリッド行).SubItems(7).Text = Me.TextBox7.Text
            Me.TextBox8.Focus()
        End If

ERROR_P:

    End Sub
    Private Sub TextBox8_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        On Error GoTo ERROR_P

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.ListView1.SelectedItems(0).SubItems(8).Text = Me.TextBox8.Text
            f温度.ListView1.Items(グリッド行).SubItems(8).Text = Me.TextBox8.Text
            Me.TextBox9.Focus()
        End If
ERROR_P:

    End Sub
    Private Sub TextBox9_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox9.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        On Error GoTo ERROR_P

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.ListView1.SelectedItems(0).SubItems(9).Text = Me.TextBox9.Text
            f温度.ListView1.Items(グリッド行).SubItems(9).Text = Me.TextBox9.Text
            ' TextBox9 passes focus to the arrival-temperature box, whose value lives in column
            ' 256 rather than column 10.
            Me.TB到着温度.Focus()
        End If
ERROR_P:

    End Sub

    ''' <summary>
    ''' Enter writes the arrival temperature to column 256 on both forms and shows it in Lb到着温度.
    ''' There is no range check. As in TextBox1_KeyPress, a non-numeric TB番号 raises out, and later
    ''' errors, such as no selected item, end the routine silently.
    ''' </summary>
    Private Sub TB到着温度_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB到着温度.KeyPress
        グリッド行 = CInt(Me.TB番号.Text) - 1
        On Error GoTo ERROR_P
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.Lb到着温度.Text = Me.TB到着温度.Text
            Me.ListView1.SelectedItems(0).SubItems(256).Text = Me.TB到着温度.Text
            f温度.ListView1.Items(グリッド行).SubItems(256).Text = Me.TB到着温度.Text
            Me.TB敷均温度.Focus()

        End If
ERROR_P:
    End Sub

    ''' <summary>
    ''' The spreading temperature goes to column 257 on both forms and is echoed into Lb敷均温度.
    ''' </summary>
    Private Sub TB敷均温度_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB敷均温度.KeyPress
        グリッド行 = CInt(Me.TB番号.Text) - 1
        On Error GoTo ERROR_P
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.Lb敷均温度.Text = Me.TB敷均温度.Text
            Me.ListView1.SelectedItems(0).SubItems(257).Text = Me.TB敷均温度.Text
            f温度.ListView1.Items(グリッド行).SubItems(257).Text = Me.TB敷均温度.Text
            Me.TB転圧温度.Focus()
        End If
ERROR_P:
    End Sub

    ''' <summary>
    ''' The compaction temperature goes to column 258 on both forms and is echoed into Lb転圧温度.
    ''' </summary>
    Private Sub TB転圧温度_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB転圧温度.KeyPress
        グリッド行 = CInt(Me.TB番号.Text) - 1
        On Error GoTo ERROR_P
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.Lb転圧温度.Text = Me.TB転圧温度.Text
            Me.ListView1.SelectedItems(0).SubItems(258).Text() = Me.TB転圧温度.Text
            f温度.ListView1.Items(グリッド行).SubItems(258).Text = Me.TB転圧温度.Text
            ' Focus returns to TextBox10, so numbered column entry resumes at 10 after the three
            ' temperature columns.
            Me.TextBox10.Focus()
        End If
ERROR_P:
    End Sub

    ''' <summary>
    ''' Same pattern for column 10, continuing the chain up to TextBox15.
    ''' </summary>
    Private Sub TextBox10_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox10.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        On Error GoTo ERROR_P

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.ListView1.SelectedItems(0).SubItems(10).Text = Me.TextBox10.Text
            f温度.ListView1.Items(グリッド行).SubItems(10).Text = Me.TextBox10.Text
            Me.TextBox11.Focus()
        End If

ERROR_P:
    End Sub
    Private Sub TextBox11_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox11.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        On Error GoTo ERROR_P

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.ListView1.SelectedItems(0).SubItems(11).Text = Me.TextBox11.Text
            f温度.ListView1.Items(グリッド行).SubItems(11).Text = Me.TextBox11.Text
            Me.TextBox12.Focus()
        End If

ERROR_P:

    End Sub
    Private Sub TextBox12_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox12.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        On Error GoTo ERROR_P

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.ListView1.SelectedItems(0).SubItems(12).Text = Me.TextBox12.Text
            f温度.ListView1.Items(グリッド行).SubItems(12).Text = Me.TextBox12.Text
            Me.TextBox13.Focus()
        End If

ERROR_P:

    End Sub
    Private Sub TextBox13_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox13.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        On Error GoTo ERROR_P

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.ListView1.SelectedItems(0).SubItems(13).Text = Me.TextBox13.Text
            f温度.ListView1.Items(グリッド行).SubItems(13).Text = Me.TextBox13.Text
            Me.TextBox14.Focus()
        End If

ERROR_P:

    End Sub
    Private Sub TextBox14_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox14.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        On Error GoTo ERROR_P

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.ListView1.SelectedItems(0).SubItems(14).Text = Me.TextBox14.Text
            f温度.ListView1.Items(グリッド行).SubItems(14).Text = Me.TextBox14.Text
            Me.TextBox15.Focus()
        End If

ERROR_P:

    End Sub
    Private Sub TextBox15_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox15.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        On Error GoTo ERROR_P

        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            Me.ListView1.SelectedItems(0).SubItems(15).Text = Me.TextBox15.Text
            f温度.ListView1.Items(グリッド行).SubItems(15).Text = Me.TextBox15.Text
            ' TextBox15 ends the numbered columns and hands focus to the first per-point arrival
            ' box.
            Me.到着TBox1.Focus()
        End If
ERROR_P:

    End Sub

    Private Sub 到着TBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 到着TBox1.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        ' Here On Error is set before Pn is read, so an unreadable page value sends control to
        ' ERROR_P. In 転圧TBox1_KeyPress and the later handlers, Pn is read before On Error, so the
        ' same failure raises out instead.
        On Error GoTo ERROR_P
        ' Pn is the page number from LV基本 item 0, column 3. H offsets coordinate subitems by 20
        ' per page, and M offsets ListView1 columns by 80 per page, which is 20 points of 4
        ' columns each. For Pn=2, H=20 and M=80, so point 1 uses coordinate subitem 21 and columns
        ' 96 and 97.
        Pn = CInt(f温度.LV基本.Items.Item(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        If e.KeyChar = ChrW(Keys.Return) Then
            ' An empty box resets this stage's coordinate to "0". Lbl1 is cleared only when all
            ' three stage boxes of the point are empty; otherwise it keeps the number set by an
            ' earlier entry, so column 16+M still marks the point as used.
            If 到着TBox1.Text = "" Then
                f温度.LV到着座標.Items(グリッド行).SubItems(1 + H).Text = "0"
                If 到着TBox1.Text = "" And 敷均TBox1.Text = "" And 転圧TBox1.Text = "" Then
                    Lbl1.Text = ""
                End If
            Else         '- 到着-温度  !   Z= 380+(190-ｵﾝﾄﾞ)*3
                ' Only values from 100 to 190 inclusive are accepted. Text that is not a number
                ' makes CDbl raise, and On Error sends that to ERROR_P just like an out-of-range
                ' value.
                If CDbl(到着TBox1.Text) > 0 And CDbl(到着TBox1.Text) >= 100 And CDbl(到着TBox1.Text) <= 190 Then
                    ' The label holds the point's overall position across pages, 1+H. For example,
                    ' it is 21 for point 1 on page 2.
                    Lbl1.Text = CStr(1 + H)
                    ' Worked values: 150 gives 380+(40×3)=500, 190 gives 380 and 100 gives 650. A
                    ' hotter reading therefore gives a smaller stored value.
                    f温度.LV到着座標.Items(グリッド行).SubItems(1 + H).Text = CType(380 + (190 - CDbl(到着TBox1.Text)) * 3, String)
                Else
                    GoTo ERROR_P
                End If
            End If
            ' Column 16+M holds the point label and column 17+M the arrival temperature text. The
            ' same two cells are written on f温度 so both lists agree.
            ListView1.SelectedItems(0).SubItems(16 + M).Text = Lbl1.Text
            ListView1.SelectedItems(0).SubItems(17 + M).Text = Me.到着TBox1.Text
            f温度.ListView1.Items(グリッド行).SubItems(16 + M).Text = Lbl1.Text '温度座標
            f温度.ListView1.Items(グリッド行).SubItems(17 + M).Text = 到着TBox1.Text
            Me.敷均TBox1.Focus()
        End If
        ' These lines run on every key press, not only on Enter. Hiding and re-showing Panel1
        ' makes it repaint.
        Panel1.Visible = False
        Panel1.Visible = True
        ' Exit Sub keeps the normal path out of the error block below.
        Exit Sub
ERROR_P:
        ' This block is reached for an out-of-range or non-numeric value, which fails before any
        ' list cell is written, and for any later runtime error such as no selected item. The box
        ' is cleared and refocused so the value must be typed again.
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox1.Text = ""
        到着TBox1.Focus()
    End Sub
    ''' <summary>
    ''' The spreading stage mirrors 到着TBox1_KeyPress, but it writes LV敷均座標 and column 18+M. It
    ''' shares label column 16+M and Lbl1 with the other two stages of point 1.
    ''' </summary>
    Private Sub 敷均TBox1_KeyPress1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 敷均TBox1.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        On Error GoTo ERROR_P
        Pn = CInt(f温度.LV基本.Items.Item(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        If e.KeyChar = ChrW(Keys.Return) Then
            If 敷均TBox1.Text = "" Then
                f温度.LV敷均座標.Items(グリッド行).SubItems(1 + H).Text = "0"
                If 到着TBox1.Text = "" And 敷均TBox1.Text = "" And 転圧TBox1.Text = "" Then
                    Lbl1.Text = ""
                End If
            Else
                If CDbl(敷均TBox1.Text) > 0 And CDbl(敷均TBox1.Text) >= 100 And CDbl(敷均TBox1.Text) <= 190 Then
                    Lbl1.Text = CStr(1 + H)
                    f温度.LV敷均座標.Items(グリッド行).SubItems(1 + H).Text = CType(380 + (190 - CDbl(敷均TBox1.Text)) * 3, String)
                Else
                    GoTo ERROR_P
                End If
            End If
            ListView1.SelectedItems(0).SubItems(16 + M).Text = Lbl1.Text
            ListView1.SelectedItems(0).SubItems(18 + M).Text = Me.敷均TBox1.Text
            f温度.ListView1.Items(グリッド行).SubItems(16 + M).Text = Lbl1.Text '温度座標
            f温度.ListView1.Items(グリッド行).SubItems(18 + M).Text = 敷均TBox1.Text
            ' Focus moves on to the compaction box of the same point.
            Me.転圧TBox1.Focus()            '- 転圧-温度
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
ERROR_P:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox1.Text = ""
        敷均TBox1.Focus()
    End Sub
    ''' <summary>
    ''' The compaction stage writes LV転圧座標 and column 19+M. Once it is done, focus passes to point
    ''' 2's arrival box.
    ''' </summary>
    Private Sub 転圧TBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 転圧TBox1.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items.Item(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        ' Because On Error starts only here, a failure while reading TB番号 or Pn above raises out
        ' instead of showing the input-error message.
        On Error GoTo ERROR_P
        If e.KeyChar = ChrW(Keys.Return) Then
            If 転圧TBox1.Text = "" Then
                f温度.LV転圧座標.Items(グリッド行).SubItems(1 + H).Text = "0"
                If 到着TBox1.Text = "" And 敷均TBox1.Text = "" And 転圧TBox1.Text = "" Then
                    Lbl1.Text = ""
                End If
            Else
                If CDbl(転圧TBox1.Text) > 0 And CDbl(転圧TBox1.Text) >= 100 And CDbl(転圧TBox1.Text) <= 190 Then
                    Lbl1.Text = CStr(1 + H)
                    f温度.LV転圧座標.Items(グリッド行).SubItems(1 + H).Text = CType(380 + (190 - CDbl(転圧TBox1.Text)) * 3, String)
                Else
                    GoTo ERROR_P
                End If
            End If
            ListView1.SelectedItems(0).SubItems(16 + M).Text = Lbl1.Text
            ListView1.SelectedItems(0).SubItems(19 + M).Text = Me.転圧TBox1.Text
            f温度.ListView1.Items(グリッド行).SubItems(16 + M).Text = Lbl1.Text '温度座標
            f温度.ListView1.Items(グリッド行).SubItems(19 + M).Text = 転圧TBox1.Text
            Me.到着TBox2.Focus()            '- 到着-温度
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
ERROR_P:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox1.Text = ""
        転圧TBox1.Focus()
    End Sub

    ''' <summary>
    ''' Point 2 uses coordinate subitem 2+H and columns 20+M to 23+M for label, arrival, spreading
    ''' and compaction. In general, point k uses subitem k+H and columns 12+4k+M to 15+4k+M. For
    ''' example, on page 1, point 2 uses subitem 2 and columns 20 to 23.
    ''' </summary>
    Private Sub 到着TBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 到着TBox2.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items.Item(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo ERROR_P
        If e.KeyChar = ChrW(Keys.Return) Then
            If 到着TBox2.Text = "" Then
                f温度.LV到着座標.Items(グリッド行).SubItems(2 + H).Text = "0"
                ' Lbl2 is point 2's own label, set to 2+H. It is cleared only when all three of
                ' point 2's boxes are empty.
                If 到着TBox2.Text = "" And 敷均TBox2.Text = "" And 転圧TBox2.Text = "" Then
                    Lbl2.Text = ""
                End If
            Else
                If CDbl(到着TBox2.Text) > 0 And CDbl(到着TBox2.Text) >= 100 And CDbl(到着TBox2.Text) <= 190 Then
                    Lbl2.Text = CStr(2 + H)
                    f温度.LV到着座標.Items(グリッド行).SubItems(2 + H).Text = CType(380 + (190 - CDbl(到着TBox2.Text)) * 3, String)
                Else
                    GoTo ERROR_P
                End If
            End If
            ListView1.SelectedItems(0).SubItems(20 + M).Text = Lbl2.Text
            ListView1.SelectedItems(0).SubItems(21 + M).Text = 到着TBox2.Text
            f温度.ListView1.Items(グリッド行).SubItems(20 + M).Text = Lbl2.Text '温度座標
            f温度.ListView1.Items(グリッド行).SubItems(21 + M).Text = 到着TBox2.Text
            Me.敷均TBox2.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
ERROR_P:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox2.Text = ""
        到着TBox2.Focus()
    End Sub
    ''' <summary>
    ''' This is point 2's spreading stage, which writes LV敷均座標 subitem 2+H and column 22+M, with the
    ''' same range check and error handling.
    ''' </summary>
    Private Sub 敷均TBox2_KeyPress1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 敷均TBox2.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items.Item(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo ERROR_P
        If e.KeyChar = ChrW(Keys.Return) Then
            If 敷均TBox2.Text = "" Then
                f温度.LV敷均座標.Items(グリッド行).SubItems(2 + H).Text = "0"
                If 到着TBox2.Text = "" And 敷均TBox2.Text = "" And 転圧TBox2.Text = "" Then
                    Lbl2.Text = ""
                End If
            Else
                If CDbl(敷均TBox2.Text) > 0 And CDbl(敷均TBox2.Text) >= 100 And CDbl(敷均TBox2.Text) <= 190 Then
                    Lbl2.Text = CStr(2 + H)
                    f温度.LV敷均座標.Items(グリッド行).SubItems(2 + H).Text = CType(380 + (190 - CDbl(敷均TBox2.Text)) * 3, String)
                Else
                    GoTo ERROR_P
                End If
            End If
            ListView1.SelectedItems(0).SubItems(20 + M).Text = Lbl2.Text
            ListView1.SelectedItems(0).SubItems(22 + M).Text = 敷均TBox2.Text
            f温度.ListView1.Items(グリッド行).SubItems(20 + M).Text = Lbl2.Text '温度座標
            f温度.ListView1.Items(グリッド行).SubItems(22 + M).Text = 敷均TBox2.Text
            Me.転圧TBox2.Focus()            '- 転圧-温度
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
ERROR_P:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox2.Text = ""
        敷均TBox2.Focus()
    End Sub


    ''' <summary>
    ''' This is point 2's compaction stage, which writes LV転圧座標 subitem 2+H and column 23+M.
    ''' </summary>
    Private Sub 転圧TBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 転圧TBox2.KeyPress
        グリッド行 = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items.Item(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo ERROR_P
        If e.KeyChar = ChrW(Keys.Return) Then
            If 転圧TBox2.Text = "" Then
                f温度.LV転圧座標.Items(グリッド行).SubItems(2 + H).Text = "0"
                If 到着TBox2.Text = "" And 敷均TBox2.Text = "" And 転圧TBox2.Text = "" Then
                    Lbl2.Text = ""
                End If
            Else
                If CDbl(転圧TBox2.Text) > 0 And CDbl(転圧TBox2.Text) >= 100 And CDbl(転圧TBox2.Text) <= 190 Then
                    Lbl2.Text = CStr(2 + H)
                    f温度.LV転圧座標.Items(グリッド行).SubItems(2 + H).Text = CType(380 + (190 - CDbl(転圧TBox2.Text)) * 3, String)
                Else
                    GoTo ERROR_P
                End If
            End If
            ListView1.SelectedItems(0).SubItems(20 + M).Text = Lbl2.Text       '温度座標
            ListView1.SelectedItems(0).SubItems(23 + M).Text = Me.転圧TBox2.Text
            f温度.ListView1.Items(グリッド行).SubItems(20 + M).Text = Lbl2.Text  '温度座標
            f温度.ListView1.Items(グリッド行).SubItems(23 + M).Text = 転圧TBox2.Text
            ' Focus moves to point 3's arrival box, continuing the point-by-point entry chain.
            Me.到着TBox3.Focus()            '- 到着-温度
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
ERROR_P:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox2.Text = ""
        転圧TBox2.Focus()
    End Sub

End Class
