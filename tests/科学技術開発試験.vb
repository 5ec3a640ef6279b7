''' <summary>
''' 科学技術開発のページ (TabPage3) の仕事を、サンプルセーブの上でフォーム自身のハンドラーから確かめる。
''' サンプル: レベル 日本 917134・米国 917148 (各 7 × 2 バイト)、日本 {120, 80, 300, 50, 0, 260, 10}、
''' 米国 {200, 150, 450, 0, 30, 310, 1000}。ポイント 917162 (7 × 1 バイト) {1, 2, 3, 0, 5, 4, 6} 合計 21、
''' 設定値 951868 = 30、残り 9。技術の順は 磁気魚雷、ＶＴヒューズ、レーダー、液化石炭、シュノーケル、ソナー、核兵器。
''' </summary>
Public Class 科学技術開発試験
    Inherits 試験の土台

    ''' <summary>
    ''' The Japanese block holds seven two-byte levels, so it ends at 917148 where the US block
    ''' starts, and the US block ends at 917162 where the one-byte points start; the page shows
    ''' these offsets in hex, 917134 as DFE8E.
    ''' </summary>
    Const 日本起点 As Integer = 917134, 米国起点 As Integer = 917148, ポイント起点 As Integer = 917162, 設定値位置 As Integer = 951868
    ''' <summary>
    ''' Text expected in the message box when the setting value is entered below the sum of the
    ''' seven points.
    ''' </summary>
    Const 床の断り As String = "使用しているポイントの合計より小さくしないで"
    ''' <summary>
    ''' The order matters: field names are built from these names, and index i also selects the i-th
    ''' point byte and the i-th two-byte level.
    ''' </summary>
    ReadOnly 技術 As String() = {"磁気魚雷", "ＶＴヒューズ", "レーダー", "液化石炭", "シュノーケル", "ソナー", "核兵器"}

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from a freshly opened
    ''' sample.
    ''' </summary>
    Public Sub New()
        サンプルを開く(2)
    End Sub

    <Fact>
    Public Sub ページを選ぶと両軍のレベルと技術差とポイントと設定値と残りとアドレスが出る()
        Assert.Empty(受けた文)
        Assert.Equal({"120", "80", "300", "50", "0", "260", "10"}, 文字("日本", ""))
        Assert.Equal({"200", "150", "450", "0", "30", "310", "1000"}, 文字("アメリカ", ""))
        ' Each difference is Japan minus US, for example 120 − 200 = −80 and 10 − 1000 = −990.
        Assert.Equal({"-80", "-70", "-150", "50", "-30", "-50", "-990"}, 文字("技術差", ""))
        Assert.Equal({"1", "2", "3", "0", "5", "4", "6"}, 文字("", "技術ポイント"))
        ' Remaining is the setting minus the point sum: 30 − 21 = 9.
        Assert.Equal({"30", "9"}, {画面.設定値TextBox.Text, 画面.残りポイントTextBox.Text})
        Assert.Equal({"DFE8E", "DFE9C", "DFEAA", "E863C"},
                     {画面.科学技術日本アドレスTextBox.Text, 画面.科学技術米国アドレスTextBox.Text,
                      画面.科学技術ポイントアドレスTextBox.Text, 画面.科学技術設定値アドレスTextBox.Text})
        Assert.Equal("", 画面.科学技術開発メッセージTextBox.Text)
        ' The field name is joined into both sides so that a failing field is named in the
        ' assertion output.
        Assert.All(ページの欄(), Sub(欄) Assert.Equal(欄.Name & ":" & Color.White.ToString(), 欄.Name & ":" & 欄.BackColor.ToString()))
    End Sub

    <Fact>
    Public Sub 日本とアメリカのレベルを変えて決定するとそのアドレスの二バイトだけが変わる()
        ' ToArray copies the buffer, so the snapshot does not follow later writes.
        Dim 期待 = 保存データ().ToArray()
        入れる(画面.日本レーダーTextBox, 1234)            ' 300 (2C 01) → 1234 (D2 04)
        入れる(画面.アメリカ核兵器TextBox, 2)             ' 1000 (E8 03) → 2 (02 00)
        ' Differences are recomputed on input, before any write: 1234 − 450 = 784 and 10 − 2 = 8.
        Assert.Equal({"1234", "784", "2", "8"}, {画面.日本レーダーTextBox.Text, 画面.技術差レーダーTextBox.Text,
                                                 画面.アメリカ核兵器TextBox.Text, 画面.技術差核兵器TextBox.Text})
        Assert.Equal({Color.Red, Color.Red, Color.Red, Color.Red},
                     {画面.日本レーダーTextBox.BackColor, 画面.技術差レーダーTextBox.BackColor,
                      画面.アメリカ核兵器TextBox.BackColor, 画面.技術差核兵器TextBox.BackColor})
        ' Editing alone leaves the save data untouched; bytes change only when the decide button
        ' is pressed.
        Assert.Equal(期待, 保存データ())

        画面.科学技術開発決定Button.PerformClick()
        期待(日本起点 + 4) = &HD2 : 期待(日本起点 + 5) = &H4
        期待(米国起点 + 12) = &H2 : 期待(米国起点 + 13) = &H0
        ' Radar is index 2, so its level sits at offset 2 × 2 = 4; nuclear is index 6, at offset
        ' 12; no other byte may differ.
        Assert.Equal(期待, 保存データ())
        Assert.Equal("データを修正しました", 画面.科学技術開発メッセージTextBox.Text)
        Assert.Equal({"120", "80", "1234", "50", "0", "260", "10"}, 文字("日本", ""))
        Assert.Equal({"-80", "-70", "784", "50", "-30", "-50", "8"}, 文字("技術差", ""))
        ' After writing, the red marks go back to white.
        Assert.Equal(Color.White, 画面.日本レーダーTextBox.BackColor)
        Assert.Equal(Color.White, 画面.技術差核兵器TextBox.BackColor)
    End Sub

    <Fact>
    Public Sub 七つのポイントを割り振り設定値を変えて決定すると書かれ残りが追う()
        Dim 期待 = 保存データ().ToArray()
        ' Each remaining value follows one edit in turn against setting 30: the sum goes 21 → 22
        ' (8), 21 (9), 22 (8), 25 (5), 20 (10), 22 (8), 21 (9).
        Dim 新 = {2, 1, 4, 3, 0, 6, 5}, 残り = {8, 9, 8, 5, 10, 8, 9}
        For i = 0 To 6
            入れる(ポイント欄(i), 新(i))
            Assert.Equal($"{技術(i)}:{新(i)}:{残り(i)}:{Color.Red}",
                         $"{技術(i)}:{ポイント欄(i).Text}:{画面.残りポイントTextBox.Text}:{ポイント欄(i).BackColor}")
        Next
        入れる(画面.設定値TextBox, 40)
        ' 40 − 21 = 19, because the final point sum is 21 again.
        Assert.Equal({"40", "19"}, {画面.設定値TextBox.Text, 画面.残りポイントTextBox.Text})
        Assert.Equal(Color.Red, 画面.設定値TextBox.BackColor)
        Assert.Equal(期待, 保存データ())

        画面.科学技術開発決定Button.PerformClick()
        ' Each point is a single byte at its own index past ポイント起点, and the setting is one byte.
        For i = 0 To 6
            期待(ポイント起点 + i) = CByte(新(i))
        Next
        期待(設定値位置) = 40
        Assert.Equal(期待, 保存データ())
        Assert.Equal("データを修正しました", 画面.科学技術開発メッセージTextBox.Text)
        Assert.Equal({"2", "1", "4", "3", "0", "6", "5"}, 文字("", "技術ポイント"))
        Assert.Equal({"40", "19"}, {画面.設定値TextBox.Text, 画面.残りポイントTextBox.Text})
        Assert.Equal(Color.White, 画面.設定値TextBox.BackColor)
        Assert.Equal(Color.White, ポイント欄(6).BackColor)
    End Sub

    <Fact>
    Public Sub キャンセルは編集を捨ててデータから描き直しその後の決定は何も書かない()
        Dim 元 = 保存データ().ToArray()
        入れる(画面.日本磁気魚雷TextBox, 5)
        入れる(画面.核兵器技術ポイントTextBox, 9)
        入れる(画面.設定値TextBox, 45)
        ' −195 is 5 − 200; remaining stays 21 because nuclear went 6 → 9 and the setting 30 → 45,
        ' and 45 − 24 = 21.
        Assert.Equal({"5", "-195", "9", "45", "21"}, 磁気魚雷と核兵器と設定の文字())

        画面.科学技術開発キャンセルButton.PerformClick()
        Assert.Equal(元, 保存データ())
        ' Cancel redraws from the unchanged data, so the original values and white colours return.
        Assert.Equal({"120", "-80", "6", "30", "9"}, 磁気魚雷と核兵器と設定の文字())
        Assert.All(ページの欄(), Sub(欄) Assert.Equal(欄.Name & ":" & Color.White.ToString(), 欄.Name & ":" & 欄.BackColor.ToString()))

        画面.科学技術開発決定Button.PerformClick()
        ' The edits were discarded, so a later decide finds nothing pending, writes no byte and
        ' leaves the message empty.
        Assert.Equal(元, 保存データ())
        Assert.Equal("", 画面.科学技術開発メッセージTextBox.Text)
        Assert.Equal({"120", "-80", "6", "30", "9"}, 磁気魚雷と核兵器と設定の文字())
    End Sub

    <Fact>
    Public Sub 欄にマウスを乗せると黄緑になり離すと元の色に戻り押して赤くした色は残る()
        ' Seven technologies times three editable fields, plus the setting, give 22; difference
        ' and remaining fields are not hovered here.
        Dim 名前 = 技術.SelectMany(Function(t) {"日本" & t, "アメリカ" & t, t & "技術ポイント"}).Concat({"設定値"}).ToList()
        Assert.Equal(22, 名前.Count)
        For Each 名 In 名前
            ' Single fails unless exactly one control carries this name.
            Dim 欄 = 探す(名 & "TextBox")
            イベント(欄, "MouseEnter")
            Assert.Equal($"{名}:{Color.GreenYellow}", $"{名}:{欄.BackColor}")
            イベント(欄, "MouseLeave")
            Assert.Equal($"{名}:{Color.White}", $"{名}:{欄.BackColor}")
        Next
        ' 乗せたまま押して変えると赤が残り、赤い欄に乗せて離すと赤に戻る。
        イベント(画面.日本ソナーTextBox, "MouseEnter")
        入れる(画面.日本ソナーTextBox, 7)
        イベント(画面.日本ソナーTextBox, "MouseLeave")
        Assert.Equal(Color.Red, 画面.日本ソナーTextBox.BackColor)
        イベント(画面.日本ソナーTextBox, "MouseEnter")
        Assert.Equal(Color.GreenYellow, 画面.日本ソナーTextBox.BackColor)
        イベント(画面.日本ソナーTextBox, "MouseLeave")
        Assert.Equal(Color.Red, 画面.日本ソナーTextBox.BackColor)
    End Sub

    <Fact>
    Public Sub 答えたダイアログは片付けられ十二回答えてごみを集めても決定が書く()
        Dim 片付いた As New List(Of Boolean)
        For i = 1 To 12
            ' Values run from 101 to 112; only the last one, 112, is expected in the data.
            Dim 開いた As Form = Nothing, 数 = 100 + i
            応答予約(Of 数値入力フォームver002)(
                Sub(f)
                    開いた = f
                    押す(f, CStr(数))
                    f.数値入力ＯＫ_Button.PerformClick()
                End Sub)
            クリック(画面.日本磁気魚雷TextBox)
            片付いた.Add(開いた.IsDisposed)
        Next
        Assert.Equal(Enumerable.Repeat(True, 12), 片付いた)
        ' A forced collection with finalizers before deciding shows that the pending edit does not
        ' depend on the disposed dialogs.
        GC.Collect()
        GC.WaitForPendingFinalizers()

        Dim 期待 = 保存データ().ToArray()
        画面.科学技術開発決定Button.PerformClick()
        期待(日本起点) = 112
        ' 112 fits in the low byte, so only the first byte of the magnetic torpedo level changes,
        ' from 120 to 112.
        Assert.Equal(期待, 保存データ())
        Assert.Equal("データを修正しました", 画面.科学技術開発メッセージTextBox.Text)
    End Sub

    ' ---- 規則: ポイントの上限 (9 と、自分の分 + 残り)、設定値の下限 (七つのポイントの合計) ----

    <Fact>
    Public Sub ポイントは9と自分の分と残りの和までで残り0なら0の欄は開かない()
        Dim 上限 As New List(Of Integer)
        入れる(画面.核兵器技術ポイントTextBox, 98, 上限)     ' 6 + 残り 9 = 15 でも上限 9、8 は落ちる → 9、残り 6
        入れる(画面.磁気魚雷技術ポイントTextBox, 78, 上限)   ' 1 + 残り 6 = 7、8 は落ちる → 7、残り 0
        ' Remaining is 0 and liquid coal owns 0 points, so its cap is 0; the dialog never opens
        ' and the page reports this in its message field instead.
        Assert.True(開かない(Sub() クリック(画面.液化石炭技術ポイントTextBox)))
        Assert.Equal("割り振る技術ポイントがありません", 画面.科学技術開発メッセージTextBox.Text)
        Assert.Equal({"0", "0"}, {画面.液化石炭技術ポイントTextBox.Text, 画面.残りポイントTextBox.Text})
        Assert.Equal(Color.White, 画面.液化石炭技術ポイントTextBox.BackColor)
        入れる(画面.レーダー技術ポイントTextBox, 21, 上限)   ' 残り 0 でも自分の 3 まで: 1 は落ちる → 2、残り 1
        Assert.Equal({9, 7, 3}, 上限)
        ' The points now sum to 7 + 2 + 2 + 0 + 5 + 4 + 9 = 29, which leaves 30 − 29 = 1.
        Assert.Equal({"7", "2", "2", "0", "5", "4", "9"}, 文字("", "技術ポイント"))
        Assert.Equal({"1", ""}, {画面.残りポイントTextBox.Text, 画面.科学技術開発メッセージTextBox.Text})
        ' None of these steps raised a message box.
        Assert.Empty(受けた文)
    End Sub

    <Fact>
    Public Sub 設定値は七つのポイントの合計21より小さくできず核兵器を除く和15を超えても断られる()
        ' −1 stays only if the dialog never opened.
        Dim 上限 = -1
        応答予約(Of 数値入力フォームver002)(
            Sub(f)
                上限 = f.ＭＡＸ入力数字
                ' Both values fall below the point sum 21, and 16 also exceeds the first six
                ' points' 15, so the floor is the full sum; clear empties the input before the
                ' next try.
                For Each 値 In {"20", "16"}
                    ' Each refusal raises a message box, so a reply is registered before every OK.
                    MsgBox応答(受けた文)
                    押す(f, 値)
                    f.数値入力ＯＫ_Button.PerformClick()
                    f.数値入力Buttonクリア.PerformClick()
                Next
                押す(f, "21")
                f.数値入力ＯＫ_Button.PerformClick()
            End Sub)
        クリック(画面.設定値TextBox)
        Assert.Equal(63, 上限)
        Assert.Equal({床の断り, 床の断り}, 受けた文)
        ' 21 equals the point sum, so it is accepted and remaining becomes 0.
        Assert.Equal({"21", "0"}, {画面.設定値TextBox.Text, 画面.残りポイントTextBox.Text})
        Assert.Equal(Color.Red, 画面.設定値TextBox.BackColor)
    End Sub

    ''' <summary>
    ''' The reply is registered first because clicking the field opens the number dialog; the reply
    ''' fills in the digits, can record the dialog's maximum, and confirms.
    ''' </summary>
    Private Sub 入れる(欄 As Control, 数 As Integer, Optional 上限 As List(Of Integer) = Nothing)
        応答予約(Of 数値入力フォームver002)(
            Sub(f)
                上限?.Add(f.ＭＡＸ入力数字)
                押す(f, CStr(数))
                f.数値入力ＯＫ_Button.PerformClick()
            End Sub)
        クリック(欄)
    End Sub



    Private Function 探す(名前 As String) As TextBox
        ' Find with True also searches nested containers such as tab pages.
        Return DirectCast(画面.Controls.Find(名前, True).Single(), TextBox)
    End Function

    Private Function ポイント欄(i As Integer) As TextBox
        Return 探す(技術(i) & "技術ポイントTextBox")
    End Function

    Private Function 文字(前 As String, 後 As String) As String()
        ' For example, ("日本", "") yields 日本レーダーTextBox and ("", "技術ポイント") yields
        ' レーダー技術ポイントTextBox, in technology order.
        Return 技術.Select(Function(t) 探す(前 & t & 後 & "TextBox").Text).ToArray()
    End Function

    Private Function 磁気魚雷と核兵器と設定の文字() As String()
        Return {画面.日本磁気魚雷TextBox.Text, 画面.技術差磁気魚雷TextBox.Text, 画面.核兵器技術ポイントTextBox.Text,
                画面.設定値TextBox.Text, 画面.残りポイントTextBox.Text}
    End Function

    ' レベル 14、技術差 7、ポイント 7、残り、設定値の 30 欄。
    Private Function ページの欄() As IEnumerable(Of TextBox)
        ' Four fields for each technology in technology order, then the remaining and setting
        ' fields.
        Return 技術.SelectMany(Function(t) {"日本" & t, "アメリカ" & t, "技術差" & t, t & "技術ポイント"}) _
                 .Concat({"残りポイント", "設定値"}).Select(Function(n) 探す(n & "TextBox"))
    End Function

End Class
