''' <summary>
''' These tests check the editor's start-up state and its file handling through the menu. A fresh
''' window has five disabled pages, and opening the generated sample enables them and shows the
''' scenario and file name. Opening is refused for a file not accepted as a save, one byte too
''' small, growth not a multiple of 16, or an unknown scenario, with the editor's message collected
''' in 受けた文. A refused open keeps the data already loaded, and the next accepted file reports +0
''' growth. Saving writes the edited bytes, and Save As refuses a non-DAT extension.
''' </summary>
Public Class 起動とファイル試験
    Inherits 試験の土台

    <Fact>
    Public Sub 起動するとページは使えない()
        Assert.True(画面.Visible)
        Assert.False(画面.TabControl1.Enabled)
        Assert.Equal(5, 画面.TabControl1.TabPages.Count)
    End Sub

    <Fact>
    Public Sub サンプルセーブを開くとシナリオ名が出てページが使える()
        サンプルを開く()
        Assert.Empty(受けた文)
        Assert.Equal("シナリオ名 ： グランドキャンペーン", 画面.ToolStripTextBox4.Text)
        Assert.Equal("セーブファイル名 ： SAVE01.DAT", 画面.ToolStripTextBox3.Text)
        Assert.True(画面.TabControl1.Enabled)
        Assert.True(画面.根拠地ComboBox.Items.Count > 0)
        Assert.Equal(989625, 保存データ().Length)
    End Sub

    <Fact>
    Public Sub 開くはセーブでないものを断る()
        Dim 名前違い = Path.Combine(フォルダ, "GAME01.DAT")
        File.Copy(セーブ作成("SAVE01.DAT"), 名前違い)
        開く(名前違い)
        Assert.Equal({"ゲームのセーブデータとは違うようです"}, 受けた文)
        Assert.False(画面.TabControl1.Enabled)

        受けた文.Clear()
        Dim 小さい = セーブ作成("SAVE02.DAT")
        Using s = File.Open(小さい, FileMode.Open)
            ' 989624 is one byte below the sample's 989625.
            s.SetLength(989624)
        End Using
        開く(小さい)
        Assert.Equal({"ファイルサイズが小さいのでこのプログラムでは扱えない"}, 受けた文)

        受けた文.Clear()
        Dim 端数 = セーブ作成("SAVE03.DAT")
        Using s = File.Open(端数, FileMode.Open)
            ' Eight extra bytes are growth that is not a multiple of 16.
            s.SetLength(989625 + 8)
        End Using
        開く(端数)
        Assert.Equal({"データの増加サイズが16バイトの倍数ではないのでこのプログラムでは扱えない"}, 受けた文)

        受けた文.Clear()
        開く(セーブ作成("SAVE04.DAT", "架空の作戦"))
        Assert.Equal({"ゲームのシナリオ名が確認できません"}, 受けた文)
        Assert.False(画面.TabControl1.Enabled)

        開く(端数)
        開く(セーブ作成("SAVE05.DAT"))    ' 断られた +8 の差は次のファイルに残らない
        Assert.Equal("989625(+0)", 画面.根拠地整備データバイト数TextBox.Text)

        Dim 増えた = セーブ作成("SAVE06.DAT")            ' 日本軍艦隊 0 に索敵ライン 1 本、その 16 バイトは艦隊の後ろに入る
        Dim d = File.ReadAllBytes(増えた).ToList()
        d(897136 + 132) = 0
        ' The 16 inserted bytes keep the growth a multiple of 16, so this file opens.
        d.InsertRange(897136 + 256, New Byte(15) {})
        File.WriteAllBytes(増えた, d.ToArray())
        開く(増えた)
        Dim 開いたデータ = 保存データ()
        開く(セーブ作成("SAVE07.DAT", "架空の作戦"))    ' 名前で断られたファイルは開いていたデータと増加分に替わらない
        ' Assert.Same checks that the loaded array is the same object, not a reload.
        Assert.Same(開いたデータ, 保存データ())
        画面.TabControl1.SelectedIndex = 2
        Assert.Equal("DFE9E", 画面.科学技術日本アドレスTextBox.Text)
    End Sub

    <Fact>
    Public Sub 上書き保存はデータをそのまま書く()
        Dim パス = サンプルを開く()
        保存データ()(100) = 77
        画面.上書き保存SToolStripMenuItem1.PerformClick()
        Assert.Equal(保存データ(), File.ReadAllBytes(パス))
    End Sub

    <Fact>
    Public Sub 名前を付けて保存はDATの名前にだけ書く()
        サンプルを開く()
        保存データ()(100) = 55
        Dim 新しい = Path.Combine(フォルダ, "SAVE09.DAT")
        ファイルダイアログ応答(新しい)
        画面.名前を付けて保存AToolStripMenuItem1.PerformClick()
        Assert.Equal(保存データ(), File.ReadAllBytes(新しい))

        Dim 違う = Path.Combine(フォルダ, "SAVE10.TXT")
        ファイルダイアログ応答(違う)
        MsgBox応答(受けた文)
        画面.名前を付けて保存AToolStripMenuItem1.PerformClick()
        Assert.Equal({"拡張子がＤＡＴではない"}, 受けた文)
        Assert.False(File.Exists(違う))
    End Sub

End Class

''' <summary>
''' README のとおりに起動したときの窓を、生成された Main から確かめる。
''' </summary>
Public Class 起動試験

    <Fact>
    Public Sub 起動した窓の天候の名前と索敵ラインの札は字の一行が収まる高さを持つ()
        Dim 札 As New List(Of String), 低い As New List(Of String)
        応答予約(Function(f) TypeOf f Is エディター,
                 Sub(f)
                     For Each l In 子コントロール(Of Label)(f).Where(Function(c) c.Name Like "天候選択##_Label" OrElse c.Name = "根拠地索敵ラインLabel")
                         札.Add(l.Name)
                         If l.ClientSize.Height < l.Font.Height Then 低い.Add($"{l.Name}: {l.ClientSize.Height} < {l.Font.Height}")
                     Next
                     f.Close()
                 End Sub)
        ' Main is static and non-public, so it is found by reflection; the reservation closes the
        ' window once it appears.
        GetType(Global.太平洋の嵐３エディターver002.My.MyApplication).GetMethod("Main", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).Invoke(Nothing, {New String() {}})
        予約取消()
        ' 41 labels match the weather-name pattern or are the scouting-line label.
        Assert.Equal(41, 札.Count)
        Assert.Empty(低い)
    End Sub

End Class
