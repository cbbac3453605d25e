Imports System.Threading
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's body on its own STA thread and answers the forms and message boxes that the
''' program opens, from a Windows Forms timer on that thread (modal loops keep it ticking).
''' </summary>
Friend Class Ui
    Implements IDisposable

    Private ReadOnly answers As New List(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private ReadOnly fallbacks As New List(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private ReadOnly handled As New HashSet(Of Form)
    Private WithEvents timer As New System.Windows.Forms.Timer With {.Interval = 100}
    ''' <summary>Caption and text of every message box seen, as "caption|text".</summary>
    Friend ReadOnly Boxes As New List(Of String)

    Shared Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("UI thread hung")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Deletes the program's own registry keys, as on a machine it never ran on.</summary>
    Shared Sub FreshRegistry()
        Registry.CurrentUser.DeleteSubKeyTree("Software\OBTARIX Office", False)
        Registry.CurrentUser.DeleteSubKeyTree("Software\snd", False)
    End Sub

    Shared Function RegValue(ByVal key As String, ByVal name As String) As Object
        Dim k = Registry.CurrentUser.OpenSubKey(key)
        Return If(k Is Nothing, Nothing, k.GetValue(name))
    End Function

    Sub New()
        timer.Start()
    End Sub

    ''' <summary>
    ''' Runs the program (Module1.Main) as a user starts it: the start's message box, licence dialog
    ''' and guide are closed, act runs in the main window once it shows, then the main window is
    ''' closed and the purchase dialog at the exit closed with 閉じる. Answers set by the test, before
    ''' or inside act, come first; others answers any form left. A failure inside act is thrown here.
    ''' </summary>
    Sub RunProgram(ByVal act As Action(Of frmMain), Optional ByVal others As Action(Of Form) = Nothing)
        Dim failure As Exception = Nothing, mine = answers.Count
        AnswerBox("ＨＳ舗装温度管理図")
        Answer(Of frm認証)(Sub(f) f.Close())
        Answer(Of frm操作説明)(Sub(f) f.Close())
        Answer(Of frm購入手続)(Sub(f) f.閉じる.PerformClick())
        Answer(Of frmMain)(Sub(f)
                               Try
                                   act(f)
                               Catch ex As Exception
                                   failure = ex
                               End Try
                               If Not f.IsDisposed Then f.Close()
                           End Sub)
        If others IsNot Nothing Then Answer(Of Form)(others)
        fallbacks.AddRange(answers.Skip(mine))
        answers.RemoveRange(mine, answers.Count - mine)
        Module1.Main()
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    ''' <summary>RunProgram on a fresh (unlicensed) registry, on its own UI thread; returns the message boxes seen.</summary>
    Shared Function Program(ByVal act As Action(Of Ui, frmMain)) As List(Of String)
        Dim seen As List(Of String) = Nothing
        Run(Sub()
                FreshRegistry()
                Using ui As New Ui
                    seen = ui.Boxes
                    ui.RunProgram(Sub(f) act(ui, f))
                End Using
            End Sub)
        Return seen
    End Function

    ''' <summary>Once for each open form of type T, when it is shown.</summary>
    Sub Answer(Of T As Form)(ByVal act As Action(Of T))
        answers.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(Function(f) TypeOf f Is T, Sub(f) act(DirectCast(f, T))))
    End Sub

    ''' <summary>Once for each message box with this caption: records it, then gives it the reply.</summary>
    Sub AnswerBox(ByVal caption As String, Optional ByVal reply As DialogResult = DialogResult.OK)
        answers.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(
            Function(f) IsBox(f) AndAlso f.Text = caption, Sub(f) f.DialogResult = reply))
    End Sub

    Private Shared Function IsBox(ByVal f As Form) As Boolean
        Return f.GetType().FullName.Contains("MessageBox")
    End Function

    Private Shared Function BoxText(ByVal f As Form) As String
        Dim fi = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(fi Is Nothing, "", CStr(fi.GetValue(f)))
    End Function

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        Dim open As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        For i = 0 To open.Count - 1
            Dim f = open(i)
            If handled.Contains(f) OrElse Not f.Visible Then Continue For
            ' A form waits while a later, non-child form (a modal dialog or box) is over it.
            If open.Skip(i + 1).Any(Function(o) o.Visible AndAlso Not o.IsMdiChild) Then Continue For
            If IsBox(f) AndAlso Not Boxes.Contains(f.Text & "|" & BoxText(f)) Then Boxes.Add(f.Text & "|" & BoxText(f))
            For Each a In answers.Concat(fallbacks)
                If a.Key(f) Then
                    handled.Add(f)
                    ' Posted, so that a handler which opens a modal dialog leaves the timer ticking.
                    Dim act = a.Value, target = f
                    f.BeginInvoke(New MethodInvoker(Sub() act(target)))
                    Exit For
                End If
            Next
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        timer.Dispose()
    End Sub

    ''' <summary>Each time a file dialog with this title is shown: types the next path as its file name and presses its OK button (for Nothing, its Cancel button).</summary>
    Sub AnswerFile(ByVal title As String, ByVal ParamArray paths() As String)
        Dim queue As New Queue(Of String)(paths)
        answers.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(
            Function(f) Not IsBox(f) AndAlso f.Text = title AndAlso queue.Count > 0,
            Sub(f)
                Dim p = queue.Dequeue()
                f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = p
                Call If(p Is Nothing, f.CancelButton, f.AcceptButton).PerformClick()
                handled.Remove(f)
            End Sub))
    End Sub
End Class
