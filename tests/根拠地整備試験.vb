''' <summary>
''' 根拠地整備ページ (TabPage1) の仕事を、フォーム自身のハンドラーでサンプルセーブに対して試す。
''' サンプル (stubs) の施設と備蓄：ブロック 0 アキャブ (英、工場なし・資源なし)、
''' 1 アダック (米、精油所・原油、泊地 65535)、2 アッツ (日本、航空機工場・鉄鉱石、備蓄基準 7000・練度基準 10)。
''' </summary>
Public Class 根拠地整備試験
    Inherits 試験の土台

    ' 根拠地 b の先頭 = 27310 + 482 × b (索敵ラインが空なので増加なし)
    Const アキャブ As Integer = 27310, アダック As Integer = 27792, アッツ As Integer = 28274

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test opens the sample fresh on tab 0.
    ''' </summary>
    Public Sub New()
        サンプルを開く(0)
    End Sub

    Private Sub 選ぶ(名前 As String)
        ' Checking the index first makes a missing name fail here, instead of silently clearing
        ' the selection with -1.
        Dim 番号 = 画面.根拠地ComboBox.Items.IndexOf(名前)
        Assert.NotEqual(-1, 番号)
        画面.根拠地ComboBox.SelectedIndex = 番号
    End Sub

    Private Function バイト(位置 As Integer, 長さ As Integer) As Byte()
        ' Returns a copy, so later writes to the buffer do not change it.
        Return 保存データ().Skip(位置).Take(長さ).ToArray()
    End Function

    Private Function 背景() As Color
        Return 画面.BackColor
    End Function

    ''' <summary>数値入力フォームに 操作 をしてから決定を押す。断られる なら出る MsgBox に答え、キャンセルで閉じる。</summary>
    Private Sub 数値予約(操作 As Action(Of 数値入力フォームver002), Optional 断られる As Boolean = False)
        ' The MsgBox reservation must exist first, because the refusal appears during the OK click
        ' inside the answer below.
        If 断られる Then MsgBox応答(受けた文)
        応答予約(Of 数値入力フォームver002)(
            Sub(f)
                操作(f)
                f.数値入力ＯＫ_Button.PerformClick()
                ' A refused OK leaves the form open, so cancel closes it.
                If 断られる Then f.数値入力キャンセルButton.PerformClick()
            End Sub)
    End Sub


    ''' <summary>工場・資源の選択フォームで 番号 の項目を選び (負なら選ばず) 決定を押す。断られる なら MsgBox に答えてキャンセル。</summary>
    Private Sub 選択予約(Of T As Form)(番号 As Integer, Optional 断られる As Boolean = False)
        If 断られる Then MsgBox応答(受けた文)
        応答予約(Of T)(
            Sub(f)
                ' A negative 番号 leaves the list unselected, which the form refuses with 入力されていない.
                If 番号 >= 0 Then 子コントロール(Of ComboBox)(f).Single().SelectedIndex = 番号
                DirectCast(f.Controls.Find("ＯＫ_Button", True).First(), Button).PerformClick()
                If 断られる Then DirectCast(f.Controls.Find("キャンセル_Button", True).First(), Button).PerformClick()
            End Sub)
    End Sub

    Private Function 索敵ラベル色() As Color()
        ' Labels 0 to 11, one per scouting-line slot of the base.
        Return Enumerable.Range(0, 12).Select(Function(k) 画面.TabPage1.Controls("根拠地索敵ラインLabel" & k).BackColor).ToArray()
    End Function

    ' ---- 1. 根拠地を選ぶとすべての値が出る ----
    <Fact>
    Public Sub 根拠地を選ぶと施設備蓄部隊練度アドレス索敵ラインがすべて出る()
        保存データ()(アッツ + 360 + 10 * 4) = 0   ' 5 枠目に索敵ラインを置く
        選ぶ("アッツ")
        Dim 画 = 画面
        Assert.Equal(
            {"1", "8", "4", "3", "航空機工場", "200", "150", "鉄鉱石", "120000", "2", "1", "3"},
            {画.飛行場TextBox.Text, 画.平地TextBox.Text, 画.泊地TextBox.Text, 画.防御施設TextBox.Text, 画.工場種類TextBox.Text,
             画.工場最大能力TextBox.Text, 画.工場現在能力TextBox.Text, 画.資源種類TextBox.Text, 画.資源生産TextBox.Text,
             画.戦闘部隊TextBox.Text, 画.設営部隊TextBox.Text, 画.整備部隊TextBox.Text})
        ' 備蓄 原油(+294)～ガソリン(+330) = 7000 × 1～10
        Assert.Equal(
            {"7000", "14000", "21000", "28000", "35000", "42000", "49000", "56000", "63000", "70000"},
            {画.原油TextBox.Text, 画.鉄鉱石TextBox.Text, 画.石炭TextBox.Text, 画.ボーキサイトTextBox.Text, 画.食料TextBox.Text,
             画.鉄TextBox.Text, 画.アルミTextBox.Text, 画.弾薬TextBox.Text, 画.重油TextBox.Text, 画.ガソリンTextBox.Text})
        ' Training levels in the sample are 10 times the slot number.
        Assert.Equal(
            {"10", "20", "30", "40", "50", "60", "70", "80"},
            {画.戦闘機練度１TextBox.Text, 画.戦闘機練度２TextBox.Text, 画.戦闘機練度３TextBox.Text, 画.戦闘機練度４TextBox.Text,
             画.爆撃機練度１TextBox.Text, 画.爆撃機練度２TextBox.Text, 画.爆撃機練度３TextBox.Text, 画.爆撃機練度４TextBox.Text})
        ' 6E72 is アッツ's start, 28274, in hex.
        Assert.Equal("2", 画.根拠地整備インデックスTextBox.Text)
        Assert.Equal("6E72", 画.根拠地整備アドレスTextBox.Text)
        Assert.Equal("日本", 画.支配国名ComboBox.Text)
        Dim 色 = 索敵ラベル色()
        ' Only slot 4, whose byte was set to 0 above, turns GreenYellow.
        Assert.Equal(Color.GreenYellow, 色(4))
        Assert.All(色.Where(Function(c, k) k <> 4), Sub(c) Assert.Equal(背景(), c))
    End Sub

    ' ---- 2. 支配国で絞り込み、戻す ----
    <Fact>
    Public Sub 支配国フィルターで一覧が絞られ外すと全部に戻る()
        画面.支配国識別フィルターCheckBox.Checked = True
        ' With the filter on and no country chosen, the list is empty and the country box becomes
        ' a drop-down.
        Assert.Equal(0, 画面.根拠地ComboBox.Items.Count)
        Assert.Equal(ComboBoxStyle.DropDown, 画面.支配国名ComboBox.DropDownStyle)

        画面.支配国名ComboBox.SelectedIndex = 0   ' 日本
        Dim 一覧 = 画面.根拠地ComboBox.Items.Cast(Of String)().ToList()
        Assert.Equal(26, 一覧.Count)
        Assert.Equal({"アッツ", "東京", "ラバウル"}, {一覧(0), 一覧(13), 一覧(25)})
        選ぶ("アッツ")
        Assert.Equal("6E72", 画面.根拠地整備アドレスTextBox.Text)
        Assert.Equal("8", 画面.平地TextBox.Text)

        画面.支配国名ComboBox.SelectedIndex = 1   ' 米国はコード 2 と 3 (ハワイ・ミッドウェイ)
        Assert.Equal(83, 画面.根拠地ComboBox.Items.Count)
        Assert.Contains("ハワイ", 画面.根拠地ComboBox.Items.Cast(Of String)())
        ' Changing the country clears the base shown.
        Assert.Equal("", 画面.平地TextBox.Text)

        画面.支配国名ComboBox.SelectedIndex = 2   ' 英国
        Assert.Equal(11, 画面.根拠地ComboBox.Items.Count)
        選ぶ("アキャブ")
        Assert.Equal("6AAE", 画面.根拠地整備アドレスTextBox.Text)

        画面.支配国識別フィルターCheckBox.Checked = False
        ' Turning the filter off restores all 132 bases, clears the address and sets the country
        ' box back to Simple.
        Assert.Equal(132, 画面.根拠地ComboBox.Items.Count)
        Assert.Equal("アッツ", CStr(画面.根拠地ComboBox.Items(2)))
        Assert.Equal(ComboBoxStyle.Simple, 画面.支配国名ComboBox.DropDownStyle)
        Assert.Equal("", 画面.根拠地整備アドレスTextBox.Text)
    End Sub

    ' ---- 3. 数値を変えて決定すると書かれる。上限を超えたデータは入力エラー ----
    <Fact>
    Public Sub 数値を変えて決定するとその位置にリトルエンディアンで書かれる()
        ' 40 42 0F 00 little-endian is 1000000, one past 999999. Likewise 10 27 is 10000, over
        ' 9999.
        Array.Copy(New Byte() {&H40, &H42, &HF, 0}, 0, 保存データ(), アッツ + 330, 4)   ' ガソリン 1000000 > 999999
        Array.Copy(New Byte() {&H10, &H27}, 0, 保存データ(), アッツ + 334, 2)           ' 戦闘機練度１ 10000 > 9999
        選ぶ("アッツ")
        ' Out-of-range stored values are shown as 入力エラー.
        Assert.Equal("入力エラー", 画面.ガソリンTextBox.Text)
        Assert.Equal("入力エラー", 画面.戦闘機練度１TextBox.Text)

        数値応答(300)
        クリック(画面.飛行場TextBox)
        数値応答(999999)
        クリック(画面.原油TextBox)
        Assert.Equal({"300", "999999"}, {画面.飛行場TextBox.Text, 画面.原油TextBox.Text})
        Assert.Equal(Color.Red, 画面.飛行場TextBox.BackColor)
        Assert.Equal(Color.Red, 画面.原油TextBox.BackColor)
        ' While a change is pending, the base and country choosers are disabled.
        Assert.False(画面.根拠地ComboBox.Enabled)
        Assert.False(画面.支配国識別フィルターCheckBox.Enabled)
        Assert.False(画面.支配国名ComboBox.Enabled)
        Dim 前 = 保存データ().ToArray()

        画面.決定Button.PerformClick()
        ' 300 = 0x012C is stored at +4 as 2C 01. 999999 = 0x0F423F goes to 原油 at +294.
        Assert.Equal(New Byte() {&H2C, 1}, バイト(アッツ + 4, 2))
        Assert.Equal(New Byte() {&H3F, &H42, &HF, 0}, バイト(アッツ + 294, 4))
        Dim 違う位置 = Enumerable.Range(0, 前.Length).Where(Function(i) 前(i) <> 保存データ()(i)).ToArray()
        ' Only the bytes that differ are listed. +297 is 0 in both 7000 and 999999, and ガソリン still
        ' reads 入力エラー, so it is not written.
        Assert.Equal({アッツ + 4, アッツ + 5, アッツ + 294, アッツ + 295, アッツ + 296}, 違う位置)
        Assert.Equal("データを修正しました", 画面.根拠地メッセージTextBox.Text)
        Assert.Equal({"300", "999999", "入力エラー"}, {画面.飛行場TextBox.Text, 画面.原油TextBox.Text, 画面.ガソリンTextBox.Text})
        Assert.Equal(Color.White, 画面.飛行場TextBox.BackColor)
        Assert.Equal(Color.White, 画面.原油TextBox.BackColor)
        Assert.True(画面.根拠地ComboBox.Enabled AndAlso 画面.支配国識別フィルターCheckBox.Enabled AndAlso 画面.支配国名ComboBox.Enabled)
    End Sub

    ' ---- 4. 工場と資源の種類を選んで決定する (なし ↔ あり で能力・生産の欄が追う) ----
    <Fact>
    Public Sub 工場と資源の種類を選んで決定するとコードが書かれ能力欄が追う()
        選ぶ("アダック")
        Assert.Equal({"精油所", "100", "80", "原油", "5000"},
                     {画面.工場種類TextBox.Text, 画面.工場最大能力TextBox.Text, 画面.工場現在能力TextBox.Text, 画面.資源種類TextBox.Text, 画面.資源生産TextBox.Text})

        選択予約(Of 工場選択フォームver002)(0)   ' なし
        クリック(画面.工場種類TextBox)
        選択予約(Of 資源選択フォームver002)(5)   ' なし
        クリック(画面.資源種類TextBox)
        ' Choosing なし empties and disables the capacity and production fields and paints them in
        ' the form color.
        Assert.Equal({"なし", "", "", "なし", ""},
                     {画面.工場種類TextBox.Text, 画面.工場最大能力TextBox.Text, 画面.工場現在能力TextBox.Text, 画面.資源種類TextBox.Text, 画面.資源生産TextBox.Text})
        Assert.Equal(Color.Red, 画面.工場種類TextBox.BackColor)
        Assert.False(画面.工場最大能力TextBox.Enabled OrElse 画面.工場現在能力TextBox.Enabled OrElse 画面.資源生産TextBox.Enabled)
        Assert.Equal(背景(), 画面.工場最大能力TextBox.BackColor)
        Assert.Equal(背景(), 画面.資源生産TextBox.BackColor)

        画面.決定Button.PerformClick()
        ' Factory code 0 goes to +6 and resource code 13 to +7. The ranges at +36 and +38 overlap,
        ' so +36 to +41 are zero, and +480 is zero as well.
        Assert.Equal(New Byte() {0, 13}, バイト(アダック + 6, 2))
        Assert.Equal(New Byte() {0, 0, 0, 0}, バイト(アダック + 36, 4))
        Assert.Equal(New Byte() {0, 0, 0, 0}, バイト(アダック + 38, 4))   ' 資源生産 5000 → 0
        Assert.Equal(New Byte() {0, 0}, バイト(アダック + 480, 2))
        Assert.Equal({"なし", "なし"}, {画面.工場種類TextBox.Text, 画面.資源種類TextBox.Text})

        選択予約(Of 工場選択フォームver002)(2)   ' 製鉄所
        クリック(画面.工場種類TextBox)
        選択予約(Of 資源選択フォームver002)(2)   ' 石炭
        クリック(画面.資源種類TextBox)
        ' A real type re-enables the fields, starting from 0.
        Assert.True(画面.工場最大能力TextBox.Enabled AndAlso 画面.工場現在能力TextBox.Enabled AndAlso 画面.資源生産TextBox.Enabled)
        Assert.Equal({"製鉄所", "0", "0", "石炭", "0"},
                     {画面.工場種類TextBox.Text, 画面.工場最大能力TextBox.Text, 画面.工場現在能力TextBox.Text, 画面.資源種類TextBox.Text, 画面.資源生産TextBox.Text})
        Assert.Equal(Color.White, 画面.工場最大能力TextBox.BackColor)
        画面.決定Button.PerformClick()
        ' 製鉄所 and 石炭 are both list index 2 and code 2.
        Assert.Equal(New Byte() {2, 2}, バイト(アダック + 6, 2))
        Assert.Empty(受けた文)
    End Sub

    ' ---- 5. キャンセルはデータから描き直し、何も書かない ----
    <Fact>
    Public Sub 変更後のキャンセルはデータから描き直し何も書かない()
        選ぶ("アッツ")
        Dim 前 = 保存データ().ToArray()
        数値応答(99)
        クリック(画面.平地TextBox)
        Assert.Equal("99", 画面.平地TextBox.Text)
        Assert.False(画面.根拠地ComboBox.Enabled)

        クリック(画面.キャンセルButton)
        ' Cancel redraws 8 from the data and unlocks the choosers.
        Assert.Equal("8", 画面.平地TextBox.Text)
        Assert.Equal(Color.White, 画面.平地TextBox.BackColor)
        Assert.True(画面.根拠地ComboBox.Enabled AndAlso 画面.支配国識別フィルターCheckBox.Enabled AndAlso 画面.支配国名ComboBox.Enabled)
        Assert.Equal(前, 保存データ())

        画面.決定Button.PerformClick()   ' 変更が残っていなければ画面を空けるだけ
        Assert.Equal(前, 保存データ())
        ' With nothing pending, 決定 only clears the page and the message.
        Assert.Equal("", 画面.平地TextBox.Text)
        Assert.Equal("", 画面.根拠地メッセージTextBox.Text)
    End Sub

    <Fact>
    Public Sub 変更のない決定とキャンセルで空けたページでは欄を押しても開かず何も書かない()
        Dim 前 = 保存データ().ToArray()
        ' Both ways of clearing the page must leave the same state.
        For Each 空ける As Action In {Sub() 画面.決定Button.PerformClick(), Sub() クリック(画面.キャンセルButton)}
            選ぶ("アッツ")
            空ける()
            ' No base is selected and the box text is empty.
            Assert.Equal({-1, 0}, {画面.根拠地ComboBox.SelectedIndex, 画面.根拠地ComboBox.Text.Length})
            Assert.True(開かない(Sub() クリック(画面.飛行場TextBox)))
            Assert.Equal("根拠地を選んでください", 画面.根拠地メッセージTextBox.Text)
            画面.決定Button.PerformClick()
            Assert.Equal(前, 保存データ())
        Next
    End Sub

    ' ---- 6. 索敵ラインのラベルで描き直す ----
    <Fact>
    Public Sub 索敵ラインラベルをクリックするとデータから描き直す()
        選ぶ("アッツ")
        Assert.All(索敵ラベル色(), Sub(c) Assert.Equal(背景(), c))
        保存データ()(アッツ + 360 + 10 * 7) = 3
        イベント(画面.根拠地索敵ラインLabel, "Click")
        Dim 色 = 索敵ラベル色()
        ' 3 in slot 7 marks it, as 0 did for slot 4 in the first test; &HFF below leaves no slot
        ' marked.
        Assert.Equal(Color.GreenYellow, 色(7))
        Assert.Equal(11, 色.Count(Function(c) c = 背景()))

        保存データ()(アッツ + 360 + 10 * 7) = &HFF
        イベント(画面.根拠地索敵ラインLabel, "Click")
        Assert.All(索敵ラベル色(), Sub(c) Assert.Equal(背景(), c))
    End Sub

    ' ---- 規則：数値入力フォームの上限と、同じ値の拒否 ----
    <Fact>
    Public Sub 数値入力は上限を超える桁を捨て同じ値を断る()
        選ぶ("アッツ")
        ' Read inside the dialog, before it closes.
        Dim 表示 As New List(Of String)
        数値予約(Sub(f)
                 表示.Add(f.ＭＡＸ_Button.Text)
                 押す(f, "256")                       ' 防御施設の上限 255：6 は捨てられる
                 表示.Add(f.数値入力TextBox.Text)
             End Sub)
        クリック(画面.防御施設TextBox)
        数値予約(Sub(f)
                 押す(f, "1234567")                   ' 食料：7 桁目は捨てられる
                 表示.Add(f.数値入力TextBox.Text)
             End Sub)
        クリック(画面.食料TextBox)
        数値予約(Sub(f) f.ＭＡＸ_Button.PerformClick())   ' 工場最大能力の上限 9999
        クリック(画面.工場最大能力TextBox)
        ' The MAX caption shows the field's limit. 256 is over 255, so the 6 is dropped, and 食料
        ' takes at most six digits.
        Assert.Equal({"ＭＡＸ ：　255", "25", "123456"}, 表示)
        Assert.Equal({"25", "123456", "9999"}, {画面.防御施設TextBox.Text, 画面.食料TextBox.Text, 画面.工場最大能力TextBox.Text})

        数値予約(Sub(f) 押す(f, "1"), 断られる:=True)   ' 飛行場は 1 のまま
        クリック(画面.飛行場TextBox)
        ' Entering the stored 1 again is refused, and the field stays white because nothing
        ' changed.
        Assert.Equal({"以前の数値と変わらない"}, 受けた文)
        Assert.Equal("1", 画面.飛行場TextBox.Text)
        Assert.Equal(Color.White, 画面.飛行場TextBox.BackColor)

        画面.決定Button.PerformClick()
        ' 25 goes to +42 as one byte. 123456 = 0x01E240 goes to +310 (食料 is the fifth stockpile,
        ' 294 + 4×4), and 9999 = 0x270F to +480. 飛行場 at +4 is unchanged.
        Assert.Equal(New Byte() {25}, バイト(アッツ + 42, 1))
        Assert.Equal(New Byte() {&H40, &HE2, 1, 0}, バイト(アッツ + 310, 4))
        Assert.Equal(New Byte() {&HF, &H27}, バイト(アッツ + 480, 2))
        Assert.Equal(New Byte() {1, 0}, バイト(アッツ + 4, 2))
    End Sub

    ' ---- 規則：泊地の 無限 (65535) と なし ----
    <Fact>
    Public Sub 泊地は65535を無限と書き泊地のない根拠地は開かない()
        選ぶ("アダック")
        ' A stored 65535 is shown as 無限.
        Assert.Equal("無限", 画面.泊地TextBox.Text)
        Dim 表示 As New List(Of String)
        数値予約(Sub(f)
                 表示.Add(f.ＭＡＸ_Button.Text)
                 押す(f, "12")
             End Sub)
        クリック(画面.泊地TextBox)
        Assert.Equal({"ＭＡＸ ： 無限(65535)"}, 表示)
        Assert.Equal("12", 画面.泊地TextBox.Text)
        画面.決定Button.PerformClick()
        ' 12 goes to +32 as two bytes.
        Assert.Equal(New Byte() {12, 0}, バイト(アダック + 32, 2))

        数値予約(Sub(f) f.ＭＡＸ_Button.PerformClick())
        クリック(画面.泊地TextBox)
        Assert.Equal("無限", 画面.泊地TextBox.Text)
        ' MAX enters 65535, which is shown as 無限 and red while pending, then stored as FF FF.
        Assert.Equal(Color.Red, 画面.泊地TextBox.BackColor)
        画面.決定Button.PerformClick()
        Assert.Equal(New Byte() {&HFF, &HFF}, バイト(アダック + 32, 2))
        Assert.Equal("無限", 画面.泊地TextBox.Text)

        選ぶ("アンザン")   ' 地図の表で泊地なし
        ' A base without an anchorage shows なし. Hovering turns the field red and explains why, and
        ' clicking opens nothing and leaves the list enabled.
        Assert.Equal("なし", 画面.泊地TextBox.Text)
        イベント(画面.泊地TextBox, "MouseEnter")
        Assert.Equal(Color.Red, 画面.泊地TextBox.BackColor)
        Assert.Equal("アンザンに泊地はありません", 画面.根拠地メッセージTextBox.Text)
        イベント(画面.泊地TextBox, "MouseLeave")
        Assert.Equal(Color.White, 画面.泊地TextBox.BackColor)
        Assert.True(開かない(Sub() クリック(画面.泊地TextBox)))
        Assert.True(画面.根拠地ComboBox.Enabled)
    End Sub

    ' ---- 規則：選択フォームのコード (工場 なし 0・弾薬工場 6、資源 なし 13)、拒否、変えられない工場 ----
    <Fact>
    Public Sub 選択フォームはなしと弾薬工場のコードを返し同じ選択と航空機工場を断る()
        選ぶ("アッツ")
        イベント(画面.工場種類TextBox, "MouseEnter")
        ' A base with an aircraft factory refuses factory changes, and hovering shows the reason.
        Assert.Equal(Color.Red, 画面.工場種類TextBox.BackColor)
        Assert.True(開かない(Sub() クリック(画面.工場種類TextBox)))
        Assert.Equal("航空機工場のある根拠地は工場を変更できません", 画面.根拠地メッセージTextBox.Text)
        イベント(画面.工場種類TextBox, "MouseLeave")

        選ぶ("アキャブ")
        Assert.Equal({"なし", "なし"}, {画面.工場種類TextBox.Text, 画面.資源種類TextBox.Text})
        選択予約(Of 工場選択フォームver002)(-1, 断られる:=True)   ' 選ばずに決定
        クリック(画面.工場種類TextBox)
        選択予約(Of 資源選択フォームver002)(5, 断られる:=True)    ' なし → なし
        クリック(画面.資源種類TextBox)
        ' An unselected OK and then なし over なし are both refused. After cancel the list stays
        ' enabled and the field white.
        Assert.Equal({"入力されていない", "以前と変わらない"}, 受けた文)
        Assert.True(画面.根拠地ComboBox.Enabled)
        Assert.Equal(Color.White, 画面.工場種類TextBox.BackColor)

        選択予約(Of 工場選択フォームver002)(5)   ' 弾薬工場
        クリック(画面.工場種類TextBox)
        選択予約(Of 資源選択フォームver002)(4)   ' 食料
        クリック(画面.資源種類TextBox)
        Assert.Equal({"弾薬工場", "食料"}, {画面.工場種類TextBox.Text, 画面.資源種類TextBox.Text})
        画面.決定Button.PerformClick()
        ' 弾薬工場 is list index 5 but code 6; 食料 is index 4 and code 4.
        Assert.Equal(New Byte() {6, 4}, バイト(アキャブ + 6, 2))
        Assert.Equal({"弾薬工場", "食料"}, {画面.工場種類TextBox.Text, 画面.資源種類TextBox.Text})
    End Sub

End Class
