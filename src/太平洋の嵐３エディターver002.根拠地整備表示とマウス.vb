' Shows a base's resource stocks and aircraft training levels on tab one by reading fixed offsets
' past 根拠地インデックス, and keeps each shown number in a matching 入力値 field. The mouse handlers on the
' base's text boxes share one saved color, TextBoxバックカラー1: MouseEnter stores the box's color and
' highlights it, and MouseLeave puts the stored color back, so each Enter must be followed by the
' Leave of the same box. Clicking the 飛行場, 平地, 泊地 or 防御施設 box opens 数値入力フォームver002 as a modal
' dialog, and a changed value is marked red, shown and stored. A click opens the dialog only after
' a base has been picked in 根拠地ゴmboBox.
Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    '****************************************************************
    '　根拠地の状況　後半
    '****************************************************************
    Public 根拠地セレクト_インデックス As Integer

    '****************************************************************
    '　数値入力フォーム用　変数
    '****************************************************************
    '****************************************************************
    '　根拠地の状況　後半　変数
    '****************************************************************
    '資源生産

    Private Sub 鉄鉱石表示()
        ' Reads the 鉄鉱石 stock as a four-byte value at offset 298 from the base start 根拠地インデックス,
        ' hands it to タブ１表示 with the target box name and a cap, and keeps it in 鉄鉱石入力値 as the
        ' value last shown.
        Dim tmp As UInteger
        ' Every four-byte stock in this file passes the same cap of 999999, while the two-byte
        ' training levels further down pass 9999.
        Dim 入力最大数 As Integer = 999999

        ' The four-byte fields sit 4 bytes apart: 298 鉄鉱石, 302 石炭, 306 ボーキサイト, 314 鉄, 318 アルミ, 322
        ' 弾薬, 326 重油, 330 ガソリン. The order of the methods does not follow this layout, so check the
        ' offset, not the position of the method.
        tmp = 数値４バイトリード(根拠地インデックス + 298)
        タブ１表示("鉄鉱石TextBox", tmp, 入力最大数)
        鉄鉱石入力値 = tmp

    End Sub
    ''' <summary>
    ''' Same steps as 鉄鉱石表示, for the ボーキサイト box and its 入力値 field.
    ''' </summary>
    Private Sub ボーキサイト表示()
        Dim tmp As UInteger
        Dim 入力最大数 As Integer = 999999

        ' ボーキサイト is at +306, which is after 石炭 at +302, although its method comes first.
        tmp = 数値４バイトリード(根拠地インデックス + 306)
        タブ１表示("ボーキサイトTextBox", tmp, 入力最大数)
        ボーキサイト入力値 = tmp

    End Sub
    Private Sub 石炭表示()
        Dim tmp As UInteger
        Dim 入力最大数 As Integer = 999999

        ' 石炭 at +302 lies between 鉄鉱石 (+298) and ボーキサイト (+306).
        tmp = 数値４バイトリード(根拠地インデックス + 302)
        タブ１表示("石炭TextBox", tmp, 入力最大数)
        石炭入力値 = tmp

    End Sub
    Private Sub 弾薬表示()
        Dim tmp As UInteger
        Dim 入力最大数 As Integer = 999999

        ' 弾薬 at +322 comes after 鉄 and アルミ, not next to the raw stocks.
        tmp = 数値４バイトリード(根拠地インデックス + 322)
        タブ１表示("弾薬TextBox", tmp, 入力最大数)
        弾薬入力値 = tmp

    End Sub
    Private Sub 重油表示()
        Dim tmp As UInteger
        Dim 入力最大数 As Integer = 999999

        ' 重油 at +326 and ガソリン at +330 are the last two four-byte fields read here.
        tmp = 数値４バイトリード(根拠地インデックス + 326)
        タブ１表示("重油TextBox", tmp, 入力最大数)
        重油入力値 = tmp

    End Sub
    Private Sub ガソリン表示()
        Dim tmp As UInteger
        Dim 入力最大数 As Integer = 999999

        tmp = 数値４バイトリード(根拠地インデックス + 330)
        タブ１表示("ガソリンTextBox", tmp, 入力最大数)
        ガソリン入力値 = tmp

    End Sub
    ''' <summary>
    ''' The 鉄 stock at +314 is read and shown the same way as the raw stocks.
    ''' </summary>
    Private Sub 鉄表示()
        Dim tmp As UInteger
        Dim 入力最大数 As Integer = 999999

        ' An offset of 314 puts 鉄 just before アルミ at +318.
        tmp = 数値４バイトリード(根拠地インデックス + 314)
        タブ１表示("鉄TextBox", tmp, 入力最大数)
        鉄入力値 = tmp

    End Sub
    Private Sub アルミ表示()
        Dim tmp As UInteger
        Dim 入力最大数 As Integer = 999999

        tmp = 数値４バイトリード(根拠地インデックス + 318)
        タブ１表示("アルミTextBox", tmp, 入力最大数)
        アルミ入力値 = tmp

    End Sub
    ''' <summary>
    ''' Training levels are two-byte values read through 数値２バイトリード rather than the four-byte reader,
    ''' so they can't exceed 65535 even before the 9999 display cap.
    ''' </summary>
    Private Sub 戦闘機練度４表示()
        Dim tmp As UInteger
        Dim 入力最大数 As Integer = 9999

        ' 戦闘機練度 n sits at 334 + 2×(n−1). For level 4 that gives 334 + 6 = 340.
        tmp = 数値２バイトリード(根拠地インデックス + 340)
        タブ１表示("戦闘機練度４TextBox", tmp, 入力最大数)
        戦闘機練度４入力値 = tmp

    End Sub
    Private Sub 戦闘機練度３表示()
        Dim tmp As UInteger
        Dim 入力最大数 As Integer = 9999

        ' Level 3 at 334 + 2×2 = 338.
        tmp = 数値２バイトリード(根拠地インデックス + 338)
        タブ１表示("戦闘機練度３TextBox", tmp, 入力最大数)
        戦闘機練度３入力値 = tmp

    End Sub
    Private Sub 戦闘機練度２表示()
        Dim tmp As UInteger
        Dim 入力最大数 As Integer = 9999

        ' Level 2 at 334 + 2×1 = 336.
        tmp = 数値２バイトリード(根拠地インデックス + 336)
        タブ１表示("戦闘機練度２TextBox", tmp, 入力最大数)
        戦闘機練度２入力値 = tmp

    End Sub
    Private Sub 戦闘機練度１表示()
        ' This method reads the value in the declaration itself, unlike its neighbours; the stored
        ' and shown result is the same.
        Dim tmp As UInteger = 数値２バイトリード(根拠地インデックス + 334)
        Dim 入力最大数 As Integer = 9999

        タブ１表示("戦闘機練度１TextBox", tmp, 入力最大数)
        戦闘機練度１入力値 = tmp

    End Sub
    ''' <summary>
    ''' The 爆撃機 levels follow straight after the fighter block, at 342 + 2×(n−1).
    ''' </summary>
    Private Sub 爆撃機練度４表示()
        Dim tmp As UInteger
        Dim 入力最大数 As Integer = 9999

        ' Level 4 at 342 + 6 = 348, which ends the two-byte block that begins at 334.
        tmp = 数値２バイトリード(根拠地インデックス + 348)
        タブ１表示("爆撃機練度４TextBox", tmp, 入力最大数)
        爆撃機練度４入力値 = tmp

    End Sub
    Private Sub 爆撃機練度３表示()
        Dim tmp As UInteger
        Dim 入力最大数 As Integer = 9999

        tmp = 数値２バイトリード(根拠地インデックス + 346)
        タブ１表示("爆撃機練度３TextBox", tmp, 入力最大数)
        爆撃機練度３入力値 = tmp

    End Sub
    Private Sub 爆撃機練度２表示()
        Dim tmp As UInteger
        Dim 入力最大数 As Integer = 9999

        ' Level 2 at 342 + 2 = 344.
        tmp = 数値２バイトリード(根拠地インデックス + 344)
        タブ１表示("爆撃機練度２TextBox", tmp, 入力最大数)
        爆撃機練度２入力値 = tmp

    End Sub
    Private Sub 爆撃機練度１表示()
        Dim tmp As UInteger
        Dim 入力最大数 As Integer = 9999

        ' Level 1 at 342 opens the bomber block, directly after 戦闘機練度４ at +340.
        tmp = 数値２バイトリード(根拠地インデックス + 342)
        タブ１表示("爆撃機練度１TextBox", tmp, 入力最大数)
        爆撃機練度１入力値 = tmp

    End Sub


    ''' <summary>
    ''' Saves the box's current color into the shared slot before highlighting, so that the matching
    ''' MouseLeave can restore it.
    ''' </summary>
    Private Sub 飛行場TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 飛行場TextBox.MouseEnter
        ' One slot serves every box in this file. This works because the pointer is over one box
        ' at a time, and Leave of one box comes before Enter of the next.
        TextBoxバックカラー1 = 飛行場TextBox.BackColor
        飛行場TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 平地TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 平地TextBox.MouseEnter
        TextBoxバックカラー1 = 平地TextBox.BackColor
        平地TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 泊地TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 泊地TextBox.MouseEnter
        ' Holds the base name for the message text.
        Dim tmp As String
        TextBoxバックカラー1 = 泊地TextBox.BackColor
        ' A box text of なし turns the box red and writes a message naming the base selected in
        ' 根拠地ComboBox. Any other text clears the message and highlights the box as the other boxes
        ' do.
        If 泊地TextBox.Text = "なし" Then
            泊地TextBox.BackColor = Color.Red
            tmp = 根拠地ComboBox.Text
            根拠地メッセージTextBox.Text = tmp & "に泊地はありません"

        Else
            根拠地メッセージTextBox.Text = ""
            泊地TextBox.BackColor = Color.GreenYellow
        End If
    End Sub
    Private Sub 防御施設TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 防御施設TextBox.MouseEnter
        TextBoxバックカラー1 = 防御施設TextBox.BackColor
        防御施設TextBox.BackColor = Color.GreenYellow
    End Sub
    ''' <summary>
    ''' Holds the factory kind for the message text.
    ''' </summary>
    Private Sub 工場種類TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 工場種類TextBox.MouseEnter
        Dim tmp As String
        TextBoxバックカラー1 = 工場種類TextBox.BackColor

        ' The test is on the shown text, so only these three exact strings turn the box red and
        ' write a message that such a base's factory can't be changed. Every other text clears the
        ' message and highlights the box normally.
        If 工場種類TextBox.Text = "航空機工場" OrElse 工場種類TextBox.Text = "造船所" OrElse 工場種類TextBox.Text = "運河" Then
            工場種類TextBox.BackColor = Color.Red
            tmp = 工場種類TextBox.Text
            根拠地メッセージTextBox.Text = tmp & "のある根拠地は工場を変更できません"
        Else
            根拠地メッセージTextBox.Text = ""
            工場種類TextBox.BackColor = Color.GreenYellow
        End If
    End Sub
    Private Sub 工場最大能力TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 工場最大能力TextBox.MouseEnter
        TextBoxバックカラー1 = 工場最大能力TextBox.BackColor
        工場最大能力TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 工場現在能力TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 工場現在能力TextBox.MouseEnter
        TextBoxバックカラー1 = 工場現在能力TextBox.BackColor
        工場現在能力TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 資源種類TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 資源種類TextBox.MouseEnter
        TextBoxバックカラー1 = 資源種類TextBox.BackColor
        資源種類TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 資源生産TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 資源生産TextBox.MouseEnter
        TextBoxバックカラー1 = 資源生産TextBox.BackColor
        資源生産TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 食料TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 食料TextBox.MouseEnter
        TextBoxバックカラー1 = 食料TextBox.BackColor
        食料TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 原油TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 原油TextBox.MouseEnter
        TextBoxバックカラー1 = 原油TextBox.BackColor
        原油TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 鉄鉱石TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 鉄鉱石TextBox.MouseEnter
        TextBoxバックカラー1 = 鉄鉱石TextBox.BackColor
        鉄鉱石TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub ボーキサイトTextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ボーキサイトTextBox.MouseEnter
        TextBoxバックカラー1 = ボーキサイトTextBox.BackColor
        ボーキサイトTextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 石炭TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 石炭TextBox.MouseEnter
        TextBoxバックカラー1 = 石炭TextBox.BackColor
        石炭TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 弾薬TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 弾薬TextBox.MouseEnter
        TextBoxバックカラー1 = 弾薬TextBox.BackColor
        弾薬TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 重油TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 重油TextBox.MouseEnter
        TextBoxバックカラー1 = 重油TextBox.BackColor
        重油TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub ガソリンTextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ガソリンTextBox.MouseEnter
        TextBoxバックカラー1 = ガソリンTextBox.BackColor
        ガソリンTextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 鉄TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 鉄TextBox.MouseEnter
        TextBoxバックカラー1 = 鉄TextBox.BackColor
        鉄TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub アルミTextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アルミTextBox.MouseEnter
        TextBoxバックカラー1 = アルミTextBox.BackColor
        アルミTextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 戦闘部隊TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘部隊TextBox.MouseEnter
        TextBoxバックカラー1 = 戦闘部隊TextBox.BackColor
        戦闘部隊TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 設営部隊TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 設営部隊TextBox.MouseEnter
        TextBoxバックカラー1 = 設営部隊TextBox.BackColor
        設営部隊TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 整備部隊TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 整備部隊TextBox.MouseEnter
        TextBoxバックカラー1 = 整備部隊TextBox.BackColor
        整備部隊TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 戦闘機練度４TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘機練度４TextBox.MouseEnter
        TextBoxバックカラー1 = 戦闘機練度４TextBox.BackColor
        戦闘機練度４TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 戦闘機練度３TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘機練度３TextBox.MouseEnter
        TextBoxバックカラー1 = 戦闘機練度３TextBox.BackColor
        戦闘機練度３TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 戦闘機練度２TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘機練度２TextBox.MouseEnter
        TextBoxバックカラー1 = 戦闘機練度２TextBox.BackColor
        戦闘機練度２TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 戦闘機練度１TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘機練度１TextBox.MouseEnter
        TextBoxバックカラー1 = 戦闘機練度１TextBox.BackColor
        戦闘機練度１TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 爆撃機練度４TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 爆撃機練度４TextBox.MouseEnter
        TextBoxバックカラー1 = 爆撃機練度４TextBox.BackColor
        爆撃機練度４TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 爆撃機練度３TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 爆撃機練度３TextBox.MouseEnter
        TextBoxバックカラー1 = 爆撃機練度３TextBox.BackColor
        爆撃機練度３TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 爆撃機練度２TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 爆撃機練度２TextBox.MouseEnter
        TextBoxバックカラー1 = 爆撃機練度２TextBox.BackColor
        爆撃機練度２TextBox.BackColor = Color.GreenYellow
    End Sub
    Private Sub 爆撃機練度１TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 爆撃機練度１TextBox.MouseEnter
        TextBoxバックカラー1 = 爆撃機練度１TextBox.BackColor
        爆撃機練度１TextBox.BackColor = Color.GreenYellow
    End Sub


    ''' <summary>
    ''' Restores the color saved by MouseEnter. Any color set while the pointer was inside the box,
    ''' such as the red set by a click, is replaced by it.
    ''' </summary>
    Private Sub 飛行場TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 飛行場TextBox.MouseLeave
        飛行場TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 平地TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 平地TextBox.MouseLeave
        平地TextBox.BackColor = TextBoxバックカラー1
    End Sub
    ''' <summary>
    ''' Also clears any message that MouseEnter wrote for the なし case.
    ''' </summary>
    Private Sub 泊地TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 泊地TextBox.MouseLeave
        泊地TextBox.BackColor = TextBoxバックカラー1
        根拠地メッセージTextBox.Text = ""
    End Sub
    Private Sub 防御施設TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 防御施設TextBox.MouseLeave
        防御施設TextBox.BackColor = TextBoxバックカラー1
    End Sub
    ''' <summary>
    ''' Also clears any message that MouseEnter wrote for the three fixed factory kinds.
    ''' </summary>
    Private Sub 工場種類TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 工場種類TextBox.MouseLeave
        工場種類TextBox.BackColor = TextBoxバックカラー1
        根拠地メッセージTextBox.Text = ""
    End Sub
    Private Sub 工場最大能力TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 工場最大能力TextBox.MouseLeave
        工場最大能力TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 工場現在能力TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 工場現在能力TextBox.MouseLeave
        工場現在能力TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 資源種類TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 資源種類TextBox.MouseLeave
        資源種類TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 資源生産TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 資源生産TextBox.MouseLeave
        資源生産TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 食料TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 食料TextBox.MouseLeave
        食料TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 原油TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 原油TextBox.MouseLeave
        原油TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 鉄鉱石TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 鉄鉱石TextBox.MouseLeave
        鉄鉱石TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub ボーキサイトTextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ボーキサイトTextBox.MouseLeave
        ボーキサイトTextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 石炭TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 石炭TextBox.MouseLeave
        石炭TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 弾薬TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 弾薬TextBox.MouseLeave
        弾薬TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 重油TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 重油TextBox.MouseLeave
        重油TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub ガソリンTextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ガソリンTextBox.MouseLeave
        ガソリンTextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 鉄TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 鉄TextBox.MouseLeave
        鉄TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub アルミTextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アルミTextBox.MouseLeave
        アルミTextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 戦闘部隊TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘部隊TextBox.MouseLeave
        戦闘部隊TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 設営部隊TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 設営部隊TextBox.MouseLeave
        設営部隊TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 整備部隊TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 整備部隊TextBox.MouseLeave
        整備部隊TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 戦闘機練度４TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘機練度４TextBox.MouseLeave
        戦闘機練度４TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 戦闘機練度３TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘機練度３TextBox.MouseLeave
        戦闘機練度３TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 戦闘機練度２TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘機練度２TextBox.MouseLeave
        戦闘機練度２TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 戦闘機練度１TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘機練度１TextBox.MouseLeave
        戦闘機練度１TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 爆撃機練度４TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 爆撃機練度４TextBox.MouseLeave
        爆撃機練度４TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 爆撃機練度３TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 爆撃機練度３TextBox.MouseLeave
        爆撃機練度３TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 爆撃機練度２TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 爆撃機練度２TextBox.MouseLeave
        爆撃機練度２TextBox.BackColor = TextBoxバックカラー1
    End Sub
    Private Sub 爆撃機練度１TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 爆撃機練度１TextBox.MouseLeave
        爆撃機練度１TextBox.BackColor = TextBoxバックカラー1
    End Sub

    ''' <summary>
    ''' Clears the message, then either asks for a base or opens the number dialog for the 飛行場
    ''' value. A form shown with ShowDialog is not disposed when it closes, which is why the handler
    ''' calls Dispose after the dialog returns.
    ''' </summary>
    Private Sub 飛行場TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 飛行場TextBox.MouseClick
        Dim 数値入力フォーム As 数値入力フォームver002
        ' Holds the stored value from before the dialog opens, so the result can be compared
        ' against it.
        Dim tmp As Integer

        根拠地メッセージTextBox.Text = ""
        '**************************************************
        '　　根拠地が選択されているかどうか
        '**************************************************
        If 根拠地ComboBox.SelectedIndex <> -1 Then

            '**************************************************
            '　　プロパティの処理
            '**************************************************
            tmp = 飛行場入力値
            数値入力フォーム = New 数値入力フォームver002
            数値入力フォーム.Opener = Me
            ' FormNumber, a member of this form, is reset to 0 and copied to the dialog along with
            ' the cap, the previous value and the anchorage flag.
            FormNumber = 0
            数値入力フォーム.FormNumber = FormNumber
            数値入力フォーム.ＭＡＸ入力数字 = 65535
            数値入力フォーム.入力以前の数値 = 飛行場入力値
            数値入力フォーム.泊地無限フラッグ = 0

            ' ShowDialog(Me) blocks until the dialog closes, and only an OK result is acted on.
            ' The result is then read from 入力数字, not from the dialog object.
            If 数値入力フォーム.ShowDialog(Me) = DialogResult.OK Then
                ' An unchanged value does nothing. With 120 stored, entering 120 leaves the box as
                ' it was. Entering 150 calls 受付拒否, turns the box red, shows 150 and stores it in
                ' 飛行場入力値.
                If Not 入力数字 = tmp Then
                    受付拒否()
                    飛行場TextBox.BackColor = Color.Red
                    飛行場TextBox.Text = 入力数字
                    飛行場入力値 = 入力数字
                End If
            End If
            数値入力フォーム.Dispose()
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the 飛行場 click, for the 平地 value with the same 65535 cap.
    ''' </summary>
    Private Sub 平地TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 平地TextBox.MouseClick
        Dim tmp As Integer
        Dim 数値入力フォーム As 数値入力フォームver002

        根拠地メッセージTextBox.Text = ""
        '**************************************************
        '　　根拠地が選択されているかどうか
        '**************************************************
        If 根拠地ComboBox.SelectedIndex <> -1 Then

            ' Keeps the stored 平地 value for the after-dialog comparison.
            tmp = 平地入力値
            数値入力フォーム = New 数値入力フォームver002
            数値入力フォーム.Opener = Me
            ' The dialog gets FormNumber 0 and anchorage flag 0, as in the 飛行場 click.
            FormNumber = 0
            数値入力フォーム.FormNumber = FormNumber
            数値入力フォーム.ＭＡＸ入力数字 = 65535
            数値入力フォーム.入力以前の数値 = 平地入力値
            数値入力フォーム.泊地無限フラッグ = 0

            ' Cancel or any result other than OK leaves the box and 平地入力値 untouched.
            If 数値入力フォーム.ShowDialog(Me) = DialogResult.OK Then
                ' Only a value different from the one stored before the dialog marks the box red
                ' and updates it.
                If Not 入力数字 = tmp Then
                    受付拒否()
                    平地TextBox.BackColor = Color.Red
                    平地TextBox.Text = 入力数字
                    平地入力値 = 入力数字
                End If
            End If
            数値入力フォーム.Dispose()
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub
    ''' <summary>
    ''' Differs from the other clicks in two ways. It opens the dialog only when 根拠地バッファ(1,
    ''' 根拠地セレクト_インデックス) is 0, and it passes 泊地無限フラッグ = 255 instead of 0.
    ''' </summary>
    Private Sub 泊地TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 泊地TextBox.MouseClick
        Dim tmp As Integer
        Dim 数値入力フォーム As 数値入力フォームver002

        根拠地メッセージTextBox.Text = ""
        '**************************************************
        '　　根拠地が選択されているかどうか
        '**************************************************
        If 根拠地ComboBox.SelectedIndex <> -1 Then

            ' When this entry is not 0, the click ends with the message already cleared. There is
            ' no else branch, so no message is shown.
            If 根拠地バッファ(1, 根拠地セレクト_インデックス) = 0 Then
                ' Keeps the stored 泊地 value for the after-dialog comparison.
                tmp = 泊地入力値
                数値入力フォーム = New 数値入力フォームver002
                数値入力フォーム.Opener = Me
                ' FormNumber is reset to 0 and copied to the dialog, as in the other clicks.
                FormNumber = 0
                数値入力フォーム.FormNumber = FormNumber
                数値入力フォーム.ＭＡＸ入力数字 = 65535
                数値入力フォーム.入力以前の数値 = 泊地入力値
                数値入力フォーム.泊地無限フラッグ = 255

                ' Only an OK result is acted on, and the result is read from 入力数字.
                If 数値入力フォーム.ShowDialog(Me) = DialogResult.OK Then
                    ' An unchanged value leaves the box, its color and 泊地入力値 as they were.
                    If Not 入力数字 = tmp Then
                        受付拒否()
                        泊地TextBox.BackColor = Color.Red
                        ' 65535, which is also the dialog's cap here, is shown as 無限 instead of a
                        ' number, while 泊地入力値 still stores 65535. For example, entering 300 shows
                        ' 300, and entering 65535 shows 無限.
                        If 入力数字 = 65535 Then
                            泊地TextBox.Text = "無限"
                        Else
                            泊地TextBox.Text = 入力数字
                        End If
                        泊地入力値 = 入力数字
                        数値入力フォーム.泊地無限フラッグ = 0
                    End If
                End If
                数値入力フォーム.Dispose()
            End If
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub
    ''' <summary>
    ''' 防御施設 caps its input at 255, where the 飛行場, 平地 and 泊地 clicks allow up to 65535.
    ''' </summary>
    Private Sub 防御施設TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 防御施設TextBox.MouseClick
        Dim tmp As Integer
        Dim 数値入力フォーム As 数値入力フォームver002

        根拠地メッセージTextBox.Text = ""
        '**************************************************
        '　　根拠地が選択されているかどうか
        '**************************************************
        If 根拠地ComboBox.SelectedIndex <> -1 Then

            ' Keeps the stored 防御施設 value for the after-dialog comparison.
            tmp = 防御施設入力値
            数値入力フォーム = New 数値入力フォームver002
            数値入力フォーム.Opener = Me
            ' FormNumber 0 and anchorage flag 0 are passed, as in the 飛行場 and 平地 clicks.
            FormNumber = 0
            数値入力フォーム.FormNumber = FormNumber
            数値入力フォーム.ＭＡＸ入力数字 = 255
            数値入力フォーム.入力以前の数値 = 防御施設入力値
            数値入力フォーム.泊地無限フラッグ = 0

            ' Only an OK result is acted on, and the dialog is disposed in either case.
            If 数値入力フォーム.ShowDialog(Me) = DialogResult.OK Then
                ' A changed value calls 受付拒否, turns the box red, shows the number and stores it in
                ' 防御施設入力値.
                If Not 入力数字 = tmp Then
                    受付拒否()
                    防御施設TextBox.BackColor = Color.Red
                    防御施設TextBox.Text = 入力数字
                    防御施設入力値 = 入力数字
                End If
            End If
            数値入力フォーム.Dispose()
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub
End Class
