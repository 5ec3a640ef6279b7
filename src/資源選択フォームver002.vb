''' <summary>
''' Lets the user pick a resource from a fixed list and passes the choice back through fields on the
''' owning 太平洋の嵐３エディターver002 form, so Owner must be that type. Load resets the owner's ナシカラあり flag
''' and the local selection flag. Each selection change writes the item text and a code to the
''' owner. OK returns DialogResult.OK only when the choice differs from 入力以前の文字, which the caller
''' sets beforehand.
''' </summary>
Public Class 資源選択フォームver002
    Public Opener As Form
    Public FormNumber As Integer = 0
    Public 入力以前の文字 As String
    ''' <summary>
    ''' senntaku is 1 once an item has been selected and 0 otherwise, and the OK button refuses to
    ''' close while it is 0.
    ''' </summary>
    Dim senntaku As Integer = 0

    Private Sub 資源選択フォームver002_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim parent太平洋の嵐３エディターver002 As 太平洋の嵐３エディターver002 = Me.Owner
        parent太平洋の嵐３エディターver002.ナシカラあり = 0
        senntaku = 0
        資源選択ComboBox.Items.Clear()
        資源選択ComboBox.Items.Insert(0, "原油")
        資源選択ComboBox.Items.Insert(1, "鉄鉱石")
        資源選択ComboBox.Items.Insert(2, "石炭")
        資源選択ComboBox.Items.Insert(3, "ボーキサイト")
        資源選択ComboBox.Items.Insert(4, "食料")
        資源選択ComboBox.Items.Insert(5, "なし")
    End Sub

    Private Sub 資源選択ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 資源選択ComboBox.SelectedIndexChanged
        If 資源選択ComboBox.SelectedIndex = -1 Then
            senntaku = 0
        Else
            Dim parent太平洋の嵐３エディターver002 As 太平洋の嵐３エディターver002 = Me.Owner
            parent太平洋の嵐３エディターver002.入力文字 = 資源選択ComboBox.Text
            senntaku = 1
            Select Case 資源選択ComboBox.SelectedIndex
                Case 0
                    parent太平洋の嵐３エディターver002.入力数字 = 0
                Case 1
                    parent太平洋の嵐３エディターver002.入力数字 = 1
                Case 2
                    parent太平洋の嵐３エディターver002.入力数字 = 2
                Case 3
                    parent太平洋の嵐３エディターver002.入力数字 = 3
                Case 4
                    parent太平洋の嵐３エディターver002.入力数字 = 4
                Case 5
                    ' The last item, "なし", maps to code 13 rather than 5, so selecting index 5
                    ' stores 入力数字 = 13.
                    parent太平洋の嵐３エディターver002.入力数字 = 13 'ゴミ捨て
            End Select
        End If
    End Sub

    Private Sub キャンセル_Button_Click(sender As Object, e As EventArgs) Handles キャンセル_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ＯＫ_Button_Click(sender As Object, e As EventArgs) Handles ＯＫ_Button.Click
        If senntaku <> 0 Then
            Dim parent太平洋の嵐３エディターver002 As 太平洋の嵐３エディターver002 = Me.Owner
            If 入力以前の文字 <> 資源選択ComboBox.Text Then
                ' ナシカラあり marks changes that involve "なし": it is 1 when the choice changes from
                ' "なし" to a resource and 2 when a resource changes to "なし". Any other change
                ' leaves it at the 0 set on Load.
                If 入力以前の文字 = "なし" OrElse 資源選択ComboBox.Text = "なし" Then
                    If 入力以前の文字 = "なし" Then
                        parent太平洋の嵐３エディターver002.ナシカラあり = 1
                    Else
                        parent太平洋の嵐３エディターver002.ナシカラあり = 2
                    End If
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                Else
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                End If
            Else
                MsgBox("以前と変わらない")
            End If
        Else
            MsgBox("入力されていない")
        End If
    End Sub
End Class
