#Region "Imports"
Imports System
Imports Microsoft.VisualBasic.FileIO
#End Region

Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    Private Sub 哨戒高々度性能TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 哨戒高々度性能TextBox.MouseLeave
        哨戒高々度性能TextBox.BackColor = CType(TextBoxバックカラー1, Color)
    End Sub
    Private Sub 航空機性能変更必要完成度TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更必要完成度TextBox.MouseLeave
        航空機性能変更必要完成度TextBox.BackColor = CType(TextBoxバックカラー1, Color)
    End Sub

#Region "航空機整備根拠地選択画面"
#Region "航空機整備根拠地選択画面初期化"
    ''' <summary>
    ''' The unit rows are enabled before the lists are filled. The two check boxes stay disabled
    ''' while their lists are rebuilt and cleared, and are enabled again afterwards.
    ''' </summary>
    Private Sub 根拠地航空機整備ver001_Load()
        航空機整備軍フィルターチェック = 0
        航空機整備機種フィルターチェック = 0
        Call 整備ライン入力不可()
        Call 航空機整備根拠地データセット()
        航空機整備軍CheckBox.Enabled = False
        航空機整備機種CheckBox.Enabled = False
        Call 航空機整備軍セット()
        航空機整備軍CheckBox.Checked = False
        Call 航空機整備機種セット()
        航空機整備機種CheckBox.Checked = False
        航空機整備軍CheckBox.Enabled = True
        航空機整備機種CheckBox.Enabled = True
        Call 航空機整備画面クリア()
        Call 選択TextBoxラインカラーbox初期化()
        Call 選択カーソルの位置初期化()
        Call 選択フェイズBoxラインカラー初期化()
        航空機整備アドレスTextBox.Clear()
        航空機整備インデックスTextBox.Clear()
        ' Set 0 fills the aircraft list with every record before any filter is chosen.
        Call 航空機整備航空機名データセット(0, 0, 0)
        航空機整備航空機名ComboBox.DropDownStyle = ComboBoxStyle.Simple
        航空機整備根拠地名ComboBox.ResetText()
        航空機整備航空機名ComboBox.ResetText()
        航空機整備軍ComboBox.ResetText()
        航空機整備機種ComboBox.ResetText()
        航空機整備メッセージTextBox.Text = "←まず根拠地名を選んでください"
        Call まず根拠地を選んでね4_2(1)
    End Sub
    ''' <summary>
    ''' 0 disables the 16 unit rows and 1 enables them. Any other value changes nothing.
    ''' </summary>
    Private Sub まず根拠地を選んでね4_1(ByVal スイッチ As Integer)
        Select Case スイッチ
            Case Is = 0
                For index As Integer = 0 To 15
                    ' Controls(name) searches only the direct children of TabPage5 and returns
                    ' Nothing for an unknown name. Every "航空機整備…{n}TextBox" from 0 to 15 must sit
                    ' directly on the tab page.
                    Page1ControlName = "航空機整備航空機名" & CStr(index) & "TextBox"
                    TabPage5.Controls(Page1ControlName).Enabled = False
                    Page1ControlName = "航空機整備稼動機数" & CStr(index) & "TextBox"
                    TabPage5.Controls(Page1ControlName).Enabled = False
                    Page1ControlName = "航空機整備要整備機数" & CStr(index) & "TextBox"
                    TabPage5.Controls(Page1ControlName).Enabled = False
                Next index
            Case Is = 1
                For index As Integer = 0 To 15
                    Page1ControlName = "航空機整備航空機名" & CStr(index) & "TextBox"
                    TabPage5.Controls(Page1ControlName).Enabled = True
                    Page1ControlName = "航空機整備稼動機数" & CStr(index) & "TextBox"
                    TabPage5.Controls(Page1ControlName).Enabled = True
                    Page1ControlName = "航空機整備要整備機数" & CStr(index) & "TextBox"
                    TabPage5.Controls(Page1ControlName).Enabled = True
                Next
        End Select
    End Sub
    ''' <summary>
    ''' 0 disables the four action buttons and 1 enables them. Other values are ignored.
    ''' </summary>
    Private Sub まず根拠地を選んでね4_2(ByVal スイッチ As Integer)
        Select Case スイッチ
            Case Is = 0
                航空機整備決定Button.Enabled = False
                航空機整備キャンセルButton.Enabled = False
                航空機整備配置Button.Enabled = False
                航空機整備廃棄Button.Enabled = False
            Case Is = 1
                航空機整備決定Button.Enabled = True
                航空機整備キャンセルButton.Enabled = True
                航空機整備配置Button.Enabled = True
                航空機整備廃棄Button.Enabled = True
        End Select
    End Sub
    ''' <summary>
    ''' Locks the base combo and sets 根拠地航空機整備表示数値変更フラッグ to 1.
    ''' </summary>
    Private Sub 航空機整備受付拒否()
        航空機整備根拠地名ComboBox.Enabled = False
        根拠地航空機整備表示数値変更フラッグ = 1
    End Sub
    ''' <summary>
    ''' All 16 unit rows are turned on and the six line boxes off, and the mode flag is set to 0.
    ''' 整備ライン以外入力不可 is the mirror and sets it to 1. The base combo is not re-enabled here.
    ''' </summary>
    Private Sub 整備ライン入力不可()
        For index As Integer = 0 To 15
            Page1ControlName = "航空機整備航空機名" & CStr(index) & "TextBox"
            TabPage5.Controls(Page1ControlName).Enabled = True
            Page1ControlName = "航空機整備稼動機数" & CStr(index) & "TextBox"
            TabPage5.Controls(Page1ControlName).Enabled = True
            Page1ControlName = "航空機整備要整備機数" & CStr(index) & "TextBox"
            TabPage5.Controls(Page1ControlName).Enabled = True
        Next
        For index As Integer = 0 To 5
            ' The six line boxes must be direct children of 航空機整備ラインGroupBox, not of the tab page.
            Page1ControlName = "航空機整備ライン整備" & CStr(index) & "TextBox"
            航空機整備ラインGroupBox.Controls(Page1ControlName).Enabled = False
        Next
        航空機整備航空機名ComboBox.Enabled = True
        航空機整備軍ComboBox.Enabled = True
        航空機整備機種ComboBox.Enabled = True
        航空機整備機種CheckBox.Enabled = True
        航空機整備軍CheckBox.Enabled = True
        航空機整備配置Button.Enabled = True
        航空機整備廃棄Button.Enabled = True
        整備ライン整備完了Button.Enabled = False
        整備ライン廃棄Button.Enabled = False
        航空機整備ラインモードフラッグ = 0
    End Sub
    ''' <summary>
    ''' The base combo is locked here too, along with every filter control.
    ''' </summary>
    Private Sub 整備ライン以外入力不可()
        For index As Integer = 0 To 15
            Page1ControlName = "航空機整備航空機名" & CStr(index) & "TextBox"
            TabPage5.Controls(Page1ControlName).Enabled = False
            Page1ControlName = "航空機整備稼動機数" & CStr(index) & "TextBox"
            TabPage5.Controls(Page1ControlName).Enabled = False
            Page1ControlName = "航空機整備要整備機数" & CStr(index) & "TextBox"
            TabPage5.Controls(Page1ControlName).Enabled = False
        Next
        For index As Integer = 0 To 5
            Page1ControlName = "航空機整備ライン整備" & CStr(index) & "TextBox"
            航空機整備ラインGroupBox.Controls(Page1ControlName).Enabled = True
        Next
        航空機整備ラインモードフラッグ = 1
        航空機整備根拠地名ComboBox.Enabled = False
        航空機整備航空機名ComboBox.Enabled = False
        航空機整備軍ComboBox.Enabled = False
        航空機整備機種ComboBox.Enabled = False
        航空機整備機種CheckBox.Enabled = False
        航空機整備軍CheckBox.Enabled = False
        航空機整備配置Button.Enabled = False
        航空機整備廃棄Button.Enabled = False
        整備ライン整備完了Button.Enabled = True
        整備ライン廃棄Button.Enabled = True
    End Sub
    ''' <summary>
    ''' Colours are reset before text, across 16 rows by 3 columns plus the six line boxes.
    ''' </summary>
    Private Sub 航空機整備画面クリア()
        For index As Integer = 0 To 15
            Page1ControlName = "航空機整備航空機名" & CStr(index) & "TextBox"
            TabPage5.Controls(Page1ControlName).BackColor = CType(フォームバックカラー, Color)
            Page1ControlName = "航空機整備稼動機数" & CStr(index) & "TextBox"
            TabPage5.Controls(Page1ControlName).BackColor = CType(フォームバックカラー, Color)
            Page1ControlName = "航空機整備要整備機数" & CStr(index) & "TextBox"
            TabPage5.Controls(Page1ControlName).BackColor = CType(フォームバックカラー, Color)
        Next
        For index As Integer = 0 To 5
            Page1ControlName = "航空機整備ライン整備" & CStr(index) & "TextBox"
            航空機整備ラインGroupBox.Controls(Page1ControlName).BackColor = CType(フォームバックカラー, Color)
        Next
        For index As Integer = 0 To 15
            Page1ControlName = "航空機整備航空機名" & CStr(index) & "TextBox"
            TabPage5.Controls(Page1ControlName).Text = ""
            Page1ControlName = "航空機整備稼動機数" & CStr(index) & "TextBox"
            TabPage5.Controls(Page1ControlName).Text = ""
            Page1ControlName = "航空機整備要整備機数" & CStr(index) & "TextBox"
            TabPage5.Controls(Page1ControlName).Text = ""
        Next
        For index As Integer = 0 To 5
            Page1ControlName = "航空機整備ライン整備" & CStr(index) & "TextBox"
            航空機整備ラインGroupBox.Controls(Page1ControlName).Text = ""
        Next
    End Sub
    Private Sub 航空機各整備ライン数値表示クリア()
        航空機整備ライン整備0TextBox.Clear()
        航空機整備ライン整備1TextBox.Clear()
        航空機整備ライン整備2TextBox.Clear()
        航空機整備ライン整備3TextBox.Clear()
        航空機整備ライン整備4TextBox.Clear()
        航空機整備ライン整備5TextBox.Clear()
    End Sub
    Private Sub 航空機各整備ライン数値表示()
        航空機整備ライン整備0TextBox.Text = CStr(航空機整備バッファライン(2, カーソルの位置_ｙ))
        航空機整備ライン整備1TextBox.Text = CStr(航空機整備バッファライン(3, カーソルの位置_ｙ))
        航空機整備ライン整備2TextBox.Text = CStr(航空機整備バッファライン(4, カーソルの位置_ｙ))
        航空機整備ライン整備3TextBox.Text = CStr(航空機整備バッファライン(5, カーソルの位置_ｙ))
        航空機整備ライン整備4TextBox.Text = CStr(航空機整備バッファライン(6, カーソルの位置_ｙ))
        航空機整備ライン整備5TextBox.Text = CStr(航空機整備バッファライン(7, カーソルの位置_ｙ))
    End Sub
    ''' <summary>
    ''' Reads the 16 lines of the chosen base, the inverse of 根拠地航空機整備データ変更: from
    ''' 根拠地インデックス + 46, each line is its aircraft ID (1 byte, 255 = empty line) then seven
    ''' 2-byte counts (operational, then maintenance phases 1 to 6).
    ''' </summary>
    Private Sub 整備航空機データセット()
        Dim Ｘ座標 As Integer
        Dim 行数 As Integer
        Dim カウンター As Integer

        Ｘ座標 = 根拠地インデックス + 46
        カウンター = 0
        Do
            航空機整備ライン(0, カウンター) = 数値１バイトリード(Ｘ座標)
            Ｘ座標 = Ｘ座標 + 1
            行数 = 1
            Do
                航空機整備ライン(行数, カウンター) = 数値２バイトリード(Ｘ座標)
                Ｘ座標 = Ｘ座標 + 2
                行数 = 行数 + 1
            Loop Until 行数 > 7
            カウンター = カウンター + 1
        Loop Until カウンター > 15
    End Sub
    ''' <summary>
    ''' Rebuilds the working buffer from 航空機整備ライン, so any pending edit is dropped. Row 9 is the
    ''' line's needing-repair sum, and rows 8 and 10 start at 0.
    ''' </summary>
    Private Sub 航空機整備稼動航空機表示()
        Call 選択TextBoxラインカラーbox初期化()
        For ライン As Integer = 0 To 15
            For 行数 As Integer = 0 To 7
                航空機整備バッファライン(行数, ライン) = 航空機整備ライン(行数, ライン)
            Next
            航空機整備バッファライン(8, ライン) = 0
            航空機整備バッファライン(9, ライン) = 航空機整備ライン要整備機数合計計算(ライン)
            航空機整備バッファライン(10, ライン) = 0
            For 列 As Integer = 0 To 2
                Call TextBox１ラインバックカラー表示(列, ライン, 選択TextBoxラインカラーbox(列, ライン))
            Next
            Call ラベルラインバックカラー表示(ライン, 1)
            If 航空機整備バッファライン(0, ライン) <> 255 Then
                Call 航空機名TextBox１ライン表示(ライン, 航空機整備航空機名取得(航空機整備バッファライン(0, ライン)))
                Call TextBox１ライン数値表示(ライン, 航空機整備バッファライン(1, ライン), 0)
                Call TextBox１ライン数値表示(ライン, 航空機整備バッファライン(9, ライン), 1)
            Else
                Call 航空機名TextBox１ライン表示(ライン, "")
                Call 稼動機数TextBox１ライン数値クリア(ライン)
                Call 要整備機数TextBox１ライン数値クリア(ライン)
            End If
        Next
        Call 航空機各整備ライン数値表示クリア()
        Call 航空機各整備ラインバックカラー表示(1)
    End Sub
    ''' <summary>
    ''' Packs the buffer before it is written: occupied lines first in their order, empty (255)
    ''' lines last. All 11 rows of a line move together.
    ''' </summary>
    Private Sub 並べ替え()
        Dim 並べ替えバッファ(11 - 1, 16 - 1) As Integer
        Dim 格納先 As Integer = 0
        For 空き As Integer = 0 To 1
            For ライン As Integer = 0 To 15
                If (航空機整備バッファライン(0, ライン) = 255) = (空き = 1) Then
                    For 行数 As Integer = 0 To 10
                        並べ替えバッファ(行数, 格納先) = 航空機整備バッファライン(行数, ライン)
                    Next
                    格納先 = 格納先 + 1
                End If
            Next
        Next
        Array.Copy(並べ替えバッファ, 航空機整備バッファライン, 並べ替えバッファ.Length)
    End Sub
    ''' <summary>
    ''' 1 is the colour number that the display methods map to フォームバックカラー. The array covers 3
    ''' columns by 16 rows.
    ''' </summary>
    Private Sub 選択TextBoxラインカラーbox初期化()
        For index_0 As Integer = 0 To 2
            For index_1 As Integer = 0 To 15
                選択TextBoxラインカラーbox(index_0, index_1) = 1
            Next
        Next
    End Sub
    Private Sub 選択カーソルの位置初期化()
        カーソルの位置_ｘ = 0
        カーソルの位置_ｙ = 0
        選択航空機ライン入力フラッグ = 0
    End Sub
    ''' <summary>
    ''' 2 is the colour number that the display methods map to white.
    ''' </summary>
    Private Sub 選択フェイズBoxラインカラー初期化()
        For index As Integer = 0 To 5
            選択フェイズBoxラインカラーbox(index) = 2
        Next
    End Sub
    Private Sub 航空機名TextBox１ライン表示(ByVal line As Integer, ByVal name As String)
        Page1ControlName = "航空機整備航空機名" & CStr(line) & "TextBox"
        TabPage5.Controls(Page1ControlName).Text = name
    End Sub
    Private Sub 稼動機数TextBox１ライン数値クリア(ByVal line As Integer)
        Page1ControlName = "航空機整備稼動機数" & CStr(line) & "TextBox"
        TabPage5.Controls(Page1ControlName).Text = ""
    End Sub
    Private Sub 要整備機数TextBox１ライン数値クリア(ByVal line As Integer)
        Page1ControlName = "航空機整備要整備機数" & CStr(line) & "TextBox"
        TabPage5.Controls(Page1ControlName).Text = ""
    End Sub
    ''' <summary>
    ''' Colour numbers 1 to 5 select a colour and anything else falls back to フォームバックカラー. x1 0, 1
    ''' and 2 pick the name, operational and maintenance columns, and any other x1 changes nothing.
    ''' </summary>
    Private Sub TextBox１ラインバックカラー表示(ByVal x1 As Integer, ByVal line As Integer, ByVal カラーナンバー As Integer)
        Dim カラー As Object
        Select Case カラーナンバー
            Case Is = 1
                カラー = フォームバックカラー
            Case Is = 2
                カラー = Color.White
            Case Is = 3
                カラー = Color.Red
            Case Is = 4
                カラー = Color.GreenYellow
            Case Is = 5
                カラー = Color.LightSkyBlue
            Case Else
                カラー = フォームバックカラー
        End Select
        Select Case x1
            Case Is = 0
                Page1ControlName = "航空機整備航空機名" & CStr(line) & "TextBox"
                TabPage5.Controls(Page1ControlName).BackColor = CType(カラー, Color)
            Case Is = 1
                Page1ControlName = "航空機整備稼動機数" & CStr(line) & "TextBox"
                TabPage5.Controls(Page1ControlName).BackColor = CType(カラー, Color)
            Case Is = 2
                Page1ControlName = "航空機整備要整備機数" & CStr(line) & "TextBox"
                TabPage5.Controls(Page1ControlName).BackColor = CType(カラー, Color)
        End Select
    End Sub
    ''' <summary>
    ''' sign 0 writes the operational count and 1 writes the maintenance count. Other values write
    ''' nothing.
    ''' </summary>
    Private Sub TextBox１ライン数値表示(ByVal line As Integer, ByVal 数値 As Integer, ByVal sign As Integer)
        Select Case sign
            Case Is = 0
                Page1ControlName = "航空機整備稼動機数" & CStr(line) & "TextBox"
                TabPage5.Controls(Page1ControlName).Text = CStr(数値)
            Case Is = 1
                Page1ControlName = "航空機整備要整備機数" & CStr(line) & "TextBox"
                TabPage5.Controls(Page1ControlName).Text = CStr(数値)
        End Select
    End Sub
    ''' <summary>
    ''' Number 5 here is DarkSlateBlue, while the text box version uses LightSkyBlue.
    ''' </summary>
    Private Sub ラベルラインバックカラー表示(ByVal line As Integer, ByVal カラーナンバー As Integer)
        Dim カラー As Object
        Select Case カラーナンバー
            Case Is = 1
                カラー = フォームバックカラー
            Case Is = 2
                カラー = Color.White
            Case Is = 3
                カラー = Color.Red
            Case Is = 4
                カラー = Color.GreenYellow
            Case Is = 5
                カラー = Color.DarkSlateBlue
            Case Else
                カラー = フォームバックカラー
        End Select
        Page1ControlName = "ライン" & CStr(line) & "Label"
        TabPage5.Controls(Page1ControlName).BackColor = CType(カラー, Color)
    End Sub
    ''' <summary>
    ''' 0 is white, 1 is the form colour and 2 is red. Other values leave the colours unchanged.
    ''' </summary>
    Private Sub 航空機各整備ラインバックカラー表示(ByVal カラー As Integer)
        Select Case カラー
            Case Is = 0
                For index As Integer = 0 To 5
                    Page1ControlName = "航空機整備ライン整備" & CStr(index) & "TextBox"
                    航空機整備ラインGroupBox.Controls(Page1ControlName).BackColor = Color.White
                Next
            Case Is = 1
                For index As Integer = 0 To 5
                    Page1ControlName = "航空機整備ライン整備" & CStr(index) & "TextBox"
                    航空機整備ラインGroupBox.Controls(Page1ControlName).BackColor = CType(フォームバックカラー, Color)
                Next
            Case Is = 2
                For index As Integer = 0 To 5
                    Page1ControlName = "航空機整備ライン整備" & CStr(index) & "TextBox"
                    航空機整備ラインGroupBox.Controls(Page1ControlName).BackColor = Color.Red
                Next
        End Select
    End Sub
    Private Function 航空機整備ライン要整備機数ＭＡＸ入力数字計算(ByVal カーソルの位置_ｙ As Integer, ByVal 自身のライン As Integer) As Integer
        Dim 要整備機数ＭＡＸ入力数字計算最大Index As Integer = 7
        Dim 自身以外のライン要整備機数(要整備機数ＭＡＸ入力数字計算最大Index - 1) As Integer
        Dim 要整備機数ＭＡＸ入力数字計算総計 As Integer = 0
        自身以外のライン要整備機数(0) = 航空機整備バッファライン(1, カーソルの位置_ｙ)
        自身以外のライン要整備機数(1) = 航空機整備バッファライン(2, カーソルの位置_ｙ)
        自身以外のライン要整備機数(2) = 航空機整備バッファライン(3, カーソルの位置_ｙ)
        自身以外のライン要整備機数(3) = 航空機整備バッファライン(4, カーソルの位置_ｙ)
        自身以外のライン要整備機数(4) = 航空機整備バッファライン(5, カーソルの位置_ｙ)
        自身以外のライン要整備機数(5) = 航空機整備バッファライン(6, カーソルの位置_ｙ)
        自身以外のライン要整備機数(6) = 航空機整備バッファライン(7, カーソルの位置_ｙ)
        Select Case 自身のライン
            Case Is = 0
                自身以外のライン要整備機数(1) = 0
            Case Is = 1
                自身以外のライン要整備機数(2) = 0
            Case Is = 2
                自身以外のライン要整備機数(3) = 0
            Case Is = 3
                自身以外のライン要整備機数(4) = 0
            Case Is = 4
                自身以外のライン要整備機数(5) = 0
            Case Is = 5
                自身以外のライン要整備機数(6) = 0
            Case Is = 6
                自身以外のライン要整備機数(0) = 0
        End Select
        要整備機数ＭＡＸ入力数字計算総計 = 航空機整備ライン航空機数ＭＡＸ入力数 - 自身以外のライン要整備機数(0) - 自身以外のライン要整備機数(1) - _
                                   自身以外のライン要整備機数(2) - 自身以外のライン要整備機数(3) - 自身以外のライン要整備機数(4) - 自身以外のライン要整備機数(5) - 自身以外のライン要整備機数(6)
        Return 要整備機数ＭＡＸ入力数字計算総計
    End Function
    ''' <summary>
    ''' Slot 0 is never filled or summed, so only buffer rows 2 to 7 count and row 1 is left out.
    ''' Rows holding 1, 0, 2, 0, 0, 3 give 6.
    ''' </summary>
    Private Function 航空機整備ライン要整備機数合計計算(ByVal カーソルの位置_ｙ As Integer) As Integer
        Dim 要整備機数合計計算ライン数 As Integer = 6
        Dim 要整備機数ラインバッファ(要整備機数合計計算ライン数) As Integer
        Dim 要整備機数合計計算総計 As Integer = 0
        要整備機数ラインバッファ(1) = 航空機整備バッファライン(2, カーソルの位置_ｙ)
        要整備機数ラインバッファ(2) = 航空機整備バッファライン(3, カーソルの位置_ｙ)
        要整備機数ラインバッファ(3) = 航空機整備バッファライン(4, カーソルの位置_ｙ)
        要整備機数ラインバッファ(4) = 航空機整備バッファライン(5, カーソルの位置_ｙ)
        要整備機数ラインバッファ(5) = 航空機整備バッファライン(6, カーソルの位置_ｙ)
        要整備機数ラインバッファ(6) = 航空機整備バッファライン(7, カーソルの位置_ｙ)
        要整備機数合計計算総計 = 要整備機数ラインバッファ(1) + 要整備機数ラインバッファ(2) + 要整備機数ラインバッファ(3) + 要整備機数ラインバッファ(4) + 要整備機数ラインバッファ(5) + 要整備機数ラインバッファ(6)
        Return 要整備機数合計計算総計
    End Function
    ''' <summary>
    ''' An ID outside 航空機名 throws IndexOutOfRangeException.
    ''' </summary>
    Private Function 航空機整備航空機名取得(ByVal ＩＤ As Integer) As String
        Dim 取得航空機名 As String = 航空機名(ＩＤ)
        Return 取得航空機名
    End Function
