''' <summary>
''' Picks a factory type for the owning editor form and passes the result back through that form's
''' fields. Load clears the owner's ナシカラあり and fills the combo box, and each selection writes the
''' shown text to 入力文字 and a code to 入力数字. OK accepts only a made choice that differs from 入力以前の文字,
''' which the caller sets beforehand, and it marks in ナシカラあり a change from or to "なし".
''' </summary>
Public Class 工場選択フォームver002
    Public Opener As Form
    Public FormNumber As Integer = 0
    Public 入力以前の文字 As String

    Private senntaku As Integer = 0

    Private Sub 工場選択フォームver002_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Owner must be a 太平洋の嵐３エディターver002, or this conversion throws; with no owner, the next
        ' line fails.
        Dim Owner太平洋の嵐３エディター As 太平洋の嵐３エディターver002 = Owner

        Owner太平洋の嵐３エディター.ナシカラあり = 0
        senntaku = 0

     
        工場選択ComboBox.Items.Clear()
        工場選択ComboBox.Items.Insert(0, "なし")
        工場選択ComboBox.Items.Insert(1, "精錬所")
        工場選択ComboBox.Items.Insert(2, "製鉄所")
        工場選択ComboBox.Items.Insert(3, "精油所")
        工場選択ComboBox.Items.Insert(4, "人造石油")
        工場選択ComboBox.Items.Insert(5, "弾薬工場")

    End Sub


    Private Sub 工場選択ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 工場選択ComboBox.SelectedIndexChanged
        Dim 選択Index As Integer = 工場選択ComboBox.SelectedIndex
        ' Index -1 means nothing is selected, so senntaku is reset and OK will refuse.
        If 選択Index = -1 Then
            'エラー
            senntaku = 0
            Exit Sub
        End If

        Dim Owner太平洋の嵐３エディター As 太平洋の嵐３エディターver002 = Owner
        Owner太平洋の嵐３エディター.入力文字 = 工場選択ComboBox.Text
        senntaku = 1
        ' Codes follow the index except the last: 弾薬工場 at index 5 stores 6, while 人造石油 at index 4
        ' stores 4.
        Select Case 選択Index
            Case 0
                Owner太平洋の嵐３エディター.入力数字 = 0
                Exit Sub
            Case 1
                Owner太平洋の嵐３エディター.入力数字 = 1
                Exit Sub
            Case 2
                Owner太平洋の嵐３エディター.入力数字 = 2
                Exit Sub
            Case 3
                Owner太平洋の嵐３エディター.入力数字 = 3
                Exit Sub
            Case 4
                Owner太平洋の嵐３エディター.入力数字 = 4
                Exit Sub
            Case 5
                Owner太平洋の嵐３エディター.入力数字 = 6
                Exit Sub

        End Select

    End Sub

    Private Sub キャンセル_Button_Click(sender As Object, e As EventArgs) Handles キャンセル_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ＯＫ_Button_Click(sender As Object, e As EventArgs) Handles ＯＫ_Button.Click

        If senntaku = 0 Then
            MsgBox("入力されていない")
            Exit Sub
        Else
            Dim Owner太平洋の嵐３エディター As 太平洋の嵐３エディターver002 = Owner

            If 入力以前の文字 = 工場選択ComboBox.Text Then
                MsgBox("以前と変わらない")
                Exit Sub

            ElseIf 入力以前の文字 <> 工場選択ComboBox.Text Then
                ' For example, "なし" changed to "製鉄所" sets 1, and "精錬所" changed to "なし" sets 2.
                If 入力以前の文字 = "なし" OrElse 工場選択ComboBox.Text = "なし" Then

                    If 入力以前の文字 = "なし" Then
                        Owner太平洋の嵐３エディター.ナシカラあり = 1
                    Else
                        Owner太平洋の嵐３エディター.ナシカラあり = 2
                    End If


                    DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                Else
                    ' A change between two real factories closes with OK, and ナシカラあり keeps the 0
                    ' set in Load.
                    DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                End If

                Exit Sub

            End If

        End If

    End Sub
End Class
