Imports Microsoft.Win32
Public Class frmサポート

    ''' <summary>
    ''' Each clickable control on this form has a matching pair of hover handlers like this one:
    ''' entering paints it light blue (181, 218, 255) and leaving restores neutral grey (240, 240,
    ''' 240), so both handlers must change together or a control stays highlighted.
    ''' </summary>
    Private Sub メール_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles メール.MouseEnter
        メール.BackColor = Drawing.Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub メール_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles メール.MouseLeave
        メール.BackColor = Drawing.Color.FromArgb(240, 240, 240)
    End Sub

    Private Sub メール_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles メール.Click
        ' Passes the page to xdg-open, so the desktop's default handler opens it rather than a
        ' fixed browser.
        System.Diagnostics.Process.Start("xdg-open", "http://www.sample-soft.example/mail_v2/YoubouMail.htm")
    End Sub


    Private Sub ホームページ_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ホームページ.MouseEnter
        ホームページ.BackColor = Drawing.Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub ホームページ_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ホームページ.MouseLeave
        ホームページ.BackColor = Drawing.Color.FromArgb(240, 240, 240)
    End Sub

    Private Sub ホームページ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ホームページ.Click
        System.Diagnostics.Process.Start("xdg-open", "http://www.sample-soft.example/")
    End Sub

    Private Sub 閉じる_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 閉じる.MouseEnter
        閉じる.BackColor = Drawing.Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub 閉じる_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 閉じる.MouseLeave
        閉じる.BackColor = Drawing.Color.FromArgb(240, 240, 240)
    End Sub

    Private Sub 閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 閉じる.Click
        ' Closing is the only action of this control; nothing on the form is saved first.
        Me.Close()
    End Sub

    Private Sub SaiPass_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaiPass.MouseEnter
        SaiPass.BackColor = Drawing.Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub SaiPass_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaiPass.MouseLeave
        SaiPass.BackColor = Drawing.Color.FromArgb(240, 240, 240)
    End Sub

    Private Sub SaiPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaiPass.Click
        ' Same xdg-open pattern as the other link controls, only the target page differs.
        System.Diagnostics.Process.Start("xdg-open", "http://www.sample-soft.example/mail_v2/OnSaiPassMail.htm")
    End Sub


    Private Sub ライセンス更新_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ライセンス更新.MouseEnter
        ライセンス更新.BackColor = Drawing.Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub ライセンス更新_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ライセンス更新.MouseLeave
        ライセンス更新.BackColor = Drawing.Color.FromArgb(240, 240, 240)
    End Sub

    Private Sub ライセンス更新_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ライセンス更新.Click
        ' Same xdg-open pattern, opening the licence renewal mail page.
        System.Diagnostics.Process.Start("xdg-open", "http://www.sample-soft.example/mail_v2/OnKoosinMail.htm")
    End Sub

    Private Sub ユーザー登録_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ユーザー登録.MouseEnter
        ユーザー登録.BackColor = Drawing.Color.FromArgb(181, 218, 255)
    End Sub
    Private Sub ユーザー登録_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ユーザー登録.MouseLeave
        ユーザー登録.BackColor = Drawing.Color.FromArgb(240, 240, 240)
    End Sub
    ''' <summary>
    ''' Opens the user registration page only when the password stored under one registry key equals
    ''' a value derived from the provisional number stored under another key; otherwise it shows a
    ''' notice.
    ''' </summary>
    Private Sub ユーザー登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ユーザー登録.Click
        '仮登録されているか
        On Error GoTo L0
        ' Because On Error GoTo L0 is in force, a missing registry key (OpenSubKey returns
        ' Nothing) or a non-numeric provisional number makes a later line fail and jumps to L0, so
        ' the handler ends silently with neither the page nor the message.
        Dim _key As RegistryKey

        _key = Registry.CurrentUser
        _key = _key.OpenSubKey("Software\OBTARIX Office\ondo")
        Dim strKinou As String
        ' GetValue returns Object, and assigning it to a String relies on implicit conversion.
        strKinou = _key.GetValue("仮PassNO") '文字列として取得できる
        Dim strPass As String '変換した本パスワード
        ' / is floating-point division and the Double result is turned back into a string, e.g.
        ' "1000" gives 1000/5=200, 200*4=800, 800+250025=250825, stored as "250825"; "1001"
        ' instead gives "250825.8".
        strPass = (CInt(strKinou) / 5) * 4 + 250025 '仮パスワード

        _key = Registry.CurrentUser
        ' _key is reused, so the first key's handle is replaced by the second one.
        _key = _key.OpenSubKey("Software\snd\ond")

        ' The comparison below is a plain string match, so "250825" and "0250825" count as
        ' different.
        Dim str As String = _key.GetValue("HPNO") '文字列として取得できる

        '登録済み本パスワードと本パスワードを比較する
        If str = strPass Then
            '購入契約ページへ移動
            Call System.Diagnostics.Process.Start("xdg-open", "http://www.sample-soft.example/mail_v2/OnYuuzaMail.htm")
        Else
            ' Reached when HPNO is absent or differs from the derived value.
            MessageBox.Show("本パスワードが認証されていません 。", "ユーザー認証", _
          MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
' Shared exit for both normal completion and the error jump.
L0:
    End Sub

    Private Sub ソフト購入_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ソフト購入.MouseEnter
        ソフト購入.BackColor = Drawing.Color.FromArgb(181, 218, 255)
    End Sub
    Private Sub ソフト購入_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ソフト購入.MouseLeave
        ソフト購入.BackColor = Drawing.Color.FromArgb(240, 240, 240)

    End Sub
    Private Sub ソフト購入_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ソフト購入.Click
        ' Same xdg-open pattern, opening the purchase mail page.
        System.Diagnostics.Process.Start("xdg-open", "http://www.sample-soft.example/mail_v2/OnKoonyuMail.htm")
    End Sub
End Class
