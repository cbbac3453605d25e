' Steps the user through a seven-page quick guide and, on OK, records in the current user's
' registry whether the guide should be shown again. Page images and titles are held in hidden
' picture boxes PictureBoxM1 to M7 and labels Label1 to Label7, and the Next and Back buttons copy
' the chosen page into PictureBox1 and Labelタイトル. The current page is kept both in nM and as text
' in LblMカウント, and Back reloads nM from that label, so the two must stay in step. Page 0 is the
' overview group box.
Option Explicit On

Imports Microsoft.Win32

Public Class frm操作説明

#Region "クラス変数"
    ''' <summary>
    ''' Current page: 0 for the overview, 1 to 7 for the guide pages. Starts at 0 because an Integer
    ''' field defaults to zero.
    ''' </summary>
    Dim nM As Integer
    Dim ﾌｫﾝﾄ11MSPG As New Font("ＭＳ Ｐゴシック", 11)
    Dim ﾌｫﾝﾄ11MSPM As New Font("ＭＳ Ｐ明朝", 11)
    Dim ﾌｫﾝﾄ10MSPG As New Font("ＭＳ Ｐゴシック", 10)
    Dim ﾌｫﾝﾄ10MSPM As New Font("ＭＳ Ｐ明朝", 10)
    Dim ﾌｫﾝﾄ9MSPG As New Font("ＭＳ Ｐゴシック", 9)
    Dim ﾌｫﾝﾄ9MSPM As New Font("ＭＳ Ｐ明朝", 9)
