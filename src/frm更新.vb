Imports Microsoft.Win32
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class frm更新
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ライセンス更新 = New System.Windows.Forms.Button
        Me.閉じる = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 28)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ライセンスの更新"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(32, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(208, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "ライセンスの使用期限は"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(248, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(32, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 32)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "引き続きご使用を希望の方は新しいライセンスキー（本パスワード）を取得してください。"
        '
        'ライセンス更新
        '
        Me.ライセンス更新.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ライセンス更新.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ライセンス更新.ForeColor = System.Drawing.Color.Blue
        Me.ライセンス更新.Location = New System.Drawing.Point(48, 144)
        Me.ライセンス更新.Name = "ライセンス更新"
        Me.ライセンス更新.Size = New System.Drawing.Size(348, 24)
        Me.ライセンス更新.TabIndex = 4
        Me.ライセンス更新.Text = "ライセンス（本パスワード）の更新依頼書"
        '
        '閉じる
        '
        Me.閉じる.Cursor = System.Windows.Forms.Cursors.Hand
        Me.閉じる.Location = New System.Drawing.Point(300, 184)
        Me.閉じる.Name = "閉じる"
        Me.閉じる.Size = New System.Drawing.Size(96, 20)
        Me.閉じる.TabIndex = 5
        Me.閉じる.TabStop = False
        Me.閉じる.Text = "閉じる"
        '
        'frm更新
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(448, 224)
        Me.Controls.Add(Me.閉じる)
        Me.Controls.Add(Me.ライセンス更新)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm更新"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ライセンス更新"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ライセンス更新 As System.Windows.Forms.Button
    Friend WithEvents 閉じる As System.Windows.Forms.Button

    Private Sub 更新_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no EndDay stored (or no key) the label stays empty.
        On Error GoTo L0
        Dim Reg As RegistryKey = Registry.CurrentUser
        ' OpenSubKey with one argument opens the key read-only, which is all this read needs.
        Reg = Reg.OpenSubKey("Software\snd\ond")
        Dim EndDay As Object = Reg.GetValue("EndDay")
        ' CDate turns the stored value into a Date, and assigning it to Text converts it back to a
        ' string in the current culture's format, so the shown text depends on regional settings.
        If Not EndDay Is Nothing Then Me.Label3.Text = CDate(EndDay)
L0:
    End Sub

    Private Sub ライセンス更新_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ライセンス更新.MouseEnter
        ライセンス更新.BackColor = Drawing.Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub ライセンス更新_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ライセンス更新.MouseLeave
        ライセンス更新.BackColor = Drawing.Color.FromArgb(240, 240, 240)
    End Sub

    Private Sub ライセンス更新_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ライセンス更新.Click
        ' Starts xdg-open as a separate process with the page address and does not wait for it; if
        ' xdg-open cannot be started, Process.Start throws and nothing here catches it.
        System.Diagnostics.Process.Start("xdg-open", "http://www.sample-soft.example/mail_v2/OnKoosinMail.htm")
    End Sub

    Private Sub 閉じる_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 閉じる.MouseEnter
        閉じる.BackColor = Drawing.Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub 閉じる_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 閉じる.MouseLeave
        閉じる.BackColor = Drawing.Color.FromArgb(240, 240, 240)
    End Sub

    Private Sub 閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 閉じる.Click
        ' 終了1_Click goes on to the save prompt and exit once this closes.
        Me.Close()
    End Sub
End Class
