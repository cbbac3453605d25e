Partial Class frm温度データ入力
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm温度データ入力))
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.閉じる = New System.Windows.Forms.Button
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Frame目標 = New System.Windows.Forms.GroupBox
        Me.TB転圧温度 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TB敷均温度 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TB到着温度 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader16 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader17 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader18 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader19 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader20 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader21 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader22 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader23 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader24 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader25 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader26 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader27 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader28 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader29 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader30 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader31 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader32 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader33 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader34 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader35 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader36 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader37 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader38 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader39 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader40 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader41 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader42 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader43 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader44 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader45 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader46 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader47 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader48 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader49 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader50 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader51 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader52 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader53 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader54 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader55 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader56 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader57 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader58 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader59 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader60 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader61 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader62 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader63 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader64 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader65 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader66 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader67 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader68 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader69 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader70 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader71 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader72 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader73 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader74 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader75 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader76 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader77 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader78 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader79 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader80 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader81 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader82 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader83 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader84 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader85 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader86 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader87 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader88 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader89 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader90 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader91 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader92 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader93 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader94 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader95 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader96 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader97 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader98 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader99 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader100 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader101 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader102 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader103 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader104 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader105 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader106 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader107 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader108 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader109 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader110 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader111 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader112 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader113 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader114 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader115 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader116 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader117 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader118 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader119 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader120 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader121 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader122 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader123 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader124 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader125 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader126 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader127 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader128 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader129 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader130 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader131 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader132 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader133 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader134 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader135 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader136 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader137 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader138 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader139 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader140 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader141 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader142 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader143 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader144 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader145 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader146 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader147 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader148 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader149 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader150 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader151 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader152 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader153 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader154 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader155 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader156 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader157 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader158 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader159 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader160 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader161 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader162 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader163 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader164 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader165 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader166 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader167 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader168 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader169 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader170 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader171 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader172 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader173 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader174 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader175 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader176 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader177 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader178 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader179 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader180 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader181 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader182 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader183 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader184 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader185 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader186 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader187 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader188 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader189 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader190 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader191 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader192 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader193 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader194 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader195 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader196 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader197 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader198 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader199 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader200 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader201 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader202 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader203 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader204 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader205 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader206 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader207 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader208 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader209 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader210 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader211 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader212 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader213 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader214 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader215 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader216 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader217 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader218 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader219 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader220 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader221 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader222 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader223 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader224 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader225 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader226 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader227 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader228 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader229 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader230 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader231 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader232 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader233 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader234 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader235 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader236 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader237 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader238 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader239 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader240 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader241 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader242 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader243 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader244 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader245 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader246 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader247 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader248 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader249 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader250 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader251 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader252 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader253 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader254 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader255 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader256 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader257 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader258 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader259 = New System.Windows.Forms.ColumnHeader
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RB管理図3 = New System.Windows.Forms.RadioButton
        Me.RB管理図2 = New System.Windows.Forms.RadioButton
        Me.RB管理図1 = New System.Windows.Forms.RadioButton
        Me.Lb転圧温度 = New System.Windows.Forms.Label
        Me.Lb敷均温度 = New System.Windows.Forms.Label
        Me.Lb到着温度 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.転圧TBox20 = New System.Windows.Forms.TextBox
        Me.転圧TBox19 = New System.Windows.Forms.TextBox
        Me.転圧TBox18 = New System.Windows.Forms.TextBox
        Me.転圧TBox17 = New System.Windows.Forms.TextBox
        Me.転圧TBox16 = New System.Windows.Forms.TextBox
        Me.転圧TBox15 = New System.Windows.Forms.TextBox
        Me.転圧TBox14 = New System.Windows.Forms.TextBox
        Me.転圧TBox13 = New System.Windows.Forms.TextBox
        Me.転圧TBox12 = New System.Windows.Forms.TextBox
        Me.転圧TBox11 = New System.Windows.Forms.TextBox
        Me.転圧TBox10 = New System.Windows.Forms.TextBox
        Me.転圧TBox9 = New System.Windows.Forms.TextBox
        Me.転圧TBox8 = New System.Windows.Forms.TextBox
        Me.転圧TBox7 = New System.Windows.Forms.TextBox
        Me.転圧TBox6 = New System.Windows.Forms.TextBox
        Me.転圧TBox5 = New System.Windows.Forms.TextBox
        Me.転圧TBox4 = New System.Windows.Forms.TextBox
        Me.転圧TBox3 = New System.Windows.Forms.TextBox
        Me.転圧TBox2 = New System.Windows.Forms.TextBox
        Me.転圧TBox1 = New System.Windows.Forms.TextBox
        Me.敷均TBox20 = New System.Windows.Forms.TextBox
        Me.敷均TBox19 = New System.Windows.Forms.TextBox
        Me.敷均TBox18 = New System.Windows.Forms.TextBox
        Me.敷均TBox17 = New System.Windows.Forms.TextBox
        Me.敷均TBox16 = New System.Windows.Forms.TextBox
        Me.敷均TBox15 = New System.Windows.Forms.TextBox
        Me.敷均TBox14 = New System.Windows.Forms.TextBox
        Me.敷均TBox13 = New System.Windows.Forms.TextBox
        Me.敷均TBox12 = New System.Windows.Forms.TextBox
        Me.敷均TBox11 = New System.Windows.Forms.TextBox
        Me.敷均TBox10 = New System.Windows.Forms.TextBox
        Me.敷均TBox9 = New System.Windows.Forms.TextBox
        Me.敷均TBox8 = New System.Windows.Forms.TextBox
        Me.敷均TBox7 = New System.Windows.Forms.TextBox
        Me.敷均TBox6 = New System.Windows.Forms.TextBox
        Me.敷均TBox5 = New System.Windows.Forms.TextBox
        Me.敷均TBox4 = New System.Windows.Forms.TextBox
        Me.敷均TBox3 = New System.Windows.Forms.TextBox
        Me.敷均TBox2 = New System.Windows.Forms.TextBox
        Me.敷均TBox1 = New System.Windows.Forms.TextBox
        Me.到着TBox20 = New System.Windows.Forms.TextBox
        Me.到着TBox19 = New System.Windows.Forms.TextBox
        Me.到着TBox18 = New System.Windows.Forms.TextBox
        Me.到着TBox17 = New System.Windows.Forms.TextBox
        Me.到着TBox16 = New System.Windows.Forms.TextBox
        Me.到着TBox15 = New System.Windows.Forms.TextBox
        Me.到着TBox14 = New System.Windows.Forms.TextBox
        Me.到着TBox13 = New System.Windows.Forms.TextBox
        Me.到着TBox12 = New System.Windows.Forms.TextBox
        Me.到着TBox11 = New System.Windows.Forms.TextBox
        Me.到着TBox10 = New System.Windows.Forms.TextBox
        Me.到着TBox9 = New System.Windows.Forms.TextBox
        Me.到着TBox8 = New System.Windows.Forms.TextBox
        Me.到着TBox7 = New System.Windows.Forms.TextBox
        Me.到着TBox6 = New System.Windows.Forms.TextBox
        Me.到着TBox5 = New System.Windows.Forms.TextBox
        Me.到着TBox4 = New System.Windows.Forms.TextBox
        Me.到着TBox3 = New System.Windows.Forms.TextBox
        Me.到着TBox2 = New System.Windows.Forms.TextBox
        Me.到着TBox1 = New System.Windows.Forms.TextBox
        Me.Lbl18 = New System.Windows.Forms.Label
        Me.Lbl17 = New System.Windows.Forms.Label
        Me.Lbl19 = New System.Windows.Forms.Label
        Me.Lbl16 = New System.Windows.Forms.Label
        Me.Lbl20 = New System.Windows.Forms.Label
        Me.Lbl13 = New System.Windows.Forms.Label
        Me.Lbl12 = New System.Windows.Forms.Label
        Me.Lbl14 = New System.Windows.Forms.Label
        Me.Lbl11 = New System.Windows.Forms.Label
        Me.Lbl15 = New System.Windows.Forms.Label
        Me.Lbl8 = New System.Windows.Forms.Label
        Me.Lbl7 = New System.Windows.Forms.Label
        Me.Lbl9 = New System.Windows.Forms.Label
        Me.Lbl6 = New System.Windows.Forms.Label
        Me.Lbl10 = New System.Windows.Forms.Label
        Me.Lbl3 = New System.Windows.Forms.Label
        Me.Lbl2 = New System.Windows.Forms.Label
        Me.Lbl4 = New System.Windows.Forms.Label
        Me.Lbl1 = New System.Windows.Forms.Label
        Me.Lbl5 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.TB最前へ = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TB前へ = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TB番号 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TB次へ = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.TB最終へ = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.L図面数 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.TB新規追加 = New System.Windows.Forms.ToolStripDropDownButton
        Me.TB新規追加1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TB新規追加2 = New System.Windows.Forms.ToolStripMenuItem
        Me.TB新規追加3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.TB１行挿入 = New System.Windows.Forms.ToolStripDropDownButton
        Me.TB１行挿入1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TB１行挿入2 = New System.Windows.Forms.ToolStripMenuItem
        Me.TB１行挿入3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.TB１行削除 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.TB閉じる = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.GBox件名 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Frame目標.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GBox件名.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox9
        '
        Me.TextBox9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox9.Location = New System.Drawing.Point(423, 79)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(153, 19)
        Me.TextBox9.TabIndex = 124
        '
        'TextBox7
        '
        Me.TextBox7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox7.Location = New System.Drawing.Point(543, 33)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(30, 19)
        Me.TextBox7.TabIndex = 123
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox6.Location = New System.Drawing.Point(496, 33)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(30, 19)
        Me.TextBox6.TabIndex = 122
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox5.Location = New System.Drawing.Point(423, 34)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(53, 19)
        Me.TextBox5.TabIndex = 121
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox8.Location = New System.Drawing.Point(423, 57)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(153, 19)
        Me.TextBox8.TabIndex = 120
        '
        'TextBox4
        '
        Me.TextBox4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox4.Location = New System.Drawing.Point(97, 78)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(150, 19)
        Me.TextBox4.TabIndex = 119
        Me.TextBox4.Text = "　　　　"
        '
        'TextBox3
        '
        Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox3.Location = New System.Drawing.Point(97, 56)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(150, 19)
        Me.TextBox3.TabIndex = 118
        Me.TextBox3.Text = "　"
        '
        'TextBox2
        '
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox2.Location = New System.Drawing.Point(97, 34)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(276, 19)
        Me.TextBox2.TabIndex = 117
        Me.TextBox2.Text = "　　　　　　　　　　　　　　　　　　　　　　"
        '
        'TextBox1
        '
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox1.Location = New System.Drawing.Point(97, 14)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(276, 19)
        Me.TextBox1.TabIndex = 116
        Me.TextBox1.Text = "　"
        '
        '閉じる
        '
        Me.閉じる.BackColor = System.Drawing.SystemColors.Control
        Me.閉じる.Cursor = System.Windows.Forms.Cursors.Hand
        Me.閉じる.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.閉じる.ForeColor = System.Drawing.SystemColors.ControlText
        Me.閉じる.Location = New System.Drawing.Point(775, 439)
        Me.閉じる.Name = "閉じる"
        Me.閉じる.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.閉じる.Size = New System.Drawing.Size(73, 29)
        Me.閉じる.TabIndex = 126
        Me.閉じる.Text = "閉じる"
        Me.閉じる.UseVisualStyleBackColor = False
        '
        'TextBox15
        '
        Me.TextBox15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox15.Location = New System.Drawing.Point(130, 72)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(31, 19)
        Me.TextBox15.TabIndex = 15
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox15, "含水比５．０％＝乾燥重量１４２８ｋｇ")
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(339, 78)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(78, 15)
        Me.Label10.TabIndex = 136
        Me.Label10.Text = "測　 定 　者"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(526, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(17, 16)
        Me.Label8.TabIndex = 135
        Me.Label8.Text = "月"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(391, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(31, 17)
        Me.Label6.TabIndex = 133
        Me.Label6.Text = "西暦"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(339, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(78, 15)
        Me.Label5.TabIndex = 132
        Me.Label5.Text = "請　 負　 者"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(6, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(85, 19)
        Me.Label4.TabIndex = 131
        Me.Label4.Text = "混合物の種類"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(80, 15)
        Me.Label3.TabIndex = 130
        Me.Label3.Text = "工    種    名"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(9, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(82, 18)
        Me.Label1.TabIndex = 128
        Me.Label1.Text = "工　事　名　1"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(573, 37)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(17, 15)
        Me.Label32.TabIndex = 127
        Me.Label32.Text = "日"
        '
        'Frame目標
        '
        Me.Frame目標.BackColor = System.Drawing.SystemColors.Control
        Me.Frame目標.Controls.Add(Me.TB転圧温度)
        Me.Frame目標.Controls.Add(Me.Label9)
        Me.Frame目標.Controls.Add(Me.TB敷均温度)
        Me.Frame目標.Controls.Add(Me.TextBox10)
        Me.Frame目標.Controls.Add(Me.TB到着温度)
        Me.Frame目標.Controls.Add(Me.TextBox11)
        Me.Frame目標.Controls.Add(Me.TextBox12)
        Me.Frame目標.Controls.Add(Me.TextBox13)
        Me.Frame目標.Controls.Add(Me.TextBox14)
        Me.Frame目標.Controls.Add(Me.TextBox15)
        Me.Frame目標.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame目標.Location = New System.Drawing.Point(10, 151)
        Me.Frame目標.Name = "Frame目標"
        Me.Frame目標.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame目標.Size = New System.Drawing.Size(167, 104)
        Me.Frame目標.TabIndex = 137
        Me.Frame目標.TabStop = False
        Me.Frame目標.Text = "目標温度（℃）"
        '
        'TB転圧温度
        '
        Me.TB転圧温度.Location = New System.Drawing.Point(6, 72)
        Me.TB転圧温度.Name = "TB転圧温度"
        Me.TB転圧温度.Size = New System.Drawing.Size(90, 19)
        Me.TB転圧温度.TabIndex = 2
        Me.TB転圧温度.Text = "転　圧　温　度"
        Me.TB転圧温度.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(4, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(157, 13)
        Me.Label9.TabIndex = 54
        Me.Label9.Text = "  管 理 種 別　 　 上限　下限"
        '
        'TB敷均温度
        '
        Me.TB敷均温度.Location = New System.Drawing.Point(6, 53)
        Me.TB敷均温度.Name = "TB敷均温度"
        Me.TB敷均温度.Size = New System.Drawing.Size(90, 19)
        Me.TB敷均温度.TabIndex = 1
        Me.TB敷均温度.Text = "敷　均　温　度"
        Me.TB敷均温度.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox10.Location = New System.Drawing.Point(98, 34)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(31, 19)
        Me.TextBox10.TabIndex = 10
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB到着温度
        '
        Me.TB到着温度.Location = New System.Drawing.Point(6, 34)
        Me.TB到着温度.Name = "TB到着温度"
        Me.TB到着温度.Size = New System.Drawing.Size(90, 19)
        Me.TB到着温度.TabIndex = 0
        Me.TB到着温度.Text = "到　着　温　度"
        Me.TB到着温度.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox11.Location = New System.Drawing.Point(130, 34)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(31, 19)
        Me.TextBox11.TabIndex = 11
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox12
        '
        Me.TextBox12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox12.Location = New System.Drawing.Point(98, 53)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(31, 19)
        Me.TextBox12.TabIndex = 12
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox13
        '
        Me.TextBox13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox13.Location = New System.Drawing.Point(130, 53)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(31, 19)
        Me.TextBox13.TabIndex = 13
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox14
        '
        Me.TextBox14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox14.Location = New System.Drawing.Point(98, 72)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(31, 19)
        Me.TextBox14.TabIndex = 14
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader6, Me.ColumnHeader10, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader30, Me.ColumnHeader31, Me.ColumnHeader32, Me.ColumnHeader33, Me.ColumnHeader34, Me.ColumnHeader35, Me.ColumnHeader36, Me.ColumnHeader37, Me.ColumnHeader38, Me.ColumnHeader39, Me.ColumnHeader40, Me.ColumnHeader41, Me.ColumnHeader42, Me.ColumnHeader43, Me.ColumnHeader44, Me.ColumnHeader45, Me.ColumnHeader46, Me.ColumnHeader47, Me.ColumnHeader48, Me.ColumnHeader49, Me.ColumnHeader50, Me.ColumnHeader51, Me.ColumnHeader52, Me.ColumnHeader53, Me.ColumnHeader54, Me.ColumnHeader55, Me.ColumnHeader56, Me.ColumnHeader57, Me.ColumnHeader58, Me.ColumnHeader59, Me.ColumnHeader60, Me.ColumnHeader61, Me.ColumnHeader62, Me.ColumnHeader63, Me.ColumnHeader64, Me.ColumnHeader65, Me.ColumnHeader66, Me.ColumnHeader67, Me.ColumnHeader68, Me.ColumnHeader69, Me.ColumnHeader70, Me.ColumnHeader71, Me.ColumnHeader72, Me.ColumnHeader73, Me.ColumnHeader74, Me.ColumnHeader75, Me.ColumnHeader76, Me.ColumnHeader77, Me.ColumnHeader78, Me.ColumnHeader79, Me.ColumnHeader80, Me.ColumnHeader81, Me.ColumnHeader82, Me.ColumnHeader83, Me.ColumnHeader84, Me.ColumnHeader85, Me.ColumnHeader86, Me.ColumnHeader87, Me.ColumnHeader88, Me.ColumnHeader89, Me.ColumnHeader90, Me.ColumnHeader91, Me.ColumnHeader92, Me.ColumnHeader93, Me.ColumnHeader94, Me.ColumnHeader95, Me.ColumnHeader96, Me.ColumnHeader97, Me.ColumnHeader98, Me.ColumnHeader99, Me.ColumnHeader100, Me.ColumnHeader101, Me.ColumnHeader102, Me.ColumnHeader103, Me.ColumnHeader104, Me.ColumnHeader105, Me.ColumnHeader106, Me.ColumnHeader107, Me.ColumnHeader108, Me.ColumnHeader109, Me.ColumnHeader110, Me.ColumnHeader111, Me.ColumnHeader112, Me.ColumnHeader113, Me.ColumnHeader114, Me.ColumnHeader115, Me.ColumnHeader116, Me.ColumnHeader117, Me.ColumnHeader118, Me.ColumnHeader119, Me.ColumnHeader120, Me.ColumnHeader121, Me.ColumnHeader122, Me.ColumnHeader123, Me.ColumnHeader124, Me.ColumnHeader125, Me.ColumnHeader126, Me.ColumnHeader127, Me.ColumnHeader128, Me.ColumnHeader129, Me.ColumnHeader130, Me.ColumnHeader131, Me.ColumnHeader132, Me.ColumnHeader133, Me.ColumnHeader134, Me.ColumnHeader135, Me.ColumnHeader136, Me.ColumnHeader137, Me.ColumnHeader138, Me.ColumnHeader139, Me.ColumnHeader140, Me.ColumnHeader141, Me.ColumnHeader142, Me.ColumnHeader143, Me.ColumnHeader144, Me.ColumnHeader145, Me.ColumnHeader146, Me.ColumnHeader147, Me.ColumnHeader148, Me.ColumnHeader149, Me.ColumnHeader150, Me.ColumnHeader151, Me.ColumnHeader152, Me.ColumnHeader153, Me.ColumnHeader154, Me.ColumnHeader155, Me.ColumnHeader156, Me.ColumnHeader157, Me.ColumnHeader158, Me.ColumnHeader159, Me.ColumnHeader160, Me.ColumnHeader161, Me.ColumnHeader162, Me.ColumnHeader163, Me.ColumnHeader164, Me.ColumnHeader165, Me.ColumnHeader166, Me.ColumnHeader167, Me.ColumnHeader168, Me.ColumnHeader169, Me.ColumnHeader170, Me.ColumnHeader171, Me.ColumnHeader172, Me.ColumnHeader173, Me.ColumnHeader174, Me.ColumnHeader175, Me.ColumnHeader176, Me.ColumnHeader177, Me.ColumnHeader178, Me.ColumnHeader179, Me.ColumnHeader180, Me.ColumnHeader181, Me.ColumnHeader182, Me.ColumnHeader183, Me.ColumnHeader184, Me.ColumnHeader185, Me.ColumnHeader186, Me.ColumnHeader187, Me.ColumnHeader188, Me.ColumnHeader189, Me.ColumnHeader190, Me.ColumnHeader191, Me.ColumnHeader192, Me.ColumnHeader193, Me.ColumnHeader194, Me.ColumnHeader195, Me.ColumnHeader196, Me.ColumnHeader197, Me.ColumnHeader198, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader199, Me.ColumnHeader200, Me.ColumnHeader201, Me.ColumnHeader202, Me.ColumnHeader203, Me.ColumnHeader204, Me.ColumnHeader205, Me.ColumnHeader206, Me.ColumnHeader207, Me.ColumnHeader208, Me.ColumnHeader209, Me.ColumnHeader210, Me.ColumnHeader211, Me.ColumnHeader212, Me.ColumnHeader213, Me.ColumnHeader214, Me.ColumnHeader215, Me.ColumnHeader216, Me.ColumnHeader217, Me.ColumnHeader218, Me.ColumnHeader219, Me.ColumnHeader220, Me.ColumnHeader221, Me.ColumnHeader222, Me.ColumnHeader223, Me.ColumnHeader224, Me.ColumnHeader225, Me.ColumnHeader226, Me.ColumnHeader227, Me.ColumnHeader228, Me.ColumnHeader229, Me.ColumnHeader230, Me.ColumnHeader231, Me.ColumnHeader232, Me.ColumnHeader233, Me.ColumnHeader234, Me.ColumnHeader235, Me.ColumnHeader236, Me.ColumnHeader237, Me.ColumnHeader238, Me.ColumnHeader239, Me.ColumnHeader240, Me.ColumnHeader241, Me.ColumnHeader242, Me.ColumnHeader243, Me.ColumnHeader244, Me.ColumnHeader245, Me.ColumnHeader246, Me.ColumnHeader247, Me.ColumnHeader248, Me.ColumnHeader249, Me.ColumnHeader250, Me.ColumnHeader251, Me.ColumnHeader252, Me.ColumnHeader253, Me.ColumnHeader254, Me.ColumnHeader255, Me.ColumnHeader256, Me.ColumnHeader257, Me.ColumnHeader258, Me.ColumnHeader259})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(4, 44)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(863, 101)
        Me.ListView1.TabIndex = 150
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "行"
        Me.ColumnHeader5.Width = 25
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "工事名１"
        Me.ColumnHeader1.Width = 160
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "工事名２"
        Me.ColumnHeader2.Width = 160
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "工種名"
        Me.ColumnHeader3.Width = 100
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "混合物の種類"
        Me.ColumnHeader4.Width = 120
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "年"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 52
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "月"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 30
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "日"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 30
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "請負者名"
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "測定者"
        Me.ColumnHeader10.Width = 80
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "到着上限"
        Me.ColumnHeader13.Width = 0
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "到着下限"
        Me.ColumnHeader14.Width = 0
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "敷均上限"
        Me.ColumnHeader15.Width = 0
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "敷均下限"
        Me.ColumnHeader16.Width = 0
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "転圧上限"
        Me.ColumnHeader17.Width = 0
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "転圧下限"
        Me.ColumnHeader18.Width = 0
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "DT1"
        Me.ColumnHeader19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader19.Width = 0
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "到着1"
        Me.ColumnHeader20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader20.Width = 0
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "敷均1"
        Me.ColumnHeader21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader21.Width = 0
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "転圧1"
        Me.ColumnHeader22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader22.Width = 0
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "DT2"
        Me.ColumnHeader23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader23.Width = 0
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "到着2"
        Me.ColumnHeader24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader24.Width = 0
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "敷均2"
        Me.ColumnHeader25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader25.Width = 0
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "転圧2"
        Me.ColumnHeader26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader26.Width = 0
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "DT3"
        Me.ColumnHeader27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader27.Width = 0
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "到着3"
        Me.ColumnHeader28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader28.Width = 0
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "敷均3"
        Me.ColumnHeader29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader29.Width = 0
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "転圧3"
        Me.ColumnHeader30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader30.Width = 0
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "DT4"
        Me.ColumnHeader31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader31.Width = 0
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "到着4"
        Me.ColumnHeader32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader32.Width = 0
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "敷均4"
        Me.ColumnHeader33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader33.Width = 0
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "転圧4"
        Me.ColumnHeader34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader34.Width = 0
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "DT5"
        Me.ColumnHeader35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader35.Width = 0
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "到着5"
        Me.ColumnHeader36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader36.Width = 0
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "敷均5"
        Me.ColumnHeader37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader37.Width = 0
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = "転圧5"
        Me.ColumnHeader38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader38.Width = 0
        '
        'ColumnHeader39
        '
        Me.ColumnHeader39.Text = "DT6"
        Me.ColumnHeader39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader39.Width = 0
        '
        'ColumnHeader40
        '
        Me.ColumnHeader40.Text = "到着6"
        Me.ColumnHeader40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader40.Width = 0
        '
        'ColumnHeader41
        '
        Me.ColumnHeader41.Text = "敷均6"
        Me.ColumnHeader41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader41.Width = 0
        '
        'ColumnHeader42
        '
        Me.ColumnHeader42.Text = "転圧6"
        Me.ColumnHeader42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader42.Width = 0
        '
        'ColumnHeader43
        '
        Me.ColumnHeader43.Text = "DT7"
        Me.ColumnHeader43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader43.Width = 0
        '
        'ColumnHeader44
        '
        Me.ColumnHeader44.Text = "到着7"
        Me.ColumnHeader44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader44.Width = 0
        '
        'ColumnHeader45
        '
        Me.ColumnHeader45.Text = "敷均7"
        Me.ColumnHeader45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader45.Width = 0
        '
        'ColumnHeader46
        '
        Me.ColumnHeader46.Text = "転圧7"
        Me.ColumnHeader46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader46.Width = 0
        '
        'ColumnHeader47
        '
        Me.ColumnHeader47.Text = "DT8"
        Me.ColumnHeader47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader47.Width = 0
        '
        'ColumnHeader48
        '
        Me.ColumnHeader48.Text = "到着8"
        Me.ColumnHeader48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader48.Width = 0
        '
        'ColumnHeader49
        '
        Me.ColumnHeader49.Text = "敷均8"
        Me.ColumnHeader49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader49.Width = 0
        '
        'ColumnHeader50
        '
        Me.ColumnHeader50.Text = "転圧8"
        Me.ColumnHeader50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader50.Width = 0
        '
        'ColumnHeader51
        '
        Me.ColumnHeader51.Text = "DT9"
        Me.ColumnHeader51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader51.Width = 0
        '
        'ColumnHeader52
        '
        Me.ColumnHeader52.Text = "到着9"
        Me.ColumnHeader52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader52.Width = 0
        '
        'ColumnHeader53
        '
        Me.ColumnHeader53.Text = "敷均9"
        Me.ColumnHeader53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader53.Width = 0
        '
        'ColumnHeader54
        '
        Me.ColumnHeader54.Text = "転圧9"
        Me.ColumnHeader54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader54.Width = 0
        '
        'ColumnHeader55
        '
        Me.ColumnHeader55.Text = "DT10"
        Me.ColumnHeader55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader55.Width = 0
        '
        'ColumnHeader56
        '
        Me.ColumnHeader56.Text = "到着10"
        Me.ColumnHeader56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader56.Width = 0
        '
        'ColumnHeader57
        '
        Me.ColumnHeader57.Text = "敷均10"
        Me.ColumnHeader57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader57.Width = 0
        '
        'ColumnHeader58
        '
        Me.ColumnHeader58.Text = "転圧10"
        Me.ColumnHeader58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader58.Width = 0
        '
        'ColumnHeader59
        '
        Me.ColumnHeader59.Text = "DT11"
        Me.ColumnHeader59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader59.Width = 0
        '
        'ColumnHeader60
        '
        Me.ColumnHeader60.Text = "到着11"
        Me.ColumnHeader60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader60.Width = 0
        '
        'ColumnHeader61
        '
        Me.ColumnHeader61.Text = "敷均11"
        Me.ColumnHeader61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader61.Width = 0
        '
        'ColumnHeader62
        '
        Me.ColumnHeader62.Text = "転圧11"
        Me.ColumnHeader62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader62.Width = 0
        '
        'ColumnHeader63
        '
        Me.ColumnHeader63.Text = "DT12"
        Me.ColumnHeader63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader63.Width = 0
        '
        'ColumnHeader64
        '
        Me.ColumnHeader64.Text = "到着12"
        Me.ColumnHeader64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader64.Width = 0
        '
        'ColumnHeader65
        '
        Me.ColumnHeader65.Text = "敷均12"
        Me.ColumnHeader65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader65.Width = 0
        '
        'ColumnHeader66
        '
        Me.ColumnHeader66.Text = "転圧12"
        Me.ColumnHeader66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader66.Width = 0
        '
        'ColumnHeader67
        '
        Me.ColumnHeader67.Text = "DT13"
        Me.ColumnHeader67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader67.Width = 0
        '
        'ColumnHeader68
        '
        Me.ColumnHeader68.Text = "到着13"
        Me.ColumnHeader68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader68.Width = 0
        '
        'ColumnHeader69
        '
        Me.ColumnHeader69.Text = "敷均13"
        Me.ColumnHeader69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader69.Width = 0
        '
        'ColumnHeader70
        '
        Me.ColumnHeader70.Text = "転圧13"
        Me.ColumnHeader70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader70.Width = 0
        '
        'ColumnHeader71
        '
        Me.ColumnHeader71.Text = "DT14"
        Me.ColumnHeader71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader71.Width = 0
        '
        'ColumnHeader72
        '
        Me.ColumnHeader72.Text = "到着14"
        Me.ColumnHeader72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader72.Width = 0
        '
        'ColumnHeader73
        '
        Me.ColumnHeader73.Text = "敷均14"
        Me.ColumnHeader73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader73.Width = 0
        '
        'ColumnHeader74
        '
        Me.ColumnHeader74.Text = "転圧14"
        Me.ColumnHeader74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader74.Width = 0
        '
        'ColumnHeader75
        '
        Me.ColumnHeader75.Text = "DT15"
        Me.ColumnHeader75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader75.Width = 0
        '
        'ColumnHeader76
        '
        Me.ColumnHeader76.Text = "到着15"
        Me.ColumnHeader76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader76.Width = 0
        '
        'ColumnHeader77
        '
        Me.ColumnHeader77.Text = "敷均15"
        Me.ColumnHeader77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader77.Width = 0
        '
        'ColumnHeader78
        '
        Me.ColumnHeader78.Text = "転圧15"
        Me.ColumnHeader78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader78.Width = 0
        '
        'ColumnHeader79
        '
        Me.ColumnHeader79.Text = "DT16"
        Me.ColumnHeader79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader79.Width = 0
        '
        'ColumnHeader80
        '
        Me.ColumnHeader80.Text = "到着16"
        Me.ColumnHeader80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader80.Width = 0
        '
        'ColumnHeader81
        '
        Me.ColumnHeader81.Text = "敷均16"
        Me.ColumnHeader81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader81.Width = 0
        '
        'ColumnHeader82
        '
        Me.ColumnHeader82.Text = "転圧16"
        Me.ColumnHeader82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader82.Width = 0
        '
        'ColumnHeader83
        '
        Me.ColumnHeader83.Text = "DT17"
        Me.ColumnHeader83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader83.Width = 0
        '
        'ColumnHeader84
        '
        Me.ColumnHeader84.Text = "到着17"
        Me.ColumnHeader84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader84.Width = 0
        '
        'ColumnHeader85
        '
        Me.ColumnHeader85.Text = "敷均17"
        Me.ColumnHeader85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader85.Width = 0
        '
        'ColumnHeader86
        '
        Me.ColumnHeader86.Text = "転圧17"
        Me.ColumnHeader86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader86.Width = 0
        '
        'ColumnHeader87
        '
        Me.ColumnHeader87.Text = "DT18"
        Me.ColumnHeader87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader87.Width = 0
        '
        'ColumnHeader88
        '
        Me.ColumnHeader88.Text = "到着18"
        Me.ColumnHeader88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader88.Width = 0
        '
        'ColumnHeader89
        '
        Me.ColumnHeader89.Text = "敷均18"
        Me.ColumnHeader89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader89.Width = 0
        '
        'ColumnHeader90
        '
        Me.ColumnHeader90.Text = "転圧18"
        Me.ColumnHeader90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader90.Width = 0
        '
        'ColumnHeader91
        '
        Me.ColumnHeader91.Text = "DT19"
        Me.ColumnHeader91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader91.Width = 0
        '
        'ColumnHeader92
        '
        Me.ColumnHeader92.Text = "到着19"
        Me.ColumnHeader92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader92.Width = 0
        '
        'ColumnHeader93
        '
        Me.ColumnHeader93.Text = "敷均19"
        Me.ColumnHeader93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader93.Width = 0
        '
        'ColumnHeader94
        '
        Me.ColumnHeader94.Text = "転圧19"
        Me.ColumnHeader94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader94.Width = 0
        '
        'ColumnHeader95
        '
        Me.ColumnHeader95.Text = "DT20"
        Me.ColumnHeader95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader95.Width = 0
        '
        'ColumnHeader96
        '
        Me.ColumnHeader96.Text = "到着20"
        Me.ColumnHeader96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader96.Width = 0
        '
        'ColumnHeader97
        '
        Me.ColumnHeader97.Text = "敷均20"
        Me.ColumnHeader97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader97.Width = 0
        '
        'ColumnHeader98
        '
        Me.ColumnHeader98.Text = "転圧20"
        Me.ColumnHeader98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader98.Width = 0
        '
        'ColumnHeader99
        '
        Me.ColumnHeader99.Text = "DT21"
        Me.ColumnHeader99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader99.Width = 0
        '
        'ColumnHeader100
        '
        Me.ColumnHeader100.Text = "到着21"
        Me.ColumnHeader100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader100.Width = 0
        '
        'ColumnHeader101
        '
        Me.ColumnHeader101.Text = "敷均21"
        Me.ColumnHeader101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader101.Width = 0
        '
        'ColumnHeader102
        '
        Me.ColumnHeader102.Text = "転圧21"
        Me.ColumnHeader102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader102.Width = 0
        '
        'ColumnHeader103
        '
        Me.ColumnHeader103.Text = "DT22"
        Me.ColumnHeader103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader103.Width = 0
        '
        'ColumnHeader104
        '
        Me.ColumnHeader104.Text = "到着22"
        Me.ColumnHeader104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader104.Width = 0
        '
        'ColumnHeader105
        '
        Me.ColumnHeader105.Text = "敷均22"
        Me.ColumnHeader105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader105.Width = 0
        '
        'ColumnHeader106
        '
        Me.ColumnHeader106.Text = "転圧22"
        Me.ColumnHeader106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader106.Width = 0
        '
        'ColumnHeader107
        '
        Me.ColumnHeader107.Text = "DT23"
        Me.ColumnHeader107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader107.Width = 0
        '
        'ColumnHeader108
        '
        Me.ColumnHeader108.Text = "到着23"
        Me.ColumnHeader108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader108.Width = 0
        '
        'ColumnHeader109
        '
        Me.ColumnHeader109.Text = "敷均23"
        Me.ColumnHeader109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader109.Width = 0
        '
        'ColumnHeader110
        '
        Me.ColumnHeader110.Text = "転圧23"
        Me.ColumnHeader110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader110.Width = 0
        '
        'ColumnHeader111
        '
        Me.ColumnHeader111.Text = "DT24"
        Me.ColumnHeader111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader111.Width = 0
        '
        'ColumnHeader112
        '
        Me.ColumnHeader112.Text = "到着24"
        Me.ColumnHeader112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader112.Width = 0
        '
        'ColumnHeader113
        '
        Me.ColumnHeader113.Text = "敷均24"
        Me.ColumnHeader113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader113.Width = 0
        '
        'ColumnHeader114
        '
        Me.ColumnHeader114.Text = "転圧24"
        Me.ColumnHeader114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader114.Width = 0
        '
        'ColumnHeader115
        '
        Me.ColumnHeader115.Text = "DT25"
        Me.ColumnHeader115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader115.Width = 0
        '
        'ColumnHeader116
        '
        Me.ColumnHeader116.Text = "到着25"
        Me.ColumnHeader116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader116.Width = 0
        '
        'ColumnHeader117
        '
        Me.ColumnHeader117.Text = "敷均25"
        Me.ColumnHeader117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader117.Width = 0
        '
        'ColumnHeader118
        '
        Me.ColumnHeader118.Text = "転圧25"
        Me.ColumnHeader118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader118.Width = 0
        '
        'ColumnHeader119
        '
        Me.ColumnHeader119.Text = "DT26"
        Me.ColumnHeader119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader119.Width = 0
        '
        'ColumnHeader120
        '
        Me.ColumnHeader120.Text = "到着26"
        Me.ColumnHeader120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader120.Width = 0
        '
        'ColumnHeader121
        '
        Me.ColumnHeader121.Text = "敷均26"
        Me.ColumnHeader121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader121.Width = 0
        '
        'ColumnHeader122
        '
        Me.ColumnHeader122.Text = "転圧26"
        Me.ColumnHeader122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader122.Width = 0
        '
        'ColumnHeader123
        '
        Me.ColumnHeader123.Text = "DT27"
        Me.ColumnHeader123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader123.Width = 0
        '
        'ColumnHeader124
        '
        Me.ColumnHeader124.Text = "到着27"
        Me.ColumnHeader124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader124.Width = 0
        '
        'ColumnHeader125
        '
        Me.ColumnHeader125.Text = "敷均27"
        Me.ColumnHeader125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader125.Width = 0
        '
        'ColumnHeader126
        '
        Me.ColumnHeader126.Text = "転圧27"
        Me.ColumnHeader126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader126.Width = 0
        '
        'ColumnHeader127
        '
        Me.ColumnHeader127.Text = "DT28"
        Me.ColumnHeader127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader127.Width = 0
        '
        'ColumnHeader128
        '
        Me.ColumnHeader128.Text = "到着28"
        Me.ColumnHeader128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader128.Width = 0
        '
        'ColumnHeader129
        '
        Me.ColumnHeader129.Text = "敷均28"
        Me.ColumnHeader129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader129.Width = 0
        '
        'ColumnHeader130
        '
        Me.ColumnHeader130.Text = "転圧28"
        Me.ColumnHeader130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader130.Width = 0
        '
        'ColumnHeader131
        '
        Me.ColumnHeader131.Text = "DT29"
        Me.ColumnHeader131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader131.Width = 0
        '
        'ColumnHeader132
        '
        Me.ColumnHeader132.Text = "到着29"
        Me.ColumnHeader132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader132.Width = 0
        '
        'ColumnHeader133
        '
        Me.ColumnHeader133.Text = "敷均29"
        Me.ColumnHeader133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader133.Width = 0
        '
        'ColumnHeader134
        '
        Me.ColumnHeader134.Text = "転圧29"
        Me.ColumnHeader134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader134.Width = 0
        '
        'ColumnHeader135
        '
        Me.ColumnHeader135.Text = "DT30"
        Me.ColumnHeader135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader135.Width = 0
        '
        'ColumnHeader136
        '
        Me.ColumnHeader136.Text = "到着30"
        Me.ColumnHeader136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader136.Width = 0
        '
        'ColumnHeader137
        '
        Me.ColumnHeader137.Text = "敷均30"
        Me.ColumnHeader137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader137.Width = 0
        '
        'ColumnHeader138
        '
        Me.ColumnHeader138.Text = "転圧30"
        Me.ColumnHeader138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader138.Width = 0
        '
        'ColumnHeader139
        '
        Me.ColumnHeader139.Text = "DT31"
        Me.ColumnHeader139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader139.Width = 0
        '
        'ColumnHeader140
        '
        Me.ColumnHeader140.Text = "到着31"
        Me.ColumnHeader140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader140.Width = 0
        '
        'ColumnHeader141
        '
        Me.ColumnHeader141.Text = "敷均31"
        Me.ColumnHeader141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader141.Width = 0
        '
        'ColumnHeader142
        '
        Me.ColumnHeader142.Text = "転圧31"
        Me.ColumnHeader142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader142.Width = 0
        '
        'ColumnHeader143
        '
        Me.ColumnHeader143.Text = "DT32"
        Me.ColumnHeader143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader143.Width = 0
        '
        'ColumnHeader144
        '
        Me.ColumnHeader144.Text = "到着32"
        Me.ColumnHeader144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader144.Width = 0
        '
        'ColumnHeader145
        '
        Me.ColumnHeader145.Text = "敷均32"
        Me.ColumnHeader145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader145.Width = 0
        '
        'ColumnHeader146
        '
        Me.ColumnHeader146.Text = "転圧32"
        Me.ColumnHeader146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader146.Width = 0
        '
        'ColumnHeader147
        '
        Me.ColumnHeader147.Text = "DT33"
        Me.ColumnHeader147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader147.Width = 0
        '
        'ColumnHeader148
        '
        Me.ColumnHeader148.Text = "到着33"
        Me.ColumnHeader148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader148.Width = 0
        '
        'ColumnHeader149
        '
        Me.ColumnHeader149.Text = "敷均33"
        Me.ColumnHeader149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader149.Width = 0
        '
        'ColumnHeader150
        '
        Me.ColumnHeader150.Text = "転圧33"
        Me.ColumnHeader150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader150.Width = 0
        '
        'ColumnHeader151
        '
        Me.ColumnHeader151.Text = "DT34"
        Me.ColumnHeader151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader151.Width = 0
        '
        'ColumnHeader152
        '
        Me.ColumnHeader152.Text = "到着34"
        Me.ColumnHeader152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader152.Width = 0
        '
        'ColumnHeader153
        '
        Me.ColumnHeader153.Text = "敷均34"
        Me.ColumnHeader153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader153.Width = 0
        '
        'ColumnHeader154
        '
        Me.ColumnHeader154.Text = "転圧34"
        Me.ColumnHeader154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader154.Width = 0
        '
        'ColumnHeader155
        '
        Me.ColumnHeader155.Text = "DT35"
        Me.ColumnHeader155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader155.Width = 0
        '
        'ColumnHeader156
        '
        Me.ColumnHeader156.Text = "到着35"
        Me.ColumnHeader156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader156.Width = 0
        '
        'ColumnHeader157
        '
        Me.ColumnHeader157.Text = "敷均35"
        Me.ColumnHeader157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader157.Width = 0
        '
        'ColumnHeader158
        '
        Me.ColumnHeader158.Text = "転圧35"
        Me.ColumnHeader158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader158.Width = 0
        '
        'ColumnHeader159
        '
        Me.ColumnHeader159.Text = "DT36"
        Me.ColumnHeader159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader159.Width = 0
        '
        'ColumnHeader160
        '
        Me.ColumnHeader160.Text = "到着36"
        Me.ColumnHeader160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader160.Width = 0
        '
        'ColumnHeader161
        '
        Me.ColumnHeader161.Text = "敷均36"
        Me.ColumnHeader161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader161.Width = 0
        '
        'ColumnHeader162
        '
        Me.ColumnHeader162.Text = "転圧36"
        Me.ColumnHeader162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader162.Width = 0
        '
        'ColumnHeader163
        '
        Me.ColumnHeader163.Text = "DT37"
        Me.ColumnHeader163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader163.Width = 0
        '
        'ColumnHeader164
        '
        Me.ColumnHeader164.Text = "到着37"
        Me.ColumnHeader164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader164.Width = 0
        '
        'ColumnHeader165
        '
        Me.ColumnHeader165.Text = "敷均37"
        Me.ColumnHeader165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader165.Width = 0
        '
        'ColumnHeader166
        '
        Me.ColumnHeader166.Text = "転圧37"
        Me.ColumnHeader166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader166.Width = 0
        '
        'ColumnHeader167
        '
        Me.ColumnHeader167.Text = "DT38"
        Me.ColumnHeader167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader167.Width = 0
        '
        'ColumnHeader168
        '
        Me.ColumnHeader168.Text = "到着38"
        Me.ColumnHeader168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader168.Width = 0
        '
        'ColumnHeader169
        '
        Me.ColumnHeader169.Text = "敷均38"
        Me.ColumnHeader169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader169.Width = 0
        '
        'ColumnHeader170
        '
        Me.ColumnHeader170.Text = "転圧38"
        Me.ColumnHeader170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader170.Width = 0
        '
        'ColumnHeader171
        '
        Me.ColumnHeader171.Text = "DT39"
        Me.ColumnHeader171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader171.Width = 0
        '
        'ColumnHeader172
        '
        Me.ColumnHeader172.Text = "到着39"
        Me.ColumnHeader172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader172.Width = 0
        '
        'ColumnHeader173
        '
        Me.ColumnHeader173.Text = "敷均39"
        Me.ColumnHeader173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader173.Width = 0
        '
        'ColumnHeader174
        '
        Me.ColumnHeader174.Text = "転圧39"
        Me.ColumnHeader174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader174.Width = 0
        '
        'ColumnHeader175
        '
        Me.ColumnHeader175.Text = "DT40"
        Me.ColumnHeader175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader175.Width = 0
        '
        'ColumnHeader176
        '
        Me.ColumnHeader176.Text = "到着40"
        Me.ColumnHeader176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader176.Width = 0
        '
        'ColumnHeader177
        '
        Me.ColumnHeader177.Text = "敷均40"
        Me.ColumnHeader177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader177.Width = 0
        '
        'ColumnHeader178
        '
        Me.ColumnHeader178.Text = "転圧40"
        Me.ColumnHeader178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader178.Width = 0
        '
        'ColumnHeader179
        '
        Me.ColumnHeader179.Text = "DT41"
        Me.ColumnHeader179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader179.Width = 0
        '
        'ColumnHeader180
        '
        Me.ColumnHeader180.Text = "到着41"
        Me.ColumnHeader180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader180.Width = 0
        '
        'ColumnHeader181
        '
        Me.ColumnHeader181.Text = "敷均41"
        Me.ColumnHeader181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader181.Width = 0
        '
        'ColumnHeader182
        '
        Me.ColumnHeader182.Text = "転圧41"
        Me.ColumnHeader182.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader182.Width = 0
        '
        'ColumnHeader183
        '
        Me.ColumnHeader183.Text = "DT42"
        Me.ColumnHeader183.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader183.Width = 0
        '
        'ColumnHeader184
        '
        Me.ColumnHeader184.Text = "到着42"
        Me.ColumnHeader184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader184.Width = 0
        '
        'ColumnHeader185
        '
        Me.ColumnHeader185.Text = "敷均42"
        Me.ColumnHeader185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader185.Width = 0
        '
        'ColumnHeader186
        '
        Me.ColumnHeader186.Text = "転圧42"
        Me.ColumnHeader186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader186.Width = 0
        '
        'ColumnHeader187
        '
        Me.ColumnHeader187.Text = "DT43"
        Me.ColumnHeader187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader187.Width = 0
        '
        'ColumnHeader188
        '
        Me.ColumnHeader188.Text = "到着43"
        Me.ColumnHeader188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader188.Width = 0
        '
        'ColumnHeader189
        '
        Me.ColumnHeader189.Text = "敷均43"
        Me.ColumnHeader189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader189.Width = 0
        '
        'ColumnHeader190
        '
        Me.ColumnHeader190.Text = "転圧43"
        Me.ColumnHeader190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader190.Width = 0
        '
        'ColumnHeader191
        '
        Me.ColumnHeader191.Text = "DT44"
        Me.ColumnHeader191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader191.Width = 0
        '
        'ColumnHeader192
        '
        Me.ColumnHeader192.Text = "到着44"
        Me.ColumnHeader192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader192.Width = 0
        '
        'ColumnHeader193
        '
        Me.ColumnHeader193.Text = "敷均44"
        Me.ColumnHeader193.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader193.Width = 0
        '
        'ColumnHeader194
        '
        Me.ColumnHeader194.Text = "転圧44"
        Me.ColumnHeader194.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader194.Width = 0
        '
        'ColumnHeader195
        '
        Me.ColumnHeader195.Text = "DT45"
        Me.ColumnHeader195.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader195.Width = 0
        '
        'ColumnHeader196
        '
        Me.ColumnHeader196.Text = "到着45"
        Me.ColumnHeader196.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader196.Width = 0
        '
        'ColumnHeader197
        '
        Me.ColumnHeader197.Text = "敷均45"
        Me.ColumnHeader197.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader197.Width = 0
        '
        'ColumnHeader198
        '
        Me.ColumnHeader198.Text = "転圧45"
        Me.ColumnHeader198.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader198.Width = 0
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "DT46"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader11.Width = 0
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "到着46"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader12.Width = 0
        '
        'ColumnHeader199
        '
        Me.ColumnHeader199.Text = "敷均46"
        Me.ColumnHeader199.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader199.Width = 0
        '
        'ColumnHeader200
        '
        Me.ColumnHeader200.Text = "転圧46"
        Me.ColumnHeader200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader200.Width = 0
        '
        'ColumnHeader201
        '
        Me.ColumnHeader201.Text = "DT47"
        Me.ColumnHeader201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader201.Width = 0
        '
        'ColumnHeader202
        '
        Me.ColumnHeader202.Text = "到着47"
        Me.ColumnHeader202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader202.Width = 0
        '
        'ColumnHeader203
        '
        Me.ColumnHeader203.Text = "敷均47"
        Me.ColumnHeader203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader203.Width = 0
        '
        'ColumnHeader204
        '
        Me.ColumnHeader204.Text = "転圧47"
        Me.ColumnHeader204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader204.Width = 0
        '
        'ColumnHeader205
        '
        Me.ColumnHeader205.Text = "DT48"
        Me.ColumnHeader205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader205.Width = 0
        '
        'ColumnHeader206
        '
        Me.ColumnHeader206.Text = "到着48"
        Me.ColumnHeader206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader206.Width = 0
        '
        'ColumnHeader207
        '
        Me.ColumnHeader207.Text = "敷均48"
        Me.ColumnHeader207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader207.Width = 0
        '
        'ColumnHeader208
        '
        Me.ColumnHeader208.Text = "転圧48"
        Me.ColumnHeader208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader208.Width = 0
        '
        'ColumnHeader209
        '
        Me.ColumnHeader209.Text = "DT49"
        Me.ColumnHeader209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader209.Width = 0
        '
        'ColumnHeader210
        '
        Me.ColumnHeader210.Text = "到着49"
        Me.ColumnHeader210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader210.Width = 0
        '
        'ColumnHeader211
        '
        Me.ColumnHeader211.Text = "敷均49"
        Me.ColumnHeader211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader211.Width = 0
        '
        'ColumnHeader212
        '
        Me.ColumnHeader212.Text = "転圧49"
        Me.ColumnHeader212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader212.Width = 0
        '
        'ColumnHeader213
        '
        Me.ColumnHeader213.Text = "DT50"
        Me.ColumnHeader213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader213.Width = 0
        '
        'ColumnHeader214
        '
        Me.ColumnHeader214.Text = "到着50"
        Me.ColumnHeader214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader214.Width = 0
        '
        'ColumnHeader215
        '
        Me.ColumnHeader215.Text = "敷均50"
        Me.ColumnHeader215.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader215.Width = 0
        '
        'ColumnHeader216
        '
        Me.ColumnHeader216.Text = "転圧50"
        Me.ColumnHeader216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader216.Width = 0
        '
        'ColumnHeader217
        '
        Me.ColumnHeader217.Text = "DT51"
        Me.ColumnHeader217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader217.Width = 0
        '
        'ColumnHeader218
        '
        Me.ColumnHeader218.Text = "到着51"
        Me.ColumnHeader218.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader218.Width = 0
        '
        'ColumnHeader219
        '
        Me.ColumnHeader219.Text = "敷均51"
        Me.ColumnHeader219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader219.Width = 0
        '
        'ColumnHeader220
        '
        Me.ColumnHeader220.Text = "転圧51"
        Me.ColumnHeader220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader220.Width = 0
        '
        'ColumnHeader221
        '
        Me.ColumnHeader221.Text = "DT52"
        Me.ColumnHeader221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader221.Width = 0
        '
        'ColumnHeader222
        '
        Me.ColumnHeader222.Text = "到着52"
        Me.ColumnHeader222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader222.Width = 0
        '
        'ColumnHeader223
        '
        Me.ColumnHeader223.Text = "敷均52"
        Me.ColumnHeader223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader223.Width = 0
        '
        'ColumnHeader224
        '
        Me.ColumnHeader224.Text = "転圧52"
        Me.ColumnHeader224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader224.Width = 0
        '
        'ColumnHeader225
        '
        Me.ColumnHeader225.Text = "DT53"
        Me.ColumnHeader225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader225.Width = 0
        '
        'ColumnHeader226
        '
        Me.ColumnHeader226.Text = "到着53"
        Me.ColumnHeader226.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader226.Width = 0
        '
        'ColumnHeader227
        '
        Me.ColumnHeader227.Text = "敷均53"
        Me.ColumnHeader227.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader227.Width = 0
        '
        'ColumnHeader228
        '
        Me.ColumnHeader228.Text = "転圧53"
        Me.ColumnHeader228.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader228.Width = 0
        '
        'ColumnHeader229
        '
        Me.ColumnHeader229.Text = "DT54"
        Me.ColumnHeader229.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader229.Width = 0
        '
        'ColumnHeader230
        '
        Me.ColumnHeader230.Text = "到着54"
        Me.ColumnHeader230.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader230.Width = 0
        '
        'ColumnHeader231
        '
        Me.ColumnHeader231.Text = "敷均54"
        Me.ColumnHeader231.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader231.Width = 0
        '
        'ColumnHeader232
        '
        Me.ColumnHeader232.Text = "転圧54"
        Me.ColumnHeader232.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader232.Width = 0
        '
        'ColumnHeader233
        '
        Me.ColumnHeader233.Text = "DT55"
        Me.ColumnHeader233.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader233.Width = 0
        '
        'ColumnHeader234
        '
        Me.ColumnHeader234.Text = "到着55"
        Me.ColumnHeader234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader234.Width = 0
        '
        'ColumnHeader235
        '
        Me.ColumnHeader235.Text = "敷均55"
        Me.ColumnHeader235.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader235.Width = 0
        '
        'ColumnHeader236
        '
        Me.ColumnHeader236.Text = "転圧55"
        Me.ColumnHeader236.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader236.Width = 0
        '
        'ColumnHeader237
        '
        Me.ColumnHeader237.Text = "DT56"
        Me.ColumnHeader237.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader237.Width = 0
        '
        'ColumnHeader238
        '
        Me.ColumnHeader238.Text = "到着56"
        Me.ColumnHeader238.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader238.Width = 0
        '
        'ColumnHeader239
        '
        Me.ColumnHeader239.Text = "敷均56"
        Me.ColumnHeader239.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader239.Width = 0
        '
        'ColumnHeader240
        '
        Me.ColumnHeader240.Text = "転圧56"
        Me.ColumnHeader240.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader240.Width = 0
        '
        'ColumnHeader241
        '
        Me.ColumnHeader241.Text = "DT57"
        Me.ColumnHeader241.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader241.Width = 0
        '
        'ColumnHeader242
        '
        Me.ColumnHeader242.Text = "到着57"
        Me.ColumnHeader242.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader242.Width = 0
        '
        'ColumnHeader243
        '
        Me.ColumnHeader243.Text = "敷均57"
        Me.ColumnHeader243.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader243.Width = 0
        '
        'ColumnHeader244
        '
        Me.ColumnHeader244.Text = "転圧57"
        Me.ColumnHeader244.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader244.Width = 0
        '
        'ColumnHeader245
        '
        Me.ColumnHeader245.Text = "DT58"
        Me.ColumnHeader245.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader245.Width = 0
        '
        'ColumnHeader246
        '
        Me.ColumnHeader246.Text = "到着58"
        Me.ColumnHeader246.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader246.Width = 0
        '
        'ColumnHeader247
        '
        Me.ColumnHeader247.Text = "敷均58"
        Me.ColumnHeader247.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader247.Width = 0
        '
        'ColumnHeader248
        '
        Me.ColumnHeader248.Text = "転圧58"
        Me.ColumnHeader248.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader248.Width = 0
        '
        'ColumnHeader249
        '
        Me.ColumnHeader249.Text = "DT59"
        Me.ColumnHeader249.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader249.Width = 0
        '
        'ColumnHeader250
        '
        Me.ColumnHeader250.Text = "到着59"
        Me.ColumnHeader250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader250.Width = 0
        '
        'ColumnHeader251
        '
        Me.ColumnHeader251.Text = "敷均59"
        Me.ColumnHeader251.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader251.Width = 0
        '
        'ColumnHeader252
        '
        Me.ColumnHeader252.Text = "転圧59"
        Me.ColumnHeader252.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader252.Width = 0
        '
        'ColumnHeader253
        '
        Me.ColumnHeader253.Text = "DT60"
        Me.ColumnHeader253.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader253.Width = 0
        '
        'ColumnHeader254
        '
        Me.ColumnHeader254.Text = "到着60"
        Me.ColumnHeader254.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader254.Width = 0
        '
        'ColumnHeader255
        '
        Me.ColumnHeader255.Text = "敷均60"
        Me.ColumnHeader255.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader255.Width = 0
        '
        'ColumnHeader256
        '
        Me.ColumnHeader256.Text = "転圧60"
        Me.ColumnHeader256.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader256.Width = 0
        '
        'ColumnHeader257
        '
        Me.ColumnHeader257.Text = "到着温度"
        Me.ColumnHeader257.Width = 0
        '
        'ColumnHeader258
        '
        Me.ColumnHeader258.Text = "敷均温度"
        Me.ColumnHeader258.Width = 0
        '
        'ColumnHeader259
        '
        Me.ColumnHeader259.Text = "転圧温度"
        Me.ColumnHeader259.Width = 0
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(0, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(4, 618)
        Me.Splitter1.TabIndex = 155
        Me.Splitter1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(83, 366)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(679, 225)
        Me.Panel1.TabIndex = 154
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.DodgerBlue
        Me.GroupBox1.Controls.Add(Me.RB管理図3)
        Me.GroupBox1.Controls.Add(Me.RB管理図2)
        Me.GroupBox1.Controls.Add(Me.RB管理図1)
        Me.GroupBox1.Controls.Add(Me.Lb転圧温度)
        Me.GroupBox1.Controls.Add(Me.Lb敷均温度)
        Me.GroupBox1.Controls.Add(Me.Lb到着温度)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.転圧TBox20)
        Me.GroupBox1.Controls.Add(Me.転圧TBox19)
        Me.GroupBox1.Controls.Add(Me.転圧TBox18)
        Me.GroupBox1.Controls.Add(Me.転圧TBox17)
        Me.GroupBox1.Controls.Add(Me.転圧TBox16)
        Me.GroupBox1.Controls.Add(Me.転圧TBox15)
        Me.GroupBox1.Controls.Add(Me.転圧TBox14)
        Me.GroupBox1.Controls.Add(Me.転圧TBox13)
        Me.GroupBox1.Controls.Add(Me.転圧TBox12)
        Me.GroupBox1.Controls.Add(Me.転圧TBox11)
        Me.GroupBox1.Controls.Add(Me.転圧TBox10)
        Me.GroupBox1.Controls.Add(Me.転圧TBox9)
        Me.GroupBox1.Controls.Add(Me.転圧TBox8)
        Me.GroupBox1.Controls.Add(Me.転圧TBox7)
        Me.GroupBox1.Controls.Add(Me.転圧TBox6)
        Me.GroupBox1.Controls.Add(Me.転圧TBox5)
        Me.GroupBox1.Controls.Add(Me.転圧TBox4)
        Me.GroupBox1.Controls.Add(Me.転圧TBox3)
        Me.GroupBox1.Controls.Add(Me.転圧TBox2)
        Me.GroupBox1.Controls.Add(Me.転圧TBox1)
        Me.GroupBox1.Controls.Add(Me.敷均TBox20)
        Me.GroupBox1.Controls.Add(Me.敷均TBox19)
        Me.GroupBox1.Controls.Add(Me.敷均TBox18)
        Me.GroupBox1.Controls.Add(Me.敷均TBox17)
        Me.GroupBox1.Controls.Add(Me.敷均TBox16)
        Me.GroupBox1.Controls.Add(Me.敷均TBox15)
        Me.GroupBox1.Controls.Add(Me.敷均TBox14)
        Me.GroupBox1.Controls.Add(Me.敷均TBox13)
        Me.GroupBox1.Controls.Add(Me.敷均TBox12)
        Me.GroupBox1.Controls.Add(Me.敷均TBox11)
        Me.GroupBox1.Controls.Add(Me.敷均TBox10)
        Me.GroupBox1.Controls.Add(Me.敷均TBox9)
        Me.GroupBox1.Controls.Add(Me.敷均TBox8)
        Me.GroupBox1.Controls.Add(Me.敷均TBox7)
        Me.GroupBox1.Controls.Add(Me.敷均TBox6)
        Me.GroupBox1.Controls.Add(Me.敷均TBox5)
        Me.GroupBox1.Controls.Add(Me.敷均TBox4)
        Me.GroupBox1.Controls.Add(Me.敷均TBox3)
        Me.GroupBox1.Controls.Add(Me.敷均TBox2)
        Me.GroupBox1.Controls.Add(Me.敷均TBox1)
        Me.GroupBox1.Controls.Add(Me.到着TBox20)
        Me.GroupBox1.Controls.Add(Me.到着TBox19)
        Me.GroupBox1.Controls.Add(Me.到着TBox18)
        Me.GroupBox1.Controls.Add(Me.到着TBox17)
        Me.GroupBox1.Controls.Add(Me.到着TBox16)
        Me.GroupBox1.Controls.Add(Me.到着TBox15)
        Me.GroupBox1.Controls.Add(Me.到着TBox14)
        Me.GroupBox1.Controls.Add(Me.到着TBox13)
        Me.GroupBox1.Controls.Add(Me.到着TBox12)
        Me.GroupBox1.Controls.Add(Me.到着TBox11)
        Me.GroupBox1.Controls.Add(Me.到着TBox10)
        Me.GroupBox1.Controls.Add(Me.到着TBox9)
        Me.GroupBox1.Controls.Add(Me.到着TBox8)
        Me.GroupBox1.Controls.Add(Me.到着TBox7)
        Me.GroupBox1.Controls.Add(Me.到着TBox6)
        Me.GroupBox1.Controls.Add(Me.到着TBox5)
        Me.GroupBox1.Controls.Add(Me.到着TBox4)
        Me.GroupBox1.Controls.Add(Me.到着TBox3)
        Me.GroupBox1.Controls.Add(Me.到着TBox2)
        Me.GroupBox1.Controls.Add(Me.到着TBox1)
        Me.GroupBox1.Controls.Add(Me.Lbl18)
        Me.GroupBox1.Controls.Add(Me.Lbl17)
        Me.GroupBox1.Controls.Add(Me.Lbl19)
        Me.GroupBox1.Controls.Add(Me.Lbl16)
        Me.GroupBox1.Controls.Add(Me.Lbl20)
        Me.GroupBox1.Controls.Add(Me.Lbl13)
        Me.GroupBox1.Controls.Add(Me.Lbl12)
        Me.GroupBox1.Controls.Add(Me.Lbl14)
        Me.GroupBox1.Controls.Add(Me.Lbl11)
        Me.GroupBox1.Controls.Add(Me.Lbl15)
        Me.GroupBox1.Controls.Add(Me.Lbl8)
        Me.GroupBox1.Controls.Add(Me.Lbl7)
        Me.GroupBox1.Controls.Add(Me.Lbl9)
        Me.GroupBox1.Controls.Add(Me.Lbl6)
        Me.GroupBox1.Controls.Add(Me.Lbl10)
        Me.GroupBox1.Controls.Add(Me.Lbl3)
        Me.GroupBox1.Controls.Add(Me.Lbl2)
        Me.GroupBox1.Controls.Add(Me.Lbl4)
        Me.GroupBox1.Controls.Add(Me.Lbl1)
        Me.GroupBox1.Controls.Add(Me.Lbl5)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(10, 261)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(845, 99)
        Me.GroupBox1.TabIndex = 153
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "アスファルト温度管理図（１）　ダンプトラック　1台目～２０台目"
        '
        'RB管理図3
        '
        Me.RB管理図3.AutoSize = True
        Me.RB管理図3.BackColor = System.Drawing.Color.White
        Me.RB管理図3.ForeColor = System.Drawing.Color.Black
        Me.RB管理図3.Location = New System.Drawing.Point(735, 71)
        Me.RB管理図3.Name = "RB管理図3"
        Me.RB管理図3.Size = New System.Drawing.Size(103, 16)
        Me.RB管理図3.TabIndex = 252
        Me.RB管理図3.TabStop = True
        Me.RB管理図3.Text = "温度管理図（３）"
        Me.RB管理図3.UseVisualStyleBackColor = False
        '
        'RB管理図2
        '
        Me.RB管理図2.AutoSize = True
        Me.RB管理図2.BackColor = System.Drawing.Color.White
        Me.RB管理図2.ForeColor = System.Drawing.Color.Black
        Me.RB管理図2.Location = New System.Drawing.Point(735, 49)
        Me.RB管理図2.Name = "RB管理図2"
        Me.RB管理図2.Size = New System.Drawing.Size(103, 16)
        Me.RB管理図2.TabIndex = 251
        Me.RB管理図2.TabStop = True
        Me.RB管理図2.Text = "温度管理図（２）"
        Me.RB管理図2.UseVisualStyleBackColor = False
        '
        'RB管理図1
        '
        Me.RB管理図1.AutoSize = True
        Me.RB管理図1.BackColor = System.Drawing.Color.White
        Me.RB管理図1.ForeColor = System.Drawing.Color.Black
        Me.RB管理図1.Location = New System.Drawing.Point(735, 27)
        Me.RB管理図1.Name = "RB管理図1"
        Me.RB管理図1.Size = New System.Drawing.Size(103, 16)
        Me.RB管理図1.TabIndex = 250
        Me.RB管理図1.TabStop = True
        Me.RB管理図1.Text = "温度管理図（１）"
        Me.RB管理図1.UseVisualStyleBackColor = False
        '
        'Lb転圧温度
        '
        Me.Lb転圧温度.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lb転圧温度.Location = New System.Drawing.Point(6, 71)
        Me.Lb転圧温度.Name = "Lb転圧温度"
        Me.Lb転圧温度.Size = New System.Drawing.Size(91, 19)
        Me.Lb転圧温度.TabIndex = 249
        Me.Lb転圧温度.Text = "転　圧　温　度"
        Me.Lb転圧温度.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb敷均温度
        '
        Me.Lb敷均温度.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lb敷均温度.Location = New System.Drawing.Point(6, 52)
        Me.Lb敷均温度.Name = "Lb敷均温度"
        Me.Lb敷均温度.Size = New System.Drawing.Size(91, 19)
        Me.Lb敷均温度.TabIndex = 248
        Me.Lb敷均温度.Text = "敷　均　温　度"
        Me.Lb敷均温度.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb到着温度
        '
        Me.Lb到着温度.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lb到着温度.Location = New System.Drawing.Point(6, 33)
        Me.Lb到着温度.Name = "Lb到着温度"
        Me.Lb到着温度.Size = New System.Drawing.Size(91, 19)
        Me.Lb到着温度.TabIndex = 247
        Me.Lb到着温度.Text = "到　着　温　度"
        Me.Lb到着温度.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Location = New System.Drawing.Point(6, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 16)
        Me.Label12.TabIndex = 170
        Me.Label12.Text = "台　　　　数"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '転圧TBox20
        '
        Me.転圧TBox20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox20.Location = New System.Drawing.Point(692, 71)
        Me.転圧TBox20.Name = "転圧TBox20"
        Me.転圧TBox20.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox20.TabIndex = 246
        Me.転圧TBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox19
        '
        Me.転圧TBox19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox19.Location = New System.Drawing.Point(661, 71)
        Me.転圧TBox19.Name = "転圧TBox19"
        Me.転圧TBox19.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox19.TabIndex = 245
        Me.転圧TBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox18
        '
        Me.転圧TBox18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox18.Location = New System.Drawing.Point(630, 71)
        Me.転圧TBox18.Name = "転圧TBox18"
        Me.転圧TBox18.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox18.TabIndex = 244
        Me.転圧TBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox17
        '
        Me.転圧TBox17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox17.Location = New System.Drawing.Point(599, 71)
        Me.転圧TBox17.Name = "転圧TBox17"
        Me.転圧TBox17.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox17.TabIndex = 243
        Me.転圧TBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox16
        '
        Me.転圧TBox16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox16.Location = New System.Drawing.Point(568, 71)
        Me.転圧TBox16.Name = "転圧TBox16"
        Me.転圧TBox16.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox16.TabIndex = 242
        Me.転圧TBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox15
        '
        Me.転圧TBox15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox15.Location = New System.Drawing.Point(537, 71)
        Me.転圧TBox15.Name = "転圧TBox15"
        Me.転圧TBox15.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox15.TabIndex = 241
        Me.転圧TBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox14
        '
        Me.転圧TBox14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox14.Location = New System.Drawing.Point(506, 71)
        Me.転圧TBox14.Name = "転圧TBox14"
        Me.転圧TBox14.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox14.TabIndex = 240
        Me.転圧TBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox13
        '
        Me.転圧TBox13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox13.Location = New System.Drawing.Point(475, 71)
        Me.転圧TBox13.Name = "転圧TBox13"
        Me.転圧TBox13.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox13.TabIndex = 239
        Me.転圧TBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox12
        '
        Me.転圧TBox12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox12.Location = New System.Drawing.Point(444, 71)
        Me.転圧TBox12.Name = "転圧TBox12"
        Me.転圧TBox12.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox12.TabIndex = 238
        Me.転圧TBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox11
        '
        Me.転圧TBox11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox11.Location = New System.Drawing.Point(413, 71)
        Me.転圧TBox11.Name = "転圧TBox11"
        Me.転圧TBox11.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox11.TabIndex = 237
        Me.転圧TBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox10
        '
        Me.転圧TBox10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox10.Location = New System.Drawing.Point(382, 71)
        Me.転圧TBox10.Name = "転圧TBox10"
        Me.転圧TBox10.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox10.TabIndex = 236
        Me.転圧TBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox9
        '
        Me.転圧TBox9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox9.Location = New System.Drawing.Point(351, 71)
        Me.転圧TBox9.Name = "転圧TBox9"
        Me.転圧TBox9.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox9.TabIndex = 235
        Me.転圧TBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox8
        '
        Me.転圧TBox8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox8.Location = New System.Drawing.Point(320, 71)
        Me.転圧TBox8.Name = "転圧TBox8"
        Me.転圧TBox8.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox8.TabIndex = 234
        Me.転圧TBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox7
        '
        Me.転圧TBox7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox7.Location = New System.Drawing.Point(289, 71)
        Me.転圧TBox7.Name = "転圧TBox7"
        Me.転圧TBox7.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox7.TabIndex = 233
        Me.転圧TBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox6
        '
        Me.転圧TBox6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox6.Location = New System.Drawing.Point(258, 71)
        Me.転圧TBox6.Name = "転圧TBox6"
        Me.転圧TBox6.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox6.TabIndex = 232
        Me.転圧TBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox5
        '
        Me.転圧TBox5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox5.Location = New System.Drawing.Point(227, 71)
        Me.転圧TBox5.Name = "転圧TBox5"
        Me.転圧TBox5.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox5.TabIndex = 231
        Me.転圧TBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox4
        '
        Me.転圧TBox4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox4.Location = New System.Drawing.Point(196, 71)
        Me.転圧TBox4.Name = "転圧TBox4"
        Me.転圧TBox4.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox4.TabIndex = 230
        Me.転圧TBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox3
        '
        Me.転圧TBox3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox3.Location = New System.Drawing.Point(165, 71)
        Me.転圧TBox3.Name = "転圧TBox3"
        Me.転圧TBox3.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox3.TabIndex = 229
        Me.転圧TBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox2
        '
        Me.転圧TBox2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox2.Location = New System.Drawing.Point(134, 71)
        Me.転圧TBox2.Name = "転圧TBox2"
        Me.転圧TBox2.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox2.TabIndex = 228
        Me.転圧TBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '転圧TBox1
        '
        Me.転圧TBox1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.転圧TBox1.Location = New System.Drawing.Point(103, 71)
        Me.転圧TBox1.Name = "転圧TBox1"
        Me.転圧TBox1.Size = New System.Drawing.Size(31, 19)
        Me.転圧TBox1.TabIndex = 227
        Me.転圧TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox20
        '
        Me.敷均TBox20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox20.Location = New System.Drawing.Point(692, 52)
        Me.敷均TBox20.Name = "敷均TBox20"
        Me.敷均TBox20.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox20.TabIndex = 226
        Me.敷均TBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox19
        '
        Me.敷均TBox19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox19.Location = New System.Drawing.Point(661, 52)
        Me.敷均TBox19.Name = "敷均TBox19"
        Me.敷均TBox19.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox19.TabIndex = 225
        Me.敷均TBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox18
        '
        Me.敷均TBox18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox18.Location = New System.Drawing.Point(630, 52)
        Me.敷均TBox18.Name = "敷均TBox18"
        Me.敷均TBox18.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox18.TabIndex = 224
        Me.敷均TBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox17
        '
        Me.敷均TBox17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox17.Location = New System.Drawing.Point(599, 52)
        Me.敷均TBox17.Name = "敷均TBox17"
        Me.敷均TBox17.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox17.TabIndex = 223
        Me.敷均TBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox16
        '
        Me.敷均TBox16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox16.Location = New System.Drawing.Point(568, 52)
        Me.敷均TBox16.Name = "敷均TBox16"
        Me.敷均TBox16.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox16.TabIndex = 222
        Me.敷均TBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox15
        '
        Me.敷均TBox15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox15.Location = New System.Drawing.Point(537, 52)
        Me.敷均TBox15.Name = "敷均TBox15"
        Me.敷均TBox15.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox15.TabIndex = 221
        Me.敷均TBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox14
        '
        Me.敷均TBox14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox14.Location = New System.Drawing.Point(506, 52)
        Me.敷均TBox14.Name = "敷均TBox14"
        Me.敷均TBox14.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox14.TabIndex = 220
        Me.敷均TBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox13
        '
        Me.敷均TBox13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox13.Location = New System.Drawing.Point(475, 52)
        Me.敷均TBox13.Name = "敷均TBox13"
        Me.敷均TBox13.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox13.TabIndex = 219
        Me.敷均TBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox12
        '
        Me.敷均TBox12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox12.Location = New System.Drawing.Point(444, 52)
        Me.敷均TBox12.Name = "敷均TBox12"
        Me.敷均TBox12.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox12.TabIndex = 218
        Me.敷均TBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox11
        '
        Me.敷均TBox11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox11.Location = New System.Drawing.Point(413, 52)
        Me.敷均TBox11.Name = "敷均TBox11"
        Me.敷均TBox11.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox11.TabIndex = 217
        Me.敷均TBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox10
        '
        Me.敷均TBox10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox10.Location = New System.Drawing.Point(382, 52)
        Me.敷均TBox10.Name = "敷均TBox10"
        Me.敷均TBox10.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox10.TabIndex = 216
        Me.敷均TBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox9
        '
        Me.敷均TBox9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox9.Location = New System.Drawing.Point(351, 52)
        Me.敷均TBox9.Name = "敷均TBox9"
        Me.敷均TBox9.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox9.TabIndex = 215
        Me.敷均TBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox8
        '
        Me.敷均TBox8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox8.Location = New System.Drawing.Point(320, 52)
        Me.敷均TBox8.Name = "敷均TBox8"
        Me.敷均TBox8.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox8.TabIndex = 214
        Me.敷均TBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox7
        '
        Me.敷均TBox7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox7.Location = New System.Drawing.Point(289, 52)
        Me.敷均TBox7.Name = "敷均TBox7"
        Me.敷均TBox7.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox7.TabIndex = 213
        Me.敷均TBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox6
        '
        Me.敷均TBox6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox6.Location = New System.Drawing.Point(258, 52)
        Me.敷均TBox6.Name = "敷均TBox6"
        Me.敷均TBox6.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox6.TabIndex = 212
        Me.敷均TBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox5
        '
        Me.敷均TBox5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox5.Location = New System.Drawing.Point(227, 52)
        Me.敷均TBox5.Name = "敷均TBox5"
        Me.敷均TBox5.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox5.TabIndex = 211
        Me.敷均TBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox4
        '
        Me.敷均TBox4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox4.Location = New System.Drawing.Point(196, 52)
        Me.敷均TBox4.Name = "敷均TBox4"
        Me.敷均TBox4.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox4.TabIndex = 210
        Me.敷均TBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox3
        '
        Me.敷均TBox3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox3.Location = New System.Drawing.Point(165, 52)
        Me.敷均TBox3.Name = "敷均TBox3"
        Me.敷均TBox3.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox3.TabIndex = 209
        Me.敷均TBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox2
        '
        Me.敷均TBox2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox2.Location = New System.Drawing.Point(134, 52)
        Me.敷均TBox2.Name = "敷均TBox2"
        Me.敷均TBox2.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox2.TabIndex = 208
        Me.敷均TBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '敷均TBox1
        '
        Me.敷均TBox1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.敷均TBox1.Location = New System.Drawing.Point(103, 52)
        Me.敷均TBox1.Name = "敷均TBox1"
        Me.敷均TBox1.Size = New System.Drawing.Size(31, 19)
        Me.敷均TBox1.TabIndex = 207
        Me.敷均TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox20
        '
        Me.到着TBox20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox20.Location = New System.Drawing.Point(692, 33)
        Me.到着TBox20.Name = "到着TBox20"
        Me.到着TBox20.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox20.TabIndex = 206
        Me.到着TBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox19
        '
        Me.到着TBox19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox19.Location = New System.Drawing.Point(661, 33)
        Me.到着TBox19.Name = "到着TBox19"
        Me.到着TBox19.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox19.TabIndex = 205
        Me.到着TBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox18
        '
        Me.到着TBox18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox18.Location = New System.Drawing.Point(630, 33)
        Me.到着TBox18.Name = "到着TBox18"
        Me.到着TBox18.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox18.TabIndex = 204
        Me.到着TBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox17
        '
        Me.到着TBox17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox17.Location = New System.Drawing.Point(599, 33)
        Me.到着TBox17.Name = "到着TBox17"
        Me.到着TBox17.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox17.TabIndex = 203
        Me.到着TBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox16
        '
        Me.到着TBox16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox16.Location = New System.Drawing.Point(568, 33)
        Me.到着TBox16.Name = "到着TBox16"
        Me.到着TBox16.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox16.TabIndex = 202
        Me.到着TBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox15
        '
        Me.到着TBox15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox15.Location = New System.Drawing.Point(537, 33)
        Me.到着TBox15.Name = "到着TBox15"
        Me.到着TBox15.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox15.TabIndex = 201
        Me.到着TBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox14
        '
        Me.到着TBox14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox14.Location = New System.Drawing.Point(506, 33)
        Me.到着TBox14.Name = "到着TBox14"
        Me.到着TBox14.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox14.TabIndex = 200
        Me.到着TBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox13
        '
        Me.到着TBox13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox13.Location = New System.Drawing.Point(475, 33)
        Me.到着TBox13.Name = "到着TBox13"
        Me.到着TBox13.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox13.TabIndex = 199
        Me.到着TBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox12
        '
        Me.到着TBox12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox12.Location = New System.Drawing.Point(444, 33)
        Me.到着TBox12.Name = "到着TBox12"
        Me.到着TBox12.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox12.TabIndex = 198
        Me.到着TBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox11
        '
        Me.到着TBox11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox11.Location = New System.Drawing.Point(413, 33)
        Me.到着TBox11.Name = "到着TBox11"
        Me.到着TBox11.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox11.TabIndex = 197
        Me.到着TBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox10
        '
        Me.到着TBox10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox10.Location = New System.Drawing.Point(382, 33)
        Me.到着TBox10.Name = "到着TBox10"
        Me.到着TBox10.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox10.TabIndex = 196
        Me.到着TBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox9
        '
        Me.到着TBox9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox9.Location = New System.Drawing.Point(351, 33)
        Me.到着TBox9.Name = "到着TBox9"
        Me.到着TBox9.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox9.TabIndex = 195
        Me.到着TBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox8
        '
        Me.到着TBox8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox8.Location = New System.Drawing.Point(320, 33)
        Me.到着TBox8.Name = "到着TBox8"
        Me.到着TBox8.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox8.TabIndex = 194
        Me.到着TBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox7
        '
        Me.到着TBox7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox7.Location = New System.Drawing.Point(289, 33)
        Me.到着TBox7.Name = "到着TBox7"
        Me.到着TBox7.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox7.TabIndex = 193
        Me.到着TBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox6
        '
        Me.到着TBox6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox6.Location = New System.Drawing.Point(258, 33)
        Me.到着TBox6.Name = "到着TBox6"
        Me.到着TBox6.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox6.TabIndex = 192
        Me.到着TBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox5
        '
        Me.到着TBox5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox5.Location = New System.Drawing.Point(227, 33)
        Me.到着TBox5.Name = "到着TBox5"
        Me.到着TBox5.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox5.TabIndex = 191
        Me.到着TBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox4
        '
        Me.到着TBox4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox4.Location = New System.Drawing.Point(196, 33)
        Me.到着TBox4.Name = "到着TBox4"
        Me.到着TBox4.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox4.TabIndex = 190
        Me.到着TBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox3
        '
        Me.到着TBox3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox3.Location = New System.Drawing.Point(165, 33)
        Me.到着TBox3.Name = "到着TBox3"
        Me.到着TBox3.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox3.TabIndex = 189
        Me.到着TBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox2
        '
        Me.到着TBox2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox2.Location = New System.Drawing.Point(134, 33)
        Me.到着TBox2.Name = "到着TBox2"
        Me.到着TBox2.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox2.TabIndex = 188
        Me.到着TBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '到着TBox1
        '
        Me.到着TBox1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.到着TBox1.Location = New System.Drawing.Point(103, 33)
        Me.到着TBox1.Name = "到着TBox1"
        Me.到着TBox1.Size = New System.Drawing.Size(31, 19)
        Me.到着TBox1.TabIndex = 187
        Me.到着TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl18
        '
        Me.Lbl18.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl18.Location = New System.Drawing.Point(630, 15)
        Me.Lbl18.Name = "Lbl18"
        Me.Lbl18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl18.Size = New System.Drawing.Size(31, 16)
        Me.Lbl18.TabIndex = 165
        Me.Lbl18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl17
        '
        Me.Lbl17.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl17.Location = New System.Drawing.Point(599, 15)
        Me.Lbl17.Name = "Lbl17"
        Me.Lbl17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl17.Size = New System.Drawing.Size(31, 16)
        Me.Lbl17.TabIndex = 163
        Me.Lbl17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl19
        '
        Me.Lbl19.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl19.Location = New System.Drawing.Point(661, 15)
        Me.Lbl19.Name = "Lbl19"
        Me.Lbl19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl19.Size = New System.Drawing.Size(31, 16)
        Me.Lbl19.TabIndex = 166
        Me.Lbl19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl16
        '
        Me.Lbl16.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl16.Location = New System.Drawing.Point(568, 15)
        Me.Lbl16.Name = "Lbl16"
        Me.Lbl16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl16.Size = New System.Drawing.Size(31, 16)
        Me.Lbl16.TabIndex = 164
        Me.Lbl16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl20
        '
        Me.Lbl20.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl20.Location = New System.Drawing.Point(692, 15)
        Me.Lbl20.Name = "Lbl20"
        Me.Lbl20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl20.Size = New System.Drawing.Size(31, 16)
        Me.Lbl20.TabIndex = 167
        Me.Lbl20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl13
        '
        Me.Lbl13.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl13.Location = New System.Drawing.Point(475, 15)
        Me.Lbl13.Name = "Lbl13"
        Me.Lbl13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl13.Size = New System.Drawing.Size(31, 16)
        Me.Lbl13.TabIndex = 160
        Me.Lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl12
        '
        Me.Lbl12.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl12.Location = New System.Drawing.Point(444, 15)
        Me.Lbl12.Name = "Lbl12"
        Me.Lbl12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl12.Size = New System.Drawing.Size(31, 16)
        Me.Lbl12.TabIndex = 158
        Me.Lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl14
        '
        Me.Lbl14.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl14.Location = New System.Drawing.Point(506, 15)
        Me.Lbl14.Name = "Lbl14"
        Me.Lbl14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl14.Size = New System.Drawing.Size(31, 16)
        Me.Lbl14.TabIndex = 161
        Me.Lbl14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl11
        '
        Me.Lbl11.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl11.Location = New System.Drawing.Point(413, 15)
        Me.Lbl11.Name = "Lbl11"
        Me.Lbl11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl11.Size = New System.Drawing.Size(31, 16)
        Me.Lbl11.TabIndex = 159
        Me.Lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl15
        '
        Me.Lbl15.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl15.Location = New System.Drawing.Point(537, 15)
        Me.Lbl15.Name = "Lbl15"
        Me.Lbl15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl15.Size = New System.Drawing.Size(31, 16)
        Me.Lbl15.TabIndex = 162
        Me.Lbl15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl8
        '
        Me.Lbl8.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl8.Location = New System.Drawing.Point(320, 15)
        Me.Lbl8.Name = "Lbl8"
        Me.Lbl8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl8.Size = New System.Drawing.Size(31, 16)
        Me.Lbl8.TabIndex = 155
        Me.Lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl7
        '
        Me.Lbl7.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl7.Location = New System.Drawing.Point(289, 15)
        Me.Lbl7.Name = "Lbl7"
        Me.Lbl7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl7.Size = New System.Drawing.Size(31, 16)
        Me.Lbl7.TabIndex = 153
        Me.Lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl9
        '
        Me.Lbl9.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl9.Location = New System.Drawing.Point(351, 15)
        Me.Lbl9.Name = "Lbl9"
        Me.Lbl9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl9.Size = New System.Drawing.Size(31, 16)
        Me.Lbl9.TabIndex = 156
        Me.Lbl9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl6
        '
        Me.Lbl6.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl6.Location = New System.Drawing.Point(258, 15)
        Me.Lbl6.Name = "Lbl6"
        Me.Lbl6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl6.Size = New System.Drawing.Size(31, 16)
        Me.Lbl6.TabIndex = 154
        Me.Lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl10
        '
        Me.Lbl10.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl10.Location = New System.Drawing.Point(382, 15)
        Me.Lbl10.Name = "Lbl10"
        Me.Lbl10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl10.Size = New System.Drawing.Size(31, 16)
        Me.Lbl10.TabIndex = 157
        Me.Lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl3
        '
        Me.Lbl3.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl3.Location = New System.Drawing.Point(165, 15)
        Me.Lbl3.Name = "Lbl3"
        Me.Lbl3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl3.Size = New System.Drawing.Size(31, 16)
        Me.Lbl3.TabIndex = 150
        Me.Lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl2
        '
        Me.Lbl2.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl2.Location = New System.Drawing.Point(134, 15)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl2.Size = New System.Drawing.Size(31, 16)
        Me.Lbl2.TabIndex = 53
        Me.Lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl4
        '
        Me.Lbl4.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl4.Location = New System.Drawing.Point(196, 15)
        Me.Lbl4.Name = "Lbl4"
        Me.Lbl4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl4.Size = New System.Drawing.Size(31, 16)
        Me.Lbl4.TabIndex = 151
        Me.Lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1
        '
        Me.Lbl1.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl1.Location = New System.Drawing.Point(103, 15)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl1.Size = New System.Drawing.Size(31, 16)
        Me.Lbl1.TabIndex = 55
        Me.Lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl5
        '
        Me.Lbl5.BackColor = System.Drawing.Color.AliceBlue
        Me.Lbl5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl5.Location = New System.Drawing.Point(227, 15)
        Me.Lbl5.Name = "Lbl5"
        Me.Lbl5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl5.Size = New System.Drawing.Size(31, 16)
        Me.Lbl5.TabIndex = 152
        Me.Lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator18, Me.TB最前へ, Me.ToolStripSeparator1, Me.TB前へ, Me.ToolStripSeparator2, Me.TB番号, Me.ToolStripSeparator3, Me.TB次へ, Me.ToolStripSeparator4, Me.TB最終へ, Me.ToolStripSeparator5, Me.ToolStripLabel1, Me.L図面数, Me.ToolStripSeparator6, Me.TB新規追加, Me.ToolStripSeparator7, Me.TB１行挿入, Me.ToolStripSeparator8, Me.TB１行削除, Me.ToolStripSeparator9, Me.TB閉じる, Me.ToolStripSeparator11})
        Me.ToolStrip1.Location = New System.Drawing.Point(4, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(870, 41)
        Me.ToolStrip1.TabIndex = 168
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(6, 41)
        '
        'TB最前へ
        '
        Me.TB最前へ.AutoSize = False
        Me.TB最前へ.Image = CType(resources.GetObject("TB最前へ.Image"), System.Drawing.Image)
        Me.TB最前へ.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TB最前へ.Name = "TB最前へ"
        Me.TB最前へ.Size = New System.Drawing.Size(60, 38)
        Me.TB最前へ.Text = "最前へ"
        Me.TB最前へ.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TB最前へ.ToolTipText = "最前の工事名を表示"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 41)
        '
        'TB前へ
        '
        Me.TB前へ.AutoSize = False
        Me.TB前へ.Image = CType(resources.GetObject("TB前へ.Image"), System.Drawing.Image)
        Me.TB前へ.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TB前へ.Name = "TB前へ"
        Me.TB前へ.Size = New System.Drawing.Size(60, 38)
        Me.TB前へ.Text = "前へ"
        Me.TB前へ.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TB前へ.ToolTipText = "１つ前の工事名を表示"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 41)
        '
        'TB番号
        '
        Me.TB番号.AutoSize = False
        Me.TB番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB番号.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.TB番号.Name = "TB番号"
        Me.TB番号.Size = New System.Drawing.Size(40, 23)
        Me.TB番号.Text = "1"
        Me.TB番号.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 41)
        '
        'TB次へ
        '
        Me.TB次へ.AutoSize = False
        Me.TB次へ.Image = CType(resources.GetObject("TB次へ.Image"), System.Drawing.Image)
        Me.TB次へ.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TB次へ.Name = "TB次へ"
        Me.TB次へ.Size = New System.Drawing.Size(60, 38)
        Me.TB次へ.Text = "次へ"
        Me.TB次へ.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TB次へ.ToolTipText = "次の工事名を表示"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 41)
        '
        'TB最終へ
        '
        Me.TB最終へ.AutoSize = False
        Me.TB最終へ.Image = CType(resources.GetObject("TB最終へ.Image"), System.Drawing.Image)
        Me.TB最終へ.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TB最終へ.Name = "TB最終へ"
        Me.TB最終へ.Size = New System.Drawing.Size(60, 38)
        Me.TB最終へ.Text = "最終へ"
        Me.TB最終へ.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TB最終へ.ToolTipText = "最終の工事名を表示"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 41)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(19, 38)
        Me.ToolStripLabel1.Text = "／"
        '
        'L図面数
        '
        Me.L図面数.AutoSize = False
        Me.L図面数.Name = "L図面数"
        Me.L図面数.Size = New System.Drawing.Size(40, 23)
        Me.L図面数.Text = "1"
        Me.L図面数.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 41)
        '
        'TB新規追加
        '
        Me.TB新規追加.AutoSize = False
        Me.TB新規追加.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TB新規追加1, Me.TB新規追加2, Me.TB新規追加3})
        Me.TB新規追加.Image = CType(resources.GetObject("TB新規追加.Image"), System.Drawing.Image)
        Me.TB新規追加.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TB新規追加.Name = "TB新規追加"
        Me.TB新規追加.Size = New System.Drawing.Size(60, 38)
        Me.TB新規追加.Text = "新規追加"
        Me.TB新規追加.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TB新規追加.ToolTipText = "最終行に新規に１工事名を追加"
        '
        'TB新規追加1
        '
        Me.TB新規追加1.Name = "TB新規追加1"
        Me.TB新規追加1.Size = New System.Drawing.Size(263, 22)
        Me.TB新規追加1.Text = "新規追加"
        Me.TB新規追加1.ToolTipText = "最終行に新規追加します"
        '
        'TB新規追加2
        '
        Me.TB新規追加2.Name = "TB新規追加2"
        Me.TB新規追加2.Size = New System.Drawing.Size(263, 22)
        Me.TB新規追加2.Text = "新規追加（工事名等コピー）"
        Me.TB新規追加2.ToolTipText = "最終行に工事名等をコピーして新規追加します"
        '
        'TB新規追加3
        '
        Me.TB新規追加3.Name = "TB新規追加3"
        Me.TB新規追加3.Size = New System.Drawing.Size(263, 22)
        Me.TB新規追加3.Text = "新規追加（工事名+目標管理コピー）"
        Me.TB新規追加3.ToolTipText = "最終行に工事名等と目標管理等をコピーして新規追加します"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 41)
        '
        'TB１行挿入
        '
        Me.TB１行挿入.AutoSize = False
        Me.TB１行挿入.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TB１行挿入1, Me.TB１行挿入2, Me.TB１行挿入3})
        Me.TB１行挿入.Image = CType(resources.GetObject("TB１行挿入.Image"), System.Drawing.Image)
        Me.TB１行挿入.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TB１行挿入.Name = "TB１行挿入"
        Me.TB１行挿入.Size = New System.Drawing.Size(60, 38)
        Me.TB１行挿入.Text = "１行挿入"
        Me.TB１行挿入.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TB１行挿入.ToolTipText = "指定行の１つ前に１工事名を挿入"
        '
        'TB１行挿入1
        '
        Me.TB１行挿入1.Name = "TB１行挿入1"
        Me.TB１行挿入1.Size = New System.Drawing.Size(263, 22)
        Me.TB１行挿入1.Text = "１行挿入"
        Me.TB１行挿入1.ToolTipText = "指定行の上に１行挿入します"
        '
        'TB１行挿入2
        '
        Me.TB１行挿入2.Name = "TB１行挿入2"
        Me.TB１行挿入2.Size = New System.Drawing.Size(263, 22)
        Me.TB１行挿入2.Text = "１行挿入（工事名等コピー）"
        Me.TB１行挿入2.ToolTipText = "指定行の上に工事名等をコピーして１行挿入します"
        '
        'TB１行挿入3
        '
        Me.TB１行挿入3.Name = "TB１行挿入3"
        Me.TB１行挿入3.Size = New System.Drawing.Size(263, 22)
        Me.TB１行挿入3.Text = "１行挿入（工事名+目標管理コピー）"
        Me.TB１行挿入3.ToolTipText = "指定行の上に工事名等と目標管理等をコピーして１行挿入します"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 41)
        '
        'TB１行削除
        '
        Me.TB１行削除.AutoSize = False
        Me.TB１行削除.Image = CType(resources.GetObject("TB１行削除.Image"), System.Drawing.Image)
        Me.TB１行削除.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TB１行削除.Name = "TB１行削除"
        Me.TB１行削除.Size = New System.Drawing.Size(60, 38)
        Me.TB１行削除.Text = "１行削除"
        Me.TB１行削除.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TB１行削除.ToolTipText = "指定行の工事名を削除"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 41)
        '
        'TB閉じる
        '
        Me.TB閉じる.AutoSize = False
        Me.TB閉じる.Image = CType(resources.GetObject("TB閉じる.Image"), System.Drawing.Image)
        Me.TB閉じる.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TB閉じる.Name = "TB閉じる"
        Me.TB閉じる.Size = New System.Drawing.Size(60, 38)
        Me.TB閉じる.Text = "閉じる"
        Me.TB閉じる.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TB閉じる.ToolTipText = "画面を閉じる"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 41)
        '
        'GBox件名
        '
        Me.GBox件名.Controls.Add(Me.Label2)
        Me.GBox件名.Controls.Add(Me.Label7)
        Me.GBox件名.Controls.Add(Me.Label11)
        Me.GBox件名.Controls.Add(Me.TextBox2)
        Me.GBox件名.Controls.Add(Me.TextBox1)
        Me.GBox件名.Controls.Add(Me.Label1)
        Me.GBox件名.Controls.Add(Me.TextBox4)
        Me.GBox件名.Controls.Add(Me.TextBox3)
        Me.GBox件名.Controls.Add(Me.Label3)
        Me.GBox件名.Controls.Add(Me.Label4)
        Me.GBox件名.Controls.Add(Me.TextBox7)
        Me.GBox件名.Controls.Add(Me.Label6)
        Me.GBox件名.Controls.Add(Me.TextBox8)
        Me.GBox件名.Controls.Add(Me.Label8)
        Me.GBox件名.Controls.Add(Me.TextBox9)
        Me.GBox件名.Controls.Add(Me.Label10)
        Me.GBox件名.Controls.Add(Me.TextBox6)
        Me.GBox件名.Controls.Add(Me.Label5)
        Me.GBox件名.Controls.Add(Me.TextBox5)
        Me.GBox件名.Controls.Add(Me.Label32)
        Me.GBox件名.Location = New System.Drawing.Point(183, 151)
        Me.GBox件名.Name = "GBox件名"
        Me.GBox件名.Size = New System.Drawing.Size(605, 104)
        Me.GBox件名.TabIndex = 169
        Me.GBox件名.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(391, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(97, 17)
        Me.Label2.TabIndex = 138
        Me.Label2.Text = "試験年月日"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(68, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(23, 20)
        Me.Label7.TabIndex = 137
        Me.Label7.Text = "２"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(479, 37)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(16, 15)
        Me.Label11.TabIndex = 136
        Me.Label11.Text = "年"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(189, 597)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(494, 21)
        Me.Label30.TabIndex = 170
        Me.Label30.Text = "個々のデータ入力後は【Enter】キーで確定（カーソル移動）して下さい。　　　（【Ta" & _
            "b】キーは不可）"
        '
        'frm温度データ入力
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(874, 618)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.GBox件名)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.閉じる)
        Me.Controls.Add(Me.Frame目標)
        Me.Controls.Add(Me.ListView1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm温度データ入力"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "データ入力"
        Me.Frame目標.ResumeLayout(False)
        Me.Frame目標.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GBox件名.ResumeLayout(False)
        Me.GBox件名.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
