' Menu and toolbar handlers of the main MDI window cover printing, preview and page setup of the
' active sheet, window arrangement, page navigation and chart choice for the temperature sheet,
' help and info windows, licence checks read from the registry, and exit. Print, preview and page
' setup share PrintPageSettings and PrintDocument1, so what page setup changes reaches later
' prints and previews. Navigation and chart choice write into row 0 of f温度.LV基本, then hide and
' show f温度.Panel1 so it is drawn again with the new values. Every close of the window, by menu or
' otherwise, goes through 終了1_Click, which checks the licence dates and offers saving before
' calling Application.Exit.
Imports Microsoft.Win32
Imports System.Drawing.Printing
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    '印刷
    Private Sub TSB印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB印刷.Click
        ' The toolbar button runs the menu item's handler with the menu item as sender; like most
        ' handlers here, any error just ends the handler with no message.
        On Error GoTo ErrorHandle
        印刷1_Click(印刷1, New System.EventArgs())
        Exit Sub

ErrorHandle:
    End Sub
    '印刷ﾒﾆｭｰ
    Private Sub 印刷1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印刷1.Click
        ' Printing needs an open child sheet; without one only the error message appears.
        If (ActiveMdiChild Is Nothing) Then
            MessageBox.Show("印刷するデータシートは選択されていません", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Try
            ' The shared object itself is assigned, not a copy, so page setup changes apply here,
            ' while the landscape forced on the preview's copy does not.
            PrintDocument1.DefaultPageSettings = PrintPageSettings
            PrintDialog1.Document = PrintDocument1

            ' Print runs only after OK in the print dialog; Cancel prints nothing.
            If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            ' Unlike the On Error handlers, a failure here is shown to the user as the exception's
            ' message.
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    Private Sub TSBビュー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBビュー.Click
        On Error GoTo ErrorHandle
        印刷プレビュー1_Click(印刷プレビュー1, New System.EventArgs())
        Exit Sub

ErrorHandle:
    End Sub

    Private Sub 印刷プレビュー1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印刷プレビュー1.Click
        On Error GoTo ErrorHandle

        ' The hint is set before the sheet check, so it shows even when no sheet is open.
        fMain.StatusLabel1.Text = "縦・横表示はページ設定で"

        If (ActiveMdiChild Is Nothing) Then
            MessageBox.Show("印刷ﾌﾟﾚﾋﾞｭｰするデータシートは選択されていません", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        '印刷ﾌﾟﾚﾋﾞｭｰ（A3横）
        ' A copy, so that the page settings chosen in page setup stay as they are for printing.
        PrintDocument1.DefaultPageSettings = PrintPageSettings.Clone()
        ' Only the copy is turned landscape, so a later Print still uses the orientation stored in
        ' PrintPageSettings.
        PrintDocument1.DefaultPageSettings.Landscape = True
        ' Mono's preview puts in its own controller only where the document has no status-dialog one
        ' (which the Print dialog leaves), and leaves its own there: a plain one goes in for the
        ' preview, and the kept one is put back after it.
        Dim 印刷Controller As PrintController = PrintDocument1.PrintController
        PrintDocument1.PrintController = New StandardPrintController()
        With PrintPreviewDialog1
            '印刷ﾌﾟﾚﾋﾞｭｰ
            .Document = PrintDocument1
            '開始位置、サイズを指定する
            .StartPosition = FormStartPosition.Manual
            ' The preview always opens at 100,100 with an 800 by 600 window, whatever the screen
            ' size.
            .Location = New Point(100, 100)
            .Size = New Size(800, 600)
            '印刷プレビューを表示する
            .PrintPreviewControl.AutoZoom = False
            .PrintPreviewControl.Zoom = 0.5
            .ShowDialog()
        End With
        ' Putting back the kept controller means the next Print uses it again instead of the plain
        ' one used for the preview.
        PrintDocument1.PrintController = 印刷Controller
        Exit Sub

ErrorHandle:

    End Sub

    Private Sub TSBページ設定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBページ設定.Click
        On Error GoTo ErrorHandle
        ページ設定1_Click(ページ設定1, New System.EventArgs())
        Exit Sub

ErrorHandle:
    End Sub

    Private Sub ページ設定1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ページ設定1.Click
        On Error GoTo ErrorHandle

        If (ActiveMdiChild Is Nothing) Then
            MessageBox.Show("ﾍﾟｰｼﾞ設定するデータシートは選択されていません", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        With PageSetupDialog1
            '現在の設定を適用
            .PageSettings = PrintPageSettings
            'セッターのチェック
            .AllowMargins = True
            .ShowDialog()
        End With
        Exit Sub

ErrorHandle:
    End Sub

    Private Sub 重ね表示1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 重ね表示1.Click
        On Error GoTo ErrorHandle

        LayoutMdi(MdiLayout.Cascade)
        Exit Sub

ErrorHandle:
    End Sub

    Private Sub 上下表示1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上下表示1.Click
        On Error GoTo ErrorHandle

        LayoutMdi(MdiLayout.TileHorizontal)
        Exit Sub

ErrorHandle:
    End Sub

    Private Sub 左右表示1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 左右表示1.Click
        On Error GoTo ErrorHandle

        LayoutMdi(MdiLayout.TileVertical)
        Exit Sub

ErrorHandle:
    End Sub

    Private Sub TSBバージョン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBバージョン.Click
        On Error GoTo ErrorHandle
        バージョン1_Click(バージョン1, New System.EventArgs())
        Exit Sub

ErrorHandle:
    End Sub

    Private Sub バージョン1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン1.Click
        On Error GoTo ErrorHandle

        ' Each click makes a new modeless window, so repeated clicks open several at once; the
        ' other info handlers below behave the same way.
        Dim fバージョン As New frmバージョン
        fバージョン.Show()

        Exit Sub

ErrorHandle:
    End Sub

    Private Sub パスワードの確認1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles パスワードの確認1.Click
        On Error GoTo ErrorHandle

        Dim f登録情報 As New frm登録情報
        f登録情報.Show()

        Exit Sub

ErrorHandle:
    End Sub

    Private Sub サポート1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles サポート1.Click
        On Error GoTo ErrorHandle

        Dim fサポート As New frmサポート
        fサポート.Show()
        Exit Sub


ErrorHandle:
    End Sub

    Private Sub ユーザー登録依頼書_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo ErrorHandle

        'レジストリー
        Dim regkey As Microsoft.Win32.RegistryKey
        regkey = Registry.CurrentUser
        ' OpenSubKey gives Nothing when the key is missing, so the GetValue below fails and the
        ' error trap ends the handler silently.
        regkey = regkey.OpenSubKey("Software\OBTARIX Office\ondo")

        'パスワード認証
        Dim 仮ID As String = regkey.GetValue("仮PassNO")
        ' The division yields a Double that is stored as text; for example 1000 gives 1000/5*4 =
        ' 800, plus 250025 = "250825", and 1001 gives "250825.8".
        Dim 仮パス As String = (CInt(仮ID) / 5 * 4) + 250025

        '現在のHP入力
        regkey = Registry.CurrentUser
        regkey = regkey.OpenSubKey("Software\snd\ond")
        Dim 仮PW As String = regkey.GetValue("HPNO")

        ' Both sides are strings, so the stored HPNO must match the computed text exactly, decimal
        ' part included.
        If 仮PW = 仮パス Then
            regkey = Registry.CurrentUser
            regkey = regkey.OpenSubKey("Software\OBTARIX Office\ondo")
            Dim appPas As String = regkey.GetValue("appPass")

            ' The page path is the install folder from appPass with the html subpath appended,
            ' opened in IExplore.exe.
            Process.Start("IExplore.exe", appPas + "\html\1OnYuuzaTouroku.htm")
        Else
            MessageBox.Show("本パスワードが認証されていません 。", "ユーザー認証", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        Exit Sub


ErrorHandle:
    End Sub

    Private Sub ライセンス期限1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ライセンス期限1.Click
        ' This handler has no error trap, so a missing key or an unconvertible EndDay raises the
        ' error to the caller.
        fMain = Me

        'レジストリー
        Dim regkey As RegistryKey
        regkey = Registry.CurrentUser
        regkey = regkey.OpenSubKey("Software\snd\ond")

        ' A missing value converts to the default Date, which makes the day count negative and
        ' leads to the not-registered message.
        Dim EndDay As Date = regkey.GetValue("EndDay")
        'キーを閉じる
        regkey.Close()


        Dim Ld As Long

        ' DateDiff counts whole days from today to EndDay; an end date 20 days ahead gives 20, and
        ' today or earlier gives 0 or less.
        Ld = DateDiff("d", DateString, EndDay)
        ' Only a positive count shows the end date and remaining days; 0 or less is reported as no
        ' licence registered.
        If Ld >= 1 Then
            MessageBox.Show("＜ライセンスの使用期限について＞" & vbCr & vbCr & vbCr & _
                            "　ライセンスの有効期日は 【 " & EndDay & " 】 " & vbCr & _
                            "　ライセンスの有効残日数は 【 残り " & Ld & "日 】 です。" & vbCr, "ライセンス期限", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("＜ライセンスの使用期限について＞" & vbCr & vbCr & vbCr & _
                            "　ライセンス登録がされていません。    " & vbCr, "ライセンス期限", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub 操作説明1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 操作説明1.Click
        On Error GoTo ErrorHandle

        Dim f操作説明 As New frm操作説明
        f操作説明.Show()


        Exit Sub


ErrorHandle:
    End Sub

    Private Sub ライセンス認証Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ライセンス認証Menu.Click
        On Error GoTo ErrorHandle

        Dim f認証 As New frm認証
        f認証.Show()

        Exit Sub

ErrorHandle:
    End Sub

    Private Sub TB最前へ1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB最前へ1.Click
        On Error GoTo ErrorHandle


        ' The page count is read from L図面数1's text; text that is not a number raises an error that
        ' ends the handler.
        Dim 件数 As Integer

        件数 = L図面数1.Text
        ' Hiding and showing the panel queues a redraw that runs after this handler returns, so it
        ' sees the record number written further down.
        f温度.Panel1.Visible = False
        f温度.Panel1.Visible = True

        ' Already on page 1, only the message appears, and the first and previous buttons are
        ' disabled unless there is just one page.
        If TB番号1.Text = "1" Then
            MessageBox.Show("最前のページです", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' With a single page all four buttons stay enabled, so every button press only repeats
            ' a message.
            If 件数 = 1 Then
                TB最前へ1.Enabled = True
                TB前へ1.Enabled = True
                TB次へ1.Enabled = True
                TB最終へ1.Enabled = True
            Else
                TB最前へ1.Enabled = False
                TB前へ1.Enabled = False
            End If
        Else
            TB番号1.Text = "1"
            ' LV基本 row 0, sub-item 2 holds the current record number that the chart reads.
            f温度.LV基本.Items(0).SubItems.Item(2).Text = "1"

            ' ListView1 rows are zero-based, so page 1 is row 0; its sub-items 1 and 2 fill the
            ' two name boxes.
            TB工事名1.Text = f温度.ListView1.Items(0).SubItems.Item(1).Text
            TB工事名2.Text = f温度.ListView1.Items(0).SubItems.Item(2).Text

            TB次へ1.Enabled = True
            TB最終へ1.Enabled = True
        End If
        Exit Sub

ErrorHandle:
    End Sub


    Private Sub TB前へ1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB前へ1.Click
        On Error GoTo ErrorHandle

        Dim 件数 As Integer
        Dim iNO As Integer

        件数 = L図面数1.Text
        f温度.Panel1.Visible = False
        f温度.Panel1.Visible = True

        If TB番号1.Text = "1" Then
            MessageBox.Show("最前のページです", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If 件数 = 1 Then
                TB最前へ1.Enabled = True
                TB前へ1.Enabled = True
                TB次へ1.Enabled = True
                TB最終へ1.Enabled = True
            Else
                TB最前へ1.Enabled = False
                TB前へ1.Enabled = False
            End If
        Else
            TB番号1.Text = CInt(TB番号1.Text) - 1
            ' The page number is 1-based and the row 0-based; moving back from page 3 sets "2" and
            ' reads row 1.
            iNO = CInt(TB番号1.Text) - 1
            f温度.LV基本.Items(0).SubItems.Item(2).Text = TB番号1.Text

            TB工事名1.Text = f温度.ListView1.Items(iNO).SubItems.Item(1).Text
            TB工事名2.Text = f温度.ListView1.Items(iNO).SubItems.Item(2).Text

            TB次へ1.Enabled = True
            TB最終へ1.Enabled = True
        End If

        Exit Sub


ErrorHandle:
    End Sub

    Private Sub TB次へ1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB次へ1.Click
        On Error GoTo ErrorHandle

        Dim 件数 As Integer
        Dim iNO As Integer

        件数 = L図面数1.Text
        f温度.Panel1.Visible = False
        f温度.Panel1.Visible = True


        ' The text is compared as a number with the page count, so being on page 5 of 5 stops here
        ' with the last-page message.
        If CInt(TB番号1.Text) = 件数 Then
            MessageBox.Show("最終のページです", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If 件数 = 1 Then
                TB最前へ1.Enabled = True
                TB前へ1.Enabled = True
                TB次へ1.Enabled = True
                TB最終へ1.Enabled = True
            Else
                TB次へ1.Enabled = False
                TB最終へ1.Enabled = False
            End If
            Exit Sub
        Else
            ' Moving forward from page 2 of 5 sets "3" and reads row 2, then enables the backward
            ' buttons.
            TB番号1.Text = CInt(TB番号1.Text) + 1
            iNO = CInt(TB番号1.Text) - 1
            f温度.LV基本.Items(0).SubItems.Item(2).Text = TB番号1.Text

            TB工事名1.Text = f温度.ListView1.Items(iNO).SubItems.Item(1).Text
            TB工事名2.Text = f温度.ListView1.Items(iNO).SubItems.Item(2).Text

            TB最前へ1.Enabled = True
            TB前へ1.Enabled = True
            Exit Sub
        End If

ErrorHandle:
    End Sub

    Private Sub TB最終へ1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB最終へ1.Click
        On Error GoTo ErrorHandle

        Dim 件数 As Integer

        件数 = L図面数1.Text
        f温度.Panel1.Visible = False
        f温度.Panel1.Visible = True


        ' The text is converted to a number to compare with the count; on page 3 of 5 this goes on
        ' to set "5" and read row 4.
        If TB番号1.Text = 件数 Then
            MessageBox.Show("最終のページです", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If 件数 = 1 Then
                TB最前へ1.Enabled = True
                TB前へ1.Enabled = True
                TB次へ1.Enabled = True
                TB最終へ1.Enabled = True
            Else
                TB次へ1.Enabled = False
                TB最終へ1.Enabled = False
            End If
            Exit Sub
        Else
            TB番号1.Text = 件数
            f温度.LV基本.Items(0).SubItems.Item(2).Text = 件数

            TB工事名1.Text = f温度.ListView1.Items(件数 - 1).SubItems.Item(1).Text
            TB工事名2.Text = f温度.ListView1.Items(件数 - 1).SubItems.Item(2).Text

            TB最前へ1.Enabled = True
            TB前へ1.Enabled = True
            Exit Sub
        End If

ErrorHandle:
    End Sub

    Private Sub 管理図11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 管理図11.Click
        On Error GoTo ErrorHandle

        If (ActiveMdiChild Is Nothing) Then
            MessageBox.Show("表示するデータシートは選択されていません", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            ' Checking a radio button that was not already checked fires its CheckedChanged
            ' handler, which writes the same chart number, so the write below also covers the case
            ' where it was already checked.
            Radio管理図1.Checked = True
            Radio管理図2.Checked = False
            Radio管理図3.Checked = False

            ' Sub-item 3 of LV基本 row 0 holds the chart choice as "1", "2" or "3", read when the
            ' panel is drawn again.
            f温度.LV基本.Items(0).SubItems.Item(3).Text = "1"

            f温度.Panel1.Visible = False
            f温度.Panel1.Visible = True

            Exit Sub
        End If

ErrorHandle:
    End Sub

    Private Sub Radio管理図1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio管理図1.CheckedChanged
        On Error GoTo ErrorHandle

        ' Unchecking also raises this event, so only the newly checked button writes its number
        ' and redraws.
        If Radio管理図1.Checked = True Then
            f温度.LV基本.Items(0).SubItems.Item(3).Text = "1"
            f温度.Panel1.Visible = False
            f温度.Panel1.Visible = True
        End If
        Exit Sub

ErrorHandle:
    End Sub

    Private Sub 管理図21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 管理図21.Click
        On Error GoTo ErrorHandle

        If (ActiveMdiChild Is Nothing) Then
            MessageBox.Show("表示するデータシートは選択されていません", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            Radio管理図1.Checked = False
            Radio管理図2.Checked = True
            Radio管理図3.Checked = False
            f温度.LV基本.Items(0).SubItems.Item(3).Text = "2"
            f温度.Panel1.Visible = False
            f温度.Panel1.Visible = True

            Exit Sub
        End If

ErrorHandle:
    End Sub

    Private Sub Radio管理図2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio管理図2.CheckedChanged
        On Error GoTo ErrorHandle

        If Radio管理図2.Checked = True Then
            f温度.LV基本.Items(0).SubItems.Item(3).Text = "2"
            f温度.Panel1.Visible = False
            f温度.Panel1.Visible = True
        End If

        Exit Sub

ErrorHandle:
    End Sub

    Private Sub 管理図31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 管理図31.Click
        On Error GoTo ErrorHandle

        If (ActiveMdiChild Is Nothing) Then
            MessageBox.Show("表示するデータシートは選択されていません", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            Radio管理図1.Checked = False
            Radio管理図2.Checked = False
            Radio管理図3.Checked = True
            f温度.LV基本.Items(0).SubItems.Item(3).Text = "3"
            f温度.Panel1.Visible = False
            f温度.Panel1.Visible = True
            Exit Sub
        End If

ErrorHandle:
    End Sub

    Private Sub Radio管理図3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio管理図3.CheckedChanged
        On Error GoTo ErrorHandle

        If Radio管理図3.Checked = True Then
            f温度.LV基本.Items(0).SubItems.Item(3).Text = "3"
            f温度.Panel1.Visible = False
            f温度.Panel1.Visible = True
        End If


        Exit Sub

ErrorHandle:
    End Sub

    Private Sub 閉じる1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 閉じる1.Click
        On Error GoTo ErrorHandle

        Toolbar図番1.Visible = False
        GBox管理図.Visible = False
        ' With no child open this call fails and the trap ends the handler, after the toolbar and
        ' group box have already been hidden.
        ActiveMdiChild.Close()


        Exit Sub

ErrorHandle:
    End Sub

    Private Sub ツールバー1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ツールバー1.Click
        On Error GoTo ErrorHandle

        ツールバー1.Checked = Not ツールバー1.Checked
        ToolStrip1.Visible = ツールバー1.Checked
        Exit Sub

ErrorHandle:
    End Sub

    Private Sub ステータスﾊﾞｰ1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ステータスﾊﾞｰ1.Click
        On Error GoTo ErrorHandle

        ステータスﾊﾞｰ1.Checked = Not ステータスﾊﾞｰ1.Checked
        StatusStrip1.Visible = ステータスﾊﾞｰ1.Checked

        Exit Sub

ErrorHandle:
    End Sub

    Private Sub TSBヘルプ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBヘルプ.Click
        On Error GoTo ErrorHandle

        ヘルプファイル1_Click(ヘルプファイル1, New System.EventArgs())

        Exit Sub

ErrorHandle:
    End Sub

    Private Sub ヘルプファイル1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヘルプファイル1.Click
        Dim インストール先 As String
        Dim myKey As Microsoft.Win32.RegistryKey
        myKey = Registry.CurrentUser
        ' No error trap here: a missing key or appPass value raises the error to the caller
        ' instead of opening help.
        myKey = myKey.OpenSubKey("Software\OBTARIX Office\ondo")

        インストール先 = myKey.GetValue("appPass")
        ' The help file is ondo.chm directly under the install folder read from appPass.
        Help.ShowHelp(Me, インストール先 + "\ondo.chm")
    End Sub

    ''' <summary>
    ''' Every close of the main window runs the licence check and save prompt in 終了1_Click, except
    ''' the close that Application.Exit makes after that check has run.
    ''' </summary>
    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason <> CloseReason.ApplicationExitCall Then 終了1_Click(終了1, e)
    End Sub

    Private Sub 終了1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了1.Click
        On Error GoTo ErrorHandle

        fMain = Me
        ' The global fMain is set to this form and MDI mode is kept on before the checks run.
        Me.IsMdiContainer = True

        Dim 仮PassNO As String
        Dim 仮Pass As String
        Dim 本PassNO As String
        Dim iLd As Long
        Dim EndDay As Date
        'レジストリー
        Dim regkey As Microsoft.Win32.RegistryKey
        regkey = Registry.CurrentUser
        ' 仮Pass is computed with the same formula as in ユーザー登録依頼書_Click; 本PassNO counts as
        ' registered only when its text equals that result.
        regkey = regkey.OpenSubKey("Software\OBTARIX Office\ondo")

        仮PassNO = regkey.GetValue("仮PassNO")
        仮Pass = (CInt(仮PassNO) / 5 * 4) + 250025

        regkey = Registry.CurrentUser
        regkey = regkey.OpenSubKey("Software\OBTARIX Office\ondo")

        本PassNO = regkey.GetValue("本PassNO")


        'レジストリー
        regkey = Registry.CurrentUser
        regkey = regkey.OpenSubKey("Software\snd\ond")

        EndDay = regkey.GetValue("EndDay")
        'キーを閉じる
        regkey.Close()


        ' Days from today to EndDay decide the branch below; for example 45 days left gives 45.
        iLd = DateDiff("d", DateString, EndDay)
        ' With 45 days left and matching passwords nothing is shown; 1 to 30 days shows the update
        ' dialog; 45 days with no match, or an expired date without a large enough 本PassNO, ends
        ' at the purchase dialog and exit.
        If iLd >= 31 And 本PassNO = 仮Pass Then
            '編集対象

        ElseIf iLd >= 1 And iLd <= 30 Then '期限内
            Dim f更新 As New frm更新
            f更新.ShowDialog()
        Else
            ' 本PassNO is text, so it is converted to a number for this comparison; text that is
            ' not a number raises an error, and the trap ends the handler.
            If iLd <= 0 And 本PassNO > 56000000 Then
                Dim f更新 As New frm更新
                f更新.ShowDialog()
            Else
                Dim f購入手続 As New frm購入手続
                f購入手続.ShowDialog()
                ' Leaving here skips the save prompt. The dialog only closes itself (under Mono an
                ' Application.Exit inside a modal loop ends that loop alone), so the program is
                ' ended here.
                Application.Exit()
                Exit Sub
            End If
        End If

        ' With no sheet open there is nothing to save, so the program ends without the prompt.
        If (ActiveMdiChild Is Nothing) Then '整理用
            Application.Exit()
            Exit Sub
        End If


        Dim result As DialogResult
        ' The question asks whether it is fine not to save. Yes therefore closes the sheet without
        ' saving, and No runs save-as and closes once it has saved.
        result = MessageBox.Show("【" & f温度.Label11.Text & "】を保存しなくていいですね？", "ＨＳ舗装温度管理図", MessageBoxButtons.YesNo, MessageBoxIcon.Question)


        If result = DialogResult.Yes Then

            ActiveMdiChild.Close()
        ElseIf result = DialogResult.No Then
            '名前を付けて保存
            名前保存1_Click(名前保存1, New System.EventArgs())
            ' A cancelled or failed save-as keeps the sheet, and the window when it is closing.
            If Not 名前保存済 Then
                ' Only a close that comes through frmMain_Closing passes FormClosingEventArgs;
                ' cancelling it keeps the window open, while a menu click just returns.
                If TypeOf e Is FormClosingEventArgs Then CType(e, FormClosingEventArgs).Cancel = True
                Exit Sub
            End If
            ActiveMdiChild.Close()
        End If

        ' Application.Exit raises FormClosing with ApplicationExitCall, which frmMain_Closing
        ' skips, so this handler does not run a second time.
        Application.Exit()
        Exit Sub

ErrorHandle:
    End Sub
End Class
