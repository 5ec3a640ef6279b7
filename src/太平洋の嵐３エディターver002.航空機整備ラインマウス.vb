' Restores the default background of the six aircraft maintenance line text boxes when the pointer
' leaves one. It does this only while 選択フェイズライン入力フラッグ is 0; for any other value, the box keeps its
' current color.
Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Color put back on mouse leave. Typed as Object, it is converted to Color at assignment, so
    ''' it must hold a Color-compatible value before the first leave event fires.
    ''' </summary>
    Public TextBoxバックカラー1 As Object

    Private Sub 航空機整備ライン整備0TextBox_MouseLeave(sender As Object, e As EventArgs) Handles 航空機整備ライン整備0TextBox.MouseLeave
        ' A nonzero flag skips the reset, so a color set elsewhere survives the pointer leaving.
        If 選択フェイズライン入力フラッグ = 0 Then
            Me.航空機整備ライン整備0TextBox.BackColor = TextBoxバックカラー1
        End If
    End Sub
    Private Sub 航空機整備ライン整備1TextBox_MouseLeave(sender As Object, e As EventArgs) Handles 航空機整備ライン整備1TextBox.MouseLeave
        If 選択フェイズライン入力フラッグ = 0 Then
            Me.航空機整備ライン整備1TextBox.BackColor = TextBoxバックカラー1
        End If
    End Sub
    Private Sub 航空機整備ライン整備2TextBox_MouseLeave(sender As Object, e As EventArgs) Handles 航空機整備ライン整備2TextBox.MouseLeave
        If 選択フェイズライン入力フラッグ = 0 Then
            Me.航空機整備ライン整備2TextBox.BackColor = TextBoxバックカラー1
        End If
    End Sub
    Private Sub 航空機整備ライン整備3TextBox_MouseLeave(sender As Object, e As EventArgs) Handles 航空機整備ライン整備3TextBox.MouseLeave
        If 選択フェイズライン入力フラッグ = 0 Then
            Me.航空機整備ライン整備3TextBox.BackColor = TextBoxバックカラー1
        End If
    End Sub
    Private Sub 航空機整備ライン整備4TextBox_MouseLeave(sender As Object, e As EventArgs) Handles 航空機整備ライン整備4TextBox.MouseLeave
        If 選択フェイズライン入力フラッグ = 0 Then
            Me.航空機整備ライン整備4TextBox.BackColor = TextBoxバックカラー1
        End If
    End Sub
    Private Sub 航空機整備ライン整備5TextBox_MouseLeave(sender As Object, e As EventArgs) Handles 航空機整備ライン整備5TextBox.MouseLeave
        If 選択フェイズライン入力フラッグ = 0 Then
            Me.航空機整備ライン整備5TextBox.BackColor = TextBoxバックカラー1
        End If
    End Sub


    Private Sub 艦艇性能変更ver001_Load()





    End Sub
End Class
