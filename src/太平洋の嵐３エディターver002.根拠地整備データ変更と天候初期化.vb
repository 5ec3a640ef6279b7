Imports System.Runtime.InteropServices 'プリンター関連
Imports System.Drawing.Printing 'プリンター関連
Imports System.Text 'コードページ指定
Imports System.IO.File

Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

#Region "根拠地情報クラス"

    ''' <summary>
    ''' Opens the number dialog for bomber skill 1. An accepted, changed value is kept in 爆撃機練度１入力値
    ''' and the box is marked red for データ変更 to write.
    ''' </summary>
    Private Sub 爆撃機練度１TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 爆撃機練度１TextBox.MouseClick
        根拠地メッセージTextBox.Text = ""
        ' Holds the value from before the dialog opens. Only a different entry marks the box red,
        ' so an unchanged one is skipped by データ変更.
        Dim 初期値読込み格納庫 As Integer
        ' With no base selected, nothing is opened and a prompt is shown instead.
        If 根拠地ComboBox.SelectedIndex <> -1 Then
            初期値読込み格納庫 = 爆撃機練度１入力値
            Dim 数値入力フォーム As New 数値入力フォームver002
            数値入力フォーム.Opener = Me
            FormNumber = 0
            数値入力フォーム.FormNumber = FormNumber
            数値入力フォーム.ＭＡＸ入力数字 = 9999
            数値入力フォーム.入力以前の数値 = 爆撃機練度１入力値
            数値入力フォーム.泊地無限フラッグ = 0
            ' Cancel or any other result leaves both the box and the stored value unchanged.
            If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 <> 初期値読込み格納庫 Then
                    受付拒否()
                    爆撃機練度１TextBox.BackColor = System.Drawing.Color.Red
                    爆撃機練度１TextBox.Text = 入力数字
                    爆撃機練度１入力値 = 入力数字
                End If
            End If
            数値入力フォーム.Dispose()
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub

    ''' <summary>
    ''' Writes every field whose box is red back into 太平洋の嵐３SaveData and turns the box white again,
    ''' so each change is written once. Fields left white are not touched. A base must be selected,
    ''' because the combo index is used directly as a subscript of 根拠地バッファ.
    ''' </summary>
    Private Sub データ変更()
        根拠地セレクト_インデックス = 根拠地ComboBox.SelectedIndex
        根拠地インデックス = 根拠地バッファ(0, 根拠地セレクト_インデックス)
        ' Every writer below adds its offset to 根拠地インデックス, so the two lines above must run before
        ' any of them.
        If 飛行場TextBox.BackColor = Color.Red Then
            飛行場TextBox.BackColor = Color.White
            飛行場データ変更()
        End If
        If 平地TextBox.BackColor = Color.Red Then
            平地TextBox.BackColor = Color.White
            平地データ変更()
        End If
        If 泊地TextBox.BackColor = Color.Red Then
            泊地TextBox.BackColor = Color.White
            泊地データ変更()
        End If
        If 防御施設TextBox.BackColor = Color.Red Then
            防御施設TextBox.BackColor = Color.White
            防御施設データ変更()
        End If
        If 工場種類TextBox.BackColor = Color.Red Then
            工場種類TextBox.BackColor = Color.White
            工場種類データ変更()
        End If
        ' A box showing the form's background colour is treated as not in use: its value is forced
        ' to 0 and written back on every pass, whatever it held before.
        If 工場最大能力TextBox.BackColor = CType(フォームバックカラー, Color) Then
            工場最大能力入力値 = 0
            工場最大能力データ変更()
        End If
        If 工場最大能力TextBox.BackColor = Color.Red Then
            工場最大能力データ変更()
            工場最大能力TextBox.BackColor = Color.White
        End If
        ' Same rule as the maximum capacity: a box in the background colour stores 0.
        If 工場現在能力TextBox.BackColor = CType(フォームバックカラー, Color) Then
            工場現在能力入力値 = 0
            工場現在能力データ変更()
        End If
        If 工場現在能力TextBox.BackColor = Color.Red Then
            工場現在能力データ変更()
            工場現在能力TextBox.BackColor = Color.White
        End If
        If 資源種類TextBox.BackColor = Color.Red Then
            資源種類TextBox.BackColor = Color.White
            資源種類データ変更()
        End If
        ' Same rule for production: a box in the background colour stores 0 in all four bytes.
        If 資源生産TextBox.BackColor = CType(フォームバックカラー, Color) Then
            資源生産入力値 = 0
            資源生産データ変更()
        End If
        If 資源生産TextBox.BackColor = Color.Red Then
            資源生産データ変更()
            資源生産TextBox.BackColor = Color.White
        End If
        If 戦闘部隊TextBox.BackColor = Color.Red Then
            戦闘部隊TextBox.BackColor = Color.White
            戦闘部隊データ変更()
        End If
        If 設営部隊TextBox.BackColor = Color.Red Then
            設営部隊TextBox.BackColor = Color.White
            設営部隊データ変更()
        End If
        If 整備部隊TextBox.BackColor = Color.Red Then
            整備部隊TextBox.BackColor = Color.White
            整備部隊データ変更()
        End If
        If 食料TextBox.BackColor = Color.Red Then
            食料TextBox.BackColor = Color.White
            食料データ変更()
        End If
        If 原油TextBox.BackColor = Color.Red Then
            原油TextBox.BackColor = Color.White
            原油データ変更()
        End If
        If 鉄鉱石TextBox.BackColor = Color.Red Then
            鉄鉱石TextBox.BackColor = Color.White
            鉄鉱石データ変更()
        End If
        If ボーキサイトTextBox.BackColor = Color.Red Then
            ボーキサイトTextBox.BackColor = Color.White
            ボーキサイトデータ変更()
        End If
        If 石炭TextBox.BackColor = Color.Red Then
            石炭TextBox.BackColor = Color.White
            石炭データ変更()
        End If
        If 弾薬TextBox.BackColor = Color.Red Then
            弾薬TextBox.BackColor = Color.White
            弾薬データ変更()
        End If
        If 重油TextBox.BackColor = Color.Red Then
            重油TextBox.BackColor = Color.White
            重油データ変更()
        End If
        If ガソリンTextBox.BackColor = Color.Red Then
            ガソリンTextBox.BackColor = Color.White
            ガソリンデータ変更()
        End If
        If 鉄TextBox.BackColor = Color.Red Then
            鉄TextBox.BackColor = Color.White
            鉄データ変更()
        End If
        If アルミTextBox.BackColor = Color.Red Then
            アルミTextBox.BackColor = Color.White
            アルミデータ変更()
        End If
        If 戦闘機練度４TextBox.BackColor = Color.Red Then
            戦闘機練度４TextBox.BackColor = Color.White
            戦闘機練度４データ変更()
        End If
        If 戦闘機練度３TextBox.BackColor = Color.Red Then
            戦闘機練度３TextBox.BackColor = Color.White
            戦闘機練度３データ変更()
        End If
        If 戦闘機練度２TextBox.BackColor = Color.Red Then
            戦闘機練度２TextBox.BackColor = Color.White
            戦闘機練度２データ変更()
        End If
        If 戦闘機練度１TextBox.BackColor = Color.Red Then
            戦闘機練度１TextBox.BackColor = Color.White
            戦闘機練度１データ変更()
        End If
        If 爆撃機練度４TextBox.BackColor = Color.Red Then
            爆撃機練度４TextBox.BackColor = Color.White
            爆撃機練度４データ変更()
        End If
        If 爆撃機練度３TextBox.BackColor = Color.Red Then
            爆撃機練度３TextBox.BackColor = Color.White
            爆撃機練度３データ変更()
        End If
        If 爆撃機練度２TextBox.BackColor = Color.Red Then
            爆撃機練度２TextBox.BackColor = Color.White
            爆撃機練度２データ変更()
        End If
        If 爆撃機練度１TextBox.BackColor = Color.Red Then
            爆撃機練度１TextBox.BackColor = Color.White
            爆撃機練度１データ変更()
        End If
        根拠地整備表示数値変更フラッグ = 0
    End Sub

    ''' <summary>
    ''' Flag 0 splits the value into two bytes only. バイト２ goes to the lower address and バイト１ to the
    ''' next one. With 根拠地インデックス at 1000, the airfield occupies 1004 and 1005.
    ''' </summary>
    Private Sub 飛行場データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 0 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 飛行場入力値)
        変更終了アドレス = 根拠地インデックス + 4
        太平洋の嵐３SaveData(変更終了アドレス) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト１
    End Sub
    Private Sub 平地データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 0 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 平地入力値)
        変更終了アドレス = 根拠地インデックス + 2
        太平洋の嵐３SaveData(変更終了アドレス) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト１
    End Sub
    Private Sub 泊地データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 0 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 泊地入力値)
        変更終了アドレス = 根拠地インデックス + 32
        太平洋の嵐３SaveData(変更終了アドレス) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト１
    End Sub
    ''' <summary>
    ''' Single-byte field. The input value must fit in 0 to 255 to be assigned to a Byte.
    ''' </summary>
    Private Sub 防御施設データ変更()
        Dim 変更終了アドレス As Integer
        Dim 変更データ格納庫 As Byte
        変更終了アドレス = 根拠地インデックス + 42
        変更データ格納庫 = 防御施設入力値
        太平洋の嵐３SaveData(変更終了アドレス) = 変更データ格納庫
    End Sub
    Private Sub 工場種類データ変更()
        Dim 変更終了アドレス As Integer
        Dim 変更データ格納庫 As Byte
        変更終了アドレス = 根拠地インデックス + 6
        変更データ格納庫 = 工場種類入力値
        太平洋の嵐３SaveData(変更終了アドレス) = 変更データ格納庫
    End Sub
    ''' <summary>
    ''' Unlike the other base fields, this one lives far out at offset 480, past the supply and
    ''' skill block.
    ''' </summary>
    Private Sub 工場最大能力データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 0 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 工場最大能力入力値)
        変更終了アドレス = 根拠地インデックス + 480
        太平洋の嵐３SaveData(変更終了アドレス) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト１
    End Sub
    Private Sub 工場現在能力データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 0 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 工場現在能力入力値)
        変更終了アドレス = 根拠地インデックス + 36
        太平洋の嵐３SaveData(変更終了アドレス) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト１
    End Sub
    Private Sub 資源種類データ変更()
        Dim 変更終了アドレス As Integer
        Dim 変更データ格納庫 As Byte
        変更終了アドレス = 根拠地インデックス + 7
        変更データ格納庫 = 資源種類入力値
        太平洋の嵐３SaveData(変更終了アドレス) = 変更データ格納庫
    End Sub
    ''' <summary>
    ''' Flag 1 also fills バイト３ and バイト４. The four bytes are written バイト４ first, so this field spans
    ''' offsets 38 to 41.
    ''' </summary>
    Private Sub 資源生産データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 1 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 資源生産入力値)
        変更終了アドレス = 根拠地インデックス + 38
        太平洋の嵐３SaveData(変更終了アドレス) = バイト４
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト３
        太平洋の嵐３SaveData(変更終了アドレス + 2) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 3) = バイト１
    End Sub
    Private Sub 戦闘部隊データ変更()
        Dim 変更終了アドレス As Integer
        Dim 変更データ格納庫 As Byte
        変更終了アドレス = 根拠地インデックス + 43
        変更データ格納庫 = 戦闘部隊入力値
        太平洋の嵐３SaveData(変更終了アドレス) = 変更データ格納庫
    End Sub
    Private Sub 設営部隊データ変更()
        Dim 変更終了アドレス As Integer
        Dim 変更データ格納庫 As Byte
        変更終了アドレス = 根拠地インデックス + 44
        変更データ格納庫 = 設営部隊入力値
        太平洋の嵐３SaveData(変更終了アドレス) = 変更データ格納庫
    End Sub
    Private Sub 整備部隊データ変更()
        Dim 変更終了アドレス As Integer
        Dim 変更データ格納庫 As Byte
        変更終了アドレス = 根拠地インデックス + 45
        変更データ格納庫 = 整備部隊入力値
        太平洋の嵐３SaveData(変更終了アドレス) = 変更データ格納庫
    End Sub
    ''' <summary>
    ''' Supplies sit in consecutive four-byte slots from offset 294 (原油) through 333 (end of ガソリン).
    ''' A new offset must not overlap a neighbour.
    ''' </summary>
    Private Sub 食料データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 1 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 食料入力値)
        変更終了アドレス = 根拠地インデックス + 310
        太平洋の嵐３SaveData(変更終了アドレス) = バイト４
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト３
        太平洋の嵐３SaveData(変更終了アドレス + 2) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 3) = バイト１
    End Sub
    Private Sub 原油データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 1 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 原油入力値)
        変更終了アドレス = 根拠地インデックス + 294
        太平洋の嵐３SaveData(変更終了アドレス) = バイト４
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト３
        太平洋の嵐３SaveData(変更終了アドレス + 2) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 3) = バイト１
    End Sub
    Private Sub 鉄鉱石データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 1 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 鉄鉱石入力値)
        変更終了アドレス = 根拠地インデックス + 298
        太平洋の嵐３SaveData(変更終了アドレス) = バイト４
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト３
        太平洋の嵐３SaveData(変更終了アドレス + 2) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 3) = バイト１
    End Sub
    Private Sub ボーキサイトデータ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 1 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, ボーキサイト入力値)
        変更終了アドレス = 根拠地インデックス + 306
        太平洋の嵐３SaveData(変更終了アドレス) = バイト４
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト３
        太平洋の嵐３SaveData(変更終了アドレス + 2) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 3) = バイト１
    End Sub
    Private Sub 石炭データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 1 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 石炭入力値)
        変更終了アドレス = 根拠地インデックス + 302
        太平洋の嵐３SaveData(変更終了アドレス) = バイト４
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト３
        太平洋の嵐３SaveData(変更終了アドレス + 2) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 3) = バイト１
    End Sub
    Private Sub 弾薬データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 1 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 弾薬入力値)
        変更終了アドレス = 根拠地インデックス + 322
        太平洋の嵐３SaveData(変更終了アドレス) = バイト４
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト３
        太平洋の嵐３SaveData(変更終了アドレス + 2) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 3) = バイト１
    End Sub
    Private Sub 重油データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 1 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 重油入力値)
        変更終了アドレス = 根拠地インデックス + 326
        太平洋の嵐３SaveData(変更終了アドレス) = バイト４
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト３
        太平洋の嵐３SaveData(変更終了アドレス + 2) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 3) = バイト１
    End Sub
    Private Sub ガソリンデータ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 1 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, ガソリン入力値)
        変更終了アドレス = 根拠地インデックス + 330
        太平洋の嵐３SaveData(変更終了アドレス) = バイト４
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト３
        太平洋の嵐３SaveData(変更終了アドレス + 2) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 3) = バイト１
    End Sub
    Private Sub 鉄データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 1 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 鉄入力値)
        変更終了アドレス = 根拠地インデックス + 314
        太平洋の嵐３SaveData(変更終了アドレス) = バイト４
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト３
        太平洋の嵐３SaveData(変更終了アドレス + 2) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 3) = バイト１
    End Sub
    Private Sub アルミデータ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 1 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, アルミ入力値)
        変更終了アドレス = 根拠地インデックス + 318
        太平洋の嵐３SaveData(変更終了アドレス) = バイト４
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト３
        太平洋の嵐３SaveData(変更終了アドレス + 2) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 3) = バイト１
    End Sub
    ''' <summary>
    ''' Pilot skills are two-byte slots from 334 to 349: fighters 1 to 4 at 334 to 340, and bombers
    ''' 1 to 4 at 342 to 348.
    ''' </summary>
    Private Sub 戦闘機練度４データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 0 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 戦闘機練度４入力値)
        変更終了アドレス = 根拠地インデックス + 340
        太平洋の嵐３SaveData(変更終了アドレス) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト１
    End Sub
    Private Sub 戦闘機練度３データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 0 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 戦闘機練度３入力値)
        変更終了アドレス = 根拠地インデックス + 338
        太平洋の嵐３SaveData(変更終了アドレス) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト１
    End Sub
    Private Sub 戦闘機練度２データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 0 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 戦闘機練度２入力値)
        変更終了アドレス = 根拠地インデックス + 336
        太平洋の嵐３SaveData(変更終了アドレス) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト１
    End Sub
    Private Sub 戦闘機練度１データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 0 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 戦闘機練度１入力値)
        変更終了アドレス = 根拠地インデックス + 334
        太平洋の嵐３SaveData(変更終了アドレス) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト１
    End Sub
    Private Sub 爆撃機練度４データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 0 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 爆撃機練度４入力値)
        変更終了アドレス = 根拠地インデックス + 348
        太平洋の嵐３SaveData(変更終了アドレス) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト１
    End Sub
    Private Sub 爆撃機練度３データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 0 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 爆撃機練度３入力値)
        変更終了アドレス = 根拠地インデックス + 346
        太平洋の嵐３SaveData(変更終了アドレス) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト１
    End Sub
    Private Sub 爆撃機練度２データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 0 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 爆撃機練度２入力値)
        変更終了アドレス = 根拠地インデックス + 344
        太平洋の嵐３SaveData(変更終了アドレス) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト１
    End Sub
    Private Sub 爆撃機練度１データ変更()
        Dim 変更終了アドレス As Integer
        Dim 通常処理フラッグ格納庫 As Integer = 0 '１でバイト３、バイト４変更
        バイト分解(通常処理フラッグ格納庫, 爆撃機練度１入力値)
        変更終了アドレス = 根拠地インデックス + 342
        太平洋の嵐３SaveData(変更終了アドレス) = バイト２
        太平洋の嵐３SaveData(変更終了アドレス + 1) = バイト１
    End Sub
