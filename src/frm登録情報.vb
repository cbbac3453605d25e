Imports Microsoft.Win32
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class frm登録情報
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
        Me.LPassID = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.L仮PassNO = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.L本PassNO = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.L使用期限 = New System.Windows.Forms.Label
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
        Me.Label1.Text = "登録情報"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(32, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(176, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "パスワードＩＤ"
        '
        'LPassID
        '
        Me.LPassID.BackColor = System.Drawing.Color.White
        Me.LPassID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPassID.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LPassID.Location = New System.Drawing.Point(216, 68)
        Me.LPassID.Name = "LPassID"
        Me.LPassID.Size = New System.Drawing.Size(180, 24)
        Me.LPassID.TabIndex = 2
        Me.LPassID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(32, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "仮パスワード"
        '
        'L仮PassNO
        '
        Me.L仮PassNO.BackColor = System.Drawing.Color.White
        Me.L仮PassNO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L仮PassNO.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L仮PassNO.Location = New System.Drawing.Point(216, 104)
        Me.L仮PassNO.Name = "L仮PassNO"
        Me.L仮PassNO.Size = New System.Drawing.Size(180, 24)
        Me.L仮PassNO.TabIndex = 4
        Me.L仮PassNO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(32, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 20)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "本パスワード"
        '
        'L本PassNO
        '
        Me.L本PassNO.BackColor = System.Drawing.Color.White
        Me.L本PassNO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L本PassNO.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L本PassNO.Location = New System.Drawing.Point(216, 140)
        Me.L本PassNO.Name = "L本PassNO"
        Me.L本PassNO.Size = New System.Drawing.Size(180, 24)
        Me.L本PassNO.TabIndex = 6
        Me.L本PassNO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(32, 180)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(176, 20)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "ライセンス使用期限"
        '
        'L使用期限
        '
        Me.L使用期限.BackColor = System.Drawing.Color.White
        Me.L使用期限.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L使用期限.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L使用期限.Location = New System.Drawing.Point(216, 176)
        Me.L使用期限.Name = "L使用期限"
        Me.L使用期限.Size = New System.Drawing.Size(180, 24)
        Me.L使用期限.TabIndex = 8
        Me.L使用期限.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '閉じる
        '
        Me.閉じる.Cursor = System.Windows.Forms.Cursors.Hand
        Me.閉じる.Location = New System.Drawing.Point(300, 220)
        Me.閉じる.Name = "閉じる"
        Me.閉じる.Size = New System.Drawing.Size(96, 20)
        Me.閉じる.TabIndex = 9
        Me.閉じる.Text = "閉じる"
        '
        'frm登録情報
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(440, 260)
        Me.Controls.Add(Me.閉じる)
        Me.Controls.Add(Me.L使用期限)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.L本PassNO)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.L仮PassNO)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LPassID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm登録情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "パスワードの確認"
        Me.ResumeLayout(False)

    End Sub
    ''' <summary>
    ''' Label1 to Label5 hold fixed captions; LPassID, L仮PassNO, L本PassNO and L使用期限 are blank at
    ''' design time and get their text only in 登録情報_Load.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LPassID As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents L仮PassNO As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents L本PassNO As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents L使用期限 As System.Windows.Forms.Label
    Friend WithEvents 閉じる As System.Windows.Forms.Button

    ''' <summary>
    ''' Labels are filled in order, so the first missing key stops the load and leaves that label
    ''' and every one after it empty, even when their own keys exist.
    ''' </summary>
    Private Sub 登録情報_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A missing key jumps to L0; values not stored leave their labels empty (unlicensed).
        On Error GoTo L0
        Dim Reg As RegistryKey
        ' Each key is opened again from Registry.CurrentUser because Reg was reassigned to the
        ' previous subkey, and OpenSubKey paths are relative to the key they are called on.
        Reg = Registry.CurrentUser
        Reg = Reg.OpenSubKey("Software\OBTARIX Office")
        ' A name not stored under an existing key gives Nothing, which shows as an empty label
        ' without raising an error.
        Me.LPassID.Text = CStr(Reg.GetValue("PassID"))

        Reg = Registry.CurrentUser
        Reg = Reg.OpenSubKey("Software\OBTARIX Office\ondo")
        Me.L仮PassNO.Text = CStr(Reg.GetValue("仮PassNO"))

        Reg = Registry.CurrentUser
        Reg = Reg.OpenSubKey("Software\snd\ond")
        ' HPNO is the value frm認証 writes here after a successful check, so this label stays empty
        ' until a licence key has been accepted.
        Me.L本PassNO.Text = CStr(Reg.GetValue("HPNO"))
        Dim EndDay As Object = Reg.GetValue("EndDay")
        ' CDate fails on a value it cannot read as a date and jumps to L0; as this is the last
        ' step, that skips nothing else.
        If Not EndDay Is Nothing Then Me.L使用期限.Text = CDate(EndDay)
L0:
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
