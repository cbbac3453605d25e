' Holds the state of the main window, a Windows Forms Form. It declares private String fields for
' one record's header values, temperature targets and upper and lower limits, plus six series of
' sixty numbered values. It also declares Friend WithEvents fields for the window's menus, tool
' strips, status strip, radio buttons, and print and file dialogs. Every String field starts as
' Nothing, and every control field stays Nothing until it is assigned. All numeric-looking values
' are kept as text.
Imports System.Drawing.Printing
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dim at class level declares a Private instance field, so ファイル名 and every Dim field below can
    ''' be reached only from frmMain's own code, and each open frmMain instance has its own copy.
    ''' </summary>
    Dim ファイル名 As String
    ''' <summary>
    ''' 測点数 is a String rather than an Integer, so any use as a count needs a conversion first, and
    ''' an unset value is Nothing rather than zero.
    ''' </summary>
    Dim 測点数 As String

    ''' <summary>
    ''' 行番号 and ページ番号 are text too, and comparing them as strings puts "10" before "9", so they must
    ''' be converted before any numeric ordering or arithmetic.
    ''' </summary>
    Dim 行番号 As String
    Dim ページ番号 As String

    ''' <summary>
    ''' The three numbered 目標温度 fields are plain text; their declaration bounds nothing, so any
    ''' comparison with a limit has to parse them first.
    ''' </summary>
    Dim 目標温度1 As String
    Dim 目標温度2 As String
    Dim 目標温度3 As String

    ''' <summary>
    ''' 行 is a single String of its own, distinct from 行番号 and from the 行到着, 行敷均 and 行転圧 fields
    ''' declared with each series below.
    ''' </summary>
    Dim 行 As String

    ''' <summary>
    ''' The two 工事名 fields share part of their names with the TB工事名1 and TB工事名2 tool-strip text
    ''' boxes, but they are separate storage, so text typed into a box is not seen here unless code
    ''' copies it across.
    ''' </summary>
    Dim 工事名1 As String
    Dim 工事名2 As String
    Dim 工種 As String
    Dim 混合物 As String
    ''' <summary>
    ''' 年, 月 and 日 are three independent strings, so their types check no combination; building a
    ''' Date from them needs each part converted and validated.
    ''' </summary>
    Dim 年 As String
    Dim 月 As String
    Dim 日 As String
    Dim 請負者 As String
    Dim 測定者 As String
    ''' <summary>
    ''' Each line declares two names, each with its own As clause, so both limits are String; the
    ''' 到着, 敷均 and 転圧 prefixes of the three limit pairs match the three value series below.
    ''' </summary>
    Dim 到着上限 As String, 到着下限 As String
    Dim 敷均上限 As String, 敷均下限 As String
    Dim 転圧上限 As String, 転圧下限 As String

    ''' <summary>
    ''' In VB.NET every name in a comma list without its own As takes the type of the As that ends
    ''' the list, so all sixty fields DT1 to DT60, six lines of ten, are String and not Object.
    ''' </summary>
    Dim DT1, DT2, DT3, DT4, DT5, DT6, DT7, DT8, DT9, DT10 As String
    Dim DT11, DT12, DT13, DT14, DT15, DT16, DT17, DT18, DT19, DT20 As String
    Dim DT21, DT22, DT23, DT24, DT25, DT26, DT27, DT28, DT29, DT30 As String
    Dim DT31, DT32, DT33, DT34, DT35, DT36, DT37, DT38, DT39, DT40 As String
    Dim DT41, DT42, DT43, DT44, DT45, DT46, DT47, DT48, DT49, DT50 As String
    Dim DT51, DT52, DT53, DT54, DT55, DT56, DT57, DT58, DT59, DT60 As String

    ''' <summary>
    ''' 行到着 is one extra field declared with the 到着 series and is not counted among its sixty
    ''' numbered members.
    ''' </summary>
    Dim 行到着 As String
    ''' <summary>
    ''' 到着1 to 到着60 are sixty separate fields rather than an array, so no loop can index them; code
    ''' that reads the n-th value must name it, and changing the count of sixty means editing
    ''' declarations in every series.
    ''' </summary>
    Dim 到着1 As String '到着①
    Dim 到着2 As String '到着②
    Dim 到着3 As String '到着③
    Dim 到着4 As String '到着④
    Dim 到着5 As String '到着⑤
    Dim 到着6 As String '到着⑥
    Dim 到着7 As String '到着⑦
    Dim 到着8 As String '到着⑧
    Dim 到着9 As String '到着⑨
    Dim 到着10 As String '到着⑩
    Dim 到着11 As String '到着⑪
    Dim 到着12 As String '到着⑫
    Dim 到着13 As String '到着⑬
    Dim 到着14 As String '到着⑭
    Dim 到着15 As String '到着⑮
    Dim 到着16 As String '到着⑯
    Dim 到着17 As String '到着⑰
    Dim 到着18 As String '到着⑱
    Dim 到着19 As String '到着⑲
    Dim 到着20 As String '到着⑳
    Dim 到着21 As String '到着21
    Dim 到着22 As String '到着22
    Dim 到着23 As String '到着23
    Dim 到着24 As String '到着24
    Dim 到着25 As String '到着25
    Dim 到着26 As String '到着26
    Dim 到着27 As String '到着27
    Dim 到着28 As String '到着28
    Dim 到着29 As String '到着29
    Dim 到着30 As String '到着30
    Dim 到着31 As String '到着31
    Dim 到着32 As String '到着32
    Dim 到着33 As String '到着33
    Dim 到着34 As String '到着34
    Dim 到着35 As String '到着35
    Dim 到着36 As String '到着36
    Dim 到着37 As String '到着37
    Dim 到着38 As String '到着38
    Dim 到着39 As String '到着39
    Dim 到着40 As String '到着40
    Dim 到着41 As String '到着41
    Dim 到着42 As String '到着42
    Dim 到着43 As String '到着43
    Dim 到着44 As String '到着44
    Dim 到着45 As String '到着45
    Dim 到着46 As String '到着46
    Dim 到着47 As String '到着47
    Dim 到着48 As String '到着48
    Dim 到着49 As String '到着49
    Dim 到着50 As String '到着50
    Dim 到着51 As String '到着51
    Dim 到着52 As String '到着52
    Dim 到着53 As String '到着53
    Dim 到着54 As String '到着54
    Dim 到着55 As String '到着55
    Dim 到着56 As String '到着56
    Dim 到着57 As String '到着57
    Dim 到着58 As String '到着58
    Dim 到着59 As String '到着59
    Dim 到着60 As String '到着60

    ''' <summary>
    ''' 行敷均 and 敷均1 to 敷均60 mirror the 到着 block one for one, with the same count and the same String
    ''' type, so an index n that exists in one series exists in the other.
    ''' </summary>
    Dim 行敷均 As String
    Dim 敷均1 As String '敷均1
    Dim 敷均2 As String '敷均2
    Dim 敷均3 As String '敷均3
    Dim 敷均4 As String '敷均4
    Dim 敷均5 As String '敷均5
    Dim 敷均6 As String '敷均6
    Dim 敷均7 As String '敷均7
    Dim 敷均8 As String '敷均8
    Dim 敷均9 As String '敷均9
    Dim 敷均10 As String '敷均10
    Dim 敷均11 As String '敷均11
    Dim 敷均12 As String '敷均12
    Dim 敷均13 As String '敷均13
    Dim 敷均14 As String '敷均14
    Dim 敷均15 As String '敷均15
    Dim 敷均16 As String '敷均16
    Dim 敷均17 As String '敷均17
    Dim 敷均18 As String '敷均18
    Dim 敷均19 As String '敷均19
    Dim 敷均20 As String '敷均20
    Dim 敷均21 As String '敷均21
    Dim 敷均22 As String '敷均22
    Dim 敷均23 As String '敷均23
    Dim 敷均24 As String '敷均24
    Dim 敷均25 As String '敷均25
    Dim 敷均26 As String '敷均26
    Dim 敷均27 As String '敷均27
    Dim 敷均28 As String '敷均28
    Dim 敷均29 As String '敷均29
    Dim 敷均30 As String '敷均30
    Dim 敷均31 As String '敷均31
    Dim 敷均32 As String '敷均32
    Dim 敷均33 As String '敷均33
    Dim 敷均34 As String '敷均34
    Dim 敷均35 As String '敷均35
    Dim 敷均36 As String '敷均36
    Dim 敷均37 As String '敷均37
    Dim 敷均38 As String '敷均38
    Dim 敷均39 As String '敷均39
    Dim 敷均40 As String '敷均40
    Dim 敷均41 As String '敷均41
    Dim 敷均42 As String '敷均42
    Dim 敷均43 As String '敷均43
    Dim 敷均44 As String '敷均44
    Dim 敷均45 As String '敷均45
    Dim 敷均46 As String '敷均46
    Dim 敷均47 As String '敷均47
    Dim 敷均48 As String '敷均48
    Dim 敷均49 As String '敷均49
    Dim 敷均50 As String '敷均50
    Dim 敷均51 As String '敷均51
    Dim 敷均52 As String '敷均52
    Dim 敷均53 As String '敷均53
    Dim 敷均54 As String '敷均54
    Dim 敷均55 As String '敷均55
    Dim 敷均56 As String '敷均56
    Dim 敷均57 As String '敷均57
    Dim 敷均58 As String '敷均58
    Dim 敷均59 As String '敷均59
    Dim 敷均60 As String '敷均60

    ''' <summary>
    ''' 行転圧 and 転圧1 to 転圧60 repeat the same shape a third time, so a value taken by number from any
    ''' of the three series always has a partner with the same number in the other two.
    ''' </summary>
    Dim 行転圧 As String
    Dim 転圧1 As String '転圧1
    Dim 転圧2 As String '転圧2
    Dim 転圧3 As String '転圧3
    Dim 転圧4 As String '転圧4
    Dim 転圧5 As String '転圧5
    Dim 転圧6 As String '転圧6
    Dim 転圧7 As String '転圧7
    Dim 転圧8 As String '転圧8
    Dim 転圧9 As String '転圧9
    Dim 転圧10 As String '転圧10
    Dim 転圧11 As String '転圧11
    Dim 転圧12 As String '転圧12
    Dim 転圧13 As String '転圧13
    Dim 転圧14 As String '転圧14
    Dim 転圧15 As String '転圧15
    Dim 転圧16 As String '転圧16
    Dim 転圧17 As String '転圧17
    Dim 転圧18 As String '転圧18
    Dim 転圧19 As String '転圧19
    Dim 転圧20 As String '転圧20
    Dim 転圧21 As String '転圧21
    Dim 転圧22 As String '転圧22
    Dim 転圧23 As String '転圧23
    Dim 転圧24 As String '転圧24
    Dim 転圧25 As String '転圧25
    Dim 転圧26 As String '転圧26
    Dim 転圧27 As String '転圧27
    Dim 転圧28 As String '転圧28
    Dim 転圧29 As String '転圧29
    Dim 転圧30 As String '転圧30
    Dim 転圧31 As String '転圧31
    Dim 転圧32 As String '転圧32
    Dim 転圧33 As String '転圧33
    Dim 転圧34 As String '転圧34
    Dim 転圧35 As String '転圧35
    Dim 転圧36 As String '転圧36
    Dim 転圧37 As String '転圧37
    Dim 転圧38 As String '転圧38
    Dim 転圧39 As String '転圧39
    Dim 転圧40 As String '転圧40
    Dim 転圧41 As String '転圧41
    Dim 転圧42 As String '転圧42
    Dim 転圧43 As String '転圧43
    Dim 転圧44 As String '転圧44
    Dim 転圧45 As String '転圧45
    Dim 転圧46 As String '転圧46
    Dim 転圧47 As String '転圧47
    Dim 転圧48 As String '転圧48
    Dim 転圧49 As String '転圧49
    Dim 転圧50 As String '転圧50
    Dim 転圧51 As String '転圧51
    Dim 転圧52 As String '転圧52
    Dim 転圧53 As String '転圧53
    Dim 転圧54 As String '転圧54
    Dim 転圧55 As String '転圧55
    Dim 転圧56 As String '転圧56
    Dim 転圧57 As String '転圧57
    Dim 転圧58 As String '転圧58
    Dim 転圧59 As String '転圧59
    Dim 転圧60 As String '転圧60

    ''' <summary>
    ''' 到Y1 to 到Y60 form a fourth set of sixty; like the other series they are text, so any
    ''' arithmetic on them needs a conversion, and an unassigned one is Nothing.
    ''' </summary>
    Dim 到Y1 As String
    Dim 到Y2 As String
    Dim 到Y3 As String
    Dim 到Y4 As String
    Dim 到Y5 As String
    Dim 到Y6 As String
    Dim 到Y7 As String
    Dim 到Y8 As String
    Dim 到Y9 As String
    Dim 到Y10 As String
    Dim 到Y11 As String
    Dim 到Y12 As String
    Dim 到Y13 As String
    Dim 到Y14 As String
    Dim 到Y15 As String
    Dim 到Y16 As String
    Dim 到Y17 As String
    Dim 到Y18 As String
    Dim 到Y19 As String
    Dim 到Y20 As String
    Dim 到Y21 As String
    Dim 到Y22 As String
    Dim 到Y23 As String
    Dim 到Y24 As String
    Dim 到Y25 As String
    Dim 到Y26 As String
    Dim 到Y27 As String
    Dim 到Y28 As String
    Dim 到Y29 As String
    Dim 到Y30 As String
    Dim 到Y31 As String
    Dim 到Y32 As String
    Dim 到Y33 As String
    Dim 到Y34 As String
    Dim 到Y35 As String
    Dim 到Y36 As String
    Dim 到Y37 As String
    Dim 到Y38 As String
    Dim 到Y39 As String
    Dim 到Y40 As String
    Dim 到Y41 As String
    Dim 到Y42 As String
    Dim 到Y43 As String
    Dim 到Y44 As String
    Dim 到Y45 As String
    Dim 到Y46 As String
    Dim 到Y47 As String
    Dim 到Y48 As String
    Dim 到Y49 As String
    Dim 到Y50 As String
    Dim 到Y51 As String
    Dim 到Y52 As String
    Dim 到Y53 As String
    Dim 到Y54 As String
    Dim 到Y55 As String
    Dim 到Y56 As String
    Dim 到Y57 As String
    Dim 到Y58 As String
    Dim 到Y59 As String
    Dim 到Y60 As String

    ''' <summary>
    ''' 敷Y1 to 敷Y60 give the 敷 prefix the same sixty slots as 到Y, keeping the numbering aligned
    ''' across the Y series.
    ''' </summary>
    Dim 敷Y1 As String
    Dim 敷Y2 As String
    Dim 敷Y3 As String
    Dim 敷Y4 As String
    Dim 敷Y5 As String
    Dim 敷Y6 As String
    Dim 敷Y7 As String
    Dim 敷Y8 As String
    Dim 敷Y9 As String
    Dim 敷Y10 As String
    Dim 敷Y11 As String
    Dim 敷Y12 As String
    Dim 敷Y13 As String
    Dim 敷Y14 As String
    Dim 敷Y15 As String
    Dim 敷Y16 As String
    Dim 敷Y17 As String
    Dim 敷Y18 As String
    Dim 敷Y19 As String
    Dim 敷Y20 As String
    Dim 敷Y21 As String
    Dim 敷Y22 As String
    Dim 敷Y23 As String
    Dim 敷Y24 As String
    Dim 敷Y25 As String
    Dim 敷Y26 As String
    Dim 敷Y27 As String
    Dim 敷Y28 As String
    Dim 敷Y29 As String
    Dim 敷Y30 As String
    Dim 敷Y31 As String
    Dim 敷Y32 As String
    Dim 敷Y33 As String
    Dim 敷Y34 As String
    Dim 敷Y35 As String
    Dim 敷Y36 As String
    Dim 敷Y37 As String
    Dim 敷Y38 As String
    Dim 敷Y39 As String
    Dim 敷Y40 As String
    Dim 敷Y41 As String
    Dim 敷Y42 As String
    Dim 敷Y43 As String
    Dim 敷Y44 As String
    Dim 敷Y45 As String
    Dim 敷Y46 As String
    Dim 敷Y47 As String
    Dim 敷Y48 As String
    Dim 敷Y49 As String
    Dim 敷Y50 As String
    Dim 敷Y51 As String
    Dim 敷Y52 As String
    Dim 敷Y53 As String
    Dim 敷Y54 As String
    Dim 敷Y55 As String
    Dim 敷Y56 As String
    Dim 敷Y57 As String
    Dim 敷Y58 As String
    Dim 敷Y59 As String
    Dim 敷Y60 As String

    ''' <summary>
    ''' 転Y1 to 転Y59 continue here, and 転Y60 is declared further down among the control fields; field
    ''' order inside a class changes neither its type nor its access.
    ''' </summary>
    Dim 転Y1 As String
    Dim 転Y2 As String
    Dim 転Y3 As String
    Dim 転Y4 As String
    Dim 転Y5 As String
    Dim 転Y6 As String
    Dim 転Y7 As String
    Dim 転Y8 As String
    Dim 転Y9 As String
    Dim 転Y10 As String
    Dim 転Y11 As String
    Dim 転Y12 As String
    Dim 転Y13 As String
    Dim 転Y14 As String
    Dim 転Y15 As String
    Dim 転Y16 As String
    Dim 転Y17 As String
    Dim 転Y18 As String
    Dim 転Y19 As String
    Dim 転Y20 As String
    Dim 転Y21 As String
    Dim 転Y22 As String
    Dim 転Y23 As String
    Dim 転Y24 As String
    Dim 転Y25 As String
    Dim 転Y26 As String
    Dim 転Y27 As String
    Dim 転Y28 As String
    Dim 転Y29 As String
    Dim 転Y30 As String
    Dim 転Y31 As String
    Dim 転Y32 As String
    Dim 転Y33 As String
    Dim 転Y34 As String
    Dim 転Y35 As String
    Dim 転Y36 As String
    Dim 転Y37 As String
    Dim 転Y38 As String
    Dim 転Y39 As String
    Dim 転Y40 As String
    Dim 転Y41 As String
    Dim 転Y42 As String
    Dim 転Y43 As String
    Dim 転Y44 As String
    Dim 転Y45 As String
    Dim 転Y46 As String
    Dim 転Y47 As String
    Dim 転Y48 As String
    Dim 転Y49 As String
    Dim 転Y50 As String
    Dim 転Y51 As String
    Dim 転Y52 As String
    Dim 転Y53 As String
    Dim 転Y54 As String
    Dim 転Y55 As String
    Dim 転Y56 As String
    Dim 転Y57 As String
    Dim 転Y58 As String
    Dim 転Y59 As String
    ''' <summary>
    ''' From here most fields are Friend WithEvents: Friend lets other code in the same assembly
    ''' reach them, and WithEvents attaches any handler bound by a Handles clause when the field is
    ''' assigned and moves it when the field is reassigned.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' Each ToolStripMenuItem raises Click when chosen, so the action behind a menu entry lives in
    ''' whichever handler names that field in its Handles clause.
    ''' </summary>
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新規作成1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ファイルを開く1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 閉じる1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 上書保存1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 名前保存1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 終了1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 印刷Menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 印刷1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 印刷プレビュー1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ページ設定1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents データ入力Menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 管理図表示Menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 表示Menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ウインドウMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ライセンス認証Menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents データ入力1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 管理図11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 管理図21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 管理図31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツールバー1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ステータスﾊﾞｰ1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 重ね表示1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 上下表示1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 左右表示1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプファイル1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents パスワードの確認1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バージョン1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ライセンス期限1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 操作説明1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents サポート1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripButton raises Click just as a menu item does, so a single handler can list both a
    ''' TSB button and a menu item in one Handles clause.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSB新規 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSB開く As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSB保存 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSB印刷 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBビュー As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBページ設定 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSB入力 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSBバージョン As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBヘルプ As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' StatusStrip1 hosts three ToolStripStatusLabel fields whose Text property is what the strip
    ''' displays.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TSL申請書 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' TB番号1 is a ToolStripTextBox, so its Text is whatever the user typed and must be parsed and
    ''' range-checked before use as a number with the TB前へ1, TB次へ1 and related buttons on this
    ''' strip.
    ''' </summary>
    Friend WithEvents Toolbar図番1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TB最前へ1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TB前へ1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TB番号1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents TB工事名1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents TB工事名2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents L図面数1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TB次へ1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TB最終へ1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' With the default AutoCheck, a RadioButton clears the other radio buttons in the same
    ''' container when it is checked, and CheckedChanged fires both for the button turned on and for
    ''' the one turned off.
    ''' </summary>
    Friend WithEvents GBox管理図 As System.Windows.Forms.GroupBox
    Friend WithEvents Radio管理図3 As System.Windows.Forms.RadioButton
    Friend WithEvents Radio管理図2 As System.Windows.Forms.RadioButton
    Friend WithEvents Radio管理図1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' 転Y60 completes the 転Y series, giving it sixty members like 到Y and 敷Y.
    ''' </summary>
    Dim 転Y60 As String
    ''' <summary>
    ''' components is Private and declared without WithEvents, so no Handles clause can bind to it,
    ''' unlike the Friend WithEvents fields around it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' PrintDocument1 raises PrintPage once per page when printing or previewing; a handler sets
    ''' HasMorePages to True to get another call, and leaving it False ends the job after the
    ''' current page.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' PageSetupDialog1 edits the page settings of the document set in its Document property, which
    ''' must be set before ShowDialog is called.
    ''' </summary>
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    ''' <summary>
    ''' OpenFileDialog1 and SaveFileDialog1 return DialogResult.OK only when the user confirms a
    ''' file, and only then does FileName hold the chosen full path.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' PrintPreviewDialog1 draws its preview by running the PrintPage events of the document set in
    ''' its Document property, so preview and print share one drawing path.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    ''' <summary>
    ''' ImageList1 serves images by index or key, and every image in it is scaled to the list's
    ''' single ImageSize.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' HelpProvider1 shows help on F1 only for controls given a help string, keyword or
    ''' HelpNamespace through its Set methods.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

End Class
