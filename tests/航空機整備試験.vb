''' <summary>
''' 航空機整備のページ (TabPage5) の仕事を、サンプルセーブの上でフォーム自身のハンドラーから確かめる。
''' サンプル: 東京 (ブロック 68、一覧の 13 番目) の航空機ラインは +46 から 15 バイトずつ
''' 零戦21型 (ID 1) 48/4,3,2,1,0,0、97艦攻 (20) 27/0,2,0,0,1,0、隼 (49) 300/10,0,0,0,0,5、残り 13 本は空き (255)。
''' ラバウル (127、25 番目) は 零戦52型 60/6、1式陸攻11型 18/3、97式飛行艇 12/2、百式輸送機 5/1×6。
''' </summary>
Public Class 航空機整備試験
    Inherits 試験の土台

    ''' <summary>
    ''' Each base block sits 482 bytes apart starting at 27310. Tokyo (block 68) is therefore at
    ''' 27310 + 32776 = 60086, which the first test expects as hex EAB6, and its aircraft lines
    ''' start 46 bytes further in.
    ''' </summary>
    Const 東京 As Integer = 27310 + 482 * 68, 東京ライン As Integer = 東京 + 46, ラバウル As Integer = 27310 + 482 * 127
    ''' <summary>
    ''' These are the exact texts the editor shows for a zero operational count and for a full line,
    ''' and the tests compare them character for character.
    ''' </summary>
    Const 零は断り As String = "稼動機数の設定値は最低１以上にしてください", 満杯 As String = "ラインが満杯で入力できません"
    ''' <summary>
    ''' Expected 15-byte line images built by 行: the ID byte, then seven little-endian 16-bit
    ''' counts, with the operational count first and then six maintenance phases. An empty line is
    ''' ID 255 with every count 0.
    ''' </summary>
    ReadOnly 零戦 As Byte() = 行(1, 48, 4, 3, 2, 1, 0, 0), 艦攻 As Byte() = 行(20, 27, 0, 2, 0, 0, 1, 0),
             隼 As Byte() = 行(49, 300, 10, 0, 0, 0, 0, 5), 空き As Byte() = 行(255, 0, 0, 0, 0, 0, 0, 0)
    ''' <summary>
    ''' Display form is name|operational|maintenance, where maintenance is the phase sum: 4+3+2+1 =
    ''' 10, 2+1 = 3 and 10+5 = 15.
    ''' </summary>
    ReadOnly 東京の3本 As String() = {"零戦21型|48|10", "97艦攻|27|3", "隼|300|15"}
    ''' <summary>
    ''' The normal cell colour is the form's own BackColor. Pending edits turn cells Red, and the
    ''' selected name cell turns GreenYellow.
    ''' </summary>
    ReadOnly 地色 As Color = 画面.BackColor
    ' 列は 航空機名・稼動機数・要整備機数。
    ReadOnly セル As Func(Of String, Integer, Control) = Function(列, k) 画面.TabPage5.Controls($"航空機整備{列}{k}TextBox")
    ''' <summary>
    ''' Returns the colours of line k's name, operational and maintenance cells, in that order.
    ''' </summary>
    ReadOnly 色 As Func(Of Integer, Color()) = Function(k) {セル("航空機名", k).BackColor, セル("稼動機数", k).BackColor, セル("要整備機数", k).BackColor}
    ''' <summary>
    ''' The six phase boxes sit inside the maintenance-line group box rather than directly on the
    ''' page, so they are looked up there by phase index 0 to 5.
    ''' </summary>
    ReadOnly フェイズ As Func(Of Integer, Control) = Function(p) 画面.航空機整備ラインGroupBox.Controls($"航空機整備ライン整備{p}TextBox")
    ReadOnly フェイズ文 As Func(Of String()) = Function() Enumerable.Range(0, 6).Select(Function(p) フェイズ(p).Text).ToArray()
    ReadOnly フェイズ色 As Func(Of Color()) = Function() Enumerable.Range(0, 6).Select(Function(p) フェイズ(p).BackColor).ToArray()

    ''' <summary>
    ''' Every test starts with the sample save open on page index 4, the aircraft maintenance page.
    ''' </summary>
    Public Sub New()
        サンプルを開く(4)
    End Sub

    <Fact>
    Public Sub 根拠地を選ぶと各ラインの航空機名と稼動機数と要整備機数の合計が出る()
        ' Until a base is chosen, the message box holds the prompt to pick one; choosing Tokyo
        ' clears it.
        Assert.Equal("←まず根拠地名を選んでください", 画面.航空機整備メッセージTextBox.Text)
        東京を選ぶ()
        ' 13 is Tokyo's position in the base list, and EAB6 is the hex of the block address
        ' computed in 東京.
        Assert.Equal({"東京", "13", "EAB6", ""}, {画面.航空機整備根拠地名ComboBox.Text, 画面.航空機整備インデックスTextBox.Text,
                                            画面.航空機整備アドレスTextBox.Text, 画面.航空機整備メッセージTextBox.Text})
        画面表示は(東京の3本)
        ' Selecting a base leaves none of the 16 lines highlighted.
        Assert.All(Enumerable.Range(0, 16), Sub(k) Assert.Equal({地色, 地色, 地色}, 色(k)))
        画面.航空機整備根拠地名ComboBox.SelectedIndex = 25
        ' Rabaul is block 127, so its address is 27310 + 482 × 127 = 88524, compared in hex just
        ' as the editor shows it.
        Assert.Equal(Hex(ラバウル), 画面.航空機整備アドレスTextBox.Text)
        画面表示は({"零戦52型|60|6", "1式陸攻11型|18|3", "97式飛行艇|12|2", "百式輸送機|5|6"})
    End Sub

    <Fact>
    Public Sub 名前のセルを押すとそのラインが選ばれ前に選んだセルは元の色に戻る()
        東京を選ぶ()
        For k = 0 To 15
            クリック(セル("航空機名", k))
            ' After each click, only the clicked line's name cell is GreenYellow, so the previous
            ' selection is reset every time.
            Assert.Equal(Enumerable.Range(0, 16).Select(Function(j) If(j = k, Color.GreenYellow, 地色)),
                         Enumerable.Range(0, 16).Select(Function(j) セル("航空機名", j).BackColor))
        Next
        Assert.Equal("", 画面.航空機整備メッセージTextBox.Text)
    End Sub

    <Fact>
    Public Sub 空きラインに航空機を配置して機数を入れ決定するとそのラインの15バイトだけが書かれる()
        東京を選ぶ()
        ' 期待 is a copy taken before any edit, so later comparisons show exactly which bytes 決定
        ' changed. With no filter, list index 48 is ID 48, shown as 97式戦.
        Dim 期待 = 保存データ().ToArray(), 後 = {"零戦21型|48|10", "97艦攻|27|3", "隼|300|15", "97式戦|25|0"}
        数値応答(25)
        配置(3, 48)
        画面表示は(後)
        ' Until 決定, the placed line is drawn Red, the base combo is disabled, and the save bytes
        ' stay untouched.
        Assert.Equal({Color.Red, Color.Red, Color.Red}, 色(3))
        Assert.False(画面.航空機整備根拠地名ComboBox.Enabled)
        Assert.Equal(期待, 保存データ())
        画面.航空機整備決定Button.PerformClick()
        置く(期待, 3, 行(48, 25, 0, 0, 0, 0, 0, 0))
        Assert.Equal(期待, 保存データ())
        画面表示は(後)
        ' Committing clears the Red marks and re-enables the base combo.
        Assert.Equal({地色, 地色, 地色}, 色(3))
        Assert.True(画面.航空機整備根拠地名ComboBox.Enabled)
    End Sub

    <Fact>
    Public Sub 稼動機数のセルで機数を変え決定するとその2バイトが書かれる()
        東京を選ぶ()
        Dim 期待 = 保存データ().ToArray()
        数値応答(40)
        クリック(セル("稼動機数", 1))
        画面表示は({"零戦21型|48|10", "97艦攻|40|3", "隼|300|15"})
        Assert.Equal({Color.Red, Color.Red, Color.Red}, 色(1))
        Assert.False(画面.航空機整備根拠地名ComboBox.Enabled)
        Assert.Equal(期待, 保存データ())
        画面.航空機整備決定Button.PerformClick()
        期待(東京ライン + 15 + 1) = 40
        Assert.Equal(期待, 保存データ())
        Assert.Equal({地色, 地色, 地色}, 色(1))
    End Sub

    <Fact>
    Public Sub 要整備機数のセルで整備を開きフェイズを変え整備完了で稼動機数に足して決定で書く()
        東京を選ぶ()
        Dim 期待 = 保存データ().ToArray()
        クリック(セル("要整備機数", 0))
        Assert.Equal({"4", "3", "2", "1", "0", "0"}, フェイズ文())
        Assert.All(フェイズ色(), Sub(c) Assert.Equal(Color.White, c))
        Assert.Equal("整備ライン 1", 画面.航空機整備ラインGroupBox.Text)
        Assert.Equal(Color.LightSkyBlue, 画面.航空機整備ラインGroupBox.BackColor)
        ' While a maintenance line is open, the name cell, the placement button and the base combo
        ' are disabled, and the maintenance-complete button is enabled.
        Assert.Equal({False, False, True, False}, {セル("航空機名", 0).Enabled, 画面.航空機整備配置Button.Enabled,
                                                 画面.整備ライン整備完了Button.Enabled, 画面.航空機整備根拠地名ComboBox.Enabled})
        数値応答(1)                          ' フェイズ1: 4 → 1、減った 3 機は稼動へ
        クリック(フェイズ(0))
        数値応答(2)                          ' フェイズ6: 0 → 2、稼動はそのまま
        クリック(フェイズ(5))
        ' Edited phases turn Red. Lowering phase 1 by 3 moves those 3 aircraft to operational (48
        ' + 3 = 51), while raising phase 6 adds 2 without taking from operational, so maintenance
        ' becomes 1+3+2+1+0+2 = 9.
        Assert.Equal({"1", "3", "2", "1", "0", "2"}, フェイズ文())
        Assert.Equal({Color.Red, Color.White, Color.White, Color.White, Color.White, Color.Red}, フェイズ色())
        Assert.Equal({"51", "9"}, {セル("稼動機数", 0).Text, セル("要整備機数", 0).Text})
        クリック(画面.整備ライン整備完了Button)
        ' Maintenance complete empties every phase into operational (51 + 9 = 60) and marks all
        ' phases and the line's cells Red.
        Assert.Equal({"0", "0", "0", "0", "0", "0"}, フェイズ文())
        Assert.All(フェイズ色(), Sub(c) Assert.Equal(Color.Red, c))
        Assert.Equal({"60", "0"}, {セル("稼動機数", 0).Text, セル("要整備機数", 0).Text})
        Assert.Equal({Color.Red, Color.Red, Color.Red}, 色(0))
        画面.航空機整備決定Button.PerformClick()     ' 整備ラインを閉じる
        ' Closing the maintenance line blanks the phase boxes and the caption's line number. The
        ' base combo stays disabled, because the change is still pending.
        Assert.Equal({"", "", "", "", "", ""}, フェイズ文())
        Assert.Equal("整備ライン ", 画面.航空機整備ラインGroupBox.Text)
        Assert.Equal({True, False}, {セル("航空機名", 0).Enabled, 画面.航空機整備根拠地名ComboBox.Enabled})
        Assert.Equal(期待, 保存データ())
        画面.航空機整備決定Button.PerformClick()     ' 書く
        置く(期待, 0, 行(1, 60, 0, 0, 0, 0, 0, 0))
        ' The written row is ID 1, operational 60, every phase 0.
        Assert.Equal(期待, 保存データ())
        画面表示は({"零戦21型|60|0", "97艦攻|27|3", "隼|300|15"})
    End Sub

    <Fact>
    Public Sub 廃棄は確認で断れば何もせず認めればラインを空け決定で後のラインが詰まる()
        東京を選ぶ()
        Dim 期待 = 保存データ().ToArray()
        Dim 見た As New List(Of Object)
        クリック(セル("航空機名", 0))
        廃棄に答える(False, 見た)
        画面.航空機整備廃棄Button.PerformClick()
        ' During confirmation, the chosen line's cells are LightSkyBlue and its line label is Red.
        ' Refusing restores all four colours and leaves nothing pending.
        Assert.Equal(New Object() {"整備ライン 1の航空機を", Color.LightSkyBlue, Color.LightSkyBlue, Color.LightSkyBlue, Color.Red}, 見た)
        画面表示は(東京の3本)
        Assert.Equal({地色, 地色, 地色, 地色}, 色(0).Concat({画面.TabPage5.Controls("ライン0Label").BackColor}))
        Assert.True(画面.航空機整備根拠地名ComboBox.Enabled)
        クリック(セル("航空機名", 0))
        廃棄に答える(True, 見た)
        画面.航空機整備廃棄Button.PerformClick()
        画面表示は({"||", "97艦攻|27|3", "隼|300|15"})
        ' An accepted discard empties the line on screen only; the bytes change at 決定.
        Assert.False(画面.航空機整備根拠地名ComboBox.Enabled)
        Assert.Equal(期待, 保存データ())
        画面.航空機整備決定Button.PerformClick()
        置く(期待, 0, 艦攻) : 置く(期待, 1, 隼) : 置く(期待, 2, 空き)
        Assert.Equal(期待, 保存データ())
        画面表示は({"97艦攻|27|3", "隼|300|15"})
    End Sub

    <Fact>
    Public Sub キャンセルは保留中の変更を捨ててデータから描き直し何も書かない()
        東京を選ぶ()
        Dim 元 = 保存データ().ToArray()
        数値応答(12)
        クリック(セル("稼動機数", 0))
        数値応答(3)
        配置(5, 50)
        ' Both edits are pending, so the screen shows 12 and 鍾馗 while the save still matches 元.
        Assert.Equal({"12", "鍾馗"}, {セル("稼動機数", 0).Text, セル("航空機名", 5).Text})
        画面.航空機整備キャンセルButton.PerformClick()
        画面表示は(東京の3本)
        Assert.Equal({地色, 地色, 地色, 地色}, 色(0).Concat({セル("航空機名", 5).BackColor}))
        Assert.True(画面.航空機整備根拠地名ComboBox.Enabled)
        ' After cancel, the edit buffer again equals the line table for all 16 lines × 8 fields.
        ' Here i Mod 8 picks the field (field 0 is the ID and field 1 the operational count, as
        ' later tests read them) and i \ 8 picks the line.
        Assert.Equal(Enumerable.Range(0, 128).Select(Function(i) 画面.航空機整備ライン(i Mod 8, i \ 8)),
                     Enumerable.Range(0, 128).Select(Function(i) 画面.航空機整備バッファライン(i Mod 8, i \ 8)))
        ' 整備ラインの中でのキャンセルは、そのラインのフェイズの変更を捨てて整備ラインを閉じる。
        クリック(セル("要整備機数", 1))
        数値応答(5)
        クリック(フェイズ(0))
        Assert.Equal("8", セル("要整備機数", 1).Text)
        画面.航空機整備キャンセルButton.PerformClick()
        Assert.Equal({"", "", "", "", "", ""}, フェイズ文())
        画面表示は(東京の3本)
        Assert.Equal({True, True}, {セル("航空機名", 1).Enabled, 画面.航空機整備根拠地名ComboBox.Enabled})
        画面.航空機整備決定Button.PerformClick()
        ' The final 決定 writes nothing, because both cancels discarded their pending changes.
        Assert.Equal(元, 保存データ())
    End Sub

    <Fact>
    Public Sub 軍と機種のチェックで航空機一覧が絞られ外すと全機に戻る()
        東京を選ぶ()
        一覧は(Enumerable.Range(0, 81).ToArray())
        画面.航空機整備軍CheckBox.Checked = True
        画面.航空機整備軍ComboBox.SelectedIndex = 1                        ' 陸軍機
        一覧は(Enumerable.Range(48, 33).ToArray())
        画面.航空機整備機種CheckBox.Checked = True
        ' With the army filter on, the category list holds the six army categories.
        Assert.Equal({"陸上戦闘機", "重戦闘機", "軽爆撃機", "重爆撃機", "陸上偵察機", "陸上輸送機"}, 画面.航空機整備機種ComboBox.Items.Cast(Of String)())
        ' Turning on the category filter empties the aircraft list until a category is chosen.
        Assert.Empty(画面.航空機整備航空機名ComboBox.Items)
        画面.航空機整備機種ComboBox.SelectedIndex = 2                      ' 軽爆撃機
        一覧は({65, 66, 67, 68, 69, 70, 71})
        画面.航空機整備軍CheckBox.Checked = False                          ' 機種だけ (海軍機の表の順)
        画面.航空機整備機種ComboBox.SelectedIndex = 7                      ' 対潜哨戒機
        一覧は({40})
        画面.航空機整備機種ComboBox.SelectedIndex = 10                     ' 水上偵察機
        一覧は({41, 42})
        画面.航空機整備機種CheckBox.Checked = False
        一覧は(Enumerable.Range(0, 81).ToArray())
        画面表示は(東京の3本)
    End Sub

    <Fact>
    Public Sub ページを開き直すと絞り込みは外れ機種だけでも絞れる()
        画面.航空機整備軍CheckBox.Checked = True
        画面.航空機整備軍ComboBox.SelectedIndex = 0                        ' 海軍機
        画面.TabControl1.SelectedIndex = 0
        画面.TabControl1.SelectedIndex = 4                                 ' 読み込み直し: チェックは外れ全機
        ' Leaving the page and coming back clears both filter checkboxes and restores the full
        ' 81-aircraft list.
        Assert.Equal({False, False}, {画面.航空機整備軍CheckBox.Checked, 画面.航空機整備機種CheckBox.Checked})
        一覧は(Enumerable.Range(0, 81).ToArray())
        画面.航空機整備機種CheckBox.Checked = True
        画面.航空機整備機種ComboBox.SelectedIndex = 8                      ' 陸上偵察機
        一覧は({77, 78, 79})
    End Sub

    ' ---- 規則: 機数の上限と 0 の断り、同じ航空機の断り、書く前の詰め ----

    <Fact>
    Public Sub 稼動機数の上限はライン上限から整備中を引きフェイズは稼動と他のフェイズも引き空きへの配置は1000()
        保存データ()(東京ライン + 16) = 997 And 255 : 保存データ()(東京ライン + 17) = 997 >> 8      ' 97艦攻 997 機
        保存データ()(東京ライン + 31) = 1000 And 255 : 保存データ()(東京ライン + 32) = 1000 >> 8    ' 隼 1000 機
        東京を選ぶ()
        Assert.Equal(990, 上限(Sub() クリック(セル("稼動機数", 0))))    ' 1000 − (4+3+2+1)
        Assert.Equal(997, 上限(Sub() クリック(セル("稼動機数", 1))))    ' 1000 − (2+1)
        Assert.Equal("48", セル("稼動機数", 0).Text)
        Assert.True(開かない(Sub() クリック(セル("要整備機数", 2))))    ' 稼動 1000 は満杯
        ' A refused maintenance open sets the full-line message and leaves the group caption
        ' without a line number.
        Assert.Equal({満杯, "整備ライン"}, {画面.航空機整備メッセージTextBox.Text, 画面.航空機整備ラインGroupBox.Text})
        クリック(セル("要整備機数", 1))
        Assert.Equal(2, 上限(Sub() クリック(フェイズ(1))))              ' 1000 − 997 − 1
        Assert.True(開かない(Sub() クリック(フェイズ(0))))              ' 1000 − 997 − 3 = 0
        Assert.Equal(満杯, 画面.航空機整備メッセージTextBox.Text)
        画面.航空機整備キャンセルButton.PerformClick()
        クリック(セル("要整備機数", 0))
        Assert.Equal(942, 上限(Sub() クリック(フェイズ(4))))            ' 1000 − 48 − 10
        画面.航空機整備キャンセルButton.PerformClick()
        ' An empty line offers the fixed limit of 1000. Because 上限 cancels the dialog, nothing is
        ' placed: the cells stay blank and the buffer ID stays 255.
        Assert.Equal(1000, 上限(Sub() 配置(3, 50)))
        Assert.Equal({"", "", "255"}, {セル("航空機名", 3).Text, セル("稼動機数", 3).Text, CStr(画面.航空機整備バッファライン(0, 3))})
    End Sub

    <Fact>
    Public Sub 稼動機数の0は断られダイアログを閉じれば元のまま()
        東京を選ぶ()
        Dim 元 = 保存データ().ToArray()
        零で断られる(Sub() クリック(セル("稼動機数", 0)))
        Assert.Equal({"48", "48"}, {セル("稼動機数", 0).Text, CStr(画面.航空機整備バッファライン(1, 0))})
        Assert.Equal({地色, 地色, 地色}, 色(0))
        零で断られる(Sub() 配置(3, 50))
        Assert.Equal({"", "", "255"}, {セル("航空機名", 3).Text, セル("稼動機数", 3).Text, CStr(画面.航空機整備バッファライン(0, 3))})
        ' One refusal message is collected per attempt.
        Assert.Equal({零は断り, 零は断り}, 受けた文)
        Assert.True(画面.航空機整備根拠地名ComboBox.Enabled)
        画面.航空機整備決定Button.PerformClick()
        Assert.Equal(元, 保存データ())
    End Sub

    <Fact>
    Public Sub 根拠地にすでにある航空機は空きラインにも同じラインにも配置できない()
        東京を選ぶ()
        Assert.True(開かない(Sub() 配置(4, 49)))
        Assert.Equal("同じ航空機がライン上にあります（　隼　）", 画面.航空機整備メッセージTextBox.Text)
        Assert.Equal(255, 画面.航空機整備バッファライン(0, 4))
        Assert.Equal(Color.GreenYellow, セル("航空機名", 4).BackColor)      ' 選んだラインのまま
        画面.航空機整備航空機名ComboBox.SelectedIndex = 50                 ' 選び直すと断りは消える
        ' Picking another aircraft clears the refusal text.
        Assert.Equal("", 画面.航空機整備メッセージTextBox.Text)
        Assert.True(開かない(Sub() 配置(0, 1)))
        Assert.Equal("同じ航空機がライン上にあります（　零戦21型　）", 画面.航空機整備メッセージTextBox.Text)
        Assert.True(画面.航空機整備根拠地名ComboBox.Enabled)
        画面表示は(東京の3本)
    End Sub

    <Fact>
    Public Sub 決定は書く前にラインを詰め空きを最後にしラインの全フェイズが一緒に動く()
        置く(保存データ(), 1, 空き)                                   ' 2 本目を空けて隙間を作る
        東京を選ぶ()
        Dim 期待 = 保存データ().ToArray()
        数値応答(7)
        配置(9, 80)
        画面.航空機整備決定Button.PerformClick()
        置く(期待, 0, 零戦) : 置く(期待, 1, 隼) : 置く(期待, 2, 行(80, 7, 0, 0, 0, 0, 0, 0))
        ' 決定 moved 隼 into slot 1 and the new line into slot 2, rather than writing the new line at
        ' slot 9.
        Assert.Equal(期待, 保存データ())
        画面表示は({"零戦21型|48|10", "隼|300|15", "百式輸送機|7|0"})
    End Sub

    ' ---- 補助 ----

    Private Sub 東京を選ぶ()
        画面.航空機整備根拠地名ComboBox.SelectedIndex = 13
    End Sub

    ' 名前のセルでラインを選び、一覧から航空機を選んで配置を押す。
    Private Sub 配置(k As Integer, 一覧の番号 As Integer)
        クリック(セル("航空機名", k))
        画面.航空機整備航空機名ComboBox.SelectedIndex = 一覧の番号
        画面.航空機整備配置Button.PerformClick()
    End Sub

    ' 16 ラインの「名前|稼動|要整備」。上から 見込み、残りは空欄。
    Private Sub 画面表示は(見込み As String())
        ' All 16 lines are compared, and lines past the end of 見込み must be blank in all three
        ' cells.
        Assert.Equal(Enumerable.Range(0, 16).Select(Function(k) If(k < 見込み.Length, 見込み(k), "||")),
                     Enumerable.Range(0, 16).Select(Function(k) $"{セル("航空機名", k).Text}|{セル("稼動機数", k).Text}|{セル("要整備機数", k).Text}"))
    End Sub

    ' 航空機一覧の名前と、配置が読む ID (航空機名インデックスバッファの 2 行目) が ID の並びどおり。
    Private Sub 一覧は(ID As Integer())
        ' The list shows names in ID order, and row 2 of the name index buffer holds the same IDs,
        ' which placement reads.
        Assert.Equal(ID.Select(Function(i) 画面.航空機名(i)), 画面.航空機整備航空機名ComboBox.Items.Cast(Of String)())
        Assert.Equal(ID, Enumerable.Range(0, ID.Length).Select(Function(i) CInt(画面.航空機名インデックスバッファ(2, i))))
    End Sub

    Private Shared Function 行(ID As Integer, ParamArray 数 As Integer()) As Byte()
        ' For example, 行(49, 300, …) starts 49, 44, 1, because 300 And 255 = 44 and 300 >> 8 = 1.
        ' With seven counts the row is 1 + 14 = 15 bytes.
        Return New Byte() {CByte(ID)}.Concat(数.SelectMany(Function(n) {CByte(n And 255), CByte(n >> 8)})).ToArray()
    End Function

    Private Shared Sub 置く(データ As Byte(), k As Integer, ライン As Byte())
        ' Line k starts 15 × k bytes after 東京ライン, and its whole 15-byte row is overwritten.
        Array.Copy(ライン, 0, データ, 東京ライン + 15 * k, 15)
    End Sub

    ' 動作で開く数値入力フォームの上限を読み、キャンセルで閉じる。
    Private Function 上限(動作 As Action) As Integer
        ' Stays -1 if no numeric input form opens.
        Dim 読んだ = -1
        応答予約(Of 数値入力フォームver002)(Sub(f)
                                            読んだ = f.ＭＡＸ入力数字
                                            ' Cancelling after reading the limit leaves the line
                                            ' unchanged.
                                            f.数値入力キャンセルButton.PerformClick()
                                        End Sub)
        動作()
        Return 読んだ
    End Function

    ' 動作で開く数値入力フォームで 0 のまま決定し、断りの MsgBox に答えてからキャンセルで閉じる。
    Private Sub 零で断られる(動作 As Action)
        MsgBox応答(受けた文)
        応答予約(Of 数値入力フォームver002)(Sub(f)
                                            ' OK with the default 0 raises the refusal MsgBox, and
                                            ' cancel then closes the form.
                                            f.数値入力ＯＫ_Button.PerformClick()
                                            f.数値入力キャンセルButton.PerformClick()
                                        End Sub)
        動作()
    End Sub

    ' 次の廃棄確認に答える。ラベルの文と、開いている間のライン 1 の三つのセルとラベルの色を 見た に加える。
    Private Sub 廃棄に答える(認める As Boolean, 見た As List(Of Object))
        応答予約(Of 整備航空機廃棄フォームver002)(
            Sub(f)
                見た.Add(f.Label1.Text)
                見た.AddRange(色(0).Cast(Of Object)().Concat({画面.TabPage5.Controls("ライン0Label").BackColor}))
                ' Presses the accept or refuse button of the discard form.
                If 認める Then f.いいよやってButton.PerformClick() Else f.やっぱだめっButton.PerformClick()
            End Sub)
    End Sub

End Class
