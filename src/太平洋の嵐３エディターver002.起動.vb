' Sets up the editor window at startup and runs a per-tab setup routine whenever the user switches
' tabs. On load, the tab control is disabled and moved to its first page. The form's starting
' background colour is saved in a field, and then マップ_Load runs. Each later tab change goes
' through one Select Case that maps the page index to that page's routine, so returning to a page
' runs its routine again.
Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These weather and science-technology controls are declared WithEvents so that handlers
    ''' elsewhere in this partial class can bind to their events through Handles clauses.
    ''' </summary>
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents 天候選択アドレスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 天候表示スイッチCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 天候作動スイッチCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 科学技術日本アドレスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 科学技術ポイントアドレスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 科学技術米国アドレスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents 科学技術設定値アドレスTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The numeric suffixes are part of each menu item's name, and any Handles clause that binds
    ''' these items must use those exact names.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 開くOToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 上書き保存SToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 名前を付けて保存AToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 終了XToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツールTToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents カスタマイズCToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents オプションOToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 内容CToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents インデックスIToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 検索SToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents バージョン情報AToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    ''' <summary>
    ''' Thirteen labels go with the picture box: twelve numbered 0 to 11 and one without a number.
    ''' The numbers exist only in the names, so code reaches each label by its field name, not by an
    ''' index.
    ''' </summary>
    Friend WithEvents 根拠地索敵ラインPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents 根拠地索敵ラインLabel As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel5 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel10 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel9 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel8 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel7 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel6 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel11 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel0 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel1 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel2 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel3 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel4 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel

    ''' <summary>
    ''' The order matters: the tabs are locked first, then the colour is captured, and only then
    ''' does マップ_Load run.
    ''' </summary>
    Private Sub 太平洋の嵐３エディターver002_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Nothing in this handler turns the tabs back on, so they stay unusable until other code
        ' sets Enabled to True.
        TabControl1.Enabled = False
        TabControl1.SelectedIndex = 0
        フォームバックカラー = BackColor
        Call マップ_Load()

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        ' For example, moving to the third page gives SelectedIndex 2, which calls
        ' 科学技術開発ver001_Load. An index with no matching Case runs nothing.
        Select Case TabControl1.SelectedIndex

            Case 0
                Call 根拠地整備初期化()
            Case 1
                Call 天候選択ver001_Load()
            Case 2
                Call 科学技術開発ver001_Load()
            Case 3
                Call 航空機性能変更ver001_Load()
            Case 4
                Call 根拠地航空機整備ver001_Load()
            Case 5

        End Select

    End Sub
End Class
