Public Class 整備航空機廃棄フォームver002
    Public Opener As Form
    Public FormNumber As Byte = 0
    Public 番号 As Integer
    Public 航空機整備ライン As Integer

    Private Sub 整備航空機廃棄フォームver002_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim tekisuu As String = "整備ライン "
        Dim tekiziku As String
        ' 番号 0 means every aircraft on the line; any other value means those awaiting repair.
        If 番号 = 0 Then
            tekiziku = "の航空機を"
        Else
            tekiziku = "の要整備機を"
        End If
        Label1.Text = tekisuu & 航空機整備ライン & tekiziku
    End Sub

    ''' <summary>
    ''' The designer gives this button DialogResult OK, which the caller still sees after Close.
    ''' </summary>
    Private Sub いいよやってButton_Click(sender As Object, e As EventArgs) Handles いいよやってButton.Click
        Me.Close()
    End Sub

    Private Sub やっぱだめっButton_Click(sender As Object, e As EventArgs) Handles やっぱだめっButton.Click
        Me.Close()
    End Sub
End Class
