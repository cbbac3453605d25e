' Fills the entry form's fields from whichever row of ListView1 is clicked, and tints group boxes
' while the pointer is over the add and insert buttons. The click handler reads a page value from
' the first row of f温度.LV基本 and turns it into a column offset. It then copies the row's fixed
' columns, plus one 80-column block chosen by that offset, into text boxes and labels, and writes
' the row's number back into LV基本. It shares state with f温度 through LV基本 and its Panel1, and
' recomputes Pn and M at the start of every click. The hover handlers only change BackColor, and
' they restore WhiteSmoke when the pointer leaves.
Partial Public Class frm温度データ入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextBox2 through TextBox15 are filled from SubItems 2 to 15 of the selected row, each box
    ''' taking the column whose index matches its number.
    ''' </summary>
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Frame目標 is tinted only by the third add or insert button's hover handlers, together with
    ''' GBox件名.
    ''' </summary>
    Public WithEvents Frame目標 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs on every click of ListView1. LV基本 must hold a first row with at least four columns,
    ''' because its SubItems(3) is read before the selection is checked.
    ''' </summary>
    Private Sub ListView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.Click

        ' Pn takes the text of the fourth column of LV基本's first row, and the next line does
        ' arithmetic on it, so that text must be numeric.
        Pn = f温度.LV基本.Items(0).SubItems(3).Text
        ' Each page value selects an 80-column block of twenty four-column groups: Pn = 1 gives M
        ' = 0, Pn = 2 gives M = 80, and Pn = 3 gives M = 160.
        M = 80 * (Pn - 1)


        ' With no selected row nothing is copied, so every field keeps the values from the
        ' previous click.
        If ListView1.SelectedItems.Count > 0 Then

            ' The row's first column and SubItems 1 to 15 are read at fixed positions and never
            ' shifted by M.
            TB番号.Text = ListView1.SelectedItems(0).Text
            TextBox1.Text = ListView1.SelectedItems(0).SubItems(1).Text
            TextBox2.Text = ListView1.SelectedItems(0).SubItems(2).Text
            TextBox3.Text = ListView1.SelectedItems(0).SubItems(3).Text
            TextBox4.Text = ListView1.SelectedItems(0).SubItems(4).Text
            TextBox5.Text = ListView1.SelectedItems(0).SubItems(5).Text
            TextBox6.Text = ListView1.SelectedItems(0).SubItems(6).Text
            TextBox7.Text = ListView1.SelectedItems(0).SubItems(7).Text
            TextBox8.Text = ListView1.SelectedItems(0).SubItems(8).Text
            TextBox9.Text = ListView1.SelectedItems(0).SubItems(9).Text
            TextBox10.Text = ListView1.SelectedItems(0).SubItems(10).Text
            TextBox11.Text = ListView1.SelectedItems(0).SubItems(11).Text
            TextBox12.Text = ListView1.SelectedItems(0).SubItems(12).Text
            TextBox13.Text = ListView1.SelectedItems(0).SubItems(13).Text
            TextBox14.Text = ListView1.SelectedItems(0).SubItems(14).Text
            TextBox15.Text = ListView1.SelectedItems(0).SubItems(15).Text

            ' Twenty groups follow, each a label and then its 到着, 敷均 and 転圧 boxes. With M = 80,
            ' Lbl1 reads column 96 and 転圧TBox20 reads column 175. With M = 160 the block spans 176
            ' to 255, ending just before the fixed columns 256 to 258.
            Lbl1.Text = ListView1.SelectedItems(0).SubItems(16 + M).Text
            到着TBox1.Text = ListView1.SelectedItems(0).SubItems(17 + M).Text
            敷均TBox1.Text = ListView1.SelectedItems(0).SubItems(18 + M).Text
            転圧TBox1.Text = ListView1.SelectedItems(0).SubItems(19 + M).Text
            ' Group n starts at column 16 + 4 × (n − 1) + M; for example, group 2 starts at 20 + M
            ' and group 5 at 32 + M.
            Lbl2.Text = ListView1.SelectedItems(0).SubItems(20 + M).Text
            到着TBox2.Text = ListView1.SelectedItems(0).SubItems(21 + M).Text
            敷均TBox2.Text = ListView1.SelectedItems(0).SubItems(22 + M).Text
            転圧TBox2.Text = ListView1.SelectedItems(0).SubItems(23 + M).Text
            Lbl3.Text = ListView1.SelectedItems(0).SubItems(24 + M).Text
            到着TBox3.Text = ListView1.SelectedItems(0).SubItems(25 + M).Text
            敷均TBox3.Text = ListView1.SelectedItems(0).SubItems(26 + M).Text
            転圧TBox3.Text = ListView1.SelectedItems(0).SubItems(27 + M).Text
            Lbl4.Text = ListView1.SelectedItems(0).SubItems(28 + M).Text
            到着TBox4.Text = ListView1.SelectedItems(0).SubItems(29 + M).Text
            敷均TBox4.Text = ListView1.SelectedItems(0).SubItems(30 + M).Text
            転圧TBox4.Text = ListView1.SelectedItems(0).SubItems(31 + M).Text
            Lbl5.Text = ListView1.SelectedItems(0).SubItems(32 + M).Text
            到着TBox5.Text = ListView1.SelectedItems(0).SubItems(33 + M).Text
            敷均TBox5.Text = ListView1.SelectedItems(0).SubItems(34 + M).Text
            転圧TBox5.Text = ListView1.SelectedItems(0).SubItems(35 + M).Text
            Lbl6.Text = ListView1.SelectedItems(0).SubItems(36 + M).Text
            到着TBox6.Text = ListView1.SelectedItems(0).SubItems(37 + M).Text
            敷均TBox6.Text = ListView1.SelectedItems(0).SubItems(38 + M).Text
            転圧TBox6.Text = ListView1.SelectedItems(0).SubItems(39 + M).Text
            Lbl7.Text = ListView1.SelectedItems(0).SubItems(40 + M).Text
            到着TBox7.Text = ListView1.SelectedItems(0).SubItems(41 + M).Text
            敷均TBox7.Text = ListView1.SelectedItems(0).SubItems(42 + M).Text
            転圧TBox7.Text = ListView1.SelectedItems(0).SubItems(43 + M).Text
            Lbl8.Text = ListView1.SelectedItems(0).SubItems(44 + M).Text
            到着TBox8.Text = ListView1.SelectedItems(0).SubItems(45 + M).Text
            敷均TBox8.Text = ListView1.SelectedItems(0).SubItems(46 + M).Text
            転圧TBox8.Text = ListView1.SelectedItems(0).SubItems(47 + M).Text
            Lbl9.Text = ListView1.SelectedItems(0).SubItems(48 + M).Text
            到着TBox9.Text = ListView1.SelectedItems(0).SubItems(49 + M).Text
            敷均TBox9.Text = ListView1.SelectedItems(0).SubItems(50 + M).Text
            転圧TBox9.Text = ListView1.SelectedItems(0).SubItems(51 + M).Text
            ' The pattern is unchanged past group 9, so adding or removing a column inside a group
            ' would shift every later group's index.
            Lbl10.Text = ListView1.SelectedItems(0).SubItems(52 + M).Text
            到着TBox10.Text = ListView1.SelectedItems(0).SubItems(53 + M).Text
            敷均TBox10.Text = ListView1.SelectedItems(0).SubItems(54 + M).Text
            転圧TBox10.Text = ListView1.SelectedItems(0).SubItems(55 + M).Text
            Lbl11.Text = ListView1.SelectedItems(0).SubItems(56 + M).Text
            到着TBox11.Text = ListView1.SelectedItems(0).SubItems(57 + M).Text
            敷均TBox11.Text = ListView1.SelectedItems(0).SubItems(58 + M).Text
            転圧TBox11.Text = ListView1.SelectedItems(0).SubItems(59 + M).Text
            Lbl12.Text = ListView1.SelectedItems(0).SubItems(60 + M).Text
            到着TBox12.Text = ListView1.SelectedItems(0).SubItems(61 + M).Text
            敷均TBox12.Text = ListView1.SelectedItems(0).SubItems(62 + M).Text
            転圧TBox12.Text = ListView1.SelectedItems(0).SubItems(63 + M).Text
            Lbl13.Text = ListView1.SelectedItems(0).SubItems(64 + M).Text
            到着TBox13.Text = ListView1.SelectedItems(0).SubItems(65 + M).Text
            敷均TBox13.Text = ListView1.SelectedItems(0).SubItems(66 + M).Text
            転圧TBox13.Text = ListView1.SelectedItems(0).SubItems(67 + M).Text
            Lbl14.Text = ListView1.SelectedItems(0).SubItems(68 + M).Text
            到着TBox14.Text = ListView1.SelectedItems(0).SubItems(69 + M).Text
            敷均TBox14.Text = ListView1.SelectedItems(0).SubItems(70 + M).Text
            転圧TBox14.Text = ListView1.SelectedItems(0).SubItems(71 + M).Text
            Lbl15.Text = ListView1.SelectedItems(0).SubItems(72 + M).Text
            到着TBox15.Text = ListView1.SelectedItems(0).SubItems(73 + M).Text
            敷均TBox15.Text = ListView1.SelectedItems(0).SubItems(74 + M).Text
            転圧TBox15.Text = ListView1.SelectedItems(0).SubItems(75 + M).Text
            Lbl16.Text = ListView1.SelectedItems(0).SubItems(76 + M).Text
            到着TBox16.Text = ListView1.SelectedItems(0).SubItems(77 + M).Text
            敷均TBox16.Text = ListView1.SelectedItems(0).SubItems(78 + M).Text
            転圧TBox16.Text = ListView1.SelectedItems(0).SubItems(79 + M).Text
            Lbl17.Text = ListView1.SelectedItems(0).SubItems(80 + M).Text
            到着TBox17.Text = ListView1.SelectedItems(0).SubItems(81 + M).Text
            敷均TBox17.Text = ListView1.SelectedItems(0).SubItems(82 + M).Text
            転圧TBox17.Text = ListView1.SelectedItems(0).SubItems(83 + M).Text
            Lbl18.Text = ListView1.SelectedItems(0).SubItems(84 + M).Text
            到着TBox18.Text = ListView1.SelectedItems(0).SubItems(85 + M).Text
            敷均TBox18.Text = ListView1.SelectedItems(0).SubItems(86 + M).Text
            転圧TBox18.Text = ListView1.SelectedItems(0).SubItems(87 + M).Text
            Lbl19.Text = ListView1.SelectedItems(0).SubItems(88 + M).Text
            到着TBox19.Text = ListView1.SelectedItems(0).SubItems(89 + M).Text
            敷均TBox19.Text = ListView1.SelectedItems(0).SubItems(90 + M).Text
            転圧TBox19.Text = ListView1.SelectedItems(0).SubItems(91 + M).Text
            ' Group 20 is the last one, and its 転圧 column 95 + M is the block's final column, 79
            ' columns after Lbl1's.
            Lbl20.Text = ListView1.SelectedItems(0).SubItems(92 + M).Text
            到着TBox20.Text = ListView1.SelectedItems(0).SubItems(93 + M).Text
            敷均TBox20.Text = ListView1.SelectedItems(0).SubItems(94 + M).Text
            転圧TBox20.Text = ListView1.SelectedItems(0).SubItems(95 + M).Text

            ' Columns 256 to 258 are read without the offset, so they are the same whichever page
            ' value is set.
            TB到着温度.Text = ListView1.SelectedItems(0).SubItems(256).Text
            TB敷均温度.Text = ListView1.SelectedItems(0).SubItems(257).Text
            TB転圧温度.Text = ListView1.SelectedItems(0).SubItems(258).Text

            ' The same three columns are copied into the labels as well, so right after a click
            ' each label matches its text box.
            Lb到着温度.Text = ListView1.SelectedItems(0).SubItems(256).Text
            Lb敷均温度.Text = ListView1.SelectedItems(0).SubItems(257).Text
            Lb転圧温度.Text = ListView1.SelectedItems(0).SubItems(258).Text

            ' Stores the clicked row's number in the third column of LV基本's first row, the same
            ' row that supplies Pn at the top of this handler.
            f温度.LV基本.Items(0).SubItems(2).Text = ListView1.SelectedItems(0).Text
        End If

        ' Hiding and then showing Panel1 makes it redraw with the values just loaded. This runs
        ' whether or not a row was selected.
        Panel1.Visible = False
        Panel1.Visible = True

        ' f温度's Panel1 gets the same hide-and-show after its LV基本 row has been updated above.
        f温度.Panel1.Visible = False
        f温度.Panel1.Visible = True

    End Sub


    ''' <summary>
    ''' Hovering over the second add or insert button highlights only the record-header group.
    ''' </summary>
    Private Sub TB新規追加2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB新規追加2.MouseEnter, TB１行挿入2.MouseEnter
        GBox件名.BackColor = Color.LightGreen
    End Sub

    ''' <summary>
    ''' Leaving resets GBox件名 to WhiteSmoke rather than to a stored colour, so any other colour it
    ''' had before the hover is lost.
    ''' </summary>
    Private Sub TB新規追加2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB新規追加2.MouseLeave, TB１行挿入2.MouseLeave
        GBox件名.BackColor = Color.WhiteSmoke
    End Sub

    ''' <summary>
    ''' Hovering over the third add or insert button highlights the header group and the target
    ''' group together.
    ''' </summary>
    Private Sub TB新規追加3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB新規追加3.MouseEnter, TB１行挿入3.MouseEnter
        GBox件名.BackColor = Color.LightGreen
        Frame目標.BackColor = Color.LightGreen
    End Sub

    ''' <summary>
    ''' Both groups are reset together, mirroring the enter handler. GBox件名 is also reset by the
    ''' second button's leave handler, so the two pairs must agree on WhiteSmoke.
    ''' </summary>
    Private Sub TB新規追加3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB新規追加3.MouseLeave, TB１行挿入3.MouseLeave
        GBox件名.BackColor = Color.WhiteSmoke
        Frame目標.BackColor = Color.WhiteSmoke
    End Sub
End Class
