Imports System.Reflection

' テストの操作: 利用者と同じように、コントロールのイベントを起こし、モーダルなダイアログにタイマーで答える。
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module 操作

    ''' <summary>
    ''' Timers of reservations still waiting; 予約取消 stops whatever remains.
    ''' </summary>
    Private ReadOnly 予約タイマー As New List(Of Timer)

    ''' <summary>
    ''' 条件に合うフォームが開いたら (ShowDialog や MsgBox の中で) 答えを一度だけ実行する。
    ''' </summary>
    Public Sub 応答予約(条件 As Func(Of Form, Boolean), 答え As Action(Of Form))
        ' Polling every 30 ms lets Tick run inside the nested message loop of ShowDialog or
        ' MsgBox, while the test code itself is blocked in that call.
        Dim t As New Timer With {.Interval = 30}
        AddHandler t.Tick,
            Sub()
                ' Copied to a list because 答え may close forms while this loop runs.
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If f.Visible AndAlso 条件(f) Then
                        ' Stopped before 答え, so a modal dialog opened inside 答え cannot trigger
                        ' this reservation again. New reservations queued by 答え tick inside that
                        ' dialog.
                        t.Stop()
                        予約タイマー.Remove(t)
                        答え(f)
                        ' Only the first visible matching form is answered.
                        Return
                    End If
                Next
            End Sub
        予約タイマー.Add(t)
        t.Start()
    End Sub

    Public Sub 応答予約(Of T As Form)(答え As Action(Of T))
        応答予約(Function(f) TypeOf f Is T, Sub(f) 答え(DirectCast(f, T)))
    End Sub

    ''' <summary>
    ''' 次に出るメッセージボックスを OK で閉じ、その文を 受けた文 に加える。
    ''' </summary>
    Public Sub MsgBox応答(受けた文 As List(Of String))
        応答予約(Function(f) f.GetType().Name = "MessageBoxForm",
                 Sub(f)
                     ' The text is read from a private field; if that field is not found, the
                     ' form's caption is recorded instead.
                     Dim 文 = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                     受けた文.Add(If(文 Is Nothing, f.Text, CStr(文.GetValue(f))))
                     f.DialogResult = DialogResult.OK
                     f.Close()
                 End Sub)
    End Sub

    ''' <summary>
    ''' 答えられずに残った予約を取り消す。
    ''' </summary>
    Public Sub 予約取消()
        ' Leftover timers are stopped and disposed, and the list is cleared so the next test
        ' starts with none.
        For Each t In 予約タイマー
            t.Stop()
            t.Dispose()
        Next
        予約タイマー.Clear()
    End Sub

    ''' <summary>
    ''' Depth-first: each control comes before its own descendants.
    ''' </summary>
    Public Function 子コントロール(Of T As Control)(親 As Control) As List(Of T)
        Dim 結果 As New List(Of T)
        For Each c As Control In 親.Controls
            If TypeOf c Is T Then 結果.Add(DirectCast(c, T))
            結果.AddRange(子コントロール(Of T)(c))
        Next
        Return 結果
    End Function

    ''' <summary>
    ''' ファイルダイアログ (Mono) の空のファイル名欄にパスを入れて、AcceptButton を押す。
    ''' </summary>
    Public Sub ファイルダイアログ応答(パス As String)
        応答予約(Function(f) f.AcceptButton IsNot Nothing AndAlso 子コントロール(Of ComboBox)(f).Count > 0,
                 Sub(f)
                     ' The path goes into the first ComboBox whose text is empty.
                     Dim 欄 = 子コントロール(Of ComboBox)(f).First(Function(c) c.Text = "")
                     欄.Text = パス
                     f.AcceptButton.PerformClick()
                 End Sub)
    End Sub

    ''' <summary>
    ''' コントロールの OnMouseClick を起こして、Handles 〜.MouseClick の処理を走らせる。
    ''' </summary>
    Public Sub クリック(c As Control)
        ' OnMouseClick is protected, so it is invoked by reflection with a single left click at
        ' (1, 1).
        Dim m = GetType(Control).GetMethod("OnMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic)
        m.Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
    End Sub

    Public Sub イベント(c As Control, 名前 As String)
        ' Matches only an On<名前> method whose single parameter is exactly EventArgs.
        Dim m = c.GetType().GetMethod("On" & 名前, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(EventArgs)}, Nothing)
        m.Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' 数値入力フォームの数字ボタンを 桁列 の順に押す。
    ''' </summary>
    Public Sub 押す(f As 数値入力フォームver002, 桁列 As String)
        For Each 桁 As Char In 桁列
            ' Each character picks the button named 数値入力Button followed by that digit.
            DirectCast(f.Controls.Find("数値入力Button" & 桁, True).First(), Button).PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' 数値入力フォームに数を入れて決定を押す。
    ''' </summary>
    Public Sub 数値応答(数 As Integer)
        応答予約(Of 数値入力フォームver002)(
            Sub(f)
                押す(f, CStr(数))
                f.数値入力ＯＫ_Button.PerformClick()
            End Sub)
    End Sub

End Module
