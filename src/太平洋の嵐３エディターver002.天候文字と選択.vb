' Shows and edits a grid of weather cells stored as 16-bit little-endian values in the save data
' array 太平洋の嵐３SaveData. 天候文字セット finds the block start and reads each two-byte cell through
' 天候文字リード. That method leaves the raw number in 天候データ and, through 天候文字データ変換作業, a weather name in
' 入力文字; the caller copies both into the cell's label and its 天候データNN field. 天候文字位置修正 places each
' label by shifting its column's stored x according to the name's length. Clicking one of the cell
' labels opens 天候選択フォームver002 modally; on OK the label takes 入力文字, turns red, and the change flags
' are set.
Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills 40 labels, five rows of eight, in row-major order from consecutive two-byte cells, so
    ''' the last cell ends at byte offset 79 from 天候アドレス. In a label name such as 天候選択31, the first
    ''' digit is the column passed to 天候文字位置修正 and the second digit is the row. The start address is
    ''' a base plus four area offsets, and it is also shown in hex: an address of 300 displays as
    ''' "12C".
    ''' </summary>
    Private Sub 天候文字セット()
        天候アドレス = 天候データオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア
        天候選択アドレスTextBox.Text = Hex(天候アドレス)

        ' 読み込みアドレス walks the save data two bytes per cell. In each block the read must come first,
        ' because the Left, Text and 天候データNN lines after it take their values from the shared 入力文字
        ' and 天候データ.
        Dim 読み込みアドレス As Integer

        '**00**
        読み込みアドレス = 天候アドレス

        ' First cell, column 0 of row 0, read from bytes 天候アドレス and 天候アドレス + 1.
        Call 天候文字リード(読み込みアドレス)

        天候選択00_Label.Left = 天候文字位置修正(0, 入力文字)
        天候選択00_Label.Text = 入力文字

        天候データ00 = 天候データ

        '**10**
        読み込みアドレス += 2

        ' Second cell, offset 2. Each step of two bytes moves one column right, so the column
        ' index passed below rises by one.
        Call 天候文字リード(読み込みアドレス)

        天候選択10_Label.Left = 天候文字位置修正(1, 入力文字)
        天候選択10_Label.Text = 入力文字

        天候データ10 = 天候データ

        '**20**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択20_Label.Left = 天候文字位置修正(2, 入力文字)
        天候選択20_Label.Text = 入力文字

        天候データ20 = 天候データ

        '**30**
        読み込みアドレス += 2

        ' Fourth cell, offset 6. The column index and the label's first digit stay equal
        ' throughout the grid.
        Call 天候文字リード(読み込みアドレス)

        天候選択30_Label.Left = 天候文字位置修正(3, 入力文字)
        天候選択30_Label.Text = 入力文字

        天候データ30 = 天候データ

        '**40**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択40_Label.Left = 天候文字位置修正(4, 入力文字)
        天候選択40_Label.Text = 入力文字

        天候データ40 = 天候データ

        '**50**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択50_Label.Left = 天候文字位置修正(5, 入力文字)
        天候選択50_Label.Text = 入力文字

        天候データ50 = 天候データ

        '**60**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択60_Label.Left = 天候文字位置修正(6, 入力文字)
        天候選択60_Label.Text = 入力文字

        天候データ60 = 天候データ

        '**70**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択70_Label.Left = 天候文字位置修正(7, 入力文字)
        天候選択70_Label.Text = 入力文字

        天候データ70 = 天候データ

        '**80**
        読み込みアドレス += 2

        ' Ninth read, at offset 16, wraps to row 1. The column index drops back to 0 while the
        ' label's row digit becomes 1.
        Call 天候文字リード(読み込みアドレス)

        天候選択01_Label.Left = 天候文字位置修正(0, 入力文字)
        天候選択01_Label.Text = 入力文字

        天候データ01 = 天候データ

        '**90**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択11_Label.Left = 天候文字位置修正(1, 入力文字)
        天候選択11_Label.Text = 入力文字

        天候データ11 = 天候データ

        '**a0**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択21_Label.Left = 天候文字位置修正(2, 入力文字)
        天候選択21_Label.Text = 入力文字

        天候データ21 = 天候データ

        '**b0**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択31_Label.Left = 天候文字位置修正(3, 入力文字)
        天候選択31_Label.Text = 入力文字

        天候データ31 = 天候データ

        '**c0**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択41_Label.Left = 天候文字位置修正(4, 入力文字)
        天候選択41_Label.Text = 入力文字

        天候データ41 = 天候データ

        '**d0**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択51_Label.Left = 天候文字位置修正(5, 入力文字)
        天候選択51_Label.Text = 入力文字

        天候データ51 = 天候データ

        '**e0**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択61_Label.Left = 天候文字位置修正(6, 入力文字)
        天候選択61_Label.Text = 入力文字

        天候データ61 = 天候データ

        '**f0**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択71_Label.Left = 天候文字位置修正(7, 入力文字)
        天候選択71_Label.Text = 入力文字

        天候データ71 = 天候データ

        '**00**
        読み込みアドレス += 2

        ' Seventeenth read, at offset 32, starts row 2. The '**NN**' markers count sixteen cells
        ' from 00 to f0 and then start over, so they do not give the byte offset.
        Call 天候文字リード(読み込みアドレス)

        天候選択02_Label.Left = 天候文字位置修正(0, 入力文字)
        天候選択02_Label.Text = 入力文字

        天候データ02 = 天候データ

        '**10**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択12_Label.Left = 天候文字位置修正(1, 入力文字)
        天候選択12_Label.Text = 入力文字

        天候データ12 = 天候データ

        '**20**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択22_Label.Left = 天候文字位置修正(2, 入力文字)
        天候選択22_Label.Text = 入力文字

        天候データ22 = 天候データ

        '**30**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択32_Label.Left = 天候文字位置修正(3, 入力文字)
        天候選択32_Label.Text = 入力文字

        天候データ32 = 天候データ

        '**40**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択42_Label.Left = 天候文字位置修正(4, 入力文字)
        天候選択42_Label.Text = 入力文字

        天候データ42 = 天候データ

        '**50**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択52_Label.Left = 天候文字位置修正(5, 入力文字)
        天候選択52_Label.Text = 入力文字

        天候データ52 = 天候データ

        '**60**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択62_Label.Left = 天候文字位置修正(6, 入力文字)
        天候選択62_Label.Text = 入力文字

        天候データ62 = 天候データ

        '**70**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択72_Label.Left = 天候文字位置修正(7, 入力文字)
        天候選択72_Label.Text = 入力文字

        天候データ72 = 天候データ

        '**00**
        読み込みアドレス += 2

        ' Offset 48 starts row 3, again at column index 0.
        Call 天候文字リード(読み込みアドレス)

        天候選択03_Label.Left = 天候文字位置修正(0, 入力文字)
        天候選択03_Label.Text = 入力文字

        天候データ03 = 天候データ

        '**10**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択13_Label.Left = 天候文字位置修正(1, 入力文字)
        天候選択13_Label.Text = 入力文字

        天候データ13 = 天候データ

        '**20**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択23_Label.Left = 天候文字位置修正(2, 入力文字)
        天候選択23_Label.Text = 入力文字

        天候データ23 = 天候データ

        '**30**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択33_Label.Left = 天候文字位置修正(3, 入力文字)
        天候選択33_Label.Text = 入力文字

        天候データ33 = 天候データ

        '**40**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択43_Label.Left = 天候文字位置修正(4, 入力文字)
        天候選択43_Label.Text = 入力文字

        天候データ43 = 天候データ

        '**50**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択53_Label.Left = 天候文字位置修正(5, 入力文字)
        天候選択53_Label.Text = 入力文字

        天候データ53 = 天候データ

        '**60**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択63_Label.Left = 天候文字位置修正(6, 入力文字)
        天候選択63_Label.Text = 入力文字

        天候データ63 = 天候データ

        '**70**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択73_Label.Left = 天候文字位置修正(7, 入力文字)
        天候選択73_Label.Text = 入力文字

        天候データ73 = 天候データ

        '**00**
        読み込みアドレス += 2

        ' Offset 64 starts row 4, the last row of the grid.
        Call 天候文字リード(読み込みアドレス)

        天候選択04_Label.Left = 天候文字位置修正(0, 入力文字)
        天候選択04_Label.Text = 入力文字

        天候データ04 = 天候データ

        '**10**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択14_Label.Left = 天候文字位置修正(1, 入力文字)
        天候選択14_Label.Text = 入力文字

        天候データ14 = 天候データ

        '**20**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択24_Label.Left = 天候文字位置修正(2, 入力文字)
        天候選択24_Label.Text = 入力文字

        天候データ24 = 天候データ

        '**30**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択34_Label.Left = 天候文字位置修正(3, 入力文字)
        天候選択34_Label.Text = 入力文字

        天候データ34 = 天候データ

        '**40**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択44_Label.Left = 天候文字位置修正(4, 入力文字)
        天候選択44_Label.Text = 入力文字

        天候データ44 = 天候データ

        '**50**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択54_Label.Left = 天候文字位置修正(5, 入力文字)
        天候選択54_Label.Text = 入力文字

        天候データ54 = 天候データ

        '**60**
        読み込みアドレス += 2

        Call 天候文字リード(読み込みアドレス)

        天候選択64_Label.Left = 天候文字位置修正(6, 入力文字)
        天候選択64_Label.Text = 入力文字

        天候データ64 = 天候データ

        '**70**
        読み込みアドレス += 2

        ' Last read, at offset 78, covers bytes 78 and 79. The save array must hold at least
        ' 天候アドレス + 80 bytes for the whole grid to load.
        Call 天候文字リード(読み込みアドレス)

        天候選択74_Label.Left = 天候文字位置修正(7, 入力文字)
        天候選択74_Label.Text = 入力文字

        天候データ74 = 天候データ

        '**80**
        読み込みアドレス += 2


    End Sub

    ''' <summary>
    ''' Returns the Left for a weather name in column 列番号, where 0 to 7 index 天候Ｘ座標格納庫. Only the
    ''' name's length is used: 4 characters move it 8 pixels left, 2 leave it unchanged, and 1 moves
    ''' it 8 pixels right. With a stored x of 100, スコール goes to 92, 晴天 to 100 and 雨 to 108.
    ''' </summary>
    Private Function 天候文字位置修正(ByVal 列番号 As Integer, ByVal 文字_data As String) As Integer

        Dim ピクセル As Integer '1画素
        Dim x座標 As Integer
        Dim 桁数 As Integer


        ' 列番号 must be a valid index into 天候Ｘ座標格納庫; every caller in this file passes a value from 0
        ' to 7.
        x座標 = 天候Ｘ座標格納庫(列番号)

        '2ならば合計で、2文字分
        '4ならば合計で、4文字分

        桁数 = 文字_data.Length
        ' Any other length, such as an empty string or a 3-character name, matches no Case. The
        ' function is then never assigned and returns Integer's default 0. Every name produced by
        ' 天候文字データ変換作業 has 1, 2 or 4 characters, so labels filled from save data always hit a Case.
        Select Case 桁数

            Case 4
                ピクセル = 8
                天候文字位置修正 = x座標 - ピクセル

            Case 2
                ピクセル = 0
                天候文字位置修正 = x座標

            Case 1
                ピクセル = 8
                天候文字位置修正 = x座標 + ピクセル

        End Select

    End Function

    ''' <summary>
    ''' Reads one cell at tennkou_index and tennkou_index + 1, with the low byte first. It returns
    ''' nothing and leaves its results in the shared fields 天候データ and 入力文字, which the next call
    ''' overwrites.
    ''' </summary>
    Private Sub 天候文字リード(ByVal tennkou_index As Integer)

        Dim tennkou16bit As Integer
        Dim 下のバイト As Byte '下位アドレス
        Dim 上のバイト As Byte '上位アドレス

        '下位アドレス格納
        下のバイト = 太平洋の嵐３SaveData(tennkou_index)
        '上位アドレス格納
        上のバイト = 太平洋の嵐３SaveData(tennkou_index + 1)
        '上位バイトを256倍して下位バイトを足す
        tennkou16bit = 上のバイト * &H100 + 下のバイト

        天候データ = tennkou16bit
        ' Example: a low byte of &H34 and a high byte of &H12 give &H12 * &H100 + &H34 = &H1234 =
        ' 4660. Byte times the Integer literal is computed as Integer, so the largest result, 255
        ' * 256 + 255 = 65535, fits without overflow.
        Call 天候文字データ変換作業(tennkou16bit)


    End Sub

    ''' <summary>
    ''' Turns a raw cell value into a weather name. The Case tests run in order and the first true
    ''' one wins, so a value equal to a threshold falls through to the next test. For example, a
    ''' value equal to 天候雨 fails "&lt; 天候雨" and becomes 雨 if it is below 天候豪雨. The cases form
    ''' consecutive bands only if the constants rise in the order listed.
    ''' </summary>
    Private Sub 天候文字データ変換作業(ByVal tennkou_data As Integer)

        Select Case tennkou_data

            Case Is < 天候雨
                入力文字 = "晴天"

            Case Is < 天候豪雨
                入力文字 = "雨"

            Case Is < 天候スコール
                入力文字 = "豪雨"

            Case Is < 天候霧
                入力文字 = "スコール"

            Case Is < 天候雪
                入力文字 = "霧"

            Case Is < 天候吹雪
                入力文字 = "雪"

            Case Is < 天候台風
                入力文字 = "吹雪"

            Case Is < 天候しけ
                入力文字 = "台風"

            ' Everything not below 天候しけ lands here. Every input therefore sets 入力文字, and a read
            ' never leaves the previous cell's name behind.
            Case Else
                入力文字 = "しけ"

        End Select

    End Sub

    ''' <summary>
    ''' Cell 00, column 0 of row 0. Each click handler below follows this same pattern; only the
    ''' label, the column index and the flag slot differ. The slot equals the cell's read order, row
    ''' * 8 + column, and it is set to slot + 1, so a nonzero entry marks an edited cell.
    ''' </summary>
    Private Sub 天候選択00_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択00_Label.Click

        ' A new dialog is created on every click and disposed at the end, whether or not OK was
        ' chosen.
        Dim choiceform1 As New 天候選択フォームver002

        ' Opener and FormNumber are set before ShowDialog, so the dialog already holds them when
        ' it is shown.
        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        ' The current label text goes in as 入力以前の文字. The label itself changes only if the dialog
        ' returns OK.
        choiceform1.入力以前の文字 = 天候選択00_Label.Text

        ' ShowDialog(Me) blocks until the dialog closes. On OK the label is rebuilt from the
        ' shared 入力文字, which must hold the chosen name by then. On any other result nothing in
        ' this handler changes.
        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択00_Label.Left = 天候文字位置修正(0, 入力文字)
            天候選択00_Label.Text = 入力文字
            天候選択00_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(0) = 1

        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here
        ' explicitly.
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 10, column 1 of row 0; on OK, flag slot 1 becomes 2.
    ''' </summary>
    Private Sub 天候選択10_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択10_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択10_Label.Text

        ' On OK only the label and the flags change. 天候データ10 keeps the number 天候文字セット read, so the
        ' new choice exists here only as label text.
        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択10_Label.Left = 天候文字位置修正(1, 入力文字)
            天候選択10_Label.Text = 入力文字
            天候選択10_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(1) = 2

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 20, column 2 of row 0; flag slot 2 becomes 3.
    ''' </summary>
    Private Sub 天候選択20_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択20_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択20_Label.Text

        ' If the dialog is cancelled, the label keeps its text and colour and this handler sets no
        ' flag.
        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択20_Label.Left = 天候文字位置修正(2, 入力文字)
            天候選択20_Label.Text = 入力文字
            天候選択20_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(2) = 3

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 30, column 3 of row 0; flag slot 3 becomes 4.
    ''' </summary>
    Private Sub 天候選択30_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択30_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択30_Label.Text

        ' 天候文字位置修正 is given the new 入力文字 before Text is set, so Left follows the new name's
        ' length. Changing 晴天 to スコール moves the label 8 pixels left of the column's stored x.
        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択30_Label.Left = 天候文字位置修正(3, 入力文字)
            天候選択30_Label.Text = 入力文字
            天候選択30_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(3) = 4

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 40, column 4 of row 0; flag slot 4 becomes 5.
    ''' </summary>
    Private Sub 天候選択40_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択40_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択40_Label.Text

        ' 天候選択表示数値変更フラッグ is set to 1 on an OK from any of these handlers, while 天候文字変更フラッグ格納庫
        ' records which cell was edited.
        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択40_Label.Left = 天候文字位置修正(4, 入力文字)
            天候選択40_Label.Text = 入力文字
            天候選択40_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(4) = 5

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 50, column 5 of row 0; flag slot 5 becomes 6.
    ''' </summary>
    Private Sub 天候選択50_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択50_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択50_Label.Text

        ' If the dialog returns OK with the same name, the label still turns red and both flags
        ' are set, even though its text is unchanged.
        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択50_Label.Left = 天候文字位置修正(5, 入力文字)
            天候選択50_Label.Text = 入力文字
            天候選択50_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(5) = 6

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 60, column 6 of row 0; flag slot 6 becomes 7.
    ''' </summary>
    Private Sub 天候選択60_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択60_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択60_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択60_Label.Left = 天候文字位置修正(6, 入力文字)
            天候選択60_Label.Text = 入力文字
            天候選択60_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(6) = 7

        End If
        ' Dispose runs after the If, so the dialog is released on both OK and Cancel.
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 70 is the last column of row 0, using index 7 into 天候Ｘ座標格納庫; flag slot 7 becomes 8.
    ''' </summary>
    Private Sub 天候選択70_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択70_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択70_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択70_Label.Left = 天候文字位置修正(7, 入力文字)
            天候選択70_Label.Text = 入力文字
            天候選択70_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(7) = 8

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 01 is the first cell of row 1. The column index returns to 0, while the flag slot
    ''' continues at 8 = 1 * 8 + 0 and becomes 9.
    ''' </summary>
    Private Sub 天候選択01_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択01_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択01_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択01_Label.Left = 天候文字位置修正(0, 入力文字)
            天候選択01_Label.Text = 入力文字
            天候選択01_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(8) = 9

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 11, column 1 of row 1; flag slot 9 becomes 10.
    ''' </summary>
    Private Sub 天候選択11_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択11_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択11_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択11_Label.Left = 天候文字位置修正(1, 入力文字)
            天候選択11_Label.Text = 入力文字
            天候選択11_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(9) = 10

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 21: flag slot 10 = 1 * 8 + 2 becomes 11.
    ''' </summary>
    Private Sub 天候選択21_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択21_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択21_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択21_Label.Left = 天候文字位置修正(2, 入力文字)
            天候選択21_Label.Text = 入力文字
            天候選択21_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(10) = 11

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 31, column 3 of row 1; flag slot 11 becomes 12.
    ''' </summary>
    Private Sub 天候選択31_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択31_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択31_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択31_Label.Left = 天候文字位置修正(3, 入力文字)
            天候選択31_Label.Text = 入力文字
            天候選択31_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(11) = 12

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 41, column 4 of row 1; flag slot 12 becomes 13.
    ''' </summary>
    Private Sub 天候選択41_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択41_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択41_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択41_Label.Left = 天候文字位置修正(4, 入力文字)
            天候選択41_Label.Text = 入力文字
            天候選択41_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(12) = 13

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 51, column 5 of row 1; flag slot 13 becomes 14.
    ''' </summary>
    Private Sub 天候選択51_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択51_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択51_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択51_Label.Left = 天候文字位置修正(5, 入力文字)
            天候選択51_Label.Text = 入力文字
            天候選択51_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(13) = 14

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 61, column 6 of row 1; flag slot 14 becomes 15.
    ''' </summary>
    Private Sub 天候選択61_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択61_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択61_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択61_Label.Left = 天候文字位置修正(6, 入力文字)
            天候選択61_Label.Text = 入力文字
            天候選択61_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(14) = 15

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 71 is the last cell of row 1, column 7; flag slot 15 becomes 16.
    ''' </summary>
    Private Sub 天候選択71_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択71_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択71_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択71_Label.Left = 天候文字位置修正(7, 入力文字)
            天候選択71_Label.Text = 入力文字
            天候選択71_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(15) = 16

        End If
        choiceform1.Dispose()
    End Sub

    ''' <summary>
    ''' Cell 02 starts row 2 at flag slot 16 = 2 * 8 + 0, which becomes 17. The column index goes
    ''' back to 0.
    ''' </summary>
    Private Sub 天候選択02_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択02_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択02_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択02_Label.Left = 天候文字位置修正(0, 入力文字)
            天候選択02_Label.Text = 入力文字
            天候選択02_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(16) = 17

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 12, column 1 of row 2; flag slot 17 becomes 18.
    ''' </summary>
    Private Sub 天候選択12_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択12_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択12_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択12_Label.Left = 天候文字位置修正(1, 入力文字)
            天候選択12_Label.Text = 入力文字
            天候選択12_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(17) = 18

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 22, column 2 of row 2; flag slot 18 becomes 19.
    ''' </summary>
    Private Sub 天候選択22_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択22_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択22_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択22_Label.Left = 天候文字位置修正(2, 入力文字)
            天候選択22_Label.Text = 入力文字
            天候選択22_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(18) = 19

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 32, column 3 of row 2; flag slot 19 becomes 20.
    ''' </summary>
    Private Sub 天候選択32_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択32_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択32_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択32_Label.Left = 天候文字位置修正(3, 入力文字)
            天候選択32_Label.Text = 入力文字
            天候選択32_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(19) = 20

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 42, column 4 of row 2; flag slot 20 becomes 21.
    ''' </summary>
    Private Sub 天候選択42_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択42_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択42_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択42_Label.Left = 天候文字位置修正(4, 入力文字)
            天候選択42_Label.Text = 入力文字
            天候選択42_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(20) = 21

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 52, column 5 of row 2; flag slot 21 becomes 22.
    ''' </summary>
    Private Sub 天候選択52_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択52_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択52_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択52_Label.Left = 天候文字位置修正(5, 入力文字)
            天候選択52_Label.Text = 入力文字
            天候選択52_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(21) = 22

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 62, column 6 of row 2; flag slot 22 becomes 23.
    ''' </summary>
    Private Sub 天候選択62_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択62_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択62_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択62_Label.Left = 天候文字位置修正(6, 入力文字)
            天候選択62_Label.Text = 入力文字
            天候選択62_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(22) = 23

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 72 is the last cell of row 2, column 7; flag slot 23 becomes 24.
    ''' </summary>
    Private Sub 天候選択72_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択72_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択72_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択72_Label.Left = 天候文字位置修正(7, 入力文字)
            天候選択72_Label.Text = 入力文字
            天候選択72_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(23) = 24

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 03 starts row 3 at flag slot 24 = 3 * 8 + 0, which becomes 25. The column index resets
    ''' to 0.
    ''' </summary>
    Private Sub 天候選択03_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択03_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択03_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択03_Label.Left = 天候文字位置修正(0, 入力文字)
            天候選択03_Label.Text = 入力文字
            天候選択03_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(24) = 25

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 13, column 1 of row 3; flag slot 25 becomes 26.
    ''' </summary>
    Private Sub 天候選択13_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択13_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択13_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択13_Label.Left = 天候文字位置修正(1, 入力文字)
            天候選択13_Label.Text = 入力文字
            天候選択13_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(25) = 26

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 23, column 2 of row 3; flag slot 26 becomes 27.
    ''' </summary>
    Private Sub 天候選択23_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択23_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択23_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択23_Label.Left = 天候文字位置修正(2, 入力文字)
            天候選択23_Label.Text = 入力文字
            天候選択23_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(26) = 27

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 33, column 3 of row 3; flag slot 27 becomes 28.
    ''' </summary>
    Private Sub 天候選択33_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択33_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択33_Label.Text

        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択33_Label.Left = 天候文字位置修正(3, 入力文字)
            天候選択33_Label.Text = 入力文字
            天候選択33_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(27) = 28

        End If
        choiceform1.Dispose()

    End Sub

    ''' <summary>
    ''' Cell 43, column 4 of row 3: flag slot 28 = 3 * 8 + 4 becomes 29, so 天候文字変更フラッグ格納庫 must have
    ''' at least 29 entries.
    ''' </summary>
    Private Sub 天候選択43_Label_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 天候選択43_Label.Click

        Dim choiceform1 As New 天候選択フォームver002

        choiceform1.Opener = Me

        'フォーム起動、値のセット
        choiceform1.FormNumber = 1
        choiceform1.入力以前の文字 = 天候選択43_Label.Text

        ' As in the other handlers, the label's Left, Text and red background change only on OK,
        ' and 天候データ43 keeps the value read from the save data.
        If (choiceform1.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            天候選択43_Label.Left = 天候文字位置修正(4, 入力文字)
            天候選択43_Label.Text = 入力文字
            天候選択43_Label.BackColor = Color.Red

            '上位フォームドロップダウンの数値が変更されていたならば、フラッグを１にする
            天候選択表示数値変更フラッグ = 1
            天候文字変更フラッグ格納庫(28) = 29

        End If
        choiceform1.Dispose()

    End Sub

End Class
