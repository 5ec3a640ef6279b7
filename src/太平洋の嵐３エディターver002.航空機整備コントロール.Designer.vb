Partial Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    Friend WithEvents 航空機整備インデックスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents 航空機整備配置Button As System.Windows.Forms.Button
    Friend WithEvents 航空機整備廃棄Button As System.Windows.Forms.Button
    Friend WithEvents 航空機整備航空機名ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents 航空機整備アドレスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数14TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数13TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数14TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数13TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数2TextBox As System.Windows.Forms.TextBox
End Class
