Partial Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    Friend WithEvents 航空機整備稼動機数0TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名15TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名14TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名13TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents 航空機整備根拠地名ComboBox As System.Windows.Forms.ComboBox
End Class
