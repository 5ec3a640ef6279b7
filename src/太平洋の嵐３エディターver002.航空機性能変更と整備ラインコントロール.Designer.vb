Partial Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents 航続距離Label As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更インデックスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機性能変更アドレスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更必要完成度TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更整備TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機性能変更生産TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更アルミTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents 航空機整備ラインGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents 整備ライン廃棄Button As System.Windows.Forms.Button
    Friend WithEvents 整備ライン整備完了Button As System.Windows.Forms.Button
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents 航空機整備ライン整備5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備ライン整備3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備ライン整備1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備ライン整備4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備ライン整備2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備ライン整備0TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名0TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備メッセージTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents 航空機整備軍CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 航空機整備軍ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents 航空機整備機種CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 航空機整備機種ComboBox As System.Windows.Forms.ComboBox
End Class
