' Edits the aircraft maintenance lines of one base. 航空機整備バッファライン holds 16 lines (columns 0 to 15).
' In each line, row 0 is an aircraft ID where 255 marks an empty line, row 1 is a ready count,
' rows 2 to 7 and 9 are cleared together when maintenance is completed or discarded, and row 10 is
' a changed flag. Placing, recounting and discarding aircraft go through modal dialogs; before
' each dialog the line's values and colour codes are kept in the 仮保存 fields so that a cancel can
' put them back. Accepted edits set row 10 to 1, and most outcomes reset the cursor and
' 選択航空機ライン入力フラッグ to 0. The decide button commits: it runs 並べ替え, copies rows 0 to 7 into 航空機整備ライン
' and writes them to the data from 根拠地インデックス + 46.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form
#Region "航空機整備フェイズ"
    ''' <summary>
    ''' Lets the user retype the ready count (row 1) of the occupied line under the cursor through
    ''' 数値入力フォームver002, with a cap computed for that line. An accepted value stores colour code 3
    ''' for the line and raises 根拠地航空機整備表示数値変更フラッグ; a cancel puts back the saved count and colours.
    ''' </summary>
    Private Sub 稼動機数数値入力()

        ' Row 0 equal to 255 is an empty line, so there is nothing to count and only a message is
        ' shown.
        If 航空機整備バッファライン(0, カーソルの位置_ｙ) <> 255 Then
            仮保存航空機ラインカラー = 選択TextBoxラインカラーbox(0, カーソルの位置_ｙ)
            仮保存稼動機数ラインカラー = 選択TextBoxラインカラーbox(1, カーソルの位置_ｙ)
            仮保存要整備機数ラインカラー = 選択TextBoxラインカラーbox(2, カーソルの位置_ｙ)

            仮保存稼動機数 = 航空機整備バッファライン(1, カーソルの位置_ｙ)
            ' Shows the current count in the first numeric column (third argument 0) before the
            ' dialog opens.
            TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備バッファライン(1, カーソルの位置_ｙ), 0)
            Dim ＭＡＸ数字 As Integer
            ' 6 is the ready count's own slot, so it is left out of the computed cap.
            Dim 自身のライン As Integer = 6

            ＭＡＸ数字 = 航空機整備ライン要整備機数ＭＡＸ入力数字計算(カーソルの位置_ｙ, 自身のライン)
            ' When the computed cap is zero or below, no dialog opens and no message is given; the
            ' line keeps its values and colours.
            If ＭＡＸ数字 > 0 Then
                ' The dialog is created per call and disposed after either outcome.
                Dim 入力フォーム As New 数値入力フォームver002
                入力フォーム.Opener = Me
                ' FormNumber is set to 4 both on this form and on the dialog before it is shown.
                FormNumber = 4 '数値入力フォームver002
                入力フォーム.FormNumber = FormNumber
                入力フォーム.ＭＡＸ入力数字 = ＭＡＸ数字
                入力フォーム.入力以前の数値 = 航空機整備バッファライン(1, カーソルの位置_ｙ)
                入力フォーム.泊地無限フラッグ = 251
                ' On OK the new value is read from the shared 入力数字 field, and 航空機整備受付拒否 is called
                ' before the line is updated.
                If 入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    航空機整備受付拒否()
                    TextBox１ライン数値表示(カーソルの位置_ｙ, 入力数字, 0)
                    航空機整備バッファライン(1, カーソルの位置_ｙ) = 入力数字
                    選択TextBoxラインカラーbox(0, カーソルの位置_ｙ) = 3
                    選択TextBoxラインカラーbox(1, カーソルの位置_ｙ) = 3
                    選択TextBoxラインカラーbox(2, カーソルの位置_ｙ) = 3
                    ' Each box's code in 選択TextBoxラインカラーbox is stored and then painted with the
                    ' same value, which keeps the stored and shown colours in step.
                    TextBox１ラインバックカラー表示(0, カーソルの位置_ｙ, 3)
                    TextBox１ラインバックカラー表示(1, カーソルの位置_ｙ, 3)
                    TextBox１ラインバックカラー表示(2, カーソルの位置_ｙ, 3)
                    航空機整備バッファライン(10, カーソルの位置_ｙ) = 1
                    カーソルの位置_ｘ = 0
                    カーソルの位置_ｙ = 0
                    選択航空機ライン入力フラッグ = 0

                    根拠地航空機整備表示数値変更フラッグ = 1

                Else
                    選択TextBoxラインカラーbox(0, カーソルの位置_ｙ) = 仮保存航空機ラインカラー
                    航空機整備バッファライン(1, カーソルの位置_ｙ) = 仮保存稼動機数
                    選択TextBoxラインカラーbox(1, カーソルの位置_ｙ) = 仮保存稼動機数ラインカラー
                    選択TextBoxラインカラーbox(2, カーソルの位置_ｙ) = 仮保存要整備機数ラインカラー
                    ' Cancel path: the saved count and colours are written back and repainted, and
                    ' row 10 is set to 0.
                    TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備バッファライン(1, カーソルの位置_ｙ), 0)
                    TextBox１ラインバックカラー表示(0, カーソルの位置_ｙ, 仮保存航空機ラインカラー)
                    TextBox１ラインバックカラー表示(1, カーソルの位置_ｙ, 仮保存稼動機数ラインカラー)
                    TextBox１ラインバックカラー表示(2, カーソルの位置_ｙ, 仮保存要整備機数ラインカラー)
                    航空機整備バッファライン(10, カーソルの位置_ｙ) = 0
                    カーソルの位置_ｘ = 0
                    カーソルの位置_ｙ = 0
                    選択航空機ライン入力フラッグ = 0

                End If
                入力フォーム.Dispose()

            End If
        Else
            航空機整備メッセージTextBox.Text = "未稼動ライン"

        End If
    End Sub
    ''' <summary>
    ''' Opens the maintenance-line editor for the occupied line under the cursor. The whole line
    ''' (rows 0 to 10) is snapshotted first so that 航空機整備キャンセルButton_Click can restore it. Then
    ''' other input is locked, the group box is tinted LightSkyBlue and titled with the 1-based line
    ''' number, and the stored values are redrawn. Example: cursor y 2 gives the title "整備ライン 3",
    ''' because &amp; binds after +.
    ''' </summary>
    Private Sub 航空機整備要整備機処理()
        If 航空機整備バッファライン(0, カーソルの位置_ｙ) <> 255 Then
            仮保存整備ラインデータ(カーソルの位置_ｙ)
            仮保存航空機ラインカラー = 選択TextBoxラインカラーbox(0, カーソルの位置_ｙ)
            仮保存稼動機数ラインカラー = 選択TextBoxラインカラーbox(1, カーソルの位置_ｙ)
            仮保存要整備機数ラインカラー = 選択TextBoxラインカラーbox(2, カーソルの位置_ｙ)

            整備ライン以外入力不可()
            航空機整備ラインGroupBox.BackColor = Color.LightSkyBlue
            航空機整備ラインGroupBox.Text = "整備ライン " & カーソルの位置_ｙ + 1
            航空機各整備ラインバックカラー表示(0)
            選択フェイズBoxラインカラー初期化()
            選択フェイズライン入力フラッグ = 0
            '数値の再表示（旧データ）
            航空機各整備ライン数値表示()

        Else
            航空機整備メッセージTextBox.Text = "未稼働ライン"

        End If
    End Sub
    ''' <summary>
    ''' Copies one buffer line into 仮保存整備ライン. The loop body runs for カウンター 0 through 10, so it
    ''' copies eleven values and needs at least 11 slots. The parameter shadows the form's cursor
    ''' field, so the line copied is the one passed in.
    ''' </summary>
    Private Sub 仮保存整備ラインデータ(ByVal カーソルの位置_ｙ As Integer)

        Dim カウンター As Integer = 0
        Do
            仮保存整備ライン(カウンター) = 航空機整備バッファライン(カウンター, カーソルの位置_ｙ)
            カウンター = カウンター + 1
        Loop Until カウンター > 10
    End Sub
    ''' <summary>
    ''' Reverse of 仮保存整備ラインデータ: writes the eleven saved values back into rows 0 to 10 of the given
    ''' line.
    ''' </summary>
    Private Sub 仮保存整備ラインデータリバース(ByVal カーソルの位置_ｙ As Integer)
        Dim カウンター As Integer = 0
        Do
            航空機整備バッファライン(カウンター, カーソルの位置_ｙ) = 仮保存整備ライン(カウンター)
            カウンター = カウンター + 1
        Loop Until カウンター > 10

    End Sub
    ''' <summary>
    ''' Places the aircraft chosen in 航空機整備航空機名ComboBox onto the selected line. The aircraft's ID is
    ''' row 2 of 航空機名インデックスバッファ at the combo's index. An empty line also asks for a ready count; an
    ''' occupied line only has its ID swapped and keeps its counts.
    ''' </summary>
    Private Sub 航空機整備セットButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備配置Button.Click
        航空機整備メッセージTextBox.Text = ""
        ' The checks run in order (base, then aircraft, then line), and each failure only writes
        ' its own message.
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 航空機整備航空機名ComboBox.SelectedIndex <> -1 Then
                ' A non-zero 選択航空機ライン入力フラッグ means a line has been chosen; each outcome below
                ' resets it to 0.
                If 選択航空機ライン入力フラッグ <> 0 Then
                    Dim 航空機名 As String

                    航空機整備航空機名インデックスナンバー表示 = 航空機整備航空機名ComboBox.SelectedIndex
                    Dim カウンター As Integer = 0
                    Dim フラッグ As Integer = 0
                    Do
                        If 航空機整備バッファライン(0, カウンター) <> 255 AndAlso 航空機整備バッファライン(0, カウンター) = 航空機名インデックスバッファ(2, 航空機整備航空機名インデックスナンバー表示) Then
                            フラッグ = 1
                            Exit Do
                        End If
                        カウンター = カウンター + 1
                    Loop Until カウンター > 15

                    If フラッグ = 0 Then
                        ' Empty target line: the ID is written before the dialog opens, so a
                        ' cancel restores 仮保存航空機ＩＤ, which in this branch is 255.
                        If 航空機整備バッファライン(0, カーソルの位置_ｙ) = 255 Then
                            仮保存航空機ＩＤ = 航空機整備バッファライン(0, カーソルの位置_ｙ)
                            航空機名 = 航空機整備航空機名取得(航空機名インデックスバッファ(2, 航空機整備航空機名インデックスナンバー表示)) '表示バッファから航空機名を取得する
                            航空機名TextBox１ライン表示(カーソルの位置_ｙ, 航空機名)
                            航空機整備バッファライン(0, カーソルの位置_ｙ) = 航空機名インデックスバッファ(2, 航空機整備航空機名インデックスナンバー表示)
                            航空機整備バッファライン(10, カーソルの位置_ｙ) = 1
                            仮保存航空機ラインカラー = 選択TextBoxラインカラーbox(0, カーソルの位置_ｙ)
                            仮保存稼動機数ラインカラー = 選択TextBoxラインカラーbox(1, カーソルの位置_ｙ)
                            仮保存要整備機数ラインカラー = 選択TextBoxラインカラーbox(2, カーソルの位置_ｙ)
                            ' All three boxes are painted with code 3 now, while the dialog is
                            ' still to come; the OK branch then only updates the stored codes.
                            TextBox１ラインバックカラー表示(0, カーソルの位置_ｙ, 3)
                            選択TextBoxラインカラーbox(0, カーソルの位置_ｙ) = 3
                            仮保存稼動機数 = 航空機整備バッファライン(1, カーソルの位置_ｙ)
                            TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備バッファライン(1, カーソルの位置_ｙ), 0)
                            TextBox１ラインバックカラー表示(1, カーソルの位置_ｙ, 3)
                            仮保存要整備機数 = 航空機整備バッファライン(9, カーソルの位置_ｙ)
                            ' Row 9 is shown in the second numeric column (argument 1).
                            TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備バッファライン(9, カーソルの位置_ｙ), 1)
                            TextBox１ラインバックカラー表示(2, カーソルの位置_ｙ, 3)
                            ' The cap for a newly placed aircraft comes from 航空機整備ライン航空機数ＭＡＸ入力数,
                            ' whereas 稼動機数数値入力 computes its cap per line.
                            Dim ＭＡＸ数字 As Integer = 航空機整備ライン航空機数ＭＡＸ入力数
                            Dim 入力フォーム As New 数値入力フォームver002
                            入力フォーム.Opener = Me
                            FormNumber = 4 '数値入力フォームver002
                            入力フォーム.FormNumber = FormNumber
                            入力フォーム.ＭＡＸ入力数字 = ＭＡＸ数字
                            入力フォーム.入力以前の数値 = 航空機整備バッファライン(1, カーソルの位置_ｙ)
                            入力フォーム.泊地無限フラッグ = 251
                            ' On OK the count is stored, row 10 is set and 根拠地航空機整備表示数値変更フラッグ is
                            ' raised.
                            If 入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                                航空機整備受付拒否()
                                TextBox１ライン数値表示(カーソルの位置_ｙ, 入力数字, 0)
                                航空機整備バッファライン(1, カーソルの位置_ｙ) = 入力数字
                                選択TextBoxラインカラーbox(0, カーソルの位置_ｙ) = 3
                                選択TextBoxラインカラーbox(1, カーソルの位置_ｙ) = 3
                                選択TextBoxラインカラーbox(2, カーソルの位置_ｙ) = 3
                                航空機整備バッファライン(10, カーソルの位置_ｙ) = 1
                                カーソルの位置_ｘ = 0
                                カーソルの位置_ｙ = 0
                                選択航空機ライン入力フラッグ = 0

                                根拠地航空機整備表示数値変更フラッグ = 1

                            Else
                                航空機整備バッファライン(0, カーソルの位置_ｙ) = 仮保存航空機ＩＤ
                                選択TextBoxラインカラーbox(0, カーソルの位置_ｙ) = 仮保存航空機ラインカラー
                                航空機整備バッファライン(1, カーソルの位置_ｙ) = 仮保存稼動機数
                                選択TextBoxラインカラーbox(1, カーソルの位置_ｙ) = 仮保存稼動機数ラインカラー
                                航空機整備バッファライン(9, カーソルの位置_ｙ) = 仮保存要整備機数
                                選択TextBoxラインカラーbox(2, カーソルの位置_ｙ) = 仮保存要整備機数ラインカラー
                                航空機名 = "" 'バッファがなしなので
                                '画面表示戻し
                                航空機名TextBox１ライン表示(カーソルの位置_ｙ, 航空機名)
                                稼動機数TextBox１ライン数値クリア(カーソルの位置_ｙ)
                                要整備機数TextBox１ライン数値クリア(カーソルの位置_ｙ)
                                ' Repaints with the colours saved before the edit; with the ID
                                ' back at 255 and the name and number boxes cleared, the line
                                ' looks as it did before the click.
                                TextBox１ラインバックカラー表示(0, カーソルの位置_ｙ, 仮保存航空機ラインカラー)
                                TextBox１ラインバックカラー表示(1, カーソルの位置_ｙ, 仮保存稼動機数ラインカラー)
                                TextBox１ラインバックカラー表示(2, カーソルの位置_ｙ, 仮保存要整備機数ラインカラー)
                                航空機整備バッファライン(10, カーソルの位置_ｙ) = 0
                                カーソルの位置_ｘ = 0
                                カーソルの位置_ｙ = 0
                                選択航空機ライン入力フラッグ = 0
                            End If
                            入力フォーム.Dispose()

                        Else
                            航空機整備受付拒否() '航空機でないのでメニューコマンド不可

                            航空機名 = 航空機整備航空機名取得(航空機名インデックスバッファ(2, 航空機整備航空機名インデックスナンバー表示)) '表示バッファから航空機名を取得する
                            航空機名TextBox１ライン表示(カーソルの位置_ｙ, 航空機名)
                            航空機整備バッファライン(0, カーソルの位置_ｙ) = 航空機名インデックスバッファ(2, 航空機整備航空機名インデックスナンバー表示)
                            ' Occupied target: the ID is replaced without a dialog, and rows 1 and
                            ' 9 keep their values and are redrawn. This branch leaves
                            ' 根拠地航空機整備表示数値変更フラッグ as it was.
                            TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備バッファライン(1, カーソルの位置_ｙ), 0)
                            TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備バッファライン(9, カーソルの位置_ｙ), 1)
                            TextBox１ラインバックカラー表示(0, カーソルの位置_ｙ, 3)
                            TextBox１ラインバックカラー表示(1, カーソルの位置_ｙ, 3)
                            TextBox１ラインバックカラー表示(2, カーソルの位置_ｙ, 3)
                            選択TextBoxラインカラーbox(0, カーソルの位置_ｙ) = 3
                            選択TextBoxラインカラーbox(1, カーソルの位置_ｙ) = 3
                            選択TextBoxラインカラーbox(2, カーソルの位置_ｙ) = 3
                            航空機整備バッファライン(10, カーソルの位置_ｙ) = 1
                            カーソルの位置_ｘ = 0
                            カーソルの位置_ｙ = 0
                            選択航空機ライン入力フラッグ = 0
                        End If
                    Else
                        航空機名 = 航空機整備航空機名取得(航空機名インデックスバッファ(2, 航空機整備航空機名インデックスナンバー表示)) '表示バッファから航空機名を取得する
                        航空機整備メッセージTextBox.Text = "同じ航空機がライン上にあります（　" & 航空機名 & "　）"
                    End If
                Else
                    航空機整備メッセージTextBox.Text = "ラインを選んでいません"
                End If
            Else
                航空機整備メッセージTextBox.Text = "航空機を選んでいません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub
    ''' <summary>
    ''' Discards the whole aircraft line under the cursor after confirmation in 整備航空機廃棄フォームver002,
    ''' opened with 番号 0 and the 1-based line number. OK empties the line; Cancel restores only the
    ''' saved colours.
    ''' </summary>
    Private Sub 航空機整備リセットButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備廃棄Button.Click
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ <> 0 Then
                ' Only an occupied line can be discarded.
                If 航空機整備バッファライン(0, カーソルの位置_ｙ) <> 255 Then
                    仮保存航空機ＩＤ = 航空機整備バッファライン(0, カーソルの位置_ｙ)
                    仮保存航空機ラインカラー = 選択TextBoxラインカラーbox(0, カーソルの位置_ｙ)
                    仮保存稼動機数ラインカラー = 選択TextBoxラインカラーbox(1, カーソルの位置_ｙ)
                    仮保存要整備機数ラインカラー = 選択TextBoxラインカラーbox(2, カーソルの位置_ｙ)
                    仮保存稼動機数 = 航空機整備バッファライン(1, カーソルの位置_ｙ)
                    仮保存要整備機数 = 航空機整備バッファライン(9, カーソルの位置_ｙ)
                    ' The boxes get code 5 and the label code 3 only while the dialog is open;
                    ' both outcomes repaint them afterwards.
                    TextBox１ラインバックカラー表示(0, カーソルの位置_ｙ, 5)
                    TextBox１ラインバックカラー表示(1, カーソルの位置_ｙ, 5)
                    TextBox１ラインバックカラー表示(2, カーソルの位置_ｙ, 5)
                    ラベルラインバックカラー表示(カーソルの位置_ｙ, 3)
                    Dim 廃棄フォーム As New 整備航空機廃棄フォームver002
                    廃棄フォーム.Opener = Me
                    FormNumber = 4 '整備航空機廃棄フォームver002
                    廃棄フォーム.FormNumber = FormNumber '整備航空機廃棄フォームver002
                    廃棄フォーム.航空機整備ライン = カーソルの位置_ｙ + 1
                    廃棄フォーム.番号 = 0

                    ' OK: row 0 becomes 255, rows 1 to 7 and 9 become 0, and row 10 is set to 1 so
                    ' that the emptied line counts as changed.
                    If 廃棄フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                        航空機整備受付拒否()
                        航空機整備バッファライン(0, カーソルの位置_ｙ) = 255
                        航空機整備バッファライン(1, カーソルの位置_ｙ) = 0
                        航空機整備バッファライン(9, カーソルの位置_ｙ) = 0
                        ' The loop body runs for カウンター 2 through 7, six rows.
                        Dim カウンター As Integer = 2
                        Do
                            航空機整備バッファライン(カウンター, カーソルの位置_ｙ) = 0
                            カウンター = カウンター + 1
                        Loop Until カウンター > 7
                        Dim 航空機名 As String
                        航空機名 = ""
                        航空機名TextBox１ライン表示(カーソルの位置_ｙ, 航空機名)
                        稼動機数TextBox１ライン数値クリア(カーソルの位置_ｙ)
                        要整備機数TextBox１ライン数値クリア(カーソルの位置_ｙ)
                        ' Colour code 1 is painted on the emptied line, which is the same code the
                        ' Cancel path gives the label.
                        TextBox１ラインバックカラー表示(0, カーソルの位置_ｙ, 1)
                        TextBox１ラインバックカラー表示(1, カーソルの位置_ｙ, 1)
                        TextBox１ラインバックカラー表示(2, カーソルの位置_ｙ, 1)
                        選択TextBoxラインカラーbox(0, カーソルの位置_ｙ) = 1
                        選択TextBoxラインカラーbox(1, カーソルの位置_ｙ) = 1
                        選択TextBoxラインカラーbox(2, カーソルの位置_ｙ) = 1
                        ラベルラインバックカラー表示(カーソルの位置_ｙ, 1)
                        航空機整備バッファライン(10, カーソルの位置_ｙ) = 1
                        'カーソルとフラッグの再設定
                        カーソルの位置_ｘ = 0
                        カーソルの位置_ｙ = 0
                        選択航空機ライン入力フラッグ = 0

                        根拠地航空機整備表示数値変更フラッグ = 1

                    Else
                        選択TextBoxラインカラーbox(0, カーソルの位置_ｙ) = 仮保存航空機ラインカラー
                        選択TextBoxラインカラーbox(1, カーソルの位置_ｙ) = 仮保存稼動機数ラインカラー
                        選択TextBoxラインカラーbox(2, カーソルの位置_ｙ) = 仮保存要整備機数ラインカラー

                        ' Data was not touched before the dialog, so Cancel only restores colours
                        ' and the label and sets row 10 to 0.
                        TextBox１ラインバックカラー表示(0, カーソルの位置_ｙ, 仮保存航空機ラインカラー)
                        TextBox１ラインバックカラー表示(1, カーソルの位置_ｙ, 仮保存稼動機数ラインカラー)
                        TextBox１ラインバックカラー表示(2, カーソルの位置_ｙ, 仮保存要整備機数ラインカラー)
                        ラベルラインバックカラー表示(カーソルの位置_ｙ, 1)
                        航空機整備バッファライン(10, カーソルの位置_ｙ) = 0
                        カーソルの位置_ｘ = 0
                        カーソルの位置_ｙ = 0
                        選択航空機ライン入力フラッグ = 0
                    End If
                    廃棄フォーム.Dispose()

                Else
                    航空機整備メッセージTextBox.Text = "未稼働ラインです"
                End If
            Else
                航空機整備メッセージTextBox.Text = "ラインを選んでいません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' Completes maintenance on the line under the cursor, with no dialog. The total from
    ''' 航空機整備ライン要整備機数合計計算 is added to the ready count in row 1, then rows 2 to 7 and 9 are zeroed.
    ''' Example: a ready count of 10 and a total of 4 give a ready count of 14 and a second column
    ''' of 0.
    ''' </summary>
    Private Sub 整備ラインセットButton_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 整備ライン整備完了Button.MouseClick
        航空機整備メッセージTextBox.Text = ""
        ' Acts only when the total is above zero. The total is computed twice, and nothing between
        ' the two calls changes the buffer.
        If 航空機整備ライン要整備機数合計計算(カーソルの位置_ｙ) > 0 Then
            航空機各整備ラインバックカラー表示(2)
            Dim 要整備機数 As Integer
            要整備機数 = 航空機整備ライン要整備機数合計計算(カーソルの位置_ｙ)
            航空機整備バッファライン(1, カーソルの位置_ｙ) = 航空機整備バッファライン(1, カーソルの位置_ｙ) + 要整備機数
            ' The new ready count is shown before rows 2 to 7 are cleared and 航空機各整備ライン数値表示
            ' refreshes the editor.
            TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備バッファライン(1, カーソルの位置_ｙ), 0)
            航空機整備バッファライン(2, カーソルの位置_ｙ) = 0
            航空機整備バッファライン(3, カーソルの位置_ｙ) = 0
            航空機整備バッファライン(4, カーソルの位置_ｙ) = 0
            航空機整備バッファライン(5, カーソルの位置_ｙ) = 0
            航空機整備バッファライン(6, カーソルの位置_ｙ) = 0
            航空機整備バッファライン(7, カーソルの位置_ｙ) = 0
            航空機整備バッファライン(9, カーソルの位置_ｙ) = 0
            航空機各整備ライン数値表示()

            ' The second numeric column is shown as 0 to match the cleared row 9.
            TextBox１ライン数値表示(カーソルの位置_ｙ, 0, 1)
            選択TextBoxラインカラーbox(0, カーソルの位置_ｙ) = 3
            選択TextBoxラインカラーbox(1, カーソルの位置_ｙ) = 3
            選択TextBoxラインカラーbox(2, カーソルの位置_ｙ) = 3
            TextBox１ラインバックカラー表示(0, カーソルの位置_ｙ, 3)
            TextBox１ラインバックカラー表示(1, カーソルの位置_ｙ, 3)
            TextBox１ラインバックカラー表示(2, カーソルの位置_ｙ, 3)
            航空機整備バッファライン(10, カーソルの位置_ｙ) = 1
        Else
            航空機整備メッセージTextBox.Text = "要整備航空機はありません"
        End If
    End Sub
    ''' <summary>
    ''' Discards the aircraft awaiting maintenance on the line. 整備航空機廃棄フォームver002 opens with 番号 1.
    ''' On OK, rows 2 to 7 and 9 are zeroed, but unlike 整備ラインセットButton_MouseClick the total is not
    ''' added to row 1. Cancel leaves everything unchanged.
    ''' </summary>
    Private Sub 整備ラインリセットButton_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 整備ライン廃棄Button.MouseClick
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備ライン要整備機数合計計算(カーソルの位置_ｙ) > 0 Then
            Dim 廃棄フォーム As New 整備航空機廃棄フォームver002
            廃棄フォーム.Opener = Me
            FormNumber = 4 '整備航空機廃棄フォームver002
            廃棄フォーム.FormNumber = FormNumber
            廃棄フォーム.航空機整備ライン = カーソルの位置_ｙ + 1
            廃棄フォーム.番号 = 1
            If 廃棄フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                航空機各整備ラインバックカラー表示(2)
                航空機整備バッファライン(2, カーソルの位置_ｙ) = 0
                航空機整備バッファライン(3, カーソルの位置_ｙ) = 0
                航空機整備バッファライン(4, カーソルの位置_ｙ) = 0
                航空機整備バッファライン(5, カーソルの位置_ｙ) = 0
                航空機整備バッファライン(6, カーソルの位置_ｙ) = 0
                航空機整備バッファライン(7, カーソルの位置_ｙ) = 0
                航空機整備バッファライン(9, カーソルの位置_ｙ) = 0
                航空機各整備ライン数値表示()
                ' The same display and colour updates as the completion path, so the two outcomes
                ' look alike on screen.
                TextBox１ライン数値表示(カーソルの位置_ｙ, 0, 1)
                選択TextBoxラインカラーbox(0, カーソルの位置_ｙ) = 3
                選択TextBoxラインカラーbox(1, カーソルの位置_ｙ) = 3
                選択TextBoxラインカラーbox(2, カーソルの位置_ｙ) = 3
                TextBox１ラインバックカラー表示(0, カーソルの位置_ｙ, 3)
                TextBox１ラインバックカラー表示(1, カーソルの位置_ｙ, 3)
                TextBox１ラインバックカラー表示(2, カーソルの位置_ｙ, 3)
                航空機整備バッファライン(10, カーソルの位置_ｙ) = 1
            Else
            End If
            廃棄フォーム.Dispose()
        Else
            航空機整備メッセージTextBox.Text = "破棄する航空機はありません"
        End If


    End Sub
    ''' <summary>
    ''' Cancels the current step. In maintenance-line mode it closes the editor and restores the
    ''' snapshot taken by 航空機整備要整備機処理. Otherwise it redraws with 航空機整備稼動航空機表示, unlocks the base
    ''' combo and clears 根拠地航空機整備表示数値変更フラッグ.
    ''' </summary>
    Private Sub 航空機整備キャンセルButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備キャンセルButton.Click
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' The snapshot is restored onto the current cursor row, and row 1 is then taken from
            ' the committed 航空機整備ライン rather than from the snapshot.
            If 航空機整備ラインモードフラッグ = 1 Then
                '整備ラインを元に戻して、整備航空機表示へ
                整備ライン入力不可()
                航空機各整備ライン数値表示クリア()
                航空機整備ラインGroupBox.BackColor = フォームバックカラー
                航空機整備ラインGroupBox.Text = "整備ライン "
                航空機各整備ラインバックカラー表示(1)
                '仮保存データもどし
                仮保存整備ラインデータリバース(カーソルの位置_ｙ)
                航空機整備バッファライン(1, カーソルの位置_ｙ) = 航空機整備ライン(1, カーソルの位置_ｙ) '稼動機数だけ元に戻す
                選択TextBoxラインカラーbox(0, カーソルの位置_ｙ) = 仮保存航空機ラインカラー
                選択TextBoxラインカラーbox(1, カーソルの位置_ｙ) = 仮保存稼動機数ラインカラー
                選択TextBoxラインカラーbox(2, カーソルの位置_ｙ) = 仮保存要整備機数ラインカラー

                TextBox１ラインバックカラー表示(0, カーソルの位置_ｙ, 仮保存航空機ラインカラー)
                TextBox１ラインバックカラー表示(1, カーソルの位置_ｙ, 仮保存稼動機数ラインカラー)
                TextBox１ラインバックカラー表示(2, カーソルの位置_ｙ, 仮保存要整備機数ラインカラー)
                ' Rows 1 and 9 are redrawn from the restored buffer in the first and second
                ' numeric columns.
                TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備バッファライン(1, カーソルの位置_ｙ), 0)
                TextBox１ライン数値表示(カーソルの位置_ｙ, 航空機整備バッファライン(9, カーソルの位置_ｙ), 1)

                航空機整備バッファライン(10, カーソルの位置_ｙ) = 0
                ' The base combo is unlocked only when no accepted edit is waiting to be
                ' committed.
                If 根拠地航空機整備表示数値変更フラッグ = 0 Then
                    航空機整備根拠地名ComboBox.Enabled = True
                End If

                整備ライン表示数値変更フラッグ = 0
                カーソルの位置_ｘ = 0
                カーソルの位置_ｙ = 0
                選択航空機ライン入力フラッグ = 0
                選択フェイズライン入力フラッグ = 0
                航空機整備メッセージTextBox.Text = ""


            Else
                航空機整備稼動航空機表示()
                カーソルの位置_ｘ = 0
                カーソルの位置_ｙ = 0
                選択航空機ライン入力フラッグ = 0
                選択フェイズライン入力フラッグ = 0
                航空機整備メッセージTextBox.Text = ""
                航空機整備根拠地名ComboBox.Enabled = True
                根拠地航空機整備表示数値変更フラッグ = 0
            End If

        Else
            航空機整備根拠地名ComboBox.Enabled = True
            航空機整備メッセージTextBox.Text = "根拠地を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' Confirms the current step. In maintenance-line mode it closes the editor only if row 10
    ''' marks the line changed, paints the line with code 3 and locks the base combo; the combo is
    ''' re-enabled by a commit or by the cancel button. Otherwise, when edits are pending, it
    ''' commits them and reloads with 整備航空機データセット before redrawing.
    ''' </summary>
    Private Sub 航空機整備決定Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備決定Button.Click
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 航空機整備ラインモードフラッグ = 1 Then
                ' If row 10 is not 1, OK in line mode does nothing.
                If 航空機整備バッファライン(10, カーソルの位置_ｙ) = 1 Then
                    整備ライン入力不可()
                    航空機各整備ライン数値表示クリア()
                    航空機整備ラインGroupBox.BackColor = フォームバックカラー
                    航空機整備ラインGroupBox.Text = "整備ライン "
                    航空機各整備ラインバックカラー表示(1)
                    選択TextBoxラインカラーbox(0, カーソルの位置_ｙ) = 3
                    選択TextBoxラインカラーbox(1, カーソルの位置_ｙ) = 3
                    選択TextBoxラインカラーbox(2, カーソルの位置_ｙ) = 3
                    TextBox１ラインバックカラー表示(0, カーソルの位置_ｙ, 3)
                    TextBox１ラインバックカラー表示(1, カーソルの位置_ｙ, 3)
                    TextBox１ラインバックカラー表示(2, カーソルの位置_ｙ, 3)
                    カーソルの位置_ｘ = 0
                    カーソルの位置_ｙ = 0
                    選択航空機ライン入力フラッグ = 0
                    選択フェイズライン入力フラッグ = 0
                    航空機整備メッセージTextBox.Text = ""
                    航空機整備根拠地名ComboBox.Enabled = False
                    '２重保険
                    根拠地航空機整備表示数値変更フラッグ = 1
                End If
            Else
                ' 並べ替え runs before 根拠地航空機整備データ変更 copies and writes the buffer.
                If 根拠地航空機整備表示数値変更フラッグ = 1 Then
                    'データ並べ替え
                    並べ替え()
                    根拠地航空機整備データ変更()
                    カーソルの位置_ｘ = 0
                    カーソルの位置_ｙ = 0
                    選択航空機ライン入力フラッグ = 0
                    選択フェイズライン入力フラッグ = 0
                    航空機整備根拠地名ComboBox.Enabled = True
                    根拠地航空機整備表示数値変更フラッグ = 0
                    整備航空機データセット()
                    航空機整備稼動航空機表示()
                End If
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' Commits the buffer. Rows 0 to 7 of all 16 lines are copied into 航空機整備ライン, then written from
    ''' offset 根拠地インデックス + 46 as 15 bytes per line: row 0 as one byte and rows 1 to 7 as two bytes
    ''' each. Rows 9 and 10 are neither copied nor written.
    ''' </summary>
    Private Sub 根拠地航空機整備データ変更()
        Dim 保存 As Integer
        Dim Ｘ座標 As Integer
        Dim 行数 As Integer
        Dim カウンター As Integer

        カウンター = 0
        ' The copy loop runs 行数 0 to 7 for each カウンター 0 to 15.
        Do
            行数 = 0
            Do
                航空機整備ライン(行数, カウンター) = 航空機整備バッファライン(行数, カウンター)
                行数 = 行数 + 1
            Loop Until 行数 > 7
            カウンター = カウンター + 1
        Loop Until カウンター > 15

        Ｘ座標 = 根拠地インデックス + 46
        カウンター = 0
        Do
            保存 = (航空機整備ライン(0, カウンター))
            データ１バイトライト(Ｘ座標, 保存)
            Ｘ座標 = Ｘ座標 + 1
            行数 = 1
            ' Seven two-byte writes, for 行数 1 through 7.
            Do
                保存 = 航空機整備ライン(行数, カウンター)
                データ２バイトライト(Ｘ座標, 保存)
                Ｘ座標 = Ｘ座標 + 2
                行数 = 行数 + 1
            Loop Until 行数 > 7
            カウンター = カウンター + 1

        Loop Until カウンター > 15

    End Sub
    ''' <summary>
    ''' Hover highlight: the box turns GreenYellow only while a base is selected and 選択航空機ライン入力フラッグ
    ''' is 0; nothing in these handlers sets the colour back.
    ''' </summary>
    Private Sub 航空機整備航空機名0TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名0TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                航空機整備航空機名0TextBox.BackColor = Color.GreenYellow
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the line-0 handler, for the line-1 name box.
    ''' </summary>
    Private Sub 航空機整備航空機名1TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名1TextBox.MouseEnter

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                航空機整備航空機名1TextBox.BackColor = Color.GreenYellow
            End If
        Else
        End If
    End Sub


    ''' <summary>
    ''' Same rule, for the line-2 name box.
    ''' </summary>
    Private Sub 航空機整備航空機名2TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名2TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                航空機整備航空機名2TextBox.BackColor = Color.GreenYellow
            End If

        Else
        End If
    End Sub


    ''' <summary>
    ''' Same rule, for the line-3 name box.
    ''' </summary>
    Private Sub 航空機整備航空機名3TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名3TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                航空機整備航空機名3TextBox.BackColor = Color.GreenYellow
            End If
        Else
        End If
    End Sub


    ''' <summary>
    ''' Same rule, for the line-4 name box.
    ''' </summary>
    Private Sub 航空機整備航空機名4TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名4TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                航空機整備航空機名4TextBox.BackColor = Color.GreenYellow
            End If
        Else
        End If
    End Sub


    ''' <summary>
    ''' Same rule, for the line-5 name box.
    ''' </summary>
    Private Sub 航空機整備航空機名5TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名5TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                航空機整備航空機名5TextBox.BackColor = Color.GreenYellow
            End If
        Else
        End If
    End Sub


    ''' <summary>
    ''' Same rule, for the line-6 name box.
    ''' </summary>
    Private Sub 航空機整備航空機名6TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名6TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                航空機整備航空機名6TextBox.BackColor = Color.GreenYellow
            End If
        Else
        End If
    End Sub


    ''' <summary>
    ''' Same rule, for the line-7 name box; only name boxes 0 to 7 have a hover handler here.
    ''' </summary>
    Private Sub 航空機整備航空機名7TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名7TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                航空機整備航空機名7TextBox.BackColor = Color.GreenYellow
            End If
        Else
        End If
    End Sub

#End Region

End Class
