' Declares the state shared by the other parts of this partial form class: the designer's
' component container, control and page names, a 40-cell weather grid, a weather address and
' switch states, and the addresses and point counts for science development. Apart from the
' private components field, every member is a public field with no initializer. Each therefore
' starts at 0 or Nothing and holds whatever other code last assigned.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    '準備状態

    'シナリオの名前

    'シナリオ保存フォルダーの存在状況

    'オープンファイル名と、セーブファイル名を保存する

    '通常背景色保存用変数
    Public フォームバックカラー

    '通常のTextBoxバックカラー1

    '保存する１バイト4種

    '表数値変更時フラッグ

    '＜マップセレクト版＞

    '現在の太平洋マップで使われている支配国名

    '太平洋マップで使用されている根拠地名の記録

    '西海岸マップで使用されている根拠地名の記録

    '各マップの根拠地が持っているインデックスを記録

    '連合国5カ国根拠地マップの根拠地が持っているインデックスを記録

    '支配国名による根拠地名の検索とアドレッシングフラッグ
    '連合国5カ国根拠地マップインデックスを元に、支配国名による検索をする時のインデックスバッファー
    '根拠地セレクト時のバッファーインデックス

    '入力数字と入力文字の定義

    '天候制御コード無効化作戦追加用の空カラー判定

    '太平洋の嵐のデータのすべてをバイト型の配列に記録する

    'オリジナルファイルサイズとオープンファイルサイズの記録

    'ファイルサイズに差が無ければ０、差があれば１

    'オープンしたシナリオファイルのデータを扱うならば０
    '扱えないならば１

    Public Page1ControlName As String

    '全ページ通用の変数宣言

    '航空機名を代入する

    '航空機名に求められているインデックスを動的に置き換える
    Public 航空機名動的インデックス As Integer

    '10進数インデックス
    '索敵基地名の選択回答フラッグ
    '索敵ライン増加数の回答

    '２バイト型の１つのデータのブロック数

    '連合国5カ国根拠地情報の根拠地データの始まりのアドレス

    '軍艦艇・同型艦データ・艦隊データのデータの始まりのアドレス

    'データブロック

    '日本軍潜水艦隊データ・連合軍潜水艦隊データ・造船所データ・航空機生産ラインデータのデータの始まりのアドレス

    '日本軍航空命令データのデータの始まりのアドレス

    '日本軍航空命令データのデータブロック

    '根拠地索敵ライン

    Public ControlName As String
    Public PageName As String

    '天候データ
    'ライン０
    Public 天候データ00 As Integer
    ''' <summary>
    ''' The grid runs from 天候データ00 to 天候データ74. The second digit matches the line comment (0–4) and
    ''' the first digit runs 0–7, giving eight cells per line and 40 in all.
    ''' </summary>
    Public 天候データ10 As Integer
    Public 天候データ20 As Integer
    Public 天候データ30 As Integer
    Public 天候データ40 As Integer
    Public 天候データ50 As Integer
    Public 天候データ60 As Integer
    Public 天候データ70 As Integer
    'ライン１
    Public 天候データ01 As Integer
    Public 天候データ11 As Integer
    Public 天候データ21 As Integer
    Public 天候データ31 As Integer
    Public 天候データ41 As Integer
    Public 天候データ51 As Integer
    Public 天候データ61 As Integer
    Public 天候データ71 As Integer
    'ライン２
    Public 天候データ02 As Integer
    ''' <summary>
    ''' Each line block repeats the same eight names and differs only in its second digit.
    ''' </summary>
    Public 天候データ12 As Integer
    Public 天候データ22 As Integer
    Public 天候データ32 As Integer
    Public 天候データ42 As Integer
    Public 天候データ52 As Integer
    Public 天候データ62 As Integer
    Public 天候データ72 As Integer
    'ライン３
    Public 天候データ03 As Integer
    Public 天候データ13 As Integer
    Public 天候データ23 As Integer
    Public 天候データ33 As Integer
    Public 天候データ43 As Integer
    Public 天候データ53 As Integer
    Public 天候データ63 As Integer
    Public 天候データ73 As Integer
    'ライン４
    Public 天候データ04 As Integer
    Public 天候データ14 As Integer
    Public 天候データ24 As Integer
    Public 天候データ34 As Integer
    Public 天候データ44 As Integer
    Public 天候データ54 As Integer
    Public 天候データ64 As Integer
    Public 天候データ74 As Integer
    '天候データカラーコード

    Public 天候アドレス As Integer

    '天候文字変更フラッグ格納庫

    '天候検索条件コード
    Public 天候データ As Integer

    '天候データ格納庫

    Public 天候表示スイッチ初期状態 As Integer
    ''' <summary>
    ''' Stored as a separate Integer from the display switch state, and 0 until assigned.
    ''' </summary>
    Public 天候作動スイッチ初期状態 As Integer

    '科学技術開発事業関係アドレス
    Public 科学技術開発基準アドレス As Integer
    ''' <summary>
    ''' These addresses are Integer, while the point values below are Byte.
    ''' </summary>
    Public 科学技術開発ポイントアドレス As Integer
    Public 科学技術開発残りポイントアドレス As Integer

    Public 科学技術開発設定ポイント入力値 As Byte
    ''' <summary>
    ''' As a Byte, the total is limited to 0–255. Under Visual Basic's default overflow checking,
    ''' storing a sum such as 200 + 100 raises an OverflowException instead of wrapping.
    ''' </summary>
    Public 科学技術開発設定ポイント合計値 As Byte

    ''' <summary>
    ''' Limited to the same 0–255 range.
    ''' </summary>
    Public 科学技術開発残りポイント As Byte

    '航空機性能変更関係の表と番号

    '整備ライン表示数値変更フラッグ

    '航空機整備ラインモードフラッグ（0・・・ブロックモード、1・・・整備ラインモード）

    '航空機整備軍と機種のフィルター

    '整備ラインを選択しＯＫを押下したときの状態記憶

    Public 航空機整備航空機名インデックスナンバー表示 As Integer

End Class
