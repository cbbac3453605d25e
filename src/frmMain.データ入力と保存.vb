' Handles the data-entry and save commands of an MDI parent form. The toolbar buttons forward to
' the matching menu handlers, and each handler checks the active MDI child before doing anything.
' Saving takes the sheet's file name from f温度.Label11, makes it end in exactly one ".hsn", stores
' it in ファイル名 and calls 保存(). An overwrite of a sheet still labelled "新規ファイル" is routed to
' save-as, which asks for a path through SaveFileDialog1.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub TSB入力_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB入力.Click
        On Error GoTo TSB入力クリックError
        データ入力1_Click(データ入力1, New System.EventArgs())
        Exit Sub
TSB入力クリックError:
        MessageBox.Show("データ入力画面を開けませんでした", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    Private Sub データ入力1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles データ入力1.Click
        Dim frm入力 As New frm温度データ入力()

        On Error GoTo データ入力クリックError
        ' The empty first branch lets a missing child fall through to the same "not selected"
        ' message as a child with any other name.
        If (ActiveMdiChild Is Nothing) Then
        ElseIf (ActiveMdiChild.Name = "frm温度シート") Then
            frm入力.Show()
            Exit Sub
        End If
        MessageBox.Show("データシートは選択されていません", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Exit Sub
データ入力クリックError:
        MessageBox.Show("データ入力画面を開けませんでした", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    ''' <summary>
    ''' 上書保存1_Click sets no error handler of its own, so when it is run from this button, errors it
    ''' raises, including those from 保存(), end up at this message.
    ''' </summary>
    Private Sub TSB保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB保存.Click
        On Error GoTo TSB保存クリックError
        上書保存1_Click(上書保存1, New System.EventArgs())
        Exit Sub
TSB保存クリックError:
        MessageBox.Show("データシートを保存できませんでした", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    Private Sub 上書保存1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上書保存1.Click
        Dim str As String
        If (ActiveMdiChild Is Nothing) Then
        Else
            ' A sheet that has never been saved has no real path yet, so overwrite turns into
            ' save-as.
            If (f温度.Label11.Text = "新規ファイル") Then
                名前保存1_Click(名前保存1, New System.EventArgs())
                Exit Sub
            End If
            SaveFileDialog1.FileName = f温度.Label11.Text
            ' For example, "現場A.hsn" is cut to "現場A" and then given ".hsn" again, and a bare "現場A"
            ' also becomes "現場A.hsn".
            If (Strings.Right(SaveFileDialog1.FileName, 4) = ".hsn") Then
                str = Strings.Left(SaveFileDialog1.FileName, Len(SaveFileDialog1.FileName) - 4)
            Else
                str = SaveFileDialog1.FileName
            End If
            ファイル名 = str & ".hsn"
            保存()
            MessageBox.Show(ファイル名 & "を上書保存しました", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        MessageBox.Show("保存するデータシートは選択されていません", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    ''' <summary>True once 名前保存1_Click has saved; False after a cancelled or failed save-as.</summary>
    Dim 名前保存済 As Boolean
    Private Sub 名前保存1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 名前保存1.Click
        Dim str As String
        名前保存済 = False
        If (ActiveMdiChild Is Nothing) Then
        Else
            On Error GoTo 名前保存クリックError
            With SaveFileDialog1
                .FileName = f温度.Label11.Text
                .Filter = "ＡＳ温度管理ファイル (*.hsn)|*.hsn"
                .RestoreDirectory = True
                .InitialDirectory = "c:\HS温度データ"
                ' Cancelling leaves quietly, with no message and nothing saved.
                If .ShowDialog() <> DialogResult.OK Then Exit Sub
            End With
            If (Strings.Right(SaveFileDialog1.FileName, 4) = ".hsn") Then
                str = Strings.Left(SaveFileDialog1.FileName, Len(SaveFileDialog1.FileName) - 4)
            Else
                str = SaveFileDialog1.FileName
            End If
            ファイル名 = str & ".hsn"
            保存()
            名前保存済 = True
            Exit Sub
        End If
        MessageBox.Show("保存するデータシートは選択されていません", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Exit Sub
名前保存クリックError:
        MessageBox.Show("データシートを保存できませんでした", "ＨＳ舗装温度管理", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

End Class
