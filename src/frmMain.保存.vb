Option Strict Off
Option Explicit On
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Writes one header line, then r data lines, then r lines each of arrival, spreading and
	''' rolling coordinates, where r is the row count of ListView1. The file therefore has 1 + 4r
	''' lines; three rows give 13. No line carries a tag saying which block it belongs to, so
	''' anything that reads the file back must follow this exact order and field count.
	''' </summary>
	Private Sub 保存()
		
		' Row index shared by all four loops; each For restarts it at 0.
		Dim i As Integer
		' Read once, before the file is opened, and used as the bound of all four loops.
		Dim r As Integer

		' This count also bounds the three coordinate loops below. LV到着座標, LV敷均座標 and LV転圧座標 must
		' each hold at least r items, or Items.Item throws ArgumentOutOfRangeException partway
		' through the save. Items beyond r in those lists are never written. With r = 0 all four
		' loops are skipped and the file holds only the header line.
		r = f温度.ListView1.Items.Count

		' OpenMode.Output creates the file or truncates an existing one, so the old contents are
		' gone as soon as this line runs, before any new data is written. File number 1 is fixed;
		' if it is already open, FileOpen raises an error instead of opening. An exception
		' anywhere between here and FileClose leaves number 1 open and the file holding only the
		' lines written up to that point.
		FileOpen(1, ファイル名, OpenMode.Output)
        ' The header is subitems 1 to 3 of the first LV基本 row. LV基本 must have at least one item
        ' with four subitems, or this line throws; the file has already been emptied by then.
        WriteLine(1, f温度.LV基本.Items.Item(0).SubItems.Item(1).Text, f温度.LV基本.Items.Item(0).SubItems.Item(2).Text, f温度.LV基本.Items.Item(0).SubItems.Item(3).Text)
        ' Rows are written in ListView1 order, one line each. A row with fewer than 259 subitems
        ' throws inside this loop and leaves the earlier rows already in the file.
        For i = 0 To r - 1
            行 = f温度.ListView1.Items.Item(i).Text
            工事名1 = f温度.ListView1.Items.Item(i).SubItems.Item(1).Text
            工事名2 = f温度.ListView1.Items.Item(i).SubItems.Item(2).Text
            工種 = f温度.ListView1.Items.Item(i).SubItems.Item(3).Text
            混合物 = f温度.ListView1.Items.Item(i).SubItems.Item(4).Text
            年 = f温度.ListView1.Items.Item(i).SubItems.Item(5).Text
            月 = f温度.ListView1.Items.Item(i).SubItems.Item(6).Text
            日 = f温度.ListView1.Items.Item(i).SubItems.Item(7).Text
            請負者 = f温度.ListView1.Items.Item(i).SubItems.Item(8).Text
            測定者 = f温度.ListView1.Items.Item(i).SubItems.Item(9).Text
            到着上限 = f温度.ListView1.Items.Item(i).SubItems.Item(10).Text
            到着下限 = f温度.ListView1.Items.Item(i).SubItems.Item(11).Text
            敷均上限 = f温度.ListView1.Items.Item(i).SubItems.Item(12).Text
            敷均下限 = f温度.ListView1.Items.Item(i).SubItems.Item(13).Text
            転圧上限 = f温度.ListView1.Items.Item(i).SubItems.Item(14).Text
            転圧下限 = f温度.ListView1.Items.Item(i).SubItems.Item(15).Text
            ' Readings are stored as 60 groups of four subitems: truck number, arrival, spreading,
            ' rolling. Group k starts at index 16 + 4 × (k − 1). For example, group 2 starts at
            ' 20, group 30 at 132 and group 60 at 252.
            DT1 = f温度.ListView1.Items.Item(i).SubItems.Item(16).Text
            到着1 = f温度.ListView1.Items.Item(i).SubItems.Item(17).Text
            敷均1 = f温度.ListView1.Items.Item(i).SubItems.Item(18).Text
            転圧1 = f温度.ListView1.Items.Item(i).SubItems.Item(19).Text
            ' Group 1 ended at index 19, so group 2 begins at 20 with no gap. Each group is
            ' exactly four subitems wide, so a gap or overlap anywhere would shift every later
            ' read by the same amount.
            DT2 = f温度.ListView1.Items.Item(i).SubItems.Item(20).Text
            到着2 = f温度.ListView1.Items.Item(i).SubItems.Item(21).Text
            敷均2 = f温度.ListView1.Items.Item(i).SubItems.Item(22).Text
            転圧2 = f温度.ListView1.Items.Item(i).SubItems.Item(23).Text
            ' Group 3 spans 24 to 27. The row's Text is subitem 0 and fields 1 to 15 follow in
            ' order, so each value lands at the same position on the written line: DT3 is field
            ' 24, counting from 0.
            DT3 = f温度.ListView1.Items.Item(i).SubItems.Item(24).Text
            到着3 = f温度.ListView1.Items.Item(i).SubItems.Item(25).Text
            敷均3 = f温度.ListView1.Items.Item(i).SubItems.Item(26).Text
            転圧3 = f温度.ListView1.Items.Item(i).SubItems.Item(27).Text
            ' 16 + 4 × 3 = 28. A row with exactly 28 subitems reads groups 1 to 3 and then throws
            ' here. That row's line is never written, while the lines for earlier rows stay in the
            ' file.
            DT4 = f温度.ListView1.Items.Item(i).SubItems.Item(28).Text
            到着4 = f温度.ListView1.Items.Item(i).SubItems.Item(29).Text
            敷均4 = f温度.ListView1.Items.Item(i).SubItems.Item(30).Text
            転圧4 = f温度.ListView1.Items.Item(i).SubItems.Item(31).Text
            ' Group 5 covers 32 to 35. After it come 55 more groups and the three 目標温度 values, 223
            ' more subitems up to index 258, all read before this row can be written.
            DT5 = f温度.ListView1.Items.Item(i).SubItems.Item(32).Text
            到着5 = f温度.ListView1.Items.Item(i).SubItems.Item(33).Text
            敷均5 = f温度.ListView1.Items.Item(i).SubItems.Item(34).Text
            転圧5 = f温度.ListView1.Items.Item(i).SubItems.Item(35).Text
            ' Inside every group the order is fixed: the DT value first, then 到着, 敷均 and 転圧. Here
            ' that is 36, 37, 38 and 39, and WriteLine lists the four variables in the same order.
            DT6 = f温度.ListView1.Items.Item(i).SubItems.Item(36).Text
            到着6 = f温度.ListView1.Items.Item(i).SubItems.Item(37).Text
            敷均6 = f温度.ListView1.Items.Item(i).SubItems.Item(38).Text
            転圧6 = f温度.ListView1.Items.Item(i).SubItems.Item(39).Text
            ' 16 + 4 × 6 = 40, so group 7 reads 40 to 43. These assignments only fill variables;
            ' nothing reaches the file until the single WriteLine that follows all 259 reads for
            ' the row.
            DT7 = f温度.ListView1.Items.Item(i).SubItems.Item(40).Text
            到着7 = f温度.ListView1.Items.Item(i).SubItems.Item(41).Text
            敷均7 = f温度.ListView1.Items.Item(i).SubItems.Item(42).Text
            転圧7 = f温度.ListView1.Items.Item(i).SubItems.Item(43).Text
            ' Group 8 spans 44 to 47. DT8 and the other variables here are not declared in this
            ' procedure, so under Option Explicit On they are declared outside it and still hold
            ' the last row's values after the loop ends.
            DT8 = f温度.ListView1.Items.Item(i).SubItems.Item(44).Text
            到着8 = f温度.ListView1.Items.Item(i).SubItems.Item(45).Text
            敷均8 = f温度.ListView1.Items.Item(i).SubItems.Item(46).Text
            転圧8 = f温度.ListView1.Items.Item(i).SubItems.Item(47).Text
            ' Group 9 starts at 16 + 32 = 48. On the written line, 48 fields come before DT9: the
            ' row's Text, 15 project and limit fields and 8 complete groups of four.
            DT9 = f温度.ListView1.Items.Item(i).SubItems.Item(48).Text
            到着9 = f温度.ListView1.Items.Item(i).SubItems.Item(49).Text
            敷均9 = f温度.ListView1.Items.Item(i).SubItems.Item(50).Text
            転圧9 = f温度.ListView1.Items.Item(i).SubItems.Item(51).Text
            ' Group 10 takes 52 to 55, and 50 groups remain after it. Every group starts at a
            ' multiple of four because 16 + 4(k − 1) equals 4(k + 3); here that is 4 × 13 = 52.
            DT10 = f温度.ListView1.Items.Item(i).SubItems.Item(52).Text
            到着10 = f温度.ListView1.Items.Item(i).SubItems.Item(53).Text
            敷均10 = f温度.ListView1.Items.Item(i).SubItems.Item(54).Text
            転圧10 = f温度.ListView1.Items.Item(i).SubItems.Item(55).Text
            ' Group 11 uses indices 56 to 59. A row with 57 to 59 subitems reads DT11 but throws
            ' on one of the next three lines, so the partly filled values for this row are never
            ' written.
            DT11 = f温度.ListView1.Items.Item(i).SubItems.Item(56).Text
            到着11 = f温度.ListView1.Items.Item(i).SubItems.Item(57).Text
            敷均11 = f温度.ListView1.Items.Item(i).SubItems.Item(58).Text
            転圧11 = f温度.ListView1.Items.Item(i).SubItems.Item(59).Text
            ' Group 12 starts at 60, which 4(k + 3) gives as 4 × 15. Only each subitem's Text is
            ' taken, so nothing else stored on a ListView cell goes into the file.
            DT12 = f温度.ListView1.Items.Item(i).SubItems.Item(60).Text
            到着12 = f温度.ListView1.Items.Item(i).SubItems.Item(61).Text
            敷均12 = f温度.ListView1.Items.Item(i).SubItems.Item(62).Text
            転圧12 = f温度.ListView1.Items.Item(i).SubItems.Item(63).Text
            ' Group 13 reads 64 to 67. 64 − 16 = 48 reading subitems lie before it, which is 12
            ' complete groups of four.
            DT13 = f温度.ListView1.Items.Item(i).SubItems.Item(64).Text
            到着13 = f温度.ListView1.Items.Item(i).SubItems.Item(65).Text
            敷均13 = f温度.ListView1.Items.Item(i).SubItems.Item(66).Text
            転圧13 = f温度.ListView1.Items.Item(i).SubItems.Item(67).Text
            ' Group 14 covers 68 to 71. Its 転圧 value sits at 71, and 4k + 15 gives the last index
            ' of any group k: 4 × 14 + 15 = 71.
            DT14 = f温度.ListView1.Items.Item(i).SubItems.Item(68).Text
            到着14 = f温度.ListView1.Items.Item(i).SubItems.Item(69).Text
            敷均14 = f温度.ListView1.Items.Item(i).SubItems.Item(70).Text
            転圧14 = f温度.ListView1.Items.Item(i).SubItems.Item(71).Text
            ' Group 15 starts at 72 and ends at 75. Items.Item(i) is looked up again on every
            ' line, but i stays fixed for the whole pass, so all 259 reads of one pass come from
            ' the same row.
            DT15 = f温度.ListView1.Items.Item(i).SubItems.Item(72).Text
            到着15 = f温度.ListView1.Items.Item(i).SubItems.Item(73).Text
            敷均15 = f温度.ListView1.Items.Item(i).SubItems.Item(74).Text
            転圧15 = f温度.ListView1.Items.Item(i).SubItems.Item(75).Text
            ' Group 16 spans 76 to 79. Once it is read, 16 of the 60 groups are done: 64 of the
            ' 240 reading subitems.
            DT16 = f温度.ListView1.Items.Item(i).SubItems.Item(76).Text
            到着16 = f温度.ListView1.Items.Item(i).SubItems.Item(77).Text
            敷均16 = f温度.ListView1.Items.Item(i).SubItems.Item(78).Text
            転圧16 = f温度.ListView1.Items.Item(i).SubItems.Item(79).Text
            ' 16 + 4 × 16 = 80, so group 17 reads 80 to 83. All four use the same row index i, so
            ' one group always comes from a single ListView1 row.
            DT17 = f温度.ListView1.Items.Item(i).SubItems.Item(80).Text
            到着17 = f温度.ListView1.Items.Item(i).SubItems.Item(81).Text
            敷均17 = f温度.ListView1.Items.Item(i).SubItems.Item(82).Text
            転圧17 = f温度.ListView1.Items.Item(i).SubItems.Item(83).Text
            ' Group 18 uses indices 84 to 87. The indices are fixed numbers, so inserting a
            ' ListView1 column before 84 would move this group's data to 85 to 88 while these
            ' lines still read 84 to 87.
            DT18 = f温度.ListView1.Items.Item(i).SubItems.Item(84).Text
            到着18 = f温度.ListView1.Items.Item(i).SubItems.Item(85).Text
            敷均18 = f温度.ListView1.Items.Item(i).SubItems.Item(86).Text
            転圧18 = f温度.ListView1.Items.Item(i).SubItems.Item(87).Text
            ' Group 19 starts at 88 = 4 × 22. Its four values become fields 88 to 91 of the
            ' written line, in the order WriteLine lists DT19, 到着19, 敷均19 and 転圧19.
            DT19 = f温度.ListView1.Items.Item(i).SubItems.Item(88).Text
            到着19 = f温度.ListView1.Items.Item(i).SubItems.Item(89).Text
            敷均19 = f温度.ListView1.Items.Item(i).SubItems.Item(90).Text
            転圧19 = f温度.ListView1.Items.Item(i).SubItems.Item(91).Text
            ' Group 20 uses indices 92 to 95 and closes the first third of the 60 groups. Forty
            ' groups, 160 subitems, still follow before the 目標温度 fields.
            DT20 = f温度.ListView1.Items.Item(i).SubItems.Item(92).Text
            到着20 = f温度.ListView1.Items.Item(i).SubItems.Item(93).Text
            敷均20 = f温度.ListView1.Items.Item(i).SubItems.Item(94).Text
            転圧20 = f温度.ListView1.Items.Item(i).SubItems.Item(95).Text
            ' Group 21 starts at 96. A row with 96 or fewer subitems fails here, after reads 0 to
            ' 95 have already overwritten the shared variables with partial values from this row.
            DT21 = f温度.ListView1.Items.Item(i).SubItems.Item(96).Text
            到着21 = f温度.ListView1.Items.Item(i).SubItems.Item(97).Text
            敷均21 = f温度.ListView1.Items.Item(i).SubItems.Item(98).Text
            転圧21 = f温度.ListView1.Items.Item(i).SubItems.Item(99).Text
            ' Group 22 reads 100 to 103. Its start, 16 + 4 × 21 = 100, is the first three-digit
            ' index in the row.
            DT22 = f温度.ListView1.Items.Item(i).SubItems.Item(100).Text
            到着22 = f温度.ListView1.Items.Item(i).SubItems.Item(101).Text
            敷均22 = f温度.ListView1.Items.Item(i).SubItems.Item(102).Text
            転圧22 = f温度.ListView1.Items.Item(i).SubItems.Item(103).Text
            ' Group 23 covers 104 to 107. The values are copied as strings with no parsing, so an
            ' empty or non-numeric cell is written as text, and any check on the values is up to
            ' whatever reads the file.
            DT23 = f温度.ListView1.Items.Item(i).SubItems.Item(104).Text
            到着23 = f温度.ListView1.Items.Item(i).SubItems.Item(105).Text
            敷均23 = f温度.ListView1.Items.Item(i).SubItems.Item(106).Text
            転圧23 = f温度.ListView1.Items.Item(i).SubItems.Item(107).Text
            ' Group 24 starts at 108 = 4 × 27 and ends at 111. After it, 36 groups remain.
            DT24 = f温度.ListView1.Items.Item(i).SubItems.Item(108).Text
            到着24 = f温度.ListView1.Items.Item(i).SubItems.Item(109).Text
            敷均24 = f温度.ListView1.Items.Item(i).SubItems.Item(110).Text
            転圧24 = f温度.ListView1.Items.Item(i).SubItems.Item(111).Text
            ' Group 25 uses indices 112 to 115. All four variable names must carry the same suffix
            ' k, because WriteLine lists them by name in groups of four; a mismatched suffix only
            ' misplaces data and raises no error.
            DT25 = f温度.ListView1.Items.Item(i).SubItems.Item(112).Text
            到着25 = f温度.ListView1.Items.Item(i).SubItems.Item(113).Text
            敷均25 = f温度.ListView1.Items.Item(i).SubItems.Item(114).Text
            転圧25 = f温度.ListView1.Items.Item(i).SubItems.Item(115).Text
            ' Group 26 spans 116 to 119: 16 + 4 × 25 = 116, and 116 + 3 = 119.
            DT26 = f温度.ListView1.Items.Item(i).SubItems.Item(116).Text
            到着26 = f温度.ListView1.Items.Item(i).SubItems.Item(117).Text
            敷均26 = f温度.ListView1.Items.Item(i).SubItems.Item(118).Text
            転圧26 = f温度.ListView1.Items.Item(i).SubItems.Item(119).Text
            ' Group 27 starts at 120. At this point the row has supplied 120 strings, and 139
            ' more, indices 120 to 258, must exist before WriteLine runs.
            DT27 = f温度.ListView1.Items.Item(i).SubItems.Item(120).Text
            到着27 = f温度.ListView1.Items.Item(i).SubItems.Item(121).Text
            敷均27 = f温度.ListView1.Items.Item(i).SubItems.Item(122).Text
            転圧27 = f温度.ListView1.Items.Item(i).SubItems.Item(123).Text
            ' Group 28 reads 124 to 127. 4 × (28 + 3) = 124 gives the same start as 16 + 4 × 27.
            DT28 = f温度.ListView1.Items.Item(i).SubItems.Item(124).Text
            到着28 = f温度.ListView1.Items.Item(i).SubItems.Item(125).Text
            敷均28 = f温度.ListView1.Items.Item(i).SubItems.Item(126).Text
            転圧28 = f温度.ListView1.Items.Item(i).SubItems.Item(127).Text
            ' Group 29 spans 128 to 131, so groups 1 to 29 fill indices 16 to 131 and group 30
            ' begins right after, at 132.
            DT29 = f温度.ListView1.Items.Item(i).SubItems.Item(128).Text
            到着29 = f温度.ListView1.Items.Item(i).SubItems.Item(129).Text
            敷均29 = f温度.ListView1.Items.Item(i).SubItems.Item(130).Text
            転圧29 = f温度.ListView1.Items.Item(i).SubItems.Item(131).Text
            ' Group 30 covers 132 to 135 and ends the first half of the readings: 30 groups, 120
            ' subitems, counted from index 16.
            DT30 = f温度.ListView1.Items.Item(i).SubItems.Item(132).Text
            到着30 = f温度.ListView1.Items.Item(i).SubItems.Item(133).Text
            敷均30 = f温度.ListView1.Items.Item(i).SubItems.Item(134).Text
            転圧30 = f温度.ListView1.Items.Item(i).SubItems.Item(135).Text
            ' Group 31 opens the second half of the readings at 136 = 16 + 4 × 30. That half ends
            ' at 255, just before the 目標温度 fields.
            DT31 = f温度.ListView1.Items.Item(i).SubItems.Item(136).Text
            到着31 = f温度.ListView1.Items.Item(i).SubItems.Item(137).Text
            敷均31 = f温度.ListView1.Items.Item(i).SubItems.Item(138).Text
            転圧31 = f温度.ListView1.Items.Item(i).SubItems.Item(139).Text
            ' Group 32 reads 140 to 143. Because the written field number equals the subitem
            ' index, a reader finds DT32 as field 140 of a data line, counting from 0.
            DT32 = f温度.ListView1.Items.Item(i).SubItems.Item(140).Text
            到着32 = f温度.ListView1.Items.Item(i).SubItems.Item(141).Text
            敷均32 = f温度.ListView1.Items.Item(i).SubItems.Item(142).Text
            転圧32 = f温度.ListView1.Items.Item(i).SubItems.Item(143).Text
            ' Group 33 starts at 144 = 4 × 36 and ends at 147; 27 groups remain after it.
            DT33 = f温度.ListView1.Items.Item(i).SubItems.Item(144).Text
            到着33 = f温度.ListView1.Items.Item(i).SubItems.Item(145).Text
            敷均33 = f温度.ListView1.Items.Item(i).SubItems.Item(146).Text
            転圧33 = f温度.ListView1.Items.Item(i).SubItems.Item(147).Text
            ' Group 34 uses indices 148 to 151. A row needs at least 152 subitems to get past this
            ' group, and all 259 for its line to be written.
            DT34 = f温度.ListView1.Items.Item(i).SubItems.Item(148).Text
            到着34 = f温度.ListView1.Items.Item(i).SubItems.Item(149).Text
            敷均34 = f温度.ListView1.Items.Item(i).SubItems.Item(150).Text
            転圧34 = f温度.ListView1.Items.Item(i).SubItems.Item(151).Text
            ' Group 35 spans 152 to 155: 16 + 4 × 34 = 152.
            DT35 = f温度.ListView1.Items.Item(i).SubItems.Item(152).Text
            到着35 = f温度.ListView1.Items.Item(i).SubItems.Item(153).Text
            敷均35 = f温度.ListView1.Items.Item(i).SubItems.Item(154).Text
            転圧35 = f温度.ListView1.Items.Item(i).SubItems.Item(155).Text
            ' Group 36 starts at 156 and ends at 159. The values come from ListView1 as it stands
            ' when the save runs, so the file matches what the grid holds at that moment.
            DT36 = f温度.ListView1.Items.Item(i).SubItems.Item(156).Text
            到着36 = f温度.ListView1.Items.Item(i).SubItems.Item(157).Text
            敷均36 = f温度.ListView1.Items.Item(i).SubItems.Item(158).Text
            転圧36 = f温度.ListView1.Items.Item(i).SubItems.Item(159).Text
            ' Group 37 reads 160 to 163, and 4 × (37 + 3) = 160.
            DT37 = f温度.ListView1.Items.Item(i).SubItems.Item(160).Text
            到着37 = f温度.ListView1.Items.Item(i).SubItems.Item(161).Text
            敷均37 = f温度.ListView1.Items.Item(i).SubItems.Item(162).Text
            転圧37 = f温度.ListView1.Items.Item(i).SubItems.Item(163).Text
            ' Group 38 covers 164 to 167. Counting from the end, 258 − 167 = 91 subitems still
            ' follow it.
            DT38 = f温度.ListView1.Items.Item(i).SubItems.Item(164).Text
            到着38 = f温度.ListView1.Items.Item(i).SubItems.Item(165).Text
            敷均38 = f温度.ListView1.Items.Item(i).SubItems.Item(166).Text
            転圧38 = f温度.ListView1.Items.Item(i).SubItems.Item(167).Text
            ' Group 39 starts at 168 = 16 + 4 × 38 and ends at 171.
            DT39 = f温度.ListView1.Items.Item(i).SubItems.Item(168).Text
            到着39 = f温度.ListView1.Items.Item(i).SubItems.Item(169).Text
            敷均39 = f温度.ListView1.Items.Item(i).SubItems.Item(170).Text
            転圧39 = f温度.ListView1.Items.Item(i).SubItems.Item(171).Text
            ' Group 40 uses indices 172 to 175 and completes two thirds of the groups. Twenty
            ' groups, 80 subitems, remain before index 256.
            DT40 = f温度.ListView1.Items.Item(i).SubItems.Item(172).Text
            到着40 = f温度.ListView1.Items.Item(i).SubItems.Item(173).Text
            敷均40 = f温度.ListView1.Items.Item(i).SubItems.Item(174).Text
            転圧40 = f温度.ListView1.Items.Item(i).SubItems.Item(175).Text
            ' Group 41 spans 176 to 179. Each pass assigns all of a row's values before its
            ' WriteLine, so no field carries over from row i into the line for row i + 1.
            DT41 = f温度.ListView1.Items.Item(i).SubItems.Item(176).Text
            到着41 = f温度.ListView1.Items.Item(i).SubItems.Item(177).Text
            敷均41 = f温度.ListView1.Items.Item(i).SubItems.Item(178).Text
            転圧41 = f温度.ListView1.Items.Item(i).SubItems.Item(179).Text
            ' Group 42 starts at 180 = 4 × 45 and ends at 183.
            DT42 = f温度.ListView1.Items.Item(i).SubItems.Item(180).Text
            到着42 = f温度.ListView1.Items.Item(i).SubItems.Item(181).Text
            敷均42 = f温度.ListView1.Items.Item(i).SubItems.Item(182).Text
            転圧42 = f温度.ListView1.Items.Item(i).SubItems.Item(183).Text
            ' Group 43 covers 184 to 187: 16 + 4 × 42 = 184.
            DT43 = f温度.ListView1.Items.Item(i).SubItems.Item(184).Text
            到着43 = f温度.ListView1.Items.Item(i).SubItems.Item(185).Text
            敷均43 = f温度.ListView1.Items.Item(i).SubItems.Item(186).Text
            転圧43 = f温度.ListView1.Items.Item(i).SubItems.Item(187).Text
            ' Group 44 reads 188 to 191; 16 groups remain after it.
            DT44 = f温度.ListView1.Items.Item(i).SubItems.Item(188).Text
            到着44 = f温度.ListView1.Items.Item(i).SubItems.Item(189).Text
            敷均44 = f温度.ListView1.Items.Item(i).SubItems.Item(190).Text
            転圧44 = f温度.ListView1.Items.Item(i).SubItems.Item(191).Text
            ' Group 45 spans 192 to 195. Once it is read, three quarters of the groups, 45 of 60,
            ' are done.
            DT45 = f温度.ListView1.Items.Item(i).SubItems.Item(192).Text
            到着45 = f温度.ListView1.Items.Item(i).SubItems.Item(193).Text
            敷均45 = f温度.ListView1.Items.Item(i).SubItems.Item(194).Text
            転圧45 = f温度.ListView1.Items.Item(i).SubItems.Item(195).Text
            ' Group 46 starts at 196 = 16 + 4 × 45 and ends at 199.
            DT46 = f温度.ListView1.Items.Item(i).SubItems.Item(196).Text
            到着46 = f温度.ListView1.Items.Item(i).SubItems.Item(197).Text
            敷均46 = f温度.ListView1.Items.Item(i).SubItems.Item(198).Text
            転圧46 = f温度.ListView1.Items.Item(i).SubItems.Item(199).Text
            ' Group 47 reads 200 to 203. A row with 201 subitems reads DT47 and then throws on
            ' 到着47 at index 201.
            DT47 = f温度.ListView1.Items.Item(i).SubItems.Item(200).Text
            到着47 = f温度.ListView1.Items.Item(i).SubItems.Item(201).Text
            敷均47 = f温度.ListView1.Items.Item(i).SubItems.Item(202).Text
            転圧47 = f温度.ListView1.Items.Item(i).SubItems.Item(203).Text
            ' Group 48 covers 204 to 207, and 4 × (48 + 3) = 204.
            DT48 = f温度.ListView1.Items.Item(i).SubItems.Item(204).Text
            到着48 = f温度.ListView1.Items.Item(i).SubItems.Item(205).Text
            敷均48 = f温度.ListView1.Items.Item(i).SubItems.Item(206).Text
            転圧48 = f温度.ListView1.Items.Item(i).SubItems.Item(207).Text
            ' Group 49 spans 208 to 211, which leaves groups 50 to 60 at indices 212 to 255.
            DT49 = f温度.ListView1.Items.Item(i).SubItems.Item(208).Text
            到着49 = f温度.ListView1.Items.Item(i).SubItems.Item(209).Text
            敷均49 = f温度.ListView1.Items.Item(i).SubItems.Item(210).Text
            転圧49 = f温度.ListView1.Items.Item(i).SubItems.Item(211).Text
            ' Group 50 starts at 212 = 16 + 4 × 49. Ten groups, 40 subitems, follow it.
            DT50 = f温度.ListView1.Items.Item(i).SubItems.Item(212).Text
            到着50 = f温度.ListView1.Items.Item(i).SubItems.Item(213).Text
            敷均50 = f温度.ListView1.Items.Item(i).SubItems.Item(214).Text
            転圧50 = f温度.ListView1.Items.Item(i).SubItems.Item(215).Text
            ' Group 51 reads 216 to 219, which become fields 216 to 219 of the written line.
            DT51 = f温度.ListView1.Items.Item(i).SubItems.Item(216).Text
            到着51 = f温度.ListView1.Items.Item(i).SubItems.Item(217).Text
            敷均51 = f温度.ListView1.Items.Item(i).SubItems.Item(218).Text
            転圧51 = f温度.ListView1.Items.Item(i).SubItems.Item(219).Text
            ' Group 52 covers 220 to 223, and 4 × 55 = 220.
            DT52 = f温度.ListView1.Items.Item(i).SubItems.Item(220).Text
            到着52 = f温度.ListView1.Items.Item(i).SubItems.Item(221).Text
            敷均52 = f温度.ListView1.Items.Item(i).SubItems.Item(222).Text
            転圧52 = f温度.ListView1.Items.Item(i).SubItems.Item(223).Text
            ' Group 53 starts at 224 and ends at 227; 7 groups remain.
            DT53 = f温度.ListView1.Items.Item(i).SubItems.Item(224).Text
            到着53 = f温度.ListView1.Items.Item(i).SubItems.Item(225).Text
            敷均53 = f温度.ListView1.Items.Item(i).SubItems.Item(226).Text
            転圧53 = f温度.ListView1.Items.Item(i).SubItems.Item(227).Text
            ' Group 54 spans 228 to 231: 16 + 4 × 53 = 228.
            DT54 = f温度.ListView1.Items.Item(i).SubItems.Item(228).Text
            到着54 = f温度.ListView1.Items.Item(i).SubItems.Item(229).Text
            敷均54 = f温度.ListView1.Items.Item(i).SubItems.Item(230).Text
            転圧54 = f温度.ListView1.Items.Item(i).SubItems.Item(231).Text
            ' Group 55 reads 232 to 235. The last five groups and the 目標温度 fields take 23 more
            ' subitems, up to index 258.
            DT55 = f温度.ListView1.Items.Item(i).SubItems.Item(232).Text
            到着55 = f温度.ListView1.Items.Item(i).SubItems.Item(233).Text
            敷均55 = f温度.ListView1.Items.Item(i).SubItems.Item(234).Text
            転圧55 = f温度.ListView1.Items.Item(i).SubItems.Item(235).Text
            ' Group 56 covers 236 to 239, and 4 × 59 = 236.
            DT56 = f温度.ListView1.Items.Item(i).SubItems.Item(236).Text
            到着56 = f温度.ListView1.Items.Item(i).SubItems.Item(237).Text
            敷均56 = f温度.ListView1.Items.Item(i).SubItems.Item(238).Text
            転圧56 = f温度.ListView1.Items.Item(i).SubItems.Item(239).Text
            ' Group 57 starts at 240 = 16 + 4 × 56. After it, only groups 58 to 60, indices 244 to
            ' 255, remain of the readings.
            DT57 = f温度.ListView1.Items.Item(i).SubItems.Item(240).Text
            到着57 = f温度.ListView1.Items.Item(i).SubItems.Item(241).Text
            敷均57 = f温度.ListView1.Items.Item(i).SubItems.Item(242).Text
            転圧57 = f温度.ListView1.Items.Item(i).SubItems.Item(243).Text
            ' Group 58 reads 244 to 247. A row with 246 subitems throws on 敷均58 at index 246.
            DT58 = f温度.ListView1.Items.Item(i).SubItems.Item(244).Text
            到着58 = f温度.ListView1.Items.Item(i).SubItems.Item(245).Text
            敷均58 = f温度.ListView1.Items.Item(i).SubItems.Item(246).Text
            転圧58 = f温度.ListView1.Items.Item(i).SubItems.Item(247).Text
            ' Group 59 spans 248 to 251 and is the second-to-last group, leaving group 60 at 252
            ' to 255 and then the three 目標温度 values.
            DT59 = f温度.ListView1.Items.Item(i).SubItems.Item(248).Text
            到着59 = f温度.ListView1.Items.Item(i).SubItems.Item(249).Text
            敷均59 = f温度.ListView1.Items.Item(i).SubItems.Item(250).Text
            転圧59 = f温度.ListView1.Items.Item(i).SubItems.Item(251).Text
            ' The last group takes indices 252 to 255, so the three 目標温度 values follow at 256, 257
            ' and 258. Every ListView1 row therefore needs 259 subitems, indices 0 to 258.
            DT60 = f温度.ListView1.Items.Item(i).SubItems.Item(252).Text
            到着60 = f温度.ListView1.Items.Item(i).SubItems.Item(253).Text
            敷均60 = f温度.ListView1.Items.Item(i).SubItems.Item(254).Text
            転圧60 = f温度.ListView1.Items.Item(i).SubItems.Item(255).Text
            目標温度1 = f温度.ListView1.Items.Item(i).SubItems.Item(256).Text
            目標温度2 = f温度.ListView1.Items.Item(i).SubItems.Item(257).Text
            目標温度3 = f温度.ListView1.Items.Item(i).SubItems.Item(258).Text
            ' One line of 259 comma-separated fields: the row's Text, 15 project and limit fields,
            ' 60 × 4 reading fields and 3 目標温度 fields. WriteLine ends the line after its last
            ' argument, so adding, dropping or reordering a field here shifts every later field
            ' for the reader.
            WriteLine(1, 行, 工事名1, 工事名2, 工種, _
            混合物, 年, 月, 日, 請負者, 測定者, 到着上限, 到着下限, 敷均上限, 敷均下限, 転圧上限, 転圧下限, _
            DT1, 到着1, 敷均1, 転圧1, _
            DT2, 到着2, 敷均2, 転圧2, _
            DT3, 到着3, 敷均3, 転圧3, _
            DT4, 到着4, 敷均4, 転圧4, _
            DT5, 到着5, 敷均5, 転圧5, _
            DT6, 到着6, 敷均6, 転圧6, _
            DT7, 到着7, 敷均7, 転圧7, _
            DT8, 到着8, 敷均8, 転圧8, _
            DT9, 到着9, 敷均9, 転圧9, _
            DT10, 到着10, 敷均10, 転圧10, _
            DT11, 到着11, 敷均11, 転圧11, _
            DT12, 到着12, 敷均12, 転圧12, _
            DT13, 到着13, 敷均13, 転圧13, _
            DT14, 到着14, 敷均14, 転圧14, _
            DT15, 到着15, 敷均15, 転圧15, _
            DT16, 到着16, 敷均16, 転圧16, _
            DT17, 到着17, 敷均17, 転圧17, _
            DT18, 到着18, 敷均18, 転圧18, _
            DT19, 到着19, 敷均19, 転圧19, _
            DT20, 到着20, 敷均20, 転圧20, _
            DT21, 到着21, 敷均21, 転圧21, _
            DT22, 到着22, 敷均22, 転圧22, _
            DT23, 到着23, 敷均23, 転圧23, _
            DT24, 到着24, 敷均24, 転圧24, _
            DT25, 到着25, 敷均25, 転圧25, _
            DT26, 到着26, 敷均26, 転圧26, _
            DT27, 到着27, 敷均27, 転圧27, _
            DT28, 到着28, 敷均28, 転圧28, _
            DT29, 到着29, 敷均29, 転圧29, _
            DT30, 到着30, 敷均30, 転圧30, _
            DT31, 到着31, 敷均31, 転圧31, _
            DT32, 到着32, 敷均32, 転圧32, _
            DT33, 到着33, 敷均33, 転圧33, _
            DT34, 到着34, 敷均34, 転圧34, _
            DT35, 到着35, 敷均35, 転圧35, _
            DT36, 到着36, 敷均36, 転圧36, _
            DT37, 到着37, 敷均37, 転圧37, _
            DT38, 到着38, 敷均38, 転圧38, _
            DT39, 到着39, 敷均39, 転圧39, _
            DT40, 到着40, 敷均40, 転圧40, _
            DT41, 到着41, 敷均41, 転圧41, _
            DT42, 到着42, 敷均42, 転圧42, _
            DT43, 到着43, 敷均43, 転圧43, _
            DT44, 到着44, 敷均44, 転圧44, _
            DT45, 到着45, 敷均45, 転圧45, _
            DT46, 到着46, 敷均46, 転圧46, _
            DT47, 到着47, 敷均47, 転圧47, _
            DT48, 到着48, 敷均48, 転圧48, _
            DT49, 到着49, 敷均49, 転圧49, _
            DT50, 到着50, 敷均50, 転圧50, _
            DT51, 到着51, 敷均51, 転圧51, _
            DT52, 到着52, 敷均52, 転圧52, _
            DT53, 到着53, 敷均53, 転圧53, _
            DT54, 到着54, 敷均54, 転圧54, _
            DT55, 到着55, 敷均55, 転圧55, _
            DT56, 到着56, 敷均56, 転圧56, _
            DT57, 到着57, 敷均57, 転圧57, _
            DT58, 到着58, 敷均58, 転圧58, _
            DT59, 到着59, 敷均59, 転圧59, _
            DT60, 到着60, 敷均60, 転圧60, _
            目標温度1, 目標温度2, 目標温度3)
        Next
        ' The arrival coordinate block begins only after every data line has been written. It
        ' reuses r from ListView1 rather than this list's own count, so the block always has
        ' exactly as many lines as the data block.
        For i = 0 To r - 1

            行 = f温度.LV到着座標.Items.Item(i).Text
            到Y1 = f温度.LV到着座標.Items.Item(i).SubItems.Item(1).Text
            到Y2 = f温度.LV到着座標.Items.Item(i).SubItems.Item(2).Text
            到Y3 = f温度.LV到着座標.Items.Item(i).SubItems.Item(3).Text
            到Y4 = f温度.LV到着座標.Items.Item(i).SubItems.Item(4).Text
            到Y5 = f温度.LV到着座標.Items.Item(i).SubItems.Item(5).Text
            到Y6 = f温度.LV到着座標.Items.Item(i).SubItems.Item(6).Text
            到Y7 = f温度.LV到着座標.Items.Item(i).SubItems.Item(7).Text
            到Y8 = f温度.LV到着座標.Items.Item(i).SubItems.Item(8).Text
            到Y9 = f温度.LV到着座標.Items.Item(i).SubItems.Item(9).Text
            到Y10 = f温度.LV到着座標.Items.Item(i).SubItems.Item(10).Text
            到Y11 = f温度.LV到着座標.Items.Item(i).SubItems.Item(11).Text
            到Y12 = f温度.LV到着座標.Items.Item(i).SubItems.Item(12).Text
            到Y13 = f温度.LV到着座標.Items.Item(i).SubItems.Item(13).Text
            到Y14 = f温度.LV到着座標.Items.Item(i).SubItems.Item(14).Text
            到Y15 = f温度.LV到着座標.Items.Item(i).SubItems.Item(15).Text
            到Y16 = f温度.LV到着座標.Items.Item(i).SubItems.Item(16).Text
            到Y17 = f温度.LV到着座標.Items.Item(i).SubItems.Item(17).Text
            到Y18 = f温度.LV到着座標.Items.Item(i).SubItems.Item(18).Text
            到Y19 = f温度.LV到着座標.Items.Item(i).SubItems.Item(19).Text
            到Y20 = f温度.LV到着座標.Items.Item(i).SubItems.Item(20).Text
            到Y21 = f温度.LV到着座標.Items.Item(i).SubItems.Item(21).Text
            到Y22 = f温度.LV到着座標.Items.Item(i).SubItems.Item(22).Text
            到Y23 = f温度.LV到着座標.Items.Item(i).SubItems.Item(23).Text
            到Y24 = f温度.LV到着座標.Items.Item(i).SubItems.Item(24).Text
            到Y25 = f温度.LV到着座標.Items.Item(i).SubItems.Item(25).Text
            到Y26 = f温度.LV到着座標.Items.Item(i).SubItems.Item(26).Text
            到Y27 = f温度.LV到着座標.Items.Item(i).SubItems.Item(27).Text
            到Y28 = f温度.LV到着座標.Items.Item(i).SubItems.Item(28).Text
            到Y29 = f温度.LV到着座標.Items.Item(i).SubItems.Item(29).Text
            到Y30 = f温度.LV到着座標.Items.Item(i).SubItems.Item(30).Text
            到Y31 = f温度.LV到着座標.Items.Item(i).SubItems.Item(31).Text
            到Y32 = f温度.LV到着座標.Items.Item(i).SubItems.Item(32).Text
            到Y33 = f温度.LV到着座標.Items.Item(i).SubItems.Item(33).Text
            到Y34 = f温度.LV到着座標.Items.Item(i).SubItems.Item(34).Text
            到Y35 = f温度.LV到着座標.Items.Item(i).SubItems.Item(35).Text
            到Y36 = f温度.LV到着座標.Items.Item(i).SubItems.Item(36).Text
            到Y37 = f温度.LV到着座標.Items.Item(i).SubItems.Item(37).Text
            到Y38 = f温度.LV到着座標.Items.Item(i).SubItems.Item(38).Text
            到Y39 = f温度.LV到着座標.Items.Item(i).SubItems.Item(39).Text
            到Y40 = f温度.LV到着座標.Items.Item(i).SubItems.Item(40).Text
            到Y41 = f温度.LV到着座標.Items.Item(i).SubItems.Item(41).Text
            到Y42 = f温度.LV到着座標.Items.Item(i).SubItems.Item(42).Text
            到Y43 = f温度.LV到着座標.Items.Item(i).SubItems.Item(43).Text
            到Y44 = f温度.LV到着座標.Items.Item(i).SubItems.Item(44).Text
            到Y45 = f温度.LV到着座標.Items.Item(i).SubItems.Item(45).Text
            到Y46 = f温度.LV到着座標.Items.Item(i).SubItems.Item(46).Text
            到Y47 = f温度.LV到着座標.Items.Item(i).SubItems.Item(47).Text
            到Y48 = f温度.LV到着座標.Items.Item(i).SubItems.Item(48).Text
            到Y49 = f温度.LV到着座標.Items.Item(i).SubItems.Item(49).Text
            到Y50 = f温度.LV到着座標.Items.Item(i).SubItems.Item(50).Text
            到Y51 = f温度.LV到着座標.Items.Item(i).SubItems.Item(51).Text
            到Y52 = f温度.LV到着座標.Items.Item(i).SubItems.Item(52).Text
            到Y53 = f温度.LV到着座標.Items.Item(i).SubItems.Item(53).Text
            到Y54 = f温度.LV到着座標.Items.Item(i).SubItems.Item(54).Text
            到Y55 = f温度.LV到着座標.Items.Item(i).SubItems.Item(55).Text
            到Y56 = f温度.LV到着座標.Items.Item(i).SubItems.Item(56).Text
            到Y57 = f温度.LV到着座標.Items.Item(i).SubItems.Item(57).Text
            到Y58 = f温度.LV到着座標.Items.Item(i).SubItems.Item(58).Text
            到Y59 = f温度.LV到着座標.Items.Item(i).SubItems.Item(59).Text
            到Y60 = f温度.LV到着座標.Items.Item(i).SubItems.Item(60).Text


            ' 61 fields per line: the row's own Text followed by the 60 Y values from subitems 1
            ' to 60. Each LV到着座標 row therefore needs 61 subitems.
            WriteLine(1, 行, 到Y1, 到Y2, 到Y3, 到Y4, 到Y5, 到Y6, 到Y7, 到Y8, 到Y9, 到Y10, _
            到Y11, 到Y12, 到Y13, 到Y14, 到Y15, 到Y16, 到Y17, 到Y18, 到Y19, 到Y20, _
            到Y21, 到Y22, 到Y23, 到Y24, 到Y25, 到Y26, 到Y27, 到Y28, 到Y29, 到Y30, _
            到Y31, 到Y32, 到Y33, 到Y34, 到Y35, 到Y36, 到Y37, 到Y38, 到Y39, 到Y40, _
            到Y41, 到Y42, 到Y43, 到Y44, 到Y45, 到Y46, 到Y47, 到Y48, 到Y49, 到Y50, _
            到Y51, 到Y52, 到Y53, 到Y54, 到Y55, 到Y56, 到Y57, 到Y58, 到Y59, 到Y60)
        Next
        ' The spreading block follows the whole arrival block and is bounded by the same r. LV敷均座標
        ' needs at least r items, and any items past r are not saved.
        For i = 0 To r - 1

            行 = f温度.LV敷均座標.Items.Item(i).Text
            敷Y1 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(1).Text
            敷Y2 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(2).Text
            敷Y3 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(3).Text
            敷Y4 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(4).Text
            敷Y5 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(5).Text
            敷Y6 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(6).Text
            敷Y7 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(7).Text
            敷Y8 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(8).Text
            敷Y9 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(9).Text
            敷Y10 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(10).Text
            敷Y11 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(11).Text
            敷Y12 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(12).Text
            敷Y13 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(13).Text
            敷Y14 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(14).Text
            敷Y15 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(15).Text
            敷Y16 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(16).Text
            敷Y17 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(17).Text
            敷Y18 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(18).Text
            敷Y19 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(19).Text
            敷Y20 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(20).Text
            敷Y21 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(21).Text
            敷Y22 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(22).Text
            敷Y23 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(23).Text
            敷Y24 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(24).Text
            敷Y25 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(25).Text
            敷Y26 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(26).Text
            敷Y27 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(27).Text
            敷Y28 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(28).Text
            敷Y29 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(29).Text
            敷Y30 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(30).Text
            敷Y31 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(31).Text
            敷Y32 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(32).Text
            敷Y33 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(33).Text
            敷Y34 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(34).Text
            敷Y35 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(35).Text
            敷Y36 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(36).Text
            敷Y37 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(37).Text
            敷Y38 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(38).Text
            敷Y39 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(39).Text
            敷Y40 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(40).Text
            敷Y41 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(41).Text
            敷Y42 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(42).Text
            敷Y43 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(43).Text
            敷Y44 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(44).Text
            敷Y45 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(45).Text
            敷Y46 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(46).Text
            敷Y47 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(47).Text
            敷Y48 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(48).Text
            敷Y49 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(49).Text
            敷Y50 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(50).Text
            敷Y51 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(51).Text
            敷Y52 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(52).Text
            敷Y53 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(53).Text
            敷Y54 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(54).Text
            敷Y55 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(55).Text
            敷Y56 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(56).Text
            敷Y57 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(57).Text
            敷Y58 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(58).Text
            敷Y59 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(59).Text
            敷Y60 = f温度.LV敷均座標.Items.Item(i).SubItems.Item(60).Text


            ' Same 61-field layout as the arrival lines: Text, then subitems 1 to 60.
            WriteLine(1, 行, 敷Y1, 敷Y2, 敷Y3, 敷Y4, 敷Y5, 敷Y6, 敷Y7, 敷Y8, 敷Y9, 敷Y10, _
            敷Y11, 敷Y12, 敷Y13, 敷Y14, 敷Y15, 敷Y16, 敷Y17, 敷Y18, 敷Y19, 敷Y20, _
            敷Y21, 敷Y22, 敷Y23, 敷Y24, 敷Y25, 敷Y26, 敷Y27, 敷Y28, 敷Y29, 敷Y30, _
            敷Y31, 敷Y32, 敷Y33, 敷Y34, 敷Y35, 敷Y36, 敷Y37, 敷Y38, 敷Y39, 敷Y40, _
            敷Y41, 敷Y42, 敷Y43, 敷Y44, 敷Y45, 敷Y46, 敷Y47, 敷Y48, 敷Y49, 敷Y50, _
            敷Y51, 敷Y52, 敷Y53, 敷Y54, 敷Y55, 敷Y56, 敷Y57, 敷Y58, 敷Y59, 敷Y60)


        Next
        ' The rolling block is the last r lines of the file and follows the same row rule as the
        ' other two coordinate blocks.
        For i = 0 To r - 1

            行 = f温度.LV転圧座標.Items.Item(i).Text
            転Y1 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(1).Text
            転Y2 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(2).Text
            転Y3 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(3).Text
            転Y4 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(4).Text
            転Y5 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(5).Text
            転Y6 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(6).Text
            転Y7 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(7).Text
            転Y8 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(8).Text
            転Y9 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(9).Text
            転Y10 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(10).Text
            転Y11 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(11).Text
            転Y12 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(12).Text
            転Y13 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(13).Text
            転Y14 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(14).Text
            転Y15 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(15).Text
            転Y16 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(16).Text
            転Y17 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(17).Text
            転Y18 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(18).Text
            転Y19 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(19).Text
            転Y20 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(20).Text
            転Y21 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(21).Text
            転Y22 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(22).Text
            転Y23 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(23).Text
            転Y24 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(24).Text
            転Y25 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(25).Text
            転Y26 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(26).Text
            転Y27 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(27).Text
            転Y28 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(28).Text
            転Y29 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(29).Text
            転Y30 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(30).Text
            転Y31 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(31).Text
            転Y32 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(32).Text
            転Y33 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(33).Text
            転Y34 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(34).Text
            転Y35 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(35).Text
            転Y36 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(36).Text
            転Y37 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(37).Text
            転Y38 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(38).Text
            転Y39 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(39).Text
            転Y40 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(40).Text
            転Y41 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(41).Text
            転Y42 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(42).Text
            転Y43 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(43).Text
            転Y44 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(44).Text
            転Y45 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(45).Text
            転Y46 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(46).Text
            転Y47 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(47).Text
            転Y48 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(48).Text
            転Y49 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(49).Text
            転Y50 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(50).Text
            転Y51 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(51).Text
            転Y52 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(52).Text
            転Y53 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(53).Text
            転Y54 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(54).Text
            転Y55 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(55).Text
            転Y56 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(56).Text
            転Y57 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(57).Text
            転Y58 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(58).Text
            転Y59 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(59).Text
            転Y60 = f温度.LV転圧座標.Items.Item(i).SubItems.Item(60).Text
            ' 61 fields per line, matching the arrival and spreading blocks, so all three
            ' coordinate blocks can be read with one layout.
            WriteLine(1, 行, 転Y1, 転Y2, 転Y3, 転Y4, 転Y5, 転Y6, 転Y7, 転Y8, 転Y9, 転Y10, _
            転Y11, 転Y12, 転Y13, 転Y14, 転Y15, 転Y16, 転Y17, 転Y18, 転Y19, 転Y20, _
            転Y21, 転Y22, 転Y23, 転Y24, 転Y25, 転Y26, 転Y27, 転Y28, 転Y29, 転Y30, _
            転Y31, 転Y32, 転Y33, 転Y34, 転Y35, 転Y36, 転Y37, 転Y38, 転Y39, 転Y40, _
            転Y41, 転Y42, 転Y43, 転Y44, 転Y45, 転Y46, 転Y47, 転Y48, 転Y49, 転Y50, _
            転Y51, 転Y52, 転Y53, 転Y54, 転Y55, 転Y56, 転Y57, 転Y58, 転Y59, 転Y60)
        Next

        ' Closing flushes the buffered output to disk and frees file number 1 for the next
        ' FileOpen(1, ...).
        FileClose(1)
        ' This line is reached only after every line has been written and the file closed, so the
        ' name shown on the screen means the save finished.
        f温度.Label11.Text = ファイル名
	End Sub
End Class
