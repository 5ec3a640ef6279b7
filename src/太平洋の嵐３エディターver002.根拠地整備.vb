Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

#Region "根拠地整備関係関数class"

    '****************************************************************
    '* 根拠地索敵ライン表示処理
    '****************************************************************
    Private Sub 根拠地索敵ライン表示()

        'Graphicsオブジェクトの作成
        Dim g As System.Drawing.Graphics = 根拠地索敵ラインPictureBox.CreateGraphics()

        '線を描いた時の色の設定
        Dim myPen3 As New System.Drawing.Pen(Color.Black, 1)

        '色を外部指定
        Dim myBrush2 As New SolidBrush(フォームバックカラー)
        ' Brush for active scouting sectors; the same colour is applied to the matching label so
        ' the pie and the labels agree.
        Dim myBrush3 As New SolidBrush(Color.GreenYellow)

        '描画に必要なデータ
        Dim myX_pie_start As Integer '円の左上隅のx座標
        ' The pie is the circle inscribed in a 110x110 square at (1,1), split into twelve
        ' 30-degree sectors. It is drawn in three passes: clear all sectors, fill the active ones,
        ' then outline all twelve. The drawing goes through CreateGraphics, so it is not kept; a
        ' repaint of the PictureBox erases it until this method runs again.
        Dim myY_pie_start As Integer '円の左上隅のy座標
        Dim myWidth_pie_start As Integer '円の幅
        Dim myHeight_pie_start As Integer '円の高さ
        ' GDI+ start angle in degrees, measured clockwise from the positive x axis, so 270 is the
        ' top of the circle.
        Dim myPie_start As Integer '描画を開始する位置
        ' Suffix of the label name; it walks 0 to 11 in step with the sectors.
        Dim m As Integer
        ' Loop counter; each pass stops when it exceeds 11, giving twelve iterations.
        Dim n As Integer
        ' One scouting-line entry; only the value 1 marks a sector as active.
        Dim ライン値 As Byte

        'データの初期設定
        myX_pie_start = 1
        myY_pie_start = 1
        myWidth_pie_start = 110
        myHeight_pie_start = 110
        m = 0
        ' Sector 0 starts at the top, so labels 0 to 11 map to angles 270, 300, 330, 0, 30 … 240.
        myPie_start = 270
        n = 0

        '円の表示
        Do
            ' The first pass paints every sector with the form colour, wiping any highlight left
            ' from the previous base.
            g.FillPie(myBrush2, myX_pie_start, myY_pie_start, myWidth_pie_start, _
                myHeight_pie_start, myPie_start, 30)

            'データ書込フォームの表示
            Page1ControlName = "根拠地索敵ラインLabel" & m
            ' Controls is looked up by name, so TabPage1 must hold labels named 根拠地索敵ラインLabel0 to
            ' 根拠地索敵ラインLabel11. Each label is reset along with its sector.
            TabPage1.Controls(Page1ControlName).BackColor = フォームバックカラー

            m = m + 1

            'start + 30
            myPie_start = myPie_start + 30

            ' Wraps the angle after 330. The sequence goes 270, 300, 330, then 360 becomes 0, 30 …
            ' 240, covering the full circle once.
            If myPie_start > 330 Then
                myPie_start = 0
            End If

            n = n + 1

        Loop Until n > 11

        'データの読込と表示
        If 根拠地ComboBox.SelectedIndex <> -1 Then
            ' The second pass restarts at the same angle and label number as the first, so label m
            ' still matches the sector it was reset with.
            myPie_start = 270
            m = 0

            索敵ライン数(根拠地インデックス, 0)
            ' 索敵ライン数 is called with the selected record's address before 根拠地索敵ライン is read, so the
            ' twelve entries belong to the base currently chosen.
            n = 0

            Do

                ライン値 = 根拠地索敵ライン(n)
                ' A value of 1 paints the sector and its label; any other value leaves the cleared
                ' colour from the first pass.
                If ライン値 = 1 Then
                    'ポイントがゾーンに入っていたら
                    g.FillPie(myBrush3, myX_pie_start, myY_pie_start, myWidth_pie_start, _
                            myHeight_pie_start, myPie_start, 30)

                    'データ書込フォームの表示
                    Page1ControlName = "根拠地索敵ラインLabel" & m
                    TabPage1.Controls(Page1ControlName).BackColor = Color.GreenYellow

                End If

                m = m + 1

                'start + 30
                myPie_start = myPie_start + 30

                ' Same wrap as in the first pass, which keeps sector n at 270 + 30n degrees modulo
                ' 360.
                If myPie_start > 330 Then
                    myPie_start = 0
                End If

                n = n + 1

            Loop Until n > 11

        End If

        '枠の表示
        myPie_start = 0
        ' Outlines begin at 0 and need no wrap: 0 to 330 in 30-degree steps draws the same twelve
        ' sector borders.
        n = 0

        Do
            g.DrawPie(myPen3, myX_pie_start, myY_pie_start, myWidth_pie_start, _
                    myHeight_pie_start, myPie_start, 30)

            'start + 30
            myPie_start = myPie_start + 30
            n = n + 1

        Loop Until n > 11

        ' The pen, brushes and Graphics are created in this method and released here, on every
        ' call.
        myBrush3.Dispose()
        myBrush2.Dispose()
        myPen3.Dispose()
        g.Dispose()
    End Sub

    '****************************************************************
    '* 配置航空機名ロード処理
    '****************************************************************
    Private Sub 航空機名_Load()

        '航空機名初期設定
        航空機名(0) = "96式艦戦"
        航空機名(1) = "零戦21型"
        航空機名(2) = "零戦32型"
        航空機名(3) = "零戦22型"
        航空機名(4) = "零戦52型"
        航空機名(5) = "零戦63型"
        航空機名(6) = "烈風"
        航空機名(7) = "烈風改"
        航空機名(8) = "紫電"
        航空機名(9) = "雷電21型"
        航空機名(10) = "紫電改"
        航空機名(11) = "雷電33型"
        航空機名(12) = "震電"
        航空機名(13) = "陣風"
        航空機名(14) = "秋水"
        航空機名(15) = "月光21型"
        航空機名(16) = "月光23型"
        航空機名(17) = "天雷"
        航空機名(18) = "電光"
        航空機名(19) = "99艦爆11型"
        航空機名(20) = "97艦攻"
        航空機名(21) = "99艦爆22型"
        航空機名(22) = "彗星11型"
        航空機名(23) = "天山"
        航空機名(24) = "流星改"
        航空機名(25) = "彗星33型"
        航空機名(26) = "彗星43型"
        航空機名(27) = "96式中攻23型"
        航空機名(28) = "1式陸攻11型"
        航空機名(29) = "深山"
        航空機名(30) = "1式陸攻22型"
        航空機名(31) = "銀河"
        航空機名(32) = "1式陸攻34型"
        航空機名(33) = "連山"
        航空機名(34) = "連山改"
        航空機名(35) = "泰山"
        航空機名(36) = "景雲改"
        航空機名(37) = "富嶽"
        航空機名(38) = "彩雲"
        航空機名(39) = "彩雲改"
        航空機名(40) = "東海"
        航空機名(41) = "零式三座水偵"
        航空機名(42) = "瑞雲"
        航空機名(43) = "零式小型水偵"
        航空機名(44) = "晴嵐"
        航空機名(45) = "97式飛行艇"
        航空機名(46) = "2式大艇"
        航空機名(47) = "零式輸送機"
        航空機名(48) = "97式戦"
        航空機名(49) = "隼"
        航空機名(50) = "鍾馗"
        航空機名(51) = "飛燕"
        航空機名(52) = "疾風"
        航空機名(53) = "飛燕2型"
        航空機名(54) = "5式戦"
        航空機名(55) = "5式戦2型"
        航空機名(56) = "ｷ64"
        航空機名(57) = "ｷ87"
        航空機名(58) = "ｷ94-2"
        航空機名(59) = "火龍"
        航空機名(60) = "屠龍"
        航空機名(61) = "ｷ96"
        航空機名(62) = "ｷ102丙"
        航空機名(63) = "ｷ108改"
        航空機名(64) = "ｷ83"
        航空機名(65) = "97式軽爆"
        航空機名(66) = "98式軽爆"
        航空機名(67) = "99式襲撃機"
        航空機名(68) = "99双軽"
        航空機名(69) = "ｷ66"
        航空機名(70) = "ｷ102乙"
        航空機名(71) = "ｷ93"
        航空機名(72) = "97式重爆"
        航空機名(73) = "呑龍"
        航空機名(74) = "飛龍"
        航空機名(75) = "ｷ74"
        航空機名(76) = "ｷ91"
        航空機名(77) = "百式司偵1型"
        航空機名(78) = "百式司偵2型"
        航空機名(79) = "百式司偵3型"
        航空機名(80) = "百式輸送機"

        ' After the 81 fixed names, this builds a three-row table: row 0 is each aircraft's record
        ' address, row 1 is the first byte of that record and row 2 is the name number.
        Dim m As Integer
        Dim unit As Byte
        Dim x As Integer

        Dim unit_increment As Integer
        Dim cnt As Integer

        ' Aircraft records are laid out back to back, 90 bytes apart, from 航空機データ起点インデックス.
        unit_increment = 90
        ' Must match the 81 names filled above (indices 0 to 80).
        cnt = 81

        '航空機名インデックス初期設定

        m = 航空機データ起点インデックス

        ' Worked example: x = 2 gives address 航空機データ起点インデックス + 180, and row 2 holds 2.
        For x = 0 To (cnt - 1)

            航空機名インデックス(0, x) = m
            ' The byte at the start of each record is copied into row 1.
            unit = 太平洋の嵐３SaveData(m)
            航空機名インデックス(1, x) = unit
            航空機名インデックス(2, x) = x
            m = m + unit_increment

        Next
    End Sub

    '****************************************************************
    '* 支配国名セット処理
    '****************************************************************
    Private Sub 支配国名セット()
        ' The nation list is cleared before filling, so repeated calls do not add duplicates.
        Dim x As Integer
        支配国名ComboBox.Items.Clear()
        支配国名ComboBox.DropDownStyle = ComboBoxStyle.Simple
        支配国名(0) = "日本"
        支配国名(1) = "米国"
        支配国名(2) = "英国"
        支配国名(3) = "ソ連"
        支配国名(4) = "支那"

        ' The order 日本, 米国, 英国, ソ連, 支那 gives the indices 0 to 4 that 根拠地データセット and 支配国表示 rely on.
        For x = 0 To 4

            支配国名ComboBox.Items.Add(支配国名(x))

        Next

    End Sub

    '****************************************************************
    '* 各種データアドレス等設定処理
    '****************************************************************
    Private Sub 各アドレスの設定()
        ' Walks the save data section by section, in file order. Each record's length grows by 16
        ' bytes per extra scouting line, so every later section starts at its base address plus
        ' the growth of all earlier sections. The growth totals データ増加変動第1 to 第4エリア are added onto
        ' their current values and not reset here, so each should be zero before a call. Otherwise
        ' the shifts are counted twice.
        Dim cnt As Integer
        Dim x As Integer
        Dim m As Integer
        Dim n As Integer

        '日本根拠地マップ
        cnt = 根拠地起点インデックス
        ' 太平洋マップ selects which map is loaded: OFF means the 132-base Pacific map, otherwise the
        ' 34-base west coast map.
        If 太平洋マップ = OFF Then
            m = 0

            ' Loop Until m > 131 runs m from 0 to 131, which is 132 base records.
            Do
                索敵ライン数(cnt, 0)

                'マップ索引テーブルのロード
                根拠地名太平洋マップインデックス(0, m) = cnt
                ' 索敵ライン数 has just set 索敵ライン増加数回答 for this record. The record spans the fixed block
                ' plus 16 bytes per extra line, for example 2 extra lines add 32 bytes. Row 0
                ' keeps the start, and row 3 below keeps the start of the next record.
                cnt = cnt + 根拠地データブロック + (索敵ライン増加数回答 * 16)
                根拠地名太平洋マップインデックス(3, m) = cnt
                データ増加変動第1エリア = データ増加変動第1エリア + (索敵ライン増加数回答 * 16)

                m = m + 1

            Loop Until m > 131
        Else

            m = 0

            ' Same walk for the west coast map, 34 records (m 0 to 33).
            Do
                索敵ライン数(cnt, 0)

                '太平洋西海岸マップ
                根拠地名西海岸マップインデックス(0, m) = cnt
                cnt = cnt + 根拠地データブロック + (索敵ライン増加数回答 * 16)
                根拠地名西海岸マップインデックス(3, m) = cnt
                データ増加変動第1エリア = データ増加変動第1エリア + (索敵ライン増加数回答 * 16)

                m = m + 1

            Loop Until m > 33

        End If

        '連合国５カ国根拠地マップ
        cnt = 連合国5カ国根拠地起点インデックス + データ増加変動第1エリア
        ' Five allied base records. They follow the map bases, so their start is shifted by all
        ' growth counted so far.
        m = 0

        Do
            索敵ライン数(cnt, 0)

            連合国5カ国根拠地マップインデックス(0, m) = cnt
            ' Row 3 holds the following record's address, the same as in the map tables.
            cnt = cnt + 根拠地データブロック + (索敵ライン増加数回答 * 16)
            連合国5カ国根拠地マップインデックス(3, m) = cnt
            データ増加変動第1エリア = データ増加変動第1エリア + (索敵ライン増加数回答 * 16)

            m = m + 1

        Loop Until m > 4

        根拠地メッセージTextBox.Text = データ増加変動第1エリア

        '日本軍艦隊編成
        cnt = 日本軍艦隊データオリジナルアドレス + データ増加変動第1エリア

        ' Japanese fleet records. 索敵ライン数 is called with mode 1 here instead of 0, and the growth
        ' goes into the second area total.
        m = 0
        Do

            索敵ライン数(cnt, 1)

            日本軍艦隊インデックスアドレス(0, m) = cnt
            ' The record length uses the same 16 bytes per extra line as the base records.
            cnt = cnt + 艦隊データブロック + 索敵ライン増加数回答 * 16
            データ増加変動第2エリア = データ増加変動第2エリア + 索敵ライン増加数回答 * 16

            m = m + 1
        Loop Until m >= 15 '艦隊データブロック数に基づく


        '連合軍艦隊編成

        cnt = 連合軍艦隊データオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア

        m = 0
        ' Allied fleet records, 15 of them. Only their growth is kept (third area); no address
        ' table is filled.
        Do

            索敵ライン数(cnt, 1)

            cnt = cnt + 艦隊データブロック + 索敵ライン増加数回答 * 16
            データ増加変動第3エリア = データ増加変動第3エリア + 索敵ライン増加数回答 * 16

            m = m + 1
        Loop Until m >= 15 '艦隊データブロック数に基づく

        '日本軍航空命令

        cnt = 日本軍航空命令データオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア
        ' The Japanese air-order list has no fixed count. It is walked until a record whose first
        ' two bytes read 0, and it starts after all three earlier growth areas.
        x = 数値２バイトリード(cnt)

        ' If the first value is already 0, the loop never runs and the fourth area stays
        ' unchanged.
        Do Until (x = 0)

            ' The two-byte value 9 bytes into each order record gives its number of extra 16-byte
            ' entries; for example 3 means the record is 48 bytes longer than the fixed block.
            n = 数値２バイトリード(cnt + 9)
            データ増加変動第4エリア = データ増加変動第4エリア + (n * 16)
            cnt = cnt + 日本軍航空命令データブロック + (n * 16)

            x = 数値２バイトリード(cnt)
        Loop

    End Sub

    '****************************************************************
    '* 根拠地整備画面初期化処理
    '****************************************************************
    Private Sub 根拠地整備初期化()
        '国家名ComboBoxセット
        支配国名セット()

        '画面初期化
        支配国識別フィルターCheckBox.Checked = False '国家名チェェックデータは0にする
        支配国名ComboBox.ResetText()

        根拠地ComboBox.ResetText()
        根拠地メッセージTextBox.Text = ""
        根拠地整備バックカラー変更白()
        根拠地整備画面文字クリア()
        根拠地データセット()
        根拠地索敵ライン表示()
    End Sub

    '****************************************************************
    '* データ整備時Backグラウンドカラー変更処理
    '****************************************************************
    Private Sub 根拠地整備バックカラー変更白()
        根拠地整備表示数値変更フラッグ = 0
        飛行場TextBox.BackColor = Color.White '飛行場の数値表示画面のバックカラーを白くする
        平地TextBox.BackColor = Color.White '平地の数値表示画面のバックカラーを白くする
        泊地TextBox.BackColor = Color.White '泊地の数値表示画面のバックカラーを白くする
        防御施設TextBox.BackColor = Color.White '防御施設の数値表示画面のバックカラーを白くする
        工場種類TextBox.BackColor = Color.White '工場種類の数値表示画面のバックカラーを白くする
        工場最大能力TextBox.BackColor = Color.White '工場最大能力の数値表示画面のバックカラーを白くする
        工場現在能力TextBox.BackColor = Color.White '工場現在能力の数値表示画面のバックカラーを白くする
        資源種類TextBox.BackColor = Color.White '資源種類の数値表示画面のバックカラーを白くする
        資源生産TextBox.BackColor = Color.White '資源生産の数値表示画面のバックカラーを白くする
        戦闘部隊TextBox.BackColor = Color.White '戦闘部隊の数値表示画面のバックカラーを白くする
        設営部隊TextBox.BackColor = Color.White '設営部隊の数値表示画面のバックカラーを白くする
        整備部隊TextBox.BackColor = Color.White '整備部隊の数値表示画面のバックカラーを白くする
        食料TextBox.BackColor = Color.White '食料の数値表示画面のバックカラーを白くする
        原油TextBox.BackColor = Color.White '原油の数値表示画面のバックカラーを白くする
        鉄鉱石TextBox.BackColor = Color.White '鉄鉱石の数値表示画面のバックカラーを白くする
        ボーキサイトTextBox.BackColor = Color.White 'ボーキサイトの数値表示画面のバックカラーを白くする
        石炭TextBox.BackColor = Color.White '石炭の数値表示画面のバックカラーを白くする
        弾薬TextBox.BackColor = Color.White '弾薬の数値表示画面のバックカラーを白くする
        重油TextBox.BackColor = Color.White '重油の数値表示画面のバックカラーを白くする
        ガソリンTextBox.BackColor = Color.White 'ガソリンの数値表示画面のバックカラーを白くする
        鉄TextBox.BackColor = Color.White '鉄の数値表示画面のバックカラーを白くする
        アルミTextBox.BackColor = Color.White 'アルミの数値表示画面のバックカラーを白くする
        戦闘機練度４TextBox.BackColor = Color.White '戦闘機練度４の数値表示画面のバックカラーを白くする
        戦闘機練度３TextBox.BackColor = Color.White '戦闘機練度３の数値表示画面のバックカラーを白くする
        戦闘機練度２TextBox.BackColor = Color.White '戦闘機練度２の数値表示画面のバックカラーを白くする
        戦闘機練度１TextBox.BackColor = Color.White '戦闘機練度１の数値表示画面のバックカラーを白くする
        爆撃機練度４TextBox.BackColor = Color.White '爆撃機練度４の数値表示画面のバックカラーを白くする
        爆撃機練度３TextBox.BackColor = Color.White '爆撃機練度３の数値表示画面のバックカラーを白くする
        爆撃機練度２TextBox.BackColor = Color.White '爆撃機練度２の数値表示画面のバックカラーを白くする
        爆撃機練度１TextBox.BackColor = Color.White '爆撃機練度１の数値表示画面のバックカラーを白くする
    End Sub

    '****************************************************************
    '* データ整備時にすべてのTextBoxをクリアする処理
    '****************************************************************
    Private Sub 根拠地整備画面文字クリア()
        飛行場TextBox.Clear()
        平地TextBox.Clear()
        泊地TextBox.Clear()
        防御施設TextBox.Clear()
        工場種類TextBox.Clear()
        工場最大能力TextBox.Clear()
        工場現在能力TextBox.Clear()
        資源種類TextBox.Clear()
        資源生産TextBox.Clear()
        戦闘部隊TextBox.Clear()
        設営部隊TextBox.Clear()
        整備部隊TextBox.Clear()
        食料TextBox.Clear()
        原油TextBox.Clear()
        鉄鉱石TextBox.Clear()
        ボーキサイトTextBox.Clear()
        石炭TextBox.Clear()
        弾薬TextBox.Clear()
        重油TextBox.Clear()
        ガソリンTextBox.Clear()
        鉄TextBox.Clear()
        アルミTextBox.Clear()
        戦闘機練度４TextBox.Clear()
        戦闘機練度３TextBox.Clear()
        戦闘機練度２TextBox.Clear()
        戦闘機練度１TextBox.Clear()
        爆撃機練度４TextBox.Clear()
        爆撃機練度３TextBox.Clear()
        爆撃機練度２TextBox.Clear()
        爆撃機練度１TextBox.Clear()

        '各読込アドレスクリア
        根拠地整備インデックスTextBox.Clear()
        根拠地整備アドレスTextBox.Clear()

        '国家名ComboBoxクリア
        支配国名ComboBox.ResetText()
    End Sub

    '****************************************************************
    '* データ読み込み
    '****************************************************************
    Private Sub 根拠地データセット()

        ' Rebuilds 根拠地ComboBox and 根拠地バッファ together so that combo item i and buffer column i
        ' describe the same base. It depends on the address tables built by 各アドレスの設定, because each
        ' row 3 gives the next record's address.
        Dim 支配国名セレクト As UInteger
        ' Index of the nation chosen in 支配国名ComboBox (0 to 4), combined with the owner byte below.
        Dim 支配国名セレクト_インデックス As Integer
        Dim TXT As Integer
        Dim end_cnt As Integer
        Dim cnt2 As Integer
        Dim 根拠地アドレス As Integer

        支配国名セレクト_インデックス = 0
        cnt2 = 0
        根拠地メッセージTextBox.Text = ""
        根拠地ComboBox.ResetText()
        根拠地ComboBox.Items.Clear()

        根拠地アドレス = 根拠地起点インデックス

        ' With the filter on, only bases whose owner byte matches the chosen nation are listed,
        ' packed into the buffer from column 0. With it off, every base is listed at its own
        ' position.
        If 支配国フィルターチェック = 1 Then

            ' With no nation chosen, the list stays empty and a prompt is shown instead.
            If 支配国名ComboBox.SelectedIndex <> -1 Then
                支配国名セレクト_インデックス = 支配国名ComboBox.SelectedIndex
                If 太平洋マップ = OFF Then

                    '太平洋マップ
                    end_cnt = 132

                    ' The owner byte sits at offset 1 of each record. Multiplying it by 10 and
                    ' adding the nation index gives one key per pairing.
                    For TXT = 0 To end_cnt - 1

                        支配国名セレクト = 太平洋の嵐３SaveData(根拠地アドレス + 1) * 10 + 支配国名セレクト_インデックス

                        ' Accepted keys: 0 (owner 0, 日本), 21 and 31 (owners 2 and 3, 米国), 42
                        ' (owner 4, 英国), 53 (owner 5, ソ連), 64 (owner 6, 支那). For example, owner 3
                        ' with 米国 gives 31 and is listed, while owner 2 with 英国 gives 22 and is
                        ' skipped. This is the same pairing that 支配国表示 uses in reverse.
                        Select Case 支配国名セレクト
                            Case 0
                                根拠地ComboBox.Items.Add(根拠地名太平洋マップ(TXT))
                                根拠地バッファ(0, cnt2) = 根拠地名太平洋マップインデックス(0, TXT)
                                根拠地バッファ(1, cnt2) = 根拠地名太平洋マップインデックス(1, TXT)
                                根拠地バッファ(2, cnt2) = 根拠地名太平洋マップインデックス(2, TXT)
                                根拠地バッファ(3, cnt2) = 根拠地名太平洋マップインデックス(3, TXT)
                                ' cnt2 counts only the accepted bases, so the buffer stays aligned
                                ' with the combo items.
                                cnt2 = cnt2 + 1
                            Case 21
                                根拠地ComboBox.Items.Add(根拠地名太平洋マップ(TXT))
                                根拠地バッファ(0, cnt2) = 根拠地名太平洋マップインデックス(0, TXT)
                                根拠地バッファ(1, cnt2) = 根拠地名太平洋マップインデックス(1, TXT)
                                根拠地バッファ(2, cnt2) = 根拠地名太平洋マップインデックス(2, TXT)
                                根拠地バッファ(3, cnt2) = 根拠地名太平洋マップインデックス(3, TXT)
                                cnt2 = cnt2 + 1
                            Case 31
                                根拠地ComboBox.Items.Add(根拠地名太平洋マップ(TXT))
                                根拠地バッファ(0, cnt2) = 根拠地名太平洋マップインデックス(0, TXT)
                                根拠地バッファ(1, cnt2) = 根拠地名太平洋マップインデックス(1, TXT)
                                根拠地バッファ(2, cnt2) = 根拠地名太平洋マップインデックス(2, TXT)
                                根拠地バッファ(3, cnt2) = 根拠地名太平洋マップインデックス(3, TXT)
                                cnt2 = cnt2 + 1
                            Case 42
                                根拠地ComboBox.Items.Add(根拠地名太平洋マップ(TXT))
                                根拠地バッファ(0, cnt2) = 根拠地名太平洋マップインデックス(0, TXT)
                                根拠地バッファ(1, cnt2) = 根拠地名太平洋マップインデックス(1, TXT)
                                根拠地バッファ(2, cnt2) = 根拠地名太平洋マップインデックス(2, TXT)
                                根拠地バッファ(3, cnt2) = 根拠地名太平洋マップインデックス(3, TXT)
                                cnt2 = cnt2 + 1
                            Case 53
                                根拠地ComboBox.Items.Add(根拠地名太平洋マップ(TXT))
                                根拠地バッファ(0, cnt2) = 根拠地名太平洋マップインデックス(0, TXT)
                                根拠地バッファ(1, cnt2) = 根拠地名太平洋マップインデックス(1, TXT)
                                根拠地バッファ(2, cnt2) = 根拠地名太平洋マップインデックス(2, TXT)
                                根拠地バッファ(3, cnt2) = 根拠地名太平洋マップインデックス(3, TXT)
                                cnt2 = cnt2 + 1
                            Case 64
                                根拠地ComboBox.Items.Add(根拠地名太平洋マップ(TXT))
                                根拠地バッファ(0, cnt2) = 根拠地名太平洋マップインデックス(0, TXT)
                                根拠地バッファ(1, cnt2) = 根拠地名太平洋マップインデックス(1, TXT)
                                根拠地バッファ(2, cnt2) = 根拠地名太平洋マップインデックス(2, TXT)
                                根拠地バッファ(3, cnt2) = 根拠地名太平洋マップインデックス(3, TXT)
                                cnt2 = cnt2 + 1
                        End Select

                        根拠地アドレス = 根拠地名太平洋マップインデックス(3, TXT)

                    Next

                Else

                    '太平洋西海岸マップ
                    end_cnt = 34

                    ' The west coast map is filtered the same way over its 34 records.
                    For TXT = 0 To end_cnt - 1

                        支配国名セレクト = 太平洋の嵐３SaveData(根拠地アドレス + 1) * 10 + 支配国名セレクト_インデックス

                        Select Case 支配国名セレクト
                            Case 0
                                根拠地ComboBox.Items.Add(根拠地名西海岸マップ(TXT))
                                根拠地バッファ(0, cnt2) = 根拠地名西海岸マップインデックス(0, TXT)
                                根拠地バッファ(1, cnt2) = 根拠地名西海岸マップインデックス(1, TXT)
                                根拠地バッファ(2, cnt2) = 根拠地名西海岸マップインデックス(2, TXT)
                                根拠地バッファ(3, cnt2) = 根拠地名西海岸マップインデックス(3, TXT)
                                cnt2 = cnt2 + 1
                            Case 21
                                根拠地ComboBox.Items.Add(根拠地名西海岸マップ(TXT))
                                根拠地バッファ(0, cnt2) = 根拠地名西海岸マップインデックス(0, TXT)
                                根拠地バッファ(1, cnt2) = 根拠地名西海岸マップインデックス(1, TXT)
                                根拠地バッファ(2, cnt2) = 根拠地名西海岸マップインデックス(2, TXT)
                                根拠地バッファ(3, cnt2) = 根拠地名西海岸マップインデックス(3, TXT)
                                cnt2 = cnt2 + 1
                            Case 31
                                根拠地ComboBox.Items.Add(根拠地名西海岸マップ(TXT))
                                根拠地バッファ(0, cnt2) = 根拠地名西海岸マップインデックス(0, TXT)
                                根拠地バッファ(1, cnt2) = 根拠地名西海岸マップインデックス(1, TXT)
                                根拠地バッファ(2, cnt2) = 根拠地名西海岸マップインデックス(2, TXT)
                                根拠地バッファ(3, cnt2) = 根拠地名西海岸マップインデックス(3, TXT)
                                cnt2 = cnt2 + 1
                            Case 42
                                根拠地ComboBox.Items.Add(根拠地名西海岸マップ(TXT))
                                根拠地バッファ(0, cnt2) = 根拠地名西海岸マップインデックス(0, TXT)
                                根拠地バッファ(1, cnt2) = 根拠地名西海岸マップインデックス(1, TXT)
                                根拠地バッファ(2, cnt2) = 根拠地名西海岸マップインデックス(2, TXT)
                                根拠地バッファ(3, cnt2) = 根拠地名西海岸マップインデックス(3, TXT)
                                cnt2 = cnt2 + 1
                            Case 53
                                根拠地ComboBox.Items.Add(根拠地名西海岸マップ(TXT))
                                根拠地バッファ(0, cnt2) = 根拠地名西海岸マップインデックス(0, TXT)
                                根拠地バッファ(1, cnt2) = 根拠地名西海岸マップインデックス(1, TXT)
                                根拠地バッファ(2, cnt2) = 根拠地名西海岸マップインデックス(2, TXT)
                                根拠地バッファ(3, cnt2) = 根拠地名西海岸マップインデックス(3, TXT)
                                cnt2 = cnt2 + 1
                            Case 64
                                根拠地ComboBox.Items.Add(根拠地名西海岸マップ(TXT))
                                根拠地バッファ(0, cnt2) = 根拠地名西海岸マップインデックス(0, TXT)
                                根拠地バッファ(1, cnt2) = 根拠地名西海岸マップインデックス(1, TXT)
                                根拠地バッファ(2, cnt2) = 根拠地名西海岸マップインデックス(2, TXT)
                                根拠地バッファ(3, cnt2) = 根拠地名西海岸マップインデックス(3, TXT)
                                cnt2 = cnt2 + 1
                        End Select

                        根拠地アドレス = 根拠地名西海岸マップインデックス(3, TXT)
                    Next

                End If

            Else
                根拠地メッセージTextBox.Text = "支配国名を選択してください"
            End If
        Else

            '全部表示開放

            If 太平洋マップ = OFF Then

                ' Unfiltered: all 132 Pacific bases are added, and the buffer column equals the
                ' map position TXT.
                end_cnt = 132

                For TXT = 0 To end_cnt - 1

                    根拠地ComboBox.Items.Add(根拠地名太平洋マップ(TXT))
                    根拠地バッファ(0, TXT) = 根拠地名太平洋マップインデックス(0, TXT)
                    根拠地バッファ(1, TXT) = 根拠地名太平洋マップインデックス(1, TXT)
                    根拠地バッファ(2, TXT) = 根拠地名太平洋マップインデックス(2, TXT)
                    根拠地バッファ(3, TXT) = 根拠地名太平洋マップインデックス(3, TXT)
                    cnt2 = cnt2 + 1
                    根拠地アドレス = 根拠地名太平洋マップインデックス(3, TXT)
                Next

            Else

                '太平洋西海岸マップ
                end_cnt = 34

                ' Unfiltered west coast: all 34 bases, with the column equal to TXT.
                For TXT = 0 To end_cnt - 1

                    根拠地ComboBox.Items.Add(根拠地名西海岸マップ(TXT))
                    根拠地バッファ(0, TXT) = 根拠地名西海岸マップインデックス(0, TXT)
                    根拠地バッファ(1, TXT) = 根拠地名西海岸マップインデックス(1, TXT)
                    根拠地バッファ(2, TXT) = 根拠地名西海岸マップインデックス(2, TXT)
                    根拠地バッファ(3, TXT) = 根拠地名西海岸マップインデックス(3, TXT)
                    cnt2 = cnt2 + 1
                    根拠地アドレス = 根拠地名西海岸マップインデックス(3, TXT)

                Next

            End If

        End If
    End Sub

    '****************************************************************
    '* データ整備時セレクトした根拠地に関わる支配国名Desplay処理
    '****************************************************************
    Private Sub 支配国表示()

        ' Shows the owner of the selected record by choosing the matching entry in 支配国名ComboBox.
        Dim buf As Integer

        ' Owner byte at offset 1 of the record, the same byte the filter reads.
        buf = 太平洋の嵐３SaveData(根拠地インデックス + 1)
        ' Owners 2 and 3 both map to 米国 (index 1). Any value without a Case leaves the current
        ' selection unchanged. Setting SelectedIndex raises SelectedIndexChanged only when the
        ' index actually changes. In filter mode the listed bases already belong to the selected
        ' nation, so a matching owner keeps the index and the base list is not rebuilt.
        Select Case buf
            Case 0

                支配国名ComboBox.SelectedIndex = 0
            Case 2

                支配国名ComboBox.SelectedIndex = 1
            Case 3

                支配国名ComboBox.SelectedIndex = 1
            Case 4

                支配国名ComboBox.SelectedIndex = 2
            Case 5

                支配国名ComboBox.SelectedIndex = 3
            Case 6

                支配国名ComboBox.SelectedIndex = 4
        End Select

    End Sub

    '****************************************************************
    '* 画面再表示処理
    '****************************************************************
    Private Sub 画面再表示()
        ' SelectedIndex is compared with 255, not -1, so this block also runs when no base is
        ' selected.
        If 根拠地ComboBox.SelectedIndex <> 255 Then

            Call 飛行場表示()
            Call 平地表示()
            Call 泊地表示()
            Call 防御施設表示()
            ' 工場能力表示 reads the text written by 工場種類表示, so the factory type must be shown first.
            Call 工場種類表示()
            Call 工場能力表示()
            ' 資源生産表示 likewise depends on 資源種類TextBox being set by 資源種類表示 just before it.
            Call 資源種類表示()
            Call 資源生産表示()
            Call 戦闘部隊表示()
            Call 設営部隊表示()
            Call 整備部隊表示()
            Call 食料表示()
            Call 原油表示()
            Call 鉄鉱石表示()
            Call ボーキサイト表示()
            Call 石炭表示()
            Call 弾薬表示()
            Call 重油表示()
            Call ガソリン表示()
            Call 鉄表示()
            Call アルミ表示()
            Call 戦闘機練度４表示()
            Call 戦闘機練度３表示()
            Call 戦闘機練度２表示()
            Call 戦闘機練度１表示()
            Call 爆撃機練度４表示()
            Call 爆撃機練度３表示()
            Call 爆撃機練度２表示()
            Call 爆撃機練度１表示()
            ' The scouting pie is redrawn last, after all text fields for the base are filled.
            Call 根拠地索敵ライン表示()

        End If
    End Sub

    '****************************************************************
    '* 支配国識別フィルターCheckBoxが変更されたとき
    '****************************************************************
    Private Sub 支配国識別フィルターCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 支配国識別フィルターCheckBox.CheckedChanged

        ' Toggles based on 支配国フィルターチェック, not on the CheckBox state, so the flag and the box must
        ' stay in step.
        If 支配国フィルターチェック = OFF Then

            支配国フィルターチェック = 1

            支配国名ComboBox.DropDownStyle = ComboBoxStyle.DropDown
            根拠地整備画面文字クリア()
            根拠地整備バックカラー変更白()


            支配国名ComboBox.ResetText()
            根拠地ComboBox.ResetText()
            根拠地ComboBox.Items.Clear()

        Else

            支配国フィルターチェック = OFF

            支配国名ComboBox.DropDownStyle = ComboBoxStyle.Simple
            支配国名ComboBox.ResetText()
            根拠地ComboBox.ResetText()
            根拠地ComboBox.Items.Clear()
            根拠地整備画面文字クリア()
            根拠地整備バックカラー変更白()
            根拠地データセット()
        End If

    End Sub

    '****************************************************************
    '* 国家名選択Change処理
    '****************************************************************
    Private Sub 支配国名ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 支配国名ComboBox.SelectedIndexChanged

        根拠地メッセージTextBox.Text = ""

        ' A nation change rebuilds the base list only in filter mode. ResetText and Items.Clear
        ' elsewhere can raise this event with index -1, which is ignored here.
        If 支配国名ComboBox.SelectedIndex <> -1 AndAlso 支配国フィルターチェック = 1 Then

            根拠地整備画面文字クリア()
            根拠地整備バックカラー変更白()
            根拠地データセット()

        End If

    End Sub

    '****************************************************************
    '* 根拠地選択Change処理
    '****************************************************************
    Private Sub 根拠地ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 根拠地ComboBox.SelectedIndexChanged

        ' SelectedIndex -1 occurs when the list is cleared or reset; nothing is loaded then.
        If 根拠地ComboBox.SelectedIndex <> -1 Then

            '根拠地メッセージ消去
            根拠地メッセージTextBox.Text = ""

            根拠地セレクト_インデックス = 根拠地ComboBox.SelectedIndex

            根拠地整備インデックスTextBox.Text = 根拠地セレクト_インデックス
            根拠地インデックス = 根拠地バッファ(0, 根拠地セレクト_インデックス)
            根拠地整備アドレスTextBox.Text = Hex(根拠地インデックス)

            ' Owner first, then all fields, because the display routines all read 根拠地インデックス set
            ' just above.
            Call 支配国表示()
            Call 画面再表示()

            ' Runs 索敵ライン数 again for the selected record after the redraw.
            Call 索敵ライン数(根拠地インデックス, 0)
        End If
    End Sub

    '****************************************************************
    '* 入力拒否処理
    '****************************************************************
    Private Sub 受付拒否()

        '根拠地選択を無効にする
        根拠地ComboBox.Enabled = False
        支配国識別フィルターCheckBox.Enabled = False
        支配国名ComboBox.Enabled = False


        根拠地整備表示数値変更フラッグ = 1

    End Sub