#End Region
#Region "航空機整備根拠地名セット"
    Private Sub 航空機整備根拠地データセット()
        Dim x_temp As Integer
        Dim インデックス As Integer

        ' Only matching bases are added, and 根拠地名_index packs them, so combo item i matches
        ' 根拠地バッファ(*, i) and not the map index.
        Dim 根拠地名_index As Integer = 0
        航空機整備根拠地名ComboBox.ResetText()
        航空機整備根拠地名ComboBox.Items.Clear()

        ' The check for each base reads the entry after x_temp, and x_temp then moves to column 3
        ' of the current entry. The first base uses 根拠地起点インデックス and every later base uses its
        ' predecessor's column 3, so the update has to stay after the check.
        x_temp = 根拠地起点インデックス

        ' The Pacific map has 132 bases and the other map has 34. Each must match the length of
        ' its name and index tables.
        If 太平洋マップ = 0 Then
            For インデックス = 0 To 131
                If 太平洋の嵐３SaveData(x_temp + 1) = 0 Then '担当者判定
                    航空機整備根拠地名ComboBox.Items.Add(根拠地名太平洋マップ(インデックス))
                    根拠地バッファ(0, 根拠地名_index) = 根拠地名太平洋マップインデックス(0, インデックス)
                    根拠地バッファ(1, 根拠地名_index) = 根拠地名太平洋マップインデックス(1, インデックス)
                    根拠地バッファ(2, 根拠地名_index) = 根拠地名太平洋マップインデックス(2, インデックス)
                    根拠地バッファ(3, 根拠地名_index) = 根拠地名太平洋マップインデックス(3, インデックス)
                    根拠地名_index = 根拠地名_index + 1
                End If
                x_temp = 根拠地名太平洋マップインデックス(3, インデックス)
            Next
        Else
            For インデックス = 0 To 33
                If 太平洋の嵐３SaveData(x_temp + 1) = 0 Then '担当者判定
                    航空機整備根拠地名ComboBox.Items.Add(根拠地名西海岸マップ(インデックス))
                    根拠地バッファ(0, 根拠地名_index) = 根拠地名西海岸マップインデックス(0, インデックス)
                    根拠地バッファ(1, 根拠地名_index) = 根拠地名西海岸マップインデックス(1, インデックス)
                    根拠地バッファ(2, 根拠地名_index) = 根拠地名西海岸マップインデックス(2, インデックス)
                    根拠地バッファ(3, 根拠地名_index) = 根拠地名西海岸マップインデックス(3, インデックス)
                    根拠地名_index = 根拠地名_index + 1
                End If
                x_temp = 根拠地名西海岸マップインデックス(3, インデックス)
            Next
        End If
    End Sub
