''' <summary>
''' Two tests start the program through the Ui harness on an unlicensed machine. The first wipes the
''' registry, sees both start dialogs appear, and reads the main window's state before checking
''' registry values. The second starts the program once on a wiped registry, then starts it again
''' without wiping.
''' </summary>
Public Class StartTests

    <Fact>
    Sub FirstStartIsUnlicensedAndOpensTheMainWindow()
        Ui.Run(Sub()
                   Ui.FreshRegistry()
                   Dim title As String = Nothing, label As String = Nothing, menuOn As Boolean
                   Dim sawLicence, sawGuide As Boolean
                   Using ui As New Ui
                       ' Registered before RunProgram, these answers come ahead of RunProgram's
                       ' own closers for the same forms, which only act as fallbacks.
                       ui.Answer(Of frm認証)(Sub(f)
                                               sawLicence = True
                                               f.Close()
                                           End Sub)
                       ui.Answer(Of frm操作説明)(Sub(f)
                                                   sawGuide = True
                                                   f.Close()
                                               End Sub)
                       ' Values are copied out here because the main window is closed once this
                       ' returns.
                       ui.RunProgram(Sub(f)
                                         title = f.Text
                                         label = f.ToolStripLabel2.Text
                                         menuOn = f.ライセンス認証Menu.Enabled
                                     End Sub)
                       Assert.Contains("ＨＳ舗装温度管理図|ライセンス登録についてはヘルプを参照してください", ui.Boxes)
                   End Using
                   Assert.True(sawLicence)
                   Assert.True(sawGuide)
                   Assert.Equal("ＨＳ舗装温度管理図（サンプル版）", title)
                   Assert.StartsWith("未取得", label)
                   Assert.True(menuOn)
                   ' The first start writes a value under one key but none under the other.
                   Assert.NotNull(Ui.RegValue("Software\OBTARIX Office\ondo", "仮PassNO"))
                   Assert.Null(Ui.RegValue("Software\snd\ond", "HPNO"))
               End Sub)
    End Sub

    <Fact>
    Sub LaterStartWarnsThatNoLicenceIsRegistered()
        ' This first start runs with nothing to do, so the next start is a later one.
        Ui.Program(Sub(ui, f) Return)
        Ui.Run(Sub()
                   Using ui As New Ui
                       ui.RunProgram(Sub(f) Return)
                       Assert.Contains("ＨＳ舗装温度管理図|ライセンス登録がされていません。未登録ですと印刷機能が制限されます！", ui.Boxes)
                   End Using
               End Sub)
    End Sub
End Class
