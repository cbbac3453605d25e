' Key handlers for the 到着, 敷均 and 転圧 boxes of rows 6 to 9 on this form. On Enter, each one checks
' the typed reading, writes a plotted value into the matching coordinate list on f温度, then copies
' the reading into this form's selected ListView1 row and into row a of f温度.ListView1. Every
' handler recomputes the shared fields a, Pn, H and M from TB番号 and the first row of f温度.LV基本, so
' both must hold numbers before any entry. A good entry moves focus to the next box, 敷均6 through
' 転圧9; a bad one shows an error, clears the box and keeps focus.
Partial Public Class frm温度データ入力
    Inherits System.Windows.Forms.Form

    Private Sub 敷均TBox6_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 敷均TBox6.KeyPress

        ' TB番号 holds a 1-based record number; a is the 0-based item index used in both f温度
        ' coordinate lists and in f温度.ListView1. These four lines run on every key press, not only
        ' on Enter.
        a = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        ' H shifts the coordinate column by 20 per Pn step and M shifts the ListView1 columns by
        ' 80, so each Pn owns its own block. For example, Pn = 2 gives H = 20 and M = 80, so row 6
        ' uses coordinate column 26 and ListView1 columns 116 and 118.
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)

        ' From here on, a failed conversion, a row index out of range, or no selected row in
        ' ListView1 jumps to the message. The field is then cleared and refocused; what was
        ' written before the failing line is kept.
        On Error GoTo ERR4
        If e.KeyChar = ChrW(Keys.Return) Then
            ' An empty box is accepted and puts "0" in the coordinate cell. The label is cleared
            ' only when all three row-6 boxes are empty; otherwise it keeps its last column
            ' number, which is written below.
            If 敷均TBox6.Text = "" Then
                f温度.LV敷均座標.Items(a).SubItems(6 + H).Text = "0"
                If 到着TBox6.Text = "" And 敷均TBox6.Text = "" And 転圧TBox6.Text = "" Then
                    Lbl6.Text = ""
                End If
            ElseIf CDbl(敷均TBox6.Text) <= 0 Then
                GoTo ERR4
            ElseIf CDbl(敷均TBox6.Text) < 100 Or CDbl(敷均TBox6.Text) > 190 Then
                ' Readings outside 100 to 190 inclusive get the same message as text that CDbl
                ' cannot convert, since On Error also sends that failure to ERR4.
                GoTo ERR4
            Else
                ' Lbl6 holds the coordinate column number, assigned from an Integer and shown as
                ' text, e.g. "26" when Pn = 2.
                Lbl6.Text = 6 + H
                ' The plotted value falls as the reading rises, 380 + (190 - reading) * 3: 190
                ' gives 380, 150 gives 500 and 100 gives 650. The subtraction converts the box
                ' text to Double implicitly.
                f温度.LV敷均座標.Items(a).SubItems(6 + H).Text = CStr(380 + (190 - 敷均TBox6.Text) * 3)
            End If
            ' Both list views get the same cells: column 36+M takes the row-6 column number and
            ' 38+M the 敷均 reading, which is an empty string after an empty entry. With no row
            ' selected in ListView1, this line fails before f温度.ListView1 is touched.
            ListView1.SelectedItems(0).SubItems(36 + M).Text = Lbl6.Text
            ListView1.SelectedItems(0).SubItems(38 + M).Text = 敷均TBox6.Text
            f温度.ListView1.Items(a).SubItems(36 + M).Text = Lbl6.Text
            f温度.ListView1.Items(a).SubItems(38 + M).Text = 敷均TBox6.Text

            転圧TBox6.Focus()
        End If
        ' Panel1 is hidden and shown again on every key press, Enter or not, including after a
        ' valid or empty entry.
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
ERR4:   MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox6.Text = ""
        敷均TBox6.Focus()

    End Sub

    Private Sub 転圧TBox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 転圧TBox6.KeyPress

        a = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)

        On Error GoTo ERR5
        If e.KeyChar = ChrW(Keys.Return) Then
            If 転圧TBox6.Text = "" Then
                ' Uses the same empty rule as 敷均TBox6 but on LV転圧座標. The label test checks the
                ' same three row-6 boxes, so clearing the last non-empty one blanks Lbl6.
                f温度.LV転圧座標.Items(a).SubItems(6 + H).Text = "0"
                If 到着TBox6.Text = "" And 敷均TBox6.Text = "" And 転圧TBox6.Text = "" Then
                    Lbl6.Text = ""
                End If
            ElseIf CDbl(転圧TBox6.Text) <= 0 Then
                GoTo ERR5
            ElseIf CDbl(転圧TBox6.Text) < 100 Or CDbl(転圧TBox6.Text) > 190 Then
                GoTo ERR5
            Else
                ' 到着, 敷均 and 転圧 of a row all write the same label, so column 36+M holds 6+H
                ' whenever any of them last took a valid reading.
                Lbl6.Text = 6 + H
                f温度.LV転圧座標.Items(a).SubItems(6 + H).Text = CStr(380 + (190 - 転圧TBox6.Text) * 3)
            End If
            ListView1.SelectedItems(0).SubItems(36 + M).Text = Lbl6.Text
            ' The 転圧 reading goes to column 39+M, beside the 敷均 reading at 38+M.
            ListView1.SelectedItems(0).SubItems(39 + M).Text = 転圧TBox6.Text
            f温度.ListView1.Items(a).SubItems(36 + M).Text = Lbl6.Text
            f温度.ListView1.Items(a).SubItems(39 + M).Text = 転圧TBox6.Text

            到着TBox7.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
