' Shows a dialog that, on load, displays a value read from the current user's registry, and whose
' buttons open two web pages in the desktop's browser or close the dialog. All three buttons share
' one hover scheme: light blue on enter and light gray on leave.
Imports Microsoft.Win32

Public Class frm購入手続

    Private Sub 購入手続_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Reading from HKEY_CURRENT_USER means the value shown belongs only to the signed-in user,
        ' and OpenSubKey without a writable flag opens the subkey read-only.
        Dim Reg As RegistryKey = Registry.CurrentUser
        Reg = Reg.OpenSubKey("Software\OBTARIX Office\ondo")
        ' GetValue returns an Object that is converted implicitly to String, and a missing value
        ' gives Nothing, which leaves the label empty.
        Dim 仮PassNo As String = Reg.GetValue("仮PassNO")
        Me.Label4.Text = 仮PassNo

    End Sub

    Private Sub 閉じる_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 閉じる.MouseEnter
        Me.閉じる.BackColor = System.Drawing.Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub 閉じる_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 閉じる.MouseLeave
        ' Leaving resets the button to 240,240,240, the usual control gray, undoing the hover
        ' highlight.
        Me.閉じる.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
    End Sub

    Private Sub 閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 閉じる.Click
        ' 終了1_Click, which shows this dialog, ends the whole application once it closes.
        Me.Close()
    End Sub


    Private Sub Vector_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Vector.MouseEnter
        Me.Vector.BackColor = System.Drawing.Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub Vector_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Vector.MouseLeave
        Me.Vector.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
    End Sub


    Private Sub Vector_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vector.Click
        ' Mono's Process.Start opens no bare URL, so the URL goes to the desktop's opener, xdg-open.
        System.Diagnostics.Process.Start("xdg-open", _
   "http://n.shop.vector.co.jp/service/servlet/Catalogue.Detail.Top?ITEM_NO=SR145320")
    End Sub


    Private Sub btn銀行振込_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn銀行振込.MouseEnter
        Me.Btn銀行振込.BackColor = System.Drawing.Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub btn銀行振込_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn銀行振込.MouseLeave
        Me.Btn銀行振込.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
    End Sub

    Private Sub Btn銀行振込_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn銀行振込.Click
        ' This takes the same xdg-open route as Vector_Click, and the started process is not
        ' waited on.
        System.Diagnostics.Process.Start("xdg-open", _
  "http://www.shop.example/mail_v2/OnKoonyuMail.htm")
    End Sub

End Class