#End Region

#Region "根拠地パラメーター取得用Class"

    ''' <summary>
    ''' Airfield value: a two-byte number at offset 4 of the record, shown and kept in 飛行場入力値.
    ''' </summary>
    Private Sub 飛行場表示()

        '飛行場
        飛行場TextBox.Text = 数値２バイトリード(根拠地インデックス + 4)
        飛行場入力値 = 数値２バイトリード(根拠地インデックス + 4)

    End Sub

    ''' <summary>
    ''' Flat-land value: a two-byte number at offset 2.
    ''' </summary>
    Private Sub 平地表示()

        '平地
        平地TextBox.Text = 数値２バイトリード(根拠地インデックス + 2)
        平地入力値 = 数値２バイトリード(根拠地インデックス + 2)

    End Sub

    ''' <summary>
    ''' Anchorage value: a two-byte number at offset 32, with two special cases.
    ''' </summary>
    Private Sub 泊地表示()

        '泊地

        Dim unit As Integer
        Dim dat As Integer

        unit = 数値２バイトリード(根拠地インデックス + 32)

        ' Buffer row 1 of the selected base takes priority over the stored value.
        dat = 根拠地バッファ(1, 根拠地セレクト_インデックス)

        ' Row 1 equal to 1 shows "なし" and stores 0. Otherwise 65535, the largest two-byte value,
        ' shows "無限". Any other number is shown as read.
        If dat = 1 Then

            泊地TextBox.Text = "なし"
            泊地表示値ストリング = "なし"
            泊地入力値 = 0

        ElseIf unit = 65535 Then

            泊地TextBox.Text = "無限"
            泊地表示値ストリング = "無限"
            泊地入力値 = 65535

        Else
            泊地TextBox.Text = unit
            泊地表示値ストリング = 泊地TextBox.Text
            泊地入力値 = unit
        End If

    End Sub

    ''' <summary>
    ''' Defence value: a single byte at offset 42.
    ''' </summary>
    Private Sub 防御施設表示()

        '防御施設

        Dim unit As Byte
        unit = 太平洋の嵐３SaveData(根拠地インデックス + 42)
        防御施設TextBox.Text = unit
        防御施設入力値 = unit

    End Sub


    ''' <summary>
    ''' Factory type: the byte at offset 6 is mapped to a name, and the code, name and text are kept
    ''' together.
    ''' </summary>
    Private Sub 工場種類表示()

        '工場種類

        Dim unit As Byte
        unit = 太平洋の嵐３SaveData(根拠地インデックス + 6)
        ' Codes 0 to 8 are named. Any other byte leaves the previous text and values in place.
        Select Case unit

            Case 0

                工場種類TextBox.Text = "なし"
                工場種類入力値 = 0
                工場種類入力値ストリング = "なし"
            Case 1

                工場種類TextBox.Text = "精錬所"
                工場種類入力値 = 1
                工場種類入力値ストリング = "精錬所"
            Case 2

                工場種類TextBox.Text = "製鉄所"
                工場種類入力値 = 2
                工場種類入力値ストリング = "製鉄所"
            Case 3

                工場種類TextBox.Text = "精油所"
                工場種類入力値 = 3
                工場種類入力値ストリング = "精油所"
            Case 4

                工場種類TextBox.Text = "人造石油"
                工場種類入力値 = 4
                工場種類入力値ストリング = "人造石油"
            Case 5

                工場種類TextBox.Text = "航空機工場"
                工場種類入力値 = 5
                工場種類入力値ストリング = "航空機工場"
            Case 6

                工場種類TextBox.Text = "弾薬工場"
                工場種類入力値 = 6
                工場種類入力値ストリング = "弾薬工場"
            Case 7

                工場種類TextBox.Text = "造船所"
                工場種類入力値 = 7
                工場種類入力値ストリング = "造船所"
            Case 8

                工場種類TextBox.Text = "運河"
                工場種類入力値 = 8
                工場種類入力値ストリング = "運河"
            End Select

    End Sub

    ''' <summary>
    ''' The factory figures are only meaningful when a factory exists, so this must run after 工場種類表示
    ''' has set the type text.
    ''' </summary>
    Private Sub 工場能力表示()

        '工場最大能力/工場現在能力
        If 工場種類TextBox.Text <> "なし" Then

            工場最大能力TextBox.BackColor = Color.White
            工場現在能力TextBox.BackColor = Color.White

            工場最大能力TextBox.Enabled = True
            工場現在能力TextBox.Enabled = True

            '工場最大能力
            工場最大能力TextBox.Text = 数値２バイトリード(根拠地インデックス + 480)
            工場最大能力入力値 = 数値２バイトリード(根拠地インデックス + 480)

            '工場現在能力
            工場現在能力TextBox.Text = 数値２バイトリード(根拠地インデックス + 36)
            工場現在能力入力値 = 数値２バイトリード(根拠地インデックス + 36)
        Else

            工場最大能力TextBox.Text = ""

            工場現在能力TextBox.Text = ""

            '工場最大能力
            工場最大能力入力値 = OFF

            '工場現在能力
            工場現在能力入力値 = OFF

            工場最大能力TextBox.BackColor = フォームバックカラー
            工場現在能力TextBox.BackColor = フォームバックカラー

            工場最大能力TextBox.Enabled = False
            工場現在能力TextBox.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Resource type: the byte at offset 7; codes 0 to 4 are named and 13 means none.
    ''' </summary>
    Private Sub 資源種類表示()

        '資源種類

        Dim unit As Byte
        unit = 太平洋の嵐３SaveData(根拠地インデックス + 7)
        ' Any code without a Case leaves the earlier text. Only the exact text "なし" disables the
        ' production field.
        Select Case unit
            Case 0

                資源種類TextBox.Text = "原油"
                資源種類入力値 = 0
                資源種類入力値ストリング = "原油"
            Case 1

                資源種類TextBox.Text = "鉄鉱石"
                資源種類入力値 = 1
                資源種類入力値ストリング = "鉄鉱石"
            Case 2

                資源種類TextBox.Text = "石炭"
                資源種類入力値 = 2
                資源種類入力値ストリング = "石炭"
            Case 3

                資源種類TextBox.Text = "ボーキサイト"
                資源種類入力値 = 3
                資源種類入力値ストリング = "ボーキサイト"
            Case 4

                資源種類TextBox.Text = "食料"
                資源種類入力値 = 4
                資源種類入力値ストリング = "食料"
            Case 13

                資源種類TextBox.Text = "なし"
                資源種類入力値 = 13
                資源種類入力値ストリング = "なし"
        End Select

    End Sub

    ''' <summary>
    ''' Production is a four-byte value at offset 38, read only when a resource type other than "なし"
    ''' is shown.
    ''' </summary>
    Private Sub 資源生産表示()

        '資源生産

        Dim unit As UInteger
        If 資源種類TextBox.Text <> "なし" Then

            資源生産TextBox.BackColor = Color.White
            資源生産TextBox.Enabled = True

            unit = 数値４バイトリード(根拠地インデックス + 38)
            ' Values above 999999 show "入力エラー" but the raw number is still kept. For example,
            ' 1000000 displays the error while 資源生産入力値 holds 1000000.
            If unit > 999999 Then
                資源生産TextBox.Text = "入力エラー"
                資源生産入力値 = unit
            Else
                資源生産TextBox.Text = unit
                資源生産入力値 = unit
            End If
        Else

            資源生産TextBox.Text = ""

            資源生産入力値 = 0

            資源生産TextBox.BackColor = フォームバックカラー
            資源生産TextBox.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Combat units: a single byte at offset 43.
    ''' </summary>
    Private Sub 戦闘部隊表示()

        '戦闘部隊

        Dim unit As Byte
        unit = 太平洋の嵐３SaveData(根拠地インデックス + 43)
        戦闘部隊TextBox.Text = unit
        戦闘部隊入力値 = unit

    End Sub

    ''' <summary>
    ''' Construction units: a single byte at offset 44.
    ''' </summary>
    Private Sub 設営部隊表示()

        '設営部隊

        Dim unit As Byte
        unit = 太平洋の嵐３SaveData(根拠地インデックス + 44)
        設営部隊TextBox.Text = unit
        設営部隊入力値 = unit

    End Sub

    ''' <summary>
    ''' Maintenance units: a single byte at offset 45.
    ''' </summary>
    Private Sub 整備部隊表示()

        '整備部隊

        Dim unit As Byte
        unit = 太平洋の嵐３SaveData(根拠地インデックス + 45)
        整備部隊TextBox.Text = unit
        整備部隊入力値 = unit

    End Sub

    ''' <summary>
    ''' Writes a value into the TabPage1 control named x, or "入力エラー" when the value exceeds max. The
    ''' control must exist under that exact name.
    ''' </summary>
    Private Sub タブ１表示(ByVal x As String, ByVal i As UInteger, ByVal max As Integer)

        Page1ControlName = x
        ' The comparison mixes UInteger and Integer. With max = 999999, the value 999999 is shown
        ' and 1000000 is not.
        If i > max Then

            TabPage1.Controls(Page1ControlName).Text = "入力エラー"
        Else

            TabPage1.Controls(Page1ControlName).Text = i
        End If

    End Sub

    ''' <summary>
    ''' Food: a four-byte value at offset 310 with a display limit of 999999. The raw value is
    ''' stored even when the error text is shown.
    ''' </summary>
    Private Sub 食料表示()


        Dim unit As UInteger
        Dim max As Integer

        max = 999999

        '食料
        unit = 数値４バイトリード(根拠地インデックス + 310)
        Call タブ１表示("食料TextBox", unit, max)
        食料入力値 = unit

    End Sub

    ''' <summary>
    ''' Crude oil: a four-byte value at offset 294, checked against the same 999999 limit through
    ''' タブ１表示.
    ''' </summary>
    Private Sub 原油表示()

        '原油

        Dim unit As UInteger
        Dim max As Integer
        max = 999999
        unit = 数値４バイトリード(根拠地インデックス + 294)
        Call タブ１表示("原油TextBox", unit, max)
        原油入力値 = unit

    End Sub


#End Region

End Class
