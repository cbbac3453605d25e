Partial Class frm温度シート
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"基本設定", "1", "1", "1", "1", "1"}, -1)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader30 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader34 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader35 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader36 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader37 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader38 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader39 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader40 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader41 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader42 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader43 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader44 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader45 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader46 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader47 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader48 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader49 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader50 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader51 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader52 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader53 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader54 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader55 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader56 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader57 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader58 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader59 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader60 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader61 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader62 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader63 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader64 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader65 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader66 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader67 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader68 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader69 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader70 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader71 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader72 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader73 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader74 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader75 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader76 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader77 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader78 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader79 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader80 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader81 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader82 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader83 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader84 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader85 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader86 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader87 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader88 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader89 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader90 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader91 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader92 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader93 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader94 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader95 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader96 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader97 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader98 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader99 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader100 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader101 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader102 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader103 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader104 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader105 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader106 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader107 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader108 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader109 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader110 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader111 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader112 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader113 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader114 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader115 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader116 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader117 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader118 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader119 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader120 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader121 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader122 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader123 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader124 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader125 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader126 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader127 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader128 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader129 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader130 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader131 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader132 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader133 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader134 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader135 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader136 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader137 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader138 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader139 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader140 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader141 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader142 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader143 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader144 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader145 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader146 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader147 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader148 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader149 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader150 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader151 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader152 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader153 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader154 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader155 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader156 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader157 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader158 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader159 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader160 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader161 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader162 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader163 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader164 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader165 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader166 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader167 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader168 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader169 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader170 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader171 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader172 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader173 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader174 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader175 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader176 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader177 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader178 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader179 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader180 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader181 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader182 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader183 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader184 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader185 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader186 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader187 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader188 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader189 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader190 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader191 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader192 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader193 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader194 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader195 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader196 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader197 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader198 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader199 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader200 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader201 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader202 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader203 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader204 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader205 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader206 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader207 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader208 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader209 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader210 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader211 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader212 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader213 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader214 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader215 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader216 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader217 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader218 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader219 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader220 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader221 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader222 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader223 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader224 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader225 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader226 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader227 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader228 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader229 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader230 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader231 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader232 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader233 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader234 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader235 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader236 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader237 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader238 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader239 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader240 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader241 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader242 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader243 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader244 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader245 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader246 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader247 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader248 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader249 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader250 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader251 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader252 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader253 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader254 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader255 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader256 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.LV基本 = New System.Windows.Forms.ListView
        Me.LV到着座標 = New System.Windows.Forms.ListView
        Me.ColumnHeader257 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader258 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader259 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader260 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader261 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader262 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader263 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader264 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader265 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader266 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader267 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader268 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader269 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader270 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader271 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader272 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader273 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader274 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader275 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader276 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader277 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader278 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader279 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader280 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader281 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader282 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader283 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader284 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader285 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader286 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader287 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader288 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader289 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader290 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader291 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader292 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader293 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader294 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader295 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader296 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader297 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader298 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader299 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader300 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader301 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader302 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader303 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader304 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader305 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader306 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader307 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader308 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader309 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader310 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader311 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader312 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader313 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader314 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader315 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader316 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader317 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.LV敷均座標 = New System.Windows.Forms.ListView
        Me.ColumnHeader318 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader319 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader320 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader321 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader322 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader323 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader324 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader325 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader326 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader327 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader328 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader329 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader330 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader331 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader332 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader333 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader334 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader335 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader336 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader337 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader338 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader339 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader340 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader341 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader342 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader343 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader344 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader345 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader346 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader347 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader348 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader349 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader350 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader351 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader352 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader353 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader354 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader355 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader356 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader357 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader358 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader359 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader360 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader361 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader362 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader363 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader364 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader365 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader366 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader367 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader368 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader369 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader370 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader371 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader372 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader373 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader374 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader375 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader376 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader377 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader378 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.LV転圧座標 = New System.Windows.Forms.ListView
        Me.ColumnHeader379 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader380 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader381 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader382 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader383 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader384 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader385 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader386 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader387 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader388 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader389 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader390 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader391 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader392 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader393 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader394 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader395 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader396 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader397 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader398 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader399 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader400 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader401 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader402 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader403 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader404 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader405 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader406 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader407 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader408 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader409 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader410 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader411 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader412 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader413 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader414 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader415 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader416 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader417 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader418 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader419 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader420 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader421 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader422 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader423 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader424 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader425 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader426 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader427 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader428 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader429 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader430 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader431 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader432 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader433 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader434 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader435 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader436 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader437 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader438 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader439 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(2000, 1500)
        Me.Panel1.TabIndex = 47
        Me.ToolTip1.SetToolTip(Me.Panel1, "マウスの【右クリック】でポップアップメニューが表示されます")
        '
        'Label11
        '
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(12, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 10)
        Me.Label11.TabIndex = 59
        Me.Label11.Text = "新規ファイル"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader6, Me.ColumnHeader10, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader30, Me.ColumnHeader31, Me.ColumnHeader32, Me.ColumnHeader33, Me.ColumnHeader34, Me.ColumnHeader35, Me.ColumnHeader36, Me.ColumnHeader37, Me.ColumnHeader38, Me.ColumnHeader39, Me.ColumnHeader40, Me.ColumnHeader41, Me.ColumnHeader42, Me.ColumnHeader43, Me.ColumnHeader44, Me.ColumnHeader45, Me.ColumnHeader46, Me.ColumnHeader47, Me.ColumnHeader48, Me.ColumnHeader49, Me.ColumnHeader50, Me.ColumnHeader51, Me.ColumnHeader52, Me.ColumnHeader53, Me.ColumnHeader54, Me.ColumnHeader55, Me.ColumnHeader56, Me.ColumnHeader57, Me.ColumnHeader58, Me.ColumnHeader59, Me.ColumnHeader60, Me.ColumnHeader61, Me.ColumnHeader62, Me.ColumnHeader63, Me.ColumnHeader64, Me.ColumnHeader65, Me.ColumnHeader66, Me.ColumnHeader67, Me.ColumnHeader68, Me.ColumnHeader69, Me.ColumnHeader70, Me.ColumnHeader71, Me.ColumnHeader72, Me.ColumnHeader73, Me.ColumnHeader74, Me.ColumnHeader75, Me.ColumnHeader76, Me.ColumnHeader77, Me.ColumnHeader78, Me.ColumnHeader79, Me.ColumnHeader80, Me.ColumnHeader81, Me.ColumnHeader82, Me.ColumnHeader83, Me.ColumnHeader84, Me.ColumnHeader85, Me.ColumnHeader86, Me.ColumnHeader87, Me.ColumnHeader88, Me.ColumnHeader89, Me.ColumnHeader90, Me.ColumnHeader91, Me.ColumnHeader92, Me.ColumnHeader93, Me.ColumnHeader94, Me.ColumnHeader95, Me.ColumnHeader96, Me.ColumnHeader97, Me.ColumnHeader98, Me.ColumnHeader99, Me.ColumnHeader100, Me.ColumnHeader101, Me.ColumnHeader102, Me.ColumnHeader103, Me.ColumnHeader104, Me.ColumnHeader105, Me.ColumnHeader106, Me.ColumnHeader107, Me.ColumnHeader108, Me.ColumnHeader109, Me.ColumnHeader110, Me.ColumnHeader111, Me.ColumnHeader112, Me.ColumnHeader113, Me.ColumnHeader114, Me.ColumnHeader115, Me.ColumnHeader116, Me.ColumnHeader117, Me.ColumnHeader118, Me.ColumnHeader119, Me.ColumnHeader120, Me.ColumnHeader121, Me.ColumnHeader122, Me.ColumnHeader123, Me.ColumnHeader124, Me.ColumnHeader125, Me.ColumnHeader126, Me.ColumnHeader127, Me.ColumnHeader128, Me.ColumnHeader129, Me.ColumnHeader130, Me.ColumnHeader131, Me.ColumnHeader132, Me.ColumnHeader133, Me.ColumnHeader134, Me.ColumnHeader135, Me.ColumnHeader136, Me.ColumnHeader137, Me.ColumnHeader138, Me.ColumnHeader139, Me.ColumnHeader140, Me.ColumnHeader141, Me.ColumnHeader142, Me.ColumnHeader143, Me.ColumnHeader144, Me.ColumnHeader145, Me.ColumnHeader146, Me.ColumnHeader147, Me.ColumnHeader148, Me.ColumnHeader149, Me.ColumnHeader150, Me.ColumnHeader151, Me.ColumnHeader152, Me.ColumnHeader153, Me.ColumnHeader154, Me.ColumnHeader155, Me.ColumnHeader156, Me.ColumnHeader157, Me.ColumnHeader158, Me.ColumnHeader159, Me.ColumnHeader160, Me.ColumnHeader161, Me.ColumnHeader162, Me.ColumnHeader163, Me.ColumnHeader164, Me.ColumnHeader165, Me.ColumnHeader166, Me.ColumnHeader167, Me.ColumnHeader168, Me.ColumnHeader169, Me.ColumnHeader170, Me.ColumnHeader171, Me.ColumnHeader172, Me.ColumnHeader173, Me.ColumnHeader174, Me.ColumnHeader175, Me.ColumnHeader176, Me.ColumnHeader177, Me.ColumnHeader178, Me.ColumnHeader179, Me.ColumnHeader180, Me.ColumnHeader181, Me.ColumnHeader182, Me.ColumnHeader183, Me.ColumnHeader184, Me.ColumnHeader185, Me.ColumnHeader186, Me.ColumnHeader187, Me.ColumnHeader188, Me.ColumnHeader189, Me.ColumnHeader190, Me.ColumnHeader191, Me.ColumnHeader192, Me.ColumnHeader193, Me.ColumnHeader194, Me.ColumnHeader195, Me.ColumnHeader196, Me.ColumnHeader197, Me.ColumnHeader198, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader199, Me.ColumnHeader200, Me.ColumnHeader201, Me.ColumnHeader202, Me.ColumnHeader203, Me.ColumnHeader204, Me.ColumnHeader205, Me.ColumnHeader206, Me.ColumnHeader207, Me.ColumnHeader208, Me.ColumnHeader209, Me.ColumnHeader210, Me.ColumnHeader211, Me.ColumnHeader212, Me.ColumnHeader213, Me.ColumnHeader214, Me.ColumnHeader215, Me.ColumnHeader216, Me.ColumnHeader217, Me.ColumnHeader218, Me.ColumnHeader219, Me.ColumnHeader220, Me.ColumnHeader221, Me.ColumnHeader222, Me.ColumnHeader223, Me.ColumnHeader224, Me.ColumnHeader225, Me.ColumnHeader226, Me.ColumnHeader227, Me.ColumnHeader228, Me.ColumnHeader229, Me.ColumnHeader230, Me.ColumnHeader231, Me.ColumnHeader232, Me.ColumnHeader233, Me.ColumnHeader234, Me.ColumnHeader235, Me.ColumnHeader236, Me.ColumnHeader237, Me.ColumnHeader238, Me.ColumnHeader239, Me.ColumnHeader240, Me.ColumnHeader241, Me.ColumnHeader242, Me.ColumnHeader243, Me.ColumnHeader244, Me.ColumnHeader245, Me.ColumnHeader246, Me.ColumnHeader247, Me.ColumnHeader248, Me.ColumnHeader249, Me.ColumnHeader250, Me.ColumnHeader251, Me.ColumnHeader252, Me.ColumnHeader253, Me.ColumnHeader254, Me.ColumnHeader255, Me.ColumnHeader256})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.Location = New System.Drawing.Point(48, 8)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(10, 10)
        Me.ListView1.TabIndex = 60
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "行"
        Me.ColumnHeader5.Width = 30
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "工事名１"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "工事名２"
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "工種名"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "混合物の種類"
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "年"
        Me.ColumnHeader7.Width = 20
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "月"
        Me.ColumnHeader8.Width = 20
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "日"
        Me.ColumnHeader9.Width = 20
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "請負者名"
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "測定者"
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "到着上限"
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "到着下限"
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "敷均上限"
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "敷均下限"
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "転圧上限"
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "転圧下限"
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "DT1"
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "到着1"
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "敷均1"
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "転圧1"
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "DT2"
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "到着2"
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "敷均2"
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "転圧2"
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "DT3"
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "到着3"
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "敷均3"
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "転圧3"
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "DT4"
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "到着4"
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "敷均4"
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "転圧4"
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "DT5"
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "到着5"
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "敷均5"
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = "転圧5"
        '
        'ColumnHeader39
        '
        Me.ColumnHeader39.Text = "DT6"
        '
        'ColumnHeader40
        '
        Me.ColumnHeader40.Text = "到着6"
        '
        'ColumnHeader41
        '
        Me.ColumnHeader41.Text = "敷均6"
        '
        'ColumnHeader42
        '
        Me.ColumnHeader42.Text = "転圧6"
        '
        'ColumnHeader43
        '
        Me.ColumnHeader43.Text = "DT7"
        '
        'ColumnHeader44
        '
        Me.ColumnHeader44.Text = "到着7"
        '
        'ColumnHeader45
        '
        Me.ColumnHeader45.Text = "敷均7"
        '
        'ColumnHeader46
        '
        Me.ColumnHeader46.Text = "転圧7"
        '
        'ColumnHeader47
        '
        Me.ColumnHeader47.Text = "DT8"
        '
        'ColumnHeader48
        '
        Me.ColumnHeader48.Text = "到着8"
        '
        'ColumnHeader49
        '
        Me.ColumnHeader49.Text = "敷均8"
        '
        'ColumnHeader50
        '
        Me.ColumnHeader50.Text = "転圧8"
        '
        'ColumnHeader51
        '
        Me.ColumnHeader51.Text = "DT9"
        '
        'ColumnHeader52
        '
        Me.ColumnHeader52.Text = "到着9"
        '
        'ColumnHeader53
        '
        Me.ColumnHeader53.Text = "敷均9"
        '
        'ColumnHeader54
        '
        Me.ColumnHeader54.Text = "転圧9"
        '
        'ColumnHeader55
        '
        Me.ColumnHeader55.Text = "DT10"
        '
        'ColumnHeader56
        '
        Me.ColumnHeader56.Text = "到着10"
        '
        'ColumnHeader57
        '
        Me.ColumnHeader57.Text = "敷均10"
        '
        'ColumnHeader58
        '
        Me.ColumnHeader58.Text = "転圧10"
        '
        'ColumnHeader59
        '
        Me.ColumnHeader59.Text = "DT11"
        '
        'ColumnHeader60
        '
        Me.ColumnHeader60.Text = "到着11"
        '
        'ColumnHeader61
        '
        Me.ColumnHeader61.Text = "敷均11"
        '
        'ColumnHeader62
        '
        Me.ColumnHeader62.Text = "転圧11"
        '
        'ColumnHeader63
        '
        Me.ColumnHeader63.Text = "DT12"
        '
        'ColumnHeader64
        '
        Me.ColumnHeader64.Text = "到着12"
        '
        'ColumnHeader65
        '
        Me.ColumnHeader65.Text = "敷均12"
        '
        'ColumnHeader66
        '
        Me.ColumnHeader66.Text = "転圧12"
        '
        'ColumnHeader67
        '
        Me.ColumnHeader67.Text = "DT13"
        '
        'ColumnHeader68
        '
        Me.ColumnHeader68.Text = "到着13"
        '
        'ColumnHeader69
        '
        Me.ColumnHeader69.Text = "敷均13"
        '
        'ColumnHeader70
        '
        Me.ColumnHeader70.Text = "転圧13"
        '
        'ColumnHeader71
        '
        Me.ColumnHeader71.Text = "DT14"
        '
        'ColumnHeader72
        '
        Me.ColumnHeader72.Text = "到着14"
        '
        'ColumnHeader73
        '
        Me.ColumnHeader73.Text = "敷均14"
        '
        'ColumnHeader74
        '
        Me.ColumnHeader74.Text = "転圧14"
        '
        'ColumnHeader75
        '
        Me.ColumnHeader75.Text = "DT15"
        '
        'ColumnHeader76
        '
        Me.ColumnHeader76.Text = "到着15"
        '
        'ColumnHeader77
        '
        Me.ColumnHeader77.Text = "敷均15"
        '
        'ColumnHeader78
        '
        Me.ColumnHeader78.Text = "転圧15"
        '
        'ColumnHeader79
        '
        Me.ColumnHeader79.Text = "DT16"
        '
        'ColumnHeader80
        '
        Me.ColumnHeader80.Text = "到着16"
        '
        'ColumnHeader81
        '
        Me.ColumnHeader81.Text = "敷均16"
        '
        'ColumnHeader82
        '
        Me.ColumnHeader82.Text = "転圧16"
        '
        'ColumnHeader83
        '
        Me.ColumnHeader83.Text = "DT17"
        '
        'ColumnHeader84
        '
        Me.ColumnHeader84.Text = "到着17"
        '
        'ColumnHeader85
        '
        Me.ColumnHeader85.Text = "敷均17"
        '
        'ColumnHeader86
        '
        Me.ColumnHeader86.Text = "転圧17"
        '
        'ColumnHeader87
        '
        Me.ColumnHeader87.Text = "DT18"
        '
        'ColumnHeader88
        '
        Me.ColumnHeader88.Text = "到着18"
        '
        'ColumnHeader89
        '
        Me.ColumnHeader89.Text = "敷均18"
        '
        'ColumnHeader90
        '
        Me.ColumnHeader90.Text = "転圧18"
        '
        'ColumnHeader91
        '
        Me.ColumnHeader91.Text = "DT19"
        '
        'ColumnHeader92
        '
        Me.ColumnHeader92.Text = "到着19"
        '
        'ColumnHeader93
        '
        Me.ColumnHeader93.Text = "敷均19"
        '
        'ColumnHeader94
        '
        Me.ColumnHeader94.Text = "転圧19"
        '
        'ColumnHeader95
        '
        Me.ColumnHeader95.Text = "DT20"
        '
        'ColumnHeader96
        '
        Me.ColumnHeader96.Text = "到着20"
        '
        'ColumnHeader97
        '
        Me.ColumnHeader97.Text = "敷均20"
        '
        'ColumnHeader98
        '
        Me.ColumnHeader98.Text = "転圧20"
        '
        'ColumnHeader99
        '
        Me.ColumnHeader99.Text = "DT21"
        '
        'ColumnHeader100
        '
        Me.ColumnHeader100.Text = "到着21"
        '
        'ColumnHeader101
        '
        Me.ColumnHeader101.Text = "敷均21"
        '
        'ColumnHeader102
        '
        Me.ColumnHeader102.Text = "転圧21"
        '
        'ColumnHeader103
        '
        Me.ColumnHeader103.Text = "DT22"
        '
        'ColumnHeader104
        '
        Me.ColumnHeader104.Text = "到着22"
        '
        'ColumnHeader105
        '
        Me.ColumnHeader105.Text = "敷均22"
        '
        'ColumnHeader106
        '
        Me.ColumnHeader106.Text = "転圧22"
        '
        'ColumnHeader107
        '
        Me.ColumnHeader107.Text = "DT23"
        '
        'ColumnHeader108
        '
        Me.ColumnHeader108.Text = "到着23"
        '
        'ColumnHeader109
        '
        Me.ColumnHeader109.Text = "敷均23"
        '
        'ColumnHeader110
        '
        Me.ColumnHeader110.Text = "転圧23"
        '
        'ColumnHeader111
        '
        Me.ColumnHeader111.Text = "DT24"
        '
        'ColumnHeader112
        '
        Me.ColumnHeader112.Text = "到着24"
        '
        'ColumnHeader113
        '
        Me.ColumnHeader113.Text = "敷均24"
        '
        'ColumnHeader114
        '
        Me.ColumnHeader114.Text = "転圧24"
        '
        'ColumnHeader115
        '
        Me.ColumnHeader115.Text = "DT25"
        '
        'ColumnHeader116
        '
        Me.ColumnHeader116.Text = "到着25"
        '
        'ColumnHeader117
        '
        Me.ColumnHeader117.Text = "敷均25"
        '
        'ColumnHeader118
        '
        Me.ColumnHeader118.Text = "転圧25"
        '
        'ColumnHeader119
        '
        Me.ColumnHeader119.Text = "DT26"
        '
        'ColumnHeader120
        '
        Me.ColumnHeader120.Text = "到着26"
        '
        'ColumnHeader121
        '
        Me.ColumnHeader121.Text = "敷均26"
        '
        'ColumnHeader122
        '
        Me.ColumnHeader122.Text = "転圧26"
        '
        'ColumnHeader123
        '
        Me.ColumnHeader123.Text = "DT27"
        '
        'ColumnHeader124
        '
        Me.ColumnHeader124.Text = "到着27"
        '
        'ColumnHeader125
        '
        Me.ColumnHeader125.Text = "敷均27"
        '
        'ColumnHeader126
        '
        Me.ColumnHeader126.Text = "転圧27"
        '
        'ColumnHeader127
        '
        Me.ColumnHeader127.Text = "DT28"
        '
        'ColumnHeader128
        '
        Me.ColumnHeader128.Text = "到着28"
        '
        'ColumnHeader129
        '
        Me.ColumnHeader129.Text = "敷均28"
        '
        'ColumnHeader130
        '
        Me.ColumnHeader130.Text = "転圧28"
        '
        'ColumnHeader131
        '
        Me.ColumnHeader131.Text = "DT29"
        '
        'ColumnHeader132
        '
        Me.ColumnHeader132.Text = "到着29"
        '
        'ColumnHeader133
        '
        Me.ColumnHeader133.Text = "敷均29"
        '
        'ColumnHeader134
        '
        Me.ColumnHeader134.Text = "転圧29"
        '
        'ColumnHeader135
        '
        Me.ColumnHeader135.Text = "DT30"
        '
        'ColumnHeader136
        '
        Me.ColumnHeader136.Text = "到着30"
        '
        'ColumnHeader137
        '
        Me.ColumnHeader137.Text = "敷均30"
        '
        'ColumnHeader138
        '
        Me.ColumnHeader138.Text = "転圧30"
        '
        'ColumnHeader139
        '
        Me.ColumnHeader139.Text = "DT31"
        '
        'ColumnHeader140
        '
        Me.ColumnHeader140.Text = "到着31"
        '
        'ColumnHeader141
        '
        Me.ColumnHeader141.Text = "敷均31"
        '
        'ColumnHeader142
        '
        Me.ColumnHeader142.Text = "転圧31"
        '
        'ColumnHeader143
        '
        Me.ColumnHeader143.Text = "DT32"
        '
        'ColumnHeader144
        '
        Me.ColumnHeader144.Text = "到着32"
        '
        'ColumnHeader145
        '
        Me.ColumnHeader145.Text = "敷均32"
        '
        'ColumnHeader146
        '
        Me.ColumnHeader146.Text = "転圧32"
        '
        'ColumnHeader147
        '
        Me.ColumnHeader147.Text = "DT33"
        '
        'ColumnHeader148
        '
        Me.ColumnHeader148.Text = "到着33"
        '
        'ColumnHeader149
        '
        Me.ColumnHeader149.Text = "敷均33"
        '
        'ColumnHeader150
        '
        Me.ColumnHeader150.Text = "転圧33"
        '
        'ColumnHeader151
        '
        Me.ColumnHeader151.Text = "DT34"
        '
        'ColumnHeader152
        '
        Me.ColumnHeader152.Text = "到着34"
        '
        'ColumnHeader153
        '
        Me.ColumnHeader153.Text = "敷均34"
        '
        'ColumnHeader154
        '
        Me.ColumnHeader154.Text = "転圧34"
        '
        'ColumnHeader155
        '
        Me.ColumnHeader155.Text = "DT35"
        '
        'ColumnHeader156
        '
        Me.ColumnHeader156.Text = "到着35"
        '
        'ColumnHeader157
        '
        Me.ColumnHeader157.Text = "敷均35"
        '
        'ColumnHeader158
        '
        Me.ColumnHeader158.Text = "転圧35"
        '
        'ColumnHeader159
        '
        Me.ColumnHeader159.Text = "DT36"
        '
        'ColumnHeader160
        '
        Me.ColumnHeader160.Text = "到着36"
        '
        'ColumnHeader161
        '
        Me.ColumnHeader161.Text = "敷均36"
        '
        'ColumnHeader162
        '
        Me.ColumnHeader162.Text = "転圧36"
        '
        'ColumnHeader163
        '
        Me.ColumnHeader163.Text = "DT37"
        '
        'ColumnHeader164
        '
        Me.ColumnHeader164.Text = "到着37"
        '
        'ColumnHeader165
        '
        Me.ColumnHeader165.Text = "敷均37"
        '
        'ColumnHeader166
        '
        Me.ColumnHeader166.Text = "転圧37"
        '
        'ColumnHeader167
        '
        Me.ColumnHeader167.Text = "DT38"
        '
        'ColumnHeader168
        '
        Me.ColumnHeader168.Text = "到着38"
        '
        'ColumnHeader169
        '
        Me.ColumnHeader169.Text = "敷均38"
        '
        'ColumnHeader170
        '
        Me.ColumnHeader170.Text = "転圧38"
        '
        'ColumnHeader171
        '
        Me.ColumnHeader171.Text = "DT39"
        '
        'ColumnHeader172
        '
        Me.ColumnHeader172.Text = "到着39"
        '
        'ColumnHeader173
        '
        Me.ColumnHeader173.Text = "敷均39"
        '
        'ColumnHeader174
        '
        Me.ColumnHeader174.Text = "転圧39"
        '
        'ColumnHeader175
        '
        Me.ColumnHeader175.Text = "DT40"
        '
        'ColumnHeader176
        '
        Me.ColumnHeader176.Text = "到着40"
        '
        'ColumnHeader177
        '
        Me.ColumnHeader177.Text = "敷均40"
        '
        'ColumnHeader178
        '
        Me.ColumnHeader178.Text = "転圧40"
        '
        'ColumnHeader179
        '
        Me.ColumnHeader179.Text = "DT41"
        '
        'ColumnHeader180
        '
        Me.ColumnHeader180.Text = "到着41"
        '
        'ColumnHeader181
        '
        Me.ColumnHeader181.Text = "敷均41"
        '
        'ColumnHeader182
        '
        Me.ColumnHeader182.Text = "転圧41"
        '
        'ColumnHeader183
        '
        Me.ColumnHeader183.Text = "DT42"
        '
        'ColumnHeader184
        '
        Me.ColumnHeader184.Text = "到着42"
        '
        'ColumnHeader185
        '
        Me.ColumnHeader185.Text = "敷均42"
        '
        'ColumnHeader186
        '
        Me.ColumnHeader186.Text = "転圧42"
        '
        'ColumnHeader187
        '
        Me.ColumnHeader187.Text = "DT43"
        '
        'ColumnHeader188
        '
        Me.ColumnHeader188.Text = "到着43"
        '
        'ColumnHeader189
        '
        Me.ColumnHeader189.Text = "敷均43"
        '
        'ColumnHeader190
        '
        Me.ColumnHeader190.Text = "転圧43"
        '
        'ColumnHeader191
        '
        Me.ColumnHeader191.Text = "DT44"
        '
        'ColumnHeader192
        '
        Me.ColumnHeader192.Text = "到着44"
        '
        'ColumnHeader193
        '
        Me.ColumnHeader193.Text = "敷均44"
        '
        'ColumnHeader194
        '
        Me.ColumnHeader194.Text = "転圧44"
        '
        'ColumnHeader195
        '
        Me.ColumnHeader195.Text = "DT45"
        '
        'ColumnHeader196
        '
        Me.ColumnHeader196.Text = "到着45"
        '
        'ColumnHeader197
        '
        Me.ColumnHeader197.Text = "敷均45"
        '
        'ColumnHeader198
        '
        Me.ColumnHeader198.Text = "転圧45"
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "DT46"
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "到着46"
        '
        'ColumnHeader199
        '
        Me.ColumnHeader199.Text = "敷均46"
        '
        'ColumnHeader200
        '
        Me.ColumnHeader200.Text = "転圧46"
        '
        'ColumnHeader201
        '
        Me.ColumnHeader201.Text = "DT47"
        '
        'ColumnHeader202
        '
        Me.ColumnHeader202.Text = "到着47"
        '
        'ColumnHeader203
        '
        Me.ColumnHeader203.Text = "敷均47"
        '
        'ColumnHeader204
        '
        Me.ColumnHeader204.Text = "転圧47"
        '
        'ColumnHeader205
        '
        Me.ColumnHeader205.Text = "DT48"
        '
        'ColumnHeader206
        '
        Me.ColumnHeader206.Text = "到着48"
        '
        'ColumnHeader207
        '
        Me.ColumnHeader207.Text = "敷均48"
        '
        'ColumnHeader208
        '
        Me.ColumnHeader208.Text = "転圧48"
        '
        'ColumnHeader209
        '
        Me.ColumnHeader209.Text = "DT49"
        '
        'ColumnHeader210
        '
        Me.ColumnHeader210.Text = "到着49"
        '
        'ColumnHeader211
        '
        Me.ColumnHeader211.Text = "敷均49"
        '
        'ColumnHeader212
        '
        Me.ColumnHeader212.Text = "転圧49"
        '
        'ColumnHeader213
        '
        Me.ColumnHeader213.Text = "DT50"
        '
        'ColumnHeader214
        '
        Me.ColumnHeader214.Text = "到着50"
        '
        'ColumnHeader215
        '
        Me.ColumnHeader215.Text = "敷均50"
        '
        'ColumnHeader216
        '
        Me.ColumnHeader216.Text = "転圧50"
        '
        'ColumnHeader217
        '
        Me.ColumnHeader217.Text = "DT51"
        '
        'ColumnHeader218
        '
        Me.ColumnHeader218.Text = "到着51"
        '
        'ColumnHeader219
        '
        Me.ColumnHeader219.Text = "敷均51"
        '
        'ColumnHeader220
        '
        Me.ColumnHeader220.Text = "転圧51"
        '
        'ColumnHeader221
        '
        Me.ColumnHeader221.Text = "DT52"
        '
        'ColumnHeader222
        '
        Me.ColumnHeader222.Text = "到着52"
        '
        'ColumnHeader223
        '
        Me.ColumnHeader223.Text = "敷均52"
        '
        'ColumnHeader224
        '
        Me.ColumnHeader224.Text = "転圧52"
        '
        'ColumnHeader225
        '
        Me.ColumnHeader225.Text = "DT53"
        '
        'ColumnHeader226
        '
        Me.ColumnHeader226.Text = "到着53"
        '
        'ColumnHeader227
        '
        Me.ColumnHeader227.Text = "敷均53"
        '
        'ColumnHeader228
        '
        Me.ColumnHeader228.Text = "転圧53"
        '
        'ColumnHeader229
        '
        Me.ColumnHeader229.Text = "DT54"
        '
        'ColumnHeader230
        '
        Me.ColumnHeader230.Text = "到着54"
        '
        'ColumnHeader231
        '
        Me.ColumnHeader231.Text = "敷均54"
        '
        'ColumnHeader232
        '
        Me.ColumnHeader232.Text = "転圧54"
        '
        'ColumnHeader233
        '
        Me.ColumnHeader233.Text = "DT55"
        '
        'ColumnHeader234
        '
        Me.ColumnHeader234.Text = "到着55"
        '
        'ColumnHeader235
        '
        Me.ColumnHeader235.Text = "敷均55"
        '
        'ColumnHeader236
        '
        Me.ColumnHeader236.Text = "転圧55"
        '
        'ColumnHeader237
        '
        Me.ColumnHeader237.Text = "DT56"
        '
        'ColumnHeader238
        '
        Me.ColumnHeader238.Text = "到着56"
        '
        'ColumnHeader239
        '
        Me.ColumnHeader239.Text = "敷均56"
        '
        'ColumnHeader240
        '
        Me.ColumnHeader240.Text = "転圧56"
        '
        'ColumnHeader241
        '
        Me.ColumnHeader241.Text = "DT57"
        '
        'ColumnHeader242
        '
        Me.ColumnHeader242.Text = "到着57"
        '
        'ColumnHeader243
        '
        Me.ColumnHeader243.Text = "敷均57"
        '
        'ColumnHeader244
        '
        Me.ColumnHeader244.Text = "転圧57"
        '
        'ColumnHeader245
        '
        Me.ColumnHeader245.Text = "DT58"
        '
        'ColumnHeader246
        '
        Me.ColumnHeader246.Text = "到着58"
        '
        'ColumnHeader247
        '
        Me.ColumnHeader247.Text = "敷均58"
        '
        'ColumnHeader248
        '
        Me.ColumnHeader248.Text = "転圧58"
        '
        'ColumnHeader249
        '
        Me.ColumnHeader249.Text = "DT59"
        '
        'ColumnHeader250
        '
        Me.ColumnHeader250.Text = "到着59"
        '
        'ColumnHeader251
        '
        Me.ColumnHeader251.Text = "敷均59"
        '
        'ColumnHeader252
        '
        Me.ColumnHeader252.Text = "転圧59"
        '
        'ColumnHeader253
        '
        Me.ColumnHeader253.Text = "DT60"
        '
        'ColumnHeader254
        '
        Me.ColumnHeader254.Text = "到着60"
        '
        'ColumnHeader255
        '
        Me.ColumnHeader255.Text = "敷均60"
        '
        'ColumnHeader256
        '
        Me.ColumnHeader256.Text = "転圧60"
        '
        'LV基本
        '
        Me.LV基本.FullRowSelect = True
        Me.LV基本.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.LV基本.Location = New System.Drawing.Point(72, 8)
        Me.LV基本.MultiSelect = False
        Me.LV基本.Name = "LV基本"
        Me.LV基本.Size = New System.Drawing.Size(10, 10)
        Me.LV基本.TabIndex = 66
        Me.LV基本.UseCompatibleStateImageBehavior = False
        Me.LV基本.View = System.Windows.Forms.View.Details
        '
        'LV到着座標
        '
        Me.LV到着座標.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader257, Me.ColumnHeader258, Me.ColumnHeader259, Me.ColumnHeader260, Me.ColumnHeader261, Me.ColumnHeader262, Me.ColumnHeader263, Me.ColumnHeader264, Me.ColumnHeader265, Me.ColumnHeader266, Me.ColumnHeader267, Me.ColumnHeader268, Me.ColumnHeader269, Me.ColumnHeader270, Me.ColumnHeader271, Me.ColumnHeader272, Me.ColumnHeader273, Me.ColumnHeader274, Me.ColumnHeader275, Me.ColumnHeader276, Me.ColumnHeader277, Me.ColumnHeader278, Me.ColumnHeader279, Me.ColumnHeader280, Me.ColumnHeader281, Me.ColumnHeader282, Me.ColumnHeader283, Me.ColumnHeader284, Me.ColumnHeader285, Me.ColumnHeader286, Me.ColumnHeader287, Me.ColumnHeader288, Me.ColumnHeader289, Me.ColumnHeader290, Me.ColumnHeader291, Me.ColumnHeader292, Me.ColumnHeader293, Me.ColumnHeader294, Me.ColumnHeader295, Me.ColumnHeader296, Me.ColumnHeader297, Me.ColumnHeader298, Me.ColumnHeader299, Me.ColumnHeader300, Me.ColumnHeader301, Me.ColumnHeader302, Me.ColumnHeader303, Me.ColumnHeader304, Me.ColumnHeader305, Me.ColumnHeader306, Me.ColumnHeader307, Me.ColumnHeader308, Me.ColumnHeader309, Me.ColumnHeader310, Me.ColumnHeader311, Me.ColumnHeader312, Me.ColumnHeader313, Me.ColumnHeader314, Me.ColumnHeader315, Me.ColumnHeader316, Me.ColumnHeader317})
        Me.LV到着座標.FullRowSelect = True
        Me.LV到着座標.Location = New System.Drawing.Point(96, 8)
        Me.LV到着座標.MultiSelect = False
        Me.LV到着座標.Name = "LV到着座標"
        Me.LV到着座標.Size = New System.Drawing.Size(10, 10)
        Me.LV到着座標.TabIndex = 67
        Me.LV到着座標.UseCompatibleStateImageBehavior = False
        Me.LV到着座標.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader257
        '
        Me.ColumnHeader257.Text = "行"
        '
        'ColumnHeader258
        '
        Me.ColumnHeader258.Text = "座標1"
        '
        'ColumnHeader259
        '
        Me.ColumnHeader259.Text = "座標2"
        '
        'ColumnHeader260
        '
        Me.ColumnHeader260.Text = "座標3"
        '
        'ColumnHeader261
        '
        Me.ColumnHeader261.Text = "座標4"
        '
        'ColumnHeader262
        '
        Me.ColumnHeader262.Text = "座標5"
        '
        'ColumnHeader263
        '
        Me.ColumnHeader263.Text = "座標6"
        '
        'ColumnHeader264
        '
        Me.ColumnHeader264.Text = "座標7"
        '
        'ColumnHeader265
        '
        Me.ColumnHeader265.Text = "座標8"
        '
        'ColumnHeader266
        '
        Me.ColumnHeader266.Text = "座標9"
        '
        'ColumnHeader267
        '
        Me.ColumnHeader267.Text = "座標10"
        '
        'ColumnHeader268
        '
        Me.ColumnHeader268.Text = "座標11"
        '
        'ColumnHeader269
        '
        Me.ColumnHeader269.Text = "座標12"
        '
        'ColumnHeader270
        '
        Me.ColumnHeader270.Text = "座標13"
        '
        'ColumnHeader271
        '
        Me.ColumnHeader271.Text = "座標14"
        '
        'ColumnHeader272
        '
        Me.ColumnHeader272.Text = "座標15"
        '
        'ColumnHeader273
        '
        Me.ColumnHeader273.Text = "座標16"
        '
        'ColumnHeader274
        '
        Me.ColumnHeader274.Text = "座標17"
        '
        'ColumnHeader275
        '
        Me.ColumnHeader275.Text = "座標18"
        '
        'ColumnHeader276
        '
        Me.ColumnHeader276.Text = "座標19"
        '
        'ColumnHeader277
        '
        Me.ColumnHeader277.Text = "座標20"
        '
        'ColumnHeader278
        '
        Me.ColumnHeader278.Text = "座標21"
        '
        'ColumnHeader279
        '
        Me.ColumnHeader279.Text = "座標22"
        '
        'ColumnHeader280
        '
        Me.ColumnHeader280.Text = "座標23"
        '
        'ColumnHeader281
        '
        Me.ColumnHeader281.Text = "座標24"
        '
        'ColumnHeader282
        '
        Me.ColumnHeader282.Text = "座標25"
        '
        'ColumnHeader283
        '
        Me.ColumnHeader283.Text = "座標26"
        '
        'ColumnHeader284
        '
        Me.ColumnHeader284.Text = "座標27"
        '
        'ColumnHeader285
        '
        Me.ColumnHeader285.Text = "座標28"
        '
        'ColumnHeader286
        '
        Me.ColumnHeader286.Text = "座標29"
        '
        'ColumnHeader287
        '
        Me.ColumnHeader287.Text = "座標30"
        '
        'ColumnHeader288
        '
        Me.ColumnHeader288.Text = "座標31"
        '
        'ColumnHeader289
        '
        Me.ColumnHeader289.Text = "座標32"
        '
        'ColumnHeader290
        '
        Me.ColumnHeader290.Text = "座標33"
        '
        'ColumnHeader291
        '
        Me.ColumnHeader291.Text = "座標34"
        '
        'ColumnHeader292
        '
        Me.ColumnHeader292.Text = "座標35"
        '
        'ColumnHeader293
        '
        Me.ColumnHeader293.Text = "座標36"
        '
        'ColumnHeader294
        '
        Me.ColumnHeader294.Text = "座標37"
        '
        'ColumnHeader295
        '
        Me.ColumnHeader295.Text = "座標38"
        '
        'ColumnHeader296
        '
        Me.ColumnHeader296.Text = "座標39"
        '
        'ColumnHeader297
        '
        Me.ColumnHeader297.Text = "座標40"
        '
        'ColumnHeader298
        '
        Me.ColumnHeader298.Text = "座標41"
        '
        'ColumnHeader299
        '
        Me.ColumnHeader299.Text = "座標42"
        '
        'ColumnHeader300
        '
        Me.ColumnHeader300.Text = "座標43"
        '
        'ColumnHeader301
        '
        Me.ColumnHeader301.Text = "座標44"
        '
        'ColumnHeader302
        '
        Me.ColumnHeader302.Text = "座標45"
        '
        'ColumnHeader303
        '
        Me.ColumnHeader303.Text = "座標46"
        '
        'ColumnHeader304
        '
        Me.ColumnHeader304.Text = "座標47"
        '
        'ColumnHeader305
        '
        Me.ColumnHeader305.Text = "座標48"
        '
        'ColumnHeader306
        '
        Me.ColumnHeader306.Text = "座標49"
        '
        'ColumnHeader307
        '
        Me.ColumnHeader307.Text = "座標50"
        '
        'ColumnHeader308
        '
        Me.ColumnHeader308.Text = "座標51"
        '
        'ColumnHeader309
        '
        Me.ColumnHeader309.Text = "座標52"
        '
        'ColumnHeader310
        '
        Me.ColumnHeader310.Text = "座標53"
        '
        'ColumnHeader311
        '
        Me.ColumnHeader311.Text = "座標54"
        '
        'ColumnHeader312
        '
        Me.ColumnHeader312.Text = "座標55"
        '
        'ColumnHeader313
        '
        Me.ColumnHeader313.Text = "座標56"
        '
        'ColumnHeader314
        '
        Me.ColumnHeader314.Text = "座標57"
        '
        'ColumnHeader315
        '
        Me.ColumnHeader315.Text = "座標58"
        '
        'ColumnHeader316
        '
        Me.ColumnHeader316.Text = "座標59"
        '
        'ColumnHeader317
        '
        Me.ColumnHeader317.Text = "座標60"
        '
        'LV敷均座標
        '
        Me.LV敷均座標.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader318, Me.ColumnHeader319, Me.ColumnHeader320, Me.ColumnHeader321, Me.ColumnHeader322, Me.ColumnHeader323, Me.ColumnHeader324, Me.ColumnHeader325, Me.ColumnHeader326, Me.ColumnHeader327, Me.ColumnHeader328, Me.ColumnHeader329, Me.ColumnHeader330, Me.ColumnHeader331, Me.ColumnHeader332, Me.ColumnHeader333, Me.ColumnHeader334, Me.ColumnHeader335, Me.ColumnHeader336, Me.ColumnHeader337, Me.ColumnHeader338, Me.ColumnHeader339, Me.ColumnHeader340, Me.ColumnHeader341, Me.ColumnHeader342, Me.ColumnHeader343, Me.ColumnHeader344, Me.ColumnHeader345, Me.ColumnHeader346, Me.ColumnHeader347, Me.ColumnHeader348, Me.ColumnHeader349, Me.ColumnHeader350, Me.ColumnHeader351, Me.ColumnHeader352, Me.ColumnHeader353, Me.ColumnHeader354, Me.ColumnHeader355, Me.ColumnHeader356, Me.ColumnHeader357, Me.ColumnHeader358, Me.ColumnHeader359, Me.ColumnHeader360, Me.ColumnHeader361, Me.ColumnHeader362, Me.ColumnHeader363, Me.ColumnHeader364, Me.ColumnHeader365, Me.ColumnHeader366, Me.ColumnHeader367, Me.ColumnHeader368, Me.ColumnHeader369, Me.ColumnHeader370, Me.ColumnHeader371, Me.ColumnHeader372, Me.ColumnHeader373, Me.ColumnHeader374, Me.ColumnHeader375, Me.ColumnHeader376, Me.ColumnHeader377, Me.ColumnHeader378})
        Me.LV敷均座標.FullRowSelect = True
        Me.LV敷均座標.Location = New System.Drawing.Point(120, 8)
        Me.LV敷均座標.MultiSelect = False
        Me.LV敷均座標.Name = "LV敷均座標"
        Me.LV敷均座標.Size = New System.Drawing.Size(10, 10)
        Me.LV敷均座標.TabIndex = 68
        Me.LV敷均座標.UseCompatibleStateImageBehavior = False
        Me.LV敷均座標.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader318
        '
        Me.ColumnHeader318.Text = "行"
        '
        'ColumnHeader319
        '
        Me.ColumnHeader319.Text = "座標1"
        '
        'ColumnHeader320
        '
        Me.ColumnHeader320.Text = "座標2"
        '
        'ColumnHeader321
        '
        Me.ColumnHeader321.Text = "座標3"
        '
        'ColumnHeader322
        '
        Me.ColumnHeader322.Text = "座標4"
        '
        'ColumnHeader323
        '
        Me.ColumnHeader323.Text = "座標5"
        '
        'ColumnHeader324
        '
        Me.ColumnHeader324.Text = "座標6"
        '
        'ColumnHeader325
        '
        Me.ColumnHeader325.Text = "座標7"
        '
        'ColumnHeader326
        '
        Me.ColumnHeader326.Text = "座標8"
        '
        'ColumnHeader327
        '
        Me.ColumnHeader327.Text = "座標9"
        '
        'ColumnHeader328
        '
        Me.ColumnHeader328.Text = "座標10"
        '
        'ColumnHeader329
        '
        Me.ColumnHeader329.Text = "座標11"
        '
        'ColumnHeader330
        '
        Me.ColumnHeader330.Text = "座標12"
        '
        'ColumnHeader331
        '
        Me.ColumnHeader331.Text = "座標13"
        '
        'ColumnHeader332
        '
        Me.ColumnHeader332.Text = "座標14"
        '
        'ColumnHeader333
        '
        Me.ColumnHeader333.Text = "座標15"
        '
        'ColumnHeader334
        '
        Me.ColumnHeader334.Text = "座標16"
        '
        'ColumnHeader335
        '
        Me.ColumnHeader335.Text = "座標17"
        '
        'ColumnHeader336
        '
        Me.ColumnHeader336.Text = "座標18"
        '
        'ColumnHeader337
        '
        Me.ColumnHeader337.Text = "座標19"
        '
        'ColumnHeader338
        '
        Me.ColumnHeader338.Text = "座標20"
        '
        'ColumnHeader339
        '
        Me.ColumnHeader339.Text = "座標21"
        '
        'ColumnHeader340
        '
        Me.ColumnHeader340.Text = "座標22"
        '
        'ColumnHeader341
        '
        Me.ColumnHeader341.Text = "座標23"
        '
        'ColumnHeader342
        '
        Me.ColumnHeader342.Text = "座標24"
        '
        'ColumnHeader343
        '
        Me.ColumnHeader343.Text = "座標25"
        '
        'ColumnHeader344
        '
        Me.ColumnHeader344.Text = "座標26"
        '
        'ColumnHeader345
        '
        Me.ColumnHeader345.Text = "座標27"
        '
        'ColumnHeader346
        '
        Me.ColumnHeader346.Text = "座標28"
        '
        'ColumnHeader347
        '
        Me.ColumnHeader347.Text = "座標29"
        '
        'ColumnHeader348
        '
        Me.ColumnHeader348.Text = "座標30"
        '
        'ColumnHeader349
        '
        Me.ColumnHeader349.Text = "座標31"
        '
        'ColumnHeader350
        '
        Me.ColumnHeader350.Text = "座標32"
        '
        'ColumnHeader351
        '
        Me.ColumnHeader351.Text = "座標33"
        '
        'ColumnHeader352
        '
        Me.ColumnHeader352.Text = "座標34"
        '
        'ColumnHeader353
        '
        Me.ColumnHeader353.Text = "座標35"
        '
        'ColumnHeader354
        '
        Me.ColumnHeader354.Text = "座標36"
        '
        'ColumnHeader355
        '
        Me.ColumnHeader355.Text = "座標37"
        '
        'ColumnHeader356
        '
        Me.ColumnHeader356.Text = "座標38"
        '
        'ColumnHeader357
        '
        Me.ColumnHeader357.Text = "座標39"
        '
        'ColumnHeader358
        '
        Me.ColumnHeader358.Text = "座標40"
        '
        'ColumnHeader359
        '
        Me.ColumnHeader359.Text = "座標41"
        '
        'ColumnHeader360
        '
        Me.ColumnHeader360.Text = "座標42"
        '
        'ColumnHeader361
        '
        Me.ColumnHeader361.Text = "座標43"
        '
        'ColumnHeader362
        '
        Me.ColumnHeader362.Text = "座標44"
        '
        'ColumnHeader363
        '
        Me.ColumnHeader363.Text = "座標45"
        '
        'ColumnHeader364
        '
        Me.ColumnHeader364.Text = "座標46"
        '
        'ColumnHeader365
        '
        Me.ColumnHeader365.Text = "座標47"
        '
        'ColumnHeader366
        '
        Me.ColumnHeader366.Text = "座標48"
        '
        'ColumnHeader367
        '
        Me.ColumnHeader367.Text = "座標49"
        '
        'ColumnHeader368
        '
        Me.ColumnHeader368.Text = "座標50"
        '
        'ColumnHeader369
        '
        Me.ColumnHeader369.Text = "座標51"
        '
        'ColumnHeader370
        '
        Me.ColumnHeader370.Text = "座標52"
        '
        'ColumnHeader371
        '
        Me.ColumnHeader371.Text = "座標53"
        '
        'ColumnHeader372
        '
        Me.ColumnHeader372.Text = "座標54"
        '
        'ColumnHeader373
        '
        Me.ColumnHeader373.Text = "座標55"
        '
        'ColumnHeader374
        '
        Me.ColumnHeader374.Text = "座標56"
        '
        'ColumnHeader375
        '
        Me.ColumnHeader375.Text = "座標57"
        '
        'ColumnHeader376
        '
        Me.ColumnHeader376.Text = "座標58"
        '
        'ColumnHeader377
        '
        Me.ColumnHeader377.Text = "座標59"
        '
        'ColumnHeader378
        '
        Me.ColumnHeader378.Text = "座標60"
        '
        'LV転圧座標
        '
        Me.LV転圧座標.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader379, Me.ColumnHeader380, Me.ColumnHeader381, Me.ColumnHeader382, Me.ColumnHeader383, Me.ColumnHeader384, Me.ColumnHeader385, Me.ColumnHeader386, Me.ColumnHeader387, Me.ColumnHeader388, Me.ColumnHeader389, Me.ColumnHeader390, Me.ColumnHeader391, Me.ColumnHeader392, Me.ColumnHeader393, Me.ColumnHeader394, Me.ColumnHeader395, Me.ColumnHeader396, Me.ColumnHeader397, Me.ColumnHeader398, Me.ColumnHeader399, Me.ColumnHeader400, Me.ColumnHeader401, Me.ColumnHeader402, Me.ColumnHeader403, Me.ColumnHeader404, Me.ColumnHeader405, Me.ColumnHeader406, Me.ColumnHeader407, Me.ColumnHeader408, Me.ColumnHeader409, Me.ColumnHeader410, Me.ColumnHeader411, Me.ColumnHeader412, Me.ColumnHeader413, Me.ColumnHeader414, Me.ColumnHeader415, Me.ColumnHeader416, Me.ColumnHeader417, Me.ColumnHeader418, Me.ColumnHeader419, Me.ColumnHeader420, Me.ColumnHeader421, Me.ColumnHeader422, Me.ColumnHeader423, Me.ColumnHeader424, Me.ColumnHeader425, Me.ColumnHeader426, Me.ColumnHeader427, Me.ColumnHeader428, Me.ColumnHeader429, Me.ColumnHeader430, Me.ColumnHeader431, Me.ColumnHeader432, Me.ColumnHeader433, Me.ColumnHeader434, Me.ColumnHeader435, Me.ColumnHeader436, Me.ColumnHeader437, Me.ColumnHeader438, Me.ColumnHeader439})
        Me.LV転圧座標.FullRowSelect = True
        Me.LV転圧座標.Location = New System.Drawing.Point(144, 8)
        Me.LV転圧座標.MultiSelect = False
        Me.LV転圧座標.Name = "LV転圧座標"
        Me.LV転圧座標.Size = New System.Drawing.Size(10, 12)
        Me.LV転圧座標.TabIndex = 69
        Me.LV転圧座標.UseCompatibleStateImageBehavior = False
        Me.LV転圧座標.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader379
        '
        Me.ColumnHeader379.Text = "行"
        '
        'ColumnHeader380
        '
        Me.ColumnHeader380.Text = "座標1"
        '
        'ColumnHeader381
        '
        Me.ColumnHeader381.Text = "座標2"
        '
        'ColumnHeader382
        '
        Me.ColumnHeader382.Text = "座標3"
        '
        'ColumnHeader383
        '
        Me.ColumnHeader383.Text = "座標4"
        '
        'ColumnHeader384
        '
        Me.ColumnHeader384.Text = "座標5"
        '
        'ColumnHeader385
        '
        Me.ColumnHeader385.Text = "座標6"
        '
        'ColumnHeader386
        '
        Me.ColumnHeader386.Text = "座標7"
        '
        'ColumnHeader387
        '
        Me.ColumnHeader387.Text = "座標8"
        '
        'ColumnHeader388
        '
        Me.ColumnHeader388.Text = "座標9"
        '
        'ColumnHeader389
        '
        Me.ColumnHeader389.Text = "座標10"
        '
        'ColumnHeader390
        '
        Me.ColumnHeader390.Text = "座標11"
        '
        'ColumnHeader391
        '
        Me.ColumnHeader391.Text = "座標12"
        '
        'ColumnHeader392
        '
        Me.ColumnHeader392.Text = "座標13"
        '
        'ColumnHeader393
        '
        Me.ColumnHeader393.Text = "座標14"
        '
        'ColumnHeader394
        '
        Me.ColumnHeader394.Text = "座標15"
        '
        'ColumnHeader395
        '
        Me.ColumnHeader395.Text = "座標16"
        '
        'ColumnHeader396
        '
        Me.ColumnHeader396.Text = "座標17"
        '
        'ColumnHeader397
        '
        Me.ColumnHeader397.Text = "座標18"
        '
        'ColumnHeader398
        '
        Me.ColumnHeader398.Text = "座標19"
        '
        'ColumnHeader399
        '
        Me.ColumnHeader399.Text = "座標20"
        '
        'ColumnHeader400
        '
        Me.ColumnHeader400.Text = "座標21"
        '
        'ColumnHeader401
        '
        Me.ColumnHeader401.Text = "座標22"
        '
        'ColumnHeader402
        '
        Me.ColumnHeader402.Text = "座標23"
        '
        'ColumnHeader403
        '
        Me.ColumnHeader403.Text = "座標24"
        '
        'ColumnHeader404
        '
        Me.ColumnHeader404.Text = "座標25"
        '
        'ColumnHeader405
        '
        Me.ColumnHeader405.Text = "座標26"
        '
        'ColumnHeader406
        '
        Me.ColumnHeader406.Text = "座標27"
        '
        'ColumnHeader407
        '
        Me.ColumnHeader407.Text = "座標28"
        '
        'ColumnHeader408
        '
        Me.ColumnHeader408.Text = "座標29"
        '
        'ColumnHeader409
        '
        Me.ColumnHeader409.Text = "座標30"
        '
        'ColumnHeader410
        '
        Me.ColumnHeader410.Text = "座標31"
        '
        'ColumnHeader411
        '
        Me.ColumnHeader411.Text = "座標32"
        '
        'ColumnHeader412
        '
        Me.ColumnHeader412.Text = "座標33"
        '
        'ColumnHeader413
        '
        Me.ColumnHeader413.Text = "座標34"
        '
        'ColumnHeader414
        '
        Me.ColumnHeader414.Text = "座標35"
        '
        'ColumnHeader415
        '
        Me.ColumnHeader415.Text = "座標36"
        '
        'ColumnHeader416
        '
        Me.ColumnHeader416.Text = "座標37"
        '
        'ColumnHeader417
        '
        Me.ColumnHeader417.Text = "座標38"
        '
        'ColumnHeader418
        '
        Me.ColumnHeader418.Text = "座標39"
        '
        'ColumnHeader419
        '
        Me.ColumnHeader419.Text = "座標40"
        '
        'ColumnHeader420
        '
        Me.ColumnHeader420.Text = "座標41"
        '
        'ColumnHeader421
        '
        Me.ColumnHeader421.Text = "座標42"
        '
        'ColumnHeader422
        '
        Me.ColumnHeader422.Text = "座標43"
        '
        'ColumnHeader423
        '
        Me.ColumnHeader423.Text = "座標44"
        '
        'ColumnHeader424
        '
        Me.ColumnHeader424.Text = "座標45"
        '
        'ColumnHeader425
        '
        Me.ColumnHeader425.Text = "座標46"
        '
        'ColumnHeader426
        '
        Me.ColumnHeader426.Text = "座標47"
        '
        'ColumnHeader427
        '
        Me.ColumnHeader427.Text = "座標48"
        '
        'ColumnHeader428
        '
        Me.ColumnHeader428.Text = "座標49"
        '
        'ColumnHeader429
        '
        Me.ColumnHeader429.Text = "座標50"
        '
        'ColumnHeader430
        '
        Me.ColumnHeader430.Text = "座標51"
        '
        'ColumnHeader431
        '
        Me.ColumnHeader431.Text = "座標52"
        '
        'ColumnHeader432
        '
        Me.ColumnHeader432.Text = "座標53"
        '
        'ColumnHeader433
        '
        Me.ColumnHeader433.Text = "座標54"
        '
        'ColumnHeader434
        '
        Me.ColumnHeader434.Text = "座標55"
        '
        'ColumnHeader435
        '
        Me.ColumnHeader435.Text = "座標56"
        '
        'ColumnHeader436
        '
        Me.ColumnHeader436.Text = "座標57"
        '
        'ColumnHeader437
        '
        Me.ColumnHeader437.Text = "座標58"
        '
        'ColumnHeader438
        '
        Me.ColumnHeader438.Text = "座標59"
        '
        'ColumnHeader439
        '
        Me.ColumnHeader439.Text = "座標60"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1800, 1200)
        Me.Panel2.TabIndex = 70
        '
        'frm温度シート
        '
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(379, 246)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.LV基本)
        Me.Controls.Add(Me.LV転圧座標)
        Me.Controls.Add(Me.LV敷均座標)
        Me.Controls.Add(Me.LV到着座標)
        Me.Name = "frm温度シート"
        Me.Text = "ＡＳ温度管理シート"
        Me.ToolTip1.SetToolTip(Me, "マウスの右クリックでデータ入力フォームが表示されます")
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
End Class
