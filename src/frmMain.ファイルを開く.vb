' Loads a temperature management file, in its .hsn or .hsd layout, into a new frm温度シート child
' window, then copies header values onto this main form's toolbar controls. The click handler
' first settles the active child by discarding it or saving it through the save-as handler. It
' then asks for a file and reads it field by field into variables that are not local to this
' method, moving each record straight into the sheet's list views. The file holds a header and
' then four blocks of 測点数 records each, in a fixed order. Any run-time error abandons the load
' through one shared exit label.
Partial Public Class frmMain

    ''' <summary>
    ''' On success there is one new sheet with four filled list views, and the main form's toolbar
    ''' shows the record named by the header. Any failure after a file is chosen goes to L1, which
    ''' closes the new sheet.
    ''' </summary>
    Private Sub ファイルを開く1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ファイルを開く1.Click
        ' Holds the last three characters of the chosen path, lower-cased. It sets the header
        ' layout and decides whether each first-block record carries three target temperatures.
        Dim 拡張子 As String
        ' A fresh instance of the input form. Only its three radio buttons are set, at the end, so
        ' that choice lands on this instance and not on any copy already open.
        Dim frmTMP As New frm温度データ入力
        ' Created before the save question so that the save-cancel path and the error exit both
        ' have a sheet to close. It gets data only after a file has been chosen.
        Dim frmSheet As New frm温度シート
        ' Shared counter for all four record blocks. Each For loop resets it from 0.
        Dim i As System.Int32
        ' Reused for every row added to the four list views. Each With block below works on the
        ' row just added.
        Dim itmX As ListViewItem

        ' MdiParent is set before Show so the sheet opens inside this form. Because the sheet is
        ' not shown yet, the ActiveMdiChild test below sees only an earlier child.
        frmSheet.MdiParent = Me
        ' Stores this form in fMain, a variable that is not local to this method, before any step
        ' that can fail.
        fMain = Me
        ' From here on, any run-time error jumps to L1, which closes file number 1 and the new sheet
        ' and tells the user. This covers a short or malformed file, a header cell that is missing,
        ' and a non-numeric value given to CInt. The steps after the failing one do not run.
        On Error GoTo L1
        ' When no child is open, the question is skipped and the open dialog comes straight away.
        If ActiveMdiChild IsNot Nothing Then

            OpenFileDialog1.FileName = Nothing
            ' The question asks whether it is fine NOT to save. Yes means discard and close. No
            ' means run save-as first and close once it has saved. Only the active child is asked
            ' about; other open children are left as they are.
            Select Case MessageBox.Show("【" & ActiveMdiChild.Name & "】を保存しなくていいですね？", _
                    "保存確認", _
                    MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Question)

                Case DialogResult.Yes
                    ' The earlier child closes without saving, so its unsaved entries are lost.
                    ' The new sheet is still hidden at this point.
                    ActiveMdiChild.Close()
                    'ファイルを開く
                Case DialogResult.No
                    '名前を付けて保存
                    名前保存1_Click(名前保存1, New EventArgs())
                    ' A cancelled or failed save-as leaves the child open and opens nothing.
                    If Not 名前保存済 Then
                        ' The new sheet was never shown, so closing it here leaves no empty window
                        ' behind.
                        frmSheet.Close()
                        Exit Sub
                    End If
                    ' Reached only when 名前保存済 reports a finished save, so the saved child can now
                    ' be closed.
                    ActiveMdiChild.Close()
                    'ファイルを開く

            End Select
        End If
        ' Clearing the name makes the dialog open with an empty name field instead of the last
        ' file chosen.
        OpenFileDialog1.FileName = Nothing
        With OpenFileDialog1
            ' With this set, the dialog returns only names of files that exist, so the read below
            ' starts from a real path.
            .CheckFileExists = True
            ' Puts the process's current directory back after the dialog closes, so browsing does
            ' not change where relative paths resolve.
            .RestoreDirectory = True
            .InitialDirectory = "c:\HS温度データ"
            ' A single filter entry lists both extensions. The format is decided again from the
            ' chosen name, not from the filter.
            .Filter = "ＡＳ温度管理ファイル|*.hsn;*.hsd"
            .Title = "ＡＳ温度管理ファイルを開く"
            ' Cancel or closing the dialog gives a result other than OK. The handler then stops
            ' with a warning and reads no file.
            If .ShowDialog() <> DialogResult.OK Then
                MessageBox.Show("舗装温度管理図ファイルを指定してください !", "読込ファイルエラー", _
                                                                    MessageBoxButtons.OK, MessageBoxIcon.Hand)
                Exit Sub
            End If
            拡張子 = LCase(Strings.Right(.FileName, 3))
            ' Inside this block a leading dot refers to frmSheet. That is why the dialog's file
            ' name is written out in full as OpenFileDialog1.FileName.
            With frmSheet
                ' The sheet is shown before any data arrives, so it is visible and active while
                ' the list views fill.
                .Show()
                ' File number 1 is fixed; L1 closes it after an error. Input reads one
                ' comma-separated field per call, in file order. Every Input below must therefore
                ' stay in the same order the file was written in, or all later fields shift.
                FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)

                ' The .hsn header is three fields: point count, row number and page number. They
                ' go to subitems 1 to 3 of the first LV基本 row.
                If 拡張子 = "hsn" Then
                    Input(1, 測点数)
                    Input(1, 行番号)
                    Input(1, ページ番号)


                    ' LV基本 must already hold a first row with at least four subitems. Writing to a
                    ' missing subitem raises an error that goes to L1.
                    .LV基本.Items.Item(0).SubItems.Item(1).Text() = 測点数
                    .LV基本.Items.Item(0).SubItems.Item(2).Text() = 行番号
                    .LV基本.Items.Item(0).SubItems.Item(3).Text() = ページ番号


                ElseIf 拡張子 = "hsd" Then

                    ' The .hsd header is only the point count, so the first record starts at the
                    ' file's second field. Subitems 2 and 3 of LV基本 keep whatever text the sheet
                    ' already had.
                    Input(1, 測点数)

                    .LV基本.Items.Item(0).SubItems.Item(1).Text() = 測点数


                End If

                ' First block: 測点数 records of main data. Each holds 1 label, 9 text fields, 6
                ' limits and 60 groups of four, which is 256 fields; .hsn adds 3 target
                ' temperatures for 259. The bound is evaluated once. A count of "0" reads nothing
                ' here, and a non-numeric count jumps to L1. Example: 測点数 "2" in an .hsn file
                ' reads 518 fields in this block.
                For i = 0 To CInt(測点数) - 1

                    ' The record's first field becomes the row's own text in column 0. Every
                    ' following field becomes a subitem.
                    Input(1, 行)
                    Input(1, 工事名1)
                    Input(1, 工事名2)
                    Input(1, 工種)
                    Input(1, 混合物)
                    Input(1, 年)
                    Input(1, 月)
                    Input(1, 日)
                    Input(1, 請負者)
                    Input(1, 測定者)
                    ' Each of the three stages stores its upper limit before its lower one. The
                    ' row receives them in that same order, as subitems 10 to 15.
                    Input(1, 到着上限)
                    Input(1, 到着下限)
                    Input(1, 敷均上限)
                    Input(1, 敷均下限)
                    Input(1, 転圧上限)
                    Input(1, 転圧下限)
                    ' Sixty groups follow, each read as DT, 到着, 敷均, 転圧. Group n lands at subitems
                    ' 16+4(n−1) to 19+4(n−1), so DT1 is subitem 16 and 転圧60 is subitem 255.
                    Input(1, DT1)
                    Input(1, 到着1)
                    Input(1, 敷均1)
                    Input(1, 転圧1)
                    Input(1, DT2)
                    Input(1, 到着2)
                    Input(1, 敷均2)
                    Input(1, 転圧2)
                    Input(1, DT3)
                    Input(1, 到着3)
                    Input(1, 敷均3)
                    Input(1, 転圧3)
                    Input(1, DT4)
                    Input(1, 到着4)
                    Input(1, 敷均4)
                    Input(1, 転圧4)
                    Input(1, DT5)
                    Input(1, 到着5)
                    Input(1, 敷均5)
                    Input(1, 転圧5)
                    Input(1, DT6)
                    Input(1, 到着6)
                    Input(1, 敷均6)
                    Input(1, 転圧6)
                    Input(1, DT7)
                    Input(1, 到着7)
                    Input(1, 敷均7)
                    Input(1, 転圧7)
                    Input(1, DT8)
                    Input(1, 到着8)
                    Input(1, 敷均8)
                    Input(1, 転圧8)
                    Input(1, DT9)
                    Input(1, 到着9)
                    Input(1, 敷均9)
                    Input(1, 転圧9)
                    Input(1, DT10)
                    Input(1, 到着10)
                    Input(1, 敷均10)
                    Input(1, 転圧10)
                    Input(1, DT11)
                    Input(1, 到着11)
                    Input(1, 敷均11)
                    Input(1, 転圧11)
                    Input(1, DT12)
                    Input(1, 到着12)
                    Input(1, 敷均12)
                    Input(1, 転圧12)
                    Input(1, DT13)
                    Input(1, 到着13)
                    Input(1, 敷均13)
                    Input(1, 転圧13)
                    Input(1, DT14)
                    Input(1, 到着14)
                    Input(1, 敷均14)
                    Input(1, 転圧14)
                    Input(1, DT15)
                    Input(1, 到着15)
                    Input(1, 敷均15)
                    Input(1, 転圧15)
                    Input(1, DT16)
                    Input(1, 到着16)
                    Input(1, 敷均16)
                    Input(1, 転圧16)
                    Input(1, DT17)
                    Input(1, 到着17)
                    Input(1, 敷均17)
                    Input(1, 転圧17)
                    Input(1, DT18)
                    Input(1, 到着18)
                    Input(1, 敷均18)
                    Input(1, 転圧18)
                    Input(1, DT19)
                    Input(1, 到着19)
                    Input(1, 敷均19)
                    Input(1, 転圧19)
                    Input(1, DT20)
                    Input(1, 到着20)
                    Input(1, 敷均20)
                    Input(1, 転圧20)
                    Input(1, DT21)
                    Input(1, 到着21)
                    Input(1, 敷均21)
                    Input(1, 転圧21)
                    Input(1, DT22)
                    Input(1, 到着22)
                    Input(1, 敷均22)
                    Input(1, 転圧22)
                    Input(1, DT23)
                    Input(1, 到着23)
                    Input(1, 敷均23)
                    Input(1, 転圧23)
                    Input(1, DT24)
                    Input(1, 到着24)
                    Input(1, 敷均24)
                    Input(1, 転圧24)
                    Input(1, DT25)
                    Input(1, 到着25)
                    Input(1, 敷均25)
                    Input(1, 転圧25)
                    Input(1, DT26)
                    Input(1, 到着26)
                    Input(1, 敷均26)
                    Input(1, 転圧26)
                    Input(1, DT27)
                    Input(1, 到着27)
                    Input(1, 敷均27)
                    Input(1, 転圧27)
                    Input(1, DT28)
                    Input(1, 到着28)
                    Input(1, 敷均28)
                    Input(1, 転圧28)
                    Input(1, DT29)
                    Input(1, 到着29)
                    Input(1, 敷均29)
                    Input(1, 転圧29)
                    Input(1, DT30)
                    Input(1, 到着30)
                    Input(1, 敷均30)
                    Input(1, 転圧30)
                    Input(1, DT31)
                    Input(1, 到着31)
                    Input(1, 敷均31)
                    Input(1, 転圧31)
                    Input(1, DT32)
                    Input(1, 到着32)
                    Input(1, 敷均32)
                    Input(1, 転圧32)
                    Input(1, DT33)
                    Input(1, 到着33)
                    Input(1, 敷均33)
                    Input(1, 転圧33)
                    Input(1, DT34)
                    Input(1, 到着34)
                    Input(1, 敷均34)
                    Input(1, 転圧34)
                    Input(1, DT35)
                    Input(1, 到着35)
                    Input(1, 敷均35)
                    Input(1, 転圧35)
                    Input(1, DT36)
                    Input(1, 到着36)
                    Input(1, 敷均36)
                    Input(1, 転圧36)
                    Input(1, DT37)
                    Input(1, 到着37)
                    Input(1, 敷均37)
                    Input(1, 転圧37)
                    Input(1, DT38)
                    Input(1, 到着38)
                    Input(1, 敷均38)
                    Input(1, 転圧38)
                    Input(1, DT39)
                    Input(1, 到着39)
                    Input(1, 敷均39)
                    Input(1, 転圧39)
                    Input(1, DT40)
                    Input(1, 到着40)
                    Input(1, 敷均40)
                    Input(1, 転圧40)
                    Input(1, DT41)
                    Input(1, 到着41)
                    Input(1, 敷均41)
                    Input(1, 転圧41)
                    Input(1, DT42)
                    Input(1, 到着42)
                    Input(1, 敷均42)
                    Input(1, 転圧42)
                    Input(1, DT43)
                    Input(1, 到着43)
                    Input(1, 敷均43)
                    Input(1, 転圧43)
                    Input(1, DT44)
                    Input(1, 到着44)
                    Input(1, 敷均44)
                    Input(1, 転圧44)
                    Input(1, DT45)
                    Input(1, 到着45)
                    Input(1, 敷均45)
                    Input(1, 転圧45)
                    Input(1, DT46)
                    Input(1, 到着46)
                    Input(1, 敷均46)
                    Input(1, 転圧46)
                    Input(1, DT47)
                    Input(1, 到着47)
                    Input(1, 敷均47)
                    Input(1, 転圧47)
                    Input(1, DT48)
                    Input(1, 到着48)
                    Input(1, 敷均48)
                    Input(1, 転圧48)
                    Input(1, DT49)
                    Input(1, 到着49)
                    Input(1, 敷均49)
                    Input(1, 転圧49)
                    Input(1, DT50)
                    Input(1, 到着50)
                    Input(1, 敷均50)
                    Input(1, 転圧50)
                    Input(1, DT51)
                    Input(1, 到着51)
                    Input(1, 敷均51)
                    Input(1, 転圧51)
                    Input(1, DT52)
                    Input(1, 到着52)
                    Input(1, 敷均52)
                    Input(1, 転圧52)
                    Input(1, DT53)
                    Input(1, 到着53)
                    Input(1, 敷均53)
                    Input(1, 転圧53)
                    Input(1, DT54)
                    Input(1, 到着54)
                    Input(1, 敷均54)
                    Input(1, 転圧54)
                    Input(1, DT55)
                    Input(1, 到着55)
                    Input(1, 敷均55)
                    Input(1, 転圧55)
                    Input(1, DT56)
                    Input(1, 到着56)
                    Input(1, 敷均56)
                    Input(1, 転圧56)
                    Input(1, DT57)
                    Input(1, 到着57)
                    Input(1, 敷均57)
                    Input(1, 転圧57)
                    Input(1, DT58)
                    Input(1, 到着58)
                    Input(1, 敷均58)
                    Input(1, 転圧58)
                    Input(1, DT59)
                    Input(1, 到着59)
                    Input(1, 敷均59)
                    Input(1, 転圧59)
                    Input(1, DT60)
                    Input(1, 到着60)
                    Input(1, 敷均60)
                    Input(1, 転圧60)

                    ' Only .hsn records carry the three target temperatures. An .hsd record ends
                    ' after 転圧60 and is three fields shorter.
                    If 拡張子 = "hsn" Then

                        Input(1, 目標温度1)

                        Input(1, 目標温度2)

                        Input(1, 目標温度3)


                    ElseIf 拡張子 = "hsd" Then

                    End If


                    ' ListView1 gets one row per record in file order, so row index i holds the
                    ' record at position i+1. The iNO lookup near the end depends on this.
                    itmX = .ListView1.Items.Add(行)
                    With itmX
                        ' Subitems must be added in read order because other code reaches them by
                        ' index. 工事名1 and 工事名2 become subitems 1 and 2, which this method reads
                        ' back at the end.
                        .SubItems.Add(工事名1)
                        .SubItems.Add(工事名2)
                        .SubItems.Add(工種)
                        .SubItems.Add(混合物)
                        .SubItems.Add(年)
                        .SubItems.Add(月)
                        .SubItems.Add(日)
                        .SubItems.Add(請負者)
                        .SubItems.Add(測定者)
                        .SubItems.Add(到着上限)
                        .SubItems.Add(到着下限)
                        .SubItems.Add(敷均上限)
                        .SubItems.Add(敷均下限)
                        .SubItems.Add(転圧上限)
                        .SubItems.Add(転圧下限)
                        .SubItems.Add(DT1)
                        .SubItems.Add(到着1)
                        .SubItems.Add(敷均1)
                        .SubItems.Add(転圧1)
                        .SubItems.Add(DT2)
                        .SubItems.Add(到着2)
                        .SubItems.Add(敷均2)
                        .SubItems.Add(転圧2)
                        .SubItems.Add(DT3)
                        .SubItems.Add(到着3)
                        .SubItems.Add(敷均3)
                        .SubItems.Add(転圧3)
                        .SubItems.Add(DT4)
                        .SubItems.Add(到着4)
                        .SubItems.Add(敷均4)
                        .SubItems.Add(転圧4)
                        .SubItems.Add(DT5)
                        .SubItems.Add(到着5)
                        .SubItems.Add(敷均5)
                        .SubItems.Add(転圧5)
                        .SubItems.Add(DT6)
                        .SubItems.Add(到着6)
                        .SubItems.Add(敷均6)
                        .SubItems.Add(転圧6)
                        .SubItems.Add(DT7)
                        .SubItems.Add(到着7)
                        .SubItems.Add(敷均7)
                        .SubItems.Add(転圧7)
                        .SubItems.Add(DT8)
                        .SubItems.Add(到着8)
                        .SubItems.Add(敷均8)
                        .SubItems.Add(転圧8)
                        .SubItems.Add(DT9)
                        .SubItems.Add(到着9)
                        .SubItems.Add(敷均9)
                        .SubItems.Add(転圧9)
                        .SubItems.Add(DT10)
                        .SubItems.Add(到着10)
                        .SubItems.Add(敷均10)
                        .SubItems.Add(転圧10)
                        .SubItems.Add(DT11)
                        .SubItems.Add(到着11)
                        .SubItems.Add(敷均11)
                        .SubItems.Add(転圧11)
                        .SubItems.Add(DT12)
                        .SubItems.Add(到着12)
                        .SubItems.Add(敷均12)
                        .SubItems.Add(転圧12)
                        .SubItems.Add(DT13)
                        .SubItems.Add(到着13)
                        .SubItems.Add(敷均13)
                        .SubItems.Add(転圧13)
                        .SubItems.Add(DT14)
                        .SubItems.Add(到着14)
                        .SubItems.Add(敷均14)
                        .SubItems.Add(転圧14)
                        .SubItems.Add(DT15)
                        .SubItems.Add(到着15)
                        .SubItems.Add(敷均15)
                        .SubItems.Add(転圧15)
                        .SubItems.Add(DT16)
                        .SubItems.Add(到着16)
                        .SubItems.Add(敷均16)
                        .SubItems.Add(転圧16)
                        .SubItems.Add(DT17)
                        .SubItems.Add(到着17)
                        .SubItems.Add(敷均17)
                        .SubItems.Add(転圧17)
                        .SubItems.Add(DT18)
                        .SubItems.Add(到着18)
                        .SubItems.Add(敷均18)
                        .SubItems.Add(転圧18)
                        .SubItems.Add(DT19)
                        .SubItems.Add(到着19)
                        .SubItems.Add(敷均19)
                        .SubItems.Add(転圧19)
                        .SubItems.Add(DT20)
                        .SubItems.Add(到着20)
                        .SubItems.Add(敷均20)
                        .SubItems.Add(転圧20)
                        .SubItems.Add(DT21)
                        .SubItems.Add(到着21)
                        .SubItems.Add(敷均21)
                        .SubItems.Add(転圧21)
                        .SubItems.Add(DT22)
                        .SubItems.Add(到着22)
                        .SubItems.Add(敷均22)
                        .SubItems.Add(転圧22)
                        .SubItems.Add(DT23)
                        .SubItems.Add(到着23)
                        .SubItems.Add(敷均23)
                        .SubItems.Add(転圧23)
                        .SubItems.Add(DT24)
                        .SubItems.Add(到着24)
                        .SubItems.Add(敷均24)
                        .SubItems.Add(転圧24)
                        .SubItems.Add(DT25)
                        .SubItems.Add(到着25)
                        .SubItems.Add(敷均25)
                        .SubItems.Add(転圧25)
                        .SubItems.Add(DT26)
                        .SubItems.Add(到着26)
                        .SubItems.Add(敷均26)
                        .SubItems.Add(転圧26)
                        .SubItems.Add(DT27)
                        .SubItems.Add(到着27)
                        .SubItems.Add(敷均27)
                        .SubItems.Add(転圧27)
                        .SubItems.Add(DT28)
                        .SubItems.Add(到着28)
                        .SubItems.Add(敷均28)
                        .SubItems.Add(転圧28)
                        .SubItems.Add(DT29)
                        .SubItems.Add(到着29)
                        .SubItems.Add(敷均29)
                        .SubItems.Add(転圧29)
                        .SubItems.Add(DT30)
                        .SubItems.Add(到着30)
                        .SubItems.Add(敷均30)
                        .SubItems.Add(転圧30)
                        .SubItems.Add(DT31)
                        .SubItems.Add(到着31)
                        .SubItems.Add(敷均31)
                        .SubItems.Add(転圧31)
                        .SubItems.Add(DT32)
                        .SubItems.Add(到着32)
                        .SubItems.Add(敷均32)
                        .SubItems.Add(転圧32)
                        .SubItems.Add(DT33)
                        .SubItems.Add(到着33)
                        .SubItems.Add(敷均33)
                        .SubItems.Add(転圧33)
                        .SubItems.Add(DT34)
                        .SubItems.Add(到着34)
                        .SubItems.Add(敷均34)
                        .SubItems.Add(転圧34)
                        .SubItems.Add(DT35)
                        .SubItems.Add(到着35)
                        .SubItems.Add(敷均35)
                        .SubItems.Add(転圧35)
                        .SubItems.Add(DT36)
                        .SubItems.Add(到着36)
                        .SubItems.Add(敷均36)
                        .SubItems.Add(転圧36)
                        .SubItems.Add(DT37)
                        .SubItems.Add(到着37)
                        .SubItems.Add(敷均37)
                        .SubItems.Add(転圧37)
                        .SubItems.Add(DT38)
                        .SubItems.Add(到着38)
                        .SubItems.Add(敷均38)
                        .SubItems.Add(転圧38)
                        .SubItems.Add(DT39)
                        .SubItems.Add(到着39)
                        .SubItems.Add(敷均39)
                        .SubItems.Add(転圧39)
                        .SubItems.Add(DT40)
                        .SubItems.Add(到着40)
                        .SubItems.Add(敷均40)
                        .SubItems.Add(転圧40)
                        .SubItems.Add(DT41)
                        .SubItems.Add(到着41)
                        .SubItems.Add(敷均41)
                        .SubItems.Add(転圧41)
                        .SubItems.Add(DT42)
                        .SubItems.Add(到着42)
                        .SubItems.Add(敷均42)
                        .SubItems.Add(転圧42)
                        .SubItems.Add(DT43)
                        .SubItems.Add(到着43)
                        .SubItems.Add(敷均43)
                        .SubItems.Add(転圧43)
                        .SubItems.Add(DT44)
                        .SubItems.Add(到着44)
                        .SubItems.Add(敷均44)
                        .SubItems.Add(転圧44)
                        .SubItems.Add(DT45)
                        .SubItems.Add(到着45)
                        .SubItems.Add(敷均45)
                        .SubItems.Add(転圧45)
                        .SubItems.Add(DT46)
                        .SubItems.Add(到着46)
                        .SubItems.Add(敷均46)
                        .SubItems.Add(転圧46)
                        .SubItems.Add(DT47)
                        .SubItems.Add(到着47)
                        .SubItems.Add(敷均47)
                        .SubItems.Add(転圧47)
                        .SubItems.Add(DT48)
                        .SubItems.Add(到着48)
                        .SubItems.Add(敷均48)
                        .SubItems.Add(転圧48)
                        .SubItems.Add(DT49)
                        .SubItems.Add(到着49)
                        .SubItems.Add(敷均49)
                        .SubItems.Add(転圧49)
                        .SubItems.Add(DT50)
                        .SubItems.Add(到着50)
                        .SubItems.Add(敷均50)
                        .SubItems.Add(転圧50)
                        .SubItems.Add(DT51)
                        .SubItems.Add(到着51)
                        .SubItems.Add(敷均51)
                        .SubItems.Add(転圧51)
                        .SubItems.Add(DT52)
                        .SubItems.Add(到着52)
                        .SubItems.Add(敷均52)
                        .SubItems.Add(転圧52)
                        .SubItems.Add(DT53)
                        .SubItems.Add(到着53)
                        .SubItems.Add(敷均53)
                        .SubItems.Add(転圧53)
                        .SubItems.Add(DT54)
                        .SubItems.Add(到着54)
                        .SubItems.Add(敷均54)
                        .SubItems.Add(転圧54)
                        .SubItems.Add(DT55)
                        .SubItems.Add(到着55)
                        .SubItems.Add(敷均55)
                        .SubItems.Add(転圧55)
                        .SubItems.Add(DT56)
                        .SubItems.Add(到着56)
                        .SubItems.Add(敷均56)
                        .SubItems.Add(転圧56)
                        .SubItems.Add(DT57)
                        .SubItems.Add(到着57)
                        .SubItems.Add(敷均57)
                        .SubItems.Add(転圧57)
                        .SubItems.Add(DT58)
                        .SubItems.Add(到着58)
                        .SubItems.Add(敷均58)
                        .SubItems.Add(転圧58)
                        .SubItems.Add(DT59)
                        .SubItems.Add(到着59)
                        .SubItems.Add(敷均59)
                        .SubItems.Add(転圧59)
                        .SubItems.Add(DT60)
                        .SubItems.Add(到着60)
                        .SubItems.Add(敷均60)
                        .SubItems.Add(転圧60)
                        ' Both branches add three subitems, so every row ends at subitem 258
                        ' whichever format was read.
                        If 拡張子 = "hsn" Then

                            .SubItems.Add(目標温度1)
                            .SubItems.Add(目標温度2)
                            .SubItems.Add(目標温度3)


                        ElseIf 拡張子 = "hsd" Then
                            ' For .hsd, the three slots get fixed label strings instead of values
                            ' from the file.
                            .SubItems.Add("到　着　温　度")
                            .SubItems.Add("敷　均　温　度")
                            .SubItems.Add("転　圧　温　度")

                        End If

                    End With
                Next
                ' Second block: 測点数 records for LV到着座標, each a row label plus 60 values, 61 fields
                ' in all. It starts only after every first-block record has been read. A first
                ' block of the wrong length therefore shifts every value here.
                For i = 0 To CInt(測点数) - 1

                    ' The row label becomes the row's own text. The numbered values follow as
                    ' subitems.
                    Input(1, 行到着)
                    Input(1, 到Y1)
                    Input(1, 到Y2)
                    Input(1, 到Y3)
                    Input(1, 到Y4)
                    Input(1, 到Y5)
                    Input(1, 到Y6)
                    Input(1, 到Y7)
                    Input(1, 到Y8)
                    Input(1, 到Y9)
                    Input(1, 到Y10)
                    Input(1, 到Y11)
                    Input(1, 到Y12)
                    Input(1, 到Y13)
                    Input(1, 到Y14)
                    Input(1, 到Y15)
                    Input(1, 到Y16)
                    Input(1, 到Y17)
                    Input(1, 到Y18)
                    Input(1, 到Y19)
                    Input(1, 到Y20)
                    Input(1, 到Y21)
                    Input(1, 到Y22)
                    Input(1, 到Y23)
                    Input(1, 到Y24)
                    Input(1, 到Y25)
                    Input(1, 到Y26)
                    Input(1, 到Y27)
                    Input(1, 到Y28)
                    Input(1, 到Y29)
                    Input(1, 到Y30)
                    Input(1, 到Y31)
                    Input(1, 到Y32)
                    Input(1, 到Y33)
                    Input(1, 到Y34)
                    Input(1, 到Y35)
                    Input(1, 到Y36)
                    Input(1, 到Y37)
                    Input(1, 到Y38)
                    Input(1, 到Y39)
                    Input(1, 到Y40)
                    Input(1, 到Y41)
                    Input(1, 到Y42)
                    Input(1, 到Y43)
                    Input(1, 到Y44)
                    Input(1, 到Y45)
                    Input(1, 到Y46)
                    Input(1, 到Y47)
                    Input(1, 到Y48)
                    Input(1, 到Y49)
                    Input(1, 到Y50)
                    Input(1, 到Y51)
                    Input(1, 到Y52)
                    Input(1, 到Y53)
                    Input(1, 到Y54)
                    Input(1, 到Y55)
                    Input(1, 到Y56)
                    Input(1, 到Y57)
                    Input(1, 到Y58)
                    Input(1, 到Y59)
                    Input(1, 到Y60)

                    ' Subitem k holds 到Yk, so the subitem index equals the value's number, from 1
                    ' to 60.
                    itmX = .LV到着座標.Items.Add(行到着)
                    With itmX
                        .SubItems.Add(到Y1)
                        .SubItems.Add(到Y2)
                        .SubItems.Add(到Y3)
                        .SubItems.Add(到Y4)
                        .SubItems.Add(到Y5)
                        .SubItems.Add(到Y6)
                        .SubItems.Add(到Y7)
                        .SubItems.Add(到Y8)
                        .SubItems.Add(到Y9)
                        .SubItems.Add(到Y10)
                        .SubItems.Add(到Y11)
                        .SubItems.Add(到Y12)
                        .SubItems.Add(到Y13)
                        .SubItems.Add(到Y14)
                        .SubItems.Add(到Y15)
                        .SubItems.Add(到Y16)
                        .SubItems.Add(到Y17)
                        .SubItems.Add(到Y18)
                        .SubItems.Add(到Y19)
                        .SubItems.Add(到Y20)
                        .SubItems.Add(到Y21)
                        .SubItems.Add(到Y22)
                        .SubItems.Add(到Y23)
                        .SubItems.Add(到Y24)
                        .SubItems.Add(到Y25)
                        .SubItems.Add(到Y26)
                        .SubItems.Add(到Y27)
                        .SubItems.Add(到Y28)
                        .SubItems.Add(到Y29)
                        .SubItems.Add(到Y30)
                        .SubItems.Add(到Y31)
                        .SubItems.Add(到Y32)
                        .SubItems.Add(到Y33)
                        .SubItems.Add(到Y34)
                        .SubItems.Add(到Y35)
                        .SubItems.Add(到Y36)
                        .SubItems.Add(到Y37)
                        .SubItems.Add(到Y38)
                        .SubItems.Add(到Y39)
                        .SubItems.Add(到Y40)
                        .SubItems.Add(到Y41)
                        .SubItems.Add(到Y42)
                        .SubItems.Add(到Y43)
                        .SubItems.Add(到Y44)
                        .SubItems.Add(到Y45)
                        .SubItems.Add(到Y46)
                        .SubItems.Add(到Y47)
                        .SubItems.Add(到Y48)
                        .SubItems.Add(到Y49)
                        .SubItems.Add(到Y50)
                        .SubItems.Add(到Y51)
                        .SubItems.Add(到Y52)
                        .SubItems.Add(到Y53)
                        .SubItems.Add(到Y54)
                        .SubItems.Add(到Y55)
                        .SubItems.Add(到Y56)
                        .SubItems.Add(到Y57)
                        .SubItems.Add(到Y58)
                        .SubItems.Add(到Y59)
                        .SubItems.Add(到Y60)
                    End With
                Next
                ' Third block, with the same 61-field shape, read into LV敷均座標 after the whole
                ' arrival block.
                For i = 0 To CInt(測点数) - 1
                    Input(1, 行敷均)
                    Input(1, 敷Y1)
                    Input(1, 敷Y2)
                    Input(1, 敷Y3)
                    Input(1, 敷Y4)
                    Input(1, 敷Y5)
                    Input(1, 敷Y6)
                    Input(1, 敷Y7)
                    Input(1, 敷Y8)
                    Input(1, 敷Y9)
                    Input(1, 敷Y10)
                    Input(1, 敷Y11)
                    Input(1, 敷Y12)
                    Input(1, 敷Y13)
                    Input(1, 敷Y14)
                    Input(1, 敷Y15)
                    Input(1, 敷Y16)
                    Input(1, 敷Y17)
                    Input(1, 敷Y18)
                    Input(1, 敷Y19)
                    Input(1, 敷Y20)
                    Input(1, 敷Y21)
                    Input(1, 敷Y22)
                    Input(1, 敷Y23)
                    Input(1, 敷Y24)
                    Input(1, 敷Y25)
                    Input(1, 敷Y26)
                    Input(1, 敷Y27)
                    Input(1, 敷Y28)
                    Input(1, 敷Y29)
                    Input(1, 敷Y30)
                    Input(1, 敷Y31)
                    Input(1, 敷Y32)
                    Input(1, 敷Y33)
                    Input(1, 敷Y34)
                    Input(1, 敷Y35)
                    Input(1, 敷Y36)
                    Input(1, 敷Y37)
                    Input(1, 敷Y38)
                    Input(1, 敷Y39)
                    Input(1, 敷Y40)
                    Input(1, 敷Y41)
                    Input(1, 敷Y42)
                    Input(1, 敷Y43)
                    Input(1, 敷Y44)
                    Input(1, 敷Y45)
                    Input(1, 敷Y46)
                    Input(1, 敷Y47)
                    Input(1, 敷Y48)
                    Input(1, 敷Y49)
                    Input(1, 敷Y50)
                    Input(1, 敷Y51)
                    Input(1, 敷Y52)
                    Input(1, 敷Y53)
                    Input(1, 敷Y54)
                    Input(1, 敷Y55)
                    Input(1, 敷Y56)
                    Input(1, 敷Y57)
                    Input(1, 敷Y58)
                    Input(1, 敷Y59)
                    Input(1, 敷Y60)

                    ' As in the arrival block, subitem k of this row holds 敷Yk.
                    itmX = .LV敷均座標.Items.Add(行敷均)
                    With itmX
                        .SubItems.Add(敷Y1)
                        .SubItems.Add(敷Y2)
                        .SubItems.Add(敷Y3)
                        .SubItems.Add(敷Y4)
                        .SubItems.Add(敷Y5)
                        .SubItems.Add(敷Y6)
                        .SubItems.Add(敷Y7)
                        .SubItems.Add(敷Y8)
                        .SubItems.Add(敷Y9)
                        .SubItems.Add(敷Y10)
                        .SubItems.Add(敷Y11)
                        .SubItems.Add(敷Y12)
                        .SubItems.Add(敷Y13)
                        .SubItems.Add(敷Y14)
                        .SubItems.Add(敷Y15)
                        .SubItems.Add(敷Y16)
                        .SubItems.Add(敷Y17)
                        .SubItems.Add(敷Y18)
                        .SubItems.Add(敷Y19)
                        .SubItems.Add(敷Y20)
                        .SubItems.Add(敷Y21)
                        .SubItems.Add(敷Y22)
                        .SubItems.Add(敷Y23)
                        .SubItems.Add(敷Y24)
                        .SubItems.Add(敷Y25)
                        .SubItems.Add(敷Y26)
                        .SubItems.Add(敷Y27)
                        .SubItems.Add(敷Y28)
                        .SubItems.Add(敷Y29)
                        .SubItems.Add(敷Y30)
                        .SubItems.Add(敷Y31)
                        .SubItems.Add(敷Y32)
                        .SubItems.Add(敷Y33)
                        .SubItems.Add(敷Y34)
                        .SubItems.Add(敷Y35)
                        .SubItems.Add(敷Y36)
                        .SubItems.Add(敷Y37)
                        .SubItems.Add(敷Y38)
                        .SubItems.Add(敷Y39)
                        .SubItems.Add(敷Y40)
                        .SubItems.Add(敷Y41)
                        .SubItems.Add(敷Y42)
                        .SubItems.Add(敷Y43)
                        .SubItems.Add(敷Y44)
                        .SubItems.Add(敷Y45)
                        .SubItems.Add(敷Y46)
                        .SubItems.Add(敷Y47)
                        .SubItems.Add(敷Y48)
                        .SubItems.Add(敷Y49)
                        .SubItems.Add(敷Y50)
                        .SubItems.Add(敷Y51)
                        .SubItems.Add(敷Y52)
                        .SubItems.Add(敷Y53)
                        .SubItems.Add(敷Y54)
                        .SubItems.Add(敷Y55)
                        .SubItems.Add(敷Y56)
                        .SubItems.Add(敷Y57)
                        .SubItems.Add(敷Y58)
                        .SubItems.Add(敷Y59)
                        .SubItems.Add(敷Y60)

                    End With
                Next
                ' Fourth and last block, with the same shape, into LV転圧座標. Example totals for 測点数
                ' "2": an .hsn file holds 3 + 2×259 + 3×2×61 = 887 fields, and an .hsd file holds
                ' 1 + 2×256 + 366 = 879.
                For i = 0 To CInt(測点数) - 1

                    Input(1, 行転圧)
                    Input(1, 転Y1)
                    Input(1, 転Y2)
                    Input(1, 転Y3)
                    Input(1, 転Y4)
                    Input(1, 転Y5)
                    Input(1, 転Y6)
                    Input(1, 転Y7)
                    Input(1, 転Y8)
                    Input(1, 転Y9)
                    Input(1, 転Y10)
                    Input(1, 転Y11)
                    Input(1, 転Y12)
                    Input(1, 転Y13)
                    Input(1, 転Y14)
                    Input(1, 転Y15)
                    Input(1, 転Y16)
                    Input(1, 転Y17)
                    Input(1, 転Y18)
                    Input(1, 転Y19)
                    Input(1, 転Y20)
                    Input(1, 転Y21)
                    Input(1, 転Y22)
                    Input(1, 転Y23)
                    Input(1, 転Y24)
                    Input(1, 転Y25)
                    Input(1, 転Y26)
                    Input(1, 転Y27)
                    Input(1, 転Y28)
                    Input(1, 転Y29)
                    Input(1, 転Y30)
                    Input(1, 転Y31)
                    Input(1, 転Y32)
                    Input(1, 転Y33)
                    Input(1, 転Y34)
                    Input(1, 転Y35)
                    Input(1, 転Y36)
                    Input(1, 転Y37)
                    Input(1, 転Y38)
                    Input(1, 転Y39)
                    Input(1, 転Y40)
                    Input(1, 転Y41)
                    Input(1, 転Y42)
                    Input(1, 転Y43)
                    Input(1, 転Y44)
                    Input(1, 転Y45)
                    Input(1, 転Y46)
                    Input(1, 転Y47)
                    Input(1, 転Y48)
                    Input(1, 転Y49)
                    Input(1, 転Y50)
                    Input(1, 転Y51)
                    Input(1, 転Y52)
                    Input(1, 転Y53)
                    Input(1, 転Y54)
                    Input(1, 転Y55)
                    Input(1, 転Y56)
                    Input(1, 転Y57)
                    Input(1, 転Y58)
                    Input(1, 転Y59)
                    Input(1, 転Y60)

                    ' Subitem k of this row holds 転Yk, matching the other two coordinate views
                    ' column for column.
                    itmX = .LV転圧座標.Items.Add(行転圧)
                    With itmX
                        .SubItems.Add(転Y1)
                        .SubItems.Add(転Y2)
                        .SubItems.Add(転Y3)
                        .SubItems.Add(転Y4)
                        .SubItems.Add(転Y5)
                        .SubItems.Add(転Y6)
                        .SubItems.Add(転Y7)
                        .SubItems.Add(転Y8)
                        .SubItems.Add(転Y9)
                        .SubItems.Add(転Y10)
                        .SubItems.Add(転Y11)
                        .SubItems.Add(転Y12)
                        .SubItems.Add(転Y13)
                        .SubItems.Add(転Y14)
                        .SubItems.Add(転Y15)
                        .SubItems.Add(転Y16)
                        .SubItems.Add(転Y17)
                        .SubItems.Add(転Y18)
                        .SubItems.Add(転Y19)
                        .SubItems.Add(転Y20)
                        .SubItems.Add(転Y21)
                        .SubItems.Add(転Y22)
                        .SubItems.Add(転Y23)
                        .SubItems.Add(転Y24)
                        .SubItems.Add(転Y25)
                        .SubItems.Add(転Y26)
                        .SubItems.Add(転Y27)
                        .SubItems.Add(転Y28)
                        .SubItems.Add(転Y29)
                        .SubItems.Add(転Y30)
                        .SubItems.Add(転Y31)
                        .SubItems.Add(転Y32)
                        .SubItems.Add(転Y33)
                        .SubItems.Add(転Y34)
                        .SubItems.Add(転Y35)
                        .SubItems.Add(転Y36)
                        .SubItems.Add(転Y37)
                        .SubItems.Add(転Y38)
                        .SubItems.Add(転Y39)
                        .SubItems.Add(転Y40)
                        .SubItems.Add(転Y41)
                        .SubItems.Add(転Y42)
                        .SubItems.Add(転Y43)
                        .SubItems.Add(転Y44)
                        .SubItems.Add(転Y45)
                        .SubItems.Add(転Y46)
                        .SubItems.Add(転Y47)
                        .SubItems.Add(転Y48)
                        .SubItems.Add(転Y49)
                        .SubItems.Add(転Y50)
                        .SubItems.Add(転Y51)
                        .SubItems.Add(転Y52)
                        .SubItems.Add(転Y53)
                        .SubItems.Add(転Y54)
                        .SubItems.Add(転Y55)
                        .SubItems.Add(転Y56)
                        .SubItems.Add(転Y57)
                        .SubItems.Add(転Y58)
                        .SubItems.Add(転Y59)
                        .SubItems.Add(転Y60)

                    End With
                Next
                ' Label11 shows the full path chosen in the dialog.
                .Label11.Text = OpenFileDialog1.FileName ' ファイル名を表示
                ' Any fields after the fourth block are never read. The file is closed here on the
                ' success path and at L1 on the error path.
                FileClose(1)
            End With

        End With


        ' These main-form controls become visible only once the whole file has been read without
        ' error.
        Toolbar図番1.Visible = True
        GBox管理図.Visible = True


        Dim iNO As Integer
        ' iNO turns the one-based row number in subitem 2 into a zero-based ListView1 index, so
        ' "3" gives 2, the third record. A value of 0, a value above the record count, or
        ' non-numeric text raises an error. On Error is still in force, so control goes to L1,
        ' which closes the loaded sheet.
        iNO = CInt(frmSheet.LV基本.Items.Item(0).SubItems(2).Text) - 1
        ' Shows the row number text exactly as stored in the header row.
        TB番号1.Text = frmSheet.LV基本.Items.Item(0).SubItems(2).Text
        ' Shows the point count from subitem 1 as the number of drawings.
        L図面数1.Text = frmSheet.LV基本.Items.Item(0).SubItems(1).Text
        ' The two project-name columns of the record chosen by iNO fill the main form's name
        ' boxes.
        TB工事名1.Text = frmSheet.ListView1.Items(iNO).SubItems(1).Text
        TB工事名2.Text = frmSheet.ListView1.Items(iNO).SubItems(2).Text
        ' The page number text picks one of three radio buttons by exact string match. "1" selects
        ' the first and "2" the second. Anything else, such as "3", "01", " 2" or an empty string,
        ' selects the third.
        If frmSheet.LV基本.Items.Item(0).SubItems(3).Text = "1" Then
            Radio管理図1.Checked = True
            Radio管理図2.Checked = False
            Radio管理図3.Checked = False

            ' The same choice is mirrored onto frmTMP, so exactly one of its three buttons is
            ' checked.
            frmTMP.RB管理図1.Checked = True
            frmTMP.RB管理図2.Checked = False
            frmTMP.RB管理図3.Checked = False

        ElseIf frmSheet.LV基本.Items.Item(0).SubItems(3).Text = "2" Then
            Radio管理図1.Checked = False
            Radio管理図2.Checked = True
            Radio管理図3.Checked = False

            frmTMP.RB管理図1.Checked = False
            frmTMP.RB管理図2.Checked = True
            frmTMP.RB管理図3.Checked = False
        Else
            ' For .hsd files this branch also runs whenever the sheet's existing subitem 3 text is
            ' not "1" or "2", because those files never write that subitem.
            Radio管理図1.Checked = False
            Radio管理図2.Checked = False
            Radio管理図3.Checked = True

            frmTMP.RB管理図1.Checked = False
            frmTMP.RB管理図2.Checked = False
            frmTMP.RB管理図3.Checked = True
        End If

        ' Panel1 becomes visible only at the end of a full load.
        frmSheet.Panel1.Visible = True
        ' Without this exit, the success path would fall into L1, closing the file and the sheet
        ' and showing the error message.
        Exit Sub
' This is the error target from the On Error line.
L1:
        ' Releases file number 1 so the next open can use the same number again.
        FileClose(1)
        ' Removes the sheet together with any rows it received before the error.
        frmSheet.Close()
        ' The message is the same for every cause. The error's details are not shown to the user.
        MessageBox.Show("ファイルを読み込めませんでした", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub


End Class
