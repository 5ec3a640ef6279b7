Partial Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    Friend WithEvents 装備２ガソリンTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 装備２航続距離TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 装備２命中TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 装備２弾数TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 装備２爆弾TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents 装備１高々度性能TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 装備１ガソリンTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 装備１航続距離TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 装備１命中TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 装備１弾数TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 装備１爆弾TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents 偵察高々度性能TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 偵察ガソリンTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 偵察航続距離TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 偵察命中TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 偵察弾数TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 偵察爆弾TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents 移動高々度性能TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 移動ガソリンTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 移動航続距離TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 移動命中TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 移動弾数TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 移動爆弾TextBox As System.Windows.Forms.TextBox
End Class
