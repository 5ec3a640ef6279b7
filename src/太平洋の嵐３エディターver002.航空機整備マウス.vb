Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    '<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<割り込みイベント>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>
    '>>>>>>>>>>航空機整備>>>>>>>>>>

    Private Sub 航空機整備航空機名8TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名8TextBox.MouseEnter
        ' Nothing lights up until a base is chosen in 航空機整備根拠地名ComboBox, because SelectedIndex is
        ' -1 while the box has no selection. Nothing lights up either while 選択航空機ライン入力フラッグ is
        ' non-zero; in that case the cell keeps its current colour.
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' The flag is read only after a base is selected, because its test sits inside the
            ' base test. Example: SelectedIndex 2 with the flag at 1 leaves both the cell and
            ' TextBoxバックカラー1 unchanged. SelectedIndex 2 with the flag at 0 runs both the save and
            ' the paint.
            If 選択航空機ライン入力フラッグ = 0 Then
                ' The old colour is saved before it is replaced; saving it afterwards would store
                ' GreenYellow. This uses the same TextBoxバックカラー1 field that the ライン整備 cells write
                ' to, so whichever saving cell was entered last determines its value.
                TextBoxバックカラー1 = Me.航空機整備航空機名8TextBox.BackColor
                ' If the cell is still GreenYellow when it is entered again, for instance because
                ' its last leave came while the flag was non-zero, the save above stores
                ' GreenYellow. The cell itself is not affected, because its leave handler takes
                ' its colour from 選択TextBoxラインカラーbox(0, 8).
                Me.航空機整備航空機名8TextBox.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

    ''' <summary>
    ''' Entering 航空機名9 is paired with the leave handler for the same control, which passes column
    ''' group 0 and row 9. Only the number in the two control names ties the pair together.
    ''' </summary>
    Private Sub 航空機整備航空機名9TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名9TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' The same flag gates this cell's leave. If the flag is 0 on enter but non-zero on
            ' leave, the cell stays GreenYellow after the mouse has gone, until a later leave runs
            ' with the flag back at 0.
            If 選択航空機ライン入力フラッグ = 0 Then
                ' This cell sets GreenYellow without writing TextBoxバックカラー1, so the field keeps
                ' whatever colour was saved earlier. Its leave handler restores from
                ' 選択TextBoxラインカラーbox(0, 9), so restoring does not depend on that field.
                Me.航空機整備航空機名9TextBox.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

    ''' <summary>
    ''' The enter handlers for 航空機名8 to 15 test only the base selection and the input flag. They
    ''' never read 航空機整備バッファライン, so these name cells light up even on a head row.
    ''' </summary>
    Private Sub 航空機整備航空機名10TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名10TextBox.MouseEnter
        ' Example: with a base selected and the flag at 0, entering 航空機名10 paints it even when
        ' 航空機整備バッファライン(0, 10) is 255. On the same row, 稼動機数10 and 要整備機数10 would stay unlit.
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                ' Entering a cell that is already GreenYellow just assigns the same colour again.
                ' No field other than BackColor is written, so repeated enters have no further
                ' effect.
                Me.航空機整備航空機名10TextBox.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every handler in this file ignores sender and e, and its Handles clause alone binds it to
    ''' one control. Renaming a control therefore means changing both its Handles clause and the Me
    ''' reference in the body.
    ''' </summary>
    Private Sub 航空機整備航空機名11TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名11TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                Me.航空機整備航空機名11TextBox.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

    Private Sub 航空機整備航空機名12TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名12TextBox.MouseEnter
        ' SelectedIndex is read afresh on each enter, so a base chosen while the mouse is already
        ' over the cell takes effect only on the next enter. A cell lit before the base box is
        ' cleared stays lit until its leave.
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                Me.航空機整備航空機名12TextBox.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

    ''' <summary>
    ''' Example: with SelectedIndex 1 and the flag at 0, entering 航空機名13 shows GreenYellow. On
    ''' leave, the colour comes from 選択TextBoxラインカラーbox(0, 13) as it is at that moment, not from
    ''' anything stored here.
    ''' </summary>
    Private Sub 航空機整備航空機名13TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名13TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                Me.航空機整備航空機名13TextBox.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

    Private Sub 航空機整備航空機名14TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名14TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                Me.航空機整備航空機名14TextBox.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

    ''' <summary>
    ''' The matching leave reads 選択TextBoxラインカラーbox(0, 15), so the colour box, like the buffer,
    ''' needs at least sixteen entries along its second index.
    ''' </summary>
    Private Sub 航空機整備航空機名15TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名15TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                Me.航空機整備航空機名15TextBox.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

    ''' <summary>
    ''' Example of the three gates: SelectedIndex 0, flag 0 and 航空機整備バッファライン(0, 0) = 12 paint the
    ''' cell. The same state with (0, 0) = 255 leaves it as it was.
    ''' </summary>
    Private Sub 航空機整備稼動機数0TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数0TextBox.MouseEnter
        ' The 稼動機数 cells add a third gate to the base selection and the input flag: the head-row
        ' check on 航空機整備バッファライン. All three must pass before the cell turns GreenYellow.
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' The buffer entry is reached only when the first two gates pass. With no base
            ' selected, or with the flag non-zero, the head-row value is never read.
            If 選択航空機ライン入力フラッグ = 0 Then
                ' A value of 255 in 航空機整備バッファライン(0, n) marks row n as a head row. The count cells
                ' of such a row never light up, even with a base selected and no line input
                ' active. The row index in this check must match the number in the control name;
                ' for example, 稼動機数3 reads (0, 3).
                If 航空機整備バッファライン(0, 0) <> 255 Then '頭ではなかったら
                    ' Unlike 航空機名8 and the ライン整備 cells, this cell saves no colour, so
                    ' TextBoxバックカラー1 keeps whatever one of those cells last stored.
                    Me.航空機整備稼動機数0TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the exact value 255 blocks the highlight. Any other value in the entry, such as 0, 1 or
    ''' 254, is taken as a row that is not a head row.
    ''' </summary>
    Private Sub 航空機整備稼動機数1TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数1TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 1) <> 255 Then '頭ではなかったら
                    Me.航空機整備稼動機数1TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備稼動機数2TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数2TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                ' Example: with 航空機整備バッファライン(0, 2) = 255 and (0, 3) = 7, and the same base and
                ' flag, 稼動機数2 stays unlit on enter while 稼動機数3 lights.
                If 航空機整備バッファライン(0, 2) <> 255 Then '頭ではなかったら
                    Me.航空機整備稼動機数2TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備稼動機数3TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数3TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 3) <> 255 Then '頭ではなかったら
                    Me.航空機整備稼動機数3TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The buffer is read only at enter time. If (0, 4) becomes 255 while this cell is already lit,
    ''' the cell stays GreenYellow until its leave repaints it.
    ''' </summary>
    Private Sub 航空機整備稼動機数4TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数4TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 4) <> 255 Then '頭ではなかったら
                    Me.航空機整備稼動機数4TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備稼動機数5TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数5TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 5) <> 255 Then '頭ではなかったら
                    Me.航空機整備稼動機数5TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備稼動機数6TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数6TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                ' The aircraft line flag is tested before the buffer, so a non-zero flag keeps row
                ' 6 unlit even when (0, 6) is not 255.
                If 航空機整備バッファライン(0, 6) <> 255 Then '頭ではなかったら
                    Me.航空機整備稼動機数6TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備稼動機数7TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数7TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                ' Each handler reads only its own row's entry. For example, (0, 7) = 255 blocks
                ' 稼動機数7 but has no effect on 稼動機数6 or 稼動機数8.
                If 航空機整備バッファライン(0, 7) <> 255 Then '頭ではなかったら
                    Me.航空機整備稼動機数7TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備稼動機数8TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数8TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 8) <> 255 Then '頭ではなかったら
                    Me.航空機整備稼動機数8TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備稼動機数9TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数9TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                ' Here row 9 checks the head-row entry that 航空機名9 ignores. With (0, 9) = 255,
                ' entering 航空機名9 lights it, while entering 稼動機数9 does nothing.
                If 航空機整備バッファライン(0, 9) <> 255 Then '頭ではなかったら
                    Me.航空機整備稼動機数9TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備稼動機数10TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数10TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 10) <> 255 Then '頭ではなかったら
                    Me.航空機整備稼動機数10TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備稼動機数11TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数11TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 11) <> 255 Then '頭ではなかったら
                    Me.航空機整備稼動機数11TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備稼動機数12TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数12TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 12) <> 255 Then '頭ではなかったら
                    Me.航空機整備稼動機数12TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備稼動機数13TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数13TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 13) <> 255 Then '頭ではなかったら
                    Me.航空機整備稼動機数13TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備稼動機数14TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数14TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 14) <> 255 Then '頭ではなかったら
                    Me.航空機整備稼動機数14TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備稼動機数15TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数15TextBox.MouseEnter
        ' Row 15 is the last index used in every group here. An enter on 稼動機数15 reads
        ' 航空機整備バッファライン(0, 15), so the buffer needs at least 16 entries along its second index.
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 15) <> 255 Then '頭ではなかったら
                    Me.航空機整備稼動機数15TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数0TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数0TextBox.MouseEnter
        ' The 要整備機数 cells use the same three gates as the 稼動機数 cells. Only the control being
        ' painted differs, so each pair of handlers must use the same row index.
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                ' The 要整備機数 cells test the same entry, 航空機整備バッファライン(0, n), as the 稼動機数 cells of
                ' the same row. A head row therefore keeps both of its count cells unlit together.
                ' These checks only read the first index 0, never 1 or 2.
                If 航空機整備バッファライン(0, 0) <> 255 Then '頭ではなかったら
                    ' On a row that is not a head row, 要整備機数n and 稼動機数n give the same result on
                    ' enter. For example, with (0, 0) = 3, a base selected and the flag at 0, both
                    ' cells of row 0 light.
                    Me.航空機整備要整備機数0TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数1TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数1TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 1) <> 255 Then '頭ではなかったら
                    Me.航空機整備要整備機数1TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数2TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数2TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 2) <> 255 Then '頭ではなかったら
                    Me.航空機整備要整備機数2TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数3TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数3TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                ' Whether this cell lights is decided anew on each enter. If (0, 3) changes from
                ' 255 to any other value, the cell lights on its next enter with no other step
                ' needed.
                If 航空機整備バッファライン(0, 3) <> 255 Then '頭ではなかったら
                    Me.航空機整備要整備機数3TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数4TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数4TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 4) <> 255 Then '頭ではなかったら
                    Me.航空機整備要整備機数4TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数5TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数5TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 5) <> 255 Then '頭ではなかったら
                    Me.航空機整備要整備機数5TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数6TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数6TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 6) <> 255 Then '頭ではなかったら
                    Me.航空機整備要整備機数6TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数7TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数7TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 7) <> 255 Then '頭ではなかったら
                    Me.航空機整備要整備機数7TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数8TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数8TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 8) <> 255 Then '頭ではなかったら
                    Me.航空機整備要整備機数8TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数9TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数9TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 9) <> 255 Then '頭ではなかったら
                    Me.航空機整備要整備機数9TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数10TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数10TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 10) <> 255 Then '頭ではなかったら
                    Me.航空機整備要整備機数10TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数11TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数11TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 11) <> 255 Then '頭ではなかったら
                    Me.航空機整備要整備機数11TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数12TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数12TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' With the flag non-zero, this cell neither lights on enter nor repaints on leave, so
            ' it keeps whatever colour it had when the flag was set.
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 12) <> 255 Then '頭ではなかったら
                    Me.航空機整備要整備機数12TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数13TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数13TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 13) <> 255 Then '頭ではなかったら
                    Me.航空機整備要整備機数13TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数14TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数14TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, 14) <> 255 Then '頭ではなかったら
                    Me.航空機整備要整備機数14TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数15TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数15TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                ' (0, 15) is the highest buffer entry read by any enter handler here, as it is for
                ' 稼動機数15.
                If 航空機整備バッファライン(0, 15) <> 255 Then '頭ではなかったら
                    Me.航空機整備要整備機数15TextBox.BackColor = Color.GreenYellow
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Column group 0 is the 航空機名 column, and its rows run from 0 to 15 as in the other groups. A
    ''' leave on 航空機名n passes (0, n, 選択TextBoxラインカラーbox(0, n)). Copying a handler without changing
    ''' both indices would repaint a different cell with another cell's colour.
    ''' </summary>
    Private Sub 航空機整備航空機名0TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名0TextBox.MouseLeave
        ' Leave checks only 選択航空機ライン入力フラッグ, not the base selection. Moving off a cell still
        ' repaints it when no base is selected. While the flag is non-zero, leave does nothing and
        ' the cell keeps its current colour.
        If 選択航空機ライン入力フラッグ = 0 Then
            ' Leaving restores the colour from 選択TextBoxラインカラーbox, not from TextBoxバックカラー1. So
            ' after the mouse leaves, the cell shows the stored row colour, whatever colour it had
            ' just before it was entered. The first argument is the column group and the second is
            ' the row, from 0 to 15. The same pair indexes the colour box, so both places must
            ' change together.
            TextBox１ラインバックカラー表示(0, 0, 選択TextBoxラインカラーbox(0, 0))
        End If
    End Sub

    ''' <summary>
    ''' Example: leaving 航空機名1 with the flag at 0 calls the display routine with 0, 1 and the
    ''' current value of 選択TextBoxラインカラーbox(0, 1). Changing that box entry while the mouse is over
    ''' the cell changes the colour passed on leave.
    ''' </summary>
    Private Sub 航空機整備航空機名1TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名1TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(0, 1, 選択TextBoxラインカラーbox(0, 1))
        End If
    End Sub

    Private Sub 航空機整備航空機名2TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名2TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(0, 2, 選択TextBoxラインカラーbox(0, 2))
        End If
    End Sub

    Private Sub 航空機整備航空機名3TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名3TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(0, 3, 選択TextBoxラインカラーbox(0, 3))
        End If
    End Sub

    Private Sub 航空機整備航空機名4TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名4TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(0, 4, 選択TextBoxラインカラーbox(0, 4))
        End If
    End Sub

    Private Sub 航空機整備航空機名5TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名5TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(0, 5, 選択TextBoxラインカラーbox(0, 5))
        End If
    End Sub

    Private Sub 航空機整備航空機名6TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名6TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(0, 6, 選択TextBoxラインカラーbox(0, 6))
        End If
    End Sub

    Private Sub 航空機整備航空機名7TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名7TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(0, 7, 選択TextBoxラインカラーbox(0, 7))
        End If
    End Sub

    ''' <summary>
    ''' Leaving 航空機名8 does not read TextBoxバックカラー1, so the colour its enter handler saved stays in
    ''' that field after the leave, until another saving cell is entered.
    ''' </summary>
    Private Sub 航空機整備航空機名8TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名8TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(0, 8, 選択TextBoxラインカラーbox(0, 8))
        End If
    End Sub

    ''' <summary>
    ''' 航空機名8 and 航空機名9 leave in the same way and both are repainted from their box entries,
    ''' although only 航空機名8 saved a colour when it was entered.
    ''' </summary>
    Private Sub 航空機整備航空機名9TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名9TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(0, 9, 選択TextBoxラインカラーbox(0, 9))
        End If
    End Sub

    Private Sub 航空機整備航空機名10TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名10TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(0, 10, 選択TextBoxラインカラーbox(0, 10))
        End If
    End Sub

    Private Sub 航空機整備航空機名11TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名11TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(0, 11, 選択TextBoxラインカラーbox(0, 11))
        End If
    End Sub

    Private Sub 航空機整備航空機名12TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名12TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(0, 12, 選択TextBoxラインカラーbox(0, 12))
        End If
    End Sub

    Private Sub 航空機整備航空機名13TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名13TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(0, 13, 選択TextBoxラインカラーbox(0, 13))
        End If
    End Sub

    Private Sub 航空機整備航空機名14TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名14TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(0, 14, 選択TextBoxラインカラーbox(0, 14))
        End If
    End Sub

    ''' <summary>
    ''' Column group 0 ends at row 15. The rows passed by these leave handlers run from 0 to 15
    ''' without gaps.
    ''' </summary>
    Private Sub 航空機整備航空機名15TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名15TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(0, 15, 選択TextBoxラインカラーbox(0, 15))
        End If
    End Sub

    ''' <summary>
    ''' Column group 1 is the 稼動機数 column. A leave on 稼動機数n passes (1, n, 選択TextBoxラインカラーbox(1, n));
    ''' for example, row 3 passes (1, 3, 選択TextBoxラインカラーbox(1, 3)).
    ''' </summary>
    Private Sub 航空機整備稼動機数0TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数0TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            ' A head row's count cell is not lit on enter, yet its leave still calls the display
            ' routine when the flag is 0. Example: with (0, 0) = 255, entering 稼動機数0 changes
            ' nothing, and leaving it passes 選択TextBoxラインカラーbox(1, 0).
            TextBox１ラインバックカラー表示(1, 0, 選択TextBoxラインカラーbox(1, 0))
        End If
    End Sub

    Private Sub 航空機整備稼動機数1TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数1TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(1, 1, 選択TextBoxラインカラーbox(1, 1))
        End If
    End Sub

    Private Sub 航空機整備稼動機数2TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数2TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(1, 2, 選択TextBoxラインカラーbox(1, 2))
        End If
    End Sub

    Private Sub 航空機整備稼動機数3TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数3TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            ' Row 3 appears on both sides of this pairing: the enter handler reads 航空機整備バッファライン(0,
            ' 3) and this leave reads 選択TextBoxラインカラーbox(1, 3). A copied handler must change the
            ' row in both.
            TextBox１ラインバックカラー表示(1, 3, 選択TextBoxラインカラーbox(1, 3))
        End If
    End Sub

    Private Sub 航空機整備稼動機数4TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数4TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(1, 4, 選択TextBoxラインカラーbox(1, 4))
        End If
    End Sub

    Private Sub 航空機整備稼動機数5TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数5TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(1, 5, 選択TextBoxラインカラーbox(1, 5))
        End If
    End Sub

    Private Sub 航空機整備稼動機数6TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数6TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(1, 6, 選択TextBoxラインカラーbox(1, 6))
        End If
    End Sub

    Private Sub 航空機整備稼動機数7TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数7TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(1, 7, 選択TextBoxラインカラーbox(1, 7))
        End If
    End Sub

    Private Sub 航空機整備稼動機数8TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数8TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(1, 8, 選択TextBoxラインカラーbox(1, 8))
        End If
    End Sub

    Private Sub 航空機整備稼動機数9TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数9TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(1, 9, 選択TextBoxラインカラーbox(1, 9))
        End If
    End Sub

    Private Sub 航空機整備稼動機数10TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数10TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(1, 10, 選択TextBoxラインカラーbox(1, 10))
        End If
    End Sub

    Private Sub 航空機整備稼動機数11TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数11TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(1, 11, 選択TextBoxラインカラーbox(1, 11))
        End If
    End Sub

    Private Sub 航空機整備稼動機数12TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数12TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(1, 12, 選択TextBoxラインカラーbox(1, 12))
        End If
    End Sub

    Private Sub 航空機整備稼動機数13TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数13TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(1, 13, 選択TextBoxラインカラーbox(1, 13))
        End If
    End Sub

    Private Sub 航空機整備稼動機数14TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数14TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(1, 14, 選択TextBoxラインカラーbox(1, 14))
        End If
    End Sub

    ''' <summary>
    ''' Sixteen 稼動機数 leave handlers, for rows 0 to 15, match the sixteen 稼動機数 enter handlers above
    ''' one for one.
    ''' </summary>
    Private Sub 航空機整備稼動機数15TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数15TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(1, 15, 選択TextBoxラインカラーbox(1, 15))
        End If
    End Sub

    ''' <summary>
    ''' Column group 2 is the 要整備機数 column. A leave on 要整備機数n passes (2, n, 選択TextBoxラインカラーbox(2,
    ''' n)); for example, row 15 passes (2, 15, 選択TextBoxラインカラーbox(2, 15)).
    ''' </summary>
    Private Sub 航空機整備要整備機数0TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数0TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(2, 0, 選択TextBoxラインカラーbox(2, 0))
        End If
    End Sub

    Private Sub 航空機整備要整備機数1TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数1TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(2, 1, 選択TextBoxラインカラーbox(2, 1))
        End If
    End Sub

    Private Sub 航空機整備要整備機数2TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数2TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(2, 2, 選択TextBoxラインカラーbox(2, 2))
        End If
    End Sub

    Private Sub 航空機整備要整備機数3TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数3TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            ' Example: if 選択TextBoxラインカラーbox(1, 3) and (2, 3) hold different colours, the two
            ' count cells of row 3 get different colours after the mouse passes over them.
            TextBox１ラインバックカラー表示(2, 3, 選択TextBoxラインカラーbox(2, 3))
        End If
    End Sub

    Private Sub 航空機整備要整備機数4TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数4TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(2, 4, 選択TextBoxラインカラーbox(2, 4))
        End If
    End Sub

    Private Sub 航空機整備要整備機数5TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数5TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(2, 5, 選択TextBoxラインカラーbox(2, 5))
        End If
    End Sub

    Private Sub 航空機整備要整備機数6TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数6TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(2, 6, 選択TextBoxラインカラーbox(2, 6))
        End If
    End Sub

    Private Sub 航空機整備要整備機数7TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数7TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(2, 7, 選択TextBoxラインカラーbox(2, 7))
        End If
    End Sub

    Private Sub 航空機整備要整備機数8TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数8TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(2, 8, 選択TextBoxラインカラーbox(2, 8))
        End If
    End Sub

    Private Sub 航空機整備要整備機数9TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数9TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(2, 9, 選択TextBoxラインカラーbox(2, 9))
        End If
    End Sub

    Private Sub 航空機整備要整備機数10TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数10TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            ' The only difference from the 稼動機数10 leave is the column group, 2 here against 1
            ' there, with the same row 10.
            TextBox１ラインバックカラー表示(2, 10, 選択TextBoxラインカラーbox(2, 10))
        End If
    End Sub

    Private Sub 航空機整備要整備機数11TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数11TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(2, 11, 選択TextBoxラインカラーbox(2, 11))
        End If
    End Sub

    Private Sub 航空機整備要整備機数12TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数12TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(2, 12, 選択TextBoxラインカラーbox(2, 12))
        End If
    End Sub

    Private Sub 航空機整備要整備機数13TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数13TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(2, 13, 選択TextBoxラインカラーbox(2, 13))
        End If
    End Sub

    Private Sub 航空機整備要整備機数14TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数14TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(2, 14, 選択TextBoxラインカラーbox(2, 14))
        End If
    End Sub

    ''' <summary>
    ''' Column group 2 ends at row 15, as groups 0 and 1 do. The colour box is therefore read at
    ''' first index 0, 1 and 2, with rows 0 to 15 in each.
    ''' </summary>
    Private Sub 航空機整備要整備機数15TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数15TextBox.MouseLeave
        If 選択航空機ライン入力フラッグ = 0 Then
            TextBox１ラインバックカラー表示(2, 15, 選択TextBoxラインカラーbox(2, 15))
        End If
    End Sub

    ''' <summary>
    ''' The ライン整備 cells have no head-row check; only the base selection and the phase flag decide
    ''' whether they light up. Each one saves its own colour into TextBoxバックカラー1 before painting.
    ''' </summary>
    Private Sub 航空機整備ライン整備0TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備ライン整備0TextBox.MouseEnter
        ' The base test is the same as for the aircraft cells. With no base selected, a ライン整備 cell
        ' neither lights nor overwrites TextBoxバックカラー1.
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' The ライン整備 cells are gated on 選択フェイズライン入力フラッグ instead of 選択航空機ライン入力フラッグ. So they
            ' still light up while an aircraft line input is active. Likewise, the aircraft cells
            ' still light up during a phase line input.
            If 選択フェイズライン入力フラッグ = 0 Then
                ' TextBoxバックカラー1 is a single shared field. It holds only the colour of the most
                ' recently entered cell that saves one, and each such entry overwrites the
                ' previous value. The save must come before the GreenYellow assignment, or the
                ' field would hold GreenYellow.
                TextBoxバックカラー1 = Me.航空機整備ライン整備0TextBox.BackColor
                ' Example: entering ライン整備0 while it is White stores White and shows GreenYellow.
                ' Entering it again before anything repaints it stores GreenYellow instead.
                Me.航空機整備ライン整備0TextBox.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moving straight from ライン整備0 into ライン整備1 replaces the colour saved for cell 0 with the colour
    ''' of cell 1, so the field then holds nothing about cell 0.
    ''' </summary>
    Private Sub 航空機整備ライン整備1TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備ライン整備1TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択フェイズライン入力フラッグ = 0 Then
                TextBoxバックカラー1 = Me.航空機整備ライン整備1TextBox.BackColor
                Me.航空機整備ライン整備1TextBox.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

    Private Sub 航空機整備ライン整備2TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備ライン整備2TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' Only the phase flag is tested, so this save and paint run even while 選択航空機ライン入力フラッグ
            ' is non-zero, overwriting any colour that 航空機名8 saved.
            If 選択フェイズライン入力フラッグ = 0 Then
                TextBoxバックカラー1 = Me.航空機整備ライン整備2TextBox.BackColor
                Me.航空機整備ライン整備2TextBox.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

    Private Sub 航空機整備ライン整備3TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備ライン整備3TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' Example: with a base selected and 選択フェイズライン入力フラッグ = 1, entering ライン整備3 leaves both
            ' its colour and TextBoxバックカラー1 as they were.
            If 選択フェイズライン入力フラッグ = 0 Then
                TextBoxバックカラー1 = Me.航空機整備ライン整備3TextBox.BackColor
                Me.航空機整備ライン整備3TextBox.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

    Private Sub 航空機整備ライン整備4TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備ライン整備4TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択フェイズライン入力フラッグ = 0 Then
                ' The colour is taken at the moment of entering, so if ライン整備4 has been recoloured
                ' since it was last entered, the new colour is the one saved.
                TextBoxバックカラー1 = Me.航空機整備ライン整備4TextBox.BackColor
                Me.航空機整備ライン整備4TextBox.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

    ''' <summary>
    ''' ライン整備5 is the last ライン整備 cell with an enter handler here. Like cells 0 to 4, it reads only
    ''' the base box, the phase flag and its own BackColor.
    ''' </summary>
    Private Sub 航空機整備ライン整備5TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機整備ライン整備5TextBox.MouseEnter
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択フェイズライン入力フラッグ = 0 Then
                TextBoxバックカラー1 = Me.航空機整備ライン整備5TextBox.BackColor
                Me.航空機整備ライン整備5TextBox.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

End Class
