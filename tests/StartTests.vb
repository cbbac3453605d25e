Public Class StartTests

    <Fact>
    Sub FirstStartIsUnlicensedAndOpensTheMainWindow()
        Ui.Run(Sub()
                   Ui.FreshRegistry()
                   Dim title As String = Nothing, label As String = Nothing, menuOn As Boolean
                   Dim sawLicence, sawGuide As Boolean
                   Using ui As New Ui
                       ui.AnswerBox("ＨＳ舗装温度管理図")
                       ui.Answer(Of frm認証)(Sub(f)
                                               sawLicence = True
                                               f.Close()
                                           End Sub)
                       ui.Answer(Of frm操作説明)(Sub(f)
                                                   sawGuide = True
                                                   f.Close()
                                               End Sub)
                       ui.Answer(Of frmMain)(Sub(f)
                                               title = f.Text
                                               label = f.ToolStripLabel2.Text
                                               menuOn = f.ライセンス認証Menu.Enabled
                                               f.Close()
                                           End Sub)
                       ui.Answer(Of frm購入手続)(Sub(f) f.閉じる.PerformClick())
                       Module1.Main()
                       Assert.Contains("ＨＳ舗装温度管理図|ライセンス登録についてはヘルプを参照してください", ui.Boxes)
                   End Using
                   Assert.True(sawLicence)
                   Assert.True(sawGuide)
                   Assert.Equal("ＨＳ舗装温度管理図（サンプル版）", title)
                   Assert.StartsWith("未取得", label)
                   Assert.True(menuOn)
                   Assert.NotNull(Ui.RegValue("Software\OBTARIX Office\ondo", "仮PassNO"))
                   Assert.Null(Ui.RegValue("Software\snd\ond", "HPNO"))
               End Sub)
    End Sub

    <Fact>
    Sub LaterStartWarnsThatNoLicenceIsRegistered()
        Ui.Run(Sub()
                   Ui.FreshRegistry()
                   For Each message In {"ライセンス登録についてはヘルプを参照してください", "ライセンス登録がされていません。未登録ですと印刷機能が制限されます！"}
                       Using ui As New Ui
                           ui.AnswerBox("ＨＳ舗装温度管理図")
                           ui.Answer(Of frm認証)(Sub(f) f.Close())
                           ui.Answer(Of frm操作説明)(Sub(f) f.Close())
                           ui.Answer(Of frmMain)(Sub(f) f.Close())
                           ui.Answer(Of frm購入手続)(Sub(f) f.閉じる.PerformClick())
                           Module1.Main()
                           Assert.Contains("ＨＳ舗装温度管理図|" & message, ui.Boxes)
                       End Using
                   Next
               End Sub)
    End Sub
End Class
