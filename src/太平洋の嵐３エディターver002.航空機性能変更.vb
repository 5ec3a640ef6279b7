Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form


#Region "航空機初期設定"

    ''' <summary>
    ''' Drops pending edits and lists all 81 aircraft with both filters off, with the pickers unlocked.
    ''' </summary>
    Private Sub 航空機性能変更ver001_Load()
        航空機性能変更メッセージTextBox.Text = ""
        航空機性能変更表示数値変更フラッグ = 0
        Call 航空機性能変更フラッグ_クリア()
        航空機性能変更軍フィルターCheckBox.Checked = False
        航空機性能変更機種フィルターCheckBox.Checked = False
        航空機性能変更軍フィルターチェック = 0
        航空機性能変更機種フィルターチェック = 0
        航空機性能変更軍ComboBox.DropDownStyle = ComboBoxStyle.Simple
        航空機性能変更軍ComboBox.Items.Clear()
        航空機性能変更軍ComboBox.Items.Insert(0, "海軍機")
        航空機性能変更軍ComboBox.Items.Insert(1, "陸軍機")
        航空機性能変更軍ComboBox.ResetText()
        Call 航空機性能変更機種セット()
        Call 航空機名データセット(0, 0, 0)
        Call 航空機性能変更画面クリア()
        Call 航空機性能変更受付許可()
    End Sub

    ''' <summary>
    ''' These are three parallel rows: row 0 holds every type, row 1 navy types and row 2 army
    ''' types. 機種(r, i) and 機種コード(r, i) must stay paired, because the type combo's SelectedIndex is
    ''' used as i to fetch the code. Empty names carry code 0 and are never listed. Codes need not
    ''' ascend; 艦上攻撃機 is &amp;HC3 but sits at column 6 of row 0. Setting the type combo to Simple at
    ''' startup marks the type filter as off.
    ''' </summary>
    Private Sub 航空機性能変更機種セット()
        機種(0, 0) = "陸上戦闘機"
        機種(0, 1) = "重戦闘機"
        機種(0, 2) = "艦上戦闘機"
        機種(0, 3) = "軽爆撃機"
        機種(0, 4) = "重爆撃機"
        機種(0, 5) = "艦上爆撃機"
        機種(0, 6) = "艦上攻撃機"
        機種(0, 7) = "対潜哨戒機"
        機種(0, 8) = "陸上偵察機"
        機種(0, 9) = "艦上偵察機"
        機種(0, 10) = "水上偵察機"
        機種(0, 11) = "水上偵察機(潜水艦搭載)"
        機種(0, 12) = "飛行艇"
        機種(0, 13) = "陸上輸送機"
        機種(1, 0) = "陸上戦闘機"
        機種(1, 1) = "重戦闘機"
        機種(1, 2) = "艦上戦闘機"
        機種(1, 3) = "重爆撃機"
        機種(1, 4) = "艦上爆撃機"
        機種(1, 5) = "艦上攻撃機"
        機種(1, 6) = "対潜哨戒機"
        機種(1, 7) = "艦上偵察機"
        機種(1, 8) = "水上偵察機"
        機種(1, 9) = "水上偵察機(潜水艦搭載)"
        機種(1, 10) = "飛行艇"
        機種(1, 11) = "陸上輸送機"
        機種(1, 12) = ""
        機種(1, 13) = ""
        機種(2, 0) = "陸上戦闘機"
        機種(2, 1) = "重戦闘機"
        機種(2, 2) = "軽爆撃機"
        機種(2, 3) = "重爆撃機"
        機種(2, 4) = "陸上偵察機"
        機種(2, 5) = "陸上輸送機"
        機種(2, 6) = ""
        機種(2, 7) = ""
        機種(2, 8) = ""
        機種(2, 9) = ""
        機種(2, 10) = ""
        機種(2, 11) = ""
        機種(2, 12) = ""
        機種(2, 13) = ""
        機種コード(0, 0) = &H1
        機種コード(0, 1) = &H11
        機種コード(0, 2) = &H21
        機種コード(0, 3) = &H33
        機種コード(0, 4) = &H43
        機種コード(0, 5) = &H53
        機種コード(0, 6) = &HC3
        機種コード(0, 7) = &H63
        機種コード(0, 8) = &H63
        機種コード(0, 9) = &H73
        機種コード(0, 10) = &H83
        機種コード(0, 11) = &H93
        機種コード(0, 12) = &HA3
        機種コード(0, 13) = &HB3
        機種コード(1, 0) = &H1
        機種コード(1, 1) = &H11
        機種コード(1, 2) = &H21
        機種コード(1, 3) = &H43
        機種コード(1, 4) = &H53
        機種コード(1, 5) = &HC3
        機種コード(1, 6) = &H63
        機種コード(1, 7) = &H73
        機種コード(1, 8) = &H83
        機種コード(1, 9) = &H93
        機種コード(1, 10) = &HA3
        機種コード(1, 11) = &HB3
        機種コード(1, 12) = &H0
        機種コード(1, 13) = &H0
        機種コード(2, 0) = &H1
        機種コード(2, 1) = &H11
        機種コード(2, 2) = &H33
        機種コード(2, 3) = &H43
        機種コード(2, 4) = &H63
        機種コード(2, 5) = &HB3
        機種コード(2, 6) = &H0
        機種コード(2, 7) = &H0
        機種コード(2, 8) = &H0
        機種コード(2, 9) = &H0
        機種コード(2, 10) = &H0
        機種コード(2, 11) = &H0
        機種コード(2, 12) = &H0
        機種コード(2, 13) = &H0
        航空機性能変更機種ComboBox.DropDownStyle = ComboBoxStyle.Simple
        航空機機種セット(0)
    End Sub

    ''' <summary>
    ''' index picks the row of 機種: 0 all, 1 navy, 2 army. The limits 13, 11 and 5 stop before the
    ''' empty slots, so list positions equal table columns; adding a type means changing both the
    ''' table and its limit.
    ''' </summary>
    Private Sub 航空機機種セット(ByVal index As Integer)
        航空機性能変更機種ComboBox.ResetText()
        航空機性能変更機種ComboBox.Items.Clear()
        Dim loop_i As Integer
        Select Case index
            Case 0
                loop_i = 0
                Do
                    航空機性能変更機種ComboBox.Items.Add(機種(0, loop_i))
                    loop_i = loop_i + 1
                Loop While loop_i <= 13
            Case 1
                loop_i = 0
                Do
                    航空機性能変更機種ComboBox.Items.Add(機種(1, loop_i))
                    loop_i = loop_i + 1
                Loop While loop_i <= 11
            Case 2
                loop_i = 0
                Do
                    航空機性能変更機種ComboBox.Items.Add(機種(2, loop_i))
                    loop_i = loop_i + 1
                Loop While loop_i <= 5
        End Select
    End Sub

    ''' <summary>
    ''' This clears every stat box and resets its background. 航空機性能変更フラッグ_クリア resets backgrounds
    ''' only and leaves the values in place.
    ''' </summary>
    Private Sub 航空機性能変更画面クリア()
        航空機性能変更速度TextBox.Clear()
        航空機性能変更鉄TextBox.Clear()
        航空機性能変更アルミTextBox.Clear()
        航空機性能変更生産TextBox.Clear()
        航空機性能変更整備TextBox.Clear()
        航空機性能変更設計TextBox.Clear()
        航空機性能変更攻爆TextBox.Clear()
        航空機性能変更攻戦TextBox.Clear()
        航空機性能変更防爆TextBox.Clear()
        航空機性能変更防戦TextBox.Clear()
        航空機性能変更アドレスTextBox.Clear()
        航空機性能変更インデックスTextBox.Clear()
        移動爆弾TextBox.Clear()
        移動弾数TextBox.Clear()
        移動命中TextBox.Clear()
        移動航続距離TextBox.Clear()
        移動ガソリンTextBox.Clear()
        移動高々度性能TextBox.Clear()
        偵察爆弾TextBox.Clear()
        偵察弾数TextBox.Clear()
        偵察命中TextBox.Clear()
        偵察航続距離TextBox.Clear()
        偵察ガソリンTextBox.Clear()
        偵察高々度性能TextBox.Clear()
        装備１爆弾TextBox.Clear()
        装備１弾数TextBox.Clear()
        装備１命中TextBox.Clear()
        装備１航続距離TextBox.Clear()
        装備１ガソリンTextBox.Clear()
        装備１高々度性能TextBox.Clear()
        装備２爆弾TextBox.Clear()
        装備２弾数TextBox.Clear()
        装備２命中TextBox.Clear()
        装備２航続距離TextBox.Clear()
        装備２ガソリンTextBox.Clear()
        装備２高々度性能TextBox.Clear()
        哨戒爆弾TextBox.Clear()
        哨戒弾数TextBox.Clear()
        哨戒命中TextBox.Clear()
        哨戒航続距離TextBox.Clear()
        哨戒ガソリンTextBox.Clear()
        哨戒高々度性能TextBox.Clear()
        航空機性能変更必要完成度TextBox.Clear()
        航空機性能変更速度TextBox.BackColor = Color.White
        航空機性能変更鉄TextBox.BackColor = Color.White
        航空機性能変更アルミTextBox.BackColor = Color.White
        航空機性能変更生産TextBox.BackColor = Color.White
        航空機性能変更整備TextBox.BackColor = Color.White
        航空機性能変更設計TextBox.BackColor = Color.White
        航空機性能変更攻爆TextBox.BackColor = Color.White
        航空機性能変更攻戦TextBox.BackColor = Color.White
        航空機性能変更防爆TextBox.BackColor = Color.White
        航空機性能変更防戦TextBox.BackColor = Color.White
        航空機性能変更アドレスTextBox.BackColor = Color.White
        航空機性能変更インデックスTextBox.BackColor = Color.White
        移動爆弾TextBox.BackColor = Color.White
        移動弾数TextBox.BackColor = Color.White
        移動命中TextBox.BackColor = Color.White
        移動航続距離TextBox.BackColor = Color.White
        移動ガソリンTextBox.BackColor = Color.White
        移動高々度性能TextBox.BackColor = Color.White
        偵察爆弾TextBox.BackColor = Color.White
        偵察弾数TextBox.BackColor = Color.White
        偵察命中TextBox.BackColor = Color.White
        偵察航続距離TextBox.BackColor = Color.White
        偵察ガソリンTextBox.BackColor = Color.White
        偵察高々度性能TextBox.BackColor = Color.White
        装備１爆弾TextBox.BackColor = Color.White
        装備１弾数TextBox.BackColor = Color.White
        装備１命中TextBox.BackColor = Color.White
        装備１航続距離TextBox.BackColor = Color.White
        装備１ガソリンTextBox.BackColor = Color.White
        装備１高々度性能TextBox.BackColor = Color.White
        装備２爆弾TextBox.BackColor = Color.White
        装備２弾数TextBox.BackColor = Color.White
        装備２命中TextBox.BackColor = Color.White
        装備２航続距離TextBox.BackColor = Color.White
        装備２ガソリンTextBox.BackColor = Color.White
        装備２高々度性能TextBox.BackColor = Color.White
        哨戒爆弾TextBox.BackColor = Color.White
        哨戒弾数TextBox.BackColor = Color.White
        哨戒命中TextBox.BackColor = Color.White
        哨戒航続距離TextBox.BackColor = Color.White
        哨戒ガソリンTextBox.BackColor = Color.White
        哨戒高々度性能TextBox.BackColor = Color.White
        航空機性能変更必要完成度TextBox.BackColor = Color.White
    End Sub

    Private Sub 航空機性能変更フラッグ_クリア()
        航空機性能変更速度TextBox.BackColor = Color.White
        航空機性能変更鉄TextBox.BackColor = Color.White
        航空機性能変更アルミTextBox.BackColor = Color.White
        航空機性能変更生産TextBox.BackColor = Color.White
        航空機性能変更整備TextBox.BackColor = Color.White
        航空機性能変更設計TextBox.BackColor = Color.White
        航空機性能変更攻爆TextBox.BackColor = Color.White
        航空機性能変更攻戦TextBox.BackColor = Color.White
        航空機性能変更防爆TextBox.BackColor = Color.White
        航空機性能変更防戦TextBox.BackColor = Color.White
        航空機性能変更アドレスTextBox.BackColor = Color.White
        航空機性能変更インデックスTextBox.BackColor = Color.White
        移動爆弾TextBox.BackColor = Color.White
        移動弾数TextBox.BackColor = Color.White
        移動命中TextBox.BackColor = Color.White
        移動航続距離TextBox.BackColor = Color.White
        移動ガソリンTextBox.BackColor = Color.White
        移動高々度性能TextBox.BackColor = Color.White
        偵察爆弾TextBox.BackColor = Color.White
        偵察弾数TextBox.BackColor = Color.White
        偵察命中TextBox.BackColor = Color.White
        偵察航続距離TextBox.BackColor = Color.White
        偵察ガソリンTextBox.BackColor = Color.White
        偵察高々度性能TextBox.BackColor = Color.White
        装備１爆弾TextBox.BackColor = Color.White
        装備１弾数TextBox.BackColor = Color.White
        装備１命中TextBox.BackColor = Color.White
        装備１航続距離TextBox.BackColor = Color.White
        装備１ガソリンTextBox.BackColor = Color.White
        装備１高々度性能TextBox.BackColor = Color.White
        装備２爆弾TextBox.BackColor = Color.White
        装備２弾数TextBox.BackColor = Color.White
        装備２命中TextBox.BackColor = Color.White
        装備２航続距離TextBox.BackColor = Color.White
        装備２ガソリンTextBox.BackColor = Color.White
        装備２高々度性能TextBox.BackColor = Color.White
        哨戒爆弾TextBox.BackColor = Color.White
        哨戒弾数TextBox.BackColor = Color.White
        哨戒命中TextBox.BackColor = Color.White
        哨戒航続距離TextBox.BackColor = Color.White
        哨戒ガソリンTextBox.BackColor = Color.White
        哨戒高々度性能TextBox.BackColor = Color.White
        航空機性能変更必要完成度TextBox.BackColor = Color.White
    End Sub

#End Region

#Region "航空機名セット"

    ''' <summary>
    ''' セットナンバー selects the set: 0 all 81 records; 1 all records of one type from row 0; 2 navy
    ''' records 0 to 47; 3 navy by type; 4 army records 48 to 80; 5 army by type. 軍選択 picks the
    ''' 機種コード row in cases 3 and 5, and 機種選択 is the type combo's index within that row.
    ''' </summary>
    Private Sub 航空機名データセット(ByVal セットナンバー As Integer, ByVal 軍選択 As Integer, ByVal 機種選択 As Integer)
        Dim index_1 As Integer
        Dim 調査終了番号 As Integer
        Dim 機種コードチェック As UInteger
        航空機性能変更航空機名称ComboBox.Items.Clear()
        Select Case セットナンバー
            Case 0
                index_1 = 0
                調査終了番号 = 81
                航空機全調査(航空機データ起点インデックス, 調査終了番号, index_1)
                航空機性能変更航空機名称ComboBox.ResetText()
            Case 1
                ' Row 0 gives 対潜哨戒機 and 陸上偵察機 the same code &H63, so a code scan cannot tell them
                ' apart. These two picks scan fixed record ranges instead: record 40 alone for 7,
                ' and records 77 to 79 for 8.
                If 機種選択 = 7 Then
                    ' The start offset and index_1 must name the same record. 3647 − 40 × &H5A
                    ' (90) = 47, and 6977 − 77 × 90 and 4367 − 48 × 90 also give 47, so all these
                    ' offsets assume 90-byte records counted from one base.
                    index_1 = 40
                    調査終了番号 = 41
                    航空機機種別比較調査(3647, 調査終了番号, &H63, index_1)
                    航空機性能変更航空機名称ComboBox.ResetText()
                ElseIf 機種選択 = 8 Then
                    index_1 = 77
                    調査終了番号 = 80
                    航空機機種別比較調査(6977, 調査終了番号, &H63, index_1)
                    航空機性能変更航空機名称ComboBox.ResetText()
                Else
                    index_1 = 0
                    調査終了番号 = 81
                    機種コードチェック = 機種コード(0, 機種選択)
                    航空機機種別比較調査(航空機データ起点インデックス, 調査終了番号, 機種コードチェック, index_1)
                    航空機性能変更航空機名称ComboBox.ResetText()
                End If
            Case 2
                index_1 = 0
                調査終了番号 = 48
                航空機全調査(航空機データ起点インデックス, 調査終了番号, index_1)
                航空機性能変更航空機名称ComboBox.ResetText()
            Case 3
                index_1 = 0
                調査終了番号 = 48
                機種コードチェック = 機種コード(軍選択, 機種選択)
                航空機機種別比較調査(航空機データ起点インデックス, 調査終了番号, 機種コードチェック, index_1)
                航空機性能変更航空機名称ComboBox.ResetText()
            Case 4
                index_1 = 48
                調査終了番号 = 81
                航空機全調査(4367, 調査終了番号, index_1)
                航空機性能変更航空機名称ComboBox.ResetText()
            Case 5
                index_1 = 48
                調査終了番号 = 81
                機種コードチェック = 機種コード(軍選択, 機種選択)
                航空機機種別比較調査(4367, 調査終了番号, 機種コードチェック, index_1)
                航空機性能変更航空機名称ComboBox.ResetText()
        End Select
    End Sub '機種別軍別航空機名セット

