' Checks a registration state kept in the current user's registry and then always starts the
' application. On the first run it creates random identifiers, stores them and starts without
' further checks. On later runs it compares a stored registration number with one derived from the
' stored serial, records a two-year end date on the first match, and warns the user when neither a
' match nor a 1–31 day window before that end date applies.
Imports Microsoft.Win32
Module Module1

    Public fMain As frmMain
    Public fサポート As frmサポート
    Public f説明 As frm操作説明
    Public f温度 As frm温度シート
    Public f温度入力 As frm温度データ入力
    Public f更新 As frm更新

    <STAThread()>
    Sub Main()
        Dim WK_Mainform As frmMain = New frmMain
        Dim objReg As RegistryKey
        Dim SNO As String
        Dim r As New System.Random
        Dim WK_Today As Date = Today

        Dim WK_pass As String
        Dim WK_endday As Date
        ' Any failing read, such as a missing subkey leaving objReg as Nothing, jumps to ReadError
        ' and skips the remaining reads.
        On Error GoTo ReadError
        objReg = Registry.CurrentUser
        objReg = objReg.OpenSubKey("software\OBTARIX Office")
        WK_pass = objReg.GetValue("PassID", 0)

        objReg = Registry.CurrentUser
        objReg = objReg.OpenSubKey("software\OBTARIX Office\ondo")
        SNO = objReg.GetValue("仮PassNO", 0)


        objReg = Registry.CurrentUser
        objReg = objReg.OpenSubKey("Software\snd\ond")
        WK_endday = objReg.GetValue("EndDay")

ReadError:
        'サブキーの作成
        objReg = Registry.CurrentUser
        objReg = objReg.CreateSubKey("software\OBTARIX Office\ondo")
        objReg.SetValue("appPass", Application.StartupPath)
        ' WK_pass stays Nothing only when the PassID read did not complete.
        If WK_pass Is Nothing Then
            WK_pass = "OBTARIX " & (r.Next(50000, 59999) * 10)
            objReg = Registry.CurrentUser
            objReg = objReg.CreateSubKey("software\OBTARIX Office")
            objReg.SetValue("PassID", WK_pass)

        End If

        If SNO Is Nothing Then '初回起動時

            ' The result is a multiple of 10 from 70000000 to 79999980.
            SNO = (r.Next(7000000, 7999999) * 10)
            objReg = Registry.CurrentUser
            objReg = objReg.CreateSubKey("software\OBTARIX Office\ondo")
            objReg.SetValue("仮PassNO", SNO)

            objReg = Registry.CurrentUser
            objReg = objReg.CreateSubKey("software\snd\ond")
            objReg.SetValue("KPNO", SNO)
            objReg.Close()

            MessageBox.Show("ライセンス登録についてはヘルプを参照してください", "ＨＳ舗装温度管理図", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            スタート()
            Exit Sub
        End If


        ' For example, SNO 70000000 gives 70000000/5*4+250025 = 56250025.
        Dim PNO As String = CInt(SNO) / 5 * 4 + 250025
        Dim HPNO As String
        Dim i As Long


        objReg = Registry.CurrentUser
        objReg = objReg.OpenSubKey("Software\snd\ond")
        HPNO = objReg.GetValue("HPNO")
        objReg.Close()

        ' This is the number of days from today to EndDay, taken before EndDay is written below.
        i = DateDiff("d", DateString, WK_endday)

        'サブキーの作成
        If HPNO = PNO And WK_endday = Nothing Then
            objReg = Registry.CurrentUser
            objReg = objReg.CreateSubKey("software\OBTARIX Office\ondo")
            objReg.SetValue("PassDay", WK_Today)


            objReg = Registry.CurrentUser
            objReg = objReg.CreateSubKey("software\snd\ond")
            objReg.SetValue("EndDay", DateAdd(DateInterval.Year, 2, WK_Today))
            objReg.Close()
        End If
        If HPNO = PNO Then
            スタート()
            Exit Sub
        End If
        ' Any other case falls through to the warning and still starts the application.
        If i >= 1 And i <= 31 Then
            スタート()
            Exit Sub
        End If


        MessageBox.Show("ライセンス登録がされていません。未登録ですと印刷機能が制限されます！", "ＨＳ舗装温度管理図", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        スタート()

    End Sub
    Private Sub スタート()
        Dim WK_Mainform As frmMain
        Dim fSplash As frmスタート = New frmスタート
        WK_Mainform = New frmMain
        ' The splash form is modal, so the main form's message loop begins only after it closes.
        fSplash.ShowDialog()
        Application.Run(WK_Mainform)
    End Sub
End Module