#End Region
#Region "軍セット"
    ''' <summary>
    ''' Item 0 is navy and 1 is army, the same as the 航空機整備軍 array.
    ''' </summary>
    Private Sub 航空機整備軍セット()
        航空機整備軍ComboBox.DropDownStyle = ComboBoxStyle.Simple
        航空機整備軍ComboBox.Items.Clear()
        航空機整備軍ComboBox.ResetText()
        航空機整備軍(0) = "海軍機"
        航空機整備軍(1) = "陸軍機"
        航空機整備軍ComboBox.Items.Insert(0, "海軍機")
        航空機整備軍ComboBox.Items.Insert(1, "陸軍機")
        航空機整備軍ComboBox.ResetText()
    End Sub
#End Region
#Region "機種セット"
    ''' <summary>
    ''' Rows 1 and 2 are padded with empty names and code 0 so that all 14 columns of every row are
    ''' defined.
    ''' </summary>
    Private Sub 航空機整備機種セット()
#Region "海軍機JKLMセット"
        機種(0, 0) = "陸上戦闘機"
        機種(0, 1) = "重戦闘機"
        機種(0, 2) = "艦上戦闘機"
        機種(0, 3) = "軽爆撃機"
        機種(0, 4) = "重爆撃機"
        機種(0, 5) = "艦上爆撃機"
        機種(0, 6) = "艦上攻撃機"
        機種(0, 7) = "対潜哨戒機"
        機種(0, 8) = "陸上偵察機"
        機種(0, 9) = "艦上偵察機"
        機種(0, 10) = "水上偵察機"
        機種(0, 11) = "水上偵察機(潜水艦搭載)"
        機種(0, 12) = "飛行艇"
        機種(0, 13) = "陸上輸送機"
#End Region
#Region "日本海軍機ABCDEF型"
        機種(1, 0) = "陸上戦闘機"
        機種(1, 1) = "重戦闘機"
        機種(1, 2) = "艦上戦闘機"
        機種(1, 3) = "重爆撃機"
        機種(1, 4) = "艦上爆撃機"
        機種(1, 5) = "艦上攻撃機"
        機種(1, 6) = "対潜哨戒機"
        機種(1, 7) = "艦上偵察機"
        機種(1, 8) = "水上偵察機"
        機種(1, 9) = "水上偵察機(潜水艦搭載)"
        機種(1, 10) = "飛行艇"
        機種(1, 11) = "陸上輸送機"
        機種(1, 12) = ""
        機種(1, 13) = ""
#End Region
#Region "陸軍機"
        機種(2, 0) = "陸上戦闘機"
        機種(2, 1) = "重戦闘機"
        機種(2, 2) = "軽爆撃機"
        機種(2, 3) = "重爆撃機"
        機種(2, 4) = "陸上偵察機"
        機種(2, 5) = "陸上輸送機"
        機種(2, 6) = ""
        機種(2, 7) = ""
        機種(2, 8) = ""
        機種(2, 9) = ""
        機種(2, 10) = ""
        機種(2, 11) = ""
        機種(2, 12) = ""
        機種(2, 13) = ""
#End Region
#Region "機種コードセット"
#Region "海軍機JKLMセット"
        機種コード(0, 0) = 1   '陸上戦闘機固定⇒0001
        機種コード(0, 1) = 17   '重戦闘機固定⇒0002,4000
        機種コード(0, 2) = 33   '艦上戦闘機固定⇒0003,4000
        機種コード(0, 3) = 51   '軽爆撃機固定⇒1030,2000
        機種コード(0, 4) = 67   '重爆撃機固定⇒1031,2000
        機種コード(0, 5) = 83   '艦上爆撃機固定⇒1032,2000
        機種コード(0, 6) = 195  '艦上攻撃機固定⇒1044,4000
        機種コード(0, 7) = 99   '対潜哨戒機固定⇒1050,1000
        機種コード(0, 8) = 99   '陸上偵察機固定⇒1050,1000
        機種コード(0, 9) = 115  '艦上偵察機固定⇒1051,2000
        機種コード(0, 10) = 131 '水上偵察機固定⇒1072,2000
        機種コード(0, 11) = 147 '水上偵察機(潜水艦搭載)固定⇒1074,2000
        機種コード(0, 12) = 163 '飛行艇固定⇒1091,2000
        機種コード(0, 13) = 179 '陸上輸送機固定⇒1102,1000
#End Region
#Region "日本海軍機ABCDEF型"
        機種コード(1, 0) = 1   '陸上戦闘機固定⇒0001
        機種コード(1, 1) = 17   '重戦闘機固定⇒0002,4000
        機種コード(1, 2) = 33   '艦上戦闘機固定⇒0003,4000
        機種コード(1, 3) = 67   '重爆撃機固定⇒1031,2000
        機種コード(1, 4) = 83   '艦上爆撃機固定⇒1032,2000
        機種コード(1, 5) = 195  '艦上攻撃機固定⇒1044,4000
        機種コード(1, 6) = 99   '対潜哨戒機固定⇒1050,1000
        機種コード(1, 7) = 115  '艦上偵察機固定⇒1051,2000
        機種コード(1, 8) = 131  '水上偵察機固定⇒1072,2000
        機種コード(1, 9) = 147  '水上偵察機(潜水艦搭載)固定⇒1074,2000
        機種コード(1, 10) = 163  '飛行艇固定⇒1091,2000
        機種コード(1, 11) = 179  '陸上輸送機固定⇒1102,1000
        機種コード(1, 12) = 0
        機種コード(1, 13) = 0
#End Region
#Region "陸軍機"
        機種コード(2, 0) = 1   '陸上戦闘機固定⇒0001
        機種コード(2, 1) = 17   '重戦闘機固定⇒0002,4000
        機種コード(2, 2) = 51   '軽爆撃機固定⇒1030,2000
        機種コード(2, 3) = 67   '重爆撃機固定⇒1031,2000
        機種コード(2, 4) = 99   '陸上偵察機固定⇒1050,1000
        機種コード(2, 5) = 179  '陸上輸送機固定⇒1102,1000
        機種コード(2, 6) = 0
        機種コード(2, 7) = 0
        機種コード(2, 8) = 0
        機種コード(2, 9) = 0
        機種コード(2, 10) = 0
        機種コード(2, 11) = 0
        機種コード(2, 12) = 0
        機種コード(2, 13) = 0
#End Region
#End Region
        航空機整備機種ComboBox.DropDownStyle = ComboBoxStyle.Simple
        Call 航空機整備機種セット2(0)
    End Sub
#End Region
#Region "航空機整備機種セット2"
    ''' <summary>
    ''' The counts 14, 12 and 6 match the filled columns of each 機種 row, so the combo index is the
    ''' column of 機種 and 機種コード. Any other index leaves the list empty.
    ''' </summary>
    Private Sub 航空機整備機種セット2(ByVal index As Integer)
        航空機整備機種ComboBox.ResetText()
        航空機整備機種ComboBox.Items.Clear()
        Select Case index
            Case Is = 0
                For index0 As Integer = 0 To 13
                    航空機整備機種ComboBox.Items.Add(機種(0, index0))
                Next
            Case Is = 1
                For index1 As Integer = 0 To 11
                    航空機整備機種ComboBox.Items.Add(機種(1, index1))
                Next
            Case Is = 2
                For index2 As Integer = 0 To 5
                    航空機整備機種ComboBox.Items.Add(機種(2, index2))
                Next
        End Select
    End Sub
#End Region
#Region "航空機整備航空機名データセット"
    ''' <summary>
    ''' Set 0 lists records 0 to 80 and set 1 filters those same records by navy type code. Sets 2
    ''' and 3 cover records 0 to 47, and sets 4 and 5 cover records 48 to 80 starting at entry 4367.
    ''' The odd sets filter by code.
    ''' </summary>
    Private Sub 航空機整備航空機名データセット(ByVal セットナンバー As Integer, ByVal 軍選択 As Integer, ByVal 機種選択 As Integer)
        Dim 航空機整備航空機名データセット調査開始インデックス As Integer
        Dim 航空機整備航空機名データセット比較 As UInteger
        Dim 航空機整備航空機名データセット調査終了インデックス As Integer
        航空機整備メッセージTextBox.Text = ""
        航空機整備航空機名ComboBox.ResetText()
        航空機整備航空機名ComboBox.Items.Clear()
        Select Case セットナンバー
            Case Is = 0
                航空機整備航空機名データセット調査開始インデックス = 0
                航空機整備航空機名データセット調査終了インデックス = 81
                Call 航空機整備全調査(航空機データ起点インデックス, 航空機整備航空機名データセット調査終了インデックス, 航空機整備航空機名データセット調査開始インデックス)
                航空機整備航空機名ComboBox.ResetText()
            Case Is = 1
                ' Navy types 7 and 8 share code 99 in 機種コード, so a code match alone cannot tell
                ' them apart. Each one is searched only over its own fixed record range: record 40
                ' for 7 and records 77 to 79 for 8.
                If 機種選択 = 7 Then
                    航空機整備航空機名データセット調査開始インデックス = 40
                    航空機整備航空機名データセット調査終了インデックス = 41
                    Call 航空機整備比較調査(3647, 航空機整備航空機名データセット調査終了インデックス, 99, 航空機整備航空機名データセット調査開始インデックス)
                ElseIf 機種選択 = 8 Then
                    航空機整備航空機名データセット調査開始インデックス = 77
                    航空機整備航空機名データセット調査終了インデックス = 80
                    Call 航空機整備比較調査(6977, 航空機整備航空機名データセット調査終了インデックス, 99, 航空機整備航空機名データセット調査開始インデックス)
                Else
                    航空機整備航空機名データセット調査開始インデックス = 0
                    航空機整備航空機名データセット調査終了インデックス = 81
                    航空機整備航空機名データセット比較 = CType(機種コード(0, 機種選択), UInteger)
                    Call 航空機整備比較調査(航空機データ起点インデックス, 航空機整備航空機名データセット調査終了インデックス, CInt(航空機整備航空機名データセット比較), 航空機整備航空機名データセット調査開始インデックス)
                    航空機整備航空機名ComboBox.ResetText()
                End If
            Case Is = 2
                航空機整備航空機名データセット調査開始インデックス = 0
                航空機整備航空機名データセット調査終了インデックス = 48
                Call 航空機整備全調査(航空機データ起点インデックス, 航空機整備航空機名データセット調査終了インデックス, 航空機整備航空機名データセット調査開始インデックス)
                航空機整備航空機名ComboBox.ResetText()
            Case Is = 3
                航空機整備航空機名データセット調査開始インデックス = 0
                航空機整備航空機名データセット調査終了インデックス = 48
                航空機整備航空機名データセット比較 = CType(機種コード(軍選択, 機種選択), UInteger)
                Call 航空機整備比較調査(航空機データ起点インデックス, 航空機整備航空機名データセット調査終了インデックス, CInt(航空機整備航空機名データセット比較), 航空機整備航空機名データセット調査開始インデックス)
                航空機整備航空機名ComboBox.ResetText()
            Case Is = 4
                航空機整備航空機名データセット調査開始インデックス = 48
                航空機整備航空機名データセット調査終了インデックス = 81
                Call 航空機整備全調査(4367, 航空機整備航空機名データセット調査終了インデックス, 航空機整備航空機名データセット調査開始インデックス)
                航空機整備航空機名ComboBox.ResetText()
            Case Is = 5
                航空機整備航空機名データセット調査開始インデックス = 48
                航空機整備航空機名データセット調査終了インデックス = 81
                航空機整備航空機名データセット比較 = CType(機種コード(軍選択, 機種選択), UInteger)
                Call 航空機整備比較調査(4367, 航空機整備航空機名データセット調査終了インデックス, CInt(航空機整備航空機名データセット比較), 航空機整備航空機名データセット調査開始インデックス)
                航空機整備航空機名ComboBox.ResetText()
        End Select
    End Sub
