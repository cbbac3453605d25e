''' <summary>
''' Checks the licence dialogs against a fresh registry that holds no licence. Wrong or empty keys
''' are refused and nothing is stored, the renewal dialog shows no end day, and the registration and
''' version dialogs show the unlicensed registry values. Registry values are read after the program
''' has finished.
''' </summary>
Public Class LicenceDialogTests

    <Fact>
    Sub LicenceDialogRefusesEmptyAndWrongKeysAndRenewalShowsNoEndDay()
        Ui.Run(Sub()
                   Ui.FreshRegistry()
                   Dim shown As String = Nothing
                   Using ui As New Ui
                       ui.AnswerBox("ライセンス認証")
                       ' Presses authenticate first with an empty key, then with the wrong key
                       ' "1". Each press raises a box that the answer above handles, then the
                       ' dialog is closed.
                       ui.Answer(Of frm認証)(Sub(f)
                                               shown = f.Label3.Text
                                               f.認証.PerformClick()
                                               f.TB本PassNO.Text = "1"
                                               f.認証.PerformClick()
                                               f.閉じる.PerformClick()
                                           End Sub)
                       ' The program runs with no action of its own. The authentication dialog
                       ' appears during startup and is handled by the answer registered above.
                       ui.RunProgram(Sub(f) Return)
                       Assert.Contains("ライセンス認証|本パスワードを入力してください。", ui.Boxes)
                       Assert.Contains("ライセンス認証|本パスワードが正しくありません。", ui.Boxes)
                   End Using
                   Assert.Equal(CStr(Ui.RegValue("Software\OBTARIX Office\ondo", "仮PassNO")), shown)
                   ' Neither refused key reaches the registry: no HPNO and no 本PassNO are written.
                   Assert.Null(Ui.RegValue("Software\snd\ond", "HPNO"))
                   Assert.Null(Ui.RegValue("Software\OBTARIX Office\ondo", "本PassNO"))
                   Using f As New frm更新
                       f.Show()
                       Assert.Equal("", f.Label3.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub RegistrationAndVersionDialogsShowTheUnlicensedRegistry()
        Dim shown As String() = Nothing, version As String = Nothing
        Ui.Program(Sub(ui, f)
                       f.パスワードの確認1.PerformClick()
                       f.バージョン1.PerformClick()
                       Dim r = Application.OpenForms.OfType(Of frm登録情報).Single()
                       shown = {r.LPassID.Text, r.L仮PassNO.Text, r.L本PassNO.Text, r.L使用期限.Text}
                       version = Application.OpenForms.OfType(Of frmバージョン).Single().Label2.Text
                   End Sub)
        ' The password ID and provisional number match what the registry holds, while the real key
        ' and expiry labels stay empty.
        Assert.Equal({CStr(Ui.RegValue("Software\OBTARIX Office", "PassID")), CStr(Ui.RegValue("Software\OBTARIX Office\ondo", "仮PassNO")), "", ""}, shown)
        Assert.Equal("バージョン " & GetType(frmMain).Assembly.GetName().Version.ToString(), version)
    End Sub
End Class
