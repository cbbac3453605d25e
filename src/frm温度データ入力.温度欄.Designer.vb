Partial Class frm温度データ入力
    Inherits System.Windows.Forms.Form


    Friend WithEvents TB転圧温度 As System.Windows.Forms.TextBox
    Friend WithEvents TB敷均温度 As System.Windows.Forms.TextBox
    Friend WithEvents TB到着温度 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents 転圧TBox20 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox19 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox18 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox17 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox16 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox15 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox14 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox13 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox12 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox11 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox10 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox9 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox8 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox7 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox6 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox5 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox4 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox3 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 転圧TBox1 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox20 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox19 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox18 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox17 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox16 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox15 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox14 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox13 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox12 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox11 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox10 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox9 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox8 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox7 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox6 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox5 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox4 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox3 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 敷均TBox1 As System.Windows.Forms.TextBox
    Friend WithEvents 到着TBox20 As System.Windows.Forms.TextBox
    Friend WithEvents 到着TBox19 As System.Windows.Forms.TextBox
    Friend WithEvents 到着TBox18 As System.Windows.Forms.TextBox
    Friend WithEvents 到着TBox17 As System.Windows.Forms.TextBox
    Friend WithEvents 到着TBox16 As System.Windows.Forms.TextBox
End Class
