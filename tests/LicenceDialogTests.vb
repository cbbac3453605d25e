Public Class LicenceDialogTests

    <Fact>
    Sub LicenceDialogRefusesEmptyAndWrongKeysAndRenewalShowsNoEndDay()
        Ui.Run(Sub()
                   Ui.FreshRegistry()
                   Dim shown As String = Nothing
                   Using ui As New Ui
                       ui.AnswerBox("ＨＳ舗装温度管理図")
                       ui.AnswerBox("ライセンス認証")
                       ui.Answer(Of frm認証)(Sub(f)
                                               shown = f.Label3.Text
                                               f.認証.PerformClick()
                                               f.TB本PassNO.Text = "1"
                                               f.認証.PerformClick()
                                               f.閉じる.PerformClick()
                                           End Sub)
                       ui.Answer(Of frm操作説明)(Sub(f) f.Close())
                       ui.Answer(Of frmMain)(Sub(f) f.Close())
                       ui.Answer(Of frm購入手続)(Sub(f) f.閉じる.PerformClick())
                       Module1.Main()
                       Assert.Contains("ライセンス認証|本パスワードを入力してください。", ui.Boxes)
                       Assert.Contains("ライセンス認証|本パスワードが正しくありません。", ui.Boxes)
                   End Using
                   Assert.Equal(CStr(Ui.RegValue("Software\OBTARIX Office\ondo", "仮PassNO")), shown)
                   Assert.Null(Ui.RegValue("Software\snd\ond", "HPNO"))
                   Assert.Null(Ui.RegValue("Software\OBTARIX Office\ondo", "本PassNO"))
                   Using f As New frm更新
                       f.Show()
                       Assert.Equal("", f.Label3.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub HelpMenuDialogsShowTheUnlicensedRegistry()
        Ui.Run(Sub()
                   Ui.FreshRegistry()
                   Dim shown As String() = Nothing, version As String = Nothing
                   Using ui As New Ui
                       ui.AnswerBox("ＨＳ舗装温度管理図")
                       ui.AnswerBox("ユーザー認証")
                       ui.Answer(Of frm認証)(Sub(f) f.Close())
                       ui.Answer(Of frm操作説明)(Sub(f) f.Close())
                       ui.Answer(Of frmMain)(Sub(f)
                                               f.パスワードの確認1.PerformClick()
                                               f.バージョン1.PerformClick()
                                               Dim r = Application.OpenForms.OfType(Of frm登録情報).Single()
                                               shown = {r.LPassID.Text, r.L仮PassNO.Text, r.L本PassNO.Text, r.L使用期限.Text}
                                               version = Application.OpenForms.OfType(Of frmバージョン).Single().Label2.Text
                                               f.サポート1.PerformClick()
                                               Application.OpenForms.OfType(Of frmサポート).Single().ユーザー登録.PerformClick()
                                               f.Close()
                                           End Sub)
                       ui.Answer(Of frm購入手続)(Sub(f) f.閉じる.PerformClick())
                       Module1.Main()
                       Assert.Contains("ユーザー認証|本パスワードが認証されていません 。", ui.Boxes)
                   End Using
                   Assert.Equal({CStr(Ui.RegValue("Software\OBTARIX Office", "PassID")), CStr(Ui.RegValue("Software\OBTARIX Office\ondo", "仮PassNO")), "", ""}, shown)
                   Assert.Equal("バージョン " & GetType(frmMain).Assembly.GetName().Version.ToString(), version)
               End Sub)
    End Sub
End Class
