' Holds the editor form's shared state as public fields: zero-initialised flags, byte and numeric
' input holders, fixed-size string and integer tables, and hex-valued starting indexes and
' addresses. Several tables share dimensions so that one index can address them in parallel, such
' as the 132- and 34-entry base tables and the 16-entry maintenance lines. The constructor only
' builds the designer controls, and Dispose releases the designer's component container before the
' base form.
Partial Public Class 太平洋の嵐３エディターver002
    Inherits Form

    Public 目的ファイルオープン As Integer = 0 ' シナリオ名が確認できたファイルを開いていれば１

    Public ファーストファイルオープン As Integer = 0 ' 一度ファイルを開いたら１

    ''' <summary>
    ''' The (14 - 1) form sets the upper bound to 13, so the array has 14 elements indexed 0 to 13.
    ''' Every array below follows the same pattern.
    ''' </summary>
    Public シナリオ(14 - 1) As String

    Public バイト１ As Byte = 0

    Public バイト２ As Byte = 0

    Public バイト３ As Byte = 0

    Public バイト４ As Byte = 0

    Public 根拠地整備表示数値変更フラッグ As Integer = 0

    Public 天候選択表示数値変更フラッグ As Integer = 0

    Public 科学技術開発表示数値変更フラッグ As Integer = 0

    Public 航空機性能変更表示数値変更フラッグ As Integer = 0

    Public 根拠地航空機整備表示数値変更フラッグ As Integer = 0

    ''' <summary>
    ''' Equals the value that every flag field below starts with, so it can be compared against
    ''' them.
    ''' </summary>
    Public Const OFF As Integer = 0

    Public 太平洋マップ As Integer = 0

    Public 支配国名(5 - 1) As String

    Public 根拠地名太平洋マップ(132 - 1) As String

    Public 根拠地名西海岸マップ(34 - 1) As String

    ''' <summary>
    ''' The second dimension matches the 132 names in 根拠地名太平洋マップ, so one base index reaches both
    ''' arrays. 根拠地バッファ has the same 4 x 132 shape.
    ''' </summary>
    Public 根拠地名太平洋マップインデックス(4 - 1, 132 - 1) As Integer

    ''' <summary>
    ''' The second dimension matches the 34 names in 根拠地名西海岸マップ.
    ''' </summary>
    Public 根拠地名西海岸マップインデックス(4 - 1, 34 - 1) As Integer

    Public 連合国5カ国根拠地マップインデックス(4 - 1, 5 - 1) As Integer

    Public 支配国フィルターチェック As Integer = 0

    Public 根拠地バッファ(4 - 1, 132 - 1) As Integer ' 根拠地バッファ(支配国, 根拠地総数)

    Public 入力数字 As Integer = 0

    Public FormNumber As Integer = 0

    Public 入力文字 As String = ""

    Public ナシカラあり As Integer = 0

    Public オリジナルファイルサイズ As Integer = 989625

    Public ファイルサイズの差フラッグ As Integer = 0

    Public このデータは扱えないフラッグ As Integer = 0

    Public データ増加変動第1エリア As Integer = 0

    Public データ増加変動第2エリア As Integer = 0

    Public データ増加変動第3エリア As Integer = 0

    Public データ増加変動第4エリア As Integer = 0

    Public 航空機データ起点インデックス As Integer = &H2F ' 0x2F」が、線形配置の場合の起点インデックス。

    Public 航空機名(81 - 1) As String

    Public 航空機名インデックス(3 - 1, 81 - 1) As UInteger

    Public 航空機名インデックスバッファ(3 - 1, 81 - 1) As UInteger

    Public 根拠地起点インデックス As Integer = &H6AAE ' &H6AAE = 27310」が、線形配置の起点インデックス。

    ''' <summary>
    ''' Copied once from 根拠地起点インデックス when the form is created. Field initializers run in declaration
    ''' order, so it starts at &amp;H6AAE = 27310. A later change to the start field does not carry
    ''' over here.
    ''' </summary>
    Public 根拠地インデックス As UInteger = 根拠地起点インデックス

    Public 根拠地データブロック As Integer = &H1E2 ' 482ブロック = 0x1E2 ブロック

    Public 連合国5カ国根拠地起点インデックス As Integer = &H16336 ' = 90934

    ''' <summary>
    ''' Declared without an As clause, so at class level the field is typed Object and holds a boxed
    ''' Integer. Arithmetic on it is late-bound. The other address fields without As behave the same
    ''' way.
    ''' </summary>
    Public 日本軍艦艇データオリジナルアドレス = &H268E4 'Int32 = 157924

    Public 日本軍同型艦データオリジナルアドレス = &H6DEA8 'Int32 = 450216

    Public 連合軍艦艇データオリジナルアドレス = &H6DFD3 'Int32 = 450515

    Public 日本軍艦隊データオリジナルアドレス = &HDB070 'Int32 = 897136

    Public 連合軍艦隊データオリジナルアドレス = &HDD104 'Int32 = 905476

    ''' <summary>
    ''' The second dimension matches the 15 entries of 日本軍艦隊名, giving each fleet two integer slots.
    ''' </summary>
    Public 日本軍艦隊インデックスアドレス(2 - 1, 15 - 1) As Integer

    Public 日本軍艦隊名(15 - 1) As String

    ''' <summary>
    ''' &amp;H100 = 256.
    ''' </summary>
    Public 艦隊データブロック As Integer = &H100

    Public 日本軍潜水艦隊データオリジナルアドレス = &HDF198 'Int32 = 913816

    Public 連合軍潜水艦隊データオリジナルアドレス = &HDF684 'Int32 = 915076

    Public 造船所データオリジナルアドレス = &HDFB70 'Int32 = 916336

    Public 航空機生産ラインデータオリジナルアドレス = &HE0A42 'Int32 = 920130

    Public 日本軍航空命令データオリジナルアドレス = &HE28FC 'Int32 = 927996

    Public 日本軍航空命令データブロック As Integer = &H59 'Integer = 89

    Public 飛行場入力値 As System.UInt32 = 0

    Public 平地入力値 As System.UInt32 = 0

    Public 泊地入力値 As System.UInt32 = 0

    Public 泊地表示値ストリング As String = ""

    Public 防御施設入力値 As System.UInt32 = 0

    Public 工場種類入力値 As System.UInt32 = 0

    Public 工場種類入力値ストリング As String = ""

    Public 工場最大能力入力値 As System.UInt32 = 0

    Public 工場現在能力入力値 As System.UInt32 = 0

    Public 資源種類入力値 As System.UInt32 = 0

    Public 資源種類入力値ストリング As String = ""

    Public 資源生産入力値 As System.UInt32 = 0

    Public 戦闘部隊入力値 As System.UInt32 = 0

    Public 設営部隊入力値 As System.UInt32 = 0

    Public 整備部隊入力値 As System.UInt32 = 0

    Public 食料入力値 As System.UInt32 = 0

    Public 原油入力値 As System.UInt32 = 0

    Public 鉄鉱石入力値 As System.UInt32 = 0

    Public ボーキサイト入力値 As System.UInt32 = 0

    Public 石炭入力値 As System.UInt32 = 0

    Public 弾薬入力値 As System.UInt32 = 0

    Public 重油入力値 As System.UInt32 = 0

    Public ガソリン入力値 As System.UInt32 = 0

    Public 鉄入力値 As System.UInt32 = 0

    Public アルミ入力値 As System.UInt32 = 0

    Public 戦闘機練度４入力値 As System.UInt32 = 0

    Public 戦闘機練度３入力値 As System.UInt32 = 0

    Public 戦闘機練度２入力値 As System.UInt32 = 0

    Public 戦闘機練度１入力値 As System.UInt32 = 0

    Public 爆撃機練度４入力値 As System.UInt32 = 0

    Public 爆撃機練度３入力値 As System.UInt32 = 0

    Public 爆撃機練度２入力値 As System.UInt32 = 0

    Public 爆撃機練度１入力値 As System.UInt32 = 0

    Public 根拠地索敵ライン(12 - 1) As Integer

    ''' <summary>
    ''' The weather codes rise in steps of 8, from 0 to 64, giving nine values. This matches the
    ''' nine rows of 天候レベル and the nine entries of 天候Ｘ座標格納庫. For example, 天候霧 = 32 = 4 × 8 is the
    ''' fifth code.
    ''' </summary>
    Public 天候晴天 As Integer = 0

    Public 天候雨 As Integer = 8

    Public 天候豪雨 As Integer = 16

    Public 天候スコール As Integer = 24

    Public 天候霧 As Integer = 32

    Public 天候雪 As Integer = 40

    Public 天候吹雪 As Integer = 48

    Public 天候台風 As Integer = 56

    Public 天候しけ As Integer = 64

    Public 天候データオリジナルアドレス = &HE8690

    ''' <summary>
    ''' &amp;HE8620 is &amp;H40 = 64 below 天候表示スイッチオリジナルアドレス, which in turn is &amp;H30 = 48 below
    ''' 天候データオリジナルアドレス.
    ''' </summary>
    Public 天候作動スイッチオリジナルアドレス = &HE8620

    Public 天候表示スイッチオリジナルアドレス = &HE8660

    Public 天候レベル(9 - 1, 5 - 1) As Integer

    Public 天候文字変更フラッグ格納庫(40 - 1) As Integer

    Public 天候Ｘ座標格納庫(9 - 1) As Integer

    Public 天候表示スイッチ As Integer = 0

    Public 天候作動スイッチ As Integer = 0

    Public 科学技術データオリジナルアドレス As Integer = &HDFE8E

    Public 科学技術開発ポイントオリジナルアドレス As Integer = &HDFEAA

    Public 科学技術開発残りポイントオリジナルアドレス As Integer = &HE863C

    ''' <summary>
    ''' Has the same 7 x 2 shape as 科学技術開発データ入力値, so an entry and its input value share indexes. The
    ''' 7-element arrays below line up with the first dimension.
    ''' </summary>
    Public 科学技術開発データ(7 - 1, 2 - 1) As Integer ' 科学技術開発されたデータを格納する。

    Public 科学技術開発データ入力値(7 - 1, 2 - 1) As Integer ' 科学技術開発入力先として値を格納する。

    Public 科学技術開発ポイント(7 - 1) As Byte

    Public 科学技術開発ポイントバックカラー変更フラッグ(7 - 1) As Integer

    Public 軍(2 - 1) As String

    ''' <summary>
    ''' Has the same 3 x 14 shape as 機種コード, so a name and its code share indexes.
    ''' </summary>
    Public 機種(3 - 1, 14 - 1) As String

    Public 機種コード(3 - 1, 14 - 1) As Integer

    ''' <summary>
    ''' -1 lies outside every 0-based index, so it marks "nothing selected" until a choice is
    ''' stored. The same holds for 機種選択.
    ''' </summary>
    Public 軍選択 As Integer = -1

    Public 機種選択 As Integer = -1

    Public 航空機性能変更軍フィルターチェック As Integer = 0

    Public 航空機性能変更機種フィルターチェック As Integer = 0

    Public 航空機性能変更機種入力値 As Integer = 0

    Public 航空機性能変更軍入力値 As Integer = 0

    Public 航空機性能変更速度入力値 As Integer = 0

    Public 航空機性能変更鉄入力値 As Integer = 0

    Public 航空機性能変更アルミ入力値 As Integer = 0

    Public 航空機性能変更生産入力値 As Integer = 0

    Public 航空機性能変更整備入力値 As Integer = 0

    Public 航空機性能変更攻爆入力値 As Integer = 0

    Public 航空機性能変更攻戦入力値 As Integer = 0

    Public 航空機性能変更防爆入力値 As Integer = 0

    Public 航空機性能変更防戦入力値 As Integer = 0

    Public 移動爆弾入力値 As Integer = 0

    Public 移動弾数入力値 As Integer = 0

    Public 移動命中入力値 As Integer = 0

    Public 移動航続距離入力値 As Integer = 0

    Public 移動ガソリン入力値 As Integer = 0

    Public 移動高々度性能入力値 As Integer = 0

    Public 偵察爆弾入力値 As Integer = 0

    Public 偵察弾数入力値 As Integer = 0

    Public 偵察命中入力値 As Integer = 0

    Public 偵察航続距離入力値 As Integer = 0

    Public 偵察ガソリン入力値 As Integer = 0

    Public 偵察高々度性能入力値 As Integer = 0

    Public 装備１爆弾入力値 As Integer = 0

    Public 装備１弾数入力値 As Integer = 0

    Public 装備１命中入力値 As Integer = 0

    Public 装備１航続距離入力値 As Integer = 0

    Public 装備１ガソリン入力値 As Integer = 0

    Public 装備１高々度性能入力値 As Integer = 0

    Public 装備２爆弾入力値 As Integer = 0

    Public 装備２弾数入力値 As Integer = 0

    Public 装備２命中入力値 As Integer = 0

    Public 装備２航続距離入力値 As Integer = 0

    Public 装備２ガソリン入力値 As Integer = 0

    Public 装備２高々度性能入力値 As Integer = 0

    Public 哨戒爆弾入力値 As Integer = 0

    Public 哨戒弾数入力値 As Integer = 0

    Public 哨戒命中入力値 As Integer = 0

    Public 哨戒航続距離入力値 As Integer = 0

    Public 哨戒ガソリン入力値 As Integer = 0

    Public 哨戒高々度性能入力値 As Integer = 0

    Public 航空機性能変更必要完成度入力値 As Integer = 0

    Public 整備ライン表示数値変更フラッグ As Integer = 0

    Public 航空機整備ラインモードフラッグ As Integer = 0

    Public 航空機整備軍フィルターチェック As Integer = 0

    Public 航空機整備機種フィルターチェック As Integer = 0

    Public 航空機整備軍(2 - 1) As String

    Public 選択TextBoxラインカラーbox(4 - 1, 16 - 1) As Integer

    Public 選択フェイズBoxラインカラーbox(6 - 1) As Integer

    Public カーソルの位置_ｘ As Integer = 0 ' カーソルが航空機整備のTextBoxから移動するときに、Ｘの座標を更新する。

    Public カーソルの位置_ｙ As Integer = 0 ' カーソルが航空機整備のTextBoxから移動するときに、Ｙの座標を更新する。

    Public 選択航空機ライン入力フラッグ As Integer = 0

    Public 選択フェイズライン入力フラッグ As Integer = 0

    ''' <summary>
    ''' The 16 columns line up with 整備ライン航空機名, 要整備機数 and the second dimension of 航空機整備バッファライン.
    ''' </summary>
    Public 航空機整備ライン(8 - 1, 16 - 1) As Integer

    ''' 
    ''' 整備ラインの移動を可能にするためのバッファ。
    ''' 
    Public 航空機整備バッファライン(11 - 1, 16 - 1) As Integer

    Public 整備ライン航空機名(16 - 1) As String

    Public 要整備機数(16 - 1) As Integer

    Public 仮保存航空機ラインカラー As Integer = 0

    Public 仮保存稼動機数ラインカラー As Integer = 0

    Public 仮保存要整備機数ラインカラー As Integer = 0

    Public 仮保存稼動機数 As Integer = 0

    Public 仮保存要整備機数 As Integer = 0

    Public 仮保存航空機ＩＤ As Integer = 0

    Public 航空機整備ライン航空機数ＭＡＸ入力数 As Integer = &H3E8 ' 1000

    ''' <summary>
    ''' Has 11 elements, one per row of 航空機整備バッファライン, so it can hold a single column of that buffer.
    ''' </summary>
    Public 仮保存整備ライン(11 - 1) As Integer

    ''' <summary>
    ''' The field initializers above have already run when InitializeComponent creates the designer
    ''' controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call. The designer container is released
        ' in that case, and only if it was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed last, after its components are released.
        MyBase.Dispose(disposing)
    End Sub
End Class
