' Handles the Enter key in the three temperature boxes (到着, 敷均, 転圧) for points 16 to 19. Each
' reading is checked to lie between 100 and 190, turned into a plotting value of 380 + (190 − T) ×
' 3, and written into the matching coordinate list (LV到着座標, LV敷均座標 or LV転圧座標) on f温度. The point
' label and the raw reading are also copied into this form's ListView1 and into f温度.ListView1.
' Every handler recomputes the class-level a, Pn, H and M before using them. Focus then moves 敷均16
' → 転圧16 → 到着17 → 敷均17 → … → 敷均19 → 転圧19.
Partial Public Class frm温度データ入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the spreading temperature for point 16 when Enter is pressed. On bad input it shows
    ''' an error and clears the box.
    ''' </summary>
    Private Sub 敷均TBox16_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 敷均TBox16.KeyPress
        ' Turns the 1-based record number typed in TB番号 into a 0-based row index, used for both
        ' f温度 list views. A non-numeric TB番号 raises here, before On Error is active, so L1 does
        ' not catch it.
        a = CInt(TB番号.Text) - 1
        ' Pn comes from the fourth column of the first row of LV基本 and is converted implicitly to
        ' a number.
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        ' Each Pn block holds 20 coordinate sub-items, so H shifts the index. With Pn = 2, H = 20,
        ' and point 16 maps to sub-item 36.
        H = 20 * (Pn - 1)
        ' Each Pn block holds 80 ListView1 columns, four per point for points 1 to 20. With Pn =
        ' 2, M = 80, and point 16's label column 76 becomes 156.
        M = 80 * (Pn - 1)
        ' Errors after this line jump to L1. These include a failed CDbl, a missing row or
        ' sub-item, and no selected row in ListView1.
        On Error GoTo L1
        ' Other keys fall through without being handled, so ordinary typing still reaches the box.
        ' Only the Panel1 refresh below runs for them.
        If e.KeyChar = vbCr Then
            If 敷均TBox16.Text = "" Then
                ' An empty box plots as "0" instead of leaving the previous coordinate in place.
                f温度.LV敷均座標.Items(a).SubItems(16 + H).Text = "0"
                ' The point label is cleared only when all three readings for this point are
                ' empty. Clearing one reading therefore keeps the label if another reading
                ' remains.
                If 到着TBox16.Text = "" And 敷均TBox16.Text = "" And 転圧TBox16.Text = "" Then Lbl16.Text = ""
            Else
                ' This is a string comparison made before any conversion. Text that sorts at or
                ' below "0", such as "0" itself or a leading minus sign, goes straight to the
                ' error path.
                If 敷均TBox16.Text <= "0" Then GoTo L1
                ' Anything outside 100–190 is refused, and text that CDbl cannot parse also ends
                ' at L1.
                If CDbl(敷均TBox16.Text) < 100 Or CDbl(敷均TBox16.Text) > 190 Then GoTo L1
                ' The label holds the shifted point index as text, for example 16 + 20 = "36" when
                ' Pn = 2.
                Lbl16.Text = 16 + H
                ' The string is coerced to a number for the arithmetic. 190 plots at 380 and 100
                ' plots at 650, so a higher temperature gives a smaller value. For 150: 380 + 40 ×
                ' 3 = 500.
                f温度.LV敷均座標.Items(a).SubItems(16 + H).Text = 380 + (190 - 敷均TBox16.Text) * 3
            End If
            ' Columns 76–79 (+M) hold point 16's label, arrival, spreading and compaction
            ' readings. This handler fills the label and spreading columns. An empty entry still
            ' writes the label and an empty reading.
            ListView1.SelectedItems(0).SubItems(76 + M).Text = Lbl16.Text
            ListView1.SelectedItems(0).SubItems(78 + M).Text = 敷均TBox16.Text
            ' The same two values go to the same row of f温度.ListView1, so both lists stay in step.
            f温度.ListView1.Items(a).SubItems(76 + M).Text = Lbl16.Text
            f温度.ListView1.Items(a).SubItems(78 + M).Text = 敷均TBox16.Text
            転圧TBox16.Focus()
        End If
        ' This sits outside the Enter check, so it runs on every key press. Hiding and reshowing
        ' Panel1 makes it repaint.
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
' Reached only through GoTo or a runtime error after On Error. The message asks the user to
' re-enter, and the box is emptied and refocused.
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox16.Text = ""
        敷均TBox16.Focus()
    End Sub
    ''' <summary>
    ''' Same flow as the spreading handler, but for compaction at point 16. It writes to LV転圧座標 and
    ''' column 79 + M, then moves on to point 17's arrival box.
    ''' </summary>
    Private Sub 転圧TBox16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 転圧TBox16.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 転圧TBox16.Text = "" Then
                ' Like the other empty cases, this clears the plotted compaction value for this
                ' point to "0".
                f温度.LV転圧座標.Items(a).SubItems(16 + H).Text = "0"
                If 到着TBox16.Text = "" And 敷均TBox16.Text = "" And 転圧TBox16.Text = "" Then Lbl16.Text = ""
            Else
                If 転圧TBox16.Text <= "0" Then GoTo L1
                If CDbl(転圧TBox16.Text) < 100 Or CDbl(転圧TBox16.Text) > 190 Then GoTo L1
                Lbl16.Text = 16 + H
                f温度.LV転圧座標.Items(a).SubItems(16 + H).Text = 380 + (190 - 転圧TBox16.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(76 + M).Text = Lbl16.Text
            ListView1.SelectedItems(0).SubItems(79 + M).Text = 転圧TBox16.Text
            f温度.ListView1.Items(a).SubItems(76 + M).Text = Lbl16.Text
            f温度.ListView1.Items(a).SubItems(79 + M).Text = 転圧TBox16.Text

            到着TBox17.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox16.Text = ""
        転圧TBox16.Focus()
    End Sub
    ''' <summary>
    ''' Handles arrival temperature for point 17. The coordinate index is 17 + H, and the ListView1
    ''' columns start at 80 + M.
    ''' </summary>
    Private Sub 到着TBox17_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 到着TBox17.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 到着TBox17.Text = "" Then
                ' Arrival readings plot into LV到着座標 rather than the spreading or compaction lists.
                f温度.LV到着座標.Items(a).SubItems(17 + H).Text = "0"
                If 到着TBox17.Text = "" And 敷均TBox17.Text = "" And 転圧TBox17.Text = "" Then Lbl17.Text = ""
            Else
                If 到着TBox17.Text <= "0" Then GoTo L1
                If CDbl(到着TBox17.Text) < 100 Or CDbl(到着TBox17.Text) > 190 Then GoTo L1
                Lbl17.Text = 17 + H
                f温度.LV到着座標.Items(a).SubItems(17 + H).Text = 380 + (190 - 到着TBox17.Text) * 3
            End If
            ' Point 17 uses columns 80 (label), 81 (arrival), 82 (spreading) and 83 (compaction),
            ' each plus M.
            ListView1.SelectedItems(0).SubItems(80 + M).Text = Lbl17.Text
            ListView1.SelectedItems(0).SubItems(81 + M).Text = 到着TBox17.Text
            f温度.ListView1.Items(a).SubItems(80 + M).Text = Lbl17.Text
            f温度.ListView1.Items(a).SubItems(81 + M).Text = 到着TBox17.Text
            敷均TBox17.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox17.Text = ""
        到着TBox17.Focus()
    End Sub
    ''' <summary>
    ''' Handles spreading temperature for point 17, writing to LV敷均座標 at 17 + H and to column 82 +
    ''' M.
    ''' </summary>
    Private Sub 敷均TBox17_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 敷均TBox17.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 敷均TBox17.Text = "" Then
                f温度.LV敷均座標.Items(a).SubItems(17 + H).Text = "0"
                If 到着TBox17.Text = "" And 敷均TBox17.Text = "" And 転圧TBox17.Text = "" Then Lbl17.Text = ""
            Else
                If 敷均TBox17.Text <= "0" Then GoTo L1
                If CDbl(敷均TBox17.Text) < 100 Or CDbl(敷均TBox17.Text) > 190 Then GoTo L1
                Lbl17.Text = 17 + H
                f温度.LV敷均座標.Items(a).SubItems(17 + H).Text = 380 + (190 - 敷均TBox17.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(80 + M).Text = Lbl17.Text
            ListView1.SelectedItems(0).SubItems(82 + M).Text = 敷均TBox17.Text
            f温度.ListView1.Items(a).SubItems(80 + M).Text = Lbl17.Text
            f温度.ListView1.Items(a).SubItems(82 + M).Text = 敷均TBox17.Text

            転圧TBox17.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox17.Text = ""
        敷均TBox17.Focus()
    End Sub
    ''' <summary>
    ''' Handles compaction temperature for point 17. On success, focus moves on to point 18's
    ''' arrival box.
    ''' </summary>
    Private Sub 転圧TBox17_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 転圧TBox17.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 転圧TBox17.Text = "" Then
                f温度.LV転圧座標.Items(a).SubItems(17 + H).Text = "0"
                If 到着TBox17.Text = "" And 敷均TBox17.Text = "" And 転圧TBox17.Text = "" Then Lbl17.Text = ""
            Else
                If 転圧TBox17.Text <= "0" Then GoTo L1
                If CDbl(転圧TBox17.Text) < 100 Or CDbl(転圧TBox17.Text) > 190 Then GoTo L1
                Lbl17.Text = 17 + H
                f温度.LV転圧座標.Items(a).SubItems(17 + H).Text = 380 + (190 - 転圧TBox17.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(80 + M).Text = Lbl17.Text
            ' Compaction for point 17 occupies the last of its four columns, 83 + M.
            ListView1.SelectedItems(0).SubItems(83 + M).Text = 転圧TBox17.Text
            f温度.ListView1.Items(a).SubItems(80 + M).Text = Lbl17.Text
            f温度.ListView1.Items(a).SubItems(83 + M).Text = 転圧TBox17.Text

            到着TBox18.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox17.Text = ""
        転圧TBox17.Focus()
    End Sub
    ''' <summary>
    ''' Handles arrival temperature for point 18. Each point's four columns start at 4 × point + 12,
    ''' so point 18 uses 84 + M.
    ''' </summary>
    Private Sub 到着TBox18_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 到着TBox18.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 到着TBox18.Text = "" Then
                f温度.LV到着座標.Items(a).SubItems(18 + H).Text = "0"
                If 到着TBox18.Text = "" And 敷均TBox18.Text = "" And 転圧TBox18.Text = "" Then Lbl18.Text = ""
            Else
                If 到着TBox18.Text <= "0" Then GoTo L1
                If CDbl(到着TBox18.Text) < 100 Or CDbl(到着TBox18.Text) > 190 Then GoTo L1
                Lbl18.Text = 18 + H
                f温度.LV到着座標.Items(a).SubItems(18 + H).Text = 380 + (190 - 到着TBox18.Text) * 3
            End If
            ' With Pn = 1, M = 0, so this is column 84. With Pn = 3, M = 160, so it is column 244.
            ListView1.SelectedItems(0).SubItems(84 + M).Text = Lbl18.Text
            ListView1.SelectedItems(0).SubItems(85 + M).Text = 到着TBox18.Text
            f温度.ListView1.Items(a).SubItems(84 + M).Text = Lbl18.Text
            f温度.ListView1.Items(a).SubItems(85 + M).Text = 到着TBox18.Text
            敷均TBox18.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox18.Text = ""
        到着TBox18.Focus()
    End Sub
    ''' <summary>
    ''' Handles spreading temperature for point 18, writing to LV敷均座標 at 18 + H and to column 86 +
    ''' M.
    ''' </summary>
    Private Sub 敷均TBox18_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 敷均TBox18.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 敷均TBox18.Text = "" Then
                f温度.LV敷均座標.Items(a).SubItems(18 + H).Text = "0"
                If 到着TBox18.Text = "" And 敷均TBox18.Text = "" And 転圧TBox18.Text = "" Then Lbl18.Text = ""
            Else
                If 敷均TBox18.Text <= "0" Then GoTo L1
                If CDbl(敷均TBox18.Text) < 100 Or CDbl(敷均TBox18.Text) > 190 Then GoTo L1
                Lbl18.Text = 18 + H
                f温度.LV敷均座標.Items(a).SubItems(18 + H).Text = 380 + (190 - 敷均TBox18.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(84 + M).Text = Lbl18.Text
            ListView1.SelectedItems(0).SubItems(86 + M).Text = 敷均TBox18.Text
            f温度.ListView1.Items(a).SubItems(84 + M).Text = Lbl18.Text
            f温度.ListView1.Items(a).SubItems(86 + M).Text = 敷均TBox18.Text

            転圧TBox18.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox18.Text = ""
        敷均TBox18.Focus()
    End Sub
    ''' <summary>
    ''' Handles compaction temperature for point 18, then moves focus to point 19's arrival box.
    ''' </summary>
    Private Sub 転圧TBox18_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 転圧TBox18.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 転圧TBox18.Text = "" Then
                f温度.LV転圧座標.Items(a).SubItems(18 + H).Text = "0"
                If 到着TBox18.Text = "" And 敷均TBox18.Text = "" And 転圧TBox18.Text = "" Then Lbl18.Text = ""
            Else
                If 転圧TBox18.Text <= "0" Then GoTo L1
                If CDbl(転圧TBox18.Text) < 100 Or CDbl(転圧TBox18.Text) > 190 Then GoTo L1
                Lbl18.Text = 18 + H
                f温度.LV転圧座標.Items(a).SubItems(18 + H).Text = 380 + (190 - 転圧TBox18.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(84 + M).Text = Lbl18.Text
            ' Compaction for point 18 goes into column 87 + M.
            ListView1.SelectedItems(0).SubItems(87 + M).Text = 転圧TBox18.Text
            f温度.ListView1.Items(a).SubItems(84 + M).Text = Lbl18.Text
            f温度.ListView1.Items(a).SubItems(87 + M).Text = 転圧TBox18.Text

            到着TBox19.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox18.Text = ""
        転圧TBox18.Focus()
    End Sub
    ''' <summary>
    ''' Handles arrival temperature for point 19, with label and arrival columns at 88 + M and 89 +
    ''' M.
    ''' </summary>
    Private Sub 到着TBox19_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 到着TBox19.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 到着TBox19.Text = "" Then
                f温度.LV到着座標.Items(a).SubItems(19 + H).Text = "0"
                If 到着TBox19.Text = "" And 敷均TBox19.Text = "" And 転圧TBox19.Text = "" Then Lbl19.Text = ""
            Else
                If 到着TBox19.Text <= "0" Then GoTo L1
                If CDbl(到着TBox19.Text) < 100 Or CDbl(到着TBox19.Text) > 190 Then GoTo L1
                Lbl19.Text = 19 + H
                f温度.LV到着座標.Items(a).SubItems(19 + H).Text = 380 + (190 - 到着TBox19.Text) * 3
            End If
            ' If ListView1 has no selected row, SelectedItems(0) raises. The error path then
            ' clears this box even though the value itself was valid.
            ListView1.SelectedItems(0).SubItems(88 + M).Text = Lbl19.Text
            ListView1.SelectedItems(0).SubItems(89 + M).Text = 到着TBox19.Text
            f温度.ListView1.Items(a).SubItems(88 + M).Text = Lbl19.Text
            f温度.ListView1.Items(a).SubItems(89 + M).Text = 到着TBox19.Text
            敷均TBox19.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox19.Text = ""
        到着TBox19.Focus()
    End Sub
    ''' <summary>
    ''' Handles spreading temperature for point 19. After a successful entry, focus passes to
    ''' 転圧TBox19.
    ''' </summary>
    Private Sub 敷均TBox19_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 敷均TBox19.KeyPress
        a = CInt(TB番号.Text) - 1
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = vbCr Then
            If 敷均TBox19.Text = "" Then
                f温度.LV敷均座標.Items(a).SubItems(19 + H).Text = "0"
                If 到着TBox19.Text = "" And 敷均TBox19.Text = "" And 転圧TBox19.Text = "" Then Lbl19.Text = ""
            Else
                If 敷均TBox19.Text <= "0" Then GoTo L1
                If CDbl(敷均TBox19.Text) < 100 Or CDbl(敷均TBox19.Text) > 190 Then GoTo L1
                Lbl19.Text = 19 + H
                f温度.LV敷均座標.Items(a).SubItems(19 + H).Text = 380 + (190 - 敷均TBox19.Text) * 3

            End If
            ListView1.SelectedItems(0).SubItems(88 + M).Text = Lbl19.Text
            ' Spreading for point 19 goes into column 90 + M. With Pn = 2 that is column 170.
            ListView1.SelectedItems(0).SubItems(90 + M).Text = 敷均TBox19.Text
            f温度.ListView1.Items(a).SubItems(88 + M).Text = Lbl19.Text
            f温度.ListView1.Items(a).SubItems(90 + M).Text = 敷均TBox19.Text

            転圧TBox19.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
' As in every handler, the error path only empties the box. Values already written to the
' coordinate list or to ListView1 before the failure stay as they are.
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox19.Text = ""
        敷均TBox19.Focus()
    End Sub
End Class