#End Region
#Region "天候変更フォーム"
    ''' <summary>
    ''' The switches are read from the save data and set first. The level table, flags and
    ''' coordinates are then built before the labels get their text.
    ''' </summary>
    Private Sub 天候選択ver001_Load()
        天候スイッチ初期設定()
        '天候レベル[8, 4]作成　例：天候レベル[天候レベル順, 空域]
        天候レベル作成()
        天候変更フラッグ_クリア()
        天候文字変更フラッグ格納庫クリア()
        天候座標セット()
        天候文字セット()
    End Sub
    ''' <summary>
    ''' Each switch byte sits at its original address shifted by the growth of the four preceding
    ''' areas. With an original address of 5000 and growths of 10, 0, 4 and 0, the byte is read at
    ''' 5014.
    ''' </summary>
    Private Sub 天候スイッチ初期設定()
        天候作動スイッチCheckBox.Enabled = False
        天候表示スイッチCheckBox.Enabled = False
        ' The checkboxes stay disabled until both switches and their 初期状態 copies are set from the
        ' file.
        Dim 天候作動スイッチセット As Byte
        Dim 天候作動スイッチ設定アドレス As Integer
        Dim 天候表示スイッチセット As Byte
        Dim 天候表示スイッチ設定アドレス As Integer
        天候作動スイッチCheckBox.BackColor = フォームバックカラー
        天候表示スイッチCheckBox.BackColor = フォームバックカラー
        天候作動スイッチ設定アドレス = 天候作動スイッチオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア
        天候作動スイッチセット = 太平洋の嵐３SaveData(天候作動スイッチ設定アドレス)
        ' Any nonzero byte counts as on. The switch and its 初期状態 copy are kept as 0 or 1 only.
        If 天候作動スイッチセット = 0 Then
            天候作動スイッチ = 0
            天候作動スイッチ初期状態 = 0
            天候作動スイッチCheckBox.Checked = False
        Else
            天候作動スイッチ = 1
            天候作動スイッチ初期状態 = 1
            天候作動スイッチCheckBox.Checked = True
        End If
        天候表示スイッチ設定アドレス = 天候表示スイッチオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア
        天候表示スイッチセット = 太平洋の嵐３SaveData(天候表示スイッチ設定アドレス)
        If 天候表示スイッチセット = 0 Then
            天候表示スイッチ = 0
            天候表示スイッチ初期状態 = 0
            天候表示スイッチCheckBox.Checked = False
            ' 太平洋マップ of 0 selects the Pacific image. Any other value selects the west-coast image.
            If 太平洋マップ = 0 Then
                PictureBox1.BackgroundImage = My.Resources.天候0_65per
            Else
                PictureBox1.BackgroundImage = My.Resources.天候_西海岸マップ_0_65per
            End If
        Else
            天候表示スイッチ = 1
            天候表示スイッチ初期状態 = 1
            天候表示スイッチCheckBox.Checked = True
            If 太平洋マップ = 0 Then
                PictureBox1.BackgroundImage = My.Resources.天候65per2
            Else
                PictureBox1.BackgroundImage = My.Resources.天候_西海岸マップ_1_65per
            End If
        End If
        天候作動スイッチCheckBox.Enabled = True
        天候表示スイッチCheckBox.Enabled = True
    End Sub
    ''' <summary>
    ''' Fills nine weather rows (0 to 8) for five airspaces (0 to 4). Each row starts at its
    ''' constant and rises by 1 per airspace. If 天候雨 were 10, row 1 would hold 10, 11, 12, 13, 14.
    ''' </summary>
    Private Sub 天候レベル作成()
        Dim 晴天順位 As Integer = 天候晴天
        Dim 雨順位 As Integer = 天候雨
        Dim 豪雨順位 As Integer = 天候豪雨
        Dim スコール順位 As Integer = 天候スコール
        Dim もや順位 As Integer = 天候霧
        Dim 雪順位 As Integer = 天候雪
        Dim 吹雪順位 As Integer = 天候吹雪
        Dim 台風順位 As Integer = 天候台風
        Dim しけ順位 As Integer = 天候しけ
        Dim 天候レベル_空域 As Integer = 0
        ' Runs for airspaces 0 to 4 and stops once the counter passes 4, giving five columns.
        Do
            天候レベル(0, 天候レベル_空域) = 晴天順位
            晴天順位 += 1
            天候レベル(1, 天候レベル_空域) = 雨順位
            雨順位 += 1
            天候レベル(2, 天候レベル_空域) = 豪雨順位
            豪雨順位 += 1
            天候レベル(3, 天候レベル_空域) = スコール順位
            スコール順位 += 1
            天候レベル(4, 天候レベル_空域) = もや順位
            もや順位 += 1
            天候レベル(5, 天候レベル_空域) = 雪順位
            雪順位 += 1
            天候レベル(6, 天候レベル_空域) = 吹雪順位
            吹雪順位 += 1
            天候レベル(7, 天候レベル_空域) = 台風順位
            台風順位 += 1
            天候レベル(8, 天候レベル_空域) = しけ順位
            しけ順位 += 1
            天候レベル_空域 += 1
        Loop Until 天候レベル_空域 > 4
    End Sub
    ''' <summary>
    ''' Resets all 40 selection labels to white. In each label name, the first digit runs 0 to 7 and
    ''' the second 0 to 4.
    ''' </summary>
    Private Sub 天候変更フラッグ_クリア()
        天候選択00_Label.BackColor = Color.White
        天候選択10_Label.BackColor = Color.White
        天候選択20_Label.BackColor = Color.White
        天候選択30_Label.BackColor = Color.White
        天候選択40_Label.BackColor = Color.White
        天候選択50_Label.BackColor = Color.White
        天候選択60_Label.BackColor = Color.White
        天候選択70_Label.BackColor = Color.White
        天候選択01_Label.BackColor = Color.White
        天候選択11_Label.BackColor = Color.White
        天候選択21_Label.BackColor = Color.White
        天候選択31_Label.BackColor = Color.White
        天候選択41_Label.BackColor = Color.White
        天候選択51_Label.BackColor = Color.White
        天候選択61_Label.BackColor = Color.White
        天候選択71_Label.BackColor = Color.White
        天候選択02_Label.BackColor = Color.White
        天候選択12_Label.BackColor = Color.White
        天候選択22_Label.BackColor = Color.White
        天候選択32_Label.BackColor = Color.White
        天候選択42_Label.BackColor = Color.White
        天候選択52_Label.BackColor = Color.White
        天候選択62_Label.BackColor = Color.White
        天候選択72_Label.BackColor = Color.White
        天候選択03_Label.BackColor = Color.White
        天候選択13_Label.BackColor = Color.White
        天候選択23_Label.BackColor = Color.White
        天候選択33_Label.BackColor = Color.White
        天候選択43_Label.BackColor = Color.White
        天候選択53_Label.BackColor = Color.White
        天候選択63_Label.BackColor = Color.White
        天候選択73_Label.BackColor = Color.White
        天候選択04_Label.BackColor = Color.White
        天候選択14_Label.BackColor = Color.White
        天候選択24_Label.BackColor = Color.White
        天候選択34_Label.BackColor = Color.White
        天候選択44_Label.BackColor = Color.White
        天候選択54_Label.BackColor = Color.White
        天候選択64_Label.BackColor = Color.White
        天候選択74_Label.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' Clears entries 0 to 39, one per selection label. Index 39 is written before the loop exits.
    ''' </summary>
    Private Sub 天候文字変更フラッグ格納庫クリア()
        ' A Byte counter is enough, since it never goes above 40.
        Dim 天候レベル順 As Byte = 0
        Do
            天候文字変更フラッグ格納庫(天候レベル順) = 0
            天候レベル順 += 1
        Loop Until 天候レベル順 > 39
    End Sub
    ''' <summary>
    ''' X positions for the eight label columns. They are 79 pixels apart, except 82 between indexes
    ''' 5 and 6.
    ''' </summary>
    Private Sub 天候座標セット()
        天候Ｘ座標格納庫(0) = 16
        天候Ｘ座標格納庫(1) = 95
        天候Ｘ座標格納庫(2) = 174
        天候Ｘ座標格納庫(3) = 253
        天候Ｘ座標格納庫(4) = 332
        天候Ｘ座標格納庫(5) = 411
        天候Ｘ座標格納庫(6) = 493
        天候Ｘ座標格納庫(7) = 572
    End Sub

#End Region
End Class
