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
    Friend WithEvents 上書き保存SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 名前を付けて保存AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 開くOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 終了XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 検索SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents インデックスIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バージョン情報AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 内容CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツールTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents カスタマイズCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