#End Region
#Region "航空機整備比較調査"
    Private Sub 航空機整備全調査(ByVal x_index As Integer, ByVal 調査数 As Integer, ByVal index_1 As Integer)
        Dim x As Integer
        Dim y As Integer
        ' Every record from index_1 to 調査数 - 1 is listed, and the save data is not read. The
        ' buffer is packed from 0 so that it matches the combo items.
        Dim 格納位置 As Object = 0
        x = index_1
        For y = index_1 To 調査数 - 1
            航空機整備航空機名ComboBox.Items.Add(航空機名(index_1))
            航空機名インデックスバッファ(0, 格納位置) = 航空機名インデックス(0, index_1)
            航空機名インデックスバッファ(1, 格納位置) = 航空機名インデックス(1, index_1)
            航空機名インデックスバッファ(2, 格納位置) = 航空機名インデックス(2, index_1)
            格納位置 += 1
            x_index = x_index + 90
            index_1 = index_1 + 1
        Next
    End Sub
    ''' <summary>
    ''' Records sit 90 save-data entries apart, starting at x_index. Only records whose first entry
    ''' equals 比較 are listed, and the list covers records index_1 to 調査数 - 1. Starting at 3647 with
    ''' the range 40 to 41 reads one record.
    ''' </summary>
    Private Sub 航空機整備比較調査(ByVal x_index As Integer, ByVal 調査数 As Integer, _
                         ByVal 比較 As Integer, ByVal index_1 As Integer)
        Dim temp As Integer
        Dim x As Integer
        Dim y As Integer
        ' The buffer is filled from 0 upward, so combo item i matches 航空機名インデックスバッファ(*, i), and
        ' the record index is not used for this.
        Dim 格納位置 As Object = 0
        x = index_1
        For y = index_1 To 調査数 - 1
            temp = 太平洋の嵐３SaveData(x_index)
            If temp = 比較 Then
                航空機整備航空機名ComboBox.Items.Add(航空機名(index_1))
                航空機名インデックスバッファ(0, 格納位置) = 航空機名インデックス(0, index_1)
                航空機名インデックスバッファ(1, 格納位置) = 航空機名インデックス(1, index_1)
                航空機名インデックスバッファ(2, 格納位置) = 航空機名インデックス(2, index_1)
                格納位置 += 1
            End If
            x_index = x_index + 90
            index_1 = index_1 + 1
        Next
    End Sub
#End Region
#End Region
End Class
