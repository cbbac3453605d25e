' Handles Enter in the arrival, spreading and compaction temperature boxes for points 13 to 16,
' checks each reading and writes it into several lists. Each handler recomputes the shared a, Pn,
' H and M from TB番号 and f温度.LV基本. It then writes a chart position into one of the three coordinate
' lists of f温度. Next it copies the point label and the raw text into the selected row of this
' form's ListView1 and into row a of f温度.ListView1. Focus moves arrival, spreading, compaction,
' then on to the next point, ending at 敷均TBox16; bad input shows an error, clears the box and
' keeps focus there.
Partial Public Class frm温度データ入力
    Inherits System.Windows.Forms.Form

    Private Sub 到着TBox13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 到着TBox13.KeyPress
        ' a is the zero-based row for the number in TB番号, and Pn comes from the fourth subitem of
        ' the first LV基本 row. These values are recomputed on every key, Enter or not, and before
        ' On Error is set, so a conversion failure here does not reach L1.
        a = CInt(Me.TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        ' H shifts the coordinate column by 20 per step of Pn and M shifts the ListView1 column by
        ' 80. For Pn = 2, H = 20 and M = 80, so point 13 writes coordinate subitem 33 and
        ' ListView1 columns 144 to 147; for Pn = 1 both shifts are 0.
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' An empty box clears the reading: the coordinate list gets "0", while ListView1 below
            ' receives the empty text itself.
            If 到着TBox13.Text = "" Then
                f温度.LV到着座標.Items(a).SubItems(13 + H).Text = "0"
                ' The label is cleared only when all three readings for point 13 are empty;
                ' otherwise it keeps the value an earlier entry gave it.
                If 到着TBox13.Text = "" And 敷均TBox13.Text = "" And 転圧TBox13.Text = "" Then
                    Lbl13.Text = ""
                End If
            Else
                ' Val reads only a leading number, so text with none gives 0 and is refused here;
                ' the next check then lets only 100 to 190 through.
                If (Val(到着TBox13.Text) <= 0) Then GoTo L1
                If (Val(到着TBox13.Text) < 100 Or Val(到着TBox13.Text) > 190) Then GoTo L1
                ' The label holds the coordinate column number, 13 + H, as text, and is set only
                ' after both range checks pass.
                Lbl13.Text = 13 + H
                ' The chart position falls as the temperature rises. 190 gives 380, 100 gives 650,
                ' and 150 gives 380 + 40 * 3 = 500. The box text is converted implicitly for the
                ' arithmetic; text that Val accepts but that is no number, such as "150a", fails
                ' here and goes to L1.
                f温度.LV到着座標.Items(a).SubItems(13 + H).Text = 380 + (190 - 到着TBox13.Text) * 3
            End If
            ' ListView1 holds four columns per point: label, arrival, spreading, compaction. Point
            ' 13 uses 64 to 67 plus M. The label is copied after it is set above, so this order
            ' matters. A selected item is required here, or SelectedItems(0) fails and goes to L1.
            ListView1.SelectedItems(0).SubItems(64 + M).Text = Lbl13.Text
            ListView1.SelectedItems(0).SubItems(65 + M).Text = Me.到着TBox13.Text
            f温度.ListView1.Items(a).SubItems(64 + M).Text = Lbl13.Text
            f温度.ListView1.Items(a).SubItems(65 + M).Text = Me.到着TBox13.Text
            敷均TBox13.Focus()
        End If
        ' Panel1 is hidden and shown again for every key that reaches this point, not only Enter.
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        ' Nothing is rolled back here: a coordinate or label written before the failing line stays
        ' in place, and only the box is cleared.
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox13.Text = ""
        到着TBox13.Focus()
    End Sub
    ''' <summary>
    ''' Same steps as the point 13 arrival handler, but the coordinate goes to LV敷均座標 and the
    ''' reading to column 66 + M.
    ''' </summary>
    Private Sub 敷均TBox13_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 敷均TBox13.KeyPress
        a = CInt(Me.TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then
            If 敷均TBox13.Text = "" Then
                f温度.LV敷均座標.Items(a).SubItems(13 + H).Text = "0"
                If 到着TBox13.Text = "" And 敷均TBox13.Text = "" And 転圧TBox13.Text = "" Then
                    Lbl13.Text = ""
                End If
            Else
                If (Val(敷均TBox13.Text) <= 0) Then GoTo L1
                If (Val(敷均TBox13.Text) < 100 Or Val(敷均TBox13.Text) > 190) Then GoTo L1
                Lbl13.Text = 13 + H
                f温度.LV敷均座標.Items(a).SubItems(13 + H).Text = 380 + (190 - 敷均TBox13.Text) * 3
            End If
            ' Column 64 + M is shared by all three readings of point 13, so each of the three
            ' handlers writes the same label there.
            ListView1.SelectedItems(0).SubItems(64 + M).Text = Lbl13.Text
            ListView1.SelectedItems(0).SubItems(66 + M).Text = 敷均TBox13.Text
            f温度.ListView1.Items(a).SubItems(64 + M).Text = Lbl13.Text
            f温度.ListView1.Items(a).SubItems(66 + M).Text = 敷均TBox13.Text
            転圧TBox13.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox13.Text = ""
        敷均TBox13.Focus()
    End Sub
    ''' <summary>
    ''' Compaction reading for point 13: the coordinate goes to LV転圧座標, the reading to column 67 +
    ''' M, and focus then passes to point 14.
    ''' </summary>
    Private Sub 転圧TBox13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 転圧TBox13.KeyPress
        a = CInt(Me.TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then
            If 転圧TBox13.Text = "" Then
                f温度.LV転圧座標.Items(a).SubItems(13 + H).Text = "0"
                If 到着TBox13.Text = "" And 敷均TBox13.Text = "" And 転圧TBox13.Text = "" Then
                    Lbl13.Text = ""
                End If
            Else
                ' As in the other handlers, a value between 0 and 100, such as 95, fails the
                ' second check rather than the first.
                If (Val(転圧TBox13.Text) <= 0) Then GoTo L1
                If (Val(転圧TBox13.Text) < 100 Or Val(転圧TBox13.Text) > 190) Then GoTo L1
                Lbl13.Text = 13 + H
                f温度.LV転圧座標.Items(a).SubItems(13 + H).Text = 380 + (190 - 転圧TBox13.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(64 + M).Text = Lbl13.Text
            ListView1.SelectedItems(0).SubItems(67 + M).Text = 転圧TBox13.Text
            f温度.ListView1.Items(a).SubItems(64 + M).Text = Lbl13.Text
            f温度.ListView1.Items(a).SubItems(67 + M).Text = 転圧TBox13.Text
            到着TBox14.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox13.Text = ""
        転圧TBox13.Focus()
    End Sub

    ''' <summary>
    ''' Point 14 follows the point 13 pattern one step on: coordinate subitem 14 + H and a ListView1
    ''' block of 68 to 71 plus M, four columns above point 13.
    ''' </summary>
    Private Sub 到着TBox14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 到着TBox14.KeyPress
        a = CInt(Me.TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then
            If 到着TBox14.Text = "" Then
                f温度.LV到着座標.Items(a).SubItems(14 + H).Text = "0"
                If 到着TBox14.Text = "" And 敷均TBox14.Text = "" And 転圧TBox14.Text = "" Then
                    Lbl14.Text = ""
                End If
            Else
                If (Val(到着TBox14.Text) <= 0) Then GoTo L1
                If (Val(到着TBox14.Text) < 100 Or Val(到着TBox14.Text) > 190) Then GoTo L1
                ' With Pn = 2 the label becomes "34".
                Lbl14.Text = 14 + H
                ' A reading of 120 gives 380 + 70 * 3 = 590.
                f温度.LV到着座標.Items(a).SubItems(14 + H).Text = 380 + (190 - 到着TBox14.Text) * 3
            End If
            ' With Pn = 3, M = 160, so the label lands in column 228 and the arrival reading in
            ' 229.
            ListView1.SelectedItems(0).SubItems(68 + M).Text = Lbl14.Text
            ListView1.SelectedItems(0).SubItems(69 + M).Text = Me.到着TBox14.Text
            f温度.ListView1.Items(a).SubItems(68 + M).Text = Lbl14.Text
            f温度.ListView1.Items(a).SubItems(69 + M).Text = Me.到着TBox14.Text
            敷均TBox14.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox14.Text = ""
        到着TBox14.Focus()
    End Sub
    ''' <summary>
    ''' Spreading reading for point 14, written to LV敷均座標 and to column 70 + M.
    ''' </summary>
    Private Sub 敷均TBox14_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 敷均TBox14.KeyPress
        a = CInt(Me.TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then
            If 敷均TBox14.Text = "" Then
                f温度.LV敷均座標.Items(a).SubItems(14 + H).Text = "0"
                If 到着TBox14.Text = "" And 敷均TBox14.Text = "" And 転圧TBox14.Text = "" Then
                    Lbl14.Text = ""
                End If
            Else
                If (Val(敷均TBox14.Text) <= 0) Then GoTo L1
                ' 100 itself passes and maps to 650; 190.5 fails the upper bound.
                If (Val(敷均TBox14.Text) < 100 Or Val(敷均TBox14.Text) > 190) Then GoTo L1
                Lbl14.Text = 14 + H
                f温度.LV敷均座標.Items(a).SubItems(14 + H).Text = 380 + (190 - 敷均TBox14.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(68 + M).Text = Lbl14.Text
            ListView1.SelectedItems(0).SubItems(70 + M).Text = Me.敷均TBox14.Text
            f温度.ListView1.Items(a).SubItems(68 + M).Text = Lbl14.Text
            f温度.ListView1.Items(a).SubItems(70 + M).Text = Me.敷均TBox14.Text
            転圧TBox14.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox14.Text = ""
        敷均TBox14.Focus()
    End Sub
    ''' <summary>
    ''' Compaction reading for point 14, written to LV転圧座標 and column 71 + M; focus then moves to
    ''' point 15.
    ''' </summary>
    Private Sub 転圧TBox14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 転圧TBox14.KeyPress
        a = CInt(Me.TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then
            If 転圧TBox14.Text = "" Then
                ' The "0" is written even when the other two boxes of point 14 still hold
                ' readings.
                f温度.LV転圧座標.Items(a).SubItems(14 + H).Text = "0"
                If 到着TBox14.Text = "" And 敷均TBox14.Text = "" And 転圧TBox14.Text = "" Then
                    Lbl14.Text = ""
                End If
            Else
                If (Val(転圧TBox14.Text) <= 0) Then GoTo L1
                If (Val(転圧TBox14.Text) < 100 Or Val(転圧TBox14.Text) > 190) Then GoTo L1
                Lbl14.Text = 14 + H
                f温度.LV転圧座標.Items(a).SubItems(14 + H).Text = 380 + (190 - 転圧TBox14.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(68 + M).Text = Lbl14.Text
            ListView1.SelectedItems(0).SubItems(71 + M).Text = Me.転圧TBox14.Text
            f温度.ListView1.Items(a).SubItems(68 + M).Text = Lbl14.Text
            f温度.ListView1.Items(a).SubItems(71 + M).Text = Me.転圧TBox14.Text
            到着TBox15.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox14.Text = ""
        転圧TBox14.Focus()
    End Sub

    ''' <summary>
    ''' Point 15 uses coordinate subitem 15 + H and the ListView1 block 72 to 75 plus M.
    ''' </summary>
    Private Sub 到着TBox15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 到着TBox15.KeyPress
        a = CInt(Me.TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then
            If 到着TBox15.Text = "" Then
                f温度.LV到着座標.Items(a).SubItems(15 + H).Text = "0"
                If 到着TBox15.Text = "" And 敷均TBox15.Text = "" And 転圧TBox15.Text = "" Then
                    Lbl15.Text = ""
                End If
            Else
                If (Val(到着TBox15.Text) <= 0) Then GoTo L1
                If (Val(到着TBox15.Text) < 100 Or Val(到着TBox15.Text) > 190) Then GoTo L1
                ' With Pn = 2 the label becomes "35", the column of this point's coordinate.
                Lbl15.Text = 15 + H
                f温度.LV到着座標.Items(a).SubItems(15 + H).Text = 380 + (190 - 到着TBox15.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(72 + M).Text = Lbl15.Text
            ListView1.SelectedItems(0).SubItems(73 + M).Text = Me.到着TBox15.Text
            f温度.ListView1.Items(a).SubItems(72 + M).Text = Lbl15.Text
            f温度.ListView1.Items(a).SubItems(73 + M).Text = Me.到着TBox15.Text
            敷均TBox15.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox15.Text = ""
        到着TBox15.Focus()
    End Sub
    ''' <summary>
    ''' Spreading reading for point 15, written to LV敷均座標 and to column 74 + M.
    ''' </summary>
    Private Sub 敷均TBox15_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 敷均TBox15.KeyPress
        a = CInt(Me.TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then
            If 敷均TBox15.Text = "" Then
                f温度.LV敷均座標.Items(a).SubItems(15 + H).Text = "0"
                If 到着TBox15.Text = "" And 敷均TBox15.Text = "" And 転圧TBox15.Text = "" Then
                    Lbl15.Text = ""
                End If
            Else
                If (Val(敷均TBox15.Text) <= 0) Then GoTo L1
                If (Val(敷均TBox15.Text) < 100 Or Val(敷均TBox15.Text) > 190) Then GoTo L1
                Lbl15.Text = 15 + H
                f温度.LV敷均座標.Items(a).SubItems(15 + H).Text = 380 + (190 - 敷均TBox15.Text) * 3
            End If
            ' As with the other points, both lists receive the label before the reading, so the
            ' label column reflects this entry's checks.
            ListView1.SelectedItems(0).SubItems(72 + M).Text = Lbl15.Text
            ListView1.SelectedItems(0).SubItems(74 + M).Text = Me.敷均TBox15.Text
            f温度.ListView1.Items(a).SubItems(72 + M).Text = Lbl15.Text
            f温度.ListView1.Items(a).SubItems(74 + M).Text = Me.敷均TBox15.Text
            転圧TBox15.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        敷均TBox15.Text = ""
        敷均TBox15.Focus()
    End Sub
    ''' <summary>
    ''' Compaction reading for point 15, written to LV転圧座標 and column 75 + M; focus then moves to
    ''' the arrival box of point 16.
    ''' </summary>
    Private Sub 転圧TBox15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 転圧TBox15.KeyPress
        a = CInt(Me.TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then
            If 転圧TBox15.Text = "" Then
                f温度.LV転圧座標.Items(a).SubItems(15 + H).Text = "0"
                If 到着TBox15.Text = "" And 敷均TBox15.Text = "" And 転圧TBox15.Text = "" Then
                    Lbl15.Text = ""
                End If
            Else
                If (Val(転圧TBox15.Text) <= 0) Then GoTo L1
                If (Val(転圧TBox15.Text) < 100 Or Val(転圧TBox15.Text) > 190) Then GoTo L1
                Lbl15.Text = 15 + H
                ' A reading of 175 gives 380 + 15 * 3 = 425.
                f温度.LV転圧座標.Items(a).SubItems(15 + H).Text = 380 + (190 - 転圧TBox15.Text) * 3
            End If
            ListView1.SelectedItems(0).SubItems(72 + M).Text = Lbl15.Text
            ListView1.SelectedItems(0).SubItems(75 + M).Text = Me.転圧TBox15.Text
            f温度.ListView1.Items(a).SubItems(72 + M).Text = Lbl15.Text
            f温度.ListView1.Items(a).SubItems(75 + M).Text = Me.転圧TBox15.Text
            到着TBox16.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        転圧TBox15.Text = ""
        転圧TBox15.Focus()
    End Sub

    ''' <summary>
    ''' Point 16 uses coordinate subitem 16 + H, label column 76 + M and arrival column 77 + M;
    ''' focus then goes to 敷均TBox16.
    ''' </summary>
    Private Sub 到着TBox16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 到着TBox16.KeyPress
        a = CInt(Me.TB番号.Text) - 1
        Pn = CInt(f温度.LV基本.Items(0).SubItems(3).Text)
        H = 20 * (Pn - 1)
        M = 80 * (Pn - 1)
        On Error GoTo L1
        If e.KeyChar = ChrW(Keys.Enter) Then
            If 到着TBox16.Text = "" Then
                f温度.LV到着座標.Items(a).SubItems(16 + H).Text = "0"
                If 到着TBox16.Text = "" And 敷均TBox16.Text = "" And 転圧TBox16.Text = "" Then
                    Lbl16.Text = ""
                End If
            Else
                If (Val(到着TBox16.Text) <= 0) Then GoTo L1
                If (Val(到着TBox16.Text) < 100 Or Val(到着TBox16.Text) > 190) Then GoTo L1
                ' With Pn = 1 the label is "16"; with Pn = 2 it is "36".
                Lbl16.Text = 16 + H
                f温度.LV到着座標.Items(a).SubItems(16 + H).Text = 380 + (190 - 到着TBox16.Text) * 3
            End If
            ' A selected row in ListView1 is needed here as well; without one, SelectedItems(0)
            ' fails and control goes to L1 after the coordinate is already written.
            ListView1.SelectedItems(0).SubItems(76 + M).Text = Lbl16.Text
            ListView1.SelectedItems(0).SubItems(77 + M).Text = Me.到着TBox16.Text
            f温度.ListView1.Items(a).SubItems(76 + M).Text = Lbl16.Text
            f温度.ListView1.Items(a).SubItems(77 + M).Text = Me.到着TBox16.Text
            敷均TBox16.Focus()
        End If
        Panel1.Visible = False
        Panel1.Visible = True
        Exit Sub
L1:
        ' The same message and reset follow any runtime error after On Error is set, not only a
        ' failed range check.
        MessageBox.Show("入力にミスがあります。再入力してください !", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
        到着TBox16.Text = ""
        到着TBox16.Focus()
    End Sub

End Class
