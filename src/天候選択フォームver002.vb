''' <summary>
''' Shows nine weather names and accepts a choice only when it differs from the earlier text.
''' Picking an item copies its text into the owner editor's 入力文字 and sets senntaku to 1. OK closes
''' with DialogResult.OK only after a pick whose text differs from 入力以前の文字, which the caller sets
''' before showing the dialog.
''' </summary>
Public Class 天候選択フォームver002
    Public Opener As Form
    Public FormNumber As Integer = 0
    Public 入力以前の文字 As String
    Dim senntaku As Integer = 0

    Private Sub 天候選択フォームver002_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        senntaku = 0
        ' The list index is the weather code that 天候データインデックス計算 gives for each name.
        天候選択ComboBox.Items.Clear()
        天候選択ComboBox.Items.Insert(0, "晴天")
        天候選択ComboBox.Items.Insert(1, "雨")
        天候選択ComboBox.Items.Insert(2, "豪雨")
        天候選択ComboBox.Items.Insert(3, "スコール")
        天候選択ComboBox.Items.Insert(4, "霧")
        天候選択ComboBox.Items.Insert(5, "雪")
        天候選択ComboBox.Items.Insert(6, "吹雪")
        天候選択ComboBox.Items.Insert(7, "台風")
        天候選択ComboBox.Items.Insert(8, "しけ")
    End Sub

    Private Sub 天候選択ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 天候選択ComboBox.SelectedIndexChanged
        If 天候選択ComboBox.SelectedIndex = -1 Then
            senntaku = 0
        Else
            ' Me.Owner must be the editor form. With no owner, the next line throws.
            Dim parent太平洋の嵐３エディターver002 As 太平洋の嵐３エディターver002 = Me.Owner
            ' This is written before OK or Cancel, so callers should check DialogResult before
            ' using 入力文字.
            parent太平洋の嵐３エディターver002.入力文字 = 天候選択ComboBox.Text
            senntaku = 1
        End If
    End Sub

    Private Sub キャンセル_Button_Click(sender As Object, e As EventArgs) Handles キャンセル_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ＯＫ_Button_Click(sender As Object, e As EventArgs) Handles ＯＫ_Button.Click
        If senntaku <> 0 Then
            ' Example: with 入力以前の文字 = 雨, picking 雨 again keeps the dialog open.
            If 入力以前の文字 <> 天候選択ComboBox.Text Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                MsgBox("以前と変わらない")
            End If
        Else
            MsgBox("入力されていない")
        End If
    End Sub
End Class