ERR5:   MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox6.Text = ""
        転圧TBox6.Focus()

    End Sub

    Private Sub 到着TBox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 到着TBox7.KeyPress

        a = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)

        On Error GoTo ERR6
        If e.KeyChar = ChrW(Keys.Return) Then
            If 到着TBox7.Text = "" Then
                ' Row 7 shifts every offset by one row: coordinate column 7+H on LV到着座標, and Lbl7
                ' instead of Lbl6.
                f温度.LV到着座標.Items(a).SubItems(7 + H).Text = "0"
                If 到着TBox7.Text = "" And 敷均TBox7.Text = "" And 転圧TBox7.Text = "" Then
                    Lbl7.Text = ""
                End If
            ElseIf CDbl(到着TBox7.Text) <= 0 Then
                GoTo ERR6
            ElseIf CDbl(到着TBox7.Text) < 100 Or CDbl(到着TBox7.Text) > 190 Then
                GoTo ERR6
            Else
                Lbl7.Text = 7 + H
                ' For example, with Pn = 1 (H = 0) a reading of 120 stores 380 + 70 * 3 = 590 in
                ' column 7.
                f温度.LV到着座標.Items(a).SubItems(7 + H).Text = CStr(380 + (190 - 到着TBox7.Text) * 3)
            End If
            ' Each row owns four ListView1 columns: the column number, then the 到着, 敷均 and 転圧
            ' readings. Row N starts at 36 + 4 * (N - 6) + M, so row 7 uses 40 to 43.
            ListView1.SelectedItems(0).SubItems(40 + M).Text = Lbl7.Text
            ListView1.SelectedItems(0).SubItems(41 + M).Text = 到着TBox7.Text
            f温度.ListView1.Items(a).SubItems(40 + M).Text = Lbl7.Text
            f温度.ListView1.Items(a).SubItems(41 + M).Text = 到着TBox7.Text

            敷均TBox7.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
