''' <summary>
''' Shows a confirmation dialog whose label is built on Load from 航空機整備ライン and a suffix that depends
''' on whether 番号 is zero, so the caller must set both fields before showing the form.
''' </summary>
Public Class 整備航空機廃棄フォームver002
    Public Opener As Form
    Public FormNumber As Byte = 0
    Public 番号 As Integer
    Public 航空機整備ライン As Integer

    Private Sub 整備航空機廃棄フォームver002_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim 前置文 As String = "整備ライン "
        Dim 後置文 As String
        If 番号 = 0 Then
            後置文 = "の航空機を"
        Else
            後置文 = "の要整備機を"
        End If
        Label1.Text = 前置文 & 航空機整備ライン & 後置文
    End Sub

    ''' <summary>
    ''' Both buttons only close the form and neither sets DialogResult, so the caller cannot tell
    ''' them apart by the result.
    ''' </summary>
    Private Sub いいよやってButton_Click(sender As Object, e As EventArgs) Handles いいよやってButton.Click
        Me.Close()
    End Sub

    Private Sub やっぱだめっButton_Click(sender As Object, e As EventArgs) Handles やっぱだめっButton.Click
        Me.Close()
    End Sub
End Class
