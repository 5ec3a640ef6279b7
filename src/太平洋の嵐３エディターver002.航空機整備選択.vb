Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Highlights name cell (0, ライン) and makes it the cursor. Unlike the count columns, it has no
    ''' inactive-line check and starts no value entry. 配置 and 廃棄 act on the line chosen here.
    ''' </summary>
    Private Sub 航空機整備航空機名ライン選択(ByVal ライン As Integer, ByVal 名前TextBox As TextBox)

        航空機整備メッセージTextBox.Text = ""

        ' With no base chosen (SelectedIndex -1), only the message is set, and the cursor, the
        ' flag and all colours keep their values.
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            ' Coordinates are (column, row). Column 0 is the aircraft name, 1 the operational
            ' count and 2 the needing-repair count. They are stored as the cursor and later passed
            ' back to the restore call, so a wrong pair makes the next click restore the wrong
            ' cell.
            Dim ＴＢｘ As Integer = 0
            ' ライン is used as given, with no range check. It becomes the stored cursor row, so a
            ' later click elsewhere reads 選択TextBoxラインカラーbox(0, ライン) to restore this cell. Each
            ' handler below passes its own row, from 0 to 15.
            Dim ＴＢｙ As Integer = ライン

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                ' A flag of 0 means no cell has been selected yet, so the stored cursor position
                ' names no highlighted cell and nothing is restored.
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    ' ＴＢｘ and ＴＢｙ are reused here to hold the previous cell. For example, clicking
                    ' this cell while (2, 1) was selected first restores (2, 1) to the colour
                    ' saved in 選択TextBoxラインカラーbox(2, 1), and only then is (0, ライン) painted
                    ' GreenYellow.
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            名前TextBox.BackColor = Color.GreenYellow
            カーソルの位置_ｘ = 0
            カーソルの位置_ｙ = ライン
            選択航空機ライン入力フラッグ = 1

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    ''' <summary>
    ''' Row 0 name cell. The number and the TextBox passed must name the same row, because the
    ''' helper paints the TextBox it receives but stores the number as the cursor.
    ''' </summary>
    Private Sub 航空機整備航空機名0TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名0TextBox.MouseClick
        航空機整備航空機名ライン選択(0, 航空機整備航空機名0TextBox)
    End Sub

    ''' <summary>
    ''' Row 1. With the cursor at (1, 1), a click here still restores (1, 1) before painting (0, 1),
    ''' because only an identical (column, row) pair skips the restore.
    ''' </summary>
    Private Sub 航空機整備航空機名1TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名1TextBox.MouseClick
        航空機整備航空機名ライン選択(1, 航空機整備航空機名1TextBox)
    End Sub

    ''' <summary>
    ''' Row 2. Name cells run no buffer test, so this line can be selected even when 航空機整備バッファライン(0,
    ''' 2) is 255 or more.
    ''' </summary>
    Private Sub 航空機整備航空機名2TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名2TextBox.MouseClick
        航空機整備航空機名ライン選択(2, 航空機整備航空機名2TextBox)
    End Sub

    ''' <summary>
    ''' Row 3. A second click on this cell finds the cursor already at (0, 3), skips the restore and
    ''' repaints the cell GreenYellow.
    ''' </summary>
    Private Sub 航空機整備航空機名3TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名3TextBox.MouseClick
        航空機整備航空機名ライン選択(3, 航空機整備航空機名3TextBox)
    End Sub

    ''' <summary>
    ''' Row 4. The helper blanks the message first, so a refusal message left by another cell
    ''' disappears once this click is accepted.
    ''' </summary>
    Private Sub 航空機整備航空機名4TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名4TextBox.MouseClick
        航空機整備航空機名ライン選択(4, 航空機整備航空機名4TextBox)
    End Sub

    ''' <summary>
    ''' Row 5. If the cursor was (2, 5), that needing-repair cell gets its saved colour back before
    ''' (0, 5) is painted.
    ''' </summary>
    Private Sub 航空機整備航空機名5TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名5TextBox.MouseClick
        航空機整備航空機名ライン選択(5, 航空機整備航空機名5TextBox)
    End Sub

    ''' <summary>
    ''' Row 6. On the first accepted click the flag is still 0, so nothing is restored and the
    ''' cursor simply becomes (0, 6).
    ''' </summary>
    Private Sub 航空機整備航空機名6TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名6TextBox.MouseClick
        航空機整備航空機名ライン選択(6, 航空機整備航空機名6TextBox)
    End Sub

    ''' <summary>
    ''' Row 7. Whatever column was selected, the cursor column becomes 0 here.
    ''' </summary>
    Private Sub 航空機整備航空機名7TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名7TextBox.MouseClick
        航空機整備航空機名ライン選択(7, 航空機整備航空機名7TextBox)
    End Sub

    ''' <summary>
    ''' Row 8. The helper opens no entry, so the only lasting effects are the colour, the cursor (0,
    ''' 8) and the flag of 1.
    ''' </summary>
    Private Sub 航空機整備航空機名8TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名8TextBox.MouseClick
        航空機整備航空機名ライン選択(8, 航空機整備航空機名8TextBox)
    End Sub

    Private Sub 航空機整備航空機名9TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名9TextBox.MouseClick
        航空機整備航空機名ライン選択(9, 航空機整備航空機名9TextBox)
    End Sub

    ''' <summary>
    ''' Row 10. The two arguments are typed separately, so changing one without the other paints one
    ''' row while the cursor records another.
    ''' </summary>
    Private Sub 航空機整備航空機名10TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名10TextBox.MouseClick
        航空機整備航空機名ライン選択(10, 航空機整備航空機名10TextBox)
    End Sub

    ''' <summary>
    ''' Row 11. The helper does nothing but set the message while the base combo shows no selection.
    ''' </summary>
    Private Sub 航空機整備航空機名11TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名11TextBox.MouseClick
        航空機整備航空機名ライン選択(11, 航空機整備航空機名11TextBox)
    End Sub

    ''' <summary>
    ''' Row 12. The cursor becomes (0, 12) once a base is chosen.
    ''' </summary>
    Private Sub 航空機整備航空機名12TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名12TextBox.MouseClick
        航空機整備航空機名ライン選択(12, 航空機整備航空機名12TextBox)
    End Sub

    ''' <summary>
    ''' Highlights name cell (0, 13) and makes it the cursor, with no line check and no value entry.
    ''' </summary>
    Private Sub 航空機整備航空機名13TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名13TextBox.MouseClick
        航空機整備航空機名ライン選択(13, 航空機整備航空機名13TextBox)
    End Sub

    ''' <summary>
    ''' Highlights name cell (0, 14) and makes it the cursor, with no line check and no value entry.
    ''' </summary>
    Private Sub 航空機整備航空機名14TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名14TextBox.MouseClick
        航空機整備航空機名ライン選択(14, 航空機整備航空機名14TextBox)
    End Sub

    ''' <summary>
    ''' Highlights name cell (0, 15) and makes it the cursor, with no line check and no value entry.
    ''' </summary>
    Private Sub 航空機整備航空機名15TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名15TextBox.MouseClick
        航空機整備航空機名ライン選択(15, 航空機整備航空機名15TextBox)
    End Sub

    ''' <summary>
    ''' Selects operational cell (1, 0) and starts numeric entry. The entry call comes after the
    ''' cursor and flag already name this cell.
    ''' </summary>
    Private Sub 航空機整備稼動機数0TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数0TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            ' The coordinates are declared before the guard, but nothing reads them until the
            ' guard has passed.
            Dim ＴＢｘ As Integer = 1
            Dim ＴＢｙ As Integer = 0

            ' Values of 255 or more in row 0 of the buffer mark the line as inactive. The guard
            ' returns before any colour or cursor change, so a refused click leaves the earlier
            ' highlight, the cursor and the flag as they were.
            If 航空機整備バッファライン(0, 0) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                ' Leaving here also skips 稼動機数数値入力, so no numeric entry starts on an inactive
                ' line.
                Exit Sub
            End If

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                ' The flag is never reset to 0 in these handlers. After the first accepted click,
                ' every later click to a different cell restores the previous one.
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備稼動機数0TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 1
            カーソルの位置_ｙ = 0
            選択航空機ライン入力フラッグ = 1

            稼動機数数値入力()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備稼動機数1TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数1TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            Dim ＴＢｘ As Integer = 1
            Dim ＴＢｙ As Integer = 1

            ' The test is >=, so 254 lets the click through, while 255 and any higher value refuse
            ' it.
            If 航空機整備バッファライン(0, 1) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    ' With the cursor at (0, 1) from a name click, this restores (0, 1) from
                    ' 選択TextBoxラインカラーbox(0, 1) before (1, 1) turns GreenYellow.
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備稼動機数1TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 1
            カーソルの位置_ｙ = 1
            選択航空機ライン入力フラッグ = 1

            稼動機数数値入力()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備稼動機数2TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数2TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            Dim ＴＢｘ As Integer = 1
            Dim ＴＢｙ As Integer = 2

            ' The refusal needs no highlight rollback: nothing has been painted or stored yet at
            ' this point.
            If 航空機整備バッファライン(0, 2) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備稼動機数2TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 1
            カーソルの位置_ｙ = 2
            選択航空機ライン入力フラッグ = 1

            稼動機数数値入力()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備稼動機数3TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数3TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            Dim ＴＢｘ As Integer = 1
            Dim ＴＢｙ As Integer = 3

            If 航空機整備バッファライン(0, 3) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備稼動機数3TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 1
            カーソルの位置_ｙ = 3
            選択航空機ライン入力フラッグ = 1

            稼動機数数値入力()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備稼動機数4TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数4TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            Dim ＴＢｘ As Integer = 1
            Dim ＴＢｙ As Integer = 4

            If 航空機整備バッファライン(0, 4) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    ' The colour passed is the one saved for the previous cell, so that cell
                    ' returns to its saved colour rather than to a fixed default.
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備稼動機数4TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 1
            カーソルの位置_ｙ = 4
            選択航空機ライン入力フラッグ = 1

            稼動機数数値入力()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備稼動機数5TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数5TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            Dim ＴＢｘ As Integer = 1
            Dim ＴＢｙ As Integer = 5

            ' A refused click leaves 稼動機数数値入力 uncalled and the message naming the inactive line.
            If 航空機整備バッファライン(0, 5) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備稼動機数5TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 1
            カーソルの位置_ｙ = 5
            選択航空機ライン入力フラッグ = 1

            稼動機数数値入力()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備稼動機数6TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数6TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            Dim ＴＢｘ As Integer = 1
            Dim ＴＢｙ As Integer = 6

            If 航空機整備バッファライン(0, 6) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備稼動機数6TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 1
            カーソルの位置_ｙ = 6
            選択航空機ライン入力フラッグ = 1

            稼動機数数値入力()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備稼動機数7TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数7TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            Dim ＴＢｘ As Integer = 1
            Dim ＴＢｙ As Integer = 7

            If 航空機整備バッファライン(0, 7) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備稼動機数7TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 1
            カーソルの位置_ｙ = 7
            選択航空機ライン入力フラッグ = 1

            稼動機数数値入力()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備稼動機数8TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数8TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            Dim ＴＢｘ As Integer = 1
            Dim ＴＢｙ As Integer = 8

            If 航空機整備バッファライン(0, 8) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備稼動機数8TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 1
            カーソルの位置_ｙ = 8
            選択航空機ライン入力フラッグ = 1

            稼動機数数値入力()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備稼動機数9TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数9TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            Dim ＴＢｘ As Integer = 1
            Dim ＴＢｙ As Integer = 9

            If 航空機整備バッファライン(0, 9) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備稼動機数9TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 1
            カーソルの位置_ｙ = 9
            選択航空機ライン入力フラッグ = 1

            稼動機数数値入力()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備稼動機数10TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数10TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            Dim ＴＢｘ As Integer = 1
            Dim ＴＢｙ As Integer = 10

            If 航空機整備バッファライン(0, 10) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備稼動機数10TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 1
            カーソルの位置_ｙ = 10
            選択航空機ライン入力フラッグ = 1

            稼動機数数値入力()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備稼動機数11TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数11TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            Dim ＴＢｘ As Integer = 1
            Dim ＴＢｙ As Integer = 11

            If 航空機整備バッファライン(0, 11) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備稼動機数11TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 1
            カーソルの位置_ｙ = 11
            選択航空機ライン入力フラッグ = 1

            稼動機数数値入力()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備稼動機数12TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数12TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            Dim ＴＢｘ As Integer = 1
            Dim ＴＢｙ As Integer = 12

            If 航空機整備バッファライン(0, 12) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備稼動機数12TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 1
            カーソルの位置_ｙ = 12
            選択航空機ライン入力フラッグ = 1

            稼動機数数値入力()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備稼動機数13TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数13TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            Dim ＴＢｘ As Integer = 1
            Dim ＴＢｙ As Integer = 13

            If 航空機整備バッファライン(0, 13) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備稼動機数13TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 1
            カーソルの位置_ｙ = 13
            選択航空機ライン入力フラッグ = 1

            稼動機数数値入力()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備稼動機数14TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数14TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            Dim ＴＢｘ As Integer = 1
            Dim ＴＢｙ As Integer = 14

            If 航空機整備バッファライン(0, 14) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備稼動機数14TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 1
            カーソルの位置_ｙ = 14
            選択航空機ライン入力フラッグ = 1

            稼動機数数値入力()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備稼動機数15TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数15TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            Dim ＴＢｘ As Integer = 1
            Dim ＴＢｙ As Integer = 15

            If 航空機整備バッファライン(0, 15) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備稼動機数15TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 1
            カーソルの位置_ｙ = 15
            選択航空機ライン入力フラッグ = 1

            稼動機数数値入力()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    ''' <summary>
    ''' Needing-repair cell (2, 0). It must pass three gates in order: a chosen base, an active
    ''' line, and a count below the maximum. It then calls 航空機整備要整備機処理 rather than the numeric
    ''' entry.
    ''' </summary>
    Private Sub 航空機整備要整備機数0TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数0TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            If 航空機整備バッファライン(0, 0) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            ' Row 1 of the buffer holds the line's aircraft count, and at or above
            ' 航空機整備ライン航空機数ＭＡＸ入力数 the line counts as full. Only the needing-repair column checks
            ' this. The inactive check runs first, so an inactive line always reports as inactive
            ' and never as full.
            If 航空機整備バッファライン(1, 0) >= 航空機整備ライン航空機数ＭＡＸ入力数 Then
                航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                ' If the maximum were 10, a count of 9 in 航空機整備バッファライン(1, 0) would let the click
                ' through, while 10 or 11 would refuse it; the previous highlight and the cursor
                ' stay.
                Exit Sub
            End If

            ' Here the coordinates are declared after both guards. Either order behaves the same,
            ' since the guards read only the buffer.
            Dim ＴＢｘ As Integer = 2
            Dim ＴＢｙ As Integer = 0

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                ' Clicking the already selected cell skips the restore, so it stays GreenYellow
                ' and is simply repainted with the same colour.
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備要整備機数0TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 2
            カーソルの位置_ｙ = 0
            選択航空機ライン入力フラッグ = 1

            航空機整備要整備機処理()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備要整備機数1TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数1TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            If 航空機整備バッファライン(0, 1) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            ' The full test compares with >=, so a count exactly equal to 航空機整備ライン航空機数ＭＡＸ入力数
            ' already refuses the click.
            If 航空機整備バッファライン(1, 1) >= 航空機整備ライン航空機数ＭＡＸ入力数 Then
                航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Exit Sub
            End If

            Dim ＴＢｘ As Integer = 2
            Dim ＴＢｙ As Integer = 1

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    ' From an operational cell (1, 1) to here, only the column differs, yet (1, 1)
                    ' is still restored from its saved colour.
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備要整備機数1TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 2
            カーソルの位置_ｙ = 1
            選択航空機ライン入力フラッグ = 1

            航空機整備要整備機処理()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備要整備機数2TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数2TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            If 航空機整備バッファライン(0, 2) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            ' On an inactive line this test is never reached, because the handler has already
            ' exited above.
            If 航空機整備バッファライン(1, 2) >= 航空機整備ライン航空機数ＭＡＸ入力数 Then
                航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Exit Sub
            End If

            Dim ＴＢｘ As Integer = 2
            Dim ＴＢｙ As Integer = 2

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備要整備機数2TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 2
            カーソルの位置_ｙ = 2
            選択航空機ライン入力フラッグ = 1

            航空機整備要整備機処理()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備要整備機数3TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数3TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            If 航空機整備バッファライン(0, 3) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            If 航空機整備バッファライン(1, 3) >= 航空機整備ライン航空機数ＭＡＸ入力数 Then
                航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Exit Sub
            End If

            Dim ＴＢｘ As Integer = 2
            Dim ＴＢｙ As Integer = 3

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備要整備機数3TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 2
            カーソルの位置_ｙ = 3
            選択航空機ライン入力フラッグ = 1

            航空機整備要整備機処理()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備要整備機数4TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数4TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            If 航空機整備バッファライン(0, 4) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            If 航空機整備バッファライン(1, 4) >= 航空機整備ライン航空機数ＭＡＸ入力数 Then
                航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Exit Sub
            End If

            Dim ＴＢｘ As Integer = 2
            Dim ＴＢｙ As Integer = 4

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    ' If the cursor was (0, 4) from a name click, that name cell gets its saved
                    ' colour back here.
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備要整備機数4TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 2
            カーソルの位置_ｙ = 4
            選択航空機ライン入力フラッグ = 1

            航空機整備要整備機処理()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    Private Sub 航空機整備要整備機数5TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数5TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            If 航空機整備バッファライン(0, 5) >= 255 Then
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
                Exit Sub
            End If

            ' A refused click leaves the message as the only change, so the previous cell keeps
            ' its GreenYellow.
            If 航空機整備バッファライン(1, 5) >= 航空機整備ライン航空機数ＭＡＸ入力数 Then
                航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Exit Sub
            End If

            Dim ＴＢｘ As Integer = 2
            Dim ＴＢｙ As Integer = 5

            '選択されていた位置にカーソルがあったら消さない
            If ＴＢｘ <> カーソルの位置_ｘ OrElse ＴＢｙ <> カーソルの位置_ｙ Then
                If 選択航空機ライン入力フラッグ <> 0 Then
                    ＴＢｘ = カーソルの位置_ｘ
                    ＴＢｙ = カーソルの位置_ｙ
                    Call TextBox１ラインバックカラー表示(ＴＢｘ, ＴＢｙ, 選択TextBoxラインカラーbox(ＴＢｘ, ＴＢｙ))
                End If
            End If
            航空機整備要整備機数5TextBox.BackColor = Color.GreenYellow

            'ポインタ移動のｘ、ｙ更新
            カーソルの位置_ｘ = 2
            カーソルの位置_ｙ = 5
            選択航空機ライン入力フラッグ = 1

            航空機整備要整備機処理()

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    ''' <summary>
    ''' Loads the chosen base's 16 lines from the save data and shows them. Combo item i is
    ''' 根拠地バッファ(*, i), packed by 航空機整備根拠地データセット.
    ''' </summary>
    Private Sub 航空機整備根拠地名ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備根拠地名ComboBox.SelectedIndexChanged

        ' With nothing selected, the handler changes nothing, not even the message.
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            航空機整備メッセージTextBox.Text = ""

            ' For example, index 2 shows "2", and 根拠地バッファ(0, 2) becomes 根拠地インデックス, which is shown
            ' through Hex, so 26 would read as 1A.
            Dim 航空機整備根拠地名ComboBox入力インデックス As Integer = 航空機整備根拠地名ComboBox.SelectedIndex
            航空機整備インデックスTextBox.Text = CStr(航空機整備根拠地名ComboBox入力インデックス)
            根拠地インデックス = 根拠地バッファ(0, 航空機整備根拠地名ComboBox入力インデックス)
            航空機整備アドレスTextBox.Text = Hex(根拠地インデックス)

            ' After a base change, the next cell click restores whatever cursor and colour these
            ' two calls leave, because the click handlers read only the cursor pair, the flag and
            ' 選択TextBoxラインカラーbox.
            Call 選択カーソルの位置初期化()
            Call 選択フェイズBoxラインカラー初期化()
            根拠地航空機整備表示数値変更フラッグ = 0
            ' 根拠地インデックス is assigned above, before this call, so the data are set for the newly
            ' chosen base, and only then shown by the next call.
            Call 整備航空機データセット()
            Call 航空機整備稼動航空機表示()
        End If

    End Sub

    ''' <summary>
    ''' The filters only rebuild the aircraft list; the maintenance lines are left as they are.
    ''' Nothing happens while the box is disabled (the loader resets it then).
    ''' </summary>
    Private Sub 航空機整備軍CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備軍CheckBox.CheckedChanged

        ' The Enabled test comes first, so while the box is disabled even 航空機整備軍フィルターチェック and the
        ' service combo's style keep their previous values.
        If Not 航空機整備軍CheckBox.Enabled Then Exit Sub

        ' Checked switches the service combo to DropDown, and unchecked switches it to Simple. The
        ' combo handlers treat Simple as filter off, so the flag and the style change together.
        If 航空機整備軍CheckBox.Checked = True Then
            航空機整備軍フィルターチェック = 1
            航空機整備軍ComboBox.DropDownStyle = ComboBoxStyle.DropDown
            航空機整備機種ComboBox.Items.Clear()
            航空機整備航空機名ComboBox.ResetText()
            ' With the type filter also on, both the type and the aircraft lists stay empty until
            ' a service is picked; the service handler then refills types only.
            If 航空機整備機種フィルターチェック = 1 Then
                航空機整備航空機名ComboBox.Items.Clear()         'イベントセーブ
                航空機整備機種ComboBox.ResetText()
                航空機整備軍ComboBox.ResetText()
            Else
                航空機整備機種セット2(0)
                航空機整備航空機名ComboBox.Items.Clear()         'イベントセーブ
                航空機整備機種ComboBox.ResetText()
                航空機整備軍ComboBox.ResetText()
            End If
        Else
            航空機整備軍フィルターチェック = 0
            航空機整備軍ComboBox.DropDownStyle = ComboBoxStyle.Simple
            ' Service filter off with the type filter on: every type is listed again, and the
            ' aircraft list stays empty until a type is picked.
            If 航空機整備機種フィルターチェック = 1 Then
                航空機整備機種セット2(0)
                航空機整備航空機名ComboBox.Items.Clear()         'イベントセーブ
                航空機整備機種ComboBox.ResetText()
                航空機整備軍ComboBox.ResetText()
                航空機整備航空機名ComboBox.ResetText()
            Else
                航空機整備機種セット2(0)
                航空機整備航空機名データセット(0, 0, 0)
                航空機整備軍ComboBox.ResetText()
                航空機整備機種ComboBox.ResetText()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the type and aircraft lists when the type filter is turned on or off, according to
    ''' whether the service filter is on and which service is chosen.
    ''' </summary>
    Private Sub 航空機整備機種CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備機種CheckBox.CheckedChanged

        ' As with the service box, a change made while this box is disabled leaves
        ' 航空機整備機種フィルターチェック and the type combo's style as they were.
        If Not 航空機整備機種CheckBox.Enabled Then Exit Sub

        If 航空機整備機種CheckBox.Checked = True Then
            航空機整備機種フィルターチェック = 1
            航空機整備機種ComboBox.DropDownStyle = ComboBoxStyle.DropDown
            ' When no service is chosen yet, nothing is refilled here, and the lists keep their
            ' contents until a service is picked.
            If 航空機整備軍フィルターチェック = 1 Then
                ' The chosen service's types stay listed, so a type can be picked at once.
                If 航空機整備軍ComboBox.SelectedIndex <> -1 Then
                    ' SelectedIndex 0 gives 航空機整備機種セット2(1); any other index gives (2). The same
                    ' split recurs in every handler below.
                    If 航空機整備軍ComboBox.SelectedIndex = 0 Then
                        航空機整備機種セット2(1)
                    Else
                        航空機整備機種セット2(2)
                    End If
                    航空機整備航空機名ComboBox.Items.Clear()     'イベントセーブ
                    航空機整備航空機名ComboBox.ResetText()
                End If
            Else
                '機体クリア(二段目)
                航空機整備航空機名ComboBox.Items.Clear()         'イベントセーブ
                航空機整備機種ComboBox.ResetText()                 '機種表示をクリア
                航空機整備航空機名ComboBox.ResetText()
                航空機整備軍ComboBox.ResetText()
            End If
        Else
            航空機整備機種フィルターチェック = 0
            航空機整備機種ComboBox.DropDownStyle = ComboBoxStyle.Simple
            航空機整備機種ComboBox.ResetText()
            ' The aircraft list is rebuilt only when a service is chosen; with the service filter
            ' on but no service picked, it keeps its previous contents.
            If 航空機整備軍フィルターチェック = 1 Then
                ' Back to every aircraft of the chosen service.
                If 航空機整備軍ComboBox.SelectedIndex <> -1 Then
                    ' (2, 1, 0) and (4, 2, 0) list a whole service with no type; the type-specific
                    ' forms (3, 1, n) and (5, 2, n) come from the type combo's handler.
                    If 航空機整備軍ComboBox.SelectedIndex = 0 Then
                        航空機整備機種セット2(1)
                        航空機整備航空機名データセット(2, 1, 0)
                    Else
                        航空機整備機種セット2(2)
                        航空機整備航空機名データセット(4, 2, 0)
                    End If
                End If
            Else
                ' Both filters off: every aircraft, whatever the service combo still holds.
                航空機整備機種セット2(0)
                航空機整備航空機名データセット(0, 0, 0)
                航空機整備軍ComboBox.ResetText()
                航空機整備機種ComboBox.ResetText()
                航空機整備航空機名ComboBox.ResetText()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the type list, and the aircraft list when types are not filtered, after a service
    ''' is picked.
    ''' </summary>
    Private Sub 航空機整備軍ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備軍ComboBox.SelectedIndexChanged
        ' Simple style or a flag of 0 means the service filter is off. Index 0 is navy, 1 army.
        If 航空機整備軍ComboBox.DropDownStyle <> ComboBoxStyle.Simple Then
            ' Both tests must pass to go on; the checkbox handler always sets this flag and the
            ' style together, so they agree after any enabled toggle.
            If 航空機整備軍フィルターチェック = 0 Then Exit Sub
            If 航空機整備機種フィルターチェック = 0 Then
                ' The first argument of 航空機整備航空機名データセット pairs with the filters in this file: 0 for
                ' none, 1 for type only, 2 and 3 for service index 0 without and with a type, and
                ' 4 and 5 for any other service index. The second argument repeats the value given
                ' to 航空機整備機種セット2.
                If 航空機整備軍ComboBox.SelectedIndex <> -1 Then
                    If 航空機整備軍ComboBox.SelectedIndex = 0 Then
                        航空機整備機種セット2(1)
                        航空機整備航空機名データセット(2, 1, 0)
                    Else
                        航空機整備機種セット2(2)
                        航空機整備航空機名データセット(4, 2, 0)
                    End If
                End If
            Else
                ' With the type filter on, choosing a service lists only that service's types and
                ' empties the aircraft list, which then waits for a type.
                If 航空機整備軍ComboBox.SelectedIndex <> -1 Then
                    If 航空機整備軍ComboBox.SelectedIndex = 0 Then
                        航空機整備機種セット2(1)
                    Else
                        航空機整備機種セット2(2)
                    End If
                    航空機整備航空機名ComboBox.Items.Clear()         'イベントセーブ
                    航空機整備航空機名ComboBox.ResetText()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lists the aircraft of the picked type, for the chosen service when the service filter is
    ''' also on.
    ''' </summary>
    Private Sub 航空機整備機種ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備機種ComboBox.SelectedIndexChanged
        ' Simple style means the type filter is off. The index is a column of 機種 row 1 or 2 with
        ' the service filter on, of row 0 with it off, as 航空機整備機種セット2 filled the list.
        If 航空機整備機種ComboBox.DropDownStyle <> ComboBoxStyle.Simple Then
            ' Only two flag combinations act: both filters on, or the type filter alone. With the
            ' service filter alone the type combo is Simple, and this handler does nothing.
            If 航空機整備軍フィルターチェック = 1 AndAlso 航空機整備機種フィルターチェック = 1 Then
                If 航空機整備軍ComboBox.SelectedIndex <> -1 AndAlso 航空機整備機種ComboBox.SelectedIndex <> -1 Then
                    ' For example, navy (index 0) and type index 3 call (3, 1, 3); the army
                    ' equivalent calls (5, 2, 3).
                    If 航空機整備軍ComboBox.SelectedIndex = 0 Then
                        航空機整備航空機名データセット(3, 1, 航空機整備機種ComboBox.SelectedIndex)
                    Else
                        航空機整備航空機名データセット(5, 2, 航空機整備機種ComboBox.SelectedIndex)
                    End If
                End If
            ElseIf 航空機整備軍フィルターチェック = 0 AndAlso 航空機整備機種フィルターチェック = 1 Then
                ' With the type filter alone, the index counts into the full type list from
                ' 航空機整備機種セット2(0), passed with service 0 and mode 1.
                If 航空機整備機種ComboBox.SelectedIndex <> -1 Then
                    航空機整備航空機名データセット(1, 0, 航空機整備機種ComboBox.SelectedIndex)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' 配置 reads the chosen aircraft itself, so only the message is cleared here.
    ''' </summary>
    Private Sub 航空機整備航空機名ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名ComboBox.SelectedIndexChanged
        航空機整備メッセージTextBox.Text = ""
    End Sub

End Class