#Region "航空機名データセットプロシージャー"

    ''' <summary>
    ''' Lists every record from index_1 to 調査終了番号 − 1. The buffer fills from slot 0 in the same order
    ''' as Items.Add, because the name combo's SelectedIndex is used directly as the buffer column.
    ''' </summary>
    Private Sub 航空機全調査(ByVal x_index As Integer, ByVal 調査終了番号 As Integer, ByVal index_1 As Integer)
        Dim loop_i As Integer
        Dim loop_j As Integer
        Dim j As Object = 0
        loop_i = index_1
        For loop_j = loop_i To 調査終了番号 - 1
            航空機性能変更航空機名称ComboBox.Items.Add(航空機名(index_1))
            航空機名インデックスバッファ(0, j) = 航空機名インデックス(0, index_1)
            航空機名インデックスバッファ(1, j) = 航空機名インデックス(1, index_1)
            航空機名インデックスバッファ(2, j) = 航空機名インデックス(2, index_1)
            j += 1
            x_index += &H5A
            index_1 += 1
        Next loop_j
    End Sub

    ''' <summary>
    ''' Scans records index_1 up to 調査終了番号 − 1. Only records whose
    ''' first byte equals 比較 are listed. Matches are packed into the buffer from slot 0, so buffer
    ''' slot n belongs to combo item n.
    ''' </summary>
    Private Sub 航空機機種別比較調査(ByVal x_index As Integer, ByVal 調査終了番号 As Integer, ByVal 比較 As Integer, ByVal index_1 As Integer)
        Dim loop_i As Integer
        Dim 機種コード値 As Integer
        Dim loop_k As Integer
        Dim j As Object = 0

        loop_i = index_1
        For loop_k = loop_i To 調査終了番号 - 1
            ' The first byte of each record is the type code, the same byte 航空機性能変更機種表示 reads.
            機種コード値 = 太平洋の嵐３SaveData(x_index)
            If 機種コード値 = 比較 Then
                航空機性能変更航空機名称ComboBox.Items.Add(航空機名(index_1))
                航空機名インデックスバッファ(0, j) = 航空機名インデックス(0, index_1)
                航空機名インデックスバッファ(1, j) = 航空機名インデックス(1, index_1)
                航空機名インデックスバッファ(2, j) = 航空機名インデックス(2, index_1)
                j += 1
            End If
            ' Both counters advance on every record, matched or not, so x_index always points at
            ' the start of record index_1.
            x_index = x_index + &H5A
            index_1 += 1
        Next loop_k
    End Sub

#End Region


#End Region
#Region "航空機性能変更"
    '性能変更機軍フィルター
    Private Sub 航空機性能変更軍フィルターCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機性能変更軍フィルターCheckBox.CheckedChanged

        ' Turning the service filter on leaves the name list empty until a service is picked; the
        ' 軍 handler then refills the lists.
        If 航空機性能変更軍フィルターCheckBox.Checked = True Then
            航空機性能変更軍フィルターチェック = 1
            航空機性能変更軍ComboBox.DropDownStyle = ComboBoxStyle.DropDown
            航空機性能変更機種ComboBox.Items.Clear()
            航空機性能変更航空機名称ComboBox.ResetText()
            If 航空機性能変更機種フィルターチェック = 1 Then
                航空機性能変更航空機名称ComboBox.Items.Clear()         'イベントセーブ
                航空機性能変更機種ComboBox.ResetText()
                航空機性能変更軍ComboBox.ResetText()
            Else
                航空機機種セット(0)
                航空機性能変更航空機名称ComboBox.Items.Clear()         'イベントセーブ
                航空機性能変更機種ComboBox.ResetText()
                航空機性能変更軍ComboBox.ResetText()
            End If
            航空機性能変更画面クリア()
        Else
            航空機性能変更軍フィルターチェック = 0
            航空機性能変更軍ComboBox.DropDownStyle = ComboBoxStyle.Simple
            ' Turning it off with the type filter on lists all types, and names wait for a type to
            ' be chosen. With the type filter off, all 81 aircraft are listed again.
            If 航空機性能変更機種フィルターチェック = 1 Then
                航空機機種セット(0)
                航空機性能変更航空機名称ComboBox.Items.Clear()         'イベントセーブ
                航空機性能変更機種ComboBox.ResetText()
                航空機性能変更軍ComboBox.ResetText()
                航空機性能変更航空機名称ComboBox.ResetText()
            Else
                航空機機種セット(0)
                航空機名データセット(0, 0, 0)
                航空機性能変更軍ComboBox.ResetText()
                航空機性能変更機種ComboBox.ResetText()
            End If
            航空機性能変更画面クリア()
        End If

    End Sub

    Private Sub 航空機性能変更機種フィルターCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機性能変更機種フィルターCheckBox.CheckedChanged
        If 航空機性能変更機種フィルターCheckBox.Checked = True Then
            航空機性能変更機種フィルターチェック = 1
            航空機性能変更機種ComboBox.DropDownStyle = ComboBoxStyle.DropDown
            If 航空機性能変更軍フィルターチェック = 1 Then
                If 航空機性能変更軍ComboBox.SelectedIndex <> -1 Then
                    If 航空機性能変更軍ComboBox.SelectedIndex = 0 Then
                        航空機機種セット(1)
                        航空機性能変更航空機名称ComboBox.Items.Clear()     'イベントセーブ
                        航空機性能変更機種ComboBox.Items.Clear()            'イベントセーブ
                        航空機性能変更軍ComboBox.ResetText()
                        航空機性能変更機種ComboBox.ResetText()
                        航空機性能変更航空機名称ComboBox.ResetText()
                    Else
                        航空機機種セット(2)
                        航空機性能変更航空機名称ComboBox.Items.Clear()     'イベントセーブ
                        航空機性能変更機種ComboBox.Items.Clear() '機種をクリア(一段目)
                        航空機性能変更軍ComboBox.ResetText()
                        航空機性能変更機種ComboBox.ResetText()
                        航空機性能変更航空機名称ComboBox.ResetText()
                    End If
                    航空機性能変更画面クリア()
                End If
            Else
                '機体クリア(二段目)
                航空機性能変更航空機名称ComboBox.Items.Clear()         'イベントセーブ
                航空機性能変更機種ComboBox.ResetText()                 '機種表示をクリア
                航空機性能変更航空機名称ComboBox.ResetText()
                航空機性能変更軍ComboBox.ResetText()
                航空機性能変更画面クリア()
            End If
        Else
            航空機性能変更機種フィルターチェック = 0
            航空機性能変更機種ComboBox.DropDownStyle = ComboBoxStyle.Simple
            航空機性能変更機種ComboBox.ResetText()
            If 航空機性能変更軍ComboBox.SelectedIndex <> -1 OrElse 航空機性能変更軍フィルターチェック = 0 Then
                If 航空機性能変更軍フィルターチェック = 1 Then
                    '機体クリア(二段目)
                    航空機性能変更航空機名称ComboBox.Items.Clear()         'イベントセーブ
                    航空機性能変更機種ComboBox.Items.Clear()
                    航空機性能変更機種ComboBox.ResetText()
                    航空機性能変更軍ComboBox.ResetText()
                    航空機性能変更航空機名称ComboBox.ResetText()
                Else
                    航空機機種セット(0)
                    航空機名データセット(0, 0, 0)
                    航空機性能変更軍ComboBox.ResetText()
                    航空機性能変更機種ComboBox.ResetText()
                    航空機性能変更航空機名称ComboBox.ResetText()
                End If
                航空機性能変更画面クリア()
            End If
        End If
    End Sub

    Private Sub 航空機性能変更軍ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles 航空機性能変更軍ComboBox.SelectedIndexChanged
        ' Simple style and a flag of 0 both mean the service filter is off, and either one stops
        ' the handler. Index 0 is navy; any other index is army.
        If 航空機性能変更軍ComboBox.DropDownStyle <> ComboBoxStyle.Simple Then
            If 航空機性能変更軍フィルターチェック = 0 Then Exit Sub
            If 航空機性能変更機種フィルターチェック = 0 Then
                If 航空機性能変更軍ComboBox.SelectedIndex <> -1 Then
                    If 航空機性能変更軍ComboBox.SelectedIndex = 0 Then
                        航空機機種セット(1)
                        航空機名データセット(2, 1, 0)
                    Else
                        航空機機種セット(2)
                        航空機名データセット(4, 2, 0)
                    End If
                    航空機性能変更画面クリア()
                End If
            Else
                If 航空機性能変更軍ComboBox.SelectedIndex <> -1 Then
                    If 航空機性能変更軍ComboBox.SelectedIndex = 0 Then
                        航空機機種セット(1)
                        航空機性能変更航空機名称ComboBox.Items.Clear()         'イベントセーブ
                        航空機性能変更航空機名称ComboBox.ResetText()
                    Else
                        航空機機種セット(2)
                        航空機性能変更航空機名称ComboBox.Items.Clear()         'イベントセーブ
                        航空機性能変更航空機名称ComboBox.ResetText()
                    End If
                    航空機性能変更画面クリア()
                End If
            End If
        End If
    End Sub

    Private Sub 航空機性能変更機種ComboBox_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機性能変更機種ComboBox.SelectedIndexChanged
        ' Simple style means the type filter is off. The combo then only displays the chosen
        ' aircraft's type, so selection changes here are ignored.
        If 航空機性能変更機種ComboBox.DropDownStyle <> ComboBoxStyle.Simple Then
            ' With the service filter on, the index is a column of row 1 or 2; with it off, it is
            ' a column of row 0. This matches how 航空機機種セット filled the list.
            If 航空機性能変更軍フィルターチェック = 1 AndAlso 航空機性能変更機種フィルターチェック = 1 Then
                If 航空機性能変更軍ComboBox.SelectedIndex <> -1 AndAlso 航空機性能変更機種ComboBox.SelectedIndex <> -1 Then
                    If 航空機性能変更軍ComboBox.SelectedIndex = 0 Then
                        航空機性能変更機種入力値 = 航空機性能変更機種ComboBox.SelectedIndex
                        航空機名データセット(3, 1, 航空機性能変更機種入力値)
                    Else
                        航空機性能変更機種入力値 = 航空機性能変更機種ComboBox.SelectedIndex
                        航空機名データセット(5, 2, 航空機性能変更機種入力値)
                    End If
                    航空機性能変更画面クリア()
                End If
            ElseIf 航空機性能変更軍フィルターチェック = 0 AndAlso 航空機性能変更機種フィルターチェック = 1 Then
                If 航空機性能変更機種ComboBox.SelectedIndex <> -1 Then
                    航空機性能変更機種入力値 = 航空機性能変更機種ComboBox.SelectedIndex
                    航空機名データセット(1, 0, 航空機性能変更機種入力値)
                End If
                航空機性能変更画面クリア()
            End If
        End If
    End Sub

    '性能変更航空機名選択
    Private Sub 航空機性能変更航空機名称ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機性能変更航空機名称ComboBox.SelectedIndexChanged
        航空機性能変更メッセージTextBox.Text = ""
        ' SelectedIndex is -1 after the list is cleared or reset, and nothing is shown then.
        ' Buffer row 0 holds the record's start offset in the save data, and every stat offset
        ' below is added to it.
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            Dim 航空機性能変更航空機名称ComboBox入力インデックス As Integer

            航空機性能変更航空機名称ComboBox入力インデックス = 航空機性能変更航空機名称ComboBox.SelectedIndex
            航空機性能変更インデックスTextBox.Text = 航空機性能変更航空機名称ComboBox入力インデックス
            航空機名動的インデックス = 航空機名インデックスバッファ(0, 航空機性能変更航空機名称ComboBox入力インデックス)
            航空機性能変更アドレスTextBox.Text = Hex(航空機名動的インデックス)
            航空機性能変更機種表示()
            航空機性能変更軍表示()
            航空機性能変更画面表示()
        End If
    End Sub

    '性能変更入力画面データ呼び出し0
    Private Sub 航空機性能変更画面表示()
        航空機性能変更速度表示()
        航空機性能変更鉄表示()
        航空機性能変更アルミ表示()
        航空機性能変更生産表示()
        航空機性能変更整備表示()
        航空機性能変更設計表示()
        航空機性能変更攻爆表示()
        航空機性能変更攻戦表示()
        航空機性能変更防爆表示()
        航空機性能変更防戦表示()
        移動爆弾表示()
        移動弾数表示()
        移動命中表示()
        移動航続距離表示()
        移動ガソリン表示()
        移動高々度性能表示()
        偵察爆弾表示()
        偵察弾数表示()
        偵察命中表示()
        偵察航続距離表示()
        偵察ガソリン表示()
        偵察高々度性能表示()
        装備１爆弾表示()
        装備１弾数表示()
        装備１命中表示()
        装備１航続距離表示()
        装備１ガソリン表示()
        装備１高々度性能表示()
        装備２爆弾表示()
        装備２弾数表示()
        装備２命中表示()
        装備２航続距離表示()
        装備２ガソリン表示()
        装備２高々度性能表示()
        哨戒爆弾表示()
        哨戒弾数表示()
        哨戒命中表示()
        哨戒航続距離表示()
        哨戒ガソリン表示()
        哨戒高々度性能表示()
        航空機性能変更必要完成度表示()
    End Sub

    Private Sub 航空機性能変更機種表示()
        Dim 性能変更機種 As Integer
        Dim 機種 As String = ""
        性能変更機種 = 太平洋の嵐３SaveData(航空機名動的インデックス)

        Select Case 性能変更機種
            Case &H1
                機種 = "陸上戦闘機"
            Case &H11
                機種 = "重戦闘機"
            Case &H21
                機種 = "艦上戦闘機"
            Case &H33
                機種 = "軽爆撃機"
            Case &H43
                機種 = "重爆撃機"
            Case &H53
                機種 = "艦上爆撃機"
            Case &H63
                ' &H63 is shared by two types. Only the record at 3647, the single record listed
                ' for 対潜哨戒機 in 航空機名データセット, is shown as 対潜哨戒機; any other &H63 record shows as
                ' 陸上偵察機.
                If 航空機名動的インデックス = 3647 Then
                    機種 = "対潜哨戒機"
                Else
                    機種 = "陸上偵察機"
                End If
            Case &H73
                機種 = "艦上偵察機"
            Case &H83
                機種 = "水上偵察機"
            Case &H93
                機種 = "水上偵察機(潜水艦搭載)"
            Case &HA3
                機種 = "飛行艇"
            Case &HB3
                機種 = "陸上輸送機"
            Case &HC3
                機種 = "艦上攻撃機"
        End Select

        ' Type and service are written into their combos only while the matching filter is off.
        ' With a filter on, the combo keeps what the user picked.
        If 航空機性能変更機種ComboBox.DropDownStyle = ComboBoxStyle.Simple Then 航空機性能変更機種ComboBox.Text = 機種
    End Sub

    Private Sub 航空機性能変更軍表示()
        Dim 軍 As String = ""
        ' 4367 is the start of record 48, where cases 4 and 5 begin their army scan. Records 0 to
        ' 47 lie below it and are shown as navy aircraft.
        If 航空機名動的インデックス < 4367 Then 軍 = "海軍機" Else 軍 = "陸軍機"
        If 航空機性能変更軍ComboBox.DropDownStyle = ComboBoxStyle.Simple Then 航空機性能変更軍ComboBox.Text = 軍
    End Sub

    '性能変更速度
    Private Sub 航空機性能変更速度表示()
        ' Speed is read with 数値２バイトリード at offset &H17, and iron sits two bytes on at &H19. The
        ' stored input value is the bare number; " km/h" appears only in the text box.
        Dim 速度アドレス As Integer
        Dim 航空機速度 As Integer

        速度アドレス = 航空機名動的インデックス + &H17
        航空機速度 = 数値２バイトリード(速度アドレス)
        航空機性能変更速度TextBox.Text = 航空機速度 & " km/h"
        航空機性能変更速度入力値 = 航空機速度
    End Sub
    '性能変更鉄
    Private Sub 航空機性能変更鉄表示()
        Dim 鉄アドレス As Integer
        Dim 鉄資源 As Integer

        鉄アドレス = 航空機名動的インデックス + &H19
        鉄資源 = 数値１バイトリード(鉄アドレス)
        航空機性能変更鉄TextBox.Text = 鉄資源
        航空機性能変更鉄入力値 = 鉄資源
    End Sub
    '性能変更アルミ
    Private Sub 航空機性能変更アルミ表示()
        Dim アルミアドレス As Integer
        Dim アルミ資源 As Integer

        アルミアドレス = 航空機名動的インデックス + &H1A
        アルミ資源 = 数値１バイトリード(アルミアドレス)
        航空機性能変更アルミTextBox.Text = アルミ資源
        航空機性能変更アルミ入力値 = アルミ資源
    End Sub
    '性能変更生産
    Private Sub 航空機性能変更生産表示()
        Dim 生産アドレス As Integer
        Dim 生産日数 As Integer

        生産アドレス = 航空機名動的インデックス + &H1B
        生産日数 = 数値１バイトリード(生産アドレス)
        航空機性能変更生産TextBox.Text = 生産日数
        航空機性能変更生産入力値 = 生産日数
    End Sub
    '性能変更整備
    Private Sub 航空機性能変更整備表示()
        ' Offset &H1E is also read with 数値２バイトリード, unlike the one-byte fields before it.
        Dim 整備アドレス As Integer
        Dim 整備日数 As Integer

        整備アドレス = 航空機名動的インデックス + &H1E
        整備日数 = 数値２バイトリード(整備アドレス)
        航空機性能変更整備TextBox.Text = 整備日数
        航空機性能変更整備入力値 = 整備日数
    End Sub
    '性能変更設計
    Private Sub 航空機性能変更設計表示()
        ' At &H58 (88), the designer byte is the furthest offset shown and still lies inside the
        ' 90-byte record step. Codes not listed, 7 or anything above 9, leave the box empty.
        Dim 設計アドレス As Integer
        Dim 設計 As Integer
        Dim 設計会社 As String

        設計アドレス = 航空機名動的インデックス + &H58
        設計 = 数値１バイトリード(設計アドレス)
        Select Case 設計
            Case 0
                設計会社 = "三菱"
            Case 1
                設計会社 = "中島"
            Case 2
                設計会社 = "愛知"
            Case 3
                設計会社 = "川西"
            Case 4
                設計会社 = "九州"
            Case 5
                設計会社 = "川崎"
            Case 6
                設計会社 = "立川"
            Case 8
                設計会社 = "空技廠"
            Case 9
                設計会社 = "航空廠"
            Case Else
                設計会社 = ""
        End Select
        航空機性能変更設計TextBox.Text = 設計会社
    End Sub
    '性能変更攻爆
    Private Sub 航空機性能変更攻爆表示()
        ' Byte +1 packs two 4-bit ratings: 攻爆 in the high nibble and 攻戦 in the low one. For &H5A
        ' (90): 90 Mod 16 = 10, 90 − 10 = 80, and 80 / 16 = 5. Subtracting first makes the
        ' division exact, so storing the Double result in an Integer loses nothing.
        Dim 攻爆アドレス As Integer
        Dim 攻爆値 As Integer
        Dim 攻爆 As Integer

        攻爆アドレス = 航空機名動的インデックス + &H1
        攻爆 = 数値１バイトリード(攻爆アドレス)
        攻爆値 = 攻爆 Mod &H10
        攻爆値 = 攻爆 - 攻爆値
        攻爆値 = 攻爆値 / &H10
        航空機性能変更攻爆TextBox.Text = 攻爆値
        航空機性能変更攻爆入力値 = 攻爆値
    End Sub
    '性能変更攻戦
    Private Sub 航空機性能変更攻戦表示()
        ' This reads the same byte as 攻爆 and keeps only the low nibble, so &H5A gives 10. A change
        ' to either rating has to preserve the other nibble of this byte.
        Dim 攻戦アドレス As Integer
        Dim 攻戦値 As Integer
        Dim 攻戦 As Integer

        攻戦アドレス = 航空機名動的インデックス + &H1
        攻戦 = 数値１バイトリード(攻戦アドレス)
        攻戦値 = 攻戦 Mod &H10
        航空機性能変更攻戦TextBox.Text = 攻戦値
        航空機性能変更攻戦入力値 = 攻戦値
    End Sub
    '性能変更防爆
    Private Sub 航空機性能変更防爆表示()
        ' Byte +2 holds 防爆 in its high nibble, worked out the same way as 攻爆.
        Dim 防爆アドレス As Integer
        Dim 防爆値 As Integer
        Dim 防爆 As Integer

        防爆アドレス = 航空機名動的インデックス + &H2
        防爆 = 数値１バイトリード(防爆アドレス)
        防爆値 = 防爆 Mod &H10
        防爆値 = 防爆 - 防爆値  '上位バイトのみの値は、下位を引いて出す
        防爆値 = 防爆値 / &H10 '下位を0にしてから10で割って組ち位の値を出す
        航空機性能変更防爆TextBox.Text = 防爆値
        航空機性能変更防爆入力値 = 防爆値
    End Sub

#End Region

End Class
