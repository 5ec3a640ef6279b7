Option Strict On



Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the Japan and US technology values and the per-technology point bytes from
    ''' 太平洋の嵐３SaveData, fills every text box, and seeds the 入力値 copies that the click handlers edit
    ''' and the decide button writes back. The base address is the original address shifted by the
    ''' first three variable-size areas, while the remaining-points address also adds the fourth
    ''' area. For example, with a base of 0x1000, Japan's seven 2-byte values occupy 0x1000 to
    ''' 0x100D, and the US block starts at 0x100E, which is why the US address box shows base + 14.
    ''' </summary>
    Private Sub 科学技術開発データ表示()

        科学技術開発基準アドレス = 科学技術データオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア

        科学技術日本アドレスTextBox.Text = Hex(科学技術開発基準アドレス)

        科学技術米国アドレスTextBox.Text = Hex(科学技術開発基準アドレス + 14)

        ' One cursor walks both country blocks back to back. The decide button repeats the same
        ' walk from 科学技術開発基準アドレス, so the read order here and the write order there must stay
        ' identical or values would land in the wrong slots.
        Dim リードライトアドレス As Integer = 科学技術開発基準アドレス  'リードライトアドレス
        ' In both 2-D arrays the second index is the country, 0 for Japan and 1 for the US. The
        ' first index is the technology, 0 to 6, in the order listed above 技術ポイント入力.
        Dim 国番号 As Integer '日本・米国
        Dim 技術番号 As Integer '項目
        ' Country is the outer loop and technology the inner one, so memory holds Japan items 0 to
        ' 6 and then US items 0 to 6. The 14 reads of 2 bytes each move the cursor 28 bytes in
        ' total.
        For 国番号 = 0 To 1
            ' Each value is read as two bytes with 数値２バイトリード, and the cursor then moves by 2 to
            ' the next item.
            For 技術番号 = 0 To 6
                科学技術開発データ(技術番号, 国番号) = 数値２バイトリード(リードライトアドレス)
                リードライトアドレス = リードライトアドレス + 2

            Next 技術番号
        Next 国番号

        'テキストボックスに書き込み
        日本磁気魚雷TextBox.Text = CStr(科学技術開発データ(0, 0))
        科学技術開発データ入力値(0, 0) = 科学技術開発データ(0, 0)
        日本ＶＴヒューズTextBox.Text = CStr(科学技術開発データ(1, 0))
        科学技術開発データ入力値(1, 0) = 科学技術開発データ(1, 0)
        日本レーダーTextBox.Text = CStr(科学技術開発データ(2, 0))
        科学技術開発データ入力値(2, 0) = 科学技術開発データ(2, 0)
        日本液化石炭TextBox.Text = CStr(科学技術開発データ(3, 0))
        科学技術開発データ入力値(3, 0) = 科学技術開発データ(3, 0)
        日本シュノーケルTextBox.Text = CStr(科学技術開発データ(4, 0))
        科学技術開発データ入力値(4, 0) = 科学技術開発データ(4, 0)
        日本ソナーTextBox.Text = CStr(科学技術開発データ(5, 0))
        科学技術開発データ入力値(5, 0) = 科学技術開発データ(5, 0)
        日本核兵器TextBox.Text = CStr(科学技術開発データ(6, 0))
        科学技術開発データ入力値(6, 0) = 科学技術開発データ(6, 0)

        アメリカ磁気魚雷TextBox.Text = CStr(科学技術開発データ(0, 1))
        科学技術開発データ入力値(0, 1) = 科学技術開発データ(0, 1)
        アメリカＶＴヒューズTextBox.Text = CStr(科学技術開発データ(1, 1))
        科学技術開発データ入力値(1, 1) = 科学技術開発データ(1, 1)
        アメリカレーダーTextBox.Text = CStr(科学技術開発データ(2, 1))
        科学技術開発データ入力値(2, 1) = 科学技術開発データ(2, 1)
        アメリカ液化石炭TextBox.Text = CStr(科学技術開発データ(3, 1))
        科学技術開発データ入力値(3, 1) = 科学技術開発データ(3, 1)
        アメリカシュノーケルTextBox.Text = CStr(科学技術開発データ(4, 1))
        科学技術開発データ入力値(4, 1) = 科学技術開発データ(4, 1)
        アメリカソナーTextBox.Text = CStr(科学技術開発データ(5, 1))
        科学技術開発データ入力値(5, 1) = 科学技術開発データ(5, 1)
        アメリカ核兵器TextBox.Text = CStr(科学技術開発データ(6, 1))
        科学技術開発データ入力値(6, 1) = 科学技術開発データ(6, 1)

        技術差磁気魚雷TextBox.Text = CStr(科学技術開発データ(0, 0) - 科学技術開発データ(0, 1))
        技術差ＶＴヒューズTextBox.Text = CStr(科学技術開発データ(1, 0) - 科学技術開発データ(1, 1))
        技術差レーダーTextBox.Text = CStr(科学技術開発データ(2, 0) - 科学技術開発データ(2, 1))
        技術差液化石炭TextBox.Text = CStr(科学技術開発データ(3, 0) - 科学技術開発データ(3, 1))
        技術差シュノーケルTextBox.Text = CStr(科学技術開発データ(4, 0) - 科学技術開発データ(4, 1))
        技術差ソナーTextBox.Text = CStr(科学技術開発データ(5, 0) - 科学技術開発データ(5, 1))
        技術差核兵器TextBox.Text = CStr(科学技術開発データ(6, 0) - 科学技術開発データ(6, 1))

        科学技術開発残りポイントアドレス = 科学技術開発残りポイントオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア

        ' The allocation total is a single byte at the remaining-points address. It seeds both
        ' 科学技術開発設定ポイント合計値 and the editable copy 科学技術開発設定ポイント入力値, so the setting handler starts
        ' from the value on file.
        Dim 設定値 As Byte = 太平洋の嵐３SaveData(科学技術開発残りポイントアドレス)

        設定値TextBox.Text = CStr(設定値)
        科学技術開発設定ポイント合計値 = 設定値
        科学技術開発設定ポイント入力値 = 設定値

        科学技術開発ポイントアドレス = 科学技術開発ポイントオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア

        科学技術ポイントアドレスTextBox.Text = Hex(科学技術開発ポイントアドレス)

        科学技術設定値アドレスTextBox.Text = Hex(科学技術開発残りポイントアドレス)

        リードライトアドレス = 科学技術開発ポイントアドレス
        ' The seven per-technology points are one byte each and lie next to each other from
        ' 科学技術開発ポイントアドレス. This differs from the 2-byte level values read above, so the cursor
        ' steps by 1.
        For 技術番号 = 0 To 6
            科学技術開発ポイント(技術番号) = 太平洋の嵐３SaveData(リードライトアドレス)
            リードライトアドレス = リードライトアドレス + 1
        Next

        磁気魚雷技術ポイントTextBox.Text = CStr(科学技術開発ポイント(0))
        ＶＴヒューズ技術ポイントTextBox.Text = CStr(科学技術開発ポイント(1))
        レーダー技術ポイントTextBox.Text = CStr(科学技術開発ポイント(2))
        液化石炭技術ポイントTextBox.Text = CStr(科学技術開発ポイント(3))
        シュノーケル技術ポイントTextBox.Text = CStr(科学技術開発ポイント(4))
        ソナー技術ポイントTextBox.Text = CStr(科学技術開発ポイント(5))
        核兵器技術ポイントTextBox.Text = CStr(科学技術開発ポイント(6))

        ' Remaining points are not read from the data; they are derived as the total minus the sum
        ' of the seven allocations. For example, a total of 20 with allocations 3, 2, 0, 5, 0, 1,
        ' 4 (sum 15) gives 5. 技術ポイント入力 later uses this value as its budget.
        Dim 残りポイント As Byte

        残りポイント = 設定値 - (科学技術開発ポイント(0) + 科学技術開発ポイント(1) + 科学技術開発ポイント(2) + 科学技術開発ポイント(3) + 科学技術開発ポイント(4) + 科学技術開発ポイント(5) + 科学技術開発ポイント(6))

        残りポイントTextBox.Text = CStr(残りポイント)
        科学技術開発残りポイント = 残りポイント

    End Sub




    '科学技術技術開発データ値をテキストボックスクリックした時の処理

    Private Sub 日本磁気魚雷TextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles 日本磁気魚雷TextBox.MouseClick

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(0, 0)
        ' This snapshot of the starting value is compared with 入力数字 after the dialog closes. That
        ' tells a real change apart from pressing OK with the same number, and the shared field
        ' must be where the dialog leaves its result.
        Dim 入力数字一時記憶 As Integer = 入力数字

        ' A fresh dialog is created on each click and disposed at the end of the handler, whether
        ' or not the user confirms.
        Dim 数値入力フォーム As New 数値入力フォームver002()
        数値入力フォーム.Opener = Me
        ' The dialog receives FormNumber 2, a cap of 9999, the current value as its previous
        ' value, and flag 0. Only the total-points handler passes a different cap and flag.
        FormNumber = 2
        数値入力フォーム.FormNumber = CByte(FormNumber)
        数値入力フォーム.ＭＡＸ入力数字 = 9999
        数値入力フォーム.入力以前の数値 = 入力数字
        数値入力フォーム.泊地無限フラッグ = 0

        ' Only an OK result is applied. Any other result leaves the arrays, colors and change flag
        ' as they were.
        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            ' On a change, the edited box and its difference box turn red, and only the 入力値 copy
            ' is updated, while 科学技術開発データ keeps the value read from file. The difference is
            ' recomputed from the input copies as Japan minus US, and the change flag enables the
            ' decide button's write-back.
            If 入力数字 <> 入力数字一時記憶 Then


                日本磁気魚雷TextBox.BackColor = Color.Red
                日本磁気魚雷TextBox.Text = CStr(入力数字)
                科学技術開発データ入力値(0, 0) = 入力数字
                技術差磁気魚雷TextBox.Text = CStr(科学技術開発データ入力値(0, 0) - 科学技術開発データ入力値(0, 1))
                技術差磁気魚雷TextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1


            End If

        End If
        数値入力フォーム.Dispose()

    End Sub

    ''' <summary>
    ''' Same flow as the magnetic-torpedo handler, for Japan index (1, 0). Its difference is
    ''' recomputed against the US copy at (1, 1), not against the value read from file.
    ''' </summary>
    Private Sub 日本ＶＴヒューズTextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles 日本ＶＴヒューズTextBox.MouseClick

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(1, 0)
        Dim 入力数字一時記憶 As Integer = 入力数字

        Dim 数値入力フォーム As New 数値入力フォームver002()
        数値入力フォーム.Opener = Me
        FormNumber = 2
        数値入力フォーム.FormNumber = CByte(FormNumber)
        数値入力フォーム.ＭＡＸ入力数字 = 9999
        数値入力フォーム.入力以前の数値 = 入力数字
        数値入力フォーム.泊地無限フラッグ = 0

        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            If 入力数字 <> 入力数字一時記憶 Then


                日本ＶＴヒューズTextBox.BackColor = Color.Red
                日本ＶＴヒューズTextBox.Text = CStr(入力数字)
                科学技術開発データ入力値(1, 0) = 入力数字
                技術差ＶＴヒューズTextBox.Text = CStr(科学技術開発データ入力値(1, 0) - 科学技術開発データ入力値(1, 1))
                技術差ＶＴヒューズTextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1


            End If

        End If
        数値入力フォーム.Dispose()

    End Sub

    ''' <summary>
    ''' Same flow for Japan radar at (2, 0). Because the difference uses both input copies, an
    ''' earlier unsaved US radar edit is already reflected in it.
    ''' </summary>
    Private Sub 日本レーダーTextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles 日本レーダーTextBox.MouseClick

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(2, 0)
        Dim 入力数字一時記憶 As Integer = 入力数字

        Dim 数値入力フォーム As New 数値入力フォームver002()
        数値入力フォーム.Opener = Me
        FormNumber = 2
        数値入力フォーム.FormNumber = CByte(FormNumber)
        数値入力フォーム.ＭＡＸ入力数字 = 9999
        数値入力フォーム.入力以前の数値 = 入力数字
        数値入力フォーム.泊地無限フラッグ = 0

        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            If 入力数字 <> 入力数字一時記憶 Then


                日本レーダーTextBox.BackColor = Color.Red
                日本レーダーTextBox.Text = CStr(入力数字)
                科学技術開発データ入力値(2, 0) = 入力数字
                技術差レーダーTextBox.Text = CStr(科学技術開発データ入力値(2, 0) - 科学技術開発データ入力値(2, 1))
                技術差レーダーTextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1


            End If

        End If
        数値入力フォーム.Dispose()

    End Sub

    ''' <summary>
    ''' Same flow for Japan liquefied coal at (3, 0), with the difference taken against the US copy
    ''' at (3, 1).
    ''' </summary>
    Private Sub 日本液化石炭TextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles 日本液化石炭TextBox.MouseClick

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(3, 0)
        Dim 入力数字一時記憶 As Integer = 入力数字

        Dim 数値入力フォーム As New 数値入力フォームver002()
        数値入力フォーム.Opener = Me
        FormNumber = 2
        数値入力フォーム.FormNumber = CByte(FormNumber)
        数値入力フォーム.ＭＡＸ入力数字 = 9999
        数値入力フォーム.入力以前の数値 = 入力数字
        数値入力フォーム.泊地無限フラッグ = 0

        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            If 入力数字 <> 入力数字一時記憶 Then


                日本液化石炭TextBox.BackColor = Color.Red
                日本液化石炭TextBox.Text = CStr(入力数字)
                科学技術開発データ入力値(3, 0) = 入力数字
                技術差液化石炭TextBox.Text = CStr(科学技術開発データ入力値(3, 0) - 科学技術開発データ入力値(3, 1))
                技術差液化石炭TextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1


            End If

        End If
        数値入力フォーム.Dispose()
    End Sub

    ''' <summary>
    ''' Same flow for Japan snorkel at (4, 0), with the difference taken against the US copy at (4,
    ''' 1).
    ''' </summary>
    Private Sub 日本シュノーケルTextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles 日本シュノーケルTextBox.MouseClick

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(4, 0)
        Dim 入力数字一時記憶 As Integer = 入力数字

        Dim 数値入力フォーム As New 数値入力フォームver002()
        数値入力フォーム.Opener = Me
        FormNumber = 2
        数値入力フォーム.FormNumber = CByte(FormNumber)
        数値入力フォーム.ＭＡＸ入力数字 = 9999
        数値入力フォーム.入力以前の数値 = 入力数字
        数値入力フォーム.泊地無限フラッグ = 0

        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            If 入力数字 <> 入力数字一時記憶 Then


                日本シュノーケルTextBox.BackColor = Color.Red
                日本シュノーケルTextBox.Text = CStr(入力数字)
                科学技術開発データ入力値(4, 0) = 入力数字
                技術差シュノーケルTextBox.Text = CStr(科学技術開発データ入力値(4, 0) - 科学技術開発データ入力値(4, 1))
                技術差シュノーケルTextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1


            End If

        End If
        数値入力フォーム.Dispose()

    End Sub

    ''' <summary>
    ''' Same flow for Japan sonar at (5, 0), with the difference taken against the US copy at (5,
    ''' 1).
    ''' </summary>
    Private Sub 日本ソナーTextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles 日本ソナーTextBox.MouseClick

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(5, 0)
        Dim 入力数字一時記憶 As Integer = 入力数字

        Dim 数値入力フォーム As New 数値入力フォームver002()
        数値入力フォーム.Opener = Me
        FormNumber = 2
        数値入力フォーム.FormNumber = CByte(FormNumber)
        数値入力フォーム.ＭＡＸ入力数字 = 9999
        数値入力フォーム.入力以前の数値 = 入力数字
        数値入力フォーム.泊地無限フラッグ = 0

        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            If 入力数字 <> 入力数字一時記憶 Then


                日本ソナーTextBox.BackColor = Color.Red
                日本ソナーTextBox.Text = CStr(入力数字)
                科学技術開発データ入力値(5, 0) = 入力数字
                技術差ソナーTextBox.Text = CStr(科学技術開発データ入力値(5, 0) - 科学技術開発データ入力値(5, 1))
                技術差ソナーTextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1


            End If

        End If
        数値入力フォーム.Dispose()

    End Sub

    ''' <summary>
    ''' Same flow for Japan nuclear weapons at (6, 0), with the difference taken against the US copy
    ''' at (6, 1).
    ''' </summary>
    Private Sub 日本核兵器TextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles 日本核兵器TextBox.MouseClick

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(6, 0)
        Dim 入力数字一時記憶 As Integer = 入力数字

        Dim 数値入力フォーム As New 数値入力フォームver002()
        数値入力フォーム.Opener = Me
        FormNumber = 2
        数値入力フォーム.FormNumber = CByte(FormNumber)
        数値入力フォーム.ＭＡＸ入力数字 = 9999
        数値入力フォーム.入力以前の数値 = 入力数字
        数値入力フォーム.泊地無限フラッグ = 0

        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            If 入力数字 <> 入力数字一時記憶 Then


                日本核兵器TextBox.BackColor = Color.Red
                日本核兵器TextBox.Text = CStr(入力数字)
                科学技術開発データ入力値(6, 0) = 入力数字
                技術差核兵器TextBox.Text = CStr(科学技術開発データ入力値(6, 0) - 科学技術開発データ入力値(6, 1))
                技術差核兵器TextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1


            End If

        End If
        数値入力フォーム.Dispose()

    End Sub

    ''' <summary>
    ''' The US handlers repeat the Japan flow with country index 1, but the difference is still
    ''' Japan minus US. Raising the US value therefore lowers the shown difference: Japan 120 and US
    ''' 150 give -30.
    ''' </summary>
    Private Sub アメリカ磁気魚雷TextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles アメリカ磁気魚雷TextBox.MouseClick

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(0, 1)
        Dim 入力数字一時記憶 As Integer = 入力数字

        Dim 数値入力フォーム As New 数値入力フォームver002()
        数値入力フォーム.Opener = Me
        FormNumber = 2
        数値入力フォーム.FormNumber = CByte(FormNumber)
        数値入力フォーム.ＭＡＸ入力数字 = 9999
        数値入力フォーム.入力以前の数値 = 入力数字
        数値入力フォーム.泊地無限フラッグ = 0

        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            If 入力数字 <> 入力数字一時記憶 Then


                アメリカ磁気魚雷TextBox.BackColor = Color.Red
                アメリカ磁気魚雷TextBox.Text = CStr(入力数字)
                科学技術開発データ入力値(0, 1) = 入力数字
                技術差磁気魚雷TextBox.Text = CStr(科学技術開発データ入力値(0, 0) - 科学技術開発データ入力値(0, 1))
                技術差磁気魚雷TextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1


            End If

        End If
        数値入力フォーム.Dispose()

    End Sub

    ''' <summary>
    ''' Same flow for the US VT fuze at (1, 1). It shares its difference box with the Japan VT fuze
    ''' handler.
    ''' </summary>
    Private Sub アメリカＶＴヒューズTextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles アメリカＶＴヒューズTextBox.MouseClick

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(1, 1)
        Dim 入力数字一時記憶 As Integer = 入力数字

        Dim 数値入力フォーム As New 数値入力フォームver002()
        数値入力フォーム.Opener = Me
        FormNumber = 2
        数値入力フォーム.FormNumber = CByte(FormNumber)
        数値入力フォーム.ＭＡＸ入力数字 = 9999
        数値入力フォーム.入力以前の数値 = 入力数字
        数値入力フォーム.泊地無限フラッグ = 0

        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            If 入力数字 <> 入力数字一時記憶 Then


                アメリカＶＴヒューズTextBox.BackColor = Color.Red
                アメリカＶＴヒューズTextBox.Text = CStr(入力数字)
                科学技術開発データ入力値(1, 1) = 入力数字
                技術差ＶＴヒューズTextBox.Text = CStr(科学技術開発データ入力値(1, 0) - 科学技術開発データ入力値(1, 1))
                技術差ＶＴヒューズTextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1


            End If

        End If
        数値入力フォーム.Dispose()

    End Sub

    ''' <summary>
    ''' Same flow for US radar at (2, 1), recomputing the shared radar difference from both input
    ''' copies.
    ''' </summary>
    Private Sub アメリカレーダーTextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles アメリカレーダーTextBox.MouseClick

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(2, 1)
        Dim 入力数字一時記憶 As Integer = 入力数字

        Dim 数値入力フォーム As New 数値入力フォームver002()
        数値入力フォーム.Opener = Me
        FormNumber = 2
        数値入力フォーム.FormNumber = CByte(FormNumber)
        数値入力フォーム.ＭＡＸ入力数字 = 9999
        数値入力フォーム.入力以前の数値 = 入力数字
        数値入力フォーム.泊地無限フラッグ = 0

        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            If 入力数字 <> 入力数字一時記憶 Then


                アメリカレーダーTextBox.BackColor = Color.Red
                アメリカレーダーTextBox.Text = CStr(入力数字)
                科学技術開発データ入力値(2, 1) = 入力数字
                技術差レーダーTextBox.Text = CStr(科学技術開発データ入力値(2, 0) - 科学技術開発データ入力値(2, 1))
                技術差レーダーTextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1


            End If

        End If
        数値入力フォーム.Dispose()

    End Sub

    ''' <summary>
    ''' Same flow for US liquefied coal at (3, 1), recomputing the shared liquefied-coal difference.
    ''' </summary>
    Private Sub アメリカ液化石炭TextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles アメリカ液化石炭TextBox.MouseClick

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(3, 1)
        Dim 入力数字一時記憶 As Integer = 入力数字

        Dim 数値入力フォーム As New 数値入力フォームver002()
        数値入力フォーム.Opener = Me
        FormNumber = 2
        数値入力フォーム.FormNumber = CByte(FormNumber)
        数値入力フォーム.ＭＡＸ入力数字 = 9999
        数値入力フォーム.入力以前の数値 = 入力数字
        数値入力フォーム.泊地無限フラッグ = 0

        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            If 入力数字 <> 入力数字一時記憶 Then


                アメリカ液化石炭TextBox.BackColor = Color.Red
                アメリカ液化石炭TextBox.Text = CStr(入力数字)
                科学技術開発データ入力値(3, 1) = 入力数字
                技術差液化石炭TextBox.Text = CStr(科学技術開発データ入力値(3, 0) - 科学技術開発データ入力値(3, 1))
                技術差液化石炭TextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1


            End If

        End If
        数値入力フォーム.Dispose()

    End Sub

    ''' <summary>
    ''' Same flow for the US snorkel at (4, 1), recomputing the shared snorkel difference.
    ''' </summary>
    Private Sub アメリカシュノーケルTextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles アメリカシュノーケルTextBox.MouseClick

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(4, 1)
        Dim 入力数字一時記憶 As Integer = 入力数字

        Dim 数値入力フォーム As New 数値入力フォームver002()
        数値入力フォーム.Opener = Me
        FormNumber = 2
        数値入力フォーム.FormNumber = CByte(FormNumber)
        数値入力フォーム.ＭＡＸ入力数字 = 9999
        数値入力フォーム.入力以前の数値 = 入力数字
        数値入力フォーム.泊地無限フラッグ = 0

        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            If 入力数字 <> 入力数字一時記憶 Then


                アメリカシュノーケルTextBox.BackColor = Color.Red
                アメリカシュノーケルTextBox.Text = CStr(入力数字)
                科学技術開発データ入力値(4, 1) = 入力数字
                技術差シュノーケルTextBox.Text = CStr(科学技術開発データ入力値(4, 0) - 科学技術開発データ入力値(4, 1))
                技術差シュノーケルTextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1


            End If

        End If
        数値入力フォーム.Dispose()

    End Sub

    ''' <summary>
    ''' Same flow for US sonar at (5, 1), recomputing the shared sonar difference.
    ''' </summary>
    Private Sub アメリカソナーTextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles アメリカソナーTextBox.MouseClick

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(5, 1)
        Dim 入力数字一時記憶 As Integer = 入力数字

        Dim 数値入力フォーム As New 数値入力フォームver002()
        数値入力フォーム.Opener = Me
        FormNumber = 2
        数値入力フォーム.FormNumber = CByte(FormNumber)
        数値入力フォーム.ＭＡＸ入力数字 = 9999
        数値入力フォーム.入力以前の数値 = 入力数字
        数値入力フォーム.泊地無限フラッグ = 0

        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            If 入力数字 <> 入力数字一時記憶 Then


                アメリカソナーTextBox.BackColor = Color.Red
                アメリカソナーTextBox.Text = CStr(入力数字)
                科学技術開発データ入力値(5, 1) = 入力数字
                技術差ソナーTextBox.Text = CStr(科学技術開発データ入力値(5, 0) - 科学技術開発データ入力値(5, 1))
                技術差ソナーTextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1


            End If

        End If
        数値入力フォーム.Dispose()

    End Sub

    ''' <summary>
    ''' Same flow for US nuclear weapons at (6, 1), recomputing the shared nuclear-weapons
    ''' difference.
    ''' </summary>
    Private Sub アメリカ核兵器TextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles アメリカ核兵器TextBox.MouseClick

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(6, 1)
        Dim 入力数字一時記憶 As Integer = 入力数字

        Dim 数値入力フォーム As New 数値入力フォームver002()
        数値入力フォーム.Opener = Me
        FormNumber = 2
        数値入力フォーム.FormNumber = CByte(FormNumber)
        数値入力フォーム.ＭＡＸ入力数字 = 9999
        数値入力フォーム.入力以前の数値 = 入力数字
        数値入力フォーム.泊地無限フラッグ = 0

        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            If 入力数字 <> 入力数字一時記憶 Then


                アメリカ核兵器TextBox.BackColor = Color.Red
                アメリカ核兵器TextBox.Text = CStr(入力数字)
                科学技術開発データ入力値(6, 1) = 入力数字
                技術差核兵器TextBox.Text = CStr(科学技術開発データ入力値(6, 0) - 科学技術開発データ入力値(6, 1))
                技術差核兵器TextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1


            End If

        End If
        数値入力フォーム.Dispose()

    End Sub

    ''' <summary>
    ''' Edits the allocation total, passing the dialog a cap of 63 and flag 254. On a change,
    ''' remaining points become the new total minus the current allocations. For example, raising
    ''' the total from 20 to 25 with allocations summing 15 gives 10. The new total goes only to
    ''' 科学技術開発設定ポイント入力値, which the decide button writes; 科学技術開発設定ポイント合計値 is left unchanged here.
    ''' </summary>
    Private Sub 設定値TextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles 設定値TextBox.MouseClick

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = CInt(科学技術開発設定ポイント入力値)
        ' Besides serving the change test, this local is reused inside the change branch to hold
        ' the recomputed remaining points.
        Dim 入力数字一時記憶 As Integer = 入力数字

        Dim 数値入力フォーム As New 数値入力フォームver002()
        数値入力フォーム.Opener = Me
        FormNumber = 2
        数値入力フォーム.FormNumber = CByte(FormNumber)

        数値入力フォーム.ＭＡＸ入力数字 = 63

        数値入力フォーム.入力以前の数値 = 入力数字

        数値入力フォーム.泊地無限フラッグ = 254

        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            If 入力数字 <> 入力数字一時記憶 Then

                設定値TextBox.BackColor = Color.Red
                設定値TextBox.Text = CStr(入力数字)
                科学技術開発設定ポイント入力値 = CByte(入力数字)

                '残りポイントテキストボックス書き込み
                入力数字一時記憶 = 入力数字 - (科学技術開発ポイント(0) + 科学技術開発ポイント(1) + 科学技術開発ポイント(2) + 科学技術開発ポイント(3) + 科学技術開発ポイント(4) + 科学技術開発ポイント(5) + 科学技術開発ポイント(6))
                残りポイントTextBox.Text = CStr(入力数字一時記憶)
                科学技術開発残りポイント = CByte(入力数字一時記憶)
                科学技術開発表示数値変更フラッグ = 1

            End If

        End If
        数値入力フォーム.Dispose()

    End Sub


    ''' <summary>
    ''' All seven allocation boxes hand their technology index and their own box to 技術ポイント入力, so the
    ''' budget logic lives in one place.
    ''' </summary>
    Private Sub 磁気魚雷技術ポイントTextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles 磁気魚雷技術ポイントTextBox.MouseClick
        技術ポイント入力(0, 磁気魚雷技術ポイントTextBox)
    End Sub

    ''' <summary>
    ''' Index 1 selects the VT fuze slot in 科学技術開発ポイント and at the point address.
    ''' </summary>
    Private Sub ＶＴヒューズ技術ポイントTextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles ＶＴヒューズ技術ポイントTextBox.MouseClick
        技術ポイント入力(1, ＶＴヒューズ技術ポイントTextBox)
    End Sub

    Private Sub レーダー技術ポイントTextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles レーダー技術ポイントTextBox.MouseClick
        技術ポイント入力(2, レーダー技術ポイントTextBox)
    End Sub

    Private Sub 液化石炭技術ポイントTextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles 液化石炭技術ポイントTextBox.MouseClick
        技術ポイント入力(3, 液化石炭技術ポイントTextBox)
    End Sub

    Private Sub シュノーケル技術ポイントTextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles シュノーケル技術ポイントTextBox.MouseClick
        技術ポイント入力(4, シュノーケル技術ポイントTextBox)
    End Sub

    Private Sub ソナー技術ポイントTextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles ソナー技術ポイントTextBox.MouseClick
        技術ポイント入力(5, ソナー技術ポイントTextBox)
    End Sub

    Private Sub 核兵器技術ポイントTextBox_MouseClick(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles 核兵器技術ポイントTextBox.MouseClick
        技術ポイント入力(6, 核兵器技術ポイントTextBox)
    End Sub

    '技術番号: 磁気魚雷 0, ＶＴヒューズ 1, レーダー 2, 液化石炭 3, シュノーケル 4, ソナー 5, 核兵器 6
    Private Sub 技術ポイント入力(技術番号 As Integer, 技術ポイントTextBox As TextBox)

        ' This is the upper limit passed to the dialog: the technology's current points plus the
        ' unallocated remainder, clamped to 9.
        Dim 入力値最大値 As Integer

        科学技術開発メッセージTextBox.Text = ""

        ' The dialog opens only when something can be moved, meaning unallocated points exist or
        ' this technology holds points that can be lowered. Otherwise only the message box is set.
        If (科学技術開発残りポイント > 0) OrElse (科学技術開発ポイント(技術番号) <> 0) Then

            入力値最大値 = 科学技術開発残りポイント + 科学技術開発ポイント(技術番号)

            ' For example, remaining 4 and current 3 give 7. Remaining 8 and current 5 give 13,
            ' which is clamped to 9.
            If 入力値最大値 >= 9 Then
                入力値最大値 = 9
            End If

            入力数字 = 科学技術開発ポイント(技術番号)
            ' The old value is kept so that both the change test and the remaining-points
            ' adjustment below can use it.
            Dim 入力数字一時記憶 As Integer = 入力数字


            Dim 数値入力フォーム As New 数値入力フォームver002()
            数値入力フォーム.Opener = Me
            ' The dialog gets the same FormNumber and flag as the level handlers, but its cap is
            ' the computed budget instead of a fixed number.
            FormNumber = 2
            数値入力フォーム.FormNumber = CByte(FormNumber)
            数値入力フォーム.ＭＡＸ入力数字 = 入力値最大値
            数値入力フォーム.入力以前の数値 = 入力数字
            数値入力フォーム.泊地無限フラッグ = 0

            If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                ' Unlike the level handlers, this branch writes straight into 科学技術開発ポイント, the
                ' array that the display routine filled and the decide button writes. There is no
                ' separate input copy, which is why cancelling must reload.
                If 入力数字 <> 入力数字一時記憶 Then

                    技術ポイントTextBox.BackColor = Color.Red
                    技術ポイントTextBox.Text = CStr(入力数字)

                    ' Remaining points move by the size of the change: lowering an allocation
                    ' returns the difference and raising it spends the difference. With remaining
                    ' 4 and an old value of 3, a new value of 1 gives 4 + 2 = 6, and a new value
                    ' of 7 gives 4 - 4 = 0.
                    If 入力数字 < 入力数字一時記憶 Then
                        入力値最大値 = 入力数字一時記憶 - 入力数字 + 科学技術開発残りポイント
                    Else
                        入力値最大値 = 科学技術開発残りポイント - (入力数字 - 入力数字一時記憶)
                    End If

                    残りポイントTextBox.Text = CStr(入力値最大値)
                    科学技術開発残りポイント = CByte(入力値最大値)
                    科学技術開発ポイント(技術番号) = CByte(入力数字)
                    科学技術開発表示数値変更フラッグ = 1

                End If

            End If
            数値入力フォーム.Dispose()

        Else
            科学技術開発メッセージTextBox.Text = "割り振る技術ポイントがありません"
        End If


    End Sub


    ''' <summary>
    ''' Writes only when the change flag is set: first the 14 level values as 2-byte writes, at the
    ''' same addresses and in the same order as the read, then the seven allocations as single
    ''' bytes, then the total byte. It then clears the flag and calls 科学技術開発ver001_Load. With no
    ''' change, it only calls the load.
    ''' </summary>
    Private Sub 科学技術開発決定Button_Click(eventSender As Object, eventArgs As System.EventArgs) Handles 科学技術開発決定Button.Click

        ' The flag is set to 1 by any handler that applied a changed value, and it is the only
        ' trigger for writing.
        If 科学技術開発表示数値変更フラッグ = 1 Then

            '科学技術開発データ表示で読んだアドレスへ書き戻す
            Dim リードライトアドレス As Integer = 科学技術開発基準アドレス
            ' The same index meaning as in the display routine applies here, 0 for Japan and 1 for
            ' the US.
            Dim 国番号 As Integer '日本・米国
            Dim 技術番号 As Integer '項目
            For 国番号 = 0 To 1
                For 技術番号 = 0 To 6
                    データ２バイトライト(リードライトアドレス, 科学技術開発データ入力値(技術番号, 国番号))
                    リードライトアドレス = リードライトアドレス + 2
                Next 技術番号
            Next 国番号

            リードライトアドレス = 科学技術開発ポイントアドレス
            ' The allocation bytes are written from 科学技術開発ポイント. The remaining count itself is
            ' never written, only the total, which matches the display routine deriving remaining
            ' points as total minus allocations.
            For 技術番号 = 0 To 6
                データ１バイトライト(リードライトアドレス, 科学技術開発ポイント(技術番号))
                リードライトアドレス = リードライトアドレス + 1
            Next

            データ１バイトライト(科学技術開発残りポイントアドレス, 科学技術開発設定ポイント入力値)

            科学技術開発表示数値変更フラッグ = 0
            科学技術開発ver001_Load()
            'ロードでメッセージが消されるので、その後に表示
            科学技術開発メッセージTextBox.Text = "データを修正しました"

        Else
            科学技術開発ver001_Load()
        End If

    End Sub

    ''' <summary>
    ''' The flag is cleared before the reload, so discarded edits cannot be written by a later press
    ''' of the decide button.
    ''' </summary>
    Private Sub 科学技術開発キャンセルButton_Click(eventSender As Object, eventArgs As System.EventArgs) Handles 科学技術開発キャンセルButton.Click

        '技術ポイントは入力時に科学技術開発ポイントへ直接入るので、データから読み直して戻す
        科学技術開発表示数値変更フラッグ = 0
        科学技術開発ver001_Load()

    End Sub


    ''' <summary>
    ''' One hover handler is shared by all 22 editable boxes. It saves the box's current color
    ''' before turning it yellow-green, so that a box already marked red can get red back when the
    ''' pointer leaves.
    ''' </summary>
    Private Sub 科学技術開発TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 日本磁気魚雷TextBox.MouseEnter, _
        日本ＶＴヒューズTextBox.MouseEnter, _
        日本レーダーTextBox.MouseEnter, _
        日本液化石炭TextBox.MouseEnter, _
        日本シュノーケルTextBox.MouseEnter, _
        日本ソナーTextBox.MouseEnter, _
        日本核兵器TextBox.MouseEnter, _
        アメリカ磁気魚雷TextBox.MouseEnter, _
        アメリカＶＴヒューズTextBox.MouseEnter, _
        アメリカレーダーTextBox.MouseEnter, _
        アメリカ液化石炭TextBox.MouseEnter, _
        アメリカシュノーケルTextBox.MouseEnter, _
        アメリカソナーTextBox.MouseEnter, _
        アメリカ核兵器TextBox.MouseEnter, _
        磁気魚雷技術ポイントTextBox.MouseEnter, _
        ＶＴヒューズ技術ポイントTextBox.MouseEnter, _
        レーダー技術ポイントTextBox.MouseEnter, _
        液化石炭技術ポイントTextBox.MouseEnter, _
        シュノーケル技術ポイントTextBox.MouseEnter, _
        ソナー技術ポイントTextBox.MouseEnter, _
        核兵器技術ポイントTextBox.MouseEnter, _
        設定値TextBox.MouseEnter
        ' CType throws if this handler is ever attached to a sender that is not a TextBox.
        Dim 対象TextBox As TextBox = CType(sender, TextBox)
        ' Only one saved color exists, shared by all 22 boxes, so each leave restores whatever
        ' color the most recent enter recorded.
        TextBoxバックカラー1 = 対象TextBox.BackColor
        対象TextBox.BackColor = Color.GreenYellow
    End Sub
    ''' <summary>
    ''' This is the counterpart of the enter handler for the same 22 boxes and depends on the color
    ''' the enter handler saved.
    ''' </summary>
    Private Sub 科学技術開発TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 日本磁気魚雷TextBox.MouseLeave, _
        日本ＶＴヒューズTextBox.MouseLeave, _
        日本レーダーTextBox.MouseLeave, _
        日本液化石炭TextBox.MouseLeave, _
        日本シュノーケルTextBox.MouseLeave, _
        日本ソナーTextBox.MouseLeave, _
        日本核兵器TextBox.MouseLeave, _
        アメリカ磁気魚雷TextBox.MouseLeave, _
        アメリカＶＴヒューズTextBox.MouseLeave, _
        アメリカレーダーTextBox.MouseLeave, _
        アメリカ液化石炭TextBox.MouseLeave, _
        アメリカシュノーケルTextBox.MouseLeave, _
        アメリカソナーTextBox.MouseLeave, _
        アメリカ核兵器TextBox.MouseLeave, _
        磁気魚雷技術ポイントTextBox.MouseLeave, _
        ＶＴヒューズ技術ポイントTextBox.MouseLeave, _
        レーダー技術ポイントTextBox.MouseLeave, _
        液化石炭技術ポイントTextBox.MouseLeave, _
        シュノーケル技術ポイントTextBox.MouseLeave, _
        ソナー技術ポイントTextBox.MouseLeave, _
        核兵器技術ポイントTextBox.MouseLeave, _
        設定値TextBox.MouseLeave
        ' A box that was red before the hover gets red back from the saved color. A box clicked
        ' red during the hover fails the check and stays red.
        Dim 対象TextBox As TextBox = CType(sender, TextBox)
        'クリックで赤に変わっていたら、その色を残す
        If 対象TextBox.BackColor = Color.GreenYellow Then
            対象TextBox.BackColor = CType(TextBoxバックカラー1, Color)
        End If
    End Sub


End Class
