' Lets the user edit a grid of weather cells, eight columns by five rows, plus two on/off
' switches, and writes the results into the byte array 太平洋の嵐３SaveData. Clicking a cell label opens
' a selection dialog. On OK the label gets the new text and turns red, its slot in 天候文字変更フラッグ格納庫
' receives the code row×8+column+1, and 天候選択表示数値変更フラッグ records that an edit is pending. Nothing
' reaches the save data until the OK button runs 天候データ変更, which turns each coded slot's label text
' into a weather index, looks up 天候レベル for that index and row, and writes the value as two bytes
' at an address derived from column and row. The two checkboxes keep integer copies of their
' state, which 天候データ変更 writes as single bytes, and OK and Cancel both end with the same reset
' calls that clear the pending markers.
Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

#Region "天候変更設定フラッグセット処理"

    ''' <summary>
    ''' Edits cell 53, meaning column 5 and row 3 in the label naming that 天候データ変更 uses. The new
    ''' text is taken from the form field 入力文字, not from a dialog property, so that field must hold
    ''' the choice by the time ShowDialog returns OK. The stored code is 3×8+5+1 = 30 in slot 29,
    ''' which 天候データ変更 maps back to this label with x=5 and y=3.
    ''' </summary>
    Private Sub 天候選択53_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択53_Label.Click
        ' A new dialog is created on every click, so nothing carries over between edits except the
        ' values assigned before ShowDialog.
        Dim choiceform1 As New 天候選択フォームver002
        choiceform1.Opener = Me
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択53_Label.Text
        ' Any result other than OK, including closing the dialog, leaves the label, its color and
        ' both change markers untouched. On OK, Left is recomputed from the column and the new
        ' text before the text is replaced.
        If choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            天候選択53_Label.Left = 天候文字位置修正(5, 入力文字)
            天候選択53_Label.Text = 入力文字
            天候選択53_Label.BackColor = Color.Red
            '-------------------------------------------------------------------------
            '天候選択表示数値フラッグセット
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(29) = 30
        End If
        ' A form shown with ShowDialog is only hidden when it closes, not disposed, so it is
        ' released here on both the OK and the non-OK path.
        choiceform1.Dispose()
    End Sub

    ''' <summary>
    ''' Same flow for cell 63: column 6, row 3, giving code 3×8+6+1 = 31 in slot 30 and column
    ''' argument 6 for 天候文字位置修正.
    ''' </summary>
    Private Sub 天候選択63_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択63_Label.Click
        Dim choiceform1 As New 天候選択フォームver002
        choiceform1.Opener = Me
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択63_Label.Text
        If choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            天候選択63_Label.Left = 天候文字位置修正(6, 入力文字)
            天候選択63_Label.Text = 入力文字
            天候選択63_Label.BackColor = Color.Red
            '-------------------------------------------------------------------------
            '天候選択表示数値フラッグセット
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(30) = 31
        End If
        choiceform1.Dispose()
    End Sub

    ''' <summary>
    ''' Cell 73, the last column of row 3: 3×8+7+1 = 32 in slot 31, so 天候データ変更 later writes it with
    ''' x=7 and y=3.
    ''' </summary>
    Private Sub 天候選択73_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択73_Label.Click
        Dim choiceform1 As New 天候選択フォームver002
        choiceform1.Opener = Me
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択73_Label.Text
        If choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            天候選択73_Label.Left = 天候文字位置修正(7, 入力文字)
            天候選択73_Label.Text = 入力文字
            天候選択73_Label.BackColor = Color.Red
            '-------------------------------------------------------------------------
            '天候選択表示数値フラッグセット
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(31) = 32
        End If
        choiceform1.Dispose()
    End Sub


    ''' <summary>
    ''' Cell 04 starts row 4, so the column argument drops back to 0 while the code jumps to 4×8+0+1
    ''' = 33 in slot 32.
    ''' </summary>
    Private Sub 天候選択04_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択04_Label.Click
        Dim choiceform1 As New 天候選択フォームver002
        choiceform1.Opener = Me
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択04_Label.Text
        If choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            天候選択04_Label.Left = 天候文字位置修正(0, 入力文字)
            天候選択04_Label.Text = 入力文字
            天候選択04_Label.BackColor = Color.Red
            '-------------------------------------------------------------------------
            '天候選択表示数値フラッグセット
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(32) = 33
        End If
        choiceform1.Dispose()
    End Sub

    ''' <summary>
    ''' Cell 14: column 1, row 4, code 34 in slot 33. The column argument matches the first digit of
    ''' the label name, not the slot.
    ''' </summary>
    Private Sub 天候選択14_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択14_Label.Click
        Dim choiceform1 As New 天候選択フォームver002
        choiceform1.Opener = Me
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択14_Label.Text
        If choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            天候選択14_Label.Left = 天候文字位置修正(1, 入力文字)
            天候選択14_Label.Text = 入力文字
            天候選択14_Label.BackColor = Color.Red
            '-------------------------------------------------------------------------
            '天候選択表示数値フラッグセット
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(33) = 34
        End If
        choiceform1.Dispose()
    End Sub

    ''' <summary>
    ''' Cell 24: column 2, row 4, code 35 in slot 34.
    ''' </summary>
    Private Sub 天候選択24_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択24_Label.Click
        Dim choiceform1 As New 天候選択フォームver002
        choiceform1.Opener = Me
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択24_Label.Text
        If choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            天候選択24_Label.Left = 天候文字位置修正(2, 入力文字)
            天候選択24_Label.Text = 入力文字
            天候選択24_Label.BackColor = Color.Red
            '-------------------------------------------------------------------------
            '天候選択表示数値フラッグセット
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(34) = 35
        End If
        choiceform1.Dispose()
    End Sub

    ''' <summary>
    ''' Cell 34: column 3, row 4, code 36 in slot 35.
    ''' </summary>
    Private Sub 天候選択34_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択34_Label.Click
        Dim choiceform1 As New 天候選択フォームver002
        choiceform1.Opener = Me
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択34_Label.Text
        If choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            天候選択34_Label.Left = 天候文字位置修正(3, 入力文字)
            天候選択34_Label.Text = 入力文字
            天候選択34_Label.BackColor = Color.Red
            '-------------------------------------------------------------------------
            '天候選択表示数値フラッグセット
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(35) = 36
        End If
        choiceform1.Dispose()
    End Sub

    ''' <summary>
    ''' Cell 44: column 4, row 4, code 37 in slot 36.
    ''' </summary>
    Private Sub 天候選択44_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択44_Label.Click
        Dim choiceform1 As New 天候選択フォームver002
        choiceform1.Opener = Me
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択44_Label.Text
        If choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            天候選択44_Label.Left = 天候文字位置修正(4, 入力文字)
            天候選択44_Label.Text = 入力文字
            天候選択44_Label.BackColor = Color.Red
            '-------------------------------------------------------------------------
            '天候選択表示数値フラッグセット
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(36) = 37
        End If
        choiceform1.Dispose()
    End Sub

    ''' <summary>
    ''' Cell 54: column 5, row 4, code 38 in slot 37. It shares column argument 5 with cell 53 but
    ''' has a separate slot.
    ''' </summary>
    Private Sub 天候選択54_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択54_Label.Click
        Dim choiceform1 As New 天候選択フォームver002
        choiceform1.Opener = Me
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択54_Label.Text
        If choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            天候選択54_Label.Left = 天候文字位置修正(5, 入力文字)
            天候選択54_Label.Text = 入力文字
            天候選択54_Label.BackColor = Color.Red
            '-------------------------------------------------------------------------
            '天候選択表示数値フラッグセット
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(37) = 38
        End If
        choiceform1.Dispose()
    End Sub

    ''' <summary>
    ''' Cell 64: column 6, row 4, code 39 in slot 38.
    ''' </summary>
    Private Sub 天候選択64_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択64_Label.Click
        Dim choiceform1 As New 天候選択フォームver002
        choiceform1.Opener = Me
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択64_Label.Text
        If choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            天候選択64_Label.Left = 天候文字位置修正(6, 入力文字)
            天候選択64_Label.Text = 入力文字
            天候選択64_Label.BackColor = Color.Red
            '-------------------------------------------------------------------------
            '天候選択表示数値フラッグセット
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(38) = 39
        End If
        choiceform1.Dispose()
    End Sub

    ''' <summary>
    ''' Cell 74 is the last cell: 4×8+7+1 = 40 in slot 39, the highest code 天候データ変更 handles and the
    ''' last index of its loop.
    ''' </summary>
    Private Sub 天候選択74_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択74_Label.Click
        Dim choiceform1 As New 天候選択フォームver002
        choiceform1.Opener = Me
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択74_Label.Text
        If choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            天候選択74_Label.Left = 天候文字位置修正(7, 入力文字)
            天候選択74_Label.Text = 入力文字
            天候選択74_Label.BackColor = Color.Red
            '-------------------------------------------------------------------------
            '天候選択表示数値フラッグセット
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(39) = 40
        End If
        choiceform1.Dispose()
    End Sub

    ''' <summary>
    ''' Weather activation switch. It marks a change when the box differs from 天候作動スイッチ初期状態;
    ''' matching it again keeps the mark, which other pending changes may need. The save byte itself
    ''' is written only by 天候データ変更.
    ''' </summary>
    Private Sub 天候作動スイッチCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候作動スイッチCheckBox.CheckedChanged
        ' Mirrors the checkbox into the integer 天候作動スイッチ. 天候データ変更 reads that integer, not the
        ' Checked property.
        If 天候作動スイッチCheckBox.Checked = True Then
            天候作動スイッチ = 1
        Else
            天候作動スイッチ = 0
        End If

        ' The comparison is against the stored initial state rather than the previous value, so
        ' toggling twice puts the color back to フォームバックカラー.
        If 天候作動スイッチ初期状態 <> 天候作動スイッチ Then
            天候選択表示数値変更フラッグ = 1
            天候作動スイッチCheckBox.BackColor = Color.Red
            ' TextBoxバックカラー1 is the same field the MouseEnter handlers use to keep a label's prior
            ' color, so a checkbox change overwrites whatever color was held there.
            TextBoxバックカラー1 = Color.Red
        Else
            天候作動スイッチCheckBox.BackColor = フォームバックカラー
            TextBoxバックカラー1 = フォームバックカラー
        End If
    End Sub

    ''' <summary>
    ''' Besides mirroring the state into 天候表示スイッチ and marking a difference from 天候表示スイッチ初期状態, this
    ''' swaps the PictureBox1 background right away, so the preview changes before anything is
    ''' saved.
    ''' </summary>
    Private Sub 天候表示スイッチCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候表示スイッチCheckBox.CheckedChanged
        If 天候表示スイッチCheckBox.Checked = True Then
            天候表示スイッチ = 1
            ' 太平洋マップ selects the image pair: 0 uses 天候65per2 and 天候0_65per, and any other value
            ' uses the 西海岸マップ pair. That gives four images, two maps times two switch states.
            If 太平洋マップ = 0 Then
                PictureBox1.BackgroundImage = My.Resources.天候65per2
            Else : PictureBox1.BackgroundImage = My.Resources.天候_西海岸マップ_1_65per
            End If
        Else
            天候表示スイッチ = 0
            If 太平洋マップ = 0 Then
                PictureBox1.BackgroundImage = My.Resources.天候0_65per
            Else : PictureBox1.BackgroundImage = My.Resources.天候_西海岸マップ_0_65per
            End If
        End If

        ' As with the activation switch, returning to the initial state restores the color but
        ' leaves 天候選択表示数値変更フラッグ at 1 if it was already set.
        If 天候表示スイッチ初期状態 <> 天候表示スイッチ Then
            天候選択表示数値変更フラッグ = 1
            天候表示スイッチCheckBox.BackColor = Color.Red
            TextBoxバックカラー1 = Color.Red
        Else
            天候表示スイッチCheckBox.BackColor = フォームバックカラー
            TextBoxバックカラー1 = フォームバックカラー
        End If

    End Sub

    ''' <summary>
    ''' Each cell takes two bytes and each row 16 bytes, so columns 0–7 fill offsets 0–15 of a row
    ''' without overlap. For example, x=5, y=3 gives 5×2 + 3×16 = 58 bytes past 天候アドレス, and x=7, y=4
    ''' gives 78, the last cell, whose second byte sits at 79.
    ''' </summary>
    Private Function 天候データアドレス計算(ByVal tennkou_x As Integer, ByVal tennkou_y As Integer) As Integer
        天候データアドレス計算 = tennkou_x * 2 + tennkou_y * 16 + 天候アドレス
    End Function

    ''' <summary>
    ''' Maps the nine weather strings to indices 0–8, which serve as the first index of 天候レベル.
    ''' Matching is by exact string equality, so extra spaces or different characters do not match.
    ''' </summary>
    Private Function 天候データインデックス計算(ByVal tennkou_moji As String) As Integer
        ' Text that matches no case leaves the function result unassigned, and a VB Integer
        ' function then returns 0, so such a label is written as if it read 晴天.
        Select Case tennkou_moji
            Case "晴天" : 天候データインデックス計算 = 0
            Case "雨" : 天候データインデックス計算 = 1
            Case "豪雨" : 天候データインデックス計算 = 2
            Case "スコール" : 天候データインデックス計算 = 3
            Case "霧" : 天候データインデックス計算 = 4
            Case "雪" : 天候データインデックス計算 = 5
            Case "吹雪" : 天候データインデックス計算 = 6
            Case "台風" : 天候データインデックス計算 = 7
            Case "しけ" : 天候データインデックス計算 = 8
        End Select

    End Function

    ''' <summary>
    ''' Writes one 16-bit value at tennkou_index and tennkou_index + 1. It depends on リトルエンディアン化
    ''' leaving its output in the shared fields バイト１ and バイト２, which are read right after the call,
    ''' with バイト１ going to the lower address. Both indices must lie inside 太平洋の嵐３SaveData or the
    ''' array access throws.
    ''' </summary>
    Private Sub 天候データ書き込み(ByVal tennkou_index As Integer, ByVal tennkou_data As Integer)
        リトルエンディアン化(tennkou_data)
        太平洋の嵐３SaveData(tennkou_index) = バイト１
        太平洋の嵐３SaveData(tennkou_index + 1) = バイト２
    End Sub


    ''' <summary>
    ''' Applies every pending cell edit and then both switch bytes to 太平洋の嵐３SaveData. Cells are
    ''' written only when their slot holds a code, but the switches are written on every call. Label
    ''' text is read here at apply time, so the written value follows what the label shows now.
    ''' </summary>
    Private Sub 天候データ変更()
        Dim tennkou_level As Integer
        Dim tennkou_level_address As Integer
        Dim tennkou_map_x As Int32
        Dim tennkou_map_y As Int32
        Dim tennkou_moji_index As Integer
        Dim tennkou_change_data As Byte
        Dim tennkou_switch_address As Integer
        Dim スロット番号 As Integer

        ' Slot s holds code s+1 when pending, and code c stands for column (c−1) Mod 8 and row
        ' (c−1) \ 8. For example, code 30 gives column 5 and row 3, which is label 53.
        For スロット番号 = 0 To 39
            ' Zero means the cell was not edited. A nonzero code with no matching Case below
            ' writes nothing.
            If 天候文字変更フラッグ格納庫(スロット番号) <> 0 Then
                ' Codes set by the click handlers run from 1 to 40, within Byte range.
                Select Case CByte(天候文字変更フラッグ格納庫(スロット番号))
                    ' Row 0 starts here, with codes 1–8 mapping to labels 00–70. Every case
                    ' follows the same steps: text to index, 天候レベル(index, row) to value, column
                    ' and row to address, then the two-byte write.
                    Case 1
                        tennkou_moji_index = 天候データインデックス計算(天候選択00_Label.Text)
                        tennkou_map_x = 0
                        tennkou_map_y = 0
                        ' 天候レベル is indexed by weather index and row, so the same weather in
                        ' different rows can store different values.
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        ' x=0 and y=0 give offset 0, the very start of the area at 天候アドレス.
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 2
                        tennkou_moji_index = 天候データインデックス計算(天候選択10_Label.Text)
                        tennkou_map_x = 1
                        tennkou_map_y = 0
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 3
                        tennkou_moji_index = 天候データインデックス計算(天候選択20_Label.Text)
                        tennkou_map_x = 2
                        tennkou_map_y = 0
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 4
                        tennkou_moji_index = 天候データインデックス計算(天候選択30_Label.Text)
                        tennkou_map_x = 3
                        tennkou_map_y = 0
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 5
                        tennkou_moji_index = 天候データインデックス計算(天候選択40_Label.Text)
                        tennkou_map_x = 4
                        tennkou_map_y = 0
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 6
                        tennkou_moji_index = 天候データインデックス計算(天候選択50_Label.Text)
                        tennkou_map_x = 5
                        tennkou_map_y = 0
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 7
                        tennkou_moji_index = 天候データインデックス計算(天候選択60_Label.Text)
                        tennkou_map_x = 6
                        tennkou_map_y = 0
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 8
                        tennkou_moji_index = 天候データインデックス計算(天候選択70_Label.Text)
                        tennkou_map_x = 7
                        tennkou_map_y = 0
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    ' Row 1 covers codes 9–16 and labels 01–71. y=1 adds 16 to every address, so
                    ' label 01 lands at 天候アドレス + 16.
                    Case 9
                        tennkou_moji_index = 天候データインデックス計算(天候選択01_Label.Text)
                        tennkou_map_x = 0
                        tennkou_map_y = 1
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 10
                        tennkou_moji_index = 天候データインデックス計算(天候選択11_Label.Text)
                        tennkou_map_x = 1
                        tennkou_map_y = 1
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 11
                        tennkou_moji_index = 天候データインデックス計算(天候選択21_Label.Text)
                        tennkou_map_x = 2
                        tennkou_map_y = 1
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 12
                        tennkou_moji_index = 天候データインデックス計算(天候選択31_Label.Text)
                        tennkou_map_x = 3
                        tennkou_map_y = 1
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 13
                        tennkou_moji_index = 天候データインデックス計算(天候選択41_Label.Text)
                        tennkou_map_x = 4
                        tennkou_map_y = 1
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 14
                        tennkou_moji_index = 天候データインデックス計算(天候選択51_Label.Text)
                        tennkou_map_x = 5
                        tennkou_map_y = 1
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 15
                        tennkou_moji_index = 天候データインデックス計算(天候選択61_Label.Text)
                        tennkou_map_x = 6
                        tennkou_map_y = 1
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 16
                        tennkou_moji_index = 天候データインデックス計算(天候選択71_Label.Text)
                        tennkou_map_x = 7
                        tennkou_map_y = 1
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    ' Row 2 covers codes 17–24 and labels 02–72, at offsets 32–46 past 天候アドレス.
                    Case 17
                        tennkou_moji_index = 天候データインデックス計算(天候選択02_Label.Text)
                        tennkou_map_x = 0
                        tennkou_map_y = 2
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 18
                        tennkou_moji_index = 天候データインデックス計算(天候選択12_Label.Text)
                        tennkou_map_x = 1
                        tennkou_map_y = 2
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 19
                        tennkou_moji_index = 天候データインデックス計算(天候選択22_Label.Text)
                        tennkou_map_x = 2
                        tennkou_map_y = 2
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 20
                        tennkou_moji_index = 天候データインデックス計算(天候選択32_Label.Text)
                        tennkou_map_x = 3
                        tennkou_map_y = 2
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 21
                        tennkou_moji_index = 天候データインデックス計算(天候選択42_Label.Text)
                        tennkou_map_x = 4
                        tennkou_map_y = 2
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 22
                        tennkou_moji_index = 天候データインデックス計算(天候選択52_Label.Text)
                        tennkou_map_x = 5
                        tennkou_map_y = 2
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 23
                        tennkou_moji_index = 天候データインデックス計算(天候選択62_Label.Text)
                        tennkou_map_x = 6
                        tennkou_map_y = 2
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 24
                        tennkou_moji_index = 天候データインデックス計算(天候選択72_Label.Text)
                        tennkou_map_x = 7
                        tennkou_map_y = 2
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    ' Row 3 covers codes 25–32 and labels 03–73, at offsets 48–62. The click
                    ' handlers for 53, 63 and 73 set codes 30, 31 and 32.
                    Case 25
                        tennkou_moji_index = 天候データインデックス計算(天候選択03_Label.Text)
                        tennkou_map_x = 0
                        tennkou_map_y = 3
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 26
                        tennkou_moji_index = 天候データインデックス計算(天候選択13_Label.Text)
                        tennkou_map_x = 1
                        tennkou_map_y = 3
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 27
                        tennkou_moji_index = 天候データインデックス計算(天候選択23_Label.Text)
                        tennkou_map_x = 2
                        tennkou_map_y = 3
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 28
                        tennkou_moji_index = 天候データインデックス計算(天候選択33_Label.Text)
                        tennkou_map_x = 3
                        tennkou_map_y = 3
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 29
                        tennkou_moji_index = 天候データインデックス計算(天候選択43_Label.Text)
                        tennkou_map_x = 4
                        tennkou_map_y = 3
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    ' Code 30 comes from the cell 53 click handler: x=5 and y=3 give offset
                    ' 5×2+3×16 = 58.
                    Case 30
                        tennkou_moji_index = 天候データインデックス計算(天候選択53_Label.Text)
                        tennkou_map_x = 5
                        tennkou_map_y = 3
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 31
                        tennkou_moji_index = 天候データインデックス計算(天候選択63_Label.Text)
                        tennkou_map_x = 6
                        tennkou_map_y = 3
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 32
                        tennkou_moji_index = 天候データインデックス計算(天候選択73_Label.Text)
                        tennkou_map_x = 7
                        tennkou_map_y = 3
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    ' Row 4 covers codes 33–40 and labels 04–74, at offsets 64–78. Every code in
                    ' this row is set by a click handler above.
                    Case 33
                        tennkou_moji_index = 天候データインデックス計算(天候選択04_Label.Text)
                        tennkou_map_x = 0
                        tennkou_map_y = 4
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 34
                        tennkou_moji_index = 天候データインデックス計算(天候選択14_Label.Text)
                        tennkou_map_x = 1
                        tennkou_map_y = 4
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 35
                        tennkou_moji_index = 天候データインデックス計算(天候選択24_Label.Text)
                        tennkou_map_x = 2
                        tennkou_map_y = 4
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 36
                        tennkou_moji_index = 天候データインデックス計算(天候選択34_Label.Text)
                        tennkou_map_x = 3
                        tennkou_map_y = 4
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 37
                        tennkou_moji_index = 天候データインデックス計算(天候選択44_Label.Text)
                        tennkou_map_x = 4
                        tennkou_map_y = 4
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 38
                        tennkou_moji_index = 天候データインデックス計算(天候選択54_Label.Text)
                        tennkou_map_x = 5
                        tennkou_map_y = 4
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    Case 39
                        tennkou_moji_index = 天候データインデックス計算(天候選択64_Label.Text)
                        tennkou_map_x = 6
                        tennkou_map_y = 4
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)
                    ' Code 40 is the last cell: x=7 and y=4 give offset 7×2+4×16 = 78, so its two
                    ' bytes occupy offsets 78 and 79.
                    Case 40
                        tennkou_moji_index = 天候データインデックス計算(天候選択74_Label.Text)
                        tennkou_map_x = 7
                        tennkou_map_y = 4
                        tennkou_level = 天候レベル(tennkou_moji_index, tennkou_map_y)
                        tennkou_level_address = 天候データアドレス計算(tennkou_map_x, tennkou_map_y)
                        天候データ書き込み(tennkou_level_address, tennkou_level)

                End Select
            End If

        Next

        '-------------------------------------------------------------------------
        '天候作動スイッチ処理
        If 天候作動スイッチ = 0 Then
            ' Any nonzero 天候作動スイッチ becomes the byte 1, and only 0 stays 0.
            tennkou_change_data = 0
        Else
            tennkou_change_data = 1
        End If
        ' The base address is shifted by the sum of four area offsets, so growth in any of them
        ' moves the switch byte by the same amount. The display switch below uses the same four
        ' offsets.
        tennkou_switch_address = 天候作動スイッチオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア
        ' Shows the computed address in hexadecimal in the status bar. Hex prints without a
        ' prefix, so 1234 appears as 4D2.
        ToolStripStatusLabel1.Text = "天候作動　:" + Hex(tennkou_switch_address)
        太平洋の嵐３SaveData(tennkou_switch_address) = tennkou_change_data
        '-------------------------------------------------------------------------
        '天候表示スイッチ
        If 天候表示スイッチ = 0 Then
            ' Same 0/1 normalisation as for the activation switch.
            tennkou_change_data = 0
        Else
            tennkou_change_data = 1
        End If
        ' Uses its own base but the same four shifts as the activation address, so the distance
        ' between the two switch bytes stays fixed.
        tennkou_switch_address = 天候表示スイッチオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア
        ' Uses a second status label, so both switch addresses stay visible after applying.
        ToolStripStatusLabel2.Text = "天候表示　:" + Hex(tennkou_switch_address)
        太平洋の嵐３SaveData(tennkou_switch_address) = tennkou_change_data
    End Sub


    ''' <summary>
    ''' When no edit is pending, the click does nothing: no cell or switch bytes are written and the
    ''' reset calls are skipped.
    ''' </summary>
    Private Sub 天候選択ＯＫButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択ＯＫButton.Click
        ' 天候データ変更 reads the slot codes and the current label texts, so it has to run before
        ' 天候文字変更フラッグ格納庫クリア and the other reset calls. The flag is set to 0 after 天候スイッチ初期設定, so a
        ' flag raised during those calls does not remain.
        If 天候選択表示数値変更フラッグ = 1 Then
            天候データ変更()
            天候変更フラッグ_クリア()
            天候文字セット()
            天候スイッチ初期設定()
            天候選択表示数値変更フラッグ = 0
            天候文字変更フラッグ格納庫クリア()
        End If
    End Sub

    ''' <summary>
    ''' Discards pending edits with the same reset sequence as OK, minus 天候データ変更, and runs even when
    ''' nothing is pending. Because 天候データ変更 is not called, this handler writes no cell or switch
    ''' bytes itself.
    ''' </summary>
    Private Sub 天候選択キャンセルButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択キャンセルButton.Click
        天候変更フラッグ_クリア()
        天候文字セット()
        天候スイッチ初期設定()
        天候選択表示数値変更フラッグ = 0
        天候文字変更フラッグ格納庫クリア()
    End Sub

#End Region


#Region "天候選択フォームMouseEnter処理"

    ''' <summary>
    ''' On hover, the label's current color is kept in TextBoxバックカラー1 and then replaced by
    ''' GreenYellow. That color is red if the cell was edited and the normal color otherwise. Only
    ''' one color is kept, so it belongs to the label most recently entered.
    ''' </summary>
    Private Sub 天候選択00_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択00_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択00_Label.BackColor
        天候選択00_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Same save-then-highlight step for label 10, overwriting the color saved by any earlier
    ''' hover.
    ''' </summary>
    Private Sub 天候選択10_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択10_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択10_Label.BackColor
        天候選択10_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択20_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択20_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択20_Label.BackColor
        天候選択20_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択30_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択30_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択30_Label.BackColor
        天候選択30_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択40_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択40_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択40_Label.BackColor
        天候選択40_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択50_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択50_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択50_Label.BackColor
        天候選択50_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択60_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択60_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択60_Label.BackColor
        天候選択60_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択70_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択70_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択70_Label.BackColor
        天候選択70_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Row 1 starts here, with the same single shared color field as row 0.
    ''' </summary>
    Private Sub 天候選択01_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択01_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択01_Label.BackColor
        天候選択01_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択11_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択11_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択11_Label.BackColor
        天候選択11_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択21_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択21_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択21_Label.BackColor
        天候選択21_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択31_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択31_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択31_Label.BackColor
        天候選択31_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Hovering an edited label saves red, so the red mark is what TextBoxバックカラー1 holds afterwards.
    ''' </summary>
    Private Sub 天候選択41_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択41_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択41_Label.BackColor
        天候選択41_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択51_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択51_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択51_Label.BackColor
        天候選択51_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択61_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択61_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択61_Label.BackColor
        天候選択61_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択71_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択71_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択71_Label.BackColor
        天候選択71_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Row 2 starts here, with the same save-then-highlight step.
    ''' </summary>
    Private Sub 天候選択02_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択02_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択02_Label.BackColor
        天候選択02_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択12_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択12_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択12_Label.BackColor
        天候選択12_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択22_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択22_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択22_Label.BackColor
        天候選択22_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択32_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択32_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択32_Label.BackColor
        天候選択32_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択42_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択42_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択42_Label.BackColor
        天候選択42_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択52_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択52_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択52_Label.BackColor
        天候選択52_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    Private Sub 天候選択62_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択62_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択62_Label.BackColor
        天候選択62_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Last handler of row 2. It works like the others and also overwrites the color last written
    ''' by a checkbox handler.
    ''' </summary>
    Private Sub 天候選択72_Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候選択72_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択72_Label.BackColor
        天候選択72_Label.BackColor = System.Drawing.Color.GreenYellow
    End Sub

#End Region

End Class
