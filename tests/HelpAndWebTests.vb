Imports System.IO

Public Class HelpAndWebTests

    ''' <summary>Writes an executable script of this name in a new temp folder; it adds its arguments to the folder's log, one line a run.</summary>
    Private Shared Function Recorder(ByVal name As String) As String
        ' Each call gets its own random folder, so the script and its log never mix with another
        ' test's.
        Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        ' The log path is written into the script text, so every run appends its arguments as one
        ' line to this folder's log, whatever directory it is launched from.
        File.WriteAllText(Path.Combine(dir, name), "#!/bin/sh" & vbLf & "echo ""$*"" >> """ & dir & "/log""" & vbLf)
        ' Waiting for chmod to exit makes sure the script is executable before any test launches
        ' it.
        Process.Start("chmod", "+x """ & Path.Combine(dir, name) & """").WaitForExit()
        Return dir
    End Function

    ''' <summary>The recorder's lines, sorted, once it has n (the programs it stands for run on their own).</summary>
    Private Shared Function Recorded(ByVal dir As String, ByVal n As Integer) As String()
        Dim log = Path.Combine(dir, "log")
        ' The recorded programs run as separate processes, so this polls up to 50 times at 100 ms
        ' (about five seconds) and stops early once the log has n lines; after that it returns
        ' whatever was written.
        For i = 1 To 50
            If File.Exists(log) AndAlso File.ReadAllLines(log).Length >= n Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' Sorting makes the result independent of the order the processes finish in. A missing log
        ' gives an empty array, so the assertion reports a difference instead of throwing.
        Return If(File.Exists(log), File.ReadAllLines(log).OrderBy(Function(s) s).ToArray(), {})
    End Function

    <Fact>
    Sub HelpMenuHandsTheViewerOndoChmFromTheProgramFolder()
        Dim dir = Recorder("viewer")
        ' Pointing MONO_HELP_VIEWER at the recorder lets the test catch the argument the help menu
        ' launches the viewer with.
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", Path.Combine(dir, "viewer"))
        ' This is the folder of the assembly under test, taken from its code base URI.
        Dim folder = Path.GetDirectoryName(New Uri(GetType(frmMain).Assembly.CodeBase).LocalPath)
        Ui.Program(Sub(ui, f)
                       ' Main stores Application.StartupPath as appPass: the test host's folder here, so AlsaTra.exe's folder stands in.
                       Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\OBTARIX Office\ondo").SetValue("appPass", folder)
                       f.ヘルプファイル1.PerformClick()
                   End Sub)
        Dim chm = Path.Combine(folder, "ondo.chm")
        ' Exactly one launch, whose only argument is the full path of ondo.chm in that folder.
        Assert.Equal({chm}, Recorded(dir, 1))
        ' "ITSF" is the signature of a compiled HTML Help file, so the named file is a real help
        ' file and not a placeholder.
        Assert.Equal("ITSF", Text.Encoding.ASCII.GetString(File.ReadAllBytes(chm), 0, 4))
    End Sub

    <Fact>
    Sub SupportRenewalAndShopButtonsHandTheirPagesToTheUrlOpener()
        Dim dir = Recorder("xdg-open")
        ' Putting the recorder folder first on PATH makes it the xdg-open the program finds, so
        ' each page is logged instead of opened.
        Environment.SetEnvironmentVariable("PATH", dir & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim boxes = Ui.Program(Sub(ui, f)
                                   ui.AnswerBox("ユーザー認証")
                                   ui.Answer(Of frm購入手続)(Sub(p)
                                                             p.Vector.PerformClick()
                                                             p.Btn銀行振込.PerformClick()
                                                             p.閉じる.PerformClick()
                                                         End Sub)
                                   ' The renewal dialog is shown directly, not through a menu, and
                                   ' Using disposes it after its button is pressed.
                                   Using renewal As New frm更新
                                       renewal.Show()
                                       renewal.ライセンス更新.PerformClick()
                                   End Using
                                   f.サポート1.PerformClick()
                                   Dim s = Application.OpenForms.OfType(Of frmサポート).Single()
                                   For Each b In {s.メール, s.ホームページ, s.SaiPass, s.ライセンス更新, s.ユーザー登録, s.ソフト購入}
                                       b.PerformClick()
                                   Next
                               End Sub)
        ' Unlicensed, user registration opens no page but says the key is not registered.
        Assert.Contains("ユーザー認証|本パスワードが認証されていません 。", boxes)
        Dim site = "http://www.sample-soft.example/"
        ' Eight launches in all. OnKoosinMail appears twice, once from the renewal dialog and once
        ' from the support form. The list is sorted like Recorded's result, so launch order does
        ' not matter.
        Assert.Equal({site, site & "mail_v2/OnKoonyuMail.htm", site & "mail_v2/OnKoosinMail.htm", site & "mail_v2/OnKoosinMail.htm", site & "mail_v2/OnSaiPassMail.htm", site & "mail_v2/YoubouMail.htm",
                      "http://n.shop.vector.co.jp/service/servlet/Catalogue.Detail.Top?ITEM_NO=SR145320", "http://www.shop.example/mail_v2/OnKoonyuMail.htm"}.OrderBy(Function(s) s),
                     Recorded(dir, 8))
    End Sub
End Class
