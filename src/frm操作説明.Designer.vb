<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm操作説明
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm操作説明))
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Labelタイトル = New System.Windows.Forms.Label()
        Me.LblMカウント = New System.Windows.Forms.TextBox()
        Me.ButtonM2 = New System.Windows.Forms.Button()
        Me.ButtonM1 = New System.Windows.Forms.Button()
        Me.GroupBoxM1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBoxM1 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxM7 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxM2 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxM3 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxM4 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxM5 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxM6 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBoxM1.SuspendLayout()
        CType(Me.PictureBoxM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnOK
        '
        Me.BtnOK.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnOK.Location = New System.Drawing.Point(203, 517)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(52, 24)
        Me.BtnOK.TabIndex = 22
        Me.BtnOK.Text = "ＯＫ"
        Me.BtnOK.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(35, 525)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(164, 16)
        Me.CheckBox1.TabIndex = 21
        Me.CheckBox1.Text = "今後この画面を表示しない"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Labelタイトル
        '
        Me.Labelタイトル.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelタイトル.ForeColor = System.Drawing.Color.Green
        Me.Labelタイトル.Location = New System.Drawing.Point(154, 4)
        Me.Labelタイトル.Name = "Labelタイトル"
        Me.Labelタイトル.Size = New System.Drawing.Size(428, 20)
        Me.Labelタイトル.TabIndex = 29
        Me.Labelタイトル.Text = "タイトル"
        Me.Labelタイトル.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMカウント
        '
        Me.LblMカウント.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblMカウント.ForeColor = System.Drawing.Color.Green
        Me.LblMカウント.Location = New System.Drawing.Point(362, 452)
        Me.LblMカウント.Name = "LblMカウント"
        Me.LblMカウント.Size = New System.Drawing.Size(28, 23)
        Me.LblMカウント.TabIndex = 28
        Me.LblMカウント.Text = "0"
        Me.LblMカウント.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonM2
        '
        Me.ButtonM2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonM2.Image = CType(resources.GetObject("ButtonM2.Image"), System.Drawing.Image)
        Me.ButtonM2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonM2.Location = New System.Drawing.Point(308, 452)
        Me.ButtonM2.Name = "ButtonM2"
        Me.ButtonM2.Size = New System.Drawing.Size(52, 24)
        Me.ButtonM2.TabIndex = 27
        Me.ButtonM2.Text = "戻る"
        Me.ButtonM2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonM1
        '
        Me.ButtonM1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonM1.Image = CType(resources.GetObject("ButtonM1.Image"), System.Drawing.Image)
        Me.ButtonM1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonM1.Location = New System.Drawing.Point(394, 452)
        Me.ButtonM1.Name = "ButtonM1"
        Me.ButtonM1.Size = New System.Drawing.Size(52, 24)
        Me.ButtonM1.TabIndex = 26
        Me.ButtonM1.Text = "進む"
        Me.ButtonM1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBoxM1
        '
        Me.GroupBoxM1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBoxM1.Controls.Add(Me.Label5)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM1)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM7)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM2)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM3)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM4)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM5)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM6)
        Me.GroupBoxM1.Controls.Add(Me.Label18)
        Me.GroupBoxM1.Controls.Add(Me.Label7)
        Me.GroupBoxM1.Controls.Add(Me.Label6)
        Me.GroupBoxM1.Controls.Add(Me.Label4)
        Me.GroupBoxM1.Controls.Add(Me.Label3)
        Me.GroupBoxM1.Controls.Add(Me.Label2)
        Me.GroupBoxM1.Controls.Add(Me.Label26)
        Me.GroupBoxM1.Controls.Add(Me.Label27)
        Me.GroupBoxM1.Controls.Add(Me.Label1)
        Me.GroupBoxM1.Location = New System.Drawing.Point(48, 36)
        Me.GroupBoxM1.Name = "GroupBoxM1"
        Me.GroupBoxM1.Size = New System.Drawing.Size(658, 342)
        Me.GroupBoxM1.TabIndex = 21
        Me.GroupBoxM1.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(188, 185)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(270, 18)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "5．温度管理図（縮小）を表示する"
        '
        'PictureBoxM1
        '
        Me.PictureBoxM1.Image = CType(resources.GetObject("PictureBoxM1.Image"), System.Drawing.Image)
        Me.PictureBoxM1.Location = New System.Drawing.Point(388, 106)
        Me.PictureBoxM1.Name = "PictureBoxM1"
        Me.PictureBoxM1.Size = New System.Drawing.Size(18, 16)
        Me.PictureBoxM1.TabIndex = 43
        Me.PictureBoxM1.TabStop = False
        '
        'PictureBoxM7
        '
        Me.PictureBoxM7.Image = CType(resources.GetObject("PictureBoxM7.Image"), System.Drawing.Image)
        Me.PictureBoxM7.Location = New System.Drawing.Point(502, 225)
        Me.PictureBoxM7.Name = "PictureBoxM7"
        Me.PictureBoxM7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxM7.TabIndex = 33
        Me.PictureBoxM7.TabStop = False
        '
        'PictureBoxM2
        '
        Me.PictureBoxM2.Image = CType(resources.GetObject("PictureBoxM2.Image"), System.Drawing.Image)
        Me.PictureBoxM2.Location = New System.Drawing.Point(404, 126)
        Me.PictureBoxM2.Name = "PictureBoxM2"
        Me.PictureBoxM2.Size = New System.Drawing.Size(18, 16)
        Me.PictureBoxM2.TabIndex = 34
        Me.PictureBoxM2.TabStop = False
        '
        'PictureBoxM3
        '
        Me.PictureBoxM3.Image = CType(resources.GetObject("PictureBoxM3.Image"), System.Drawing.Image)
        Me.PictureBoxM3.Location = New System.Drawing.Point(426, 146)
        Me.PictureBoxM3.Name = "PictureBoxM3"
        Me.PictureBoxM3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxM3.TabIndex = 35
        Me.PictureBoxM3.TabStop = False
        '
        'PictureBoxM4
        '
        Me.PictureBoxM4.Image = CType(resources.GetObject("PictureBoxM4.Image"), System.Drawing.Image)
        Me.PictureBoxM4.Location = New System.Drawing.Point(442, 166)
        Me.PictureBoxM4.Name = "PictureBoxM4"
        Me.PictureBoxM4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxM4.TabIndex = 38
        Me.PictureBoxM4.TabStop = False
        '
        'PictureBoxM5
        '
        Me.PictureBoxM5.Image = CType(resources.GetObject("PictureBoxM5.Image"), System.Drawing.Image)
        Me.PictureBoxM5.Location = New System.Drawing.Point(464, 185)
        Me.PictureBoxM5.Name = "PictureBoxM5"
        Me.PictureBoxM5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxM5.TabIndex = 37
        Me.PictureBoxM5.TabStop = False
        '
        'PictureBoxM6
        '
        Me.PictureBoxM6.Image = CType(resources.GetObject("PictureBoxM6.Image"), System.Drawing.Image)
        Me.PictureBoxM6.Location = New System.Drawing.Point(484, 205)
        Me.PictureBoxM6.Name = "PictureBoxM6"
        Me.PictureBoxM6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxM6.TabIndex = 39
        Me.PictureBoxM6.TabStop = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label18.Location = New System.Drawing.Point(128, 294)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(394, 24)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "下の[進む→]ボタンを押してください。説明が表示されます。"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(228, 225)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(270, 18)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "7．印刷する"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(208, 205)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(270, 18)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "6．温度管理図（等倍）を表示する"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(168, 166)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(270, 18)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "４．温度データを入力する"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(148, 146)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(270, 18)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "３．データ入力フォームを表示する"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(128, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(270, 18)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "２．新規ファイルの表示"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Green
        Me.Label26.Location = New System.Drawing.Point(280, 36)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(288, 36)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "データ入力～印刷迄の簡単説明をします。詳細はヘルプファイルをご覧下さい。"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(58, 44)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(204, 28)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "操作説明（基礎編）"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(108, 106)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(270, 18)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "１．新規ファイルを開く"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(12, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(780, 420)
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.ItemSize = New System.Drawing.Size(60, 17)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(822, 511)
        Me.TabControl1.TabIndex = 33
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Labelタイトル)
        Me.TabPage2.Controls.Add(Me.LblMカウント)
        Me.TabPage2.Controls.Add(Me.ButtonM2)
        Me.TabPage2.Controls.Add(Me.ButtonM1)
        Me.TabPage2.Controls.Add(Me.GroupBoxM1)
        Me.TabPage2.Controls.Add(Me.PictureBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(814, 486)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "操作説明"
        '
        'frm操作説明
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(822, 549)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.CheckBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm操作説明"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm操作説明"
        Me.GroupBoxM1.ResumeLayout(False)
        CType(Me.PictureBoxM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents LblMカウント As System.Windows.Forms.TextBox
    Friend WithEvents ButtonM2 As System.Windows.Forms.Button
    Friend WithEvents ButtonM1 As System.Windows.Forms.Button
    Friend WithEvents GroupBoxM1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxM7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxM2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxM3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxM4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxM5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxM6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Labelタイトル As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxM1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
