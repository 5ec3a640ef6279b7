Partial Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    Friend WithEvents 戦闘機練度１ As System.Windows.Forms.Label
    Friend WithEvents 戦闘機練度２ As System.Windows.Forms.Label
    Friend WithEvents 戦闘機練度３ As System.Windows.Forms.Label
    Friend WithEvents 戦闘機練度４ As System.Windows.Forms.Label
    Friend WithEvents 整備部隊TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 設営部隊TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 戦闘部隊TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 戦闘機搭乗員 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ディレクトリTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ファイル名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 根拠地整備インデックスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents 決定Button As System.Windows.Forms.Button
    Friend WithEvents キャンセルButton As System.Windows.Forms.Button
    Friend WithEvents 爆撃機練度１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 爆撃機練度２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 整備部隊 As System.Windows.Forms.Label
    Friend WithEvents 設営部隊 As System.Windows.Forms.Label
    Friend WithEvents 戦闘部隊 As System.Windows.Forms.Label
    Friend WithEvents 陸上部隊 As System.Windows.Forms.Label
    Friend WithEvents アルミTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 鉄TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ガソリンTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 重油TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 弾薬TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 石炭TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ボーキサイトTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 鉄鉱石TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 原油TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 食料TextBox As System.Windows.Forms.TextBox
    Friend WithEvents アルミ As System.Windows.Forms.Label
    Friend WithEvents 鉄 As System.Windows.Forms.Label
    Friend WithEvents ガソリン As System.Windows.Forms.Label
    Friend WithEvents 重油 As System.Windows.Forms.Label
    Friend WithEvents 弾薬 As System.Windows.Forms.Label
    Friend WithEvents 石炭 As System.Windows.Forms.Label
    Friend WithEvents ボーキサイト As System.Windows.Forms.Label
    Friend WithEvents 鉄鉱石 As System.Windows.Forms.Label
    Friend WithEvents 原油 As System.Windows.Forms.Label
    Friend WithEvents 食料 As System.Windows.Forms.Label
    Friend WithEvents 資材 As System.Windows.Forms.Label
End Class
