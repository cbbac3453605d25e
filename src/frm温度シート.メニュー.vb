' Context-menu and closing handlers for the temperature sheet. Menu items 1–3 write "1", "2" or
' "3" into the fourth column of the first row of f温度.LV基本, then hide and re-show Panel1; closing
' hides two controls on fMain.
Imports AlsaTra.Module1

Partial Public Class frm温度シート
    Inherits System.Windows.Forms.Form

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub frm温度シート_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Nothing in this file makes Toolbar図番1 or GBox管理図 visible again.
        fMain.Toolbar図番1.Visible = False

        fMain.GBox管理図.Visible = False

    End Sub

    Private Sub CMenuデータ入力_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim f As New frm温度データ入力
        Panel1.Visible = False
        Panel1.Visible = True

        ' ShowDialog blocks until the input form closes, and a modal form is not disposed on
        ' close, so it is disposed here.
        f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub CMenu温度１_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Items(0) throws ArgumentOutOfRangeException if LV基本 has no rows.
        f温度.LV基本.Items(0).SubItems(3).Text = "1"
        Panel1.Visible = False

        Panel1.Visible = True
    End Sub

    Private Sub CMenu温度２_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        f温度.LV基本.Items(0).SubItems(3).Text = "2"
        Panel1.Visible = False

        Panel1.Visible = True
    End Sub

    Private Sub CMenu温度３_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        f温度.LV基本.Items(0).SubItems(3).Text = "3"

        Panel1.Visible = False

        Panel1.Visible = True
    End Sub
End Class
