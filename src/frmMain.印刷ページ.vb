' Draws one page of a temperature control chart: a ruled frame, header text, target limits, a
' count table, a graph of three temperature series, and a max, min and average summary for each
' series. All data comes from controls on f温度. Row 0 of LV基本 gives a 1-based row number and a
' range number. ListView1 gives the text values of that row, and LV到着座標, LV敷均座標 and LV転圧座標 give
' ready-made Y coordinates for the plotted points. The range number picks a window of 20 columns,
' registry values decide how many of them are filled, and any runtime error jumps to the end of
' the handler, leaving the page as drawn so far.
Option Strict Off
Option Explicit On

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs once per page. HasMorePages is never set, so it keeps its default of False and printing
    ''' stops after this page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim rc As Integer 'LV1の行
        ' Last offset of the column loops, which run from StartX to StartX plus this value. It is
        ' only assigned in the licence check, so if neither branch matches it stays 0 and each
        ' loop draws one column.
        Dim f温度管理図行数 As Integer

        Dim YY As Integer
        Dim prevY As Integer
        Dim 到着最大 As Integer
        Dim 到着最小 As Integer
        Dim 到着合計 As Integer

        Dim 敷均最大 As Integer
        Dim 敷均最小 As Integer
        Dim 敷均合計 As Integer

        Dim 転圧最大 As Integer
        Dim 転圧最小 As Integer
        Dim 転圧合計 As Integer
        ' Count of readings summed for the average currently being built. It is shared by the
        ' three summary blocks, and each block resets it to 1 on its first slot.
        Dim 件数 As Integer '平均の読み数


        Dim 最大台数 As Integer

        Dim r As Integer
        Dim i As Integer


        ' Any failure below, such as blank text converted to Integer, a missing registry key or an
        ' out-of-range subitem, jumps to PrintPage_Error and ends the page with whatever was
        ' already drawn.
        On Error GoTo PrintPage_Error

        ' rc is the 1-based row of ListView1 to print, so every lookup below uses rc - 1. The
        ' Integer assignment converts the text implicitly because Option Strict is Off.
        rc = f温度.LV基本.Items(0).SubItems(2).Text
        ' Range number, 1 to 3. It chooses the title and, through StartX, which block of 20
        ' columns is printed.
        Dim 施工範囲 As Integer = f温度.LV基本.Items(0).SubItems(3).Text

        Dim dbpass As String, dbpass1 As String
        Dim endday As Date
        Dim display_day As Long
        Dim reg As Microsoft.Win32.RegistryKey
        Dim iNO As Integer

        鼠線05Dot.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash

        With e
            Dim fW As Single
            Dim fH As Single

            Dim StartX As Integer


            ' A scale of 1 by 1 leaves page units unchanged. Every coordinate below is in the
            ' default hundredths-of-an-inch page units.
            fW = 1
            fH = 1


            ' Centered format used for values and markers, so the X given is the middle of a
            ' 40-unit column rather than its left edge.
            Dim 中央揃え As System.Drawing.StringFormat = New System.Drawing.StringFormat()
            中央揃え.Alignment = StringAlignment.Center
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            '           印刷 フォームサイズを設定してください
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            e.Graphics.ScaleTransform(fW, fH)

            e.Graphics.DrawRectangle(黒線2, 40, 80, 1060, 660)          'WorkSheet-枠
            e.Graphics.DrawLine(黒線1, 40, 120, 1100, 120)              '横線1
            e.Graphics.DrawLine(黒線1, 180, 80, 180, 120)               '縦線1
            e.Graphics.DrawLine(黒線1, 960, 80, 960, 120)               '縦線2

            With e.Graphics
                'Header内部 横罫
                .DrawLine(黒線05, 350, 160, 710, 160)
                ' Short ruled lines under the header fields. The center block covers x 350 to 710
                ' and the right block covers x 790 to 1030, each with 20-unit rows.
                .DrawLine(黒線05, 430, 180, 710, 180)
                .DrawLine(黒線05, 350, 200, 590, 200)
                .DrawLine(黒線05, 350, 220, 590, 220)
                .DrawLine(黒線05, 790, 180, 1030, 180)
                .DrawLine(黒線05, 790, 200, 1030, 200)
                .DrawLine(黒線05, 790, 220, 1030, 220)

            End With

            '目標温度の罫線
            e.Graphics.DrawRectangle(黒線1, 110, 140, 200, 80)

            With e.Graphics
                '目標温度の罫線内部
                .DrawLine(黒線1, 110, 160, 310, 160)
                ' Target temperature box, 200 by 80. Columns end at 230 and 270, giving a label
                ' column followed by upper and lower limit columns, and rows are 20 units high.
                .DrawLine(黒線1, 110, 180, 310, 180)
                .DrawLine(黒線1, 110, 200, 310, 200)

                .DrawLine(黒線1, 230, 140, 230, 220)
                .DrawLine(黒線1, 270, 140, 270, 220)
            End With

            'Footer　台数
            e.Graphics.DrawRectangle(黒線1, 110, 240, 920, 420)

            'Footer 台数　罫線
            For i = 0 To 3
                ' Four rules at y 260, 280, 300 and 320 divide the count table band (240 to 320)
                ' into a heading row and three series rows.
                e.Graphics.DrawLine(黒線1, 110, 260 + 20 * i, 1030, 260 + 20 * i)
            Next

            For i = 0 To 19
                ' Verticals at x 230, 270 and on to 990 mark 20 columns, each 40 units wide. The
                ' last column is closed by the rectangle edge at 1030.
                e.Graphics.DrawLine(黒線1, 230 + 40 * i, 240, 230 + 40 * i, 320)
            Next

            '縦線の描画
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            '　タイトル座標
            e.Graphics.DrawRectangle(黒線1, 230, 380, 800, 240)

            '横線の描画
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            '　タイトル座標
            For i = 0 To 6
                ' Major rules every 30 units inside the graph box (y 380 to 620). With axis labels
                ' 10 degrees apart at the same spacing, one degree is 3 units.
                e.Graphics.DrawLine(黒線1, 230, 410 + 30 * i, 1030, 410 + 30 * i)
            Next

            For i = 0 To 38
                ' Minor rules every 6 units (2 degrees), from 386 to 614. They skip the box edges
                ' at 380 and 620.
                e.Graphics.DrawLine(鼠線05, 230, 386 + 6 * i, 1030, 386 + 6 * i)
            Next

            '縦線の描画
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            '　タイトル座標
            For i = 0 To 18
                ' Solid light lines at x 270 to 990 are the column boundaries, matching the count
                ' table above.
                e.Graphics.DrawLine(鼠線1, 270 + 40 * i, 380, 270 + 40 * i, 620)
            Next
            For i = 0 To 19
                ' Dotted lines at 250 + 40 * i run through each column center, where points are
                ' plotted. The short black segment from 616 to 620 forms a tick on the bottom
                ' axis.
                e.Graphics.DrawLine(鼠線05Dot, 250 + 40 * i, 380, 250 + 40 * i, 620)
                e.Graphics.DrawLine(黒線1, 250 + 40 * i, 616, 250 + 40 * i, 620)
            Next



            ' Clears any transform before the text is drawn and reapplies the same 1 by 1 scale,
            ' so text and rules share one coordinate space.
            e.Graphics.ResetTransform()
            e.Graphics.ScaleTransform(fW, fH)
            ' +++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            '   印字はこの下に書き込む
            '   仮想座標は180×300(mmに切替時)タテ=300
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

            If f温度.LV基本.Items(0).SubItems(3).Text = "1" Then
                ' The title number follows the range text. A range other than "1", "2" or "3"
                ' prints no title.
                e.Graphics.DrawString("温　度　管　理　図 （１）", ﾌｫﾝﾄ16MSPG, System.Drawing.Brushes.Black, 570, 90, 中央揃え)
            ElseIf f温度.LV基本.Items(0).SubItems(3).Text = "2" Then
                e.Graphics.DrawString("温　度　管　理　図 （２）", ﾌｫﾝﾄ16MSPG, System.Drawing.Brushes.Black, 570, 90, 中央揃え)
            ElseIf f温度.LV基本.Items(0).SubItems(3).Text = "3" Then
                e.Graphics.DrawString("温　度　管　理　図 （３）", ﾌｫﾝﾄ16MSPG, System.Drawing.Brushes.Black, 570, 90, 中央揃え)
            End If


            e.Graphics.DrawString("試験", ﾌｫﾝﾄ9MSPM, System.Drawing.Brushes.Black, 995.0F, 87.0F)
            e.Graphics.DrawString("報告", ﾌｫﾝﾄ9MSPM, System.Drawing.Brushes.Black, 995.0F, 102.0F)
            e.Graphics.DrawString("用紙", ﾌｫﾝﾄ9MSPM, System.Drawing.Brushes.Black, 1040.0F, 95.0F)


            'Header 内部
            e.Graphics.DrawString("目 標 温 度 (℃)", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 125.0F, 145.0F)
            e.Graphics.DrawString("上限", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 235.0F, 145.0F)
            e.Graphics.DrawString("下限", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 275.0F, 145.0F)

            ' Subitems 256 to 258 hold the labels of the three series. They appear here as row
            ' labels for the target limits and again below in the count table, legend and summary.
            e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(256).Text, ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 125.0F, 165.0F)
            e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(257).Text, ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 125.0F, 185.0F)
            e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(258).Text, ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 125.0F, 205.0F)

            '台数 項目
            e.Graphics.DrawString("台　　　　　数", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 125.0F, 245.0F)

            e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(256).Text, ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 125.0F, 265.0F)
            e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(257).Text, ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 125.0F, 285.0F)
            e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(258).Text, ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 125.0F, 305.0F)

            ' Axis labels from 190 at the top to 110 at the bottom, 30 units apart. Each is drawn
            ' 5 units above its rule so the text sits centered on the line.
            e.Graphics.DrawString("190", ﾌｫﾝﾄ8MSPG, System.Drawing.Brushes.Black, 205.0F, 375.0F)    '190
            e.Graphics.DrawString("180", ﾌｫﾝﾄ8MSPG, System.Drawing.Brushes.Black, 205.0F, 405.0F)    '180
            e.Graphics.DrawString("170", ﾌｫﾝﾄ8MSPG, System.Drawing.Brushes.Black, 205.0F, 435.0F)    '170
            e.Graphics.DrawString("160", ﾌｫﾝﾄ8MSPG, System.Drawing.Brushes.Black, 205.0F, 465.0F)    '160
            e.Graphics.DrawString("150", ﾌｫﾝﾄ8MSPG, System.Drawing.Brushes.Black, 205.0F, 495.0F)    '150
            e.Graphics.DrawString("140", ﾌｫﾝﾄ8MSPG, System.Drawing.Brushes.Black, 205.0F, 525.0F)    '140
            e.Graphics.DrawString("130", ﾌｫﾝﾄ8MSPG, System.Drawing.Brushes.Black, 205.0F, 555.0F)    '130
            e.Graphics.DrawString("120", ﾌｫﾝﾄ8MSPG, System.Drawing.Brushes.Black, 205.0F, 585.0F)    '120
            e.Graphics.DrawString("110", ﾌｫﾝﾄ8MSPG, System.Drawing.Brushes.Black, 205.0F, 615.0F)    '110

            e.Graphics.DrawString("温", ﾌｫﾝﾄ14MSPG, System.Drawing.Brushes.Black, 160.0F, 440.0F, 中央揃え)    '温
            e.Graphics.DrawString("度", ﾌｫﾝﾄ14MSPG, System.Drawing.Brushes.Black, 160.0F, 500.0F, 中央揃え)    '度
            e.Graphics.DrawString("（℃）", ﾌｫﾝﾄ14MSPG, System.Drawing.Brushes.Black, 160.0F, 560.0F, 中央揃え)    '（℃）


            ' A legend entry is drawn only when that series has a first reading: subitem 17, 18 or
            ' 19 holds the first value of the red, blue or green series. Each entry is a marker
            ' between two short line segments.
            If f温度.ListView1.Items(rc - 1).SubItems(17).Text <> "" Then
                e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(256).Text, ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 445.0F, 350.0F)
                e.Graphics.DrawString("□", ﾌｫﾝﾄ6MSPG, System.Drawing.Brushes.Red, 420.0F, 350.0F, 中央揃え)
                e.Graphics.DrawLine(赤線1, 400, 354, 417, 354)
                e.Graphics.DrawLine(赤線1, 423, 354, 440, 354)
            End If

            If f温度.ListView1.Items(rc - 1).SubItems(18).Text <> "" Then
                e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(257).Text, ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 595.0F, 350.0F)
                e.Graphics.DrawString("▲", ﾌｫﾝﾄ6MSPG, System.Drawing.Brushes.Blue, 570.0F, 350.0F, 中央揃え)
                e.Graphics.DrawLine(青線1, 550, 354, 567, 354)
                e.Graphics.DrawLine(青線1, 573, 354, 590, 354)
            End If

            If f温度.ListView1.Items(rc - 1).SubItems(19).Text <> "" Then
                e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(258).Text, ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 745.0F, 350.0F)
                e.Graphics.DrawString("○", ﾌｫﾝﾄ6MSPG, System.Drawing.Brushes.Green, 720.0F, 350.0F, 中央揃え)
                e.Graphics.DrawLine(緑線1, 700, 354, 717, 354)
                e.Graphics.DrawLine(緑線1, 723, 354, 740, 354)
            End If

            'Header 内部
            e.Graphics.DrawString("工　  事　  名", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 350.0F, 145.0F)
            ' Header values are read from subitems 1 to 9 of the row, in this order: two lines of
            ' project name, work type, mixture, year, month, day, contractor and measurer.
            e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(1).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 450.0F, 145.0F)
            e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(2).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 450.0F, 165.0F)
            e.Graphics.DrawString("工　　　    種", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 350.0F, 185.0F)
            e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(3).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 450.0F, 185.0F)

            e.Graphics.DrawString("混合物の種類", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 350.0F, 205.0F)
            e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(4).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 450.0F, 205.0F)

            e.Graphics.DrawString("試験年月日 西暦", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 790.0F, 165.0F)
            e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(5).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 900.0F, 165.0F)
            e.Graphics.DrawString("年", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 936.0F, 165.0F)
            e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(6).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 962.0F, 165.0F, 中央揃え)
            e.Graphics.DrawString("月", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 973.0F, 165.0F)
            e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(7).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 1000.0F, 165.0F, 中央揃え)
            e.Graphics.DrawString("日", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 1010.0F, 165.0F)

            e.Graphics.DrawString("請　 負　 者", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 790.0F, 185.0F)
            e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(8).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 870.0F, 185.0F)

            e.Graphics.DrawString("測　 定　 者", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 790.0F, 205.0F)
            e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(9).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 870.0F, 205.0F)


            ' OpenSubKey returns Nothing for a missing key, so the following GetValue fails and
            ' the error handler ends the page.
            reg = Microsoft.Win32.Registry.CurrentUser
            reg = reg.OpenSubKey("Software\snd\ond")
            endday = CDate(reg.GetValue("EndDay"))


            reg = Microsoft.Win32.Registry.CurrentUser
            reg = reg.OpenSubKey("Software\OBTARIX Office\ondo")
            dbpass = CStr(reg.GetValue("仮PassNO"))

            reg = Microsoft.Win32.Registry.CurrentUser
            reg = reg.OpenSubKey("Software\OBTARIX Office\ondo")
            dbpass1 = CStr(reg.GetValue("本PassNO"))
            reg.Close()

            ' Days from today to EndDay. The result is positive while EndDay is still ahead and 0
            ' or negative on or after it.
            display_day = DateDiff("d", DateString, endday)


            ' And binds tighter than Or, so the first branch is taken when dbpass1 is Nothing, or
            ' when display_day <= 0 and dbpass1 compares above the number. That gives offset 4, or
            ' 5 columns. Otherwise any remaining day gives offset 19, the full 20 columns.
            If dbpass1 Is Nothing Or display_day <= 0 And dbpass1 > 48000000 Then
                f温度管理図行数 = 4
            ElseIf display_day >= 1 Then
                f温度管理図行数 = 19
            End If


            ' Each range moves the window by 20 columns. For range 2, StartX is 20, and with
            ' offset 19 the loops cover i = 20 to 39 and draw them at x 250 to 1010.
            StartX = (20 * (施工範囲 - 1))   'グラフ開始座標設定



            '条件読出し（温度登録時の台数条件）
            For i = 0 To 1
                ' Subitems 10 to 15 are three pairs of upper and lower limits, one pair per series
                ' row. The upper value is centered at x 250 and the lower at x 290.
                e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(10 + i).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 250 + (40) * i, 163, 中央揃え)
                e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(12 + i).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 250 + (40) * i, 183, 中央揃え)
                e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(14 + i).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 250 + (40) * i, 203, 中央揃え)
            Next

            For i = StartX To (f温度管理図行数 + StartX)
                ' Column i uses four consecutive subitems starting at 16 + 4 * i: the count, then
                ' one reading per series. For example, i = 20 reads subitems 96 to 99. The count
                ' is also repeated under the graph at y 625 as the axis label.
                e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(16 + (i * 4)).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 250 + (40) * (i - StartX), 243, 中央揃え)
                e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(16 + (i * 4)).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 250 + (40) * (i - StartX), 625, 中央揃え)
                e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(17 + (i * 4)).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 250 + (40) * (i - StartX), 263, 中央揃え)
                e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(18 + (i * 4)).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 250 + (40) * (i - StartX), 283, 中央揃え)
                e.Graphics.DrawString(f温度.ListView1.Items(rc - 1).SubItems(19 + (i * 4)).Text, ﾌｫﾝﾄ10MSPG, System.Drawing.Brushes.Black, 250 + (40) * (i - StartX), 303, 中央揃え)
            Next

            'LV①
            '座標を記録する都度、LV温度管理図へもデータをポスト
            ' 1(項目)×200(行)  
            For i = StartX To (f温度管理図行数 + StartX)
                ' Subitem i + 1 holds the ready-made Y for column i. A value of 0 means no point,
                ' so no marker is drawn. The marker is raised 4 units so the small glyph sits over
                ' the point.
                YY = f温度.LV到着座標.Items(rc - 1).SubItems(i + 1).Text
                If YY <> 0 Then
                    e.Graphics.DrawString("□", ﾌｫﾝﾄ6MSPG, System.Drawing.Brushes.Red, 250 + (40) * (i - StartX), YY - 4, 中央揃え)
                End If

                ' From the second column on, a segment joins the previous column's point to this
                ' one. A zero at either end skips the segment, leaving a gap instead of a line to
                ' the top of the page.
                If i <> StartX Then
                    prevY = f温度.LV到着座標.Items(rc - 1).SubItems(i).Text
                    If YY = 0 Or prevY = 0 Then Continue For
                    e.Graphics.DrawLine(赤線1, 250 + (40) * (i - (1 + StartX)), prevY, 250 + (40) * (i - StartX), YY)
                End If
            Next

            'LV②
            ' 1(項目)×200(行)  
            For i = StartX To (f温度管理図行数 + StartX)
                ' Same plotting as the red series, using the blue triangle series and its own
                ' coordinate list.
                YY = f温度.LV敷均座標.Items(rc - 1).SubItems(i + 1).Text
                If YY <> 0 Then
                    e.Graphics.DrawString("▲", ﾌｫﾝﾄ6MSPG, System.Drawing.Brushes.Blue, 250 + (40) * (i - StartX), YY - 4, 中央揃え)
                End If

                If i <> StartX Then
                    prevY = f温度.LV敷均座標.Items(rc - 1).SubItems(i).Text
                    If YY = 0 Or prevY = 0 Then Continue For
                    e.Graphics.DrawLine(青線1, 250 + (40) * (i - (1 + StartX)), prevY, 250 + (40) * (i - StartX), YY)
                End If
            Next

            'LV③
            'LV①へ座標を記録する都度、LV温度管理図へもデータをポスト
            ' 1(項目)×200(行)  
            For i = StartX To (f温度管理図行数 + StartX)
                ' Same plotting again for the green circle series.
                YY = f温度.LV転圧座標.Items(rc - 1).SubItems(i + 1).Text
                If YY <> 0 Then
                    e.Graphics.DrawString("○", ﾌｫﾝﾄ6MSPG, System.Drawing.Brushes.Green, 250 + (40) * (i - StartX), YY - 4, 中央揃え)
                End If

                If i <> StartX Then
                    prevY = f温度.LV転圧座標.Items(rc - 1).SubItems(i).Text
                    If YY = 0 Or prevY = 0 Then Continue For
                    e.Graphics.DrawLine(緑線1, 250 + (40) * (i - (1 + StartX)), prevY, 250 + (40) * (i - StartX), YY)
                End If
            Next


            ' The same row index as rc - 1, parsed again from LV基本. The summary below uses iNO.
            iNO = CInt(f温度.LV基本.Items(0).SubItems(2).Text) - 1

            ' The largest value among the 16+4k fields is printed as N. The scan stops at the first
            ' blank slot, so later trucks are ignored.
            If f温度.ListView1.Items(iNO).SubItems(16).Text <> "" Then
                ' This scan and the statistics below cover the whole row from the first slot, not
                ' only the StartX window. When subitem 16 is blank, 最大台数 keeps 0 and every summary
                ' line prints N= 0.
                For r = 16 To 252 Step 4
                    If r = 16 Then  '初回
                        最大台数 = f温度.ListView1.Items(iNO).SubItems(r).Text
                    Else
                        If f温度.ListView1.Items(iNO).SubItems(r).Text = "" Then
                            Exit For
                        Else
                            If 最大台数 <= CInt(f温度.ListView1.Items(iNO).SubItems(r).Text) Then
                                最大台数 = f温度.ListView1.Items(iNO).SubItems(r).Text
                            End If
                        End If
                    End If
                Next
            End If

            '\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\
            'No.1 (左上)
            '\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\

            If f温度.ListView1.Items(iNO).SubItems(17).Text <> "" Then
                ' Maximum of the first series, stepping 4 subitems per column. For readings 150,
                ' 170, 160 followed by a blank, the result is 170.
                For r = 17 To 253 Step 4
                    If r = 17 Then  '初回
                        到着最大 = f温度.ListView1.Items(iNO).SubItems(r).Text
                    Else
                        If f温度.ListView1.Items(iNO).SubItems(r).Text = "" Then
                            Exit For
                        Else
                            If 到着最大 <= CInt(f温度.ListView1.Items(iNO).SubItems(r).Text) Then
                                到着最大 = f温度.ListView1.Items(iNO).SubItems(r).Text
                            End If
                        End If
                    End If
                Next

                ' Minimum over the same slots and the same first-blank cutoff. For the same
                ' readings, 150, 170, 160, the result is 150.
                For r = 17 To 253 Step 4
                    If r = 17 Then  '初回
                        到着最小 = f温度.ListView1.Items(iNO).SubItems(r).Text
                    Else
                        If f温度.ListView1.Items(iNO).SubItems(r).Text = "" Then
                            Exit For
                        Else
                            If 到着最小 >= CInt(f温度.ListView1.Items(iNO).SubItems(r).Text) Then
                                到着最小 = f温度.ListView1.Items(iNO).SubItems(r).Text
                            End If
                        End If
                    End If
                Next
                ' Sum and reading count over the same slots. 件数 starts at 1 because the guard
                ' above ensures the first slot is filled, so the division below never divides by
                ' zero.
                For r = 17 To 253 Step 4
                    If r = 17 Then  '初回
                        到着合計 = f温度.ListView1.Items(iNO).SubItems(r).Text
                        件数 = 1
                    Else
                        If f温度.ListView1.Items(iNO).SubItems(r).Text = "" Then
                            Exit For
                        Else
                            到着合計 = 到着合計 + CInt(f温度.ListView1.Items(iNO).SubItems(r).Text)
                            件数 = 件数 + 1
                        End If
                    End If
                Next

                ' The N printed here is the maximum count from the scan above, and the other two
                ' summary rows use the same N.
                e.Graphics.DrawString(f温度.ListView1.Items(iNO).SubItems(256).Text & "    N= " & 最大台数, ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 230.0F, 670.0F)
                e.Graphics.DrawString("Ｍax= " & 到着最大 & " ℃", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 400.0F, 670.0F)
                e.Graphics.DrawString("Ｍin= " & 到着最小 & " ℃", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 520.0F, 670.0F)
                ' The average is the total divided by the number of readings summed, rounded by
                ' CInt to the nearest even value on a tie. For example 150+160+170 = 480 gives 160,
                ' and 160.5 gives 160.
                e.Graphics.DrawString("平均= " & CInt(到着合計 / 件数) & " ℃", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 640.0F, 670.0F)
            End If
            '\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\
            'No.2 (左中)
            '\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\

            If f温度.ListView1.Items(iNO).SubItems(18).Text <> "" Then
                ' Same max, min and average pattern for the second series, in slots 18, 22 and on
                ' to 254.
                For r = 18 To 254 Step 4
                    If r = 18 Then  '初回
                        敷均最大 = f温度.ListView1.Items(iNO).SubItems(r).Text
                    Else
                        If f温度.ListView1.Items(iNO).SubItems(r).Text = "" Then
                            Exit For
                        Else
                            If 敷均最大 <= CInt(f温度.ListView1.Items(iNO).SubItems(r).Text) Then
                                敷均最大 = f温度.ListView1.Items(iNO).SubItems(r).Text
                            End If
                        End If
                    End If
                Next

                For r = 18 To 254 Step 4
                    If r = 18 Then  '初回
                        敷均最小 = f温度.ListView1.Items(iNO).SubItems(r).Text
                    Else
                        If f温度.ListView1.Items(iNO).SubItems(r).Text = "" Then
                            Exit For
                        Else
                            If 敷均最小 >= CInt(f温度.ListView1.Items(iNO).SubItems(r).Text) Then
                                敷均最小 = f温度.ListView1.Items(iNO).SubItems(r).Text
                            End If
                        End If
                    End If
                Next

                For r = 18 To 254 Step 4
                    If r = 18 Then  '初回
                        敷均合計 = f温度.ListView1.Items(iNO).SubItems(r).Text
                        件数 = 1
                    Else
                        If f温度.ListView1.Items(iNO).SubItems(r).Text = "" Then
                            Exit For
                        Else
                            敷均合計 = 敷均合計 + CInt(f温度.ListView1.Items(iNO).SubItems(r).Text)
                            件数 = 件数 + 1
                        End If
                    End If
                Next

                ' The summary row for the second series sits 15 units below the first, at y 685.
                e.Graphics.DrawString(f温度.ListView1.Items(iNO).SubItems(257).Text & "    N= " & 最大台数, ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 230.0F, 685.0F)
                e.Graphics.DrawString("Ｍax= " & 敷均最大 & " ℃", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 400.0F, 685.0F)
                e.Graphics.DrawString("Ｍin= " & 敷均最小 & " ℃", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 520.0F, 685.0F)
                e.Graphics.DrawString("平均= " & CInt(敷均合計 / 件数) & " ℃", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 640.0F, 685.0F)
            End If
            '\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\
            'No.3 (左下)
            '\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\\
            If f温度.ListView1.Items(iNO).SubItems(19).Text <> "" Then
                ' Same pattern for the third series, in slots 19, 23 and on to 255. Range 3 with
                ' offset 19 reaches this last slot (19 + 4 * 59).
                For r = 19 To 255 Step 4
                    If r = 19 Then  '初回
                        転圧最大 = f温度.ListView1.Items(iNO).SubItems(r).Text
                    Else
                        If f温度.ListView1.Items(iNO).SubItems(r).Text = "" Then
                            Exit For
                        Else
                            If 転圧最大 <= CInt(f温度.ListView1.Items(iNO).SubItems(r).Text) Then
                                転圧最大 = f温度.ListView1.Items(iNO).SubItems(r).Text
                            End If
                        End If
                    End If
                Next

                For r = 19 To 255 Step 4
                    If r = 19 Then  '初回
                        転圧最小 = f温度.ListView1.Items(iNO).SubItems(r).Text
                    Else
                        If f温度.ListView1.Items(iNO).SubItems(r).Text = "" Then
                            Exit For
                        Else
                            If 転圧最小 >= CInt(f温度.ListView1.Items(iNO).SubItems(r).Text) Then
                                転圧最小 = f温度.ListView1.Items(iNO).SubItems(r).Text
                            End If
                        End If
                    End If
                Next

                For r = 19 To 255 Step 4
                    If r = 19 Then  '初回
                        転圧合計 = f温度.ListView1.Items(iNO).SubItems(r).Text
                        件数 = 1
                    Else
                        If f温度.ListView1.Items(iNO).SubItems(r).Text = "" Then
                            Exit For
                        Else
                            転圧合計 = 転圧合計 + CInt(f温度.ListView1.Items(iNO).SubItems(r).Text)
                            件数 = 件数 + 1
                        End If
                    End If
                Next
                ' The summary row for the third series sits at y 700, inside the frame, which ends
                ' at 740.
                e.Graphics.DrawString(f温度.ListView1.Items(iNO).SubItems(258).Text & "    N= " & 最大台数, ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 230.0F, 700.0F)
                e.Graphics.DrawString("Ｍax= " & 転圧最大 & " ℃", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 400.0F, 700.0F)
                e.Graphics.DrawString("Ｍin= " & 転圧最小 & " ℃", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 520.0F, 700.0F)
                e.Graphics.DrawString("平均= " & CInt(転圧合計 / 件数) & " ℃", ﾌｫﾝﾄ10MSPM, System.Drawing.Brushes.Black, 640.0F, 700.0F)
            End If

            ' Leaves the Graphics object with its transform at identity scale when the handler
            ' ends.
            e.Graphics.ResetTransform()
            e.Graphics.ScaleTransform(fW, fH)

        End With

' Shared exit for normal completion and for errors. Nothing is reported, and the page ends as
' drawn.
PrintPage_Error:

    End Sub

End Class
