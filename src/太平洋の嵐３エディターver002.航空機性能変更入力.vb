' Edits the 偵察, 装備１, 装備２ and 哨戒 mission stats and the 必要完成度 of the aircraft chosen in
' 航空機性能変更航空機名称ComboBox, and writes the whole record back into the data. Each click handler opens a
' modal 数値入力フォームver002 seeded with the current value and a ceiling. After OK it reads the result
' from this form's 入力数字. Only when that differs does it call 航空機性能変更受付拒否, turn the box red and
' store the number in the matching 入力値 field. Those fields are the shared state that 航空機性能変更データ変更
' writes at offsets from 航空機名動的インデックス, once 決定 finds 航空機性能変更表示数値変更フラッグ equal to 1. キャンセル resets
' and redisplays without writing, and the MouseEnter and MouseLeave handlers share one remembered
' colour for the hover highlight.
Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Click-to-edit for 偵察命中. Every click handler below has this same shape and differs only in
    ''' the field, the box and the ceiling. Nothing reaches the data here: the new number waits in
    ''' 偵察命中入力値 until 決定 writes it as two bytes at 起点 + &amp;H34, which is the 偵察 block at &amp;H30
    ''' plus 4.
    ''' </summary>
    Private Sub 偵察命中TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 偵察命中TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        ' SelectedIndex is -1 while no aircraft is chosen. In that case no dialog opens and only
        ' the message is set, so an unchosen list can never leave a box red.
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            ' The value before editing is captured first so the test after the dialog can tell a
            ' real change from an OK on the same number. For example, 12 in and 12 out leaves the
            ' box and the pickers untouched, while 15 out turns the box red and shows 15.
            Dim 参照元 As Integer = 偵察命中入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            ' FormNumber is set on this form and then copied to the dialog as a Byte. Every
            ' handler in this file uses 3, and CByte would throw only for a number outside 0 to
            ' 255.
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 99
            参照フォーム.入力以前の数値 = 偵察命中入力値
            参照フォーム.泊地無限フラッグ = 0

            ' ShowDialog blocks until the dialog closes, and any result other than OK leaves
            ' everything as it was. The chosen number is then read from this form's 入力数字, not from
            ' the dialog object.
            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                ' Me.入力数字 here and the bare 入力数字 a few steps later name the same member of this
                ' form.
                If Me.入力数字 <> 参照元 Then
                    ' The lock comes before the box turns red, so once any box shows a change, the
                    ' aircraft and filter pickers stay disabled. They remain so until 航空機性能変更受付許可
                    ' runs from 決定 or キャンセル, and the record under edit cannot be switched.
                    Call 航空機性能変更受付拒否()
                    偵察命中TextBox.BackColor = Color.Red
                    偵察命中TextBox.Text = CStr(Me.入力数字)
                    偵察命中入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' Same flow as 偵察命中, but with a ceiling of 32767. The value is written as two bytes at block
    ''' offset +6, which is 起点 + &amp;H36 for the 偵察 block.
    ''' </summary>
    Private Sub 偵察航続距離TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 偵察航続距離TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 偵察航続距離入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 32767
            参照フォーム.入力以前の数値 = 偵察航続距離入力値
            参照フォーム.泊地無限フラッグ = 0

            ' A cancelled dialog, or OK on the unchanged number, leaves 偵察航続距離TextBox and its
            ' field as they were.
            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    偵察航続距離TextBox.BackColor = Color.Red
                    偵察航続距離TextBox.Text = CStr(Me.入力数字)
                    偵察航続距離入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' The ガソリン boxes pass 252 as 泊地無限フラッグ and set "ガソリンの" in 他に伝えたい文字1. The other boxes in this file pass 0
    ''' and set no label, so keep these two settings together when adding a ガソリン box.
    ''' </summary>
    Private Sub 偵察ガソリンTextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 偵察ガソリンTextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        ' ガソリン is stored as a single byte at block offset +8, which is 起点 + &H38 for 偵察, so the
        ' ceiling of 99 stays inside one byte.
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 偵察ガソリン入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 99
            参照フォーム.入力以前の数値 = 偵察ガソリン入力値
            参照フォーム.泊地無限フラッグ = 252
            参照フォーム.他に伝えたい文字1 = "ガソリンの"

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    偵察ガソリンTextBox.BackColor = Color.Red
                    偵察ガソリンTextBox.Text = CStr(Me.入力数字)
                    偵察ガソリン入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 高々度性能 accepts 0 to 9 and is the last byte of the ten-byte block, at offset +9 (起点 + &amp;H39
    ''' for 偵察).
    ''' </summary>
    Private Sub 偵察高々度性能TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 偵察高々度性能TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 偵察高々度性能入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 9
            参照フォーム.入力以前の数値 = 偵察高々度性能入力値
            参照フォーム.泊地無限フラッグ = 0

            ' When this returns OK with a new number, the red colour also marks the box for the
            ' hover handlers, which save and restore whatever colour they find.
            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    偵察高々度性能TextBox.BackColor = Color.Red
                    偵察高々度性能TextBox.Text = CStr(Me.入力数字)
                    偵察高々度性能入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 装備１ is the block at 起点 + &amp;H3A, and 爆弾 is its first two bytes, with a ceiling of 99.
    ''' </summary>
    Private Sub 装備１爆弾TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 装備１爆弾TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 装備１爆弾入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 99
            参照フォーム.入力以前の数値 = 装備１爆弾入力値
            参照フォーム.泊地無限フラッグ = 0

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    装備１爆弾TextBox.BackColor = Color.Red
                    装備１爆弾TextBox.Text = CStr(Me.入力数字)
                    装備１爆弾入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 装備１弾数 is two bytes at block offset +2, which is 起点 + &amp;H3C.
    ''' </summary>
    Private Sub 装備１弾数TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 装備１弾数TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 装備１弾数入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 99
            参照フォーム.入力以前の数値 = 装備１弾数入力値
            参照フォーム.泊地無限フラッグ = 0

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    装備１弾数TextBox.BackColor = Color.Red
                    装備１弾数TextBox.Text = CStr(Me.入力数字)
                    装備１弾数入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 装備１命中 is two bytes at block offset +4, which is 起点 + &amp;H3E.
    ''' </summary>
    Private Sub 装備１命中TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 装備１命中TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 装備１命中入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 99
            参照フォーム.入力以前の数値 = 装備１命中入力値
            参照フォーム.泊地無限フラッグ = 0

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    装備１命中TextBox.BackColor = Color.Red
                    装備１命中TextBox.Text = CStr(Me.入力数字)
                    装備１命中入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 装備１航続距離 uses the larger ceiling of 32767 and is two bytes at block offset +6, which is 起点 +
    ''' &amp;H40.
    ''' </summary>
    Private Sub 装備１航続距離TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 装備１航続距離TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 装備１航続距離入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 32767
            参照フォーム.入力以前の数値 = 装備１航続距離入力値
            参照フォーム.泊地無限フラッグ = 0

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    装備１航続距離TextBox.BackColor = Color.Red
                    装備１航続距離TextBox.Text = CStr(Me.入力数字)
                    装備１航続距離入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 装備１ガソリン is one byte at block offset +8, which is 起点 + &amp;H42. Like the other ガソリン boxes,
    ''' it also passes the label text.
    ''' </summary>
    Private Sub 装備１ガソリンTextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 装備１ガソリンTextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 装備１ガソリン入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 99
            参照フォーム.入力以前の数値 = 装備１ガソリン入力値
            参照フォーム.泊地無限フラッグ = 252
            参照フォーム.他に伝えたい文字1 = "ガソリンの"

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    装備１ガソリンTextBox.BackColor = Color.Red
                    装備１ガソリンTextBox.Text = CStr(Me.入力数字)
                    装備１ガソリン入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 装備１高々度性能 has a ceiling of 9 and is one byte at 起点 + &amp;H43.
    ''' </summary>
    Private Sub 装備１高々度性能TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 装備１高々度性能TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 装備１高々度性能入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 9
            参照フォーム.入力以前の数値 = 装備１高々度性能入力値
            参照フォーム.泊地無限フラッグ = 0

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    装備１高々度性能TextBox.BackColor = Color.Red
                    装備１高々度性能TextBox.Text = CStr(Me.入力数字)
                    装備１高々度性能入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 装備２ is the block at 起点 + &amp;H44, ten bytes after 装備１. 爆弾 is its first two bytes.
    ''' </summary>
    Private Sub 装備２爆弾TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 装備２爆弾TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 装備２爆弾入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 99
            参照フォーム.入力以前の数値 = 装備２爆弾入力値
            参照フォーム.泊地無限フラッグ = 0

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    装備２爆弾TextBox.BackColor = Color.Red
                    装備２爆弾TextBox.Text = CStr(Me.入力数字)
                    装備２爆弾入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 装備２弾数 is two bytes at 起点 + &amp;H46.
    ''' </summary>
    Private Sub 装備２弾数TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 装備２弾数TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 装備２弾数入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 99
            参照フォーム.入力以前の数値 = 装備２弾数入力値
            参照フォーム.泊地無限フラッグ = 0

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    装備２弾数TextBox.BackColor = Color.Red
                    装備２弾数TextBox.Text = CStr(Me.入力数字)
                    装備２弾数入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 装備２命中 is two bytes at 起点 + &amp;H48.
    ''' </summary>
    Private Sub 装備２命中TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 装備２命中TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 装備２命中入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 99
            参照フォーム.入力以前の数値 = 装備２命中入力値
            参照フォーム.泊地無限フラッグ = 0

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    装備２命中TextBox.BackColor = Color.Red
                    装備２命中TextBox.Text = CStr(Me.入力数字)
                    装備２命中入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 装備２航続距離 has a ceiling of 32767 and is two bytes at 起点 + &amp;H4A.
    ''' </summary>
    Private Sub 装備２航続距離TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 装備２航続距離TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 装備２航続距離入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 32767
            参照フォーム.入力以前の数値 = 装備２航続距離入力値
            参照フォーム.泊地無限フラッグ = 0

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    装備２航続距離TextBox.BackColor = Color.Red
                    装備２航続距離TextBox.Text = CStr(Me.入力数字)
                    装備２航続距離入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 装備２ガソリン is one byte at 起点 + &amp;H4C.
    ''' </summary>
    Private Sub 装備２ガソリンTextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 装備２ガソリンTextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 装備２ガソリン入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 99
            参照フォーム.入力以前の数値 = 装備２ガソリン入力値
            参照フォーム.泊地無限フラッグ = 252
            参照フォーム.他に伝えたい文字1 = "ガソリンの"

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    装備２ガソリンTextBox.BackColor = Color.Red
                    装備２ガソリンTextBox.Text = CStr(Me.入力数字)
                    装備２ガソリン入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 装備２高々度性能 has a ceiling of 9 and is one byte at 起点 + &amp;H4D.
    ''' </summary>
    Private Sub 装備２高々度性能TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 装備２高々度性能TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 装備２高々度性能入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 9
            参照フォーム.入力以前の数値 = 装備２高々度性能入力値
            参照フォーム.泊地無限フラッグ = 0

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    装備２高々度性能TextBox.BackColor = Color.Red
                    装備２高々度性能TextBox.Text = CStr(Me.入力数字)
                    装備２高々度性能入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 哨戒 is the last mission block, at 起点 + &amp;H4E. 爆弾 is its first two bytes.
    ''' </summary>
    Private Sub 哨戒爆弾TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 哨戒爆弾TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 哨戒爆弾入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 99
            参照フォーム.入力以前の数値 = 哨戒爆弾入力値
            参照フォーム.泊地無限フラッグ = 0

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    哨戒爆弾TextBox.BackColor = Color.Red
                    哨戒爆弾TextBox.Text = CStr(Me.入力数字)
                    哨戒爆弾入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 哨戒弾数 is two bytes at 起点 + &amp;H50.
    ''' </summary>
    Private Sub 哨戒弾数TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 哨戒弾数TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 哨戒弾数入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 99
            参照フォーム.入力以前の数値 = 哨戒弾数入力値
            参照フォーム.泊地無限フラッグ = 0

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    哨戒弾数TextBox.BackColor = Color.Red
                    哨戒弾数TextBox.Text = CStr(Me.入力数字)
                    哨戒弾数入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 哨戒命中 is two bytes at 起点 + &amp;H52.
    ''' </summary>
    Private Sub 哨戒命中TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 哨戒命中TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 哨戒命中入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 99
            参照フォーム.入力以前の数値 = 哨戒命中入力値
            参照フォーム.泊地無限フラッグ = 0

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    哨戒命中TextBox.BackColor = Color.Red
                    哨戒命中TextBox.Text = CStr(Me.入力数字)
                    哨戒命中入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 哨戒航続距離 has a ceiling of 32767 and is two bytes at 起点 + &amp;H54.
    ''' </summary>
    Private Sub 哨戒航続距離TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 哨戒航続距離TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 哨戒航続距離入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 32767
            参照フォーム.入力以前の数値 = 哨戒航続距離入力値
            参照フォーム.泊地無限フラッグ = 0

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    哨戒航続距離TextBox.BackColor = Color.Red
                    哨戒航続距離TextBox.Text = CStr(Me.入力数字)
                    哨戒航続距離入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 哨戒ガソリン is one byte at 起点 + &amp;H56.
    ''' </summary>
    Private Sub 哨戒ガソリンTextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 哨戒ガソリンTextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 哨戒ガソリン入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 99
            参照フォーム.入力以前の数値 = 哨戒ガソリン入力値
            参照フォーム.泊地無限フラッグ = 252
            参照フォーム.他に伝えたい文字1 = "ガソリンの"

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    哨戒ガソリンTextBox.BackColor = Color.Red
                    哨戒ガソリンTextBox.Text = CStr(Me.入力数字)
                    哨戒ガソリン入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 哨戒高々度性能 has a ceiling of 9 and is one byte at 起点 + &amp;H57, the last byte the mission
    ''' blocks write.
    ''' </summary>
    Private Sub 哨戒高々度性能TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 哨戒高々度性能TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 哨戒高々度性能入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 9
            参照フォーム.入力以前の数値 = 哨戒高々度性能入力値
            参照フォーム.泊地無限フラッグ = 0

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    哨戒高々度性能TextBox.BackColor = Color.Red
                    哨戒高々度性能TextBox.Text = CStr(Me.入力数字)
                    哨戒高々度性能入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub
    ''' <summary>
    ''' 必要完成度 is the only box in this file with a ceiling of 65535. That is the full range of the
    ''' two bytes written at 起点 + &amp;H1C, while the other two-byte stats here stop at 99 or 32767.
    ''' </summary>
    Private Sub 航空機性能変更必要完成度TextBox_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更必要完成度TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 参照元 As Integer = 航空機性能変更必要完成度入力値
            Dim 参照フォーム As New 数値入力フォームver002
            参照フォーム.Opener = Me
            Me.FormNumber = 3
            参照フォーム.FormNumber = CByte(Me.FormNumber)
            参照フォーム.ＭＡＸ入力数字 = 65535
            参照フォーム.入力以前の数値 = 航空機性能変更必要完成度入力値
            参照フォーム.泊地無限フラッグ = 0

            If 参照フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 参照元 Then
                    Call 航空機性能変更受付拒否()
                    航空機性能変更必要完成度TextBox.BackColor = Color.Red
                    航空機性能変更必要完成度TextBox.Text = CStr(Me.入力数字)
                    航空機性能変更必要完成度入力値 = 入力数字
                End If
            End If
            参照フォーム.Dispose()
        Else
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
        End If
    End Sub

    ''' <summary>
    ''' 決定: with pending edits (flag 1), writes the edited values into the chosen record, unlocks the
    ''' pickers and shows the record again from the data. Without pending edits nothing is written.
    ''' </summary>
    Private Sub 航空機性能変更ＯＫButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機性能変更ＯＫButton.Click
        航空機性能変更メッセージTextBox.Text = ""
        ' The flag value 1 marks unsaved edits. With any other value, 決定 leaves the data, the
        ' locks and the box colours exactly as they are, and only the message box is emptied.
        If 航空機性能変更表示数値変更フラッグ = 1 Then
            ' The write must come first. 画面表示 afterwards reads the record back from the data, so
            ' running it before the write would show the old values again.
            Call 航空機性能変更データ変更()
            ' This runs the same reset that キャンセル uses, only after the write instead of in place
            ' of it.
            Call 航空機性能変更フラッグ_クリア()
            ' The pickers stay locked until this point, so 航空機名動的インデックス still names the record
            ' that was just written.
            Call 航空機性能変更受付許可()
            航空機性能変更表示数値変更フラッグ = 0
            ' The redisplay reads back what was stored, so the boxes show the written values
            ' rather than the pending ones.
            Call 航空機性能変更画面表示()
            航空機性能変更メッセージTextBox.Text = "データを修正しました"
        End If
    End Sub

    ''' <summary>
    ''' Drops pending edits: boxes white, pickers unlocked, and the chosen record shown again from the data.
    ''' </summary>
    Private Sub 航空機性能変更キャンセルButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機性能変更キャンセルButton.Click
        航空機性能変更メッセージTextBox.Text = ""
        ' キャンセル writes nothing whatever the flag says. The reset runs even when no box was
        ' changed.
        Call 航空機性能変更フラッグ_クリア()
        Call 航空機性能変更受付許可()
        航空機性能変更表示数値変更フラッグ = 0
        ' The display reads 航空機名動的インデックス, which is only valid with an aircraft chosen.
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Call 航空機性能変更画面表示()
        End If
    End Sub

    ''' <summary>
    ''' Unlocks what 航空機性能変更受付拒否 locked: the aircraft list, both filter check boxes and both filter
    ''' lists. The change flag is left to the caller.
    ''' </summary>
    Private Sub 航空機性能変更受付許可()
        航空機性能変更航空機名称ComboBox.Enabled = True
        航空機性能変更機種フィルターCheckBox.Enabled = True
        航空機性能変更軍フィルターCheckBox.Enabled = True
        航空機性能変更機種ComboBox.Enabled = True
        航空機性能変更軍ComboBox.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes every stat back at the offset and width its display method reads. Unchanged fields
    ''' write back the value just read, so writing them all is the same as writing only the red ones,
    ''' and does not depend on the box colours (which the hover handlers also change).
    ''' </summary>
    Private Sub 航空機性能変更データ変更()
        ' 起点 is the record's start in the data. The nibble packing works like this: 攻爆 3 and 攻戦 5
        ' give 3 * &H10 + 5 = &H35, so each rating must stay within 0 to 15, or it spills into the
        ' other nibble or past the byte. The five mission blocks start &HA apart (&H26, &H30,
        ' &H3A, &H44, &H4E), which matches the ten bytes each 任務データ変更 call writes, so no block
        ' overwrites the next.
        Dim 起点 As Integer = 航空機名動的インデックス
        ' Bytes +1 and +2 each pack two ratings: 爆 in the high nibble, 戦 in the low one.
        データ１バイトライト(起点 + &H1, 航空機性能変更攻爆入力値 * &H10 + 航空機性能変更攻戦入力値)
        データ１バイトライト(起点 + &H2, 航空機性能変更防爆入力値 * &H10 + 航空機性能変更防戦入力値)
        ' The " km/h" in the speed box is text only; the stored value is the bare number.
        データ２バイトライト(起点 + &H17, 航空機性能変更速度入力値)
        データ１バイトライト(起点 + &H19, 航空機性能変更鉄入力値)
        データ１バイトライト(起点 + &H1A, 航空機性能変更アルミ入力値)
        データ１バイトライト(起点 + &H1B, 航空機性能変更生産入力値)
        データ２バイトライト(起点 + &H1C, 航空機性能変更必要完成度入力値)
        データ２バイトライト(起点 + &H1E, 航空機性能変更整備入力値)
        航空機性能変更任務データ変更(起点 + &H26, 移動爆弾入力値, 移動弾数入力値, 移動命中入力値, 移動航続距離入力値, 移動ガソリン入力値, 移動高々度性能入力値)
        航空機性能変更任務データ変更(起点 + &H30, 偵察爆弾入力値, 偵察弾数入力値, 偵察命中入力値, 偵察航続距離入力値, 偵察ガソリン入力値, 偵察高々度性能入力値)
        航空機性能変更任務データ変更(起点 + &H3A, 装備１爆弾入力値, 装備１弾数入力値, 装備１命中入力値, 装備１航続距離入力値, 装備１ガソリン入力値, 装備１高々度性能入力値)
        航空機性能変更任務データ変更(起点 + &H44, 装備２爆弾入力値, 装備２弾数入力値, 装備２命中入力値, 装備２航続距離入力値, 装備２ガソリン入力値, 装備２高々度性能入力値)
        航空機性能変更任務データ変更(起点 + &H4E, 哨戒爆弾入力値, 哨戒弾数入力値, 哨戒命中入力値, 哨戒航続距離入力値, 哨戒ガソリン入力値, 哨戒高々度性能入力値)
    End Sub

    ''' <summary>
    ''' One ten-byte mission block: 爆弾, 弾数, 命中 and 航続距離 two bytes each, then ガソリン and 高々度性能 one byte each.
    ''' </summary>
    Private Sub 航空機性能変更任務データ変更(ByVal 任務アドレス As Integer, ByVal 爆弾 As Integer, ByVal 弾数 As Integer, ByVal 命中 As Integer, ByVal 航続距離 As Integer, ByVal ガソリン As Integer, ByVal 高々度性能 As Integer)
        データ２バイトライト(任務アドレス, 爆弾)
        データ２バイトライト(任務アドレス + 2, 弾数)
        データ２バイトライト(任務アドレス + 4, 命中)
        データ２バイトライト(任務アドレス + 6, 航続距離)
        データ１バイトライト(任務アドレス + 8, ガソリン)
        データ１バイトライト(任務アドレス + 9, 高々度性能)
    End Sub

    ''' <summary>
    ''' Hover highlight for the stat boxes: the colour is remembered in TextBoxバックカラー1 and GreenYellow
    ''' shown; MouseLeave puts the remembered colour back.
    ''' </summary>
    Private Sub 航空機性能変更TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            航空機性能変更速度TextBox.MouseEnter, 航空機性能変更鉄TextBox.MouseEnter, 航空機性能変更アルミTextBox.MouseEnter,
            航空機性能変更生産TextBox.MouseEnter, 航空機性能変更整備TextBox.MouseEnter, 航空機性能変更必要完成度TextBox.MouseEnter,
            航空機性能変更攻戦TextBox.MouseEnter, 航空機性能変更攻爆TextBox.MouseEnter, 航空機性能変更防戦TextBox.MouseEnter, 航空機性能変更防爆TextBox.MouseEnter,
            移動爆弾TextBox.MouseEnter, 移動弾数TextBox.MouseEnter, 移動命中TextBox.MouseEnter, 移動航続距離TextBox.MouseEnter, 移動ガソリンTextBox.MouseEnter, 移動高々度性能TextBox.MouseEnter,
            偵察爆弾TextBox.MouseEnter, 偵察弾数TextBox.MouseEnter, 偵察命中TextBox.MouseEnter, 偵察航続距離TextBox.MouseEnter, 偵察ガソリンTextBox.MouseEnter, 偵察高々度性能TextBox.MouseEnter,
            装備１爆弾TextBox.MouseEnter, 装備１弾数TextBox.MouseEnter, 装備１命中TextBox.MouseEnter, 装備１航続距離TextBox.MouseEnter, 装備１ガソリンTextBox.MouseEnter, 装備１高々度性能TextBox.MouseEnter,
            装備２爆弾TextBox.MouseEnter, 装備２弾数TextBox.MouseEnter, 装備２命中TextBox.MouseEnter, 装備２航続距離TextBox.MouseEnter, 装備２ガソリンTextBox.MouseEnter, 装備２高々度性能TextBox.MouseEnter,
            哨戒爆弾TextBox.MouseEnter, 哨戒弾数TextBox.MouseEnter, 哨戒命中TextBox.MouseEnter, 哨戒航続距離TextBox.MouseEnter, 哨戒ガソリンTextBox.MouseEnter, 哨戒高々度性能TextBox.MouseEnter
        ' CType throws if the sender is not a TextBox. Every event in the Handles list comes from
        ' a TextBox.
        Dim 対象TextBox As TextBox = CType(sender, TextBox)
        ' One field serves every box. This relies on each box's MouseLeave running before the next
        ' box's MouseEnter, so the colour saved here is the one put back on leaving: white, red or
        ' whatever the box had.
        TextBoxバックカラー1 = 対象TextBox.BackColor
        対象TextBox.BackColor = Color.GreenYellow
    End Sub
    ' 哨戒高々度性能 and 必要完成度 have their own MouseLeave handlers.
    Private Sub 航空機性能変更TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            航空機性能変更速度TextBox.MouseLeave, 航空機性能変更鉄TextBox.MouseLeave, 航空機性能変更アルミTextBox.MouseLeave,
            航空機性能変更生産TextBox.MouseLeave, 航空機性能変更整備TextBox.MouseLeave,
            航空機性能変更攻戦TextBox.MouseLeave, 航空機性能変更攻爆TextBox.MouseLeave, 航空機性能変更防戦TextBox.MouseLeave, 航空機性能変更防爆TextBox.MouseLeave,
            移動爆弾TextBox.MouseLeave, 移動弾数TextBox.MouseLeave, 移動命中TextBox.MouseLeave, 移動航続距離TextBox.MouseLeave, 移動ガソリンTextBox.MouseLeave, 移動高々度性能TextBox.MouseLeave,
            偵察爆弾TextBox.MouseLeave, 偵察弾数TextBox.MouseLeave, 偵察命中TextBox.MouseLeave, 偵察航続距離TextBox.MouseLeave, 偵察ガソリンTextBox.MouseLeave, 偵察高々度性能TextBox.MouseLeave,
            装備１爆弾TextBox.MouseLeave, 装備１弾数TextBox.MouseLeave, 装備１命中TextBox.MouseLeave, 装備１航続距離TextBox.MouseLeave, 装備１ガソリンTextBox.MouseLeave, 装備１高々度性能TextBox.MouseLeave,
            装備２爆弾TextBox.MouseLeave, 装備２弾数TextBox.MouseLeave, 装備２命中TextBox.MouseLeave, 装備２航続距離TextBox.MouseLeave, 装備２ガソリンTextBox.MouseLeave, 装備２高々度性能TextBox.MouseLeave,
            哨戒爆弾TextBox.MouseLeave, 哨戒弾数TextBox.MouseLeave, 哨戒命中TextBox.MouseLeave, 哨戒航続距離TextBox.MouseLeave, 哨戒ガソリンTextBox.MouseLeave
        ' This restores whatever the most recent MouseEnter saved, so a box left without a
        ' matching enter would take another box's colour.
        Dim 対象TextBox As TextBox = CType(sender, TextBox)
        対象TextBox.BackColor = CType(TextBoxバックカラー1, Color)
    End Sub
End Class
