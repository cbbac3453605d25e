Partial Public Class frm温度データ入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends one blank record after the last one, the twin of TB１行挿入1_Click: （新規）, 254 blank
    ''' cells and the three temperature captions.
    ''' </summary>
    Private Sub TB新規追加1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB新規追加1.Click
        新規追加(-1, 0)
    End Sub

    ''' <summary>
    ''' Appends a record copying columns 1 to 9 (the names) and 256 to 258 of the selected record,
    ''' the twin of TB１行挿入2_Click.
    ''' </summary>
    Private Sub TB新規追加2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB新規追加2.Click
        If ListView1.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        新規追加(ListView1.SelectedItems(0).Index, 9)
    End Sub

    ''' <summary>
    ''' Appends a record copying columns 1 to 15 (the names and limits) and 256 to 258 of the
    ''' selected record, the twin of TB１行挿入3_Click.
    ''' </summary>
    Private Sub TB新規追加3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB新規追加3.Click
        If ListView1.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        新規追加(ListView1.SelectedItems(0).Index, 15)
    End Sub

    ''' <summary>
    ''' The same 259-column row goes after the last one in this form's list and f温度.ListView1: the
    ''' row number, then columns 1 to 最終列 and 256 to 258 of row 元 (元 = -1: a blank record) and
    ''' blanks elsewhere. The three coordinate lists get the row number and 60 cells of "0", so one
    ''' row index refers to the same record in every list. The count is updated and the new record
    ''' selected.
    ''' </summary>
    Private Sub 新規追加(ByVal 元 As Integer, ByVal 最終列 As Integer)
        '行数Ｎ
        n = ListView1.Items.Count
        Dim 値(258) As String
        For 列 As Integer = 1 To 258
            If 元 >= 0 And (列 <= 最終列 Or 列 >= 256) Then 値(列) = ListView1.Items(元).SubItems(列).Text Else 値(列) = ""
        Next
        If 元 < 0 Then
            値(1) = "（新規）"
            値(256) = "到　着　温　度"
            値(257) = "敷　均　温　度"
            値(258) = "転　圧　温　度"
        End If
        For Each LV As ListView In {ListView1, f温度.ListView1}
            Dim item = LV.Items.Add(CStr(n + 1))
            For 列 As Integer = 1 To 258
                item.SubItems.Add(値(列))
            Next
        Next
        For Each LV As ListView In {f温度.LV到着座標, f温度.LV敷均座標, f温度.LV転圧座標}
            Dim item = LV.Items.Add(CStr(n + 1))
            For 列 As Integer = 1 To 60
                item.SubItems.Add("0")
            Next
        Next

        '図面数総Ｐ
        ' n was counted before the append, so n + 1 is the new total and n the new row's index.
        f温度.LV基本.Items.Item(0).SubItems(1).Text = CStr(n + 1)
        L図面数.Text = CStr(n + 1)
        ListView1.Items(n).Selected = True
        ' Setting Selected in code does not raise Click, so the handler is called directly.
        ListView1_Click(ListView1, New System.EventArgs)
        TextBox1.Focus()
    End Sub

End Class
