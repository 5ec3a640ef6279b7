Partial Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    Friend WithEvents 資源生産TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 資源種類TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 工場現在能力TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 工場最大能力TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 工場種類TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 資源生産 As System.Windows.Forms.Label
    Friend WithEvents 資源種類 As System.Windows.Forms.Label
    Friend WithEvents 対空火力 As System.Windows.Forms.Label
    Friend WithEvents 工場能力 As System.Windows.Forms.Label
    Friend WithEvents 工場種類 As System.Windows.Forms.Label
    Friend WithEvents 生産加工 As System.Windows.Forms.Label
    Friend WithEvents 防御施設TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 泊地TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 平地TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 飛行場TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 防御施設 As System.Windows.Forms.Label
    Friend WithEvents 泊地 As System.Windows.Forms.Label
    Friend WithEvents 平地 As System.Windows.Forms.Label
    Friend WithEvents 飛行場 As System.Windows.Forms.Label
    Friend WithEvents 支配国識別フィルターCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 支配国名ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents 根拠地整備アドレスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 根拠地整備データバイト数TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents 根拠地ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 根拠地 As System.Windows.Forms.Label
    Friend WithEvents シナリオ名Box As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents 日本磁気魚雷TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents 科学技術開発メッセージTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 核兵器技術ポイントTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ソナー技術ポイントTextBox As System.Windows.Forms.TextBox
    Friend WithEvents シュノーケル技術ポイントTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 液化石炭技術ポイントTextBox As System.Windows.Forms.TextBox
    Friend WithEvents レーダー技術ポイントTextBox As System.Windows.Forms.TextBox
End Class
