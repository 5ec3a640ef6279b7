''' <summary>
''' 天候のページ (TabPage2) の仕事を、サンプルセーブの上でフォーム自身のハンドラーから確かめる。
''' サンプル: 列 x、行 y のセルは 951952 + 2x + 16y に 8w + y、w = (x + 2y) Mod 9。
''' 天候作動スイッチ 951840 = 1、天候表示スイッチ 951904 = 0。
''' </summary>
Public Class 天候選択試験
    Inherits 試験の土台

    ''' <summary>
    ''' Offsets follow the sample layout. Cell (x, y) sits at 天候起点 + 2x + 16y, so 8 two-byte columns
    ''' fill each 16-byte row, and the two switches are single bytes at 作動位置 and 表示位置.
    ''' </summary>
    Const 天候起点 As Integer = 951952, 作動位置 As Integer = 951840, 表示位置 As Integer = 951904
    ''' <summary>
    ''' The index is the weather code: a stored value v shows 天候名(v \ 8), and any value of 64 or
    ''' more shows しけ, as the boundary test below checks.
    ''' </summary>
    ReadOnly 天候名 As String() = {"晴天", "雨", "豪雨", "スコール", "霧", "雪", "吹雪", "台風", "しけ"}
    ''' <summary>
    ''' Left edge of each column's label when the name has two characters; 位置 shifts from these.
    ''' </summary>
    ReadOnly 列の座標 As Integer() = {16, 95, 174, 253, 332, 411, 493, 572}

    <Fact>
    Public Sub ページを選ぶと天候とスイッチと地図が出る()
        ' Taken before the page opens, so NotSame below shows that selecting the page replaced the
        ' map image.
        Dim 最初の地図 = 画面.PictureBox1.BackgroundImage
        サンプルを開く(1)
        ' Loading the page must raise no message box.
        Assert.Empty(受けた文)
        For y = 0 To 4
            For x = 0 To 7
                ' The sample stores 8w + y with y below 8, so the name shown is index w. For
                ' example, (3, 1) holds 8×5 + 1 = 41 and shows 雪.
                Dim 名 = 天候名((x + 2 * y) Mod 9)
                Assert.Equal(名, セル(x, y).Text)
                Assert.Equal(位置(x, 名), セル(x, y).Left)
                Assert.Equal(Color.White, セル(x, y).BackColor)
            Next
        Next
        ' 天候起点 in hex: 951952 = E8690.
        Assert.Equal("E8690", 画面.天候選択アドレスTextBox.Text)
        Assert.True(画面.天候作動スイッチCheckBox.Checked)
        Assert.False(画面.天候表示スイッチCheckBox.Checked)
        Assert.Equal(画面.BackColor, 画面.天候作動スイッチCheckBox.BackColor)
        Assert.Equal(画面.BackColor, 画面.天候表示スイッチCheckBox.BackColor)
        Assert.NotNull(画面.PictureBox1.BackgroundImage)
        Assert.NotSame(最初の地図, 画面.PictureBox1.BackgroundImage)
        Assert.Equal(New Size(631, 384), 画面.PictureBox1.BackgroundImage.Size)
    End Sub

    <Fact>
    Public Sub セルを押して選ぶと赤い新しい名前になり断りとキャンセルでは変わらない()
        サンプルを開く(1)
        ' ToArray copies the bytes, so any later change to the live buffer shows up as a mismatch.
        Dim 元 = 保存データ().ToArray()

        天候を選ぶ(3)
        イベント(セル(1, 0), "Click")
        ' The answer queued by 天候を選ぶ(3) runs inside the dialog opened by the click. スコール has four
        ' characters, so the label moves 8 pixels left of 95, and red marks an unsaved change.
        Assert.Equal("スコール", セル(1, 0).Text)
        Assert.Equal(95 - 8, セル(1, 0).Left)
        Assert.Equal(Color.Red, セル(1, 0).BackColor)

        ' 吹雪 (6) のセルで、選ばずに決定、同じ吹雪で決定、晴天を選んでキャンセル。
        応答予約(Of 天候選択フォームver002)(
            Sub(f)
                ' Each MsgBox reservation is queued before the click that raises the box, and its
                ' timer then fires inside that box's loop. This first OK, with nothing chosen, is
                ' refused with 入力されていない.
                MsgBox応答(受けた文)
                f.ＯＫ_Button.PerformClick()
                MsgBox応答(受けた文)
                ' Cell (7, 4) already holds 吹雪 (w = (7 + 8) Mod 9 = 6), so choosing 6 is refused
                ' as 以前と変わらない.
                f.天候選択ComboBox.SelectedIndex = 6
                f.ＯＫ_Button.PerformClick()
                f.天候選択ComboBox.SelectedIndex = 0
                ' Cancel closes the dialog and leaves the cell unchanged and white.
                f.キャンセル_Button.PerformClick()
            End Sub)
        イベント(セル(7, 4), "Click")
        Assert.Equal({"入力されていない", "以前と変わらない"}, 受けた文)
        Assert.Equal("吹雪", セル(7, 4).Text)
        Assert.Equal(572, セル(7, 4).Left)
        Assert.Equal(Color.White, セル(7, 4).BackColor)
        ' Clicking cells never writes to the data; only 決定 does.
        Assert.Equal(元, 保存データ())
    End Sub

    <Fact>
    Public Sub スイッチは切り替えると赤くなり戻すと元の色で表示スイッチは地図を替える()
        サンプルを開く(1)
        Dim 元 = 保存データ().ToArray()
        Dim 作動 = 画面.天候作動スイッチCheckBox, 表示 = 画面.天候表示スイッチCheckBox

        イベント(作動, "Click")
        ' Sample 1 has 作動 set, so one click unchecks it and turns it red. A second click matches
        ' the data again and returns the form color, so red follows the difference from the data,
        ' not the click count.
        Assert.False(作動.Checked)
        Assert.Equal(Color.Red, 作動.BackColor)
        イベント(作動, "Click")
        Assert.True(作動.Checked)
        Assert.Equal(画面.BackColor, 作動.BackColor)

        ' Turning 表示 on replaces the map with another image of the same size.
        Dim 消した地図 = 画面.PictureBox1.BackgroundImage
        イベント(表示, "Click")
        Assert.True(表示.Checked)
        Assert.Equal(Color.Red, 表示.BackColor)
        Assert.NotSame(消した地図, 画面.PictureBox1.BackgroundImage)
        Assert.Equal(New Size(631, 384), 画面.PictureBox1.BackgroundImage.Size)
        ' Clicking the switches alone writes nothing.
        Assert.Equal(元, 保存データ())
    End Sub

    <Fact>
    Public Sub 決定は変えたセルとスイッチを書きキャンセルは何も書かずデータから描き直す()
        サンプルを開く(1)
        Dim 期待 = 保存データ().ToArray()

        天候を選ぶ(8)
        イベント(セル(5, 3), "Click")           ' 豪雨 (19) → しけ
        イベント(画面.天候作動スイッチCheckBox, "Click")
        イベント(画面.天候表示スイッチCheckBox, "Click")
        画面.天候選択ＯＫButton.PerformClick()
        期待(天候起点 + 10 + 48) = 8 * 8 + 3
        期待(作動位置) = 0
        期待(表示位置) = 1
        ' Exactly three bytes change. Cell (5, 3) at offset 10 + 48 gets 8×8 + 3 = 67 (しけ, row 3),
        ' and the switches get 0 and 1. The page is then redrawn from the data, so colors return
        ' to white and the form color.
        Assert.Equal(期待, 保存データ())
        Assert.Equal("しけ", セル(5, 3).Text)
        Assert.Equal(Color.White, セル(5, 3).BackColor)
        Assert.False(画面.天候作動スイッチCheckBox.Checked)
        Assert.True(画面.天候表示スイッチCheckBox.Checked)
        Assert.Equal(画面.BackColor, 画面.天候作動スイッチCheckBox.BackColor)
        Assert.Equal(画面.BackColor, 画面.天候表示スイッチCheckBox.BackColor)

        天候を選ぶ(1)
        イベント(セル(0, 0), "Click")
        イベント(画面.天候作動スイッチCheckBox, "Click")
        画面.天候選択キャンセルButton.PerformClick()
        ' Cancel writes nothing and redraws from the data just saved, so (0, 0) shows 晴天 again and
        ' 作動 stays unchecked as stored.
        Assert.Equal(期待, 保存データ())
        Assert.Equal("晴天", セル(0, 0).Text)
        Assert.Equal(Color.White, セル(0, 0).BackColor)
        Assert.False(画面.天候作動スイッチCheckBox.Checked)
        Assert.Equal(画面.BackColor, 画面.天候作動スイッチCheckBox.BackColor)
    End Sub

    <Fact>
    Public Sub スイッチを元に戻しても変えたセルは決定で書かれる()
        サンプルを開く(1)
        天候を選ぶ(5)
        イベント(セル(2, 1), "Click")           ' 霧 (33) → 雪
        イベント(画面.天候作動スイッチCheckBox, "Click")
        イベント(画面.天候作動スイッチCheckBox, "Click")
        画面.天候選択ＯＫButton.PerformClick()
        ' Switching 作動 back leaves its byte alone, but the cell still counts as changed, so (2, 1)
        ' gets 8×5 + 1 = 41.
        Assert.Equal(CByte(8 * 5 + 1), 保存データ()(天候起点 + 4 + 16))
        Assert.Equal(Color.White, セル(2, 1).BackColor)
    End Sub

    ' ---- 規則: 値と天候名の対応、セルとアドレスの対応 ----

    <Fact>
    Public Sub 値は8刻みの境で天候名になり上のバイトも数える()
        サンプルを開く(1)
        ' Both edges of each step of 8, then values that need the high byte. 名 holds the expected
        ' index, which stays at 8 from 64 up; 256 is 32 steps but still しけ.
        Dim 値 = {0, 7, 8, 15, 16, 23, 24, 31, 32, 39, 40, 47, 48, 55, 56, 63, 64, 71, 255, 256, 263, 65535}
        Dim 名 = {0, 0, 1, 1, 2, 2, 3, 3, 4, 4, 5, 5, 6, 6, 7, 7, 8, 8, 8, 8, 8, 8}
        For i = 0 To 値.Length - 1
            保存データ()(天候起点 + 2 * i) = CByte(値(i) And 255)
            保存データ()(天候起点 + 2 * i + 1) = CByte(値(i) >> 8)
        Next
        画面.天候選択キャンセルButton.PerformClick()
        ' Cancel redraws every cell from the bytes just written. Value i lands in cell (i Mod 8, i
        ' \ 8), covering rows 0 to 2.
        For i = 0 To 値.Length - 1
            ' The value is prefixed on both sides so that a failure names the value being checked.
            Assert.Equal(値(i) & ":" & 天候名(名(i)), 値(i) & ":" & セル(i Mod 8, i \ 8).Text)
            Assert.Equal(位置(i Mod 8, 天候名(名(i))), セル(i Mod 8, i \ 8).Left)
        Next
    End Sub

    <Fact>
    Public Sub 四十のセルはそれぞれ自分の位置に名前と行で決まる値を書く()
        サンプルを開く(1)
        Dim 期待 = 保存データ().ToArray()
        For y = 0 To 4
            For x = 0 To 7
                ' One step past the sample's index, so every choice differs from the stored one
                ' and is not refused.
                Dim 新 = ((x + 2 * y) Mod 9 + 1) Mod 9
                天候を選ぶ(新)
                イベント(セル(x, y), "Click")
                Assert.Equal(天候名(新), セル(x, y).Text)
                Assert.Equal($"{x}{y}:{位置(x, 天候名(新))}", $"{x}{y}:{セル(x, y).Left}")
                Assert.Equal(Color.Red, セル(x, y).BackColor)
                期待(天候起点 + 2 * x + 16 * y) = CByte(8 * 新 + y)
            Next
        Next
        画面.天候選択ＯＫButton.PerformClick()
        ' 決定 writes all forty cells, each as 8 × new index + row.
        Assert.Equal(期待, 保存データ())
        For y = 0 To 4
            For x = 0 To 7
                Assert.Equal(天候名(((x + 2 * y) Mod 9 + 1) Mod 9), セル(x, y).Text)
                Assert.Equal(Color.White, セル(x, y).BackColor)
            Next
        Next
    End Sub

    Private Function セル(x As Integer, y As Integer) As Label
        ' Searches nested controls too. Single fails if the label name is missing or duplicated.
        Return DirectCast(画面.Controls.Find($"天候選択{x}{y}_Label", True).Single(), Label)
    End Function

    ' 名前の長さで左へ (4 文字)・そのまま (2 文字)・右へ (1 文字) 8 画素ずらす。
    Private Function 位置(x As Integer, 名 As String) As Integer
        ' For example, in column 1 スコール sits at 87, 雨 at 103 and 晴天 at 95.
        Return 列の座標(x) + If(名.Length = 4, -8, If(名.Length = 1, 8, 0))
    End Function

    ''' <summary>
    ''' 次に開く天候選択フォームで、番号の天候を選んで決定を押す。
    ''' </summary>
    Private Sub 天候を選ぶ(番号 As Integer)
        応答予約(Of 天候選択フォームver002)(
            Sub(f)
                ' Runs when the next 天候選択フォームver002 becomes visible, from inside its modal loop.
                f.天候選択ComboBox.SelectedIndex = 番号
                f.ＯＫ_Button.PerformClick()
            End Sub)
    End Sub

End Class
