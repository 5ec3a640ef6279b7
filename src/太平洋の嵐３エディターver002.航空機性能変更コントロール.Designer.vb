Partial Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    Friend WithEvents 日本レーダーTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 日本ＶＴヒューズTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更軍フィルターCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 航空機性能変更軍ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更航空機名称ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更メッセージTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機性能変更機種ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 航空機性能変更キャンセルButton As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更設計TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機性能変更ＯＫButton As System.Windows.Forms.Button
    Friend WithEvents 航空機性能変更攻爆TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機性能変更防戦TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機性能変更防爆TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機性能変更攻戦TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents 哨戒高々度性能TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 哨戒ガソリンTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 哨戒航続距離TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 哨戒命中TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 哨戒弾数TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 哨戒爆弾TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents 装備２高々度性能TextBox As System.Windows.Forms.TextBox
End Class