#End Region

    Private Sub frm操作説明_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These boxes only store the page images; they stay hidden, and their Image is copied into
        ' PictureBox1 when a page is chosen.
        PictureBoxM1.Visible = False
        PictureBoxM2.Visible = False
        PictureBoxM3.Visible = False
        PictureBoxM4.Visible = False
        PictureBoxM5.Visible = False
        PictureBoxM6.Visible = False
        PictureBoxM7.Visible = False

    End Sub
    ''' <summary>
    ''' Hover highlight; MouseLeave restores the standard gray, and ButtonM1 and ButtonM2 use the
    ''' same colour pair.
    ''' </summary>
    Private Sub BtnOK_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.MouseEnter
        BtnOK.BackColor = Color.FromArgb(181, 218, 255)
    End Sub
    Private Sub BtnOK_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.MouseLeave
        BtnOK.BackColor = Color.FromArgb(240, 240, 240)
    End Sub
    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Dim regKey As RegistryKey

        regKey = Registry.CurrentUser

        ' CreateSubKey opens the key for writing and creates it first if it is absent, so the
        ' SetValue calls below work on a first run.
        regKey = regKey.CreateSubKey("software\OBTARIX Office\ondo")

        ' Ksetumei becomes "1" only when the box is ticked and the user answers Yes; an unticked
        ' box or a No answer both store "2".
        If CheckBox1.Checked = True Then
            Select Case MessageBox.Show("今後この画面を表示しないようにしますか？" & vbCrLf & "（[メニュー]－[ヘルプ]－[簡易説明]からも表示出来ます。）", "ＨＳ舗装温度管理図", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                Case Windows.Forms.DialogResult.Yes
                    regKey.SetValue("Ksetumei", "1")
                Case Windows.Forms.DialogResult.No
                    regKey.SetValue("Ksetumei", "2")
            End Select
        Else
            regKey.SetValue("Ksetumei", "2")
        End If

        ' The handle is released after the value is written, and the form closes only after that.
        regKey.Close()
        Me.Close()

    End Sub
    Private Sub ButtonM1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM1.MouseEnter
        ButtonM1.BackColor = Color.FromArgb(181, 218, 255)
    End Sub
    Private Sub ButtonM1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM1.MouseLeave
        ButtonM1.BackColor = Color.FromArgb(240, 240, 240)
    End Sub
    ''' <summary>
    ''' Next button: at page 7 it shows the end-of-guide message and leaves nM at 7, so the page 7
    ''' image is simply set again.
    ''' </summary>
    Private Sub ButtonM1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM1.Click
        GroupBoxM1.Visible = False
        PictureBox1.Visible = True

        If nM = 7 Then
            MessageBox.Show("簡易操作説明は終わりました、それでは新規よりお始め下さい。", "ＨＳ舗装温度管理図", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Else

            nM = nM + 1
            LblMカウント.Text = nM

        End If

        ' The page is chosen by the label text, not by nM. For example, Next from the overview
        ' moves nM from 0 to 1, the label becomes "1", and PictureBoxM1's image and Label1's title
        ' are shown.
        If LblMカウント.Text = "1" Then
            PictureBox1.Image = PictureBoxM1.Image
            Labelタイトル.Text = Label1.Text
        ElseIf LblMカウント.Text = "2" Then
            PictureBox1.Image = PictureBoxM2.Image
            Labelタイトル.Text = Label2.Text
        ElseIf LblMカウント.Text = "3" Then
            PictureBox1.Image = PictureBoxM3.Image
            Labelタイトル.Text = Label3.Text
        ElseIf LblMカウント.Text = "4" Then
            PictureBox1.Image = PictureBoxM4.Image
            Labelタイトル.Text = Label4.Text
        ElseIf LblMカウント.Text = "5" Then
            PictureBox1.Image = PictureBoxM5.Image
            Labelタイトル.Text = Label5.Text
        ElseIf LblMカウント.Text = "6" Then
            PictureBox1.Image = PictureBoxM6.Image
            Labelタイトル.Text = Label6.Text
        ElseIf LblMカウント.Text = "7" Then
            PictureBox1.Image = PictureBoxM7.Image
            Labelタイトル.Text = Label7.Text
        End If

    End Sub
    Private Sub ButtonM2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM2.MouseEnter
        ButtonM2.BackColor = Color.FromArgb(181, 218, 255)
    End Sub
    Private Sub ButtonM2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM2.MouseLeave
        ButtonM2.BackColor = Color.FromArgb(240, 240, 240)
    End Sub
    Private Sub ButtonM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM2.Click
        GroupBoxM1.Visible = False
        PictureBox1.Visible = True
        ' nM is read back from the label by implicit conversion, so the label must always hold a
        ' whole number from 0 to 7.
        nM = LblMカウント.Text
        ' At the overview there is no earlier page, so the message is shown and the overview stays
        ' visible.
        If nM = 0 Then
            MessageBox.Show("これより前はありません。", "ＨＳ舗装温度管理図", MessageBoxButtons.OK, MessageBoxIcon.Question)
            PictureBox1.Visible = False
            GroupBoxM1.Visible = True
        Else
            nM = nM - 1
            LblMカウント.Text = nM
            ' Back from page 1 returns to the overview (step 0).
            PictureBox1.Visible = nM <> 0
            GroupBoxM1.Visible = nM = 0

        End If

        ' When the count has just dropped to 0, no branch matches, and PictureBox1 keeps its last
        ' image while hidden.
        If LblMカウント.Text = "1" Then
            PictureBox1.Image = PictureBoxM1.Image
            Labelタイトル.Text = Label1.Text
        ElseIf LblMカウント.Text = "2" Then
            PictureBox1.Image = PictureBoxM2.Image
            Labelタイトル.Text = Label2.Text
        ElseIf LblMカウント.Text = "3" Then
            PictureBox1.Image = PictureBoxM3.Image
            Labelタイトル.Text = Label3.Text
        ElseIf LblMカウント.Text = "4" Then
            PictureBox1.Image = PictureBoxM4.Image
            Labelタイトル.Text = Label4.Text
        ElseIf LblMカウント.Text = "5" Then
            PictureBox1.Image = PictureBoxM5.Image
            Labelタイトル.Text = Label5.Text
        ElseIf LblMカウント.Text = "6" Then
            PictureBox1.Image = PictureBoxM6.Image
            Labelタイトル.Text = Label6.Text
        ElseIf LblMカウント.Text = "7" Then
            PictureBox1.Image = PictureBoxM7.Image
            Labelタイトル.Text = Label7.Text
        End If
    End Sub
End Class
