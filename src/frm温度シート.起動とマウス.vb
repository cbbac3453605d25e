' Load publishes the form through f温度 and titles it from Label11; pressing Panel1 opens the
' data-entry dialog on right click, or on left click toggles both scale cells of LV基本's first row
' between 1 and the form-height ratio, then hides and reshows the panel.
Partial Public Class frm温度シート
    Inherits System.Windows.Forms.Form

    Private Sub frm温度シート_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The mouse handler reaches this form only through f温度, so this assignment must happen
        ' first.
        f温度 = Me
        Me.Text = f温度.Label11.Text
    End Sub

    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Dim w2 As Double
        Dim frm入力 As frm温度データ入力

        w2 = f温度.Height '高さを取得
        frm入力 = New frm温度データ入力

        If e.Button = Windows.Forms.MouseButtons.Right Then
            frm入力.ShowDialog()
        Else
            '左クリック時--------------------------------------------------

            If f温度.LV基本.Items(0).SubItems(4).Text = 1 Then 'ワークの開度
                ' A 410-pixel-high form gives 1 / (820 / 410) = 0.5.
                f温度.LV基本.Items(0).SubItems(4).Text = 1 / (820 / w2) 'Ｘ方向ワーク開度セット
                f温度.LV基本.Items(0).SubItems(5).Text = 1 / (820 / w2) 'Ｙ方向ワーク開度セット
            Else
                ' "1.0" still equals 1 in the comparison above, so the next click switches back to
                ' the height ratio.
                f温度.LV基本.Items(0).SubItems(4).Text = "1.0" 'Ｘ方向ワーク開度セット
                f温度.LV基本.Items(0).SubItems(5).Text = "1.0" 'Ｙ方向ワーク開度セット
            End If

            Panel1.Visible = False

            '画像を再表示
            Panel1.Visible = True

        End If
        frm入力.Dispose()

    End Sub
End Class
