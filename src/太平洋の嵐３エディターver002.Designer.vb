Partial Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.天候選択74_Label = New System.Windows.Forms.Label
        Me.天候選択64_Label = New System.Windows.Forms.Label
        Me.天候選択54_Label = New System.Windows.Forms.Label
        Me.天候選択44_Label = New System.Windows.Forms.Label
        Me.天候選択34_Label = New System.Windows.Forms.Label
        Me.天候選択24_Label = New System.Windows.Forms.Label
        Me.天候選択14_Label = New System.Windows.Forms.Label
        Me.天候選択04_Label = New System.Windows.Forms.Label
        Me.天候選択73_Label = New System.Windows.Forms.Label
        Me.天候選択63_Label = New System.Windows.Forms.Label
        Me.天候選択53_Label = New System.Windows.Forms.Label
        Me.天候選択43_Label = New System.Windows.Forms.Label
        Me.天候選択33_Label = New System.Windows.Forms.Label
        Me.天候選択23_Label = New System.Windows.Forms.Label
        Me.天候選択13_Label = New System.Windows.Forms.Label
        Me.天候選択03_Label = New System.Windows.Forms.Label
        Me.天候選択72_Label = New System.Windows.Forms.Label
        Me.天候選択62_Label = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.天候選択52_Label = New System.Windows.Forms.Label
        Me.天候選択42_Label = New System.Windows.Forms.Label
        Me.天候選択32_Label = New System.Windows.Forms.Label
        Me.天候選択22_Label = New System.Windows.Forms.Label
        Me.天候選択12_Label = New System.Windows.Forms.Label
        Me.天候選択02_Label = New System.Windows.Forms.Label
        Me.天候選択71_Label = New System.Windows.Forms.Label
        Me.天候選択61_Label = New System.Windows.Forms.Label
        Me.天候選択51_Label = New System.Windows.Forms.Label
        Me.天候選択41_Label = New System.Windows.Forms.Label
        Me.天候選択31_Label = New System.Windows.Forms.Label
        Me.天候選択21_Label = New System.Windows.Forms.Label
        Me.天候選択11_Label = New System.Windows.Forms.Label
        Me.天候選択01_Label = New System.Windows.Forms.Label
        Me.天候選択70_Label = New System.Windows.Forms.Label
        Me.天候選択60_Label = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.天候選択50_Label = New System.Windows.Forms.Label
        Me.天候選択40_Label = New System.Windows.Forms.Label
        Me.天候選択30_Label = New System.Windows.Forms.Label
        Me.天候選択20_Label = New System.Windows.Forms.Label
        Me.天候選択10_Label = New System.Windows.Forms.Label
        Me.天候選択00_Label = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.天候表示スイッチCheckBox = New System.Windows.Forms.CheckBox
        Me.天候作動スイッチCheckBox = New System.Windows.Forms.CheckBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.天候選択アドレスTextBox = New System.Windows.Forms.TextBox
        Me.天候選択キャンセルButton = New System.Windows.Forms.Button
        Me.天候選択ＯＫButton = New System.Windows.Forms.Button
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.根拠地索敵ラインLabel10 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel9 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel8 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel7 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel6 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel11 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel0 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel1 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel2 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel3 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel4 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel5 = New System.Windows.Forms.Label
        Me.根拠地索敵ラインLabel = New System.Windows.Forms.Label
        Me.根拠地索敵ラインPictureBox = New System.Windows.Forms.PictureBox
        Me.根拠地メッセージTextBox = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.爆撃機練度３TextBox = New System.Windows.Forms.TextBox
        Me.爆撃機練度４TextBox = New System.Windows.Forms.TextBox
        Me.爆撃機練度１ = New System.Windows.Forms.Label
        Me.爆撃機練度２ = New System.Windows.Forms.Label
        Me.爆撃機練度３ = New System.Windows.Forms.Label
        Me.爆撃機練度４ = New System.Windows.Forms.Label
        Me.爆撃機搭乗員 = New System.Windows.Forms.Label
        Me.戦闘機練度１TextBox = New System.Windows.Forms.TextBox
        Me.戦闘機練度２TextBox = New System.Windows.Forms.TextBox
        Me.戦闘機練度３TextBox = New System.Windows.Forms.TextBox
        Me.戦闘機練度４TextBox = New System.Windows.Forms.TextBox
        Me.戦闘機練度１ = New System.Windows.Forms.Label
        Me.戦闘機練度２ = New System.Windows.Forms.Label
        Me.戦闘機練度３ = New System.Windows.Forms.Label
        Me.戦闘機練度４ = New System.Windows.Forms.Label
        Me.整備部隊TextBox = New System.Windows.Forms.TextBox
        Me.設営部隊TextBox = New System.Windows.Forms.TextBox
        Me.戦闘部隊TextBox = New System.Windows.Forms.TextBox
        Me.戦闘機搭乗員 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ディレクトリTextBox = New System.Windows.Forms.TextBox
        Me.ファイル名TextBox = New System.Windows.Forms.TextBox
        Me.根拠地整備インデックスTextBox = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.決定Button = New System.Windows.Forms.Button
        Me.キャンセルButton = New System.Windows.Forms.Button
        Me.爆撃機練度１TextBox = New System.Windows.Forms.TextBox
        Me.爆撃機練度２TextBox = New System.Windows.Forms.TextBox
        Me.整備部隊 = New System.Windows.Forms.Label
        Me.設営部隊 = New System.Windows.Forms.Label
        Me.戦闘部隊 = New System.Windows.Forms.Label
        Me.陸上部隊 = New System.Windows.Forms.Label
        Me.アルミTextBox = New System.Windows.Forms.TextBox
        Me.鉄TextBox = New System.Windows.Forms.TextBox
        Me.ガソリンTextBox = New System.Windows.Forms.TextBox
        Me.重油TextBox = New System.Windows.Forms.TextBox
        Me.弾薬TextBox = New System.Windows.Forms.TextBox
        Me.石炭TextBox = New System.Windows.Forms.TextBox
        Me.ボーキサイトTextBox = New System.Windows.Forms.TextBox
        Me.鉄鉱石TextBox = New System.Windows.Forms.TextBox
        Me.原油TextBox = New System.Windows.Forms.TextBox
        Me.食料TextBox = New System.Windows.Forms.TextBox
        Me.アルミ = New System.Windows.Forms.Label
        Me.鉄 = New System.Windows.Forms.Label
        Me.ガソリン = New System.Windows.Forms.Label
        Me.重油 = New System.Windows.Forms.Label
        Me.弾薬 = New System.Windows.Forms.Label
        Me.石炭 = New System.Windows.Forms.Label
        Me.ボーキサイト = New System.Windows.Forms.Label
        Me.鉄鉱石 = New System.Windows.Forms.Label
        Me.原油 = New System.Windows.Forms.Label
        Me.食料 = New System.Windows.Forms.Label
        Me.資材 = New System.Windows.Forms.Label
        Me.資源生産TextBox = New System.Windows.Forms.TextBox
        Me.資源種類TextBox = New System.Windows.Forms.TextBox
        Me.工場現在能力TextBox = New System.Windows.Forms.TextBox
        Me.工場最大能力TextBox = New System.Windows.Forms.TextBox
        Me.工場種類TextBox = New System.Windows.Forms.TextBox
        Me.資源生産 = New System.Windows.Forms.Label
        Me.資源種類 = New System.Windows.Forms.Label
        Me.対空火力 = New System.Windows.Forms.Label
        Me.工場能力 = New System.Windows.Forms.Label
        Me.工場種類 = New System.Windows.Forms.Label
        Me.生産加工 = New System.Windows.Forms.Label
        Me.防御施設TextBox = New System.Windows.Forms.TextBox
        Me.泊地TextBox = New System.Windows.Forms.TextBox
        Me.平地TextBox = New System.Windows.Forms.TextBox
        Me.飛行場TextBox = New System.Windows.Forms.TextBox
        Me.防御施設 = New System.Windows.Forms.Label
        Me.泊地 = New System.Windows.Forms.Label
        Me.平地 = New System.Windows.Forms.Label
        Me.飛行場 = New System.Windows.Forms.Label
        Me.支配国識別フィルターCheckBox = New System.Windows.Forms.CheckBox
        Me.支配国名ComboBox = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.根拠地整備アドレスTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.根拠地整備データバイト数TextBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.根拠地ComboBox = New System.Windows.Forms.ComboBox
        Me.根拠地 = New System.Windows.Forms.Label
        Me.シナリオ名Box = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.日本磁気魚雷TextBox = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.科学技術開発メッセージTextBox = New System.Windows.Forms.TextBox
        Me.核兵器技術ポイントTextBox = New System.Windows.Forms.TextBox
        Me.ソナー技術ポイントTextBox = New System.Windows.Forms.TextBox
        Me.シュノーケル技術ポイントTextBox = New System.Windows.Forms.TextBox
        Me.液化石炭技術ポイントTextBox = New System.Windows.Forms.TextBox
        Me.レーダー技術ポイントTextBox = New System.Windows.Forms.TextBox
        Me.ＶＴヒューズ技術ポイントTextBox = New System.Windows.Forms.TextBox
        Me.磁気魚雷技術ポイントTextBox = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.設定値TextBox = New System.Windows.Forms.TextBox
        Me.残りポイントTextBox = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.科学技術開発キャンセルButton = New System.Windows.Forms.Button
        Me.科学技術開発決定Button = New System.Windows.Forms.Button
        Me.技術差核兵器TextBox = New System.Windows.Forms.TextBox
        Me.技術差ソナーTextBox = New System.Windows.Forms.TextBox
        Me.技術差シュノーケルTextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更鉄TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更速度TextBox = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.航空機性能変更機種フィルターCheckBox = New System.Windows.Forms.CheckBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.技術差液化石炭TextBox = New System.Windows.Forms.TextBox
        Me.技術差レーダーTextBox = New System.Windows.Forms.TextBox
        Me.技術差ＶＴヒューズTextBox = New System.Windows.Forms.TextBox
        Me.技術差磁気魚雷TextBox = New System.Windows.Forms.TextBox
        Me.アメリカ核兵器TextBox = New System.Windows.Forms.TextBox
        Me.アメリカソナーTextBox = New System.Windows.Forms.TextBox
        Me.アメリカシュノーケルTextBox = New System.Windows.Forms.TextBox
        Me.アメリカ液化石炭TextBox = New System.Windows.Forms.TextBox
        Me.アメリカレーダーTextBox = New System.Windows.Forms.TextBox
        Me.アメリカＶＴヒューズTextBox = New System.Windows.Forms.TextBox
        Me.アメリカ磁気魚雷TextBox = New System.Windows.Forms.TextBox
        Me.日本核兵器TextBox = New System.Windows.Forms.TextBox
        Me.日本ソナーTextBox = New System.Windows.Forms.TextBox
        Me.日本シュノーケルTextBox = New System.Windows.Forms.TextBox
        Me.日本液化石炭TextBox = New System.Windows.Forms.TextBox
        Me.日本レーダーTextBox = New System.Windows.Forms.TextBox
        Me.日本ＶＴヒューズTextBox = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label71 = New System.Windows.Forms.Label
        Me.科学技術設定値アドレスTextBox = New System.Windows.Forms.TextBox
        Me.科学技術米国アドレスTextBox = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.科学技術日本アドレスTextBox = New System.Windows.Forms.TextBox
        Me.科学技術ポイントアドレスTextBox = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.航空機性能変更軍フィルターCheckBox = New System.Windows.Forms.CheckBox
        Me.航空機性能変更軍ComboBox = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.航空機性能変更航空機名称ComboBox = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.航空機性能変更メッセージTextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更機種ComboBox = New System.Windows.Forms.ComboBox
        Me.航空機性能変更キャンセルButton = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.航空機性能変更設計TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更ＯＫButton = New System.Windows.Forms.Button
        Me.航空機性能変更攻爆TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更防戦TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更防爆TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更攻戦TextBox = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.哨戒高々度性能TextBox = New System.Windows.Forms.TextBox
        Me.哨戒ガソリンTextBox = New System.Windows.Forms.TextBox
        Me.哨戒航続距離TextBox = New System.Windows.Forms.TextBox
        Me.哨戒命中TextBox = New System.Windows.Forms.TextBox
        Me.哨戒弾数TextBox = New System.Windows.Forms.TextBox
        Me.哨戒爆弾TextBox = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.装備２高々度性能TextBox = New System.Windows.Forms.TextBox
        Me.装備２ガソリンTextBox = New System.Windows.Forms.TextBox
        Me.装備２航続距離TextBox = New System.Windows.Forms.TextBox
        Me.装備２命中TextBox = New System.Windows.Forms.TextBox
        Me.装備２弾数TextBox = New System.Windows.Forms.TextBox
        Me.装備２爆弾TextBox = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.装備１高々度性能TextBox = New System.Windows.Forms.TextBox
        Me.装備１ガソリンTextBox = New System.Windows.Forms.TextBox
        Me.装備１航続距離TextBox = New System.Windows.Forms.TextBox
        Me.装備１命中TextBox = New System.Windows.Forms.TextBox
        Me.装備１弾数TextBox = New System.Windows.Forms.TextBox
        Me.装備１爆弾TextBox = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.偵察高々度性能TextBox = New System.Windows.Forms.TextBox
        Me.偵察ガソリンTextBox = New System.Windows.Forms.TextBox
        Me.偵察航続距離TextBox = New System.Windows.Forms.TextBox
        Me.偵察命中TextBox = New System.Windows.Forms.TextBox
        Me.偵察弾数TextBox = New System.Windows.Forms.TextBox
        Me.偵察爆弾TextBox = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.移動高々度性能TextBox = New System.Windows.Forms.TextBox
        Me.移動ガソリンTextBox = New System.Windows.Forms.TextBox
        Me.移動航続距離TextBox = New System.Windows.Forms.TextBox
        Me.移動命中TextBox = New System.Windows.Forms.TextBox
        Me.移動弾数TextBox = New System.Windows.Forms.TextBox
        Me.移動爆弾TextBox = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.航続距離Label = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.航空機性能変更インデックスTextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更アドレスTextBox = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.航空機性能変更必要完成度TextBox = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.航空機性能変更整備TextBox = New System.Windows.Forms.TextBox
        Me.航空機性能変更生産TextBox = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.航空機性能変更アルミTextBox = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.航空機整備ラインGroupBox = New System.Windows.Forms.GroupBox
        Me.整備ライン廃棄Button = New System.Windows.Forms.Button
        Me.整備ライン整備完了Button = New System.Windows.Forms.Button
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.航空機整備ライン整備5TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備ライン整備3TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備ライン整備1TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備ライン整備4TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備ライン整備2TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備ライン整備0TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名0TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備メッセージTextBox = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.航空機整備軍CheckBox = New System.Windows.Forms.CheckBox
        Me.航空機整備軍ComboBox = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.航空機整備機種CheckBox = New System.Windows.Forms.CheckBox
        Me.航空機整備機種ComboBox = New System.Windows.Forms.ComboBox
        Me.航空機整備インデックスTextBox = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.航空機整備配置Button = New System.Windows.Forms.Button
        Me.航空機整備廃棄Button = New System.Windows.Forms.Button
        Me.航空機整備航空機名ComboBox = New System.Windows.Forms.ComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.航空機整備アドレスTextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数14TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数13TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数12TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数14TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数11TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数10TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数9TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数13TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数12TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数11TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数10TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数9TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数6TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数5TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数4TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数3TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数2TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数6TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数5TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数4TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数3TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数2TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数1TextBox = New System.Windows.Forms.TextBox
        Me.ライン15Label = New System.Windows.Forms.Label
        Me.ライン14Label = New System.Windows.Forms.Label
        Me.ライン13Label = New System.Windows.Forms.Label
        Me.ライン12Label = New System.Windows.Forms.Label
        Me.ライン11Label = New System.Windows.Forms.Label
        Me.ライン10Label = New System.Windows.Forms.Label
        Me.ライン9Label = New System.Windows.Forms.Label
        Me.ライン8Label = New System.Windows.Forms.Label
        Me.ライン7Label = New System.Windows.Forms.Label
        Me.ライン6Label = New System.Windows.Forms.Label
        Me.ライン5Label = New System.Windows.Forms.Label
        Me.ライン4Label = New System.Windows.Forms.Label
        Me.ライン3Label = New System.Windows.Forms.Label
        Me.ライン2Label = New System.Windows.Forms.Label
        Me.ライン1Label = New System.Windows.Forms.Label
        Me.ライン0Label = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.航空機整備キャンセルButton = New System.Windows.Forms.Button
        Me.航空機整備決定Button = New System.Windows.Forms.Button
        Me.航空機整備要整備機数8TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数8TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数7TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数7TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数15TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数15TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数1TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備要整備機数0TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備稼動機数0TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名15TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名14TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名13TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名12TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名11TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名10TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名9TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名8TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名7TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名6TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名5TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名4TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名3TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名2TextBox = New System.Windows.Forms.TextBox
        Me.航空機整備航空機名1TextBox = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.航空機整備根拠地名ComboBox = New System.Windows.Forms.ComboBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.開くOToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.上書き保存SToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.名前を付けて保存AToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.終了XToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ツールTToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.カスタマイズCToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.オプションOToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.内容CToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.インデックスIToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.検索SToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.バージョン情報AToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.根拠地索敵ラインPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.航空機整備ラインGroupBox.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        '天候選択74_Label
        '
        Me.天候選択74_Label.AutoSize = True
        Me.天候選択74_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択74_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択74_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択74_Label.Location = New System.Drawing.Point(572, 337)
        Me.天候選択74_Label.Name = "天候選択74_Label"
        Me.天候選択74_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択74_Label.TabIndex = 40
        Me.天候選択74_Label.Text = "晴天"
        '
        '天候選択64_Label
        '
        Me.天候選択64_Label.AutoSize = True
        Me.天候選択64_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択64_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択64_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択64_Label.Location = New System.Drawing.Point(493, 337)
        Me.天候選択64_Label.Name = "天候選択64_Label"
        Me.天候選択64_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択64_Label.TabIndex = 39
        Me.天候選択64_Label.Text = "晴天"
        '
        '天候選択54_Label
        '
        Me.天候選択54_Label.AutoSize = True
        Me.天候選択54_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択54_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択54_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択54_Label.Location = New System.Drawing.Point(411, 337)
        Me.天候選択54_Label.Name = "天候選択54_Label"
        Me.天候選択54_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択54_Label.TabIndex = 38
        Me.天候選択54_Label.Text = "晴天"
        '
        '天候選択44_Label
        '
        Me.天候選択44_Label.AutoSize = True
        Me.天候選択44_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択44_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択44_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択44_Label.Location = New System.Drawing.Point(332, 337)
        Me.天候選択44_Label.Name = "天候選択44_Label"
        Me.天候選択44_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択44_Label.TabIndex = 37
        Me.天候選択44_Label.Text = "晴天"
        '
        '天候選択34_Label
        '
        Me.天候選択34_Label.AutoSize = True
        Me.天候選択34_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択34_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択34_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択34_Label.Location = New System.Drawing.Point(253, 337)
        Me.天候選択34_Label.Name = "天候選択34_Label"
        Me.天候選択34_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択34_Label.TabIndex = 36
        Me.天候選択34_Label.Text = "晴天"
        '
        '天候選択24_Label
        '
        Me.天候選択24_Label.AutoSize = True
        Me.天候選択24_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択24_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択24_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択24_Label.Location = New System.Drawing.Point(174, 337)
        Me.天候選択24_Label.Name = "天候選択24_Label"
        Me.天候選択24_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択24_Label.TabIndex = 35
        Me.天候選択24_Label.Text = "晴天"
        '
        '天候選択14_Label
        '
        Me.天候選択14_Label.AutoSize = True
        Me.天候選択14_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択14_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択14_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択14_Label.Location = New System.Drawing.Point(95, 337)
        Me.天候選択14_Label.Name = "天候選択14_Label"
        Me.天候選択14_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択14_Label.TabIndex = 34
        Me.天候選択14_Label.Text = "晴天"
        '
        '天候選択04_Label
        '
        Me.天候選択04_Label.AutoSize = True
        Me.天候選択04_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択04_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択04_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択04_Label.Location = New System.Drawing.Point(16, 337)
        Me.天候選択04_Label.Name = "天候選択04_Label"
        Me.天候選択04_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択04_Label.TabIndex = 33
        Me.天候選択04_Label.Text = "晴天"
        '
        '天候選択73_Label
        '
        Me.天候選択73_Label.AutoSize = True
        Me.天候選択73_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択73_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択73_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択73_Label.Location = New System.Drawing.Point(572, 258)
        Me.天候選択73_Label.Name = "天候選択73_Label"
        Me.天候選択73_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択73_Label.TabIndex = 32
        Me.天候選択73_Label.Text = "晴天"
        '
        '天候選択63_Label
        '
        Me.天候選択63_Label.AutoSize = True
        Me.天候選択63_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択63_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択63_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択63_Label.Location = New System.Drawing.Point(493, 258)
        Me.天候選択63_Label.Name = "天候選択63_Label"
        Me.天候選択63_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択63_Label.TabIndex = 31
        Me.天候選択63_Label.Text = "晴天"
        '
        '天候選択53_Label
        '
        Me.天候選択53_Label.AutoSize = True
        Me.天候選択53_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択53_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択53_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択53_Label.Location = New System.Drawing.Point(411, 258)
        Me.天候選択53_Label.Name = "天候選択53_Label"
        Me.天候選択53_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択53_Label.TabIndex = 30
        Me.天候選択53_Label.Text = "晴天"
        '
        '天候選択43_Label
        '
        Me.天候選択43_Label.AutoSize = True
        Me.天候選択43_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択43_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択43_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択43_Label.Location = New System.Drawing.Point(332, 258)
        Me.天候選択43_Label.Name = "天候選択43_Label"
        Me.天候選択43_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択43_Label.TabIndex = 29
        Me.天候選択43_Label.Text = "晴天"
        '
        '天候選択33_Label
        '
        Me.天候選択33_Label.AutoSize = True
        Me.天候選択33_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択33_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択33_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択33_Label.Location = New System.Drawing.Point(253, 258)
        Me.天候選択33_Label.Name = "天候選択33_Label"
        Me.天候選択33_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択33_Label.TabIndex = 28
        Me.天候選択33_Label.Text = "晴天"
        '
        '天候選択23_Label
        '
        Me.天候選択23_Label.AutoSize = True
        Me.天候選択23_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択23_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択23_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択23_Label.Location = New System.Drawing.Point(174, 258)
        Me.天候選択23_Label.Name = "天候選択23_Label"
        Me.天候選択23_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択23_Label.TabIndex = 27
        Me.天候選択23_Label.Text = "晴天"
        '
        '天候選択13_Label
        '
        Me.天候選択13_Label.AutoSize = True
        Me.天候選択13_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択13_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択13_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択13_Label.Location = New System.Drawing.Point(95, 258)
        Me.天候選択13_Label.Name = "天候選択13_Label"
        Me.天候選択13_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択13_Label.TabIndex = 26
        Me.天候選択13_Label.Text = "晴天"
        '
        '天候選択03_Label
        '
        Me.天候選択03_Label.AutoSize = True
        Me.天候選択03_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択03_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択03_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択03_Label.Location = New System.Drawing.Point(16, 258)
        Me.天候選択03_Label.Name = "天候選択03_Label"
        Me.天候選択03_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択03_Label.TabIndex = 25
        Me.天候選択03_Label.Text = "晴天"
        '
        '天候選択72_Label
        '
        Me.天候選択72_Label.AutoSize = True
        Me.天候選択72_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択72_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択72_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択72_Label.Location = New System.Drawing.Point(572, 183)
        Me.天候選択72_Label.Name = "天候選択72_Label"
        Me.天候選択72_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択72_Label.TabIndex = 24
        Me.天候選択72_Label.Text = "晴天"
        '
        '天候選択62_Label
        '
        Me.天候選択62_Label.AutoSize = True
        Me.天候選択62_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択62_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択62_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択62_Label.Location = New System.Drawing.Point(493, 183)
        Me.天候選択62_Label.Name = "天候選択62_Label"
        Me.天候選択62_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択62_Label.TabIndex = 23
        Me.天候選択62_Label.Text = "晴天"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(335, 28)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(37, 15)
        Me.Label51.TabIndex = 88
        Me.Label51.Text = "米国"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(240, 28)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(37, 15)
        Me.Label52.TabIndex = 87
        Me.Label52.Text = "日本"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(140, 305)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(31, 15)
        Me.Label53.TabIndex = 86
        Me.Label53.Text = "残り"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(120, 238)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(52, 15)
        Me.Label54.TabIndex = 85
        Me.Label54.Text = "核兵器"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(130, 208)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(42, 15)
        Me.Label55.TabIndex = 84
        Me.Label55.Text = "ソナー"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(110, 178)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(75, 15)
        Me.Label56.TabIndex = 83
        Me.Label56.Text = "シュノーケル"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(115, 148)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(67, 15)
        Me.Label57.TabIndex = 82
        Me.Label57.Text = "液化石炭"
        '
        '天候選択52_Label
        '
        Me.天候選択52_Label.AutoSize = True
        Me.天候選択52_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択52_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択52_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択52_Label.Location = New System.Drawing.Point(411, 183)
        Me.天候選択52_Label.Name = "天候選択52_Label"
        Me.天候選択52_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択52_Label.TabIndex = 22
        Me.天候選択52_Label.Text = "晴天"
        '
        '天候選択42_Label
        '
        Me.天候選択42_Label.AutoSize = True
        Me.天候選択42_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択42_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択42_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択42_Label.Location = New System.Drawing.Point(332, 183)
        Me.天候選択42_Label.Name = "天候選択42_Label"
        Me.天候選択42_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択42_Label.TabIndex = 21
        Me.天候選択42_Label.Text = "晴天"
        '
        '天候選択32_Label
        '
        Me.天候選択32_Label.AutoSize = True
        Me.天候選択32_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択32_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択32_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択32_Label.Location = New System.Drawing.Point(253, 183)
        Me.天候選択32_Label.Name = "天候選択32_Label"
        Me.天候選択32_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択32_Label.TabIndex = 20
        Me.天候選択32_Label.Text = "晴天"
        '
        '天候選択22_Label
        '
        Me.天候選択22_Label.AutoSize = True
        Me.天候選択22_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択22_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択22_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択22_Label.Location = New System.Drawing.Point(174, 183)
        Me.天候選択22_Label.Name = "天候選択22_Label"
        Me.天候選択22_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択22_Label.TabIndex = 19
        Me.天候選択22_Label.Text = "晴天"
        '
        '天候選択12_Label
        '
        Me.天候選択12_Label.AutoSize = True
        Me.天候選択12_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択12_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択12_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択12_Label.Location = New System.Drawing.Point(95, 183)
        Me.天候選択12_Label.Name = "天候選択12_Label"
        Me.天候選択12_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択12_Label.TabIndex = 18
        Me.天候選択12_Label.Text = "晴天"
        '
        '天候選択02_Label
        '
        Me.天候選択02_Label.AutoSize = True
        Me.天候選択02_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択02_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択02_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択02_Label.Location = New System.Drawing.Point(16, 183)
        Me.天候選択02_Label.Name = "天候選択02_Label"
        Me.天候選択02_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択02_Label.TabIndex = 17
        Me.天候選択02_Label.Text = "晴天"
        '
        '天候選択71_Label
        '
        Me.天候選択71_Label.AutoSize = True
        Me.天候選択71_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択71_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択71_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択71_Label.Location = New System.Drawing.Point(572, 106)
        Me.天候選択71_Label.Name = "天候選択71_Label"
        Me.天候選択71_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択71_Label.TabIndex = 16
        Me.天候選択71_Label.Text = "晴天"
        '
        '天候選択61_Label
        '
        Me.天候選択61_Label.AutoSize = True
        Me.天候選択61_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択61_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択61_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択61_Label.Location = New System.Drawing.Point(493, 106)
        Me.天候選択61_Label.Name = "天候選択61_Label"
        Me.天候選択61_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択61_Label.TabIndex = 15
        Me.天候選択61_Label.Text = "晴天"
        '
        '天候選択51_Label
        '
        Me.天候選択51_Label.AutoSize = True
        Me.天候選択51_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択51_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択51_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択51_Label.Location = New System.Drawing.Point(415, 106)
        Me.天候選択51_Label.Name = "天候選択51_Label"
        Me.天候選択51_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択51_Label.TabIndex = 14
        Me.天候選択51_Label.Text = "晴天"
        '
        '天候選択41_Label
        '
        Me.天候選択41_Label.AutoSize = True
        Me.天候選択41_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択41_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択41_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択41_Label.Location = New System.Drawing.Point(332, 106)
        Me.天候選択41_Label.Name = "天候選択41_Label"
        Me.天候選択41_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択41_Label.TabIndex = 13
        Me.天候選択41_Label.Text = "晴天"
        '
        '天候選択31_Label
        '
        Me.天候選択31_Label.AutoSize = True
        Me.天候選択31_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択31_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択31_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択31_Label.Location = New System.Drawing.Point(253, 106)
        Me.天候選択31_Label.Name = "天候選択31_Label"
        Me.天候選択31_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択31_Label.TabIndex = 12
        Me.天候選択31_Label.Text = "晴天"
        '
        '天候選択21_Label
        '
        Me.天候選択21_Label.AutoSize = True
        Me.天候選択21_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択21_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択21_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択21_Label.Location = New System.Drawing.Point(174, 106)
        Me.天候選択21_Label.Name = "天候選択21_Label"
        Me.天候選択21_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択21_Label.TabIndex = 11
        Me.天候選択21_Label.Text = "晴天"
        '
        '天候選択11_Label
        '
        Me.天候選択11_Label.AutoSize = True
        Me.天候選択11_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択11_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択11_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択11_Label.Location = New System.Drawing.Point(95, 106)
        Me.天候選択11_Label.Name = "天候選択11_Label"
        Me.天候選択11_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択11_Label.TabIndex = 10
        Me.天候選択11_Label.Text = "晴天"
        '
        '天候選択01_Label
        '
        Me.天候選択01_Label.AutoSize = True
        Me.天候選択01_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択01_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択01_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択01_Label.Location = New System.Drawing.Point(16, 106)
        Me.天候選択01_Label.Name = "天候選択01_Label"
        Me.天候選択01_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択01_Label.TabIndex = 9
        Me.天候選択01_Label.Text = "晴天"
        '
        '天候選択70_Label
        '
        Me.天候選択70_Label.AutoSize = True
        Me.天候選択70_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択70_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択70_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択70_Label.Location = New System.Drawing.Point(572, 28)
        Me.天候選択70_Label.Name = "天候選択70_Label"
        Me.天候選択70_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択70_Label.TabIndex = 8
        Me.天候選択70_Label.Text = "晴天"
        '
        '天候選択60_Label
        '
        Me.天候選択60_Label.AutoSize = True
        Me.天候選択60_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択60_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択60_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択60_Label.Location = New System.Drawing.Point(493, 28)
        Me.天候選択60_Label.Name = "天候選択60_Label"
        Me.天候選択60_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択60_Label.TabIndex = 7
        Me.天候選択60_Label.Text = "晴天"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(125, 118)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(53, 15)
        Me.Label58.TabIndex = 81
        Me.Label58.Text = "レーダー"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択74_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択64_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択54_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択44_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択34_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択24_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択14_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択04_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択73_Label)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()

    End Sub
End Class
