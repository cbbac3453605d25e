Partial Public Class frm温度データ入力
    Inherits System.Windows.Forms.Form

    '**** ListView1は図面データエリアです。
    Dim n As Integer

    ''' <summary>
    ''' Load mirrors the open temperature sheet. It copies every row of its ListView1, selects
    ''' the drawing named in LV基本 row 0, and shows the chart option and counts. LV基本 must hold at
    ''' least one row with columns 1 to 3, or the reads below throw.
    ''' </summary>
    Private Sub frm温度データ入力_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' n is read once, before copying. Rows added to the source list after this point are not
        ' copied, and the field keeps the copied row count after Load returns.
        n = f温度.ListView1.Items.Count          '既存温度データ入力フォームのリストビュー行数
        ' Column 2 holds the 1-based drawing number. CInt throws InvalidCastException on empty or
        ' non-numeric text. The value must also lie between 1 and n, or the selection further down
        ' throws.
        Dim ListView行 As Integer = CInt(f温度.LV基本.Items(0).SubItems(2).Text)             '図面No
        ' NewItem holds the row most recently appended to this form's ListView1, so each
        ' SubItems.Add in the loop extends that row. Panel1_MouseDown builds a new instance of
        ' this form for each right click, so rows copied by an earlier opening never pile up here.
        ' Only ListView1 is mirrored; the three coordinate lists stay on f温度, and the key-press
        ' handlers write them there directly.
        Dim NewItem As ListViewItem
        ' With n = 0 the loop body never runs, so ListView1 has no row for the selection below and
        ' it throws.
        For i As Integer = 0 To n - 1
            ' A new item's SubItems(0) holds the text passed to Items.Add, and each Add below
            ' appends in order. So every copied row has 259 columns with the same indices as its
            ' source: source column 30 lands at column 30, source column 258 at column 258.
            NewItem = Me.ListView1.Items.Add(f温度.ListView1.Items(i).Text)
            ' Only the Text of each source column is copied; colors, fonts and Tag of the source
            ' subitems are not carried over.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(1).Text)
            ' Copying row i to row i keeps the two lists in step. The key-press handlers write
            ' both the selected row here and row CInt(TB番号.Text) - 1 of f温度.ListView1. Load sets
            ' TB番号 to the drawing number of the row it selects, so both writes land on the same
            ' record.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(2).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(3).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(4).Text)

            ' Columns 5 to 9 close the range 1 to 9 that TB新規追加2 copies from the selected record
            ' when it appends, so whatever text is copied here is what a later append repeats.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(5).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(6).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(7).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(8).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(9).Text)

            ' Columns 10 to 15 extend that range to 1 to 15, the part TB新規追加3 copies. 新規追加 leaves
            ' every column from 16 to 255 blank in an appended record, whichever button called it.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(10).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(11).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(12).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(13).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(14).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(15).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(16).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(17).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(18).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(19).Text)

            ' The copy treats every column alike and keeps each one at its source index. The
            ' key-press handlers can therefore use the same column formulas on this form's
            ' selected row and on f温度's row.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(20).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(21).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(22).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(23).Text)
            ' With Pn = 1 (M = 0), column 24 receives Lbl3's text from the point 3 handlers. That
            ' text is the coordinate column index 3, or blank when all three of point 3's boxes
            ' are empty.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(24).Text)

            ' Columns 25, 26 and 27 hold point 3's arrival, spreading and compaction text when Pn
            ' is 1. The handlers store the box text as typed, not the converted coordinate.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(25).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(26).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(27).Text)
            ' Column 28 starts point 4's group of four when Pn is 1. It holds marker 4, and
            ' columns 29 to 31 hold the three readings.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(28).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(29).Text)

            '4/8  3枚2行目
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(30).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(31).Text)
            ' Column 32 is point 5's marker when Pn is 1. It holds the text 5 once any of its
            ' boxes has a valid reading.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(32).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(33).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(34).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(35).Text)
            ' Column 36 is point 6's marker when Pn is 1, and column 37 holds its arrival reading.
            ' Each point group is four columns wide, so point 6 spans 36 to 39.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(36).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(37).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(38).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(39).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(40).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(41).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(42).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(43).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(44).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(45).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(46).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(47).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(48).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(49).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(50).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(51).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(52).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(53).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(54).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(55).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(56).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(57).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(58).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(59).Text)

            '4/8 3枚3行目
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(60).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(61).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(62).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(63).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(64).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(65).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(66).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(67).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(68).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(69).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(70).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(71).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(72).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(73).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(74).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(75).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(76).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(77).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(78).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(79).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(80).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(81).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(82).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(83).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(84).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(85).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(86).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(87).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(88).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(89).Text)

            '4/8   3枚別4枚目
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(90).Text)
            ' The dated group markers fall at columns 30, 60, 90 and 120, then at 145, 170 and
            ' 195. They are comments only, so the groups behave exactly like the unmarked lines.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(91).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(92).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(93).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(94).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(95).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(96).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(97).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(98).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(99).Text)

            ' With Pn = 2 the handlers add M = 80. Point 3's group moves from 24 to 27 up to 104
            ' to 107, and the Pn = 1 columns are left untouched.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(100).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(101).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(102).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(103).Text)
            ' Column 104 is point 3's marker when Pn is 2. It holds 3 + H = 23, the coordinate
            ' column the handler also wrote in the coordinate lists.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(104).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(105).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(106).Text)
            ' Column 108 is point 4's marker when Pn is 2, and its value is 24 (4 + 20).
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(107).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(108).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(109).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(110).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(111).Text)
            ' Column 112 is point 5's marker when Pn is 2, and its value is 25 (5 + 20).
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(112).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(113).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(114).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(115).Text)
            ' Column 116 is point 6's marker when Pn is 2, and column 117 is its arrival reading.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(116).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(117).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(118).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(119).Text)

            '4/8   3枚別5枚目
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(120).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(121).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(122).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(123).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(124).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(125).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(126).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(127).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(128).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(129).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(130).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(131).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(132).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(133).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(134).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(135).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(136).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(137).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(138).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(139).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(140).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(141).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(142).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(143).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(144).Text)

            '4/8 3枚別6枚目
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(145).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(146).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(147).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(148).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(149).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(150).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(151).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(152).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(153).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(154).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(155).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(156).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(157).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(158).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(159).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(160).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(161).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(162).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(163).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(164).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(165).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(166).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(167).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(168).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(169).Text)

            ' 4/8
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(170).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(171).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(172).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(173).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(174).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(175).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(176).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(177).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(178).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(179).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(180).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(181).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(182).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(183).Text)
            ' With Pn = 3, M = 160, so column 184 is point 3's marker and holds 3 + 40 = 43.
            ' Columns 185 to 187 hold its three readings.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(184).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(185).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(186).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(187).Text)
            ' Column 188 is point 4's marker when Pn is 3, and its value is 44.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(188).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(189).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(190).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(191).Text)
            ' Column 192 is point 5's marker when Pn is 3, and its value is 45.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(192).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(193).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(194).Text)

            '4/8   3枚別
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(195).Text)
            ' Column 196 is point 6's marker when Pn is 3, and column 197 holds its arrival
            ' reading. At Pn = 3 point 6's group runs from 196 to 199, still below the caption
            ' columns.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(196).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(197).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(198).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(199).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(200).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(201).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(202).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(203).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(204).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(205).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(206).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(207).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(208).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(209).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(210).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(211).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(212).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(213).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(214).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(215).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(216).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(217).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(218).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(219).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(220).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(221).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(222).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(223).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(224).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(225).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(226).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(227).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(228).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(229).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(230).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(231).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(232).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(233).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(234).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(235).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(236).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(237).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(238).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(239).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(240).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(241).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(242).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(243).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(244).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(245).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(246).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(247).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(248).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(249).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(250).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(251).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(252).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(253).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(254).Text)

            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(255).Text)
            ' Columns 256 to 258 hold the three temperature captions. 新規追加 writes them into a
            ' blank record and copies them from the source record whatever the value of 最終列, so
            ' each record carries its own captions.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(256).Text)
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(257).Text)
            ' Column 258 is the last one copied, so any source columns beyond it are dropped. A
            ' source row with fewer than 259 columns throws ArgumentOutOfRangeException partway
            ' through, leaving a partly built row in ListView1.
            NewItem.SubItems.Add(f温度.ListView1.Items(i).SubItems(258).Text)
        Next i

        ' The index is ListView行 - 1 because the drawing number is 1-based: drawing 3 selects row
        ' index 2. Rows above are appended, not inserted, so this matches the copied row only when
        ' ListView1 held no rows before Load.
        ListView1.Items(ListView行 - 1).Selected = True    '   既存温度データ入力の図面No
        ' Setting Selected does not raise Click, so the handler is called directly. The row is
        ' selected first so the call runs with that row already selected.
        ListView1_Click(ListView1, New System.EventArgs())
        ' This is an exact string comparison, so text such as " 1" or "01" does not match either
        ' branch and falls through to option 3.
        If f温度.LV基本.Items(0).SubItems(3).Text = "1" Then
            ' For "1" the key-press handlers, which read this same cell as Pn, compute H = 0 and M
            ' = 0. Point 3 then writes record columns 24 to 27 and coordinate column 3.
            RB管理図1.Checked = True                                         '　Noの時、管理図番号も
            ' The other two buttons are cleared explicitly in every branch, so exactly one option
            ' ends up checked whether or not the buttons share a container.
            RB管理図2.Checked = False
            RB管理図3.Checked = False
        ElseIf f温度.LV基本.Items(0).SubItems(3).Text = "2" Then
            ' For "2" the handlers compute H = 20 and M = 80. Entries then land in record columns
            ' from 104 upward and in coordinate columns from 23 upward.
            RB管理図1.Checked = False
            RB管理図2.Checked = True
            RB管理図3.Checked = False
        Else
            ' This branch takes any text other than "1" or "2", including "3" and empty text.
            RB管理図1.Checked = False
            RB管理図2.Checked = False
            ' For "3" the handlers compute H = 40 and M = 160. Point 3's marker then goes to
            ' record column 184, and its coordinate goes to column 43 of each coordinate list.
            RB管理図3.Checked = True
        End If
        ' The Integer is converted to text implicitly, so drawing 3 shows "3", while the selected
        ' row above is index 2.
        Me.TB番号.Text = ListView行                                       '     TB番号はlistviewtextで設定
        ' The count is copied as text and not checked against n, so it can differ from the number
        ' of rows in ListView1.
        Me.L図面数.Text = f温度.LV基本.Items(0).SubItems(1).Text         '     図面数はlistviewtextで設定


        ' These run last, after the copy and selection, so an exception anywhere above leaves the
        ' main window's toggle and chart panel as they were.
        fMain.Toolbar図番1.Visible = False           ' 図面メニューのトグルボタンを不可視にする
        ' Panel1_MouseDown shows this form with ShowDialog and disposes it afterwards, so these
        ' changes to the main window stay in place after the dialog closes.
        fMain.GBox管理図.Visible = False
    End Sub

End Class
