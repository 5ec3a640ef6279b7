''' <summary>
''' 航空機性能変更ページ (TabPage4) の仕事を、サンプルセーブの上でフォーム自身のハンドラーから確かめる。
''' サンプル: レコード n は 47 + 90n (0～47 海軍、48～80 陸軍)。+0 機種コード、+1 = 攻爆×16 + 攻戦
''' (攻爆 = n Mod 16、攻戦 = 15 − 攻爆)、+2 = 防爆×16 + 防戦 ((n+5) Mod 16、(n+10) Mod 16)、
''' +&amp;H17 速度 300 + 5n (2 バイト)、+&amp;H19 鉄 10 + n、+&amp;H1A アルミ 100 − n、+&amp;H1B 生産 5 + n Mod 10、
''' +&amp;H1C 必要完成度 1000 + 10n、+&amp;H1E 整備 256 + n、+&amp;H58 設計 n Mod 10。任務ブロックはすべて 0。
''' </summary>
Public Class 航空機性能変更試験
    Inherits 試験の土台

    ''' <summary>
    ''' 47 + 90 × 20 = 1847, shown as address 737 in hex.
    ''' </summary>
    Const 九七艦攻 As Integer = 47 + 90 * 20   ' レコード 20、&HC3 艦上攻撃機
    ''' <summary>
    ''' The order of the upper fields; the list of limits in the limit test follows it.
    ''' </summary>
    ReadOnly 上の欄 As String() = {"速度", "鉄", "アルミ", "生産", "整備", "必要完成度", "攻戦", "攻爆", "防戦", "防爆"}
    ReadOnly 任務 As String() = {"移動", "偵察", "装備１", "装備２", "哨戒"}
    ''' <summary>
    ''' Each mission name joined with each of these names names a control, for example 移動爆弾, which
    ''' gives 30 fields.
    ''' </summary>
    ReadOnly 任務の欄 As String() = {"爆弾", "弾数", "命中", "航続距離", "ガソリン", "高々度性能"}

    ''' <summary>
    ''' Each test gets its own instance and so its own freshly opened sample 3.
    ''' </summary>
    Public Sub New()
        サンプルを開く(3)
    End Sub

    ' ---- 1. 全一覧から選ぶと値が出る ----
    <Fact>
    Public Sub 全一覧から選ぶと速度機種軍と詰めた値がデータから出る()
        Dim 名 = 名一覧()
        ' Records 0 to 80 give 81 names.
        Assert.Equal(81, 名.Length)
        Assert.Equal({"96式艦戦", "97艦攻", "零式輸送機", "97式戦", "百式輸送機"}, {名(0), 名(20), 名(47), 名(48), 名(80)})
        ' Nothing is selected yet, so the fields are empty.
        Assert.Equal("", 箱("速度").Text)
        選ぶ(20)
        ' Record 20 traced: speed 300 + 100 = 400, 攻爆 20 Mod 16 = 4, 攻戦 15 − 4 = 11, 防爆 25 Mod 16
        ' = 9, 防戦 30 Mod 16 = 14, iron 30, aluminium 80, production 5, maintenance 276, completion
        ' 1200, and design 0 shown by name.
        Assert.Equal({"20", "737", "艦上攻撃機", "海軍機", "400 km/h", "4", "11", "9", "14", "30", "80", "5", "276", "1200", "三菱"},
                     {箱("インデックス").Text, 箱("アドレス").Text, 画面.航空機性能変更機種ComboBox.Text, 画面.航空機性能変更軍ComboBox.Text,
                      箱("速度").Text, 箱("攻爆").Text, 箱("攻戦").Text, 箱("防爆").Text, 箱("防戦").Text, 箱("鉄").Text, 箱("アルミ").Text,
                      箱("生産").Text, 箱("整備").Text, 箱("必要完成度").Text, 箱("設計").Text})
        Assert.All(任務の箱(), Sub(b) Assert.Equal("0", b.Text))
        Assert.All(全部の箱(), Sub(b) Assert.Equal(Color.White, b.BackColor))
        ' All five selectors stay enabled while no edit is pending.
        Assert.Equal({True, True, True, True, True}, 選択器())
        Assert.Equal("", 画面.航空機性能変更メッセージTextBox.Text)
    End Sub

    ' ---- 2. 軍と機種で絞り込んで選ぶ ----
    <Fact>
    Public Sub 軍と機種で絞ると一覧が狭まり選んだ機の値が出る()
        画面.航空機性能変更機種フィルターCheckBox.Checked = True
        画面.航空機性能変更機種ComboBox.SelectedIndex = 2
        ' The type filter on its own narrows the list.
        Assert.True(名一覧().Length < 81)
        画面.航空機性能変更機種フィルターCheckBox.Checked = False     ' 軍を選ばずに外しても全機に戻る
        Assert.Equal(81, 名一覧().Length)

        画面.航空機性能変更軍フィルターCheckBox.Checked = True
        画面.航空機性能変更機種フィルターCheckBox.Checked = True
        ' With both filters on and no army chosen, the list is empty.
        Assert.Empty(名一覧())
        Assert.Equal({ComboBoxStyle.DropDown, ComboBoxStyle.DropDown}, {画面.航空機性能変更軍ComboBox.DropDownStyle, 画面.航空機性能変更機種ComboBox.DropDownStyle})
        画面.航空機性能変更軍ComboBox.SelectedIndex = 1                 ' 陸軍機
        Assert.Empty(名一覧())
        ' Choosing the army limits the type list to the six army types.
        Assert.Equal({"陸上戦闘機", "重戦闘機", "軽爆撃機", "重爆撃機", "陸上偵察機", "陸上輸送機"},
                     画面.航空機性能変更機種ComboBox.Items.Cast(Of String)())
        画面.航空機性能変更機種ComboBox.SelectedIndex = 2               ' 軽爆撃機
        Assert.Equal({"97式軽爆", "98式軽爆", "99式襲撃機", "99双軽", "ｷ66", "ｷ102乙", "ｷ93"}, 名一覧())
        選ぶ(5)                                                         ' ｷ102乙 = レコード 70
        ' The index field shows the position in the filtered list, 5, not the record; record 70
        ' gives address 47 + 6300 = 6347 = 18CB, speed 650, 攻爆 70 Mod 16 = 6 and 攻戦 9.
        Assert.Equal({"5", "18CB", "650 km/h", "6", "9", "軽爆撃機", "陸軍機"},
                     {箱("インデックス").Text, 箱("アドレス").Text, 箱("速度").Text, 箱("攻爆").Text, 箱("攻戦").Text,
                      画面.航空機性能変更機種ComboBox.Text, 画面.航空機性能変更軍ComboBox.Text})
    End Sub

    ' ---- 3. 速度と攻爆を変えて決定する ----
    <Fact>
    Public Sub 速度と攻爆を変えて決定するとその三バイトだけが書かれ画面が戻る()
        ' Offsets &H17 to &H1F, speed through maintenance, keep their sample values; every other
        ' byte from 3 to &H57 takes its own offset as its value.
        For k = 3 To &H57                                               ' 名のない所と任務ブロックも 0 でない値にして、書く位置のずれを見る
            If k < &H17 OrElse k >= &H20 Then 保存データ()(九七艦攻 + k) = CByte(k)
        Next
        選ぶ(20)
        ' 10022 is 39 × 256 + 38, two of those filled bytes read low byte first, and 87 is &H57,
        ' the last filled byte.
        Assert.Equal({"10022", "87"}, {箱("移動爆弾").Text, 箱("哨戒高々度性能").Text})
        Dim 前 = 保存データ().ToArray()
        入れる(箱("速度"), "555")
        入れる(箱("攻爆"), "7")
        Assert.Equal({"555 km/h", "7"}, {箱("速度").Text, 箱("攻爆").Text})
        Assert.Equal({Color.Red, Color.Red}, {箱("速度").BackColor, 箱("攻爆").BackColor})
        ' While an edit is pending, the selectors are disabled so that another record cannot be
        ' chosen.
        Assert.Equal({False, False, False, False, False}, 選択器())
        Assert.Equal(前, 保存データ())
        画面.航空機性能変更ＯＫButton.PerformClick()
        ' Only the packed attack byte and the two speed bytes may differ.
        Assert.Equal({九七艦攻 + 1, 九七艦攻 + &H17, 九七艦攻 + &H18}, 違う位置(前))
        ' 7 × 16 + 11 = 123 = &H7B; 555 = &H022B, stored low byte first.
        Assert.Equal(New Byte() {&H7B, &H2B, &H2}, {保存データ()(九七艦攻 + 1), 保存データ()(九七艦攻 + &H17), 保存データ()(九七艦攻 + &H18)})
        Assert.Equal({"555 km/h", "7", "11"}, {箱("速度").Text, 箱("攻爆").Text, 箱("攻戦").Text})
        Assert.All(全部の箱(), Sub(b) Assert.Equal(Color.White, b.BackColor))
        Assert.Equal({True, True, True, True, True}, 選択器())
        Assert.Equal("データを修正しました", 画面.航空機性能変更メッセージTextBox.Text)
        Assert.Empty(受けた文)
    End Sub

    ' ---- 4. キャンセルで変更を捨てる ----
    <Fact>
    Public Sub キャンセルは変更を捨ててデータから描き直し後の決定は何も書かない()
        選ぶ(20)
        Dim 前 = 保存データ().ToArray()
        入れる(箱("攻戦"), "3")
        Assert.Equal("3", 箱("攻戦").Text)
        Assert.Equal(Color.Red, 箱("攻戦").BackColor)
        ' The same lock applies as for any pending edit.
        Assert.Equal({False, False, False, False, False}, 選択器())
        画面.航空機性能変更キャンセルButton.PerformClick()
        ' Cancel redraws from the data, which restores 11 and re-enables the selectors.
        Assert.Equal("11", 箱("攻戦").Text)
        Assert.Equal(Color.White, 箱("攻戦").BackColor)
        Assert.Equal({True, True, True, True, True}, 選択器())
        Assert.Equal(前, 保存データ())

        画面.航空機性能変更ＯＫButton.PerformClick()                  ' 残った変更はない
        Assert.Equal(前, 保存データ())
        ' Nothing is pending, so no message appears.
        Assert.Equal("", 画面.航空機性能変更メッセージTextBox.Text)
    End Sub

    ' ---- 規則: 数値入力フォームの上限と最低値 ----
    <Fact>
    Public Sub 数値入力の上限は欄ごとに決まり超える桁は捨てられる()
        選ぶ(20)
        ' Each entry is a field name plus the caption of that dialog's MAX button.
        Dim 見た As New List(Of String)
        ' The design field is skipped; with no digits given, the helper cancels each dialog after
        ' reading it.
        For Each b In 全部の箱().Where(Function(x) x IsNot 箱("設計"))
            入れる(b, Nothing, 見る:=Sub(f) 見た.Add(b.Name & " " & f.ＭＡＸ_Button.Text))
        Next
        ' Ten limits for the upper fields in their order, then the same six limits for each of the
        ' five missions.
        Dim 上限 = {999, 99, 99, 99, 999, 65535, 9, 9, 9, 9}.Concat(
            Enumerable.Repeat({99, 99, 99, 32767, 99, 9}, 5).SelectMany(Function(x) x))
        Assert.Equal(全部の箱().Where(Function(x) x IsNot 箱("設計")).Zip(上限, Function(b, m) b.Name & " ＭＡＸ ：　" & m), 見た)

        入れる(箱("速度"), "1000")                                        ' 999 を超える 4 桁目は捨てられる
        入れる(箱("攻爆"), "15")                                          ' 攻爆の上限は 9
        ' The dialog keeps only digits within the limit: 1000 loses its fourth digit and becomes
        ' 100, and 15 loses its second digit and becomes 1.
        Assert.Equal({"100 km/h", "1"}, {箱("速度").Text, 箱("攻爆").Text})
    End Sub

    <Fact>
    Public Sub 速度鉄アルミ生産整備ガソリンの零は最低１以上と断られ攻爆は零を受ける()
        選ぶ(20)
        Dim 前 = 保存データ().ToArray()
        ' The five upper fields plus the five missions' gasoline fields.
        Dim 断る欄 = {"速度", "鉄", "アルミ", "生産", "整備"}.Select(Function(n) 箱(n)).Concat(任務.Select(Function(m) 箱(m & "ガソリン"))).ToList()
        For Each b In 断る欄
            入れる(b, "0", 断られる:=True)
        Next
        ' One refusal for each field, in order.
        Assert.Equal({"速度の", "鉄の", "アルミの", "生産の", "整備の", "ガソリンの", "ガソリンの", "ガソリンの", "ガソリンの", "ガソリンの"}.
                         Select(Function(s) s & "設定値は最低１以上にしてください"), 受けた文)
        ' Refused entries keep the old values, including the sample's gasoline value of 0.
        Assert.Equal({"400 km/h", "30", "0"}, {箱("速度").Text, 箱("鉄").Text, 箱("移動ガソリン").Text})
        Assert.All(全部の箱(), Sub(b) Assert.Equal(Color.White, b.BackColor))
        ' Refusals leave nothing pending, so no field turns red and the selectors stay enabled.
        Assert.Equal({True, True, True, True, True}, 選択器())

        入れる(箱("攻爆"), "0")                                           ' 攻爆 4 → 0 は通る
        画面.航空機性能変更ＯＫButton.PerformClick()
        ' 0 × 16 + 11 = 11, so only byte +1 changes.
        Assert.Equal({九七艦攻 + 1}, 違う位置(前))
        Assert.Equal(CByte(11), 保存データ()(九七艦攻 + 1))
    End Sub

    ' ---- 規則: 機種コードと機種名 (表示と絞り込み) ----
    <Fact>
    Public Sub 機種コードは表の名前で出て63は3647のレコードだけ対潜哨戒機()
        ' &H99 maps to an empty name: record 1 is given this code and is expected to show an empty
        ' type.
        Dim 表 As New Dictionary(Of Byte, String) From {
            {&H1, "陸上戦闘機"}, {&H11, "重戦闘機"}, {&H21, "艦上戦闘機"}, {&H33, "軽爆撃機"}, {&H43, "重爆撃機"}, {&H53, "艦上爆撃機"},
            {&H63, "陸上偵察機"}, {&H73, "艦上偵察機"}, {&H83, "水上偵察機"}, {&H93, "水上偵察機(潜水艦搭載)"}, {&HA3, "飛行艇"},
            {&HB3, "陸上輸送機"}, {&HC3, "艦上攻撃機"}, {&H99, ""}}
        保存データ()(47) = &H63                                           ' 96式艦戦を 63 に
        保存データ()(47 + 90) = &H99                                      ' 表にないコード
        For n = 0 To 80
            選ぶ(n)
            ' Record 40, at offset 47 + 3600 = 3647, shows 対潜哨戒機 for code 63, while record 0, also
            ' rewritten to 63, shows the table's 陸上偵察機.
            Dim 期待 = If(n = 40, "対潜哨戒機", 表(保存データ()(47 + 90 * n)))
            Assert.Equal($"{n}:{期待}", $"{n}:{画面.航空機性能変更機種ComboBox.Text}")
        Next

        画面.航空機性能変更機種フィルターCheckBox.Checked = True
        Dim 件数 As New List(Of Integer)
        ' Only the type filter is on, so each of the 14 types is counted across both armies.
        For i = 0 To 13
            画面.航空機性能変更機種ComboBox.SelectedIndex = i
            件数.Add(名一覧().Length)
            If i = 7 Then Assert.Equal({"東海"}, 名一覧())
            If i = 8 Then Assert.Equal({"百式司偵1型", "百式司偵2型", "百式司偵3型"}, 名一覧())
        Next
        Assert.Equal({19, 9, 6, 7, 16, 5, 3, 1, 3, 2, 2, 2, 2, 2}, 件数)  ' 書き換えた 0 と 1 は艦上戦闘機から抜け、どこにも出ない
    End Sub

    ' ---- 規則: 海軍と陸軍はレコード 48 (4367) で分かれる ----
    <Fact>
    Public Sub 海軍はレコード47まで陸軍は48から()
        選ぶ(47)
        ' 47 + 90 × 47 = 4277 = 10B5, and 47 + 90 × 48 = 4367 = 110F.
        Assert.Equal({"10B5", "海軍機"}, {箱("アドレス").Text, 画面.航空機性能変更軍ComboBox.Text})
        選ぶ(48)
        Assert.Equal({"110F", "陸軍機"}, {箱("アドレス").Text, 画面.航空機性能変更軍ComboBox.Text})
        画面.航空機性能変更軍フィルターCheckBox.Checked = True
        画面.航空機性能変更軍ComboBox.SelectedIndex = 0
        ' The navy has 48 records and 12 types, the army 33 records and 6 types; 48 + 33 = 81.
        Assert.Equal({48, 12}, {名一覧().Length, 画面.航空機性能変更機種ComboBox.Items.Count})
        Assert.Equal("零式輸送機", 名一覧()(47))
        画面.航空機性能変更軍ComboBox.SelectedIndex = 1
        Assert.Equal({33, 6}, {名一覧().Length, 画面.航空機性能変更機種ComboBox.Items.Count})
        Assert.Equal("97式戦", 名一覧()(0))
        画面.航空機性能変更機種フィルターCheckBox.Checked = True
        Dim 絞り込み As New List(Of String)
        ' Each pair is an army index followed by a type index.
        For Each 軍と機種 In {({0, 0}), ({0, 11}), ({1, 0}), ({1, 5})}   ' 陸上戦闘機・陸上輸送機 を海軍と陸軍で
            画面.航空機性能変更軍ComboBox.SelectedIndex = 軍と機種(0)
            画面.航空機性能変更機種ComboBox.SelectedIndex = 軍と機種(1)
            絞り込み.Add(String.Join(",", {名一覧().Length.ToString, 名一覧().First(), 名一覧().Last()}))
        Next
        Assert.Equal({"7,紫電,秋水", "1,零式輸送機,零式輸送機", "12,97式戦,火龍", "1,百式輸送機,百式輸送機"}, 絞り込み)
    End Sub

    ' ---- 道具 ----
    Private Function 箱(名前 As String) As TextBox
        ' Mission fields have no page prefix; all other fields start with 航空機性能変更.
        Dim 名 = If(任務.Any(Function(m) 名前.StartsWith(m)), "", "航空機性能変更") & 名前 & "TextBox"
        Return DirectCast(画面.Controls.Find(名, True).Single(), TextBox)
    End Function

    Private Function 任務の箱() As IEnumerable(Of TextBox)
        Return 任務.SelectMany(Function(m) 任務の欄.Select(Function(k) 箱(m & k)))
    End Function

    ''' <summary>上の 10 欄、任務 30 欄、設計 (編集しない) の順。</summary>
    Private Function 全部の箱() As List(Of TextBox)
        Return 上の欄.Select(Function(n) 箱(n)).Concat(任務の箱()).Concat({箱("設計")}).ToList()
    End Function

    Private Sub 選ぶ(番号 As Integer)
        画面.航空機性能変更航空機名称ComboBox.SelectedIndex = 番号
    End Sub

    Private Function 名一覧() As String()
        Return 画面.航空機性能変更航空機名称ComboBox.Items.Cast(Of String)().ToArray()
    End Function

    Private Function 選択器() As Boolean()
        Return {画面.航空機性能変更航空機名称ComboBox.Enabled, 画面.航空機性能変更機種フィルターCheckBox.Enabled, 画面.航空機性能変更軍フィルターCheckBox.Enabled,
                画面.航空機性能変更機種ComboBox.Enabled, 画面.航空機性能変更軍ComboBox.Enabled}
    End Function

    Private Function 違う位置(前 As Byte()) As Integer()
        ' Compares the snapshot with the live save data and returns the offsets that changed.
        Return Enumerable.Range(0, 前.Length).Where(Function(i) 前(i) <> 保存データ()(i)).ToArray()
    End Function

    ''' <summary>
    ''' 欄をクリックし、開いた数値入力フォームで 見る を呼んでから 桁列 を押して決定 (Nothing ならキャンセル)。
    ''' 断られる なら出る MsgBox に答えてキャンセル。
    ''' </summary>
    Private Sub 入れる(b As TextBox, 桁列 As String, Optional 断られる As Boolean = False, Optional 見る As Action(Of 数値入力フォームver002) = Nothing)
        ' Captured so that the final assertion proves a dialog opened.
        Dim 開いた As Form = Nothing
        ' The message box reply must be registered before the click, since the refusal comes from
        ' pressing OK inside the dialog.
        If 断られる Then MsgBox応答(受けた文)
        応答予約(Of 数値入力フォームver002)(
            Sub(f)
                開いた = f
                見る?.Invoke(f)
                If 桁列 IsNot Nothing Then
                    押す(f, 桁列)
                    f.数値入力ＯＫ_Button.PerformClick()
                End If
                ' After a refusal the dialog is closed with cancel; with no digits given, it is
                ' cancelled straight away.
                If 断られる OrElse 桁列 Is Nothing Then f.数値入力キャンセルButton.PerformClick()
            End Sub)
        クリック(b)
        Assert.NotNull(開いた)
    End Sub


End Class
