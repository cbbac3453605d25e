Imports Microsoft.Win32
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class frm認証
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
        Me.TB本PassNO = New System.Windows.Forms.TextBox
        Me.認証 = New System.Windows.Forms.Button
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
        Me.Label1.Text = "ライセンス認証"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(32, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(208, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "あなたの【仮パスワード】は"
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
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(32, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(208, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "【本パスワード】を入力"
        '
        'TB本PassNO
        '
        Me.TB本PassNO.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TB本PassNO.Location = New System.Drawing.Point(248, 104)
        Me.TB本PassNO.Name = "TB本PassNO"
        Me.TB本PassNO.Size = New System.Drawing.Size(116, 24)
        Me.TB本PassNO.TabIndex = 4
        '
        '認証
        '
        Me.認証.Cursor = System.Windows.Forms.Cursors.Hand
        Me.認証.Location = New System.Drawing.Point(160, 152)
        Me.認証.Name = "認証"
        Me.認証.Size = New System.Drawing.Size(96, 20)
        Me.認証.TabIndex = 5
        Me.認証.Text = "認証"
        '
        '閉じる
        '
        Me.閉じる.Cursor = System.Windows.Forms.Cursors.Hand
        Me.閉じる.Location = New System.Drawing.Point(268, 152)
        Me.閉じる.Name = "閉じる"
        Me.閉じる.Size = New System.Drawing.Size(96, 20)
        Me.閉じる.TabIndex = 6
        Me.閉じる.TabStop = False
        Me.閉じる.Text = "閉じる"
        '
        'frm認証
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(432, 192)
        Me.Controls.Add(Me.閉じる)
        Me.Controls.Add(Me.認証)
        Me.Controls.Add(Me.TB本PassNO)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm認証"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ライセンス認証"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TB本PassNO As System.Windows.Forms.TextBox
    Friend WithEvents 認証 As System.Windows.Forms.Button
    Friend WithEvents 閉じる As System.Windows.Forms.Button

    ''' <summary>
    ''' Label3 is read from the same key and name that 認証_Click recomputes the expected key from, so
    ''' the number shown is the one the check uses.
    ''' </summary>
    Private Sub 認証_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no 仮PassNO stored (the key missing) the label stays empty.
        On Error GoTo L0
        Dim Reg As RegistryKey = Registry.CurrentUser
        Reg = Reg.OpenSubKey("Software\OBTARIX Office\ondo")
        Me.Label3.Text = CStr(Reg.GetValue("仮PassNO"))
L0:
    End Sub

    Private Sub 認証_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 認証.Click
        ' A missing 仮PassNO jumps to L0 and refuses the key like a wrong one.
        On Error GoTo L0
        ' An empty box is refused here, before the registry is read, with its own message rather
        ' than the wrong-key one.
        If Me.TB本PassNO.Text = "" Then
            MessageBox.Show("本パスワードを入力してください。", "ライセンス認証", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim _key As RegistryKey
        _key = Registry.CurrentUser
        _key = _key.OpenSubKey("Software\OBTARIX Office\ondo")
        Dim 仮PassNO As String = _key.GetValue("仮PassNO")
        ' The same formula as frmMain_Load and 終了1_Click compare the stored key with.
        Dim 本Pass As String = (CInt(仮PassNO) / 5 * 4) + 250025

        ' The comparison is exact text, so a key typed with spaces or leading zeros is refused.
        If Me.TB本PassNO.Text = 本Pass Then
            _key = Registry.CurrentUser
            ' CreateSubKey opens the key for writing and creates it if missing, which OpenSubKey
            ' without a writable flag does not; DeleteValue with False does nothing when EndDay is
            ' absent.
            _key = _key.CreateSubKey("Software\snd\ond")
            _key.SetValue("HPNO", Me.TB本PassNO.Text)
            ' Module1.Main starts a new licence period when no EndDay is stored.
            _key.DeleteValue("EndDay", False)
            _key.Close()

            _key = Registry.CurrentUser
            _key = _key.CreateSubKey("Software\OBTARIX Office\ondo")
            _key.SetValue("本PassNO", Me.TB本PassNO.Text)
            _key.Close()

            MessageBox.Show("ライセンス認証が完了しました。" & vbCr & "次回の起動時から有効になります。", "ライセンス認証", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
            ' Exit Sub keeps a success from falling through to the wrong-key message at L0.
            Exit Sub
        End If
' Both a mismatch leaving the If and any error raised above end here.
L0:
        MessageBox.Show("本パスワードが正しくありません。", "ライセンス認証", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    Private Sub 閉じる_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 閉じる.MouseEnter
        閉じる.BackColor = Drawing.Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub 閉じる_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 閉じる.MouseLeave
        閉じる.BackColor = Drawing.Color.FromArgb(240, 240, 240)
    End Sub

    Private Sub 閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 閉じる.Click
        Me.Close()
    End Sub
End Class
