' Loads a game save file into a byte buffer, checks it, lets the editor read and write numbers and
' Shift-JIS text inside that buffer, and writes the buffer back to disk. Opening a file checks its
' size against オリジナルファイルサイズ and its name, reads all bytes into 太平洋の嵐３SaveData, and then confirms
' the scenario name stored at offset 20 before addresses are set up and the visible tab is loaded.
' The read and write helpers index 太平洋の嵐３SaveData directly in little-endian order. The
' byte-splitting helpers hand their results back through the shared fields バイト１ to バイト４, so
' callers must read those fields right after the call. Saving writes the whole buffer, either over
' the opened file or to a new .DAT path, and マップ_Load fills the name and index tables for both
' maps.
Imports System.IO

Partial Public Class 太平洋の嵐３エディターver002
    Inherits Form

    ''' <summary>
    ''' Remembered only after a file passes the scenario check, and used as the starting folder of
    ''' later open dialogs.
    ''' </summary>
    Public 目的ファイルのディレクトリ As String
    ''' <summary>
    ''' Set by シナリオ名確認 and left empty when the stored name matches none of the known scenarios.
    ''' </summary>
    Public シナリオ名 As String
    ''' <summary>
    ''' Full path of the last file whose name passed the SAVE/.DAT check; 上書き保存 writes back to this
    ''' path.
    ''' </summary>
    Public オープンファイル名 As String
    Public セーブファイル名 As String
    ''' <summary>
    ''' The whole save file in memory; every numeric and text helper in this class reads and writes
    ''' it by absolute byte index.
    ''' </summary>
    Public 太平洋の嵐３SaveData() As Byte
    ''' <summary>
    ''' Taken from FileInfo.Length, a Long, so it is narrowed to Integer on assignment.
    ''' </summary>
    Public オープンファイルサイズ As Integer
    ''' <summary>
    ''' <データ加算された数値、値は１６の倍数でなければ駄目>
    ''' </summary>
    ''' <remarks></remarks>
    Public ファイルサイズの差 As Integer
    ''' <summary>
    ''' Output of 索敵ライン数, which sets it to the decoded name read from the base record.
    ''' </summary>
    Public 索敵基地名回答 As String
    ''' <summary>
    ''' Output of 索敵ライン数, which counts the occupied slots from 0 to 12.
    ''' </summary>
    Public 索敵ライン増加数回答 As Integer
    ''' <summary>
    ''' Resets every flag before the dialog opens. 太平洋の嵐３SaveData and the growth areas are only
    ''' replaced once the name check passes, so a rejected file leaves the previous file's data and
    ''' addresses in place.
    ''' </summary>
    Private Sub 開くOToolStripMenuItem1_Click_1(sender As Object, e As EventArgs) Handles 開くOToolStripMenuItem1.Click
        目的ファイルオープン = 0
        ファイルサイズの差フラッグ = 0
        ファイルサイズの差 = 0
        このデータは扱えないフラッグ = 0
        ' A new dialog is built on each click, so only 目的ファイルのディレクトリ carries the folder from one
        ' open to the next.
        Dim openFileDialog = New OpenFileDialog()
        ' The first open starts in Documents, and each open after a successful one starts in the
        ' last accepted folder.
        If ファーストファイルオープン = 0 Then
            openFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Else
            openFileDialog.InitialDirectory = 目的ファイルのディレクトリ
        End If
        openFileDialog.Filter = "SAVE Files (*.DAT)|*.DAT"
        If openFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' The size is checked before any bytes are read, so a file that is rejected for its
            ' size is never loaded.
            Dim longF1 As FileInfo
            longF1 = New FileInfo(openFileDialog.FileName)
            オープンファイルサイズ = longF1.Length
            ' A file smaller than オリジナルファイルサイズ gets flag 2, and a larger one is accepted only if
            ' the extra length is a multiple of 16.
            If オープンファイルサイズ <> オリジナルファイルサイズ Then
                ファイルサイズの差フラッグ = 1
                If オープンファイルサイズ < オリジナルファイルサイズ Then
                    このデータは扱えないフラッグ = 2
                Else
                    ファイルサイズの差 = オープンファイルサイズ - オリジナルファイルサイズ
                    ' For example, a file 32 bytes longer gives 32 Mod 16 = 0 and is accepted,
                    ' while one 20 bytes longer leaves 4 and gets flag 3.
                    Dim nRemainder As Integer
                    nRemainder = ファイルサイズの差 Mod 16
                    If nRemainder <> 0 Then
                        このデータは扱えないフラッグ = 3
                    End If
                End If
            End If
        Else
            このデータは扱えないフラッグ = 1
        End If

        ' Flag 0 means the dialog returned OK and the size passed; every other value goes to the
        ' message Select below.
        If このデータは扱えないフラッグ = 0 Then
            'オープンファイルダイアログに表示されたファイルを開く
            オープンファイル名 = openFileDialog.FileName
            'ファイル名のサンプル = AAAAAAAA.DAT、但しAAAAAAAAはマップ名等になります
            Dim sBefore As String, sLeft As String, sRight As String

            ' Only the last ten characters of the path are tested, and they must begin with "SAVE"
            ' and end with ".DAT", as in "SAVE01.DAT".
            sBefore = Microsoft.VisualBasic.Right(オープンファイル名, 10)
            'AAAAAAAA.DAT
            sLeft = Microsoft.VisualBasic.Left(sBefore, 4)
            ' AAAA
            sRight = Microsoft.VisualBasic.Right(sBefore, 4)
            ' .DAT

            If sLeft = "SAVE" AndAlso sRight = ".DAT" Then
                ' The old array reference is kept so that it can be put back if シナリオ名確認 rejects
                ' the newly read bytes.
                Dim 前のSaveData() As Byte = 太平洋の嵐３SaveData
                太平洋の嵐３SaveData = My.Computer.FileSystem.ReadAllBytes(オープンファイル名)
                シナリオ名確認()
                ' 目的ファイルオープン is set to 1 only inside シナリオ名確認. If the scenario name is not matched,
                ' the flag stays 0 and the previous bytes are put back.
                If 目的ファイルオープン = 1 Then
                    ファーストファイルオープン = 1
                    目的ファイルのディレクトリ = System.IO.Path.GetDirectoryName(オープンファイル名)
                    ' The display fields are filled only after the scenario check passes, so a
                    ' rejected file leaves the previous file's captions showing.
                    ToolStripTextBox4.Text = "シナリオ名 ： " & シナリオ名
                    ToolStripTextBox3.Text = "セーブファイル名 ： " & sBefore
                    根拠地整備データバイト数TextBox.Text = CStr(太平洋の嵐３SaveData.Length) & "(+" & CStr(ファイルサイズの差) & ")"
                    ディレクトリTextBox.Text = 目的ファイルのディレクトリ
                    ファイル名TextBox.Text = sBefore
                    シナリオ名Box.Text = シナリオ名
                    ' The order matters: the growth-area counters are zeroed and 各アドレスの設定 and
                    ' 航空機名_Load run before any tab loader reads the buffer.
                    TabControl1.Enabled = True
                    データ増加変動第1エリア = 0
                    データ増加変動第2エリア = 0
                    データ増加変動第3エリア = 0
                    データ増加変動第4エリア = 0
                    各アドレスの設定()
                    航空機名_Load()
                    ' Only the tab that is showing now is reloaded, and index 5 has no loader, so
                    ' nothing is done for it.
                    Select Case TabControl1.SelectedIndex
                        Case 0
                            根拠地整備初期化()
                        Case 1
                            天候選択ver001_Load()
                        Case 2
                            科学技術開発ver001_Load()
                        Case 3
                            航空機性能変更ver001_Load()
                        Case 4
                            根拠地航空機整備ver001_Load()
                        Case 5
                    End Select
                Else
                    太平洋の嵐３SaveData = 前のSaveData
                    ' At this point 太平洋の嵐３SaveData points at the previous array again, or at
                    ' Nothing if no file was open before.
                    MsgBox("ゲームのシナリオ名が確認できません")
                End If
            Else
                ' The bytes were never read, so the buffer and the state from the last accepted
                ' file stay unchanged.
                MsgBox("ゲームのセーブデータとは違うようです")
            End If
        Else
            ' Flag 1 comes from a cancelled dialog, and only that case disables TabControl1; flags
            ' 2 and 3 leave the tabs as they were.
            Select Case このデータは扱えないフラッグ
                Case 1
                    MsgBox("まずファイルを開いてね♪♪")
                    TabControl1.Enabled = False
                Case 2
                    MsgBox("ファイルサイズが小さいのでこのプログラムでは扱えない")
                Case 3
                    MsgBox("データの増加サイズが16バイトの倍数ではないのでこのプログラムでは扱えない")
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Writes the entire buffer over the opened file with append set to False, so the file on disk
    ''' ends up exactly as long as the buffer.
    ''' </summary>
    Private Sub 上書き保存SToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 上書き保存SToolStripMenuItem1.Click
        ' 目的ファイルオープン becomes 1 only inside シナリオ名確認 and is reset to 0 at the start of each open, so
        ' a rejected or cancelled open blocks this save.
        If 目的ファイルオープン > 0 Then
            My.Computer.FileSystem.WriteAllBytes(オープンファイル名, 太平洋の嵐３SaveData, False) 'フォルダ内の全バイト配列を書き込む
        Else
            MsgBox("ファイルを開いていないので、セーブできるデータがありません")
        End If
    End Sub
    ''' <summary>
    ''' 名前を付けて保存では拡張子がＤＡＴではないセーブファイルを保存できない。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 名前を付けて保存AToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 名前を付けて保存AToolStripMenuItem1.Click
        根拠地メッセージTextBox.Text = ""
        ' Unlike the open dialog, this one always starts in Documents and ignores 目的ファイルのディレクトリ.
        Dim saveFileDialog = New SaveFileDialog()
        saveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        saveFileDialog.Filter = "SAVE Files (*.DAT)|*.DAT"
        If saveFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            セーブファイル名 = saveFileDialog.FileName
            ' Len gives the length of the chosen name, and a non-zero value passes this test.
            If Len(セーブファイル名) Then
                Dim sBefore As String, sRight As String

                ' Only the last four characters are compared with ".DAT"; the "SAVE" prefix
                ' required when opening is not checked here.
                sBefore = Microsoft.VisualBasic.Right(セーブファイル名, 10)
                'AAAAAAAA.DAT
                sRight = Microsoft.VisualBasic.Right(sBefore, 4)
                ' .DAT
                If sRight = ".DAT" Then
                    ' The guard here is the buffer itself rather than 目的ファイルオープン, so after a
                    ' rejected open the restored previous data can still be saved under a new
                    ' name.
                    If 太平洋の嵐３SaveData IsNot Nothing Then
                        My.Computer.FileSystem.WriteAllBytes(セーブファイル名, 太平洋の嵐３SaveData, False) 'フォルダ内の全バイト配列を書き込む
                    Else
                        MsgBox("ファイルを開いていないので、セーブできるデータがありません")
                    End If
                Else
                    MsgBox("拡張子がＤＡＴではない")
                End If
            Else
                MsgBox("エラー？")
            End If
        Else
            MsgBox("キャンセルされた")
        End If
    End Sub
    Private Sub 終了XToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 終了XToolStripMenuItem1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' When 根拠地整備表示数値変更フラッグ is 1, the edited values are redrawn from the buffer through 画面再表示 and
    ''' the base selection is kept; otherwise the selection and the text are cleared. Unlike
    ''' 決定Button, this handler leaves the flag unchanged.
    ''' </summary>
    Private Sub キャンセルButton_MouseClick(sender As Object, e As MouseEventArgs) Handles キャンセルButton.MouseClick
        根拠地メッセージTextBox.Text = ""
        If 根拠地整備表示数値変更フラッグ = 1 Then
            根拠地整備バックカラー変更白()
            画面再表示()
            根拠地ComboBox.Enabled = True
            支配国識別フィルターCheckBox.Enabled = True
            支配国名ComboBox.Enabled = True
        Else
            根拠地整備バックカラー変更白()
            根拠地ComboBox.Enabled = True
            支配国識別フィルターCheckBox.Enabled = True
            支配国名ComboBox.Enabled = True
            根拠地ComboBox.SelectedIndex = -1
            支配国名ComboBox.ResetText()
            根拠地整備画面文字クリア()
        End If
    End Sub
    ''' <summary>
    ''' With the flag at 1, データ変更 runs before 画面再表示, so the redisplay shows the values just written
    ''' to the buffer; both branches then reset the flag to 0.
    ''' </summary>
    Private Sub 決定Button_Click(sender As Object, e As EventArgs) Handles 決定Button.Click
        根拠地メッセージTextBox.Text = ""
        If 根拠地整備表示数値変更フラッグ = 1 Then
            データ変更()
            根拠地メッセージTextBox.Text = "データを修正しました"
            根拠地整備バックカラー変更白()
            根拠地ComboBox.Enabled = True
            支配国識別フィルターCheckBox.Enabled = True
            支配国名ComboBox.Enabled = True
            画面再表示()
            根拠地整備表示数値変更フラッグ = 0
        Else
            根拠地整備バックカラー変更白()
            根拠地整備画面文字クリア()
            根拠地ComboBox.Enabled = True
            支配国識別フィルターCheckBox.Enabled = True
            支配国名ComboBox.Enabled = True
            根拠地ComboBox.SelectedIndex = -1
            支配国名ComboBox.ResetText()
            根拠地整備表示数値変更フラッグ = 0
        End If
    End Sub
    ''' <summary>
    ''' Reads up to 12 characters from byte offset 20 and accepts the file only if the text exactly
    ''' equals one of the 14 names in シナリオ. This method does not clear 目的ファイルオープン itself and relies
    ''' on the caller having set it to 0.
    ''' </summary>
    Private Sub シナリオ名確認()
        Dim シナリオ名文字数 As Integer, シナリオ名の位置 As Integer
        シナリオ名文字数 = 12
        シナリオ名の位置 = 20
        シナリオ名 = 文字列作成(シナリオ名の位置, シナリオ名文字数)
        ' An empty result, for example when the byte at offset 20 is 0, skips the comparison and
        ' leaves シナリオ名 empty.
        If シナリオ名.Length Then
            ' グランドキャンペーン
            ' バーチャルキャンペーン
            ' 北方侵攻作戦
            ' ボックス
            ' ソロモンの悪夢
            ' 絶対国防圏
            ' 米本土爆撃戦
            ' パナマ
            ' 帝国崩壊
            ' 捷一号
            ' 真菊水作戦
            ' 帝都防空戦
            ' 成層圏１９４６
            ' コロネット作戦
            シナリオ(0) = "グランドキャンペーン"
            シナリオ(1) = "バーチャルキャンペーン"
            シナリオ(2) = "北方侵攻作戦"
            シナリオ(3) = "ボックスフォーメーション"
            シナリオ(4) = "ソロモンの悪夢"
            シナリオ(5) = "絶対国防圏"
            シナリオ(6) = "米本土爆撃戦"
            シナリオ(7) = "パナマ運河攻撃作戦"
            シナリオ(8) = "帝国崩壊点"
            シナリオ(9) = "捷一号作戦"
            シナリオ(10) = "真菊水作戦"
            シナリオ(11) = "帝都防空戦"
            シナリオ(12) = "成層圏１９４６"
            シナリオ(13) = "コロネット作戦"
            ' The comparison is exact, so the full names held in シナリオ must match; a shorter form
            ' such as "パナマ" would not match.
            For x As Integer = 0 To 13
                If シナリオ名 = シナリオ(x) Then
                    目的ファイルオープン = 1
                    Exit For
                End If
            Next x
            If 目的ファイルオープン = 1 Then
                太平洋マップ = 0
                ' 太平洋マップ is set to 1 only for names starting with "米" or "パ", which among the 14
                ' names are 米本土爆撃戦 and パナマ運河攻撃作戦; every other match gives 0.
                If Microsoft.VisualBasic.Left(シナリオ名, 1) = "米" OrElse Microsoft.VisualBasic.Left(シナリオ名, 1) = "パ" Then
                    太平洋マップ = 1
                End If
            Else
                シナリオ名 = ""
            End If
        Else
            シナリオ名 = ""
        End If
    End Sub
    ''' <summary>
    ''' Decodes Shift-JIS text from the buffer, starting at オフセット and reading up to 文字数 characters,
    ''' not bytes, so 12 double-byte characters use 24 bytes.
    ''' </summary>
    Private Function 文字列作成(オフセット As Integer, 文字数 As Integer) As String
        Dim temp As String, xx As Integer, SJISコード１, SJISコード２ As Byte, SJISコード As Integer
        temp = ""
        xx = オフセット
        For x As Integer = 0 To 文字数 - 1
            SJISコード１ = 太平洋の嵐３SaveData(xx)
            ' The ranges 129–159 and 224–239 (0x81–0x9F and 0xE0–0xEF) are the Shift-JIS lead-byte
            ' ranges that this test treats as the first half of a two-byte character.
            If (SJISコード１ >= 129 And SJISコード１ <= 159) Or _
               (SJISコード１ >= 224 And SJISコード１ <= 239) Then
                SJISコード２ = 太平洋の嵐３SaveData(xx + 1)
                xx += 2
            Else
                ' A zero byte ends the string early; it is tested only in the single-byte branch,
                ' because a lead byte is never 0.
                If SJISコード１ = 0 Then
                    Exit For
                End If
                ' A single-byte character is moved into the low half so that the combined code
                ' below equals the byte itself.
                SJISコード２ = SJISコード１
                SJISコード１ = 0
                xx += 1
            End If
            ' For example, bytes 0x83 and 0x4F combine to 0x834F = 33615, and Chr turns that value
            ' into a character using the system's ANSI code page.
            SJISコード = SJISコード１ * 256 + SJISコード２
            temp = temp & (Chr(SJISコード).ToString)
        Next x
        文字列作成 = temp
    End Function
    ''' <summary>
    ''' Splits a value into its low byte in バイト１ and its next byte in バイト２; for example, 300 gives
    ''' 300 Mod 256 = 44, and (300 − 44) / 256 = 1.
    ''' </summary>
    Private Sub リトルエンディアン化(data As Integer)
        Dim mod256data, div256data As UInteger
        mod256data = data Mod 256
        バイト１ = mod256data
        ' Subtracting the remainder first makes the "/" division exact, so the conversion back to
        ' an integer type has nothing to round.
        div256data = data - mod256data
        div256data = div256data / 256
        バイト２ = div256data
    End Sub
    ''' <summary>
    ''' The byte widens to an Integer in the range 0–255, and no sign is applied.
    ''' </summary>
    Private Function 数値１バイトリード(x_index As Integer) As Integer
        Dim pz As Byte, result As Integer
        pz = 太平洋の嵐３SaveData(x_index)
        result = pz
        数値１バイトリード = result
    End Function
    ''' <summary>
    ''' Little-endian read: the byte at index is the low byte, so 0x2C followed by 0x01 gives 1 ×
    ''' 256 + 44 = 300.
    ''' </summary>
    Public Function 数値２バイトリード(index As Integer) As Integer
        Dim result As UInt32
        Dim kkk As Byte
        Dim hhh As Byte
        result = 0
        kkk = 0
        hhh = 0
        kkk = 太平洋の嵐３SaveData(index)
        hhh = 太平洋の嵐３SaveData(index + 1)
        result = hhh * 256 + kkk
        数値２バイトリード = result
    End Function
    ''' <summary>
    ''' Little-endian read of four bytes, lowest first, with the top byte held as UInt32 so that
    ''' 16777216 times it stays unsigned.
    ''' </summary>
    Public Function 数値４バイトリード(index As Integer) As UInt32
        Dim result As UInt32
        Dim kkk As Byte
        Dim hhh As Byte
        Dim zyo As Byte
        Dim uzyo As UInt32
        result = 0
        kkk = 0
        hhh = 0
        zyo = 0
        uzyo = 0
        kkk = 太平洋の嵐３SaveData(index)
        hhh = 太平洋の嵐３SaveData(index + 1)
        zyo = 太平洋の嵐３SaveData(index + 2)
        uzyo = 太平洋の嵐３SaveData(index + 3)
        result = uzyo * 16777216 + zyo * 65536 + hhh * 256 + kkk
        数値４バイトリード = result
    End Function
    ''' <summary>
    ''' Stores one byte; the data is expected to lie in 0–255, because the conversion to Byte does
    ''' not wrap larger values.
    ''' </summary>
    Private Sub データ１バイトライト(x_index As Integer, data As Integer)
        Dim pz As Byte
        pz = data
        太平洋の嵐３SaveData(x_index) = pz
    End Sub
    ''' <summary>
    ''' Pairs with 数値２バイトリード: the low byte goes at x_index and the high byte at x_index + 1, so
    ''' writing 300 stores 44 and then 1.
    ''' </summary>
    Private Sub データ２バイトライト(x_index As Integer, data As Integer)
        Dim pz1, pz2 As Byte
        リトルエンディアン化(data)
        pz1 = バイト１
        pz2 = バイト２
        太平洋の嵐３SaveData(x_index) = pz1
        太平洋の嵐３SaveData(x_index + 1) = pz2
    End Sub
    ''' <summary>
    ''' Fills the shared byte fields in high-to-low order, with バイト１ as the highest byte. This is
    ''' the opposite of リトルエンディアン化, which puts the low byte in バイト１, so callers must store the
    ''' fields in reverse order.
    ''' </summary>
    Private Sub バイト分解(バイト数 As Integer, データ As Integer)
        'データはほぼ全て１バイト以下の量になるはずだから、マイナス値は考慮してない
        Dim data32, mod65536data32, div65536data32, div256data32, mod256data As UInt32
        ' With バイト数 above 0, 0x01020304 (16909060) splits into 772 and 258 × 65536, giving バイト４=4,
        ' バイト３=3, バイト２=2 and バイト１=1.
        data32 = データ
        If バイト数 > 0 Then
            mod65536data32 = data32 Mod 65536
            div65536data32 = data32 - mod65536data32
            mod256data = mod65536data32 Mod 256
            バイト４ = mod256data
            div256data32 = mod65536data32 - mod256data
            div256data32 = div256data32 / 256
            バイト３ = div256data32
            div65536data32 = div65536data32 / 65536
            mod256data = div65536data32 Mod 256
            バイト２ = mod256data
            mod65536data32 = div65536data32 - mod256data
            div256data32 = mod65536data32 / 256
            バイト１ = div256data32
        Else
            ' With バイト数 at 0 or below, only two bytes are produced: バイト２ gets the low byte and
            ' バイト１ the high byte.
            mod256data = data32 Mod 256
            バイト２ = mod256data
            div256data32 = data32 - mod256data
            div256data32 = div256data32 / 256
            バイト１ = div256data32
        End If
    End Sub
    ''' <summary>
    ''' 配列変数宣言の最大数、太平洋マップ131(１３２)　または　西海岸マップ33(３４)
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub マップ_Load()

        根拠地名太平洋マップ(0) = "アキャブ"
        根拠地名太平洋マップ(1) = "アダック"
        根拠地名太平洋マップ(2) = "アッツ"
        根拠地名太平洋マップ(3) = "アッズ"
        根拠地名太平洋マップ(4) = "アンザン"
        根拠地名太平洋マップ(5) = "硫黄島"
        根拠地名太平洋マップ(6) = "イマン"
        根拠地名太平洋マップ(7) = "イルクーツク"
        根拠地名太平洋マップ(8) = "インパール"
        根拠地名太平洋マップ(9) = "ウェーク"
        根拠地名太平洋マップ(10) = "ウェワク"
        根拠地名太平洋マップ(11) = "ウランバートル"
        根拠地名太平洋マップ(12) = "ウラジオストーク"
        根拠地名太平洋マップ(13) = "ウルシー"
        根拠地名太平洋マップ(14) = "大阪"
        根拠地名太平洋マップ(15) = "沖縄"
        根拠地名太平洋マップ(16) = "ガダルカナル"
        根拠地名太平洋マップ(17) = "カビエン"
        根拠地名太平洋マップ(18) = "カルカッタ"
        根拠地名太平洋マップ(19) = "カントン"
        根拠地名太平洋マップ(20) = "キスカ"
        根拠地名太平洋マップ(21) = "グァム"
        根拠地名太平洋マップ(22) = "クェゼリン"
        根拠地名太平洋マップ(23) = "クーパン"
        根拠地名太平洋マップ(24) = "呉"
        根拠地名太平洋マップ(25) = "ケイリン"
        根拠地名太平洋マップ(26) = "ケンダリー"
        根拠地名太平洋マップ(27) = "コレヒドール"
        根拠地名太平洋マップ(28) = "コロンボ"
        根拠地名太平洋マップ(29) = "コンメイ"
        根拠地名太平洋マップ(30) = "サイゴン"
        根拠地名太平洋マップ(31) = "サイパン"
        根拠地名太平洋マップ(32) = "札幌"
        根拠地名太平洋マップ(33) = "サルミ"
        根拠地名太平洋マップ(34) = "サモア"
        根拠地名太平洋マップ(35) = "サンジャック"
        根拠地名太平洋マップ(36) = "ジャカルタ"
        根拠地名太平洋マップ(37) = "シャンハイ"
        根拠地名太平洋マップ(38) = "ジュウケイ"
        根拠地名太平洋マップ(39) = "ショウヨウ"
        根拠地名太平洋マップ(40) = "ジョンストン"
        根拠地名太平洋マップ(41) = "シンガポール"
        根拠地名太平洋マップ(42) = "シンキョウ"
        根拠地名太平洋マップ(43) = "シンゴウ"
        根拠地名太平洋マップ(44) = "シンゴラ"
        根拠地名太平洋マップ(45) = "スコボロジ"
        根拠地名太平洋マップ(46) = "スラバヤ"
        根拠地名太平洋マップ(47) = "セイト"
        根拠地名太平洋マップ(48) = "仙台"
        根拠地名太平洋マップ(49) = "ソウル"
        根拠地名太平洋マップ(50) = "ソロン"
        根拠地名太平洋マップ(51) = "ソンゴ"
        根拠地名太平洋マップ(52) = "タイペイ"
        根拠地名太平洋マップ(53) = "ダイレン"
        根拠地名太平洋マップ(54) = "タウイタウイ"
        根拠地名太平洋マップ(55) = "タウンスビル"
        根拠地名太平洋マップ(56) = "タカオ"
        根拠地名太平洋マップ(57) = "ダッチハーバー"
        根拠地名太平洋マップ(58) = "ダバオ"
        根拠地名太平洋マップ(59) = "タラワ"
        根拠地名太平洋マップ(60) = "チタ"
        根拠地名太平洋マップ(61) = "父島"
        根拠地名太平洋マップ(62) = "チチハル"
        根拠地名太平洋マップ(63) = "チッタゴン"
        根拠地名太平洋マップ(64) = "チャムス"
        根拠地名太平洋マップ(65) = "チラチャップ"
        根拠地名太平洋マップ(66) = "デリー"
        根拠地名太平洋マップ(67) = "トウアン"
        根拠地名太平洋マップ(68) = "東京"
        根拠地名太平洋マップ(69) = "トラック"
        根拠地名太平洋マップ(70) = "ナウル"
        根拠地名太平洋マップ(71) = "長崎"
        根拠地名太平洋マップ(72) = "名古屋"
        根拠地名太平洋マップ(73) = "ナンキン"
        根拠地名太平洋マップ(74) = "ナンネイ"
        根拠地名太平洋マップ(75) = "新潟"
        根拠地名太平洋マップ(76) = "ニコバル"
        根拠地名太平洋マップ(77) = "ニューカレドニア"
        根拠地名太平洋マップ(78) = "ネルチンスク"
        根拠地名太平洋マップ(79) = "ハイラル"
        根拠地名太平洋マップ(80) = "バギオ"
        根拠地名太平洋マップ(81) = "ハノイ"
        根拠地名太平洋マップ(82) = "ハバロフスク"
        根拠地名太平洋マップ(83) = "パラオ"
        根拠地名太平洋マップ(84) = "バリクパパン"
        根拠地名太平洋マップ(85) = "ハルピン"
        根拠地名太平洋マップ(86) = "パルミュラ"
        根拠地名太平洋マップ(87) = "パレンバン"
        根拠地名太平洋マップ(88) = "ハワイ"
        根拠地名太平洋マップ(89) = "ハンカオ"
        根拠地名太平洋マップ(90) = "バンコク"
        根拠地名太平洋マップ(91) = "バンジェルマシン"
        根拠地名太平洋マップ(92) = "ビアク"
        根拠地名太平洋マップ(93) = "ブイン"
        根拠地名太平洋マップ(94) = "フィジー"
        根拠地名太平洋マップ(95) = "フーコン"
        根拠地名太平洋マップ(96) = "プサン"
        根拠地名太平洋マップ(97) = "ブシュン"
        根拠地名太平洋マップ(98) = "ブナ"
        根拠地名太平洋マップ(99) = "ブルネイ"
        根拠地名太平洋マップ(100) = "ペキン"
        根拠地名太平洋マップ(101) = "ペトロパウロスク"
        根拠地名太平洋マップ(102) = "ペナン"
        根拠地名太平洋マップ(103) = "ぺリリュー"
        根拠地名太平洋マップ(104) = "ホウテン"
        根拠地名太平洋マップ(105) = "ボタンコウ"
        根拠地名太平洋マップ(106) = "ポートモレスビー"
        根拠地名太平洋マップ(107) = "ポートダーウィン"
        根拠地名太平洋マップ(108) = "ポナペ"
        根拠地名太平洋マップ(109) = "ホーランディア"
        根拠地名太平洋マップ(110) = "ホロムシロ"
        根拠地名太平洋マップ(111) = "ホンコン"
        根拠地名太平洋マップ(112) = "舞鶴"
        根拠地名太平洋マップ(113) = "前橋"
        根拠地名太平洋マップ(114) = "マーカス"
        根拠地名太平洋マップ(115) = "マダン"
        根拠地名太平洋マップ(116) = "マドラス"
        根拠地名太平洋マップ(117) = "マニラ"
        根拠地名太平洋マップ(118) = "マンダレー"
        根拠地名太平洋マップ(119) = "ミッドウェイ"
        根拠地名太平洋マップ(120) = "室蘭"
        根拠地名太平洋マップ(121) = "メダン"
        根拠地名太平洋マップ(122) = "メジュロ"
        根拠地名太平洋マップ(123) = "メナド"
        根拠地名太平洋マップ(124) = "八幡"
        根拠地名太平洋マップ(125) = "横須賀"
        根拠地名太平洋マップ(126) = "ラエ"
        根拠地名太平洋マップ(127) = "ラバウル"
        根拠地名太平洋マップ(128) = "ラングーン"
        根拠地名太平洋マップ(129) = "リンガ"
        根拠地名太平洋マップ(130) = "ルンガ"
        根拠地名太平洋マップ(131) = "レイテ"

        '基地名インデックスは複数使われている未使用にしたい場所を表すモノで、ゲーム内容と記号の対応を以下に掲げる
        '基地名太平洋マップインデックス(0, 番号) ＝ 番号、但し基地名太平洋マップインデックス(.,.)≠(0,0)
        '基地名太平洋マップインデックス(1, 番号) ＝ ラインデータ消去データ長さ(10個ずつ加算)、但し基地名太平洋マップインデックス(.,.)≠(0,0)
        '基地名太平洋マップインデックス(2, 番号) ＝ 未使用番号
        '番号は太平洋マップの順番に丸囲み数字と同じ番号を指定し、未使用番号にはゲームシナリオと同じ番号を指定

        For 基地名インデックスループ As Integer = 0 To 131
            根拠地名太平洋マップインデックス(1, 基地名インデックスループ) = 0
            根拠地名太平洋マップインデックス(2, 基地名インデックスループ) = 0
        Next 基地名インデックスループ

        根拠地名太平洋マップインデックス(1, 4) = 1
        'アンザン
        根拠地名太平洋マップインデックス(1, 6) = 1
        'イマン
        根拠地名太平洋マップインデックス(1, 7) = 1
        'イルクーツク
        根拠地名太平洋マップインデックス(1, 8) = 1
        'インパール
        根拠地名太平洋マップインデックス(1, 11) = 1
        'ウランバートル
        根拠地名太平洋マップインデックス(2, 22) = 2
        'クェゼリン
        根拠地名太平洋マップインデックス(2, 24) = 2
        '呉
        根拠地名太平洋マップインデックス(1, 25) = 1
        'ケイリン
        根拠地名太平洋マップインデックス(1, 29) = 1
        'コンメイ
        根拠地名太平洋マップインデックス(1, 30) = 1
        'サイゴン
        根拠地名太平洋マップインデックス(1, 32) = 1
        '札幌
        根拠地名太平洋マップインデックス(1, 38) = 1
        'ジュウケイ
        根拠地名太平洋マップインデックス(1, 39) = 1
        'ショウヨウ
        根拠地名太平洋マップインデックス(2, 41) = 2
        'シンガポール
        根拠地名太平洋マップインデックス(1, 42) = 1
        'シンキョウ
        根拠地名太平洋マップインデックス(1, 43) = 1
        'シンゴウ
        根拠地名太平洋マップインデックス(1, 45) = 1
        'スコボロジ
        根拠地名太平洋マップインデックス(1, 47) = 1
        'セイト
        根拠地名太平洋マップインデックス(1, 49) = 1
        'ソウル
        根拠地名太平洋マップインデックス(1, 51) = 1
        'ソンゴ
        根拠地名太平洋マップインデックス(1, 60) = 1
        'チタ
        根拠地名太平洋マップインデックス(1, 62) = 1
        'チチハル
        根拠地名太平洋マップインデックス(1, 64) = 1
        'チャムス
        根拠地名太平洋マップインデックス(1, 67) = 1
        'トウアン
        根拠地名太平洋マップインデックス(2, 69) = 2
        'トラック
        根拠地名太平洋マップインデックス(2, 71) = 2
        '長崎
        根拠地名太平洋マップインデックス(2, 72) = 1
        '名古屋
        根拠地名太平洋マップインデックス(1, 73) = 1
        'ナンキン
        根拠地名太平洋マップインデックス(1, 74) = 1
        'ナンネイ
        根拠地名太平洋マップインデックス(1, 78) = 1
        'ネルチンスク
        根拠地名太平洋マップインデックス(1, 79) = 1
        'ハイラル
        根拠地名太平洋マップインデックス(1, 81) = 1
        'ハノイ
        根拠地名太平洋マップインデックス(1, 82) = 1
        'ハバロフスク
        根拠地名太平洋マップインデックス(1, 85) = 1
        'ハルピン
        根拠地名太平洋マップインデックス(1, 89) = 1
        'ハンカオ
        根拠地名太平洋マップインデックス(1, 95) = 1
        'フーコン
        根拠地名太平洋マップインデックス(1, 97) = 1
        'ブシュン
        根拠地名太平洋マップインデックス(1, 100) = 1
        'ペキン
        根拠地名太平洋マップインデックス(1, 104) = 1
        'ホウテン
        根拠地名太平洋マップインデックス(1, 105) = 1
        'ボタンコウ
        根拠地名太平洋マップインデックス(2, 112) = 2
        '舞鶴
        '前橋は一つ目と二つ目を備える
        根拠地名太平洋マップインデックス(1, 113) = 1
        根拠地名太平洋マップインデックス(2, 113) = 1
        '前橋
        'マーカスは路線バグが発生し、路線削除出来ない地点でもあります。
        'クリター編集時にマーカス（根拠地名太平洋マップインデックス(1, 114) = 0)
        '未使用(根拠地名太平洋マップインデックス(2, 114) = 0)
        '両方をゼロにすると削除できて地域で素敵レーダーは働きます
        根拠地名太平洋マップインデックス(1, 118) = 1
        'マンダレー
        根拠地名太平洋マップインデックス(2, 125) = 2
        '横須賀

        根拠地名西海岸マップ(0) = "アダック"
        根拠地名西海岸マップ(1) = "アッツ"
        根拠地名西海岸マップ(2) = "アンカレッジ"
        根拠地名西海岸マップ(3) = "ウェーク"
        根拠地名西海岸マップ(4) = "エドモント"
        根拠地名西海岸マップ(5) = "オクデン"
        根拠地名西海岸マップ(6) = "キスカ"
        根拠地名西海岸マップ(7) = "クェゼリン"
        根拠地名西海岸マップ(8) = "グァテマラ"
        根拠地名西海岸マップ(9) = "コーハパスクリスティ"
        根拠地名西海岸マップ(10) = "サクラメント"
        根拠地名西海岸マップ(11) = "サモア"
        根拠地名西海岸マップ(12) = "サンアントニオ"
        根拠地名西海岸マップ(13) = "サンディエゴ"
        根拠地名西海岸マップ(14) = "サンフランシスコ"
        根拠地名西海岸マップ(15) = "シアトル"
        根拠地名西海岸マップ(16) = "ジョンストン"
        根拠地名西海岸マップ(17) = "タコマ"
        根拠地名西海岸マップ(18) = "タラワ"
        根拠地名西海岸マップ(19) = "ダッチハーバー"
        根拠地名西海岸マップ(20) = "ナウル"
        根拠地名西海岸マップ(21) = "ニューカレドニア"
        根拠地名西海岸マップ(22) = "ハワイ"
        根拠地名西海岸マップ(23) = "パナマ"
        根拠地名西海岸マップ(24) = "パルミュラ"
        根拠地名西海岸マップ(25) = "フィージー"
        根拠地名西海岸マップ(26) = "フェニックス"
        根拠地名西海岸マップ(27) = "ホイズ"
        根拠地名西海岸マップ(28) = "ポートランド"
        根拠地名西海岸マップ(29) = "ミッドウェイ"
        根拠地名西海岸マップ(30) = "メキシコシティ"
        根拠地名西海岸マップ(31) = "メジュロ"
        根拠地名西海岸マップ(32) = "ラスベガス"
        根拠地名西海岸マップ(33) = "ロスアンジェルス"

        ' Rows 1 and 2 of all 34 entries are cleared first, so any entry not set below ends at 0;
        ' row 0 is not touched by this method.
        For 基地名インデックスループ As Integer = 0 To 33
            根拠地名西海岸マップインデックス(1, 基地名インデックスループ) = 0
            根拠地名西海岸マップインデックス(2, 基地名インデックスループ) = 0
        Next 基地名インデックスループ

        根拠地名西海岸マップインデックス(1, 4) = 1
        'エドモント
        根拠地名西海岸マップインデックス(1, 5) = 1
        'オクデン
        根拠地名西海岸マップインデックス(2, 7) = 2
        'クェゼリン
        根拠地名西海岸マップインデックス(1, 8) = 1
        'グァテマラ
        根拠地名西海岸マップインデックス(1, 10) = 1
        'サクラメント
        根拠地名西海岸マップインデックス(1, 12) = 1
        'サンアントニオ
        根拠地名西海岸マップインデックス(1, 17) = 1
        根拠地名西海岸マップインデックス(2, 17) = 1
        'タコマ
        'クリター編集時にタコマ（根拠地名西海岸マップインデックス(1, 17) = 1)
        '未使用(根拠地名西海岸マップインデックス(2, 17) = 0)
        '片方をゼロにすると削除できるに地域で素敵レーダーは働きます
        根拠地名西海岸マップインデックス(2, 22) = 2
        'ハワイ
        根拠地名西海岸マップインデックス(2, 23) = 3
        'パナマ
        根拠地名西海岸マップインデックス(1, 26) = 1
        'フェニックス
        根拠地名西海岸マップインデックス(1, 27) = 1
        'ホイズ
        根拠地名西海岸マップインデックス(1, 28) = 1
        'ポートランド
        根拠地名西海岸マップインデックス(1, 30) = 1
        'メキシコシティ
        根拠地名西海岸マップインデックス(1, 32) = 1
        'ラスベガス
    End Sub
    ''' <summary>
    ''' 基地名を求め、索敵ラインが存在するかどうか確認し、存在すれば値１を加算する
    ''' </summary>
    ''' <param name="index">目的の根拠地である開始アドレスをindex値として与える</param>
    ''' <param name="sign">値０なら基地名をindex+15から8文字、索敵ラインをindex+360から読み、値１なら基地名をindex+57から10文字、索敵ラインをindex+132から読む。</param>
    ''' <remarks></remarks>
    Public Sub 索敵ライン数(index As Integer, sign As Integer)
        ' Counts the occupied slots in twelve fixed-stride slots of one base record and records
        ' each one in 根拠地索敵ライン. Both outputs are cleared at the start of each call.
        Dim shikon As Byte, findAdd As Integer
        索敵ライン増加数回答 = 0
        索敵基地名回答 = ""
        ' The sign value only chooses the layout; any value other than 0 uses the offsets of the
        ' second branch.
        If sign = 0 Then
            索敵基地名回答 = 文字列作成(index + 15, 8)
            findAdd = index + 360
        Else
            索敵基地名回答 = 文字列作成(index + 57, 10)
            findAdd = index + 132
        End If
        ' For example, with sign 0 the slots tested are at index+360, index+370 and so on up to
        ' index+470.
        For ライン As Integer = 0 To 11
            shikon = 太平洋の嵐３SaveData(findAdd)
            ' Only the first byte of each slot is tested, and 0xFF marks the slot as empty.
            If shikon <> &HFF Then
                索敵ライン増加数回答 = 索敵ライン増加数回答 + 1
                根拠地索敵ライン(ライン) = 1
            Else
                根拠地索敵ライン(ライン) = 0
            End If
            ' Each slot is 10 bytes long, so the next slot's first byte is 10 bytes further on.
            findAdd += 10
        Next ライン
    End Sub
    Private Sub 根拠地索敵ラインLabel_Click(sender As Object, e As EventArgs) Handles 根拠地索敵ラインLabel.Click
        根拠地索敵ライン表示()
    End Sub
End Class
