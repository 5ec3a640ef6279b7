' Reads one aircraft's performance and mission values from the loaded data at fixed offsets from
' 航空機名動的インデックス, shows them, and lets the user edit them through a modal number-entry dialog. Each
' 表示 routine reads one or two bytes with 数値１バイトリード or 数値２バイトリード, writes the number into its
' TextBox and keeps it in a matching 入力値 field, so 航空機名動的インデックス must already point at the chosen
' aircraft before these routines run. Each MouseClick handler needs a selected aircraft, opens
' 数値入力フォームver002 with that 入力値 and an upper limit, and after OK compares the shared field 入力数字
' with the value it saved before the dialog. A different value turns the box red, updates the
' TextBox and the 入力値 field, and calls 航空機性能変更受付拒否, which locks the aircraft and filter selectors
' so the selection cannot change after an edit.
Option Strict On

Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the single byte at 航空機名動的インデックス + 2 and keeps only its low four bits, so for a byte
    ''' from 0 to 255 the shown 防戦 value is 0 to 15 and the high four bits are neither shown nor
    ''' stored.
    ''' </summary>
    Private Sub 航空機性能変更防戦表示()
        Dim addr1 As Integer
        Dim num1 As Integer
        '---------------------------------------------------------------------------------------------------
        '新規データで
        addr1 = 航空機名動的インデックス + 2 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        '後にずらすとらないでエラーになるせいか？
        num1 = 数値１バイトリード(addr1)
        ' Example: a byte of 55 (0x37) gives 55 Mod 16 = 7, and 7 goes to both the TextBox and
        ' 航空機性能変更防戦入力値.
        Dim num2 As Integer = num1 Mod 16
        航空機性能変更防戦TextBox.Text = num2.ToString
        航空機性能変更防戦入力値 = num2
    End Sub

    ''' <summary>
    ''' The 移動 block starts at offset 11 + 27 = 38. It holds four two-byte values at 38, 40, 42 and
    ''' 44, then two one-byte values at 46 and 47. Each later mission block repeats this ten-byte
    ''' layout.
    ''' </summary>
    Private Sub 移動爆弾表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 27
        ' This is a two-byte read, so 移動爆弾 takes offsets 38 and 39 and the next field starts at
        ' 40.
        num1 = 数値２バイトリード(addr1)
        移動爆弾TextBox.Text = num1.ToString
        移動爆弾入力値 = num1
    End Sub

    ''' <summary>
    ''' Offset 11 + 29 = 40, directly after the two bytes of 移動爆弾.
    ''' </summary>
    Private Sub 移動弾数表示()
        Dim addr1 As Integer
        Dim num1 As Integer
        '---------------------------------------------------------------------------------------------------
        '新規データで
        addr1 = 航空機名動的インデックス + 11 + 29 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        '後にずらすとらないでエラーになるせいか？
        num1 = 数値２バイトリード(addr1)
        移動弾数TextBox.Text = num1.ToString
        移動弾数入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 42, the third two-byte value of the 移動 block.
    ''' </summary>
    Private Sub 移動命中表示()
        Dim addr1 As Integer
        Dim num1 As Integer
        '---------------------------------------------------------------------------------------------------
        '新規データで
        addr1 = 航空機名動的インデックス + 11 + 31 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        '後にずらすとらないでエラーになるせいか？
        num1 = 数値２バイトリード(addr1)
        移動命中TextBox.Text = num1.ToString
        移動命中入力値 = num1
    End Sub

    ''' <summary>
    ''' Offset 44, the last two-byte value of the block. Its click handler allows up to 32767, the
    ''' largest signed 16-bit value.
    ''' </summary>
    Private Sub 移動航続距離表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 33
        num1 = 数値２バイトリード(addr1)
        移動航続距離TextBox.Text = num1.ToString
        移動航続距離入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 46 is read as one byte, which is why 移動高々度性能 follows at 47 and not at 48.
    ''' </summary>
    Private Sub 移動ガソリン表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 35
        num1 = 数値１バイトリード(addr1)
        移動ガソリンTextBox.Text = num1.ToString
        移動ガソリン入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 47, the last byte of the 移動 block. The 偵察 block begins at the next byte.
    ''' </summary>
    Private Sub 移動高々度性能表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 36
        num1 = 数値１バイトリード(addr1)
        移動高々度性能TextBox.Text = num1.ToString
        移動高々度性能入力値 = num1
    End Sub
    ''' <summary>
    ''' The 偵察 block starts at 11 + 37 = 48, ten bytes after the 移動 block, and uses the same
    ''' two-byte, two-byte, two-byte, two-byte, one-byte, one-byte layout.
    ''' </summary>
    Private Sub 偵察爆弾表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 37
        num1 = 数値２バイトリード(addr1)
        偵察爆弾TextBox.Text = num1.ToString
        偵察爆弾入力値 = num1
    End Sub

    ''' <summary>
    ''' Offset 50, after the two bytes of 偵察爆弾.
    ''' </summary>
    Private Sub 偵察弾数表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 39
        num1 = 数値２バイトリード(addr1)
        偵察弾数TextBox.Text = num1.ToString
        偵察弾数入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 52.
    ''' </summary>
    Private Sub 偵察命中表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 41
        num1 = 数値２バイトリード(addr1)
        偵察命中TextBox.Text = num1.ToString
        偵察命中入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 54, the last two-byte value of the 偵察 block.
    ''' </summary>
    Private Sub 偵察航続距離表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 43
        num1 = 数値２バイトリード(addr1)
        偵察航続距離TextBox.Text = num1.ToString
        偵察航続距離入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 56, read as a single byte.
    ''' </summary>
    Private Sub 偵察ガソリン表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 45
        num1 = 数値１バイトリード(addr1)
        偵察ガソリンTextBox.Text = num1.ToString
        偵察ガソリン入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 57, the last byte of the 偵察 block.
    ''' </summary>
    Private Sub 偵察高々度性能表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 46
        num1 = 数値１バイトリード(addr1)
        偵察高々度性能TextBox.Text = num1.ToString
        偵察高々度性能入力値 = num1
    End Sub
    ''' <summary>
    ''' The 装備１ block starts at 11 + 47 = 58 and has the same ten-byte layout, running from 58 to
    ''' 67.
    ''' </summary>
    Private Sub 装備１爆弾表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 47
        num1 = 数値２バイトリード(addr1)
        装備１爆弾TextBox.Text = num1.ToString
        装備１爆弾入力値 = num1
    End Sub

    ''' <summary>
    ''' Offset 60.
    ''' </summary>
    Private Sub 装備１弾数表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 49
        num1 = 数値２バイトリード(addr1)
        装備１弾数TextBox.Text = num1.ToString
        装備１弾数入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 62.
    ''' </summary>
    Private Sub 装備１命中表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 51
        num1 = 数値２バイトリード(addr1)
        装備１命中TextBox.Text = num1.ToString
        装備１命中入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 64, the last two-byte value of 装備１.
    ''' </summary>
    Private Sub 装備１航続距離表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 53
        num1 = 数値２バイトリード(addr1)
        装備１航続距離TextBox.Text = num1.ToString
        装備１航続距離入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 66, read as a single byte.
    ''' </summary>
    Private Sub 装備１ガソリン表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 55
        num1 = 数値１バイトリード(addr1)
        装備１ガソリンTextBox.Text = num1.ToString
        装備１ガソリン入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 67, the last byte of the 装備１ block.
    ''' </summary>
    Private Sub 装備１高々度性能表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 56
        num1 = 数値１バイトリード(addr1)
        装備１高々度性能TextBox.Text = num1.ToString
        装備１高々度性能入力値 = num1
    End Sub
    ''' <summary>
    ''' The 装備２ block starts at 11 + 57 = 68 and runs from 68 to 77 with the same layout.
    ''' </summary>
    Private Sub 装備２爆弾表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 57
        num1 = 数値２バイトリード(addr1)
        装備２爆弾TextBox.Text = num1.ToString
        装備２爆弾入力値 = num1
    End Sub

    ''' <summary>
    ''' Offset 70.
    ''' </summary>
    Private Sub 装備２弾数表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 59
        num1 = 数値２バイトリード(addr1)
        装備２弾数TextBox.Text = num1.ToString
        装備２弾数入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 72.
    ''' </summary>
    Private Sub 装備２命中表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 61
        num1 = 数値２バイトリード(addr1)
        装備２命中TextBox.Text = num1.ToString
        装備２命中入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 74, the last two-byte value of 装備２.
    ''' </summary>
    Private Sub 装備２航続距離表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 63
        num1 = 数値２バイトリード(addr1)
        装備２航続距離TextBox.Text = num1.ToString
        装備２航続距離入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 76, read as a single byte.
    ''' </summary>
    Private Sub 装備２ガソリン表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 65
        num1 = 数値１バイトリード(addr1)
        装備２ガソリンTextBox.Text = num1.ToString
        装備２ガソリン入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 77, the last byte of the 装備２ block.
    ''' </summary>
    Private Sub 装備２高々度性能表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 66
        num1 = 数値１バイトリード(addr1)
        装備２高々度性能TextBox.Text = num1.ToString
        装備２高々度性能入力値 = num1
    End Sub
    ''' <summary>
    ''' The 哨戒 block starts at 11 + 67 = 78, the fifth ten-byte block, and runs from 78 to 87.
    ''' </summary>
    Private Sub 哨戒爆弾表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 67
        num1 = 数値２バイトリード(addr1)
        哨戒爆弾TextBox.Text = num1.ToString
        哨戒爆弾入力値 = num1
    End Sub

    ''' <summary>
    ''' Offset 80.
    ''' </summary>
    Private Sub 哨戒弾数表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 69
        num1 = 数値２バイトリード(addr1)
        哨戒弾数TextBox.Text = num1.ToString
        哨戒弾数入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 82.
    ''' </summary>
    Private Sub 哨戒命中表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 71
        num1 = 数値２バイトリード(addr1)
        哨戒命中TextBox.Text = num1.ToString
        哨戒命中入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 84, the last two-byte value of 哨戒.
    ''' </summary>
    Private Sub 哨戒航続距離表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 73
        num1 = 数値２バイトリード(addr1)
        哨戒航続距離TextBox.Text = num1.ToString
        哨戒航続距離入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 86, read as a single byte.
    ''' </summary>
    Private Sub 哨戒ガソリン表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 75
        num1 = 数値１バイトリード(addr1)
        哨戒ガソリンTextBox.Text = num1.ToString
        哨戒ガソリン入力値 = num1
    End Sub
    ''' <summary>
    ''' Offset 87, the last byte read by these routines.
    ''' </summary>
    Private Sub 哨戒高々度性能表示()
        Dim addr1 As Integer 'ＩＤ＋１１＋１９個統一にしなければならいのだけれども
        Dim num1 As Integer
        '後にずらすとらないでエラーになるせいか？
        addr1 = 航空機名動的インデックス + 11 + 76
        num1 = 数値１バイトリード(addr1)
        哨戒高々度性能TextBox.Text = num1.ToString
        哨戒高々度性能入力値 = num1
    End Sub
    ''' <summary>
    ''' Reads two bytes at 航空機名動的インデックス + 28. This lies before the mission blocks, which begin at +
    ''' 38.
    ''' </summary>
    Private Sub 航空機性能変更必要完成度表示()
        Dim addr1 As Integer
        Dim num1 As Integer
        '---------------------------------------------------------------------------------------------------
        '新規データで
        addr1 = 航空機名動的インデックス + 28
        num1 = 数値２バイトリード(addr1)
        航空機性能変更必要完成度TextBox.Text = num1.ToString
        航空機性能変更必要完成度入力値 = num1
    End Sub

    ''' <summary>
    ''' Every edit handler calls this whenever the entered value differs from the old one. It
    ''' disables 航空機性能変更航空機名称ComboBox, both filter CheckBoxes and the 機種 and 軍 ComboBoxes, then sets
    ''' 航空機性能変更表示数値変更フラッグ to 1. Calling it again on later edits only repeats the same assignments.
    ''' </summary>
    Private Sub 航空機性能変更受付拒否()
        航空機性能変更航空機名称ComboBox.Enabled = False
        航空機性能変更機種フィルターCheckBox.Enabled = False
        航空機性能変更軍フィルターCheckBox.Enabled = False
        航空機性能変更機種ComboBox.Enabled = False
        航空機性能変更軍ComboBox.Enabled = False
        航空機性能変更表示数値変更フラッグ = 1
    End Sub
    ''' <summary>
    ''' Speed accepts up to 999, and it is the only field whose text gets a " km/h" suffix. Example:
    ''' stored 550 and entry 560 locks the selectors, turns the box red and shows "560 km/h".
    ''' Entering 550 again changes nothing.
    ''' </summary>
    Private Sub 航空機性能変更速度TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更速度TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        ' A SelectedIndex of -1 means no aircraft is chosen. In that case no dialog opens and only
        ' the message is set.
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            ' The value is saved before the dialog opens, so the comparison after OK can tell
            ' whether the user actually entered a different number.
            Dim ini As Integer = 航空機性能変更速度入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            ' FormNumber is a field of this form, set to 3 here and passed to the dialog as a
            ' Byte. Option Strict On requires the explicit CByte.
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 999
            FormA.入力以前の数値 = 航空機性能変更速度入力値
            FormA.泊地無限フラッグ = 252
            FormA.他に伝えたい文字1 = "速度の"
            ' Only an OK result applies the entry. Any other result leaves the TextBox, the 入力値
            ' field and the selectors unchanged.
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                ' 入力数字 is read here after the dialog has closed. This handler never assigns it.
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    航空機性能変更速度TextBox.BackColor = Color.Red
                    航空機性能変更速度TextBox.Text = 入力数字.ToString & " km/h"
                    航空機性能変更速度入力値 = 入力数字
                End If
            End If
            ' ShowDialog does not dispose the form when it closes, so it is released here on both
            ' the OK and the non-OK paths.
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 鉄 is limited to 99 and passes 252 with the label text "鉄の", the same setup as アルミ and 生産.
    ''' </summary>
    Private Sub 航空機性能変更鉄TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更鉄TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim ini As Integer = 航空機性能変更鉄入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 99
            FormA.入力以前の数値 = 航空機性能変更鉄入力値
            FormA.泊地無限フラッグ = 252
            FormA.他に伝えたい文字1 = "鉄の"
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    航空機性能変更鉄TextBox.BackColor = Color.Red
                    航空機性能変更鉄TextBox.Text = 入力数字.ToString
                    航空機性能変更鉄入力値 = 入力数字
                End If
            End If
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub

    ''' <summary>
    ''' アルミ uses the same limit of 99, the same 252 value and its own label text.
    ''' </summary>
    Private Sub 航空機性能変更アルミTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更アルミTextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim ini As Integer = 航空機性能変更アルミ入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 99
            FormA.入力以前の数値 = 航空機性能変更アルミ入力値
            FormA.泊地無限フラッグ = 252
            FormA.他に伝えたい文字1 = "アルミの"
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    航空機性能変更アルミTextBox.BackColor = Color.Red
                    航空機性能変更アルミTextBox.Text = 入力数字.ToString
                    航空機性能変更アルミ入力値 = 入力数字
                End If
            End If
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub

    ''' <summary>
    ''' 生産 uses a limit of 99 with 252 and a label, like 鉄 and アルミ.
    ''' </summary>
    Private Sub 航空機性能変更生産TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更生産TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim ini As Integer = 航空機性能変更生産入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 99
            FormA.入力以前の数値 = 航空機性能変更生産入力値
            FormA.泊地無限フラッグ = 252
            FormA.他に伝えたい文字1 = "生産の"
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    航空機性能変更生産TextBox.BackColor = Color.Red
                    航空機性能変更生産TextBox.Text = 入力数字.ToString
                    航空機性能変更生産入力値 = 入力数字
                End If
            End If
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub

    ''' <summary>
    ''' 整備 allows up to 999 like speed, but its text is shown without any unit suffix.
    ''' </summary>
    Private Sub 航空機性能変更整備TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更整備TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim ini As Integer = 航空機性能変更整備入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 999
            FormA.入力以前の数値 = 航空機性能変更整備入力値
            FormA.泊地無限フラッグ = 252
            FormA.他に伝えたい文字1 = "整備の"
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    航空機性能変更整備TextBox.BackColor = Color.Red
                    航空機性能変更整備TextBox.Text = 入力数字.ToString
                    航空機性能変更整備入力値 = 入力数字
                End If
            End If
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub

    ''' <summary>
    ''' 攻戦 is limited to 9, passes 0 instead of 252 and sets no label text. The three 攻 and 防
    ''' handlers that follow use the same setup.
    ''' </summary>
    Private Sub 航空機性能変更攻戦TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更攻戦TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim ini As Integer = 航空機性能変更攻戦入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 9
            FormA.入力以前の数値 = 航空機性能変更攻戦入力値
            FormA.泊地無限フラッグ = 0
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    航空機性能変更攻戦TextBox.BackColor = Color.Red
                    航空機性能変更攻戦TextBox.Text = 入力数字.ToString
                    航空機性能変更攻戦入力値 = 入力数字
                End If
            End If
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub

    ''' <summary>
    ''' 攻爆 is limited to 9 with 0 passed and no label text.
    ''' </summary>
    Private Sub 航空機性能変更攻爆TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更攻爆TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim ini As Integer = 航空機性能変更攻爆入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 9
            FormA.入力以前の数値 = 航空機性能変更攻爆入力値
            FormA.泊地無限フラッグ = 0
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    航空機性能変更攻爆TextBox.BackColor = Color.Red
                    航空機性能変更攻爆TextBox.Text = 入力数字.ToString
                    航空機性能変更攻爆入力値 = 入力数字
                End If
            End If
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub

    ''' <summary>
    ''' The display routine takes this value from the low four bits of one byte, giving 0 to 15,
    ''' while this dialog caps entry at 9.
    ''' </summary>
    Private Sub 航空機性能変更防戦TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更防戦TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim ini As Integer = 航空機性能変更防戦入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 9
            FormA.入力以前の数値 = 航空機性能変更防戦入力値
            FormA.泊地無限フラッグ = 0
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    航空機性能変更防戦TextBox.BackColor = Color.Red
                    航空機性能変更防戦TextBox.Text = 入力数字.ToString
                    航空機性能変更防戦入力値 = 入力数字
                End If
            End If
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub

    ''' <summary>
    ''' 防爆 is limited to 9 with 0 passed and no label text.
    ''' </summary>
    Private Sub 航空機性能変更防爆TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更防爆TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim ini As Integer = 航空機性能変更防爆入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 9
            FormA.入力以前の数値 = 航空機性能変更防爆入力値
            FormA.泊地無限フラッグ = 0
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    航空機性能変更防爆TextBox.BackColor = Color.Red
                    航空機性能変更防爆TextBox.Text = 入力数字.ToString
                    航空機性能変更防爆入力値 = 入力数字
                End If
            End If
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub

    ''' <summary>
    ''' 移動爆弾 comes from a two-byte field at offset 38, but entry here is capped at 99.
    ''' </summary>
    Private Sub 移動爆弾TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 移動爆弾TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim ini As Integer = 移動爆弾入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 99
            FormA.入力以前の数値 = 移動爆弾入力値
            FormA.泊地無限フラッグ = 0
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    移動爆弾TextBox.BackColor = Color.Red
                    移動爆弾TextBox.Text = 入力数字.ToString
                    移動爆弾入力値 = 入力数字
                End If
            End If
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub

    ''' <summary>
    ''' 移動弾数 is capped at 99 with 0 passed and no label text.
    ''' </summary>
    Private Sub 移動弾数TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 移動弾数TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim ini As Integer = 移動弾数入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 99
            FormA.入力以前の数値 = 移動弾数入力値
            FormA.泊地無限フラッグ = 0
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    移動弾数TextBox.BackColor = Color.Red
                    移動弾数TextBox.Text = 入力数字.ToString
                    移動弾数入力値 = 入力数字
                End If
            End If
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub

    ''' <summary>
    ''' 移動命中 is capped at 99 with 0 passed and no label text.
    ''' </summary>
    Private Sub 移動命中TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 移動命中TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim ini As Integer = 移動命中入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 99
            FormA.入力以前の数値 = 移動命中入力値
            FormA.泊地無限フラッグ = 0
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    移動命中TextBox.BackColor = Color.Red
                    移動命中TextBox.Text = 入力数字.ToString
                    移動命中入力値 = 入力数字
                End If
            End If
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub

    ''' <summary>
    ''' 移動航続距離 allows up to 32767, the largest value in a signed 16-bit field. This is the highest
    ''' limit of any handler here.
    ''' </summary>
    Private Sub 移動航続距離TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 移動航続距離TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim ini As Integer = 移動航続距離入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 32767
            FormA.入力以前の数値 = 移動航続距離入力値
            FormA.泊地無限フラッグ = 0
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    移動航続距離TextBox.BackColor = Color.Red
                    移動航続距離TextBox.Text = 入力数字.ToString
                    移動航続距離入力値 = 入力数字
                End If
            End If
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub

    ''' <summary>
    ''' ガソリン is capped at 99 and is the only mission field here that passes 252 with a label text.
    ''' It maps to the single byte at offset 46.
    ''' </summary>
    Private Sub 移動ガソリンTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 移動ガソリンTextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim ini As Integer = 移動ガソリン入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 99
            FormA.入力以前の数値 = 移動ガソリン入力値
            FormA.泊地無限フラッグ = 252
            FormA.他に伝えたい文字1 = "ガソリンの"
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    移動ガソリンTextBox.BackColor = Color.Red
                    移動ガソリンTextBox.Text = 入力数字.ToString
                    移動ガソリン入力値 = 入力数字
                End If
            End If
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 移動高々度性能 is capped at 9. It maps to the single byte at offset 47.
    ''' </summary>
    Private Sub 移動高々度性能TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 移動高々度性能TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim ini As Integer = 移動高々度性能入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 9
            FormA.入力以前の数値 = 移動高々度性能入力値
            FormA.泊地無限フラッグ = 0
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    移動高々度性能TextBox.BackColor = Color.Red
                    移動高々度性能TextBox.Text = 入力数字.ToString
                    移動高々度性能入力値 = 入力数字
                End If
            End If
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 偵察爆弾 is capped at 99 like its 移動 counterpart.
    ''' </summary>
    Private Sub 偵察爆弾TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 偵察爆弾TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim ini As Integer = 偵察爆弾入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 99
            FormA.入力以前の数値 = 偵察爆弾入力値
            FormA.泊地無限フラッグ = 0
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    偵察爆弾TextBox.BackColor = Color.Red
                    偵察爆弾TextBox.Text = 入力数字.ToString
                    偵察爆弾入力値 = 入力数字
                End If
            End If
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 偵察弾数 is capped at 99. It follows the same snapshot, dialog, compare and lock sequence as
    ''' every handler above.
    ''' </summary>
    Private Sub 偵察弾数TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 偵察弾数TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim ini As Integer = 偵察弾数入力値
            Dim FormA As New 数値入力フォームver002  'インスタンス化
            FormA.Opener = Me '起動元のコントロールを設定する
            FormNumber = 3 '起動元のフォームを設定する
            FormA.FormNumber = CByte(FormNumber) '起動されるフォームにフォーム番号を渡す
            FormA.ＭＡＸ入力数字 = 99
            FormA.入力以前の数値 = 偵察弾数入力値
            FormA.泊地無限フラッグ = 0
            If FormA.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> ini Then
                    航空機性能変更受付拒否()
                    偵察弾数TextBox.BackColor = Color.Red
                    偵察弾数TextBox.Text = 入力数字.ToString
                    偵察弾数入力値 = 入力数字
                End If
            End If
            FormA.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub

End Class
