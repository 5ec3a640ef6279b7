Partial Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    Friend WithEvents ＶＴヒューズ技術ポイントTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 磁気魚雷技術ポイントTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents 設定値TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 残りポイントTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents 科学技術開発キャンセルButton As System.Windows.Forms.Button
    Friend WithEvents 科学技術開発決定Button As System.Windows.Forms.Button
    Friend WithEvents 技術差核兵器TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 技術差ソナーTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 技術差シュノーケルTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機性能変更鉄TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機性能変更速度TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更機種フィルターCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents 技術差液化石炭TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 技術差レーダーTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 技術差ＶＴヒューズTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 技術差磁気魚雷TextBox As System.Windows.Forms.TextBox
    Friend WithEvents アメリカ核兵器TextBox As System.Windows.Forms.TextBox
    Friend WithEvents アメリカソナーTextBox As System.Windows.Forms.TextBox
    Friend WithEvents アメリカシュノーケルTextBox As System.Windows.Forms.TextBox
    Friend WithEvents アメリカ液化石炭TextBox As System.Windows.Forms.TextBox
    Friend WithEvents アメリカレーダーTextBox As System.Windows.Forms.TextBox
    Friend WithEvents アメリカＶＴヒューズTextBox As System.Windows.Forms.TextBox
    Friend WithEvents アメリカ磁気魚雷TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 日本核兵器TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 日本ソナーTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 日本シュノーケルTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 日本液化石炭TextBox As System.Windows.Forms.TextBox
End Class
