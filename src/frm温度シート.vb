' Declares the designer-side fields of a Windows Forms window: a tooltip, a panel, a label and a
' ListView with a large set of column headers, plus a private set of pens and fonts. The
' constructor first runs InitializeComponent, which builds the controls behind these fields. It
' then creates every pen and font once, so each instance of the form has its own copies for its
' drawing code to share instead of building new GDI+ objects on each paint. Until the constructor
' finishes, all of these pen and font fields are Nothing, so drawing code that runs earlier would
' hit a null reference.
Partial Public Class frm温度シート
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets a method in this class attach with a Handles clause to a control's events.
    ''' If one of these fields is assigned a different control, those handlers move to the new
    ''' object.
    ''' </summary>
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label11 As Label
    ''' <summary>
    ''' Holds the column headers declared below. Their captions, widths and places in the Columns
    ''' collection are set when the controls are built, not by anything in this declaration list.
    ''' </summary>
    Friend WithEvents ListView1 As ListView
    ''' <summary>
    ''' The order of these declarations does not set the column order. A ListView shows its columns
    ''' in the order they sit in its Columns collection.
    ''' </summary>
    Friend WithEvents ColumnHeader1 As ColumnHeader
    ''' <summary>
    ''' The numbers in these header names skip values and do not match the column's index. To find
    ''' which header is which column, look it up in ListView1.Columns rather than trusting the
    ''' suffix.
    ''' </summary>
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader15 As ColumnHeader
    Friend WithEvents ColumnHeader16 As ColumnHeader
    Friend WithEvents ColumnHeader17 As ColumnHeader
    Friend WithEvents ColumnHeader18 As ColumnHeader
    Friend WithEvents ColumnHeader20 As ColumnHeader
    Friend WithEvents ColumnHeader21 As ColumnHeader
    Friend WithEvents ColumnHeader22 As ColumnHeader
    Friend WithEvents ColumnHeader24 As ColumnHeader
    Friend WithEvents ColumnHeader25 As ColumnHeader
    Friend WithEvents ColumnHeader26 As ColumnHeader
    Friend WithEvents ColumnHeader28 As ColumnHeader
    Friend WithEvents ColumnHeader29 As ColumnHeader
    Friend WithEvents ColumnHeader30 As ColumnHeader
    Friend WithEvents ColumnHeader32 As ColumnHeader
    Friend WithEvents ColumnHeader33 As ColumnHeader
    Friend WithEvents ColumnHeader34 As ColumnHeader
    Friend WithEvents ColumnHeader36 As ColumnHeader
    Friend WithEvents ColumnHeader37 As ColumnHeader
    Friend WithEvents ColumnHeader38 As ColumnHeader
    Friend WithEvents ColumnHeader40 As ColumnHeader
    Friend WithEvents ColumnHeader41 As ColumnHeader
    Friend WithEvents ColumnHeader42 As ColumnHeader
    Friend WithEvents ColumnHeader44 As ColumnHeader
    Friend WithEvents ColumnHeader45 As ColumnHeader
    Friend WithEvents ColumnHeader46 As ColumnHeader
    Friend WithEvents ColumnHeader48 As ColumnHeader
    Friend WithEvents ColumnHeader49 As ColumnHeader
    Friend WithEvents ColumnHeader50 As ColumnHeader
    Friend WithEvents ColumnHeader52 As ColumnHeader
    Friend WithEvents ColumnHeader53 As ColumnHeader
    Friend WithEvents ColumnHeader54 As ColumnHeader
    Friend WithEvents ColumnHeader56 As ColumnHeader
    Friend WithEvents ColumnHeader57 As ColumnHeader
    Friend WithEvents ColumnHeader58 As ColumnHeader
    Friend WithEvents ColumnHeader60 As ColumnHeader
    Friend WithEvents ColumnHeader61 As ColumnHeader
    Friend WithEvents ColumnHeader62 As ColumnHeader
    Friend WithEvents ColumnHeader64 As ColumnHeader
    Friend WithEvents ColumnHeader65 As ColumnHeader
    Friend WithEvents ColumnHeader66 As ColumnHeader
    Friend WithEvents ColumnHeader68 As ColumnHeader
    Friend WithEvents ColumnHeader69 As ColumnHeader
    Friend WithEvents ColumnHeader70 As ColumnHeader
    Friend WithEvents ColumnHeader72 As ColumnHeader
    Friend WithEvents ColumnHeader73 As ColumnHeader
    Friend WithEvents ColumnHeader74 As ColumnHeader
    Friend WithEvents ColumnHeader76 As ColumnHeader
    Friend WithEvents ColumnHeader77 As ColumnHeader
    Friend WithEvents ColumnHeader78 As ColumnHeader
    Friend WithEvents ColumnHeader80 As ColumnHeader
    Friend WithEvents ColumnHeader81 As ColumnHeader
    Friend WithEvents ColumnHeader82 As ColumnHeader
    Friend WithEvents ColumnHeader84 As ColumnHeader
    Friend WithEvents ColumnHeader85 As ColumnHeader
    Friend WithEvents ColumnHeader86 As ColumnHeader
    Friend WithEvents ColumnHeader88 As ColumnHeader
    Friend WithEvents ColumnHeader89 As ColumnHeader
    Friend WithEvents ColumnHeader90 As ColumnHeader
    Friend WithEvents ColumnHeader92 As ColumnHeader
    Friend WithEvents ColumnHeader93 As ColumnHeader
    Friend WithEvents ColumnHeader94 As ColumnHeader
    Friend WithEvents ColumnHeader96 As ColumnHeader
    Friend WithEvents ColumnHeader97 As ColumnHeader
    Friend WithEvents ColumnHeader98 As ColumnHeader
    ''' <summary>
    ''' This run of headers (19, 23, 27 and on by fours) comes after 98 in the declaration list.
    ''' That has no effect on where they appear, because field order in a class does not change the
    ''' Columns collection.
    ''' </summary>
    Friend WithEvents ColumnHeader19 As ColumnHeader
    Friend WithEvents ColumnHeader23 As ColumnHeader
    Friend WithEvents ColumnHeader27 As ColumnHeader
    Friend WithEvents ColumnHeader31 As ColumnHeader
    Friend WithEvents ColumnHeader35 As ColumnHeader
    Friend WithEvents ColumnHeader39 As ColumnHeader
    Friend WithEvents ColumnHeader43 As ColumnHeader
    Friend WithEvents ColumnHeader47 As ColumnHeader
    Friend WithEvents ColumnHeader51 As ColumnHeader
    Friend WithEvents ColumnHeader55 As ColumnHeader
    Friend WithEvents ColumnHeader59 As ColumnHeader
    Friend WithEvents ColumnHeader63 As ColumnHeader
    Friend WithEvents ColumnHeader67 As ColumnHeader
    Friend WithEvents ColumnHeader71 As ColumnHeader
    Friend WithEvents ColumnHeader75 As ColumnHeader
    Friend WithEvents ColumnHeader79 As ColumnHeader
    Friend WithEvents ColumnHeader83 As ColumnHeader
    Friend WithEvents ColumnHeader87 As ColumnHeader
    Friend WithEvents ColumnHeader91 As ColumnHeader
    Friend WithEvents ColumnHeader95 As ColumnHeader
    Friend WithEvents ColumnHeader99 As ColumnHeader
    ''' <summary>
    ''' From 100 onward the header names run in unbroken sequence. A column added or removed here
    ''' must also be added to or removed from the Columns collection, or the header will not be
    ''' shown.
    ''' </summary>
    Friend WithEvents ColumnHeader100 As ColumnHeader
    Friend WithEvents ColumnHeader101 As ColumnHeader
    Friend WithEvents ColumnHeader102 As ColumnHeader
    Friend WithEvents ColumnHeader103 As ColumnHeader
    Friend WithEvents ColumnHeader104 As ColumnHeader
    Friend WithEvents ColumnHeader105 As ColumnHeader
    Friend WithEvents ColumnHeader106 As ColumnHeader
    Friend WithEvents ColumnHeader107 As ColumnHeader
    Friend WithEvents ColumnHeader108 As ColumnHeader
    Friend WithEvents ColumnHeader109 As ColumnHeader
    Friend WithEvents ColumnHeader110 As ColumnHeader
    Friend WithEvents ColumnHeader111 As ColumnHeader
    Friend WithEvents ColumnHeader112 As ColumnHeader
    Friend WithEvents ColumnHeader113 As ColumnHeader
    Friend WithEvents ColumnHeader114 As ColumnHeader
    Friend WithEvents ColumnHeader115 As ColumnHeader
    Friend WithEvents ColumnHeader116 As ColumnHeader
    Friend WithEvents ColumnHeader117 As ColumnHeader
    Friend WithEvents ColumnHeader118 As ColumnHeader
    Friend WithEvents ColumnHeader119 As ColumnHeader
    Friend WithEvents ColumnHeader120 As ColumnHeader
    Friend WithEvents ColumnHeader121 As ColumnHeader
    Friend WithEvents ColumnHeader122 As ColumnHeader
    Friend WithEvents ColumnHeader123 As ColumnHeader
    Friend WithEvents ColumnHeader124 As ColumnHeader
    Friend WithEvents ColumnHeader125 As ColumnHeader
    Friend WithEvents ColumnHeader126 As ColumnHeader
    Friend WithEvents ColumnHeader127 As ColumnHeader
    Friend WithEvents ColumnHeader128 As ColumnHeader
    Friend WithEvents ColumnHeader129 As ColumnHeader
    Friend WithEvents ColumnHeader130 As ColumnHeader
    Friend WithEvents ColumnHeader131 As ColumnHeader
    Friend WithEvents ColumnHeader132 As ColumnHeader
    Friend WithEvents ColumnHeader133 As ColumnHeader
    Friend WithEvents ColumnHeader134 As ColumnHeader
    Friend WithEvents ColumnHeader135 As ColumnHeader
    Friend WithEvents ColumnHeader136 As ColumnHeader
    Friend WithEvents ColumnHeader137 As ColumnHeader
    Friend WithEvents ColumnHeader138 As ColumnHeader
    Friend WithEvents ColumnHeader139 As ColumnHeader
    Friend WithEvents ColumnHeader140 As ColumnHeader
    Friend WithEvents ColumnHeader141 As ColumnHeader
    Friend WithEvents ColumnHeader142 As ColumnHeader
    Friend WithEvents ColumnHeader143 As ColumnHeader
    Friend WithEvents ColumnHeader144 As ColumnHeader
    Friend WithEvents ColumnHeader145 As ColumnHeader
    Friend WithEvents ColumnHeader146 As ColumnHeader
    Friend WithEvents ColumnHeader147 As ColumnHeader
    Friend WithEvents ColumnHeader148 As ColumnHeader
    Friend WithEvents ColumnHeader149 As ColumnHeader
    Friend WithEvents ColumnHeader150 As ColumnHeader
    Friend WithEvents ColumnHeader151 As ColumnHeader
    Friend WithEvents ColumnHeader152 As ColumnHeader
    Friend WithEvents ColumnHeader153 As ColumnHeader
    Friend WithEvents ColumnHeader154 As ColumnHeader
    Friend WithEvents ColumnHeader155 As ColumnHeader
    Friend WithEvents ColumnHeader156 As ColumnHeader
    Friend WithEvents ColumnHeader157 As ColumnHeader
    Friend WithEvents ColumnHeader158 As ColumnHeader
    Friend WithEvents ColumnHeader159 As ColumnHeader
    Friend WithEvents ColumnHeader160 As ColumnHeader
    Friend WithEvents ColumnHeader161 As ColumnHeader
    Friend WithEvents ColumnHeader162 As ColumnHeader
    Friend WithEvents ColumnHeader163 As ColumnHeader
    Friend WithEvents ColumnHeader164 As ColumnHeader
    Friend WithEvents ColumnHeader165 As ColumnHeader
    Friend WithEvents ColumnHeader166 As ColumnHeader
    Friend WithEvents ColumnHeader167 As ColumnHeader
    Friend WithEvents ColumnHeader168 As ColumnHeader
    Friend WithEvents ColumnHeader169 As ColumnHeader
    Friend WithEvents ColumnHeader170 As ColumnHeader
    Friend WithEvents ColumnHeader171 As ColumnHeader
    Friend WithEvents ColumnHeader172 As ColumnHeader
    Friend WithEvents ColumnHeader173 As ColumnHeader
    Friend WithEvents ColumnHeader174 As ColumnHeader
    Friend WithEvents ColumnHeader175 As ColumnHeader
    Friend WithEvents ColumnHeader176 As ColumnHeader
    Friend WithEvents ColumnHeader177 As ColumnHeader
    Friend WithEvents ColumnHeader178 As ColumnHeader
    Friend WithEvents ColumnHeader179 As ColumnHeader
    Friend WithEvents ColumnHeader180 As ColumnHeader
    Friend WithEvents ColumnHeader181 As ColumnHeader
    Friend WithEvents ColumnHeader182 As ColumnHeader
    Friend WithEvents ColumnHeader183 As ColumnHeader
    Friend WithEvents ColumnHeader184 As ColumnHeader
    ''' <summary>
    ''' Last header field. Any code that reaches a header by field name rather than by index breaks
    ''' if that field is renamed or removed.
    ''' </summary>
    Friend WithEvents ColumnHeader185 As ColumnHeader

    ''' <summary>
    ''' A Visual Basic declaration that lists several names before one As clause gives every name
    ''' that type, so all eight are Pen. The prefix names the colour (black, red, blue, grey, green,
    ''' brown) and the suffix the width set in the constructor: 1 is width 1 and 05 is width 0.5.
    ''' </summary>
    Private 黒線1, 黒線05, 赤線1, 青線1, 鼠線1, 鼠線05, 緑線1, 茶線1 As Pen
    ''' <summary>
    ''' The same colour set as the line above, each created with width 2. Pen width is measured in
    ''' the Graphics object's page units, so with the default pixel unit a 2 pen draws twice as
    ''' thick as a 1 pen.
    ''' </summary>
    Private 黒線2, 赤線2, 青線2, 鼠線2, 緑線2, 茶線2 As Pen
    ''' <summary>
    ''' Each size has a pair of fonts. The G font is created from the ＭＳ Ｐゴシック family and the M font
    ''' from ＭＳ Ｐ明朝, and the number is the size in points. If a family is not installed, GDI+ uses a
    ''' substitute face, so text may measure differently on such a machine.
    ''' </summary>
    Private ﾌｫﾝﾄ16MSPG, ﾌｫﾝﾄ16MSPM As Font
    Private ﾌｫﾝﾄ14MSPG, ﾌｫﾝﾄ14MSPM As Font
    Private ﾌｫﾝﾄ12MSPG, ﾌｫﾝﾄ12MSPM As Font
    Private ﾌｫﾝﾄ11MSPG, ﾌｫﾝﾄ11MSPM As Font
    Private ﾌｫﾝﾄ10MSPG, ﾌｫﾝﾄ10MSPM As Font
    Private ﾌｫﾝﾄ9MSPG, ﾌｫﾝﾄ9MSPM As Font
    Private ﾌｫﾝﾄ8MSPG, ﾌｫﾝﾄ8MSPM As Font
    ''' <summary>
    ''' The smallest pair, at 6 points. All eight sizes are built in the constructor even if only
    ''' some are used, so the cost falls once on form creation.
    ''' </summary>
    Private ﾌｫﾝﾄ6MSPG, ﾌｫﾝﾄ6MSPM As Font
    ''' <summary>
    ''' Created with the same grey colour and 0.5 width as 鼠線05, but as a separate Pen object.
    ''' Setting a dash style or other property on this one therefore leaves 鼠線05 unchanged.
    ''' </summary>
    Private 鼠線05Dot As Pen

    ''' <summary>
    ''' InitializeComponent must run first so that the designer controls exist before anything else
    ''' in the form touches them. The pens and fonts are built after it and do not depend on the
    ''' controls. Each pen and font holds a GDI+ handle for as long as the object lives, so the form
    ''' keeps these handles until the objects are disposed or collected.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        黒線1 = New Pen(Color.Black, 1) : 黒線05 = New Pen(Color.Black, 0.5) : 赤線1 = New Pen(Color.Red, 1)
        青線1 = New Pen(Color.Blue, 1) : 鼠線1 = New Pen(Color.Gray, 1) : 鼠線05 = New Pen(Color.Gray, 0.5)
        緑線1 = New Pen(Color.Green, 1) : 茶線1 = New Pen(Color.Brown, 1)
        黒線2 = New Pen(Color.Black, 2) : 赤線2 = New Pen(Color.Red, 2) : 青線2 = New Pen(Color.Blue, 2)
        鼠線2 = New Pen(Color.Gray, 2) : 緑線2 = New Pen(Color.Green, 2) : 茶線2 = New Pen(Color.Brown, 2)
        ﾌｫﾝﾄ16MSPG = New Font("ＭＳ Ｐゴシック", 16) : ﾌｫﾝﾄ16MSPM = New Font("ＭＳ Ｐ明朝", 16)
        ﾌｫﾝﾄ14MSPG = New Font("ＭＳ Ｐゴシック", 14) : ﾌｫﾝﾄ14MSPM = New Font("ＭＳ Ｐ明朝", 14)
        ﾌｫﾝﾄ12MSPG = New Font("ＭＳ Ｐゴシック", 12) : ﾌｫﾝﾄ12MSPM = New Font("ＭＳ Ｐ明朝", 12)
        ﾌｫﾝﾄ11MSPG = New Font("ＭＳ Ｐゴシック", 11) : ﾌｫﾝﾄ11MSPM = New Font("ＭＳ Ｐ明朝", 11)
        ﾌｫﾝﾄ10MSPG = New Font("ＭＳ Ｐゴシック", 10) : ﾌｫﾝﾄ10MSPM = New Font("ＭＳ Ｐ明朝", 10)
        ﾌｫﾝﾄ9MSPG = New Font("ＭＳ Ｐゴシック", 9) : ﾌｫﾝﾄ9MSPM = New Font("ＭＳ Ｐ明朝", 9)
        ﾌｫﾝﾄ8MSPG = New Font("ＭＳ Ｐゴシック", 8) : ﾌｫﾝﾄ8MSPM = New Font("ＭＳ Ｐ明朝", 8)
        ﾌｫﾝﾄ6MSPG = New Font("ＭＳ Ｐゴシック", 6) : ﾌｫﾝﾄ6MSPM = New Font("ＭＳ Ｐ明朝", 6)
        鼠線05Dot = New Pen(Color.Gray, 0.5)
    End Sub

End Class
