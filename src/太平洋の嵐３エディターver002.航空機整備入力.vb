' Handles mouse clicks on the aircraft-maintenance grid of this form. The ten row cells 6–15 in
' column 2 choose the current row, and the six phase cells 0–5 edit a per-phase count for that row
' through a modal number dialog. Both groups share the 2-D array 航空機整備バッファライン, indexed (field,
' row), and the cursor fields カーソルの位置_ｘ/ｙ. A row click must come first, because every phase
' handler works on whatever row カーソルの位置_ｙ last held. Field 0 below 255 lets a row be used, field 1
' is checked against 航空機整備ライン航空機数ＭＡＸ入力数 and grows when a phase is lowered, fields 2–7 hold phases
' 0–5, and field 10 is set to 1 after any phase change.
Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Selects row 6 as the current row after three checks, each of which ends the handler with a
    ''' message on failure: a base is chosen, the row is active, and the row is not full. The
    ''' message box is cleared first so that an old error does not linger after a successful click.
    ''' </summary>
    Private Sub 航空機整備要整備機数6TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数6TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        ' SelectedIndex is -1 when nothing is chosen in the combo box, so the row cannot be used
        ' until a base has been picked.
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' Field 0 of the row acts as the activity test: any value of 255 or more makes the row
            ' unusable and shows the inactive-line message.
            If 航空機整備バッファライン(0, 6) < 255 Then
                ' Field 1 at or above the maximum blocks selection; for example, with a maximum of
                ' 10 and 航空機整備バッファライン(1, 6) = 10, the click only shows the full-line message.
                If 航空機整備バッファライン(1, 6) >= 航空機整備ライン航空機数ＭＡＸ入力数 Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else


                    ' The previous cell's colour is restored only when the click lands on a
                    ' different cell; OrElse makes a change in either coordinate count, so
                    ' re-clicking (2, 6) skips the restore and keeps the highlight.
                    If カーソルの位置_ｘ <> 2 OrElse カーソルの位置_ｙ <> 6 Then
                        ' A zero flag means no cell has been highlighted yet, so there is nothing
                        ' to restore and the stale cursor coordinates are not used.
                        If 選択航空機ライン入力フラッグ <> 0 Then

                            ' Repaints the previously selected cell with its saved colour from
                            ' 選択TextBoxラインカラーbox before the new cell is painted GreenYellow, so
                            ' only one cell shows as selected.
                            TextBox１ラインバックカラー表示(カーソルの位置_ｘ, カーソルの位置_ｙ, 選択TextBoxラインカラーbox(カーソルの位置_ｘ, カーソルの位置_ｙ))

                        End If

                    End If
                    航空機整備要整備機数6TextBox.BackColor = Color.GreenYellow
                    カーソルの位置_ｘ = 2
                    カーソルの位置_ｙ = 6
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If

            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub
    ''' <summary>
    ''' Same selection sequence as row 6, applied to row 7: check the base, check field 0 &lt; 255,
    ''' check field 1 against the maximum, restore the old highlight, then move the cursor to (2, 7)
    ''' and run 航空機整備要整備機処理.
    ''' </summary>
    Private Sub 航空機整備要整備機数7TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数7TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' Row 7 is treated as inactive once 航空機整備バッファライン(0, 7) reaches 255.
            If 航空機整備バッファライン(0, 7) < 255 Then
                If 航空機整備バッファライン(1, 7) >= 航空機整備ライン航空機数ＭＡＸ入力数 Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else


                    ' If the cursor already sits at (2, 7), the restore step is skipped and the
                    ' cell simply stays highlighted.
                    If カーソルの位置_ｘ <> 2 OrElse カーソルの位置_ｙ <> 7 Then
                        If 選択航空機ライン入力フラッグ <> 0 Then

                            TextBox１ラインバックカラー表示(カーソルの位置_ｘ, カーソルの位置_ｙ, 選択TextBoxラインカラーbox(カーソルの位置_ｘ, カーソルの位置_ｙ))

                        End If

                    End If
                    航空機整備要整備機数7TextBox.BackColor = Color.GreenYellow
                    カーソルの位置_ｘ = 2
                    カーソルの位置_ｙ = 7
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If

            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub
    ''' <summary>
    ''' Selects row 8; the cursor coordinates are set to (2, 8) before 航空機整備要整備機処理 runs, so that
    ''' call and the later phase handlers see row 8 as current.
    ''' </summary>
    Private Sub 航空機整備要整備機数8TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数8TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 航空機整備バッファライン(0, 8) < 255 Then
                ' A full row 8 leaves the cursor, the highlight and the flag untouched, so the
                ' previous selection stays current.
                If 航空機整備バッファライン(1, 8) >= 航空機整備ライン航空機数ＭＡＸ入力数 Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else


                    If カーソルの位置_ｘ <> 2 OrElse カーソルの位置_ｙ <> 8 Then
                        If 選択航空機ライン入力フラッグ <> 0 Then

                            TextBox１ラインバックカラー表示(カーソルの位置_ｘ, カーソルの位置_ｙ, 選択TextBoxラインカラーbox(カーソルの位置_ｘ, カーソルの位置_ｙ))

                        End If

                    End If
                    航空機整備要整備機数8TextBox.BackColor = Color.GreenYellow
                    カーソルの位置_ｘ = 2
                    カーソルの位置_ｙ = 8
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If

            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub
    ''' <summary>
    ''' Selects row 9 using the same guards; a failed guard changes only the message text.
    ''' </summary>
    Private Sub 航空機整備要整備機数9TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数9TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 航空機整備バッファライン(0, 9) < 255 Then
                ' Equality with the maximum already counts as full, so the last allowed value
                ' still blocks selection.
                If 航空機整備バッファライン(1, 9) >= 航空機整備ライン航空機数ＭＡＸ入力数 Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else


                    If カーソルの位置_ｘ <> 2 OrElse カーソルの位置_ｙ <> 9 Then
                        If 選択航空機ライン入力フラッグ <> 0 Then

                            TextBox１ラインバックカラー表示(カーソルの位置_ｘ, カーソルの位置_ｙ, 選択TextBoxラインカラーbox(カーソルの位置_ｘ, カーソルの位置_ｙ))

                        End If

                    End If
                    航空機整備要整備機数9TextBox.BackColor = Color.GreenYellow
                    カーソルの位置_ｘ = 2
                    カーソルの位置_ｙ = 9
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If

            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub
    ''' <summary>
    ''' Selects row 10; the cursor column is always 2 for these row cells, and only the row index
    ''' differs between the handlers.
    ''' </summary>
    Private Sub 航空機整備要整備機数10TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数10TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' Row 10 is usable only while its field 0 stays below 255.
            If 航空機整備バッファライン(0, 10) < 255 Then
                If 航空機整備バッファライン(1, 10) >= 航空機整備ライン航空機数ＭＡＸ入力数 Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else


                    If カーソルの位置_ｘ <> 2 OrElse カーソルの位置_ｙ <> 10 Then
                        If 選択航空機ライン入力フラッグ <> 0 Then

                            TextBox１ラインバックカラー表示(カーソルの位置_ｘ, カーソルの位置_ｙ, 選択TextBoxラインカラーbox(カーソルの位置_ｘ, カーソルの位置_ｙ))

                        End If

                    End If
                    航空機整備要整備機数10TextBox.BackColor = Color.GreenYellow
                    カーソルの位置_ｘ = 2
                    カーソルの位置_ｙ = 10
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If

            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub
    ''' <summary>
    ''' Selects row 11 with the same checks and highlight handover as the other row cells.
    ''' </summary>
    Private Sub 航空機整備要整備機数11TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数11TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 航空機整備バッファライン(0, 11) < 255 Then
                If 航空機整備バッファライン(1, 11) >= 航空機整備ライン航空機数ＭＡＸ入力数 Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else


                    ' Restoring the old cell uses the cursor values from before this click, so it
                    ' has to run before カーソルの位置_ｘ/ｙ are overwritten.
                    If カーソルの位置_ｘ <> 2 OrElse カーソルの位置_ｙ <> 11 Then
                        If 選択航空機ライン入力フラッグ <> 0 Then

                            TextBox１ラインバックカラー表示(カーソルの位置_ｘ, カーソルの位置_ｙ, 選択TextBoxラインカラーbox(カーソルの位置_ｘ, カーソルの位置_ｙ))

                        End If

                    End If
                    航空機整備要整備機数11TextBox.BackColor = Color.GreenYellow
                    カーソルの位置_ｘ = 2
                    カーソルの位置_ｙ = 11
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If

            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub
    ''' <summary>
    ''' Selects row 12, making it the row that the phase cells 0–5 will edit next.
    ''' </summary>
    Private Sub 航空機整備要整備機数12TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数12TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' 航空機整備バッファライン(0, 12) < 255 is required, whatever field 1 holds.
            If 航空機整備バッファライン(0, 12) < 255 Then
                If 航空機整備バッファライン(1, 12) >= 航空機整備ライン航空機数ＭＡＸ入力数 Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else


                    If カーソルの位置_ｘ <> 2 OrElse カーソルの位置_ｙ <> 12 Then
                        If 選択航空機ライン入力フラッグ <> 0 Then

                            TextBox１ラインバックカラー表示(カーソルの位置_ｘ, カーソルの位置_ｙ, 選択TextBoxラインカラーbox(カーソルの位置_ｘ, カーソルの位置_ｙ))

                        End If

                    End If
                    航空機整備要整備機数12TextBox.BackColor = Color.GreenYellow
                    カーソルの位置_ｘ = 2
                    カーソルの位置_ｙ = 12
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If

            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub
    ''' <summary>
    ''' Selects row 13; the input flag is set to 1 so the next row click knows a highlighted cell
    ''' exists to restore.
    ''' </summary>
    Private Sub 航空機整備要整備機数13TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数13TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 航空機整備バッファライン(0, 13) < 255 Then
                If 航空機整備バッファライン(1, 13) >= 航空機整備ライン航空機数ＭＡＸ入力数 Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else


                    ' The repaint of the previous cell comes before the new cell is marked, so
                    ' both cells are never left GreenYellow.
                    If カーソルの位置_ｘ <> 2 OrElse カーソルの位置_ｙ <> 13 Then
                        If 選択航空機ライン入力フラッグ <> 0 Then

                            TextBox１ラインバックカラー表示(カーソルの位置_ｘ, カーソルの位置_ｙ, 選択TextBoxラインカラーbox(カーソルの位置_ｘ, カーソルの位置_ｙ))

                        End If

                    End If
                    航空機整備要整備機数13TextBox.BackColor = Color.GreenYellow
                    カーソルの位置_ｘ = 2
                    カーソルの位置_ｙ = 13
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If

            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub
    ''' <summary>
    ''' Selects row 14 after confirming a base is selected and the row is active and not full.
    ''' </summary>
    Private Sub 航空機整備要整備機数14TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数14TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 航空機整備バッファライン(0, 14) < 255 Then
                If 航空機整備バッファライン(1, 14) >= 航空機整備ライン航空機数ＭＡＸ入力数 Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else


                    ' The same-cell test prevents row 14 from being repainted with its saved
                    ' colour and then immediately re-highlighted.
                    If カーソルの位置_ｘ <> 2 OrElse カーソルの位置_ｙ <> 14 Then
                        If 選択航空機ライン入力フラッグ <> 0 Then

                            TextBox１ラインバックカラー表示(カーソルの位置_ｘ, カーソルの位置_ｙ, 選択TextBoxラインカラーbox(カーソルの位置_ｘ, カーソルの位置_ｙ))

                        End If

                    End If
                    航空機整備要整備機数14TextBox.BackColor = Color.GreenYellow
                    カーソルの位置_ｘ = 2
                    カーソルの位置_ｙ = 14
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If

            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub
    ''' <summary>
    ''' Selects row 15, the last row cell; as in the others, the cursor is moved and 航空機整備要整備機処理 is
    ''' called only when all checks pass.
    ''' </summary>
    Private Sub 航空機整備要整備機数15TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数15TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 航空機整備バッファライン(0, 15) < 255 Then
                ' Row 15 is refused once its field 1 reaches 航空機整備ライン航空機数ＭＡＸ入力数.
                If 航空機整備バッファライン(1, 15) >= 航空機整備ライン航空機数ＭＡＸ入力数 Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else


                    If カーソルの位置_ｘ <> 2 OrElse カーソルの位置_ｙ <> 15 Then
                        If 選択航空機ライン入力フラッグ <> 0 Then

                            TextBox１ラインバックカラー表示(カーソルの位置_ｘ, カーソルの位置_ｙ, 選択TextBoxラインカラーbox(カーソルの位置_ｘ, カーソルの位置_ｙ))

                        End If

                    End If
                    航空機整備要整備機数15TextBox.BackColor = Color.GreenYellow
                    カーソルの位置_ｘ = 2
                    カーソルの位置_ｙ = 15
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If

            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If

        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub
    ''' <summary>
    ''' Edits phase 0 of the current row, stored in 航空機整備バッファライン(2, row). The upper bound comes from
    ''' 航空機整備ライン要整備機数ＭＡＸ入力数字計算, a modal number dialog collects the value, and an accepted change
    ''' updates the buffer, the displays and the colour state.
    ''' </summary>
    Private Sub 航空機整備ライン整備0TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備ライン整備0TextBox.MouseClick

        ' Upper limit passed to the dialog; a value of 0 or less means the phase cannot be edited
        ' at all.
        Dim MaxNumber As Integer
        Dim フェイズ番号 As Integer
        ' Phase value before editing; it is compared with the entered value to detect a change and
        ' to size any decrease.
        Dim 入力前 As Integer

        航空機整備メッセージTextBox.Text = ""
        フェイズ番号 = 0
        ' The limit depends on both the current row and the phase index, so phase 0 and phase 5 of
        ' the same row can have different maxima.
        MaxNumber = 航空機整備ライン要整備機数ＭＡＸ入力数字計算(カーソルの位置_ｙ, フェイズ番号)
        ' With no room left, the dialog is never opened and the full-line message is shown
        ' instead.
        If MaxNumber > 0 Then
            選択フェイズライン入力フラッグ = 1
            入力前 = 航空機整備バッファライン(2, カーソルの位置_ｙ)

            ' A new dialog instance is created for each click and disposed at the end of this
            ' block.
            Dim NewNumberForm As New 数値入力フォームver002
            ' Gives the dialog a reference back to this form.
            NewNumberForm.Opener = Me
            ' FormNumber is set in this form's shared field as well as passed to the dialog, so
            ' both sides hold the same value during the dialog.
            FormNumber = 4
            NewNumberForm.FormNumber = FormNumber
            NewNumberForm.ＭＡＸ入力数字 = MaxNumber

            ' The dialog starts from the value currently stored for phase 0 in this row.
            NewNumberForm.入力以前の数値 = 航空機整備バッファライン(2, カーソルの位置_ｙ)
            NewNumberForm.泊地無限フラッグ = 4
            ' ShowDialog blocks until the dialog closes; only an OK result leads to the value
            ' being read.
            If NewNumberForm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then


                ' After OK, the code treats the shared field 入力数字 as the entered value; an
                ' unchanged value skips all updates and only restores the colour.
                If 入力数字 <> 入力前 Then
                    ' Only a decrease feeds back into field 1; an increase leaves field 1 as it
                    ' is.
                    If 入力前 > 入力数字 Then

                        ' Amount by which phase 0 was lowered, added back to field 1 of the row;
                        ' for example, lowering phase 0 from 5 to 3 gives 修正数 = 2, and a field 1
                        ' of 4 becomes 6.
                        Dim 修正数 As Integer
                        修正数 = 入力前 - 入力数字
                        航空機整備バッファライン(1, カーソルの位置_ｙ) = 航空機整備バッファライン(1, カーソルの位置_ｙ) + 修正数
                        ' Refreshes the row display with selector 0 and the updated field 1 value.
                        TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備バッファライン(1, カーソルの位置_ｙ), 0)
                    End If
                    航空機整備ライン整備0TextBox.BackColor = Color.Red
                    ' TextBoxバックカラー1 is set to Red along with the cell, so the shared colour field
                    ' matches the cell just edited.
                    TextBoxバックカラー1 = Color.Red
                    航空機整備ライン整備0TextBox.Text = 入力数字
                    航空機整備バッファライン(2, カーソルの位置_ｙ) = 入力数字
                    ' The total is recalculated only after field 2 holds the new value, so the
                    ' refreshed display with selector 1 includes the edit.
                    TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備ライン要整備機数合計計算(カーソルの位置_ｙ), 1)
                    航空機整備バッファライン(10, カーソルの位置_ｙ) = 1
                    選択フェイズBoxラインカラーbox(0) = 3
                    選択フェイズライン入力フラッグ = 0

                Else
                    ' On an unchanged value, a stored state of 2 returns the cell to White; any
                    ' other state, including 3 after an earlier change, shows Red.
                    If 選択フェイズBoxラインカラーbox(0) = 2 Then
                        航空機整備ライン整備0TextBox.BackColor = Color.White
                    Else
                        航空機整備ライン整備0TextBox.BackColor = Color.Red
                    End If
                    選択フェイズライン入力フラッグ = 0
                End If
            Else
                ' A cancelled dialog gets the same colour restore as an unchanged value, and the
                ' input flag is cleared on this path too.
                If 選択フェイズBoxラインカラーbox(0) = 2 Then
                    航空機整備ライン整備0TextBox.BackColor = Color.White
                Else
                    航空機整備ライン整備0TextBox.BackColor = Color.Red
                End If
                選択フェイズライン入力フラッグ = 0
            End If
            ' Dispose is called explicitly because a form shown with ShowDialog is not disposed
            ' when it closes.
            NewNumberForm.Dispose()
        Else
            航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
        End If

    End Sub
    ''' <summary>
    ''' Edits phase 1 of the current row, stored in 航空機整備バッファライン(3, row), following the same steps
    ''' as phase 0.
    ''' </summary>
    Private Sub 航空機整備ライン整備1TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備ライン整備1TextBox.MouseClick

        Dim MaxNumber As Integer
        Dim フェイズ番号 As Integer
        Dim 入力前 As Integer

        航空機整備メッセージTextBox.Text = ""
        フェイズ番号 = 1
        ' Phase index 1 is passed so the limit is computed for this phase of row カーソルの位置_ｙ.
        MaxNumber = 航空機整備ライン要整備機数ＭＡＸ入力数字計算(カーソルの位置_ｙ, フェイズ番号)
        If MaxNumber > 0 Then
            選択フェイズライン入力フラッグ = 1
            入力前 = 航空機整備バッファライン(3, カーソルの位置_ｙ)

            Dim NewNumberForm As New 数値入力フォームver002
            NewNumberForm.Opener = Me
            FormNumber = 4
            NewNumberForm.FormNumber = FormNumber
            NewNumberForm.ＭＡＸ入力数字 = MaxNumber

            ' The dialog opens on field 3 of the current row, the stored phase-1 value.
            NewNumberForm.入力以前の数値 = 航空機整備バッファライン(3, カーソルの位置_ｙ)
            NewNumberForm.泊地無限フラッグ = 4
            If NewNumberForm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then


                ' Entering the same number as before changes no data.
                If 入力数字 <> 入力前 Then
                    If 入力前 > 入力数字 Then

                        ' Amount by which phase 1 was reduced; for example, going from 2 to 0
                        ' gives 2, which is added to field 1.
                        Dim 修正数 As Integer
                        修正数 = 入力前 - 入力数字
                        航空機整備バッファライン(1, カーソルの位置_ｙ) = 航空機整備バッファライン(1, カーソルの位置_ｙ) + 修正数
                        TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備バッファライン(1, カーソルの位置_ｙ), 0)
                    End If
                    航空機整備ライン整備1TextBox.BackColor = Color.Red
                    TextBoxバックカラー1 = Color.Red
                    航空機整備ライン整備1TextBox.Text = 入力数字
                    航空機整備バッファライン(3, カーソルの位置_ｙ) = 入力数字
                    ' Field 3 is written before this total is recalculated, so the total reflects
                    ' the new phase-1 value.
                    TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備ライン要整備機数合計計算(カーソルの位置_ｙ), 1)
                    航空機整備バッファライン(10, カーソルの位置_ｙ) = 1
                    選択フェイズBoxラインカラーbox(1) = 3
                    選択フェイズライン入力フラッグ = 0
                Else
                    ' 選択フェイズBoxラインカラーbox(1) set to 3 by an earlier change keeps the cell Red; only
                    ' state 2 returns it to White.
                    If 選択フェイズBoxラインカラーbox(1) = 2 Then
                        航空機整備ライン整備1TextBox.BackColor = Color.White
                    Else
                        航空機整備ライン整備1TextBox.BackColor = Color.Red
                    End If
                    選択フェイズライン入力フラッグ = 0
                End If
            Else
                If 選択フェイズBoxラインカラーbox(1) = 2 Then
                    航空機整備ライン整備1TextBox.BackColor = Color.White
                Else
                    航空機整備ライン整備1TextBox.BackColor = Color.Red
                End If
                選択フェイズライン入力フラッグ = 0
            End If
            NewNumberForm.Dispose()
        Else
            航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
        End If

    End Sub
    ''' <summary>
    ''' Edits phase 2 of the current row, held in 航空機整備バッファライン(4, row).
    ''' </summary>
    Private Sub 航空機整備ライン整備2TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備ライン整備2TextBox.MouseClick

        Dim MaxNumber As Integer
        Dim フェイズ番号 As Integer
        Dim 入力前 As Integer

        航空機整備メッセージTextBox.Text = ""
        フェイズ番号 = 2
        MaxNumber = 航空機整備ライン要整備機数ＭＡＸ入力数字計算(カーソルの位置_ｙ, フェイズ番号)
        ' When the computed maximum is 0 or less, nothing is edited and the full-line message is
        ' shown.
        If MaxNumber > 0 Then
            選択フェイズライン入力フラッグ = 1
            入力前 = 航空機整備バッファライン(4, カーソルの位置_ｙ)

            Dim NewNumberForm As New 数値入力フォームver002
            NewNumberForm.Opener = Me
            FormNumber = 4
            NewNumberForm.FormNumber = FormNumber
            NewNumberForm.ＭＡＸ入力数字 = MaxNumber

            NewNumberForm.入力以前の数値 = 航空機整備バッファライン(4, カーソルの位置_ｙ)
            NewNumberForm.泊地無限フラッグ = 4
            If NewNumberForm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then


                ' Any change marks field 10 of the row with 1 and sets phase state 2 to 3; no
                ' change leaves both as they were.
                If 入力数字 <> 入力前 Then
                    If 入力前 > 入力数字 Then

                        ' Reduction of phase 2; for example, going from 7 to 4 adds 3 to field 1
                        ' of the row.
                        Dim 修正数 As Integer
                        修正数 = 入力前 - 入力数字
                        航空機整備バッファライン(1, カーソルの位置_ｙ) = 航空機整備バッファライン(1, カーソルの位置_ｙ) + 修正数
                        TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備バッファライン(1, カーソルの位置_ｙ), 0)
                    End If
                    航空機整備ライン整備2TextBox.BackColor = Color.Red
                    TextBoxバックカラー1 = Color.Red
                    航空機整備ライン整備2TextBox.Text = 入力数字
                    航空機整備バッファライン(4, カーソルの位置_ｙ) = 入力数字
                    TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備ライン要整備機数合計計算(カーソルの位置_ｙ), 1)
                    航空機整備バッファライン(10, カーソルの位置_ｙ) = 1
                    選択フェイズBoxラインカラーbox(2) = 3
                    選択フェイズライン入力フラッグ = 0
                Else
                    ' The colour is restored from the phase state rather than the cell's current
                    ' colour.
                    If 選択フェイズBoxラインカラーbox(2) = 2 Then
                        航空機整備ライン整備2TextBox.BackColor = Color.White
                    Else
                        航空機整備ライン整備2TextBox.BackColor = Color.Red
                    End If
                    選択フェイズライン入力フラッグ = 0
                End If
            Else
                If 選択フェイズBoxラインカラーbox(2) = 2 Then
                    航空機整備ライン整備2TextBox.BackColor = Color.White
                Else
                    航空機整備ライン整備2TextBox.BackColor = Color.Red
                End If
                選択フェイズライン入力フラッグ = 0
            End If
            NewNumberForm.Dispose()
        Else
            航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
        End If

    End Sub
    ''' <summary>
    ''' Edits phase 3 of the current row, held in 航空機整備バッファライン(5, row).
    ''' </summary>
    Private Sub 航空機整備ライン整備3TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備ライン整備3TextBox.MouseClick

        Dim MaxNumber As Integer
        Dim フェイズ番号 As Integer
        Dim 入力前 As Integer

        航空機整備メッセージTextBox.Text = ""
        フェイズ番号 = 3
        MaxNumber = 航空機整備ライン要整備機数ＭＡＸ入力数字計算(カーソルの位置_ｙ, フェイズ番号)
        ' The dialog limit is the MaxNumber computed just above, so a value above it is never
        ' passed to the dialog.
        If MaxNumber > 0 Then
            選択フェイズライン入力フラッグ = 1
            入力前 = 航空機整備バッファライン(5, カーソルの位置_ｙ)

            Dim NewNumberForm As New 数値入力フォームver002
            NewNumberForm.Opener = Me
            FormNumber = 4
            NewNumberForm.FormNumber = FormNumber
            NewNumberForm.ＭＡＸ入力数字 = MaxNumber

            NewNumberForm.入力以前の数値 = 航空機整備バッファライン(5, カーソルの位置_ｙ)
            NewNumberForm.泊地無限フラッグ = 4
            If NewNumberForm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then


                If 入力数字 <> 入力前 Then
                    If 入力前 > 入力数字 Then

                        ' Reduction of phase 3; for example, going from 6 to 1 adds 5 to field 1.
                        Dim 修正数 As Integer
                        修正数 = 入力前 - 入力数字
                        航空機整備バッファライン(1, カーソルの位置_ｙ) = 航空機整備バッファライン(1, カーソルの位置_ｙ) + 修正数
                        TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備バッファライン(1, カーソルの位置_ｙ), 0)
                    End If
                    航空機整備ライン整備3TextBox.BackColor = Color.Red
                    TextBoxバックカラー1 = Color.Red
                    航空機整備ライン整備3TextBox.Text = 入力数字
                    航空機整備バッファライン(5, カーソルの位置_ｙ) = 入力数字
                    ' Shows the recalculated total for the row after phase 3 has been stored in
                    ' field 5.
                    TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備ライン要整備機数合計計算(カーソルの位置_ｙ), 1)
                    航空機整備バッファライン(10, カーソルの位置_ｙ) = 1
                    選択フェイズBoxラインカラーbox(3) = 3
                    選択フェイズライン入力フラッグ = 0
                Else
                    If 選択フェイズBoxラインカラーbox(3) = 2 Then
                        航空機整備ライン整備3TextBox.BackColor = Color.White
                    Else
                        航空機整備ライン整備3TextBox.BackColor = Color.Red
                    End If
                    選択フェイズライン入力フラッグ = 0
                End If
            Else
                ' A cancel leaves field 5, field 1 and field 10 untouched; only the cell colour
                ' and the input flag are reset.
                If 選択フェイズBoxラインカラーbox(3) = 2 Then
                    航空機整備ライン整備3TextBox.BackColor = Color.White
                Else
                    航空機整備ライン整備3TextBox.BackColor = Color.Red
                End If
                選択フェイズライン入力フラッグ = 0
            End If
            NewNumberForm.Dispose()
        Else
            航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
        End If

    End Sub
    ''' <summary>
    ''' Edits phase 4 of the current row, held in 航空機整備バッファライン(6, row).
    ''' </summary>
    Private Sub 航空機整備ライン整備4TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備ライン整備4TextBox.MouseClick

        Dim MaxNumber As Integer
        Dim フェイズ番号 As Integer
        Dim 入力前 As Integer

        航空機整備メッセージTextBox.Text = ""
        フェイズ番号 = 4
        ' Phase index 4 selects which phase the limit is computed for.
        MaxNumber = 航空機整備ライン要整備機数ＭＡＸ入力数字計算(カーソルの位置_ｙ, フェイズ番号)
        If MaxNumber > 0 Then
            選択フェイズライン入力フラッグ = 1
            入力前 = 航空機整備バッファライン(6, カーソルの位置_ｙ)

            Dim NewNumberForm As New 数値入力フォームver002
            NewNumberForm.Opener = Me
            FormNumber = 4
            NewNumberForm.FormNumber = FormNumber
            NewNumberForm.ＭＡＸ入力数字 = MaxNumber

            NewNumberForm.入力以前の数値 = 航空機整備バッファライン(6, カーソルの位置_ｙ)
            NewNumberForm.泊地無限フラッグ = 4
            If NewNumberForm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then


                If 入力数字 <> 入力前 Then
                    If 入力前 > 入力数字 Then

                        ' Reduction of phase 4; for example, going from 3 to 2 adds 1 to field 1,
                        ' while going from 2 to 3 adds nothing.
                        Dim 修正数 As Integer
                        修正数 = 入力前 - 入力数字
                        航空機整備バッファライン(1, カーソルの位置_ｙ) = 航空機整備バッファライン(1, カーソルの位置_ｙ) + 修正数
                        TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備バッファライン(1, カーソルの位置_ｙ), 0)
                    End If
                    航空機整備ライン整備4TextBox.BackColor = Color.Red
                    TextBoxバックカラー1 = Color.Red
                    航空機整備ライン整備4TextBox.Text = 入力数字
                    航空機整備バッファライン(6, カーソルの位置_ｙ) = 入力数字
                    TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備ライン要整備機数合計計算(カーソルの位置_ｙ), 1)
                    航空機整備バッファライン(10, カーソルの位置_ｙ) = 1
                    選択フェイズBoxラインカラーbox(4) = 3
                    選択フェイズライン入力フラッグ = 0
                Else
                    ' Phase state 2 means White, and any other state means Red.
                    If 選択フェイズBoxラインカラーbox(4) = 2 Then
                        航空機整備ライン整備4TextBox.BackColor = Color.White
                    Else
                        航空機整備ライン整備4TextBox.BackColor = Color.Red
                    End If
                    選択フェイズライン入力フラッグ = 0
                End If
            Else
                If 選択フェイズBoxラインカラーbox(4) = 2 Then
                    航空機整備ライン整備4TextBox.BackColor = Color.White
                Else
                    航空機整備ライン整備4TextBox.BackColor = Color.Red
                End If
                選択フェイズライン入力フラッグ = 0
            End If
            NewNumberForm.Dispose()
        Else
            航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
        End If

    End Sub
    ''' <summary>
    ''' Edits phase 5, the last phase, held in 航空機整備バッファライン(7, row).
    ''' </summary>
    Private Sub 航空機整備ライン整備5TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備ライン整備5TextBox.MouseClick

        Dim MaxNumber As Integer
        Dim フェイズ番号 As Integer
        Dim 入力前 As Integer

        航空機整備メッセージTextBox.Text = ""
        フェイズ番号 = 5
        ' Phase index 5 is passed with the current row to get this phase's limit.
        MaxNumber = 航空機整備ライン要整備機数ＭＡＸ入力数字計算(カーソルの位置_ｙ, フェイズ番号)
        If MaxNumber > 0 Then
            選択フェイズライン入力フラッグ = 1
            入力前 = 航空機整備バッファライン(7, カーソルの位置_ｙ)

            Dim NewNumberForm As New 数値入力フォームver002
            NewNumberForm.Opener = Me
            FormNumber = 4
            NewNumberForm.FormNumber = FormNumber
            NewNumberForm.ＭＡＸ入力数字 = MaxNumber

            NewNumberForm.入力以前の数値 = 航空機整備バッファライン(7, カーソルの位置_ｙ)
            NewNumberForm.泊地無限フラッグ = 4
            If NewNumberForm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then


                If 入力数字 <> 入力前 Then
                    If 入力前 > 入力数字 Then

                        ' Reduction of phase 5; for example, going from 4 to 0 adds 4 to field 1.
                        Dim 修正数 As Integer
                        修正数 = 入力前 - 入力数字
                        航空機整備バッファライン(1, カーソルの位置_ｙ) = 航空機整備バッファライン(1, カーソルの位置_ｙ) + 修正数
                        TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備バッファライン(1, カーソルの位置_ｙ), 0)
                    End If
                    航空機整備ライン整備5TextBox.BackColor = Color.Red
                    TextBoxバックカラー1 = Color.Red
                    航空機整備ライン整備5TextBox.Text = 入力数字
                    航空機整備バッファライン(7, カーソルの位置_ｙ) = 入力数字
                    ' Refreshes the total after field 7 holds the new phase-5 value.
                    TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備ライン要整備機数合計計算(カーソルの位置_ｙ), 1)
                    航空機整備バッファライン(10, カーソルの位置_ｙ) = 1
                    選択フェイズBoxラインカラーbox(5) = 3
                    選択フェイズライン入力フラッグ = 0
                Else
                    If 選択フェイズBoxラインカラーbox(5) = 2 Then
                        航空機整備ライン整備5TextBox.BackColor = Color.White
                    Else
                        航空機整備ライン整備5TextBox.BackColor = Color.Red
                    End If
                    選択フェイズライン入力フラッグ = 0
                End If
            Else
                ' On cancel, the state-2 check decides between White and Red, as for the other
                ' phases.
                If 選択フェイズBoxラインカラーbox(5) = 2 Then
                    航空機整備ライン整備5TextBox.BackColor = Color.White
                Else
                    航空機整備ライン整備5TextBox.BackColor = Color.Red
                End If
                選択フェイズライン入力フラッグ = 0
            End If
            ' The dialog is disposed on every path that created it, whether it returned OK or not.
            NewNumberForm.Dispose()
        Else
            航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
        End If

    End Sub
End Class
