' Takes Enter-key input from text boxes set out three per row (到着, 敷均 and 転圧) for rows 3 to 6, and
' checks that each value lies between 100 and 190. An accepted value becomes a plotting coordinate
' in the matching 座標 list view of form f温度. The raw value and that coordinate's column index go
' into both the selected item of this form's ListView1 and row a of f温度.ListView1. Every handler
' recomputes the shared class fields a, Pn, H and M from TB番号 and LV基本 on each keystroke. Focus
' moves across the row and then to the next row's 到着 box, and any runtime error shows a message
' and clears the box.
Partial Public Class frm温度データ入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every key press, but only Enter commits the value; other keys go straight to the
    ''' panel refresh. Row 3 uses coordinate column 3+H and record columns 24 to 27.
    ''' </summary>
    Private Sub 到着TBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 到着TBox3.KeyPress
        ' TB番号 is one-based, so "5" selects row index 4. These lines run before On Error, so a
        ' non-numeric TB番号 or Pn raises its error outside the L1 handler.
        a = CInt(TB番号.Text) - 1
        ' Pn is read as text from column 3 of the first LV基本 row and is converted implicitly when
        ' H and M are computed.
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        ' Each Pn block shifts the coordinate columns by 20 and the record columns by 80. For
        ' example, Pn = 2 gives H = 20 and M = 80, so this box writes coordinate column 23 and
        ' record columns 104 and 105.
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        ' From here on, any runtime error jumps to L1. Examples are text that cannot be converted
        ' and ListView1 having no selected item.
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            ' Empty input removes the point by writing "0" into its coordinate cell instead of
            ' leaving the old coordinate.
            If 到着TBox3.Text = "" Then
                f温度.LV到着座標.Items(a).SubItems(3 + H).Text = "0"
                ' The row label is cleared only when all three boxes of the row are empty, so it
                ' keeps its column index while any sibling box still holds a value.
                If 到着TBox3.Text = "" And 敷均TBox3.Text = "" And 転圧TBox3.Text = "" Then
                    Lbl3.Text = ""
                End If
            Else
                ' This is a string comparison, not a numeric one, so "0" itself is rejected here.
                ' "00" passes this test but fails the Val range check on the next line.
                If 到着TBox3.Text <= "0" Then GoTo L1
                ' Val reads the leading number and the bounds are inclusive, so 100 and 190 are
                ' accepted while 99.5 and 191 go to L1.
                If Val(到着TBox3.Text) < 100 Or Val(到着TBox3.Text) > 190 Then GoTo L1
                ' The label stores the coordinate column index, not the value: "3" when Pn is 1
                ' and "23" when Pn is 2. That index is copied into the record's label column
                ' below.
                Lbl3.Text = 3 + H
                ' The value maps linearly and inversely: 190 gives 380, 100 gives 650, and 150
                ' gives 380 + 40 * 3 = 500. Each degree moves the coordinate by 3.
                f温度.LV到着座標.Items(a).SubItems(3 + H).Text = 380 + (190 - 到着TBox3.Text) * 3
            End If
            ' The same cells are written to this form's selected item and to row a of
            ' f温度.ListView1 so that the two lists stay matched. Column 24+M is the label column
            ' shared by all three boxes of row 3, and 到着 uses 25+M.
            ListView1.SelectedItems(0).SubItems(24 + M).Text = Lbl3.Text
            ListView1.SelectedItems(0).SubItems(25 + M).Text = 到着TBox3.Text
            f温度.ListView1.Items(a).SubItems(24 + M).Text = Lbl3.Text
            f温度.ListView1.Items(a).SubItems(25 + M).Text = 到着TBox3.Text
            敷均TBox3.Focus()
        End If
        ' Hiding and re-showing Panel1 after every key press makes its contents redraw, including
        ' for keys other than Enter.
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
' The error path only clears and refocuses this box. Cells written before the failing step keep
' their new values.
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox3.Text = ""
        到着TBox3.Focus()
    End Sub

    ''' <summary>
    ''' Follows the same steps as 到着TBox3_KeyPress, but targets LV敷均座標 and record column 26+M, then
    ''' passes focus to 転圧TBox3.
    ''' </summary>
    Private Sub 敷均TBox3_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 敷均TBox3.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 敷均TBox3.Text = "" Then
                f温度.LV敷均座標.Items(a).SubItems(3 + H).Text = "0"
                ' Checks the same three row-3 boxes as the other handlers, so the label is cleared
                ' only by whichever box empties last.
                If 到着TBox3.Text = "" And 敷均TBox3.Text = "" And 転圧TBox3.Text = "" Then
                    Lbl3.Text = ""
                End If
            Else
                If 敷均TBox3.Text <= "0" Then GoTo L1
                If Val(敷均TBox3.Text) < 100 Or Val(敷均TBox3.Text) > 190 Then GoTo L1
                Lbl3.Text = 3 + H
                ' Uses the same mapping as the 到着 box, so equal values in different boxes of a row
                ' give the same coordinate in different list views.
                f温度.LV敷均座標.Items(a).SubItems(3 + H).Text = 380 + (190 - 敷均TBox3.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(24 + M).Text = Lbl3.Text
            ' 敷均 is the second value column after the shared label column: 26 + M, which is 106
            ' when Pn is 2.
            ListView1.SelectedItems(0).SubItems(26 + M).Text = 敷均TBox3.Text
            f温度.ListView1.Items(a).SubItems(24 + M).Text = Lbl3.Text
            f温度.ListView1.Items(a).SubItems(26 + M).Text = 敷均TBox3.Text
            転圧TBox3.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox3.Text = ""
        敷均TBox3.Focus()
    End Sub

    ''' <summary>
    ''' Handles the last box of row 3; it writes LV転圧座標 and record column 27+M, then moves focus to
    ''' 到着TBox4 to start row 4.
    ''' </summary>
    Private Sub 転圧TBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 転圧TBox3.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 転圧TBox3.Text = "" Then
                f温度.LV転圧座標.Items(a).SubItems(3 + H).Text = "0"
                If 到着TBox3.Text = "" And 敷均TBox3.Text = "" And 転圧TBox3.Text = "" Then
                    Lbl3.Text = ""
                End If
            Else
                If 転圧TBox3.Text <= "0" Then GoTo L1
                If Val(転圧TBox3.Text) < 100 Or Val(転圧TBox3.Text) > 190 Then GoTo L1
                Lbl3.Text = 3 + H
                ' Row 3 has one coordinate column per list view, so each of the three boxes fills
                ' its own list at the same 3+H index.
                f温度.LV転圧座標.Items(a).SubItems(3 + H).Text = 380 + (190 - 転圧TBox3.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(24 + M).Text = Lbl3.Text
            ' 転圧 takes the third value column, 27+M, which completes the four record cells 24 to
            ' 27 for row 3.
            ListView1.SelectedItems(0).SubItems(27 + M).Text = 転圧TBox3.Text
            f温度.ListView1.Items(a).SubItems(24 + M).Text = Lbl3.Text
            f温度.ListView1.Items(a).SubItems(27 + M).Text = 転圧TBox3.Text
            到着TBox4.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox3.Text = ""
        転圧TBox3.Focus()
    End Sub

    ''' <summary>
    ''' Row 4 repeats the row-3 logic one coordinate column to the right (4+H) and four record
    ''' columns further on (28 to 31).
    ''' </summary>
    Private Sub 到着TBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 到着TBox4.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 到着TBox4.Text = "" Then
                f温度.LV到着座標.Items(a).SubItems(4 + H).Text = "0"
                ' The emptiness test now covers the row-4 boxes only, so row 3's values never
                ' affect Lbl4.
                If 到着TBox4.Text = "" And 敷均TBox4.Text = "" And 転圧TBox4.Text = "" Then
                    Lbl4.Text = ""
                End If
            Else
                If 到着TBox4.Text <= "0" Then GoTo L1
                If Val(到着TBox4.Text) < 100 Or Val(到着TBox4.Text) > 190 Then GoTo L1
                ' When Pn is 3, H is 40 and the label becomes "44", the coordinate column used
                ' just below.
                Lbl4.Text = 4 + H
                f温度.LV到着座標.Items(a).SubItems(4 + H).Text = 380 + (190 - 到着TBox4.Text) * 3
            End If
            ' With Pn 1 the label goes to column 28 and 到着 to 29. With Pn 2, M is 80, so these
            ' become 108 and 109.
            ListView1.SelectedItems(0).SubItems(28 + M).Text = Lbl4.Text
            ListView1.SelectedItems(0).SubItems(29 + M).Text = 到着TBox4.Text
            f温度.ListView1.Items(a).SubItems(28 + M).Text = Lbl4.Text
            f温度.ListView1.Items(a).SubItems(29 + M).Text = 到着TBox4.Text
            敷均TBox4.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox4.Text = ""
        到着TBox4.Focus()
    End Sub

    ''' <summary>
    ''' Handles the 敷均 box of row 4, writing LV敷均座標 at 4+H and record column 30+M, then moving on to
    ''' 転圧TBox4.
    ''' </summary>
    Private Sub 敷均TBox4_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 敷均TBox4.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 敷均TBox4.Text = "" Then
                f温度.LV敷均座標.Items(a).SubItems(4 + H).Text = "0"
                If 到着TBox4.Text = "" And 敷均TBox4.Text = "" And 転圧TBox4.Text = "" Then
                    Lbl4.Text = ""
                End If
            Else
                If 敷均TBox4.Text <= "0" Then GoTo L1
                If Val(敷均TBox4.Text) < 100 Or Val(敷均TBox4.Text) > 190 Then GoTo L1
                Lbl4.Text = 4 + H
                f温度.LV敷均座標.Items(a).SubItems(4 + H).Text = 380 + (190 - 敷均TBox4.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(28 + M).Text = Lbl4.Text
            ' Column 30+M holds 敷均 for row 4, two past the label column at 28+M.
            ListView1.SelectedItems(0).SubItems(30 + M).Text = 敷均TBox4.Text
            f温度.ListView1.Items(a).SubItems(28 + M).Text = Lbl4.Text
            f温度.ListView1.Items(a).SubItems(30 + M).Text = 敷均TBox4.Text
            転圧TBox4.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox4.Text = ""
        敷均TBox4.Focus()
    End Sub

    ''' <summary>
    ''' Handles the 転圧 box of row 4, writing LV転圧座標 and record column 31+M, then passing focus to
    ''' 到着TBox5.
    ''' </summary>
    Private Sub 転圧TBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 転圧TBox4.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 転圧TBox4.Text = "" Then
                f温度.LV転圧座標.Items(a).SubItems(4 + H).Text = "0"
                If 到着TBox4.Text = "" And 敷均TBox4.Text = "" And 転圧TBox4.Text = "" Then
                    Lbl4.Text = ""
                End If
            Else
                If 転圧TBox4.Text <= "0" Then GoTo L1
                If Val(転圧TBox4.Text) < 100 Or Val(転圧TBox4.Text) > 190 Then GoTo L1
                Lbl4.Text = 4 + H
                ' An entry of 120 here gives 380 + 70 * 3 = 590 in LV転圧座標 column 4+H.
                f温度.LV転圧座標.Items(a).SubItems(4 + H).Text = 380 + (190 - 転圧TBox4.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(28 + M).Text = Lbl4.Text
            ListView1.SelectedItems(0).SubItems(31 + M).Text = 転圧TBox4.Text
            f温度.ListView1.Items(a).SubItems(28 + M).Text = Lbl4.Text
            f温度.ListView1.Items(a).SubItems(31 + M).Text = 転圧TBox4.Text
            到着TBox5.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox4.Text = ""
        転圧TBox4.Focus()
    End Sub

    ''' <summary>
    ''' Row 5 uses coordinate column 5+H and record columns 32 to 35, again four past the previous
    ''' row.
    ''' </summary>
    Private Sub 到着TBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 到着TBox5.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 到着TBox5.Text = "" Then
                f温度.LV到着座標.Items(a).SubItems(5 + H).Text = "0"
                If 到着TBox5.Text = "" And 敷均TBox5.Text = "" And 転圧TBox5.Text = "" Then
                    Lbl5.Text = ""
                End If
            Else
                If 到着TBox5.Text <= "0" Then GoTo L1
                If Val(到着TBox5.Text) < 100 Or Val(到着TBox5.Text) > 190 Then GoTo L1
                ' Lbl5 holds the column index for row 5, for example "5" when Pn is 1 and "25"
                ' when Pn is 2.
                Lbl5.Text = 5 + H
                f温度.LV到着座標.Items(a).SubItems(5 + H).Text = 380 + (190 - 到着TBox5.Text) * 3
            End If
            ' Label column 32+M, followed by 到着 at 33+M, in both list views.
            ListView1.SelectedItems(0).SubItems(32 + M).Text = Lbl5.Text
            ListView1.SelectedItems(0).SubItems(33 + M).Text = 到着TBox5.Text
            f温度.ListView1.Items(a).SubItems(32 + M).Text = Lbl5.Text
            f温度.ListView1.Items(a).SubItems(33 + M).Text = 到着TBox5.Text
            敷均TBox5.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox5.Text = ""
        到着TBox5.Focus()
    End Sub

    ''' <summary>
    ''' Handles the 敷均 box of row 5: it writes LV敷均座標 at 5+H and record column 34+M, then moves to
    ''' 転圧TBox5.
    ''' </summary>
    Private Sub 敷均TBox5_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 敷均TBox5.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 敷均TBox5.Text = "" Then
                f温度.LV敷均座標.Items(a).SubItems(5 + H).Text = "0"
                If 到着TBox5.Text = "" And 敷均TBox5.Text = "" And 転圧TBox5.Text = "" Then
                    Lbl5.Text = ""
                End If
            Else
                If 敷均TBox5.Text <= "0" Then GoTo L1
                If Val(敷均TBox5.Text) < 100 Or Val(敷均TBox5.Text) > 190 Then GoTo L1
                Lbl5.Text = 5 + H
                f温度.LV敷均座標.Items(a).SubItems(5 + H).Text = 380 + (190 - 敷均TBox5.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(32 + M).Text = Lbl5.Text
            ' Column 34+M holds 敷均 for row 5.
            ListView1.SelectedItems(0).SubItems(34 + M).Text = 敷均TBox5.Text
            f温度.ListView1.Items(a).SubItems(32 + M).Text = Lbl5.Text
            f温度.ListView1.Items(a).SubItems(34 + M).Text = 敷均TBox5.Text
            転圧TBox5.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox5.Text = ""
        敷均TBox5.Focus()
    End Sub

    ''' <summary>
    ''' Handles the 転圧 box of row 5: it writes LV転圧座標 and record column 35+M, then passes focus to
    ''' 到着TBox6.
    ''' </summary>
    Private Sub 転圧TBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 転圧TBox5.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 転圧TBox5.Text = "" Then
                f温度.LV転圧座標.Items(a).SubItems(5 + H).Text = "0"
                If 到着TBox5.Text = "" And 敷均TBox5.Text = "" And 転圧TBox5.Text = "" Then
                    Lbl5.Text = ""
                End If
            Else
                If 転圧TBox5.Text <= "0" Then GoTo L1
                If Val(転圧TBox5.Text) < 100 Or Val(転圧TBox5.Text) > 190 Then GoTo L1
                Lbl5.Text = 5 + H
                f温度.LV転圧座標.Items(a).SubItems(5 + H).Text = 380 + (190 - 転圧TBox5.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(32 + M).Text = Lbl5.Text
            ' Column 35+M, the last of row 5's four cells.
            ListView1.SelectedItems(0).SubItems(35 + M).Text = 転圧TBox5.Text
            f温度.ListView1.Items(a).SubItems(32 + M).Text = Lbl5.Text
            f温度.ListView1.Items(a).SubItems(35 + M).Text = 転圧TBox5.Text
            到着TBox6.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox5.Text = ""
        転圧TBox5.Focus()
    End Sub

    ''' <summary>
    ''' Row 6 uses coordinate column 6+H, label column 36+M and 到着 column 37+M, then moves focus to
    ''' 敷均TBox6.
    ''' </summary>
    Private Sub 到着TBox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 到着TBox6.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 到着TBox6.Text = "" Then
                f温度.LV到着座標.Items(a).SubItems(6 + H).Text = "0"
                If 到着TBox6.Text = "" And 敷均TBox6.Text = "" And 転圧TBox6.Text = "" Then
                    Lbl6.Text = ""
                End If
            Else
                If 到着TBox6.Text <= "0" Then GoTo L1
                If Val(到着TBox6.Text) < 100 Or Val(到着TBox6.Text) > 190 Then GoTo L1
                Lbl6.Text = 6 + H
                ' An entry of 175 here gives 380 + 15 * 3 = 425 in LV到着座標 column 6+H.
                f温度.LV到着座標.Items(a).SubItems(6 + H).Text = 380 + (190 - 到着TBox6.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(36 + M).Text = Lbl6.Text
            ListView1.SelectedItems(0).SubItems(37 + M).Text = 到着TBox6.Text
            f温度.ListView1.Items(a).SubItems(36 + M).Text = Lbl6.Text
            ' Row a of f温度.ListView1 receives the same label and value as this form's selected
            ' item, matching the earlier rows.
            f温度.ListView1.Items(a).SubItems(37 + M).Text = 到着TBox6.Text
            敷均TBox6.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        ' Shows the same message and recovery as every other box: the text is cleared and focus
        ' stays here until a valid value or an empty entry is given.
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox6.Text = ""
        到着TBox6.Focus()
    End Sub

End Class