' The row-7 到着 box is cleared and refocused, so a new value must be typed before focus can move to
' 敷均TBox7.
ERR6:   MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox7.Text = ""
        到着TBox7.Focus()

    End Sub

    Private Sub 敷均TBox7_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 敷均TBox7.KeyPress

        a = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)

        On Error GoTo ERR7
        If e.KeyChar = ChrW(Keys.Return) Then
            If 敷均TBox7.Text = "" Then
                ' Clears only the 敷均 coordinate of row 7; the 到着 and 転圧 cells for the same row are
                ' left as they are.
                f温度.LV敷均座標.Items(a).SubItems(7 + H).Text = "0"
                If 到着TBox7.Text = "" And 敷均TBox7.Text = "" And 転圧TBox7.Text = "" Then
                    Lbl7.Text = ""
                End If
            ElseIf CDbl(敷均TBox7.Text) <= 0 Then
                GoTo ERR7
            ElseIf CDbl(敷均TBox7.Text) < 100 Or CDbl(敷均TBox7.Text) > 190 Then
                GoTo ERR7
            Else
                Lbl7.Text = 7 + H
                ' The same formula applies on LV敷均座標, e.g. a reading of 175 gives 380 + 15 * 3 =
                ' 425.
                f温度.LV敷均座標.Items(a).SubItems(7 + H).Text = CStr(380 + (190 - 敷均TBox7.Text) * 3)
            End If
            ListView1.SelectedItems(0).SubItems(40 + M).Text = Lbl7.Text
            ' The 敷均 reading of row 7 lands in column 42+M, two columns after the shared
            ' column-number cell at 40+M.
            ListView1.SelectedItems(0).SubItems(42 + M).Text = 敷均TBox7.Text
            f温度.ListView1.Items(a).SubItems(40 + M).Text = Lbl7.Text
            f温度.ListView1.Items(a).SubItems(42 + M).Text = 敷均TBox7.Text

            転圧TBox7.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
ERR7:   MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox7.Text = ""
        敷均TBox7.Focus()

    End Sub

    Private Sub 転圧TBox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 転圧TBox7.KeyPress

        a = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)

        On Error GoTo ERR8
        If e.KeyChar = ChrW(Keys.Return) Then
            If 転圧TBox7.Text = "" Then
                ' Empty 転圧 input for row 7 writes "0" to LV転圧座標 at 7+H and still copies the empty
                ' text into column 43+M below.
                f温度.LV転圧座標.Items(a).SubItems(7 + H).Text = "0"
                If 到着TBox7.Text = "" And 敷均TBox7.Text = "" And 転圧TBox7.Text = "" Then
                    Lbl7.Text = ""
                End If
            ElseIf CDbl(転圧TBox7.Text) <= 0 Then
                GoTo ERR8
            ElseIf CDbl(転圧TBox7.Text) < 100 Or CDbl(転圧TBox7.Text) > 190 Then
                GoTo ERR8
            Else
                Lbl7.Text = 7 + H
                f温度.LV転圧座標.Items(a).SubItems(7 + H).Text = CStr(380 + (190 - 転圧TBox7.Text) * 3)
            End If
            ListView1.SelectedItems(0).SubItems(40 + M).Text = Lbl7.Text
            ListView1.SelectedItems(0).SubItems(43 + M).Text = 転圧TBox7.Text
            f温度.ListView1.Items(a).SubItems(40 + M).Text = Lbl7.Text
            ' This is the last write for row 7; after it, focus moves on to 到着TBox8, the first box
            ' of row 8.
            f温度.ListView1.Items(a).SubItems(43 + M).Text = 転圧TBox7.Text

            到着TBox8.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
ERR8:   MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox7.Text = ""
        転圧TBox7.Focus()

    End Sub

    Private Sub 到着TBox8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 到着TBox8.KeyPress

        a = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)

        On Error GoTo ERR13
        If e.KeyChar = ChrW(Keys.Return) Then
            If 到着TBox8.Text = "" Then
                ' Row 8 uses coordinate column 8+H and Lbl8 for its column number.
                f温度.LV到着座標.Items(a).SubItems(8 + H).Text = "0"
                If 到着TBox8.Text = "" And 敷均TBox8.Text = "" And 転圧TBox8.Text = "" Then
                    Lbl8.Text = ""
                End If
            ElseIf CDbl(到着TBox8.Text) <= 0 Then
                GoTo ERR13
            ElseIf CDbl(到着TBox8.Text) < 100 Or CDbl(到着TBox8.Text) > 190 Then
                GoTo ERR13
            Else
                ' For example, Pn = 3 gives H = 40, so Lbl8 shows 48, and M = 160 puts it in
                ' ListView1 column 204.
                Lbl8.Text = 8 + H
                f温度.LV到着座標.Items(a).SubItems(8 + H).Text = CStr(380 + (190 - 到着TBox8.Text) * 3)
            End If
            ListView1.SelectedItems(0).SubItems(44 + M).Text = Lbl8.Text
            ' The 到着 reading of row 8 goes to column 45+M, e.g. 205 when Pn = 3.
            ListView1.SelectedItems(0).SubItems(45 + M).Text = 到着TBox8.Text
            f温度.ListView1.Items(a).SubItems(44 + M).Text = Lbl8.Text
            f温度.ListView1.Items(a).SubItems(45 + M).Text = 到着TBox8.Text

            敷均TBox8.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
