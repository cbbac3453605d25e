' Checks the license state at startup and sets up the main window from the result. On paint, the
' three status bar labels are reset to fixed hint text. On load, the form becomes the MDI
' container and reads values from two current-user registry keys. An expected number derived from
' 仮PassNO is compared with HPNO, and the days left until EndDay are counted. Together these choose
' the title, toolbar labels, menu state, warning boxes and the 認証 dialog, and the 操作説明 dialog ends
' the sequence.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Any error jumps to the label just before End Sub, so the handler ends quietly; the
        ' labels are rewritten on every repaint.
        On Error GoTo Paint_Error

        StatusLabel1.Text = "操作ヒント"
        StatusLabel2.Text = "F1 キーでヘルプ表示"
        StatusLabel3.Text = "新規または既存のファイルを読み込んで下さい"
Paint_Error:
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any error, such as a missing key leaving reg as Nothing or a value that CInt or CDate
        ' cannot convert, skips every step after the failing line.
        On Error GoTo Load_Error

        Dim fOP As New frm操作説明
        Dim fLic As New frm認証
        Dim ran As New Random
        Dim key As String
        Dim reg As Microsoft.Win32.RegistryKey
        Dim wSaveKeyPass As String
        Dim wStr As String
        Dim wHPNO As String
        Dim 未取得 As Boolean = False

        'メニューの［ツールバー］と［ステータスバー］にチェック（オン状態）を付ける
        ツールバー1.Checked = True
        ステータスﾊﾞｰ1.Checked = True

        Toolbar図番1.Visible = False 'ツールバーは非表示
        GBox管理図.Visible = False

        fMain = Me
        Me.IsMdiContainer = True
        reg = Microsoft.Win32.Registry.CurrentUser
        reg = reg.OpenSubKey("Software\OBTARIX Office\ondo")
        wSaveKeyPass = CStr(reg.GetValue("仮PassNO"))
        Dim wflag2 As String = CStr(reg.GetValue("Ksetumei"))
        reg = Microsoft.Win32.Registry.CurrentUser
        reg = reg.OpenSubKey("Software\snd\ond")
        Dim 日 As Date = CDate(reg.GetValue("EndDay"))
        ' The Double result is turned into a string, and HPNO must equal it for the license to
        ' count as valid.
        wStr = (CInt(wSaveKeyPass) / 5 * 4 + 250025)
        reg = Microsoft.Win32.Registry.CurrentUser
        reg = reg.OpenSubKey("Software\snd\ond")
        wHPNO = CStr(reg.GetValue("HPNO"))
        reg.Close()

        'ライセンス残日数をチェック
        Dim 日数 As Long

        日数 = DateDiff("d", DateString, 日)

        If 日数 >= 31 And wHPNO = wStr Then  '残日数31以上

            ライセンス認証Menu.Enabled = False
            Me.Text = "ＨＳ舗装温度管理図"

            'ツールバーのラベルを消す
            ToolStripLabel1.Visible = False
            ToolStripLabel2.Visible = False

        Else
            ' With 31 or more days but a non-matching, non-empty HPNO, none of these branches
            ' match, and control falls through to the check below.
            If 日数 >= 1 And 日数 <= 30 Then  '残日数30以下1以上

                ライセンス認証Menu.Enabled = True
                Me.Text = "ＨＳ舗装温度管理図"

                ToolStripLabel1.Text = "ライセンス" & vbCrLf & "使用期限"
                ToolStripLabel2.Text = 日 & vbCrLf & "（残り" & 日数 & "日）"
                ToolStripLabel2.ForeColor = Color.Red

                MessageBox.Show("＜ライセンスの使用期限について＞" & vbCr & vbCr & vbCr & "　ライセンスの使用期限が 【 残り " & 日数 & "日 】 となりました。" & vbCr & "　引き続きご使用を希望の方はライセンスキーを再取得してください。" & vbCr & vbCr & "　ライセンスキーを再取得済みの方はライセンス認証をして下さい。" & vbCr, "ライセンス再取得", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ElseIf 日数 <= 0 And CDbl(wHPNO) > 56000000.0# Then  '残日数0以下かつHPNO > 56000000.0#

                ライセンス認証Menu.Enabled = True
                Me.Text = "ＨＳ舗装温度管理図（サンプル版）"

                ToolStripLabel1.Text = "ライセンス" & vbCrLf & "使用期限"
                ToolStripLabel2.Text = "期限切れ" & vbCrLf & "（残り０日）"
                ToolStripLabel2.ForeColor = Color.Red

                MessageBox.Show("＜ライセンスの使用期限が切れました＞" & vbCr & vbCr & vbCr & "　ライセンスの使用期限が切れましたので引き続き" & vbCr & "　ご使用を希望の方はライセンスキーを再取得してください。" & vbCr & vbCr & "　ライセンスキーを再取得済みの方はライセンス認証をして下さい。" & vbCr, "ライセンス再取得", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ElseIf wHPNO Is Nothing Then 'HPNO（レジストリー値）が空のとき

                ライセンス認証Menu.Enabled = True
                Me.Text = "ＨＳ舗装温度管理図（サンプル版）"

                ToolStripLabel1.Text = "ライセンス" & vbCrLf & "使用期限"
                ToolStripLabel2.Text = "未取得" & vbCrLf & "（残り０日）"
                ToolStripLabel2.ForeColor = Color.Red

                'PASS認証用フォームを開く
                fLic.ShowDialog()
                未取得 = True
            End If

            ' The key values are rotated only when HPNO matches; otherwise 認証 opens and the sub
            ' returns before the 操作説明 check.
            If Not 未取得 Then
                If wHPNO = wStr Then '正規
                    ' The upper bound of Next is exclusive, so key is a multiple of 10 from
                    ' 70000000 to 79999980.
                    key = CStr(ran.Next(7000000, 7999999) * 10)

                    reg = Microsoft.Win32.Registry.CurrentUser
                    reg = reg.CreateSubKey("software\OBTARIX Office\ondo")
                    reg.SetValue("仮PassNO", key)

                    reg = Microsoft.Win32.Registry.CurrentUser
                    reg = reg.CreateSubKey("software\snd\ond")
                    reg.SetValue("KPNO", key)
                    reg.Close()
                Else
                    fLic.ShowDialog()
                    Exit Sub
                End If
            End If
        End If

        ' The 操作説明 dialog opens when Ksetumei is absent or "2".
        If wflag2 Is Nothing Or wflag2 = "2" Then
            fOP.ShowDialog()
            Exit Sub
        End If
Load_Error:
    End Sub
End Class
