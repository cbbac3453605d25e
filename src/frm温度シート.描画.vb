' Paints a temperature control chart onto Panel1 and keeps no data of its own: every value is read
' from ListViews on the f温度 form. Item 0 of f温度.LV基本 holds the settings, which are the 1-based job
' row, a page number, and the X and Y scale factors. The job's text fields come from that row of
' f温度.ListView1, and precomputed Y positions for the three plotted series come from LV到着座標, LV敷均座標
' and LV転圧座標. The handler scales the Graphics, then draws the fixed frame and grids, the header
' text, and the 20-column table and plot for the page. It ends with each series' max, min and
' average over all filled columns. The hints it writes go to fMain's status bar, and its pens and
' fonts are class members.
Partial Public Class frm温度シート
    Inherits System.Windows.Forms.Form

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

        ' The status-bar hints are rewritten on every repaint, so they follow the current display
        ' state whenever the panel is redrawn.
        fMain.StatusLabel1.Text = "操作ヒント"
        fMain.StatusLabel2.Text = "F1 キーでヘルプ表示"
        ' Field 4 is also the X scale factor read below. The text is compared to the number 1
        ' through VB's implicit conversion, so non-numeric text throws during paint.
        If f温度.LV基本.Items(0).SubItems(4).Text = 1 Then
            fMain.StatusLabel3.Text = "マウスの左クリックで等倍再表示　マウスの右クリックでメニュー画面が表示されます"
            Me.Text = "温度シート【縮小表示】　　" & Label11.Text
        Else
            fMain.StatusLabel3.Text = "マウスの左クリックで縮小再表示　マウスの右クリックでメニュー画面が表示されます"
            Me.Text = "温度シート【等倍表示】　　" & Label11.Text
        End If


        ' site is the first column index shown on this page and is later reused as a field index
        ' in the statistics loops. prevY and YY hold plot Y positions in sheet units.
        Dim site, 最大台数, prevY, YY As Integer

        Dim 行 As Integer
        Dim i As Integer
        ' 行 is the 1-based row of the job in ListView1, which is why every lookup uses 行 - 1.
        行 = f温度.LV基本.Items(0).SubItems(2).Text

        Dim page As Integer
        ' The page comes through a numeric conversion here, but the title test below compares it
        ' as text. A value such as "01" therefore selects page 1's columns but draws no title.
        page = f温度.LV基本.Items(0).SubItems(3).Text

        ' Each page shows 20 columns, so page 2 gives site = 20 and columns 20–39. Pages 1–3 span
        ' column groups 0–59, the same 60 groups the statistics loops scan.
        site = 20 * (page - 1)



        鼠線05Dot.DashStyle = Drawing2D.DashStyle.Dash


        Dim i1, i2 As Integer
        Dim myStringFormat As StringFormat
        Dim n倍率 As Single
        Dim Rate As Single

        ' The X and Y scales are separate, so the sheet can be stretched unevenly. For example,
        ' 0.5 for both draws the 1060-unit-wide frame 530 device units wide.
        n倍率 = f温度.LV基本.Items(0).SubItems(4).Text
        Rate = f温度.LV基本.Items(0).SubItems(5).Text

        ' Centered alignment makes the X passed to DrawString the middle of the text, which is how
        ' values line up on the 40-unit column centers.
        myStringFormat = New StringFormat()
        myStringFormat.Alignment = StringAlignment.Center


        ' Every coordinate below is in sheet units; X is scaled by n倍率 and Y by Rate.
        e.Graphics.ScaleTransform(n倍率, Rate)
        'グラフの外枠を描く
        e.Graphics.DrawRectangle(黒線2, 40, 80, 1060, 660)
        ' The line at y = 120 and the verticals at x = 180 and 960 box off the 80–120 title band
        ' from the body.
        e.Graphics.DrawLine(黒線1, 40, 120, 1100, 120)

        e.Graphics.DrawLine(黒線1, 180, 80, 180, 120)
        e.Graphics.DrawLine(黒線1, 960, 80, 960, 120)


        With e.Graphics

            ' These are underlines for the header fields: the left block spans 350–710 and the
            ' right block 790–1030, just under text drawn at y 145–205.
            .DrawLine(黒線05, 350, 160, 710, 160)
            .DrawLine(黒線05, 430, 180, 710, 180)
            .DrawLine(黒線05, 350, 200, 590, 200)
            .DrawLine(黒線05, 350, 220, 590, 220)

            .DrawLine(黒線05, 790, 180, 1030, 180)
            .DrawLine(黒線05, 790, 200, 1030, 200)
            .DrawLine(黒線05, 790, 220, 1030, 220)
        End With


        ' In the limits box, the verticals at 230 and 270 split off the 上限 and 下限 columns, whose
        ' centers 250 and 290 receive fields 10–15.
        e.Graphics.DrawRectangle(黒線1, 110, 140, 200, 80)

        With e.Graphics
            .DrawLine(黒線1, 110, 160, 310, 160)
            .DrawLine(黒線1, 110, 180, 310, 180)
            .DrawLine(黒線1, 110, 200, 310, 200)
            .DrawLine(黒線1, 230, 140, 230, 220)
            .DrawLine(黒線1, 270, 140, 270, 220)
        End With

        '横の線
        e.Graphics.DrawRectangle(黒線1, 110, 240, 920, 420)
        ' Rows at 260, 280, 300 and 320 give one header row plus one row per series inside the
        ' 240–660 box.
        For i1 = 0 To 3
            e.Graphics.DrawLine(黒線1, 110, 260 + i1 * 20, 1030, 260 + i1 * 20)

        Next

        '縦の線
        For i = 0 To 19
            ' The lines run from 230 to 990, and with the box edge at 1030 they form 20 columns 40
            ' units wide centered at 250 + 40k.
            e.Graphics.DrawLine(黒線1, 230 + i * 40, 240, 230 + i * 40, 320)
        Next
        ' This is the plot area, 230–1030 by 380–620. The labels put 190 at the top and 110 at the
        ' bottom, 30 units per 10 ℃, so 3 units per degree.
        e.Graphics.DrawRectangle(黒線1, 230, 380, 800, 240)


        ' These are major lines at 410, 440, … 590, which together with the box edges at 380 and
        ' 620 match the nine axis labels.
        For i1 = 0 To 6
            e.Graphics.DrawLine(黒線1, 230, 410 + i1 * 30, 1030, 410 + i1 * 30)
        Next


        ' Minor grey lines fall every 6 units from 386 to 614, which is every 2 ℃ on the
        ' 3-units-per-degree scale.
        For i1 = 0 To 38
            e.Graphics.DrawLine(鼠線05, 230, 386 + i1 * 6, 1030, 386 + i1 * 6)
        Next


        ' Solid grey lines at 270 … 990 mark the boundaries between plot columns.
        For i1 = 0 To 18

            '250,380〜1030,620

            e.Graphics.DrawLine(鼠線1, 270 + i1 * 40, 380, 270 + i1 * 40, 620)
        Next
        ' Dotted lines and the 616–620 ticks sit at the column centers 250 … 1010, where markers
        ' are plotted.
        For i1 = 0 To 19

            '250,380〜1030,620

            e.Graphics.DrawLine(鼠線05Dot, 250 + i1 * 40, 380, 250 + i1 * 40, 620)
            e.Graphics.DrawLine(黒線1, 250 + i1 * 40, 616, 250 + i1 * 40, 620)

        Next


        '上の文字列表示

        e.Graphics.ResetTransform()
        ' The transform is reset and reapplied with the same factors, so the text below is drawn
        ' at the same scale as the grid.
        e.Graphics.ScaleTransform(n倍率, Rate)

        With e.Graphics


            ' A title is drawn only for page 1, 2 or 3. Any other page text leaves the title area
            ' blank.
            If f温度.LV基本.Items(0).SubItems(3).Text = "1" Then
                .DrawString("温　度　管　理　図 （１）", ﾌｫﾝﾄ16MSPG, Brushes.Black, 570, 90, myStringFormat)
            ElseIf f温度.LV基本.Items(0).SubItems(3).Text = "2" Then
                .DrawString("温　度　管　理　図 （２）", ﾌｫﾝﾄ16MSPG, Brushes.Black, 570, 90, myStringFormat)
            ElseIf f温度.LV基本.Items(0).SubItems(3).Text = "3" Then
                .DrawString("温　度　管　理　図 （３）", ﾌｫﾝﾄ16MSPG, Brushes.Black, 570, 90, myStringFormat)
            End If

            .DrawString("試験", ﾌｫﾝﾄ9MSPM, Brushes.Black, 990 + 5, 87)
            .DrawString("報告", ﾌｫﾝﾄ9MSPM, Brushes.Black, 990 + 5, 102)
            .DrawString("用紙", ﾌｫﾝﾄ9MSPM, Brushes.Black, 1035 + 5, 95)

            .DrawString("目 標 温 度 (℃)", ﾌｫﾝﾄ10MSPM, Brushes.Black, 125, 145)
            .DrawString("上限", ﾌｫﾝﾄ10MSPM, Brushes.Black, 235, 145)
            .DrawString("下限", ﾌｫﾝﾄ10MSPM, Brushes.Black, 275, 145)

            ' Fields 256–258 hold the three series names, which label both this limits box and the
            ' table rows at 265–305.
            .DrawString(f温度.ListView1.Items(行 - 1).SubItems(256).Text, ﾌｫﾝﾄ10MSPM, Brushes.Black, 125, 165)
            .DrawString(f温度.ListView1.Items(行 - 1).SubItems(257).Text, ﾌｫﾝﾄ10MSPM, Brushes.Black, 125, 185)
            .DrawString(f温度.ListView1.Items(行 - 1).SubItems(258).Text, ﾌｫﾝﾄ10MSPM, Brushes.Black, 125, 205)

            .DrawString("台　　　　　数", ﾌｫﾝﾄ10MSPM, Brushes.Black, 125, 245)


            .DrawString(f温度.ListView1.Items(行 - 1).SubItems(256).Text, ﾌｫﾝﾄ10MSPM, Brushes.Black, 125, 265)
            .DrawString(f温度.ListView1.Items(行 - 1).SubItems(257).Text, ﾌｫﾝﾄ10MSPM, Brushes.Black, 125, 285)
            .DrawString(f温度.ListView1.Items(行 - 1).SubItems(258).Text, ﾌｫﾝﾄ10MSPM, Brushes.Black, 125, 305)

            ' The axis labels are placed 30 units apart with their tops near each major line, from
            ' 190 at 375 down to 110 at 615.
            .DrawString("190", ﾌｫﾝﾄ8MSPG, Brushes.Black, 205, 375)
            .DrawString("180", ﾌｫﾝﾄ8MSPG, Brushes.Black, 205, 405)
            .DrawString("170", ﾌｫﾝﾄ8MSPG, Brushes.Black, 205, 435)
            .DrawString("160", ﾌｫﾝﾄ8MSPG, Brushes.Black, 205, 465)
            .DrawString("150", ﾌｫﾝﾄ8MSPG, Brushes.Black, 205, 495)
            .DrawString("140", ﾌｫﾝﾄ8MSPG, Brushes.Black, 205, 525)
            .DrawString("130", ﾌｫﾝﾄ8MSPG, Brushes.Black, 205, 555)
            .DrawString("120", ﾌｫﾝﾄ8MSPG, Brushes.Black, 205, 585)
            .DrawString("110", ﾌｫﾝﾄ8MSPG, Brushes.Black, 205, 615)


            .DrawString("温", ﾌｫﾝﾄ14MSPG, Brushes.Black, 160, 440, myStringFormat)
            .DrawString("度", ﾌｫﾝﾄ14MSPG, Brushes.Black, 160, 500, myStringFormat)
            .DrawString("（℃）", ﾌｫﾝﾄ14MSPG, Brushes.Black, 160, 560, myStringFormat)

            ' A series gets its legend only when its first column value (field 17, 18 or 19) is
            ' filled. A series whose first column is empty shows no legend even if later columns
            ' hold data.
            If (f温度.ListView1.Items(行 - 1).SubItems(17).Text = "") Then
            Else
                .DrawString(f温度.ListView1.Items(行 - 1).SubItems(256).Text, ﾌｫﾝﾄ10MSPM, Brushes.Black, 375 + 70, 340 + 10)
                ' The legend shows the plot style: a marker centered at x 420 between two 17-unit
                ' segments (400–417 and 423–440) at y 354, with the name at 445. The second and
                ' third series repeat this layout shifted by 150 and 300.
                .DrawString("□", ﾌｫﾝﾄ6MSPG, Brushes.Red, 375 + 45, 340 + 10, myStringFormat)
                .DrawLine(赤線1, 375 + 25, 340 + 10 + 4, 375 + 25 + 17, 340 + 10 + 4)
                .DrawLine(赤線1, 375 + 25 + 23, 340 + 10 + 4, 375 + 25 + 23 + 17, 340 + 10 + 4)
            End If

            If (f温度.ListView1.Items(行 - 1).SubItems(18).Text = "") Then
            Else

                .DrawString(f温度.ListView1.Items(行 - 1).SubItems(257).Text, ﾌｫﾝﾄ10MSPM, Brushes.Black, 375 + 220, 340 + 10)
                .DrawString("▲", ﾌｫﾝﾄ6MSPG, Brushes.Blue, 375 + 195, 340 + 10, myStringFormat)
                .DrawLine(青線1, 375 + 25 + 150, 340 + 10 + 4, 375 + 25 + 17 + 150, 340 + 10 + 4)
                .DrawLine(青線1, 375 + 25 + 23 + 150, 340 + 10 + 4, 375 + 25 + 23 + 17 + 150, 340 + 10 + 4)
            End If

            If (f温度.ListView1.Items(行 - 1).SubItems(19).Text = "") Then
            Else

                .DrawString(f温度.ListView1.Items(行 - 1).SubItems(258).Text, ﾌｫﾝﾄ10MSPM, Brushes.Black, 375 + 370, 340 + 10)
                .DrawString("○", ﾌｫﾝﾄ6MSPG, Brushes.Green, 375 + 345, 340 + 10, myStringFormat)
                .DrawLine(緑線1, 375 + 25 + 300, 340 + 10 + 4, 375 + 25 + 17 + 300, 340 + 10 + 4)
                .DrawLine(緑線1, 375 + 25 + 23 + 300, 340 + 10 + 4, 375 + 25 + 23 + 17 + 300, 340 + 10 + 4)
            End If

            .DrawString("工　  事　  名", ﾌｫﾝﾄ10MSPM, Brushes.Black, 350, 145)
            ' Fields 1–9 fill the header: the name on two lines, then the type, mixture, year,
            ' month, day, and the two names on the right.
            .DrawString(f温度.ListView1.Items(行 - 1).SubItems(1).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 450, 145)
            .DrawString(f温度.ListView1.Items(行 - 1).SubItems(2).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 450, 165)
            .DrawString("工　　　    種", ﾌｫﾝﾄ10MSPM, Brushes.Black, 350, 185)
            .DrawString(f温度.ListView1.Items(行 - 1).SubItems(3).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 450, 185)
            .DrawString("混合物の種類", ﾌｫﾝﾄ10MSPM, Brushes.Black, 350, 205)
            .DrawString(f温度.ListView1.Items(行 - 1).SubItems(4).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 450, 205)

            .DrawString("試験年月日　西暦", ﾌｫﾝﾄ10MSPM, Brushes.Black, 790, 165)
            .DrawString(f温度.ListView1.Items(行 - 1).SubItems(5).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 900, 165)
            .DrawString("年", ﾌｫﾝﾄ10MSPM, Brushes.Black, 936, 165)
            ' Month and day are centered at 962 and 1000, so one- or two-digit values both fit
            ' between the 年, 月 and 日 labels.
            .DrawString(f温度.ListView1.Items(行 - 1).SubItems(6).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 962, 165, myStringFormat)
            .DrawString("月", ﾌｫﾝﾄ10MSPM, Brushes.Black, 973, 165)
            .DrawString(f温度.ListView1.Items(行 - 1).SubItems(7).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 1000, 165, myStringFormat)
            .DrawString("日", ﾌｫﾝﾄ10MSPM, Brushes.Black, 1010, 165)

            .DrawString("請　 負　 者", ﾌｫﾝﾄ10MSPM, Brushes.Black, 790, 185)
            .DrawString(f温度.ListView1.Items(行 - 1).SubItems(8).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 870, 185)
            .DrawString("測　 定　 者", ﾌｫﾝﾄ10MSPM, Brushes.Black, 790, 205)
            .DrawString(f温度.ListView1.Items(行 - 1).SubItems(9).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 870, 205)

        End With


        '左右の時刻表示
        For i2 = 0 To 1


            ' Fields 10/11, 12/13 and 14/15 are the upper and lower limits for series 1–3,
            ' centered under 上限 at x 250 and 下限 at x 290.
            e.Graphics.DrawString(f温度.ListView1.Items(行 - 1).SubItems(10 + i2).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 250 + 40 * i2, 163, myStringFormat)
            e.Graphics.DrawString(f温度.ListView1.Items(行 - 1).SubItems(12 + i2).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 250 + 40 * i2, 183, myStringFormat)
            e.Graphics.DrawString(f温度.ListView1.Items(行 - 1).SubItems(14 + i2).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 250 + 40 * i2, 203, myStringFormat)

        Next


        '時刻表示
        For i2 = site To site + 19

            ' Column i2 reads fields 16 + 4·i2 to 19 + 4·i2. The first is printed in the header
            ' row and again below the plot as the X-axis label, and the other three fill the
            ' series rows. For example, on page 2 column 25 reads fields 116–119 and is drawn at x
            ' = 250 + 40·5 = 450.
            e.Graphics.DrawString(f温度.ListView1.Items(行 - 1).SubItems(16 + i2 * 4).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 250 + 40 * (i2 - site), 243, myStringFormat)
            e.Graphics.DrawString(f温度.ListView1.Items(行 - 1).SubItems(16 + i2 * 4).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 250 + 40 * (i2 - site), 625, myStringFormat)
            e.Graphics.DrawString(f温度.ListView1.Items(行 - 1).SubItems(17 + i2 * 4).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 250 + 40 * (i2 - site), 263, myStringFormat)
            e.Graphics.DrawString(f温度.ListView1.Items(行 - 1).SubItems(18 + i2 * 4).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 250 + 40 * (i2 - site), 283, myStringFormat)
            e.Graphics.DrawString(f温度.ListView1.Items(行 - 1).SubItems(19 + i2 * 4).Text, ﾌｫﾝﾄ10MSPG, Brushes.Black, 250 + 40 * (i2 - site), 303, myStringFormat)

        Next

        'プロットの表示

        For i2 = site To site + 19


            'ちょっと強引だが.....................................????
            YY = f温度.LV到着座標.Items(行 - 1).SubItems(i2 + 1).Text
            ' Subitem i2 + 1 holds the column's Y already in sheet units, and 0 means no point, so
            ' no marker is drawn. Non-numeric text throws on the implicit conversion.
            If YY = 0 Then
            Else
                ' The marker is centered on the column, and its top is raised 4 units so the small
                ' glyph lands on the value's Y.
                e.Graphics.DrawString("□", ﾌｫﾝﾄ6MSPG, Brushes.Red, 250 + 40 * (i2 - site), YY - 4, myStringFormat)
            End If


            ' The page's first column draws no segment, so lines never join to the previous page's
            ' last column.
            If i2 = site Then

            Else


                ' Subitem i2 is the previous column's Y, so the segment joins column i2 − 1 to
                ' column i2. A 0 at either end leaves a gap in the line.
                prevY = f温度.LV到着座標.Items(行 - 1).SubItems(i2).Text

                If YY = 0 Or prevY = 0 Then
                Else
                    e.Graphics.DrawLine(赤線1, 250 + 40 * (i2 - (1 + site)), prevY, 250 + 40 * (i2 - site), YY)
                End If

            End If

        Next

        For i2 = site To site + 19

            ' The second series uses the same marker and gap rules, with blue triangles.
            YY = f温度.LV敷均座標.Items(行 - 1).SubItems(i2 + 1).Text
            If YY = 0 Then
            Else
                e.Graphics.DrawString("▲", ﾌｫﾝﾄ6MSPG, Brushes.Blue, 250 + 40 * (i2 - site), YY - 4, myStringFormat)
            End If
            If i2 = site Then

            Else


                prevY = f温度.LV敷均座標.Items(行 - 1).SubItems(i2).Text

                If YY = 0 Or prevY = 0 Then
                Else
                    e.Graphics.DrawLine(青線1, 250 + 40 * (i2 - (1 + site)), prevY, 250 + 40 * (i2 - site), YY)
                End If

            End If
        Next

        For i2 = site To site + 19

            ' The third series uses the same rules again, with green circles.
            YY = f温度.LV転圧座標.Items(行 - 1).SubItems(i2 + 1).Text
            If YY = 0 Then
            Else
                e.Graphics.DrawString("○", ﾌｫﾝﾄ6MSPG, Brushes.Green, 250 + 40 * (i2 - site), YY - 4, myStringFormat)
            End If
            If i2 = site Then

            Else


                prevY = f温度.LV転圧座標.Items(行 - 1).SubItems(i2).Text

                If YY = 0 Or prevY = 0 Then
                Else
                    e.Graphics.DrawLine(緑線1, 250 + 40 * (i2 - (1 + site)), prevY, 250 + 40 * (i2 - site), YY)
                End If

            End If
        Next

        Dim 最大値, 最小値, 合計値 As Integer

        ' From this point 行 is zero-based.
        行 = CInt(f温度.LV基本.Items(0).SubItems(2).Text) - 1


        ' The statistics cover every filled column of the job, not just this page. Each scan stops
        ' at the first empty field, so values after a gap are ignored.
        If (f温度.ListView1.Items(行).SubItems(16).Text = "") Then
        Else

            ' From here on site is a field index, so it no longer holds the page offset. This scan
            ' takes the largest value in fields 16, 20, … 252.
            For site = 16 To 252 Step 4

                ' If field 16 is empty this block is skipped and 最大台数 keeps its initial 0, which
                ' every N= below then shows.
                If site = 16 Then

                    最大台数 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)

                Else


                    If f温度.ListView1.Items(行).SubItems(site).Text = "" Then

                        Exit For
                    End If

                    If 最大台数 <= CInt(f温度.ListView1.Items(行).SubItems(site).Text) Then
                        最大台数 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)
                    End If

                End If


            Next
        End If


        If (f温度.ListView1.Items(行).SubItems(17).Text = "") Then
        Else

            ' The first scan for series 1 finds its maximum over fields 17, 21, … 253, and CInt
            ' throws on non-numeric text.
            For site = 17 To 253 Step 4

                If site = 17 Then

                    最大値 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)

                Else


                    If f温度.ListView1.Items(行).SubItems(site).Text = "" Then

                        Exit For
                    End If

                    If 最大値 <= CInt(f温度.ListView1.Items(行).SubItems(site).Text) Then
                        最大値 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)
                    End If

                End If


            Next
            ' The second scan finds the minimum over the same fields, stopping at the same first
            ' empty field.
            For site = 17 To 253 Step 4

                If site = 17 Then

                    最小値 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)

                Else


                    If f温度.ListView1.Items(行).SubItems(site).Text = "" Then

                        Exit For
                    End If

                    If 最小値 >= CInt(f温度.ListView1.Items(行).SubItems(site).Text) Then
                        最小値 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)
                    End If

                End If


            Next
            ' The third scan sums the same values as an Integer, and the exit point of this loop
            ' sets site for the average below.
            For site = 17 To 253 Step 4

                If site = 17 Then

                    合計値 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)

                Else


                    If f温度.ListView1.Items(行).SubItems(site).Text = "" Then

                        Exit For
                    End If

                    合計値 = 合計値 + CInt(f温度.ListView1.Items(行).SubItems(site).Text)


                End If


            Next

            ' N= is the largest column-header value over the filled columns, printed after the
            ' series name.
            e.Graphics.DrawString(f温度.ListView1.Items(行).SubItems(256).Text & "    N= " & 最大台数, ﾌｫﾝﾄ10MSPM, Brushes.Black, 230, 670)
            e.Graphics.DrawString("Ｍax= " & 最大値 & " ℃", ﾌｫﾝﾄ10MSPM, Brushes.Black, 400, 670)
            e.Graphics.DrawString("Ｍin= " & 最小値 & " ℃", ﾌｫﾝﾄ10MSPM, Brushes.Black, 520, 670)
            ' The sum scan stops at the first empty field (site past the last field when none is
            ' empty), so (site - 17) \ 4 is how many values were summed; CInt rounds half to even.
            ' For example, 150, 160 and 171 give 481 / 3 = 160.33, shown as 160.
            e.Graphics.DrawString("平均= " & CInt(合計値 / ((site - 17) \ 4)) & " ℃", ﾌｫﾝﾄ10MSPM, Brushes.Black, 640, 670)
        End If

        If (f温度.ListView1.Items(行).SubItems(18).Text = "") Then
        Else


            For site = 18 To 254 Step 4

                If site = 18 Then

                    最大値 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)

                Else

                    If f温度.ListView1.Items(行).SubItems(site).Text = "" Then

                        Exit For
                    End If

                    If 最大値 <= CInt(f温度.ListView1.Items(行).SubItems(site).Text) Then
                        最大値 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)
                    End If

                End If


            Next
            For site = 18 To 254 Step 4

                If site = 18 Then

                    最小値 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)

                Else

                    If f温度.ListView1.Items(行).SubItems(site).Text = "" Then

                        Exit For
                    End If

                    If 最小値 >= CInt(f温度.ListView1.Items(行).SubItems(site).Text) Then
                        最小値 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)
                    End If

                End If


            Next
            For site = 18 To 254 Step 4

                If site = 18 Then

                    合計値 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)

                Else

                    If f温度.ListView1.Items(行).SubItems(site).Text = "" Then

                        Exit For
                    End If

                    合計値 = 合計値 + CInt(f温度.ListView1.Items(行).SubItems(site).Text)

                End If


            Next

            ' 最大台数 is set only in the field-16 block, so the second and third series print the
            ' same N as the first; each average divides by its own count of summed values.
            e.Graphics.DrawString(f温度.ListView1.Items(行).SubItems(257).Text & "    N= " & 最大台数, ﾌｫﾝﾄ10MSPM, Brushes.Black, 230, 685)
            e.Graphics.DrawString("Ｍax= " & 最大値 & " ℃", ﾌｫﾝﾄ10MSPM, Brushes.Black, 400, 685)
            e.Graphics.DrawString("Ｍin= " & 最小値 & " ℃", ﾌｫﾝﾄ10MSPM, Brushes.Black, 520, 685)
            ' If every column is filled, site ends at 258 after the last step, and (258 − 18) \ 4
            ' = 60 values.
            e.Graphics.DrawString("平均= " & CInt(合計値 / ((site - 18) \ 4)) & " ℃", ﾌｫﾝﾄ10MSPM, Brushes.Black, 640, 685)
        End If

        If (f温度.ListView1.Items(行).SubItems(19).Text = "") Then
        Else

            For site = 19 To 255 Step 4

                If site = 19 Then

                    最大値 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)

                Else

                    If f温度.ListView1.Items(行).SubItems(site).Text = "" Then

                        Exit For
                    End If

                    If 最大値 <= CInt(f温度.ListView1.Items(行).SubItems(site).Text) Then
                        最大値 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)
                    End If

                End If

            Next

            For site = 19 To 255 Step 4

                If site = 19 Then

                    最小値 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)

                Else

                    If f温度.ListView1.Items(行).SubItems(site).Text = "" Then

                        Exit For
                    End If

                    If 最小値 >= CInt(f温度.ListView1.Items(行).SubItems(site).Text) Then
                        最小値 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)
                    End If

                End If


            Next


            For site = 19 To 255 Step 4

                If site = 19 Then

                    合計値 = CInt(f温度.ListView1.Items(行).SubItems(site).Text)

                Else

                    If f温度.ListView1.Items(行).SubItems(site).Text = "" Then

                        Exit For
                    End If
                    合計値 = 合計値 + CInt(f温度.ListView1.Items(行).SubItems(site).Text)

                End If


            Next
            e.Graphics.DrawString(f温度.ListView1.Items(行).SubItems(258).Text & "    N= " & 最大台数, ﾌｫﾝﾄ10MSPM, Brushes.Black, 230, 700)
            e.Graphics.DrawString("Ｍax= " & 最大値 & " ℃", ﾌｫﾝﾄ10MSPM, Brushes.Black, 400, 700)
            e.Graphics.DrawString("Ｍin= " & 最小値 & " ℃", ﾌｫﾝﾄ10MSPM, Brushes.Black, 520, 700)
            ' The third series uses the same average rule, with (site − 19) \ 4 values summed.
            e.Graphics.DrawString("平均= " & CInt(合計値 / ((site - 19) \ 4)) & " ℃", ﾌｫﾝﾄ10MSPM, Brushes.Black, 640, 700)
        End If


        ' The Graphics is left scaled with the same factors used for drawing.
        e.Graphics.ResetTransform()

        e.Graphics.ScaleTransform(n倍率, Rate)
        ' Only the StringFormat created in this handler is disposed. The pens, fonts and brushes
        ' are not created here and are left as they are.
        myStringFormat.Dispose()

    End Sub

End Class