ERR13:  MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox8.Text = ""
        到着TBox8.Focus()

    End Sub

    Private Sub 敷均TBox8_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 敷均TBox8.KeyPress

        a = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)

        On Error GoTo ERR14
        If e.KeyChar = ChrW(Keys.Return) Then
            If 敷均TBox8.Text = "" Then
                ' The empty rule again: the coordinate cell gets "0", and Lbl8 is cleared only if
                ' 到着TBox8 and 転圧TBox8 are empty too.
                f温度.LV敷均座標.Items(a).SubItems(8 + H).Text = "0"
                If 到着TBox8.Text = "" And 敷均TBox8.Text = "" And 転圧TBox8.Text = "" Then
                    Lbl8.Text = ""
                End If
            ElseIf CDbl(敷均TBox8.Text) <= 0 Then
                GoTo ERR14
            ElseIf CDbl(敷均TBox8.Text) < 100 Or CDbl(敷均TBox8.Text) > 190 Then
                GoTo ERR14
            Else
                Lbl8.Text = 8 + H
                f温度.LV敷均座標.Items(a).SubItems(8 + H).Text = CStr(380 + (190 - 敷均TBox8.Text) * 3)
            End If
            ListView1.SelectedItems(0).SubItems(44 + M).Text = Lbl8.Text
            ' The 敷均 reading of row 8 is column 46+M in both list views.
            ListView1.SelectedItems(0).SubItems(46 + M).Text = 敷均TBox8.Text
            f温度.ListView1.Items(a).SubItems(44 + M).Text = Lbl8.Text
            f温度.ListView1.Items(a).SubItems(46 + M).Text = 敷均TBox8.Text

            転圧TBox8.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
ERR14:  MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox8.Text = ""
        敷均TBox8.Focus()

    End Sub

    Private Sub 転圧TBox8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 転圧TBox8.KeyPress

        a = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)

        On Error GoTo ERR15
        If e.KeyChar = ChrW(Keys.Return) Then
            If 転圧TBox8.Text = "" Then
                ' Empty 転圧 input for row 8 writes "0" at 8+H on LV転圧座標.
                f温度.LV転圧座標.Items(a).SubItems(8 + H).Text = "0"
                If 到着TBox8.Text = "" And 敷均TBox8.Text = "" And 転圧TBox8.Text = "" Then
                    Lbl8.Text = ""
                End If
            ElseIf CDbl(転圧TBox8.Text) <= 0 Then
                GoTo ERR15
            ElseIf CDbl(転圧TBox8.Text) < 100 Or CDbl(転圧TBox8.Text) > 190 Then
                GoTo ERR15
            Else
                Lbl8.Text = 8 + H
                f温度.LV転圧座標.Items(a).SubItems(8 + H).Text = CStr(380 + (190 - 転圧TBox8.Text) * 3)
            End If
            ListView1.SelectedItems(0).SubItems(44 + M).Text = Lbl8.Text
            ' The 転圧 reading of row 8 is column 47+M, the last of row 8's block. The next row
            ' starts at 48+M.
            ListView1.SelectedItems(0).SubItems(47 + M).Text = 転圧TBox8.Text
            f温度.ListView1.Items(a).SubItems(44 + M).Text = Lbl8.Text
            f温度.ListView1.Items(a).SubItems(47 + M).Text = 転圧TBox8.Text

            到着TBox9.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
' Reached from the range checks or from any runtime error after On Error. Cells already written in
' this call keep their new text.
ERR15:  MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox8.Text = ""
        転圧TBox8.Focus()

    End Sub

    Private Sub 到着TBox9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 到着TBox9.KeyPress

        a = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)

        On Error GoTo ERR16
        If e.KeyChar = ChrW(Keys.Return) Then
            If 到着TBox9.Text = "" Then
                ' Row 9 uses coordinate column 9+H on LV到着座標 and Lbl9.
                f温度.LV到着座標.Items(a).SubItems(9 + H).Text = "0"
                If 到着TBox9.Text = "" And 敷均TBox9.Text = "" And 転圧TBox9.Text = "" Then
                    Lbl9.Text = ""
                End If
            ElseIf CDbl(到着TBox9.Text) <= 0 Then
                GoTo ERR16
            ElseIf CDbl(到着TBox9.Text) < 100 Or CDbl(到着TBox9.Text) > 190 Then
                GoTo ERR16
            Else
                ' With Pn = 1, Lbl9 shows 9; a reading of 100, the lowest accepted, stores 650.
                Lbl9.Text = 9 + H
                f温度.LV到着座標.Items(a).SubItems(9 + H).Text = CStr(380 + (190 - 到着TBox9.Text) * 3)
            End If
            ' Row 9's block starts at 48+M for the column number and 49+M for the 到着 reading.
            ListView1.SelectedItems(0).SubItems(48 + M).Text = Lbl9.Text
            ListView1.SelectedItems(0).SubItems(49 + M).Text = 到着TBox9.Text
            f温度.ListView1.Items(a).SubItems(48 + M).Text = Lbl9.Text
            f温度.ListView1.Items(a).SubItems(49 + M).Text = 到着TBox9.Text

            敷均TBox9.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
ERR16:  MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox9.Text = ""
        到着TBox9.Focus()

    End Sub

    Private Sub 敷均TBox9_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 敷均TBox9.KeyPress

        a = CInt(TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)

        On Error GoTo ERR17
        If e.KeyChar = ChrW(Keys.Return) Then
            If 敷均TBox9.Text = "" Then
                ' Clearing 敷均TBox9 writes "0" at 9+H on LV敷均座標. Lbl9 is blanked only when all
                ' three row-9 boxes are empty.
                f温度.LV敷均座標.Items(a).SubItems(9 + H).Text = "0"
                If 到着TBox9.Text = "" And 敷均TBox9.Text = "" And 転圧TBox9.Text = "" Then
                    Lbl9.Text = ""
                End If
            ElseIf CDbl(敷均TBox9.Text) <= 0 Then
                GoTo ERR17
            ElseIf CDbl(敷均TBox9.Text) < 100 Or CDbl(敷均TBox9.Text) > 190 Then
                GoTo ERR17
            Else
                Lbl9.Text = 9 + H
                ' For example, with Pn = 2 this writes to LV敷均座標 column 29, and a reading of 190
                ' gives 380.
                f温度.LV敷均座標.Items(a).SubItems(9 + H).Text = CStr(380 + (190 - 敷均TBox9.Text) * 3)
            End If
            ListView1.SelectedItems(0).SubItems(48 + M).Text = Lbl9.Text
            ' The 敷均 reading of row 9 goes to column 50+M; focus then moves to 転圧TBox9.
            ListView1.SelectedItems(0).SubItems(50 + M).Text = 敷均TBox9.Text
            f温度.ListView1.Items(a).SubItems(48 + M).Text = Lbl9.Text
            f温度.ListView1.Items(a).SubItems(50 + M).Text = 敷均TBox9.Text

            転圧TBox9.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
' The row-9 敷均 box is cleared and refocused, and columns 48+M and 50+M are left as they were
' before this call.
ERR17:  MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox9.Text = ""
        敷均TBox9.Focus()

    End Sub

End Class
