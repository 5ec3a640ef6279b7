''' <summary>
''' A modal number-entry dialog. The caller sets the public fields, including the maximum, the prior
''' value, FormNumber and 泊地無限フラッグ, before the form loads. The user then builds one shared total,
''' 合計数字, with a 0–9 keypad, per-digit up/down buttons, a MAX button or the trackbar. Every path
''' mirrors the total into 数値入力TextBox and 数値入力TrackBar and refuses values above ＭＡＸ入力数字 or below 0.
''' FormNumber and 泊地無限フラッグ decide which checks OK applies before the total is written to the owning
''' form's 入力数字. They also decide whether Cancel writes the prior value back there.
''' </summary>
Public Class 数値入力フォームver002


    '上位のフォーム、コントロール、定数、変数を定義

    Public Opener As Form
    Public FormNumber As Byte = 0 '開いたボタン判定用
    ''' <summary>
    ''' Mode flag read by Load, OK and Cancel: 255 only changes the MAX button caption, 254 enables
    ''' the points floor for FormNumber 2, 252 refuses 0 for FormNumber 3, 251 refuses 0 for
    ''' FormNumber 4, and 4 makes Cancel on FormNumber 4 restore 入力以前の数値 into the owner.
    ''' </summary>
    Public 泊地無限フラッグ As Byte

    Public ＭＡＸ入力数字 As Integer '外部からこのフォームを呼び出したフォームがこの数値入力フォームを呼び出す時にMaxの数値を値渡しで受け取る。

    Public 入力以前の数値 As Integer = 0 '外部からこのフォームを呼び出したフォームがこの数値入力フォームを呼び出す時に入力以前の数値を値渡しで受け取る。・・・入力以前の数値の受け渡し

    Public 他に伝えたい数値1 As Integer = 0 '外部からこのフォームを呼び出したフォームがこの数値入力フォームを呼び出す時に任意の数値を１つだけ値渡しで受け取る。
    ''' <summary>
    ''' Prepended to the "at least 1" message when FormNumber 3 with flag 252 refuses a total of 0.
    ''' </summary>
    Public 他に伝えたい文字1 As String = ""

    ''' <summary>
    ''' Digit count of 合計数字; 数字表示 recomputes it through 桁数確認 before reading it, so the resets
    ''' elsewhere only matter as starting values.
    ''' </summary>
    Public 入力桁数 As Integer = 0

    ''' <summary>
    ''' The single working value shared by every input path; OK compares it with 入力以前の数値 and hands
    ''' it to the owner. Keeping it between 0 and ＭＡＸ入力数字 keeps it assignable to the trackbar, whose
    ''' Maximum Load sets to ＭＡＸ入力数字.
    ''' </summary>
    Public 合計数字 As Integer = 0


    ''' <summary>
    ''' Last keypad digit, 0 to 9, passed on to 数字表示.
    ''' </summary>
    Public キー入力文字 As Integer = 0

    ''' <summary>
    ''' Digit position 1 (units) to 6 (hundred-thousands) passed to 桁数アップ or 桁数ダウン.
    ''' </summary>
    Public 桁数 As Integer = 0

    ''' <summary>
    ''' Last slider value read in the Scroll handler.
    ''' </summary>
    Public スクロール位置 As Integer = 0


    ''' <summary>
    ''' Runs when the form is first shown, so the caller's fields must already be set. The display
    ''' always starts at 0, not at 入力以前の数値. Tick spacing and page step scale with the maximum: a max
    ''' of 200 gives 26/10, 5000 gives 1000/500, 30000 gives 6600/2000, and anything larger gives
    ''' 100000/50000.
    ''' </summary>
    Private Sub 数値入力フォームver002_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Flag 255 changes only the caption; the trackbar limit still comes from ＭＡＸ入力数字.
        If 泊地無限フラッグ = 255 Then

            ＭＡＸ_Button.Text = "ＭＡＸ ： " & "無限(65535)"

        Else

            ＭＡＸ_Button.Text = "ＭＡＸ ：　" & ＭＡＸ入力数字

        End If

        入力桁数 = 0

        合計数字 = 0

        数値入力TrackBar.Value = 0

        数値入力TrackBar.Maximum = ＭＡＸ入力数字

        'トラックバーの方向キーの一回の操作で変更される値(SmallChange)を10にする
        数値入力TrackBar.SmallChange = 10


        数値入力TextBox.Text = "0"


        'ここでトラックバーのTickFrequencyとLargeChangeを入力するＭＡＸ数値によって変えます。

        If ＭＡＸ入力数字 <= 255 Then

            数値入力TrackBar.TickFrequency = 26 '目盛りの更新間隔

            数値入力TrackBar.LargeChange = 10 'PageUp/Downキーが押されたときなどの時の変化量。

        ElseIf ＭＡＸ入力数字 <= 9999 Then

            数値入力TrackBar.TickFrequency = 1000

            数値入力TrackBar.LargeChange = 500

        ElseIf ＭＡＸ入力数字 <= 65535 Then

            数値入力TrackBar.TickFrequency = 6600

            数値入力TrackBar.LargeChange = 2000

        Else

            数値入力TrackBar.TickFrequency = 100000

            数値入力TrackBar.LargeChange = 50000

        End If

    End Sub

    ''' <summary>
    ''' Each of the ten digit buttons stores its digit and passes it to 数字表示, whose parameter of the
    ''' same name shadows the field.
    ''' </summary>
    Private Sub 数値入力Button0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button0.Click

        キー入力文字 = 0
        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button1.Click

        キー入力文字 = 1
        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button2.Click

        キー入力文字 = 2
        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button3.Click

        キー入力文字 = 3
        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button4.Click

        キー入力文字 = 4
        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button5.Click

        キー入力文字 = 5
        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button6.Click

        キー入力文字 = 6
        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button7.Click

        キー入力文字 = 7
        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button8.Click

        キー入力文字 = 8
        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button9.Click

        キー入力文字 = 9
        数字表示(キー入力文字)

    End Sub
    ''' <summary>
    ''' Returns every piece of input state to zero so the next keypad digit starts a fresh number.
    ''' </summary>
    Private Sub 数値入力Buttonクリア_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Buttonクリア.Click

        入力桁数 = 0

        数値入力TextBox.Text = "0"

        合計数字 = 0

        数値入力TrackBar.Value = 0

    End Sub

    ''' <summary>
    ''' Up buttons 1 to 6 add 1, 10, 100, 1000, 10000 or 100000 through 桁数アップ.
    ''' </summary>
    Private Sub 一桁up_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 一桁up_Button.Click

        桁数 = 1
        桁数アップ(桁数)

    End Sub

    Private Sub 十桁up_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 十桁up_Button.Click

        桁数 = 2
        桁数アップ(桁数)

    End Sub

    Private Sub 百桁up_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百桁up_Button.Click

        桁数 = 3
        桁数アップ(桁数)

    End Sub

    Private Sub 千桁up_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 千桁up_Button.Click

        桁数 = 4
        桁数アップ(桁数)

    End Sub

    Private Sub 万桁up_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 万桁up_Button.Click

        桁数 = 5
        桁数アップ(桁数)

    End Sub

    Private Sub 十万桁up_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 十万桁up_Button.Click

        桁数 = 6
        桁数アップ(桁数)

    End Sub

    ''' <summary>
    ''' Down buttons 1 to 6 subtract the matching power of ten through 桁数ダウン.
    ''' </summary>
    Private Sub 一桁down_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 一桁down_Button.Click

        桁数 = 1
        桁数ダウン(桁数)

    End Sub

    Private Sub 十桁down_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 十桁down_Button.Click

        桁数 = 2
        桁数ダウン(桁数)

    End Sub

    Private Sub 百桁down_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百桁down_Button.Click

        桁数 = 3
        桁数ダウン(桁数)

    End Sub

    Private Sub 千桁down_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 千桁down_Button.Click

        桁数 = 4
        桁数ダウン(桁数)

    End Sub

    Private Sub 万桁down_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 万桁down_Button.Click

        桁数 = 5
        桁数ダウン(桁数)

    End Sub

    Private Sub 十万桁down_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 十万桁down_Button.Click

        桁数 = 6
        桁数ダウン(桁数)

    End Sub


    ''' <summary>
    ''' Appends one digit on the right: with a total of 12 and a max of 255, pressing 5 gives 125.
    ''' Pressing 9 next would give 1259, which exceeds 255, so it is dropped and 125 stays.
    ''' </summary>
    Private Sub 数字表示(ByVal キー入力文字 As Integer)

        桁数確認()

        Dim 数字 As Integer = 0

        ' Once the total has six digits (100000 or more), further keypad digits are ignored.
        If 入力桁数 < 6 Then

            数字 = 合計数字

            数字 = 数字 * 10 + キー入力文字

            ' Over-limit results are dropped silently, leaving the previous total shown.
            If 数字 <= ＭＡＸ入力数字 Then

                合計数字 = 数字

            End If

        End If

        ' The Integer total is converted to its decimal string when assigned to Text.
        If 合計数字 = 0 Then

            数値入力TextBox.Text = "0"

            数値入力TrackBar.Value = 0

        Else

            数値入力TextBox.Text = 合計数字

            数値入力TrackBar.Value = 合計数字

        End If

    End Sub


    ''' <summary>
    ''' Sets 入力桁数 from the size of 合計数字: 0 gives 0, 7 gives 1, 4500 gives 4 and 100000 or more gives
    ''' 6.
    ''' </summary>
    Private Sub 桁数確認()

        Dim 確認数字 As Integer = 0

        確認数字 = 合計数字

        If 確認数字 = 0 Then

            入力桁数 = 0

        ElseIf 確認数字 < 10 Then

            入力桁数 = 1

        ElseIf 確認数字 < 100 Then

            入力桁数 = 2

        ElseIf 確認数字 < 1000 Then

            入力桁数 = 3

        ElseIf 確認数字 < 10000 Then

            入力桁数 = 4

        ElseIf 確認数字 < 100000 Then

            入力桁数 = 5

        ElseIf 確認数字 >= 100000 Then

            入力桁数 = 6

        End If

    End Sub

    ''' <summary>
    ''' 桁位置 runs from 1 to 6; position n adds 10 to
    ''' the power n minus 1, so position 3 adds 100.
    ''' </summary>
    Private Sub 桁数アップ(ByVal 桁位置 As Integer)

        Dim 確認数字 As Integer = 0

        確認数字 = 合計数字

        Select Case 桁位置

            Case 1 : 確認数字 = 確認数字 + 1 '  合計数字 +  1
            Case 2 : 確認数字 = 確認数字 + 10 '  合計数字 + 10
            Case 3 : 確認数字 = 確認数字 + 100 '  合計数字 + 100
            Case 4 : 確認数字 = 確認数字 + 1000 '  合計数字 + 1000
            Case 5 : 確認数字 = 確認数字 + 10000 '  合計数字 + 10000
            Case 6 : 確認数字 = 確認数字 + 100000 '  合計数字 + 100000

        End Select

        ' With a max of 999 and a total of 950, position 2 gives 960 and is kept, while position 3
        ' gives 1050 and is refused. A refused step leaves the display untouched.
        If 確認数字 <= ＭＡＸ入力数字 Then

            合計数字 = 確認数字

            If 合計数字 = 0 Then

                数値入力TextBox.Text = "0"

                数値入力TrackBar.Value = 0

            Else

                数値入力TextBox.Text = 合計数字

                数値入力TrackBar.Value = 合計数字

            End If

        End If

    End Sub


    ''' <summary>
    ''' Subtracts a power of ten only when the total is at least that large, so the total never goes
    ''' negative. With a total of 57, position 2 gives 47 and position 3 leaves 57.
    ''' </summary>
    Private Sub 桁数ダウン(ByVal 桁位置 As Integer)

        Dim 判定 As Integer = 0

        Dim ダウン数 As Integer = 0

        Select Case 桁位置

            ' In a single-line If, both colon-separated assignments belong to the Then part, so 判定
            ' stays 0 when the total is too small.
            Case 1 : If 合計数字 >= 1 Then ダウン数 = 1 : 判定 = 1
            Case 2 : If 合計数字 >= 10 Then ダウン数 = 10 : 判定 = 1
            Case 3 : If 合計数字 >= 100 Then ダウン数 = 100 : 判定 = 1
            Case 4 : If 合計数字 >= 1000 Then ダウン数 = 1000 : 判定 = 1
            Case 5 : If 合計数字 >= 10000 Then ダウン数 = 10000 : 判定 = 1
            Case 6 : If 合計数字 >= 100000 Then ダウン数 = 100000 : 判定 = 1

        End Select

        If 判定 = 1 Then

            合計数字 = 合計数字 - ダウン数

        End If

        ' The display is refreshed even when nothing was subtracted.
        If 合計数字 = 0 Then

            数値入力TextBox.Text = "0"

            数値入力TrackBar.Value = 0

        Else

            数値入力TextBox.Text = 合計数字

            数値入力TrackBar.Value = 合計数字

        End If

    End Sub

    ''' <summary>
    ''' Jumps straight to the limit; the flag is not consulted here.
    ''' </summary>
    Private Sub ＭＡＸ_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ＭＡＸ_Button.Click

        合計数字 = ＭＡＸ入力数字

        数値入力TrackBar.Value = ＭＡＸ入力数字

        数値入力TextBox.Text = ＭＡＸ入力数字

    End Sub


    ''' <summary>
    ''' Scroll is raised only by user movement of the slider, so the Value assignments made
    ''' elsewhere do not re-enter this handler.
    ''' </summary>
    Private Sub 数値入力TrackBar_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles 数値入力TrackBar.Scroll

        スクロール位置 = 数値入力TrackBar.Value

        If スクロール位置 = 0 Then

            数値入力TextBox.Text = 0

            合計数字 = 0

        Else

            数値入力TextBox.Text = スクロール位置

            合計数字 = スクロール位置

        End If

    End Sub

    ''' <summary>
    ''' Cancel never writes 合計数字 to the owner; at most it restores the prior value.
    ''' </summary>
    Private Sub 数値入力キャンセルButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力キャンセルButton.Click

        If FormNumber = 4 Then

            If 泊地無限フラッグ = 4 Then '泊地無限フラッグを立てておくと、直前に使用していた科学技術開発ポイントを戻せるようにする

                ' Needs the dialog to have been shown with the editor form as its Owner, as do the
                ' OK branches that use the same cast.
                Dim 太平洋の嵐３ As 太平洋の嵐３エディターver002 = CType(Me.Owner, 太平洋の嵐３エディターver002)

                太平洋の嵐３.入力数字 = 入力以前の数値

            End If

        End If

        Me.DialogResult = DialogResult.Cancel

        Me.Close()

    End Sub

    ''' <summary>
    ''' OK either closes with DialogResult.OK after writing the total to the owner's 入力数字, or shows
    ''' a message and leaves the dialog open for another try.
    ''' </summary>
    Private Sub 数値入力ＯＫ_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力ＯＫ_Button.Click

        ' An unchanged value never closes the dialog; each branch below only picks which message
        ' to show, and with 泊地無限フラッグ 4 on FormNumber 4 no message is shown for a value of 0.
        If 入力以前の数値 = 合計数字 Then

            If FormNumber = 4 Then

                If 合計数字 = 0 Then

                    ' Flag 251 gets the "at least 1" message instead of the generic unchanged one.
                    If 泊地無限フラッグ = 251 Then

                        MsgBox("稼動機数の設定値は最低１以上にしてください")

                    ElseIf 泊地無限フラッグ <> 4 Then

                        MsgBox("以前の数値と変わらない")

                    End If

                Else

                    If 入力以前の数値 = 0 Then

                        If 泊地無限フラッグ = 4 Then

                        Else

                            MsgBox("以前の数値と変わらない")

                        End If

                    Else

                        MsgBox("以前の数値と変わらない")

                    End If

                End If

            Else

                If FormNumber = 3 Then

                    If 入力以前の数値 = 0 Then

                        ' An unchanged total of 0 under flag 252 gets the minimum-1 message
                        ' prefixed with 他に伝えたい文字1.
                        If 泊地無限フラッグ = 252 Then

                            MsgBox(他に伝えたい文字1 & "設定値は最低１以上にしてください")

                        Else

                            MsgBox("以前の数値と変わらない")

                        End If

                    Else

                        MsgBox("以前の数値と変わらない")

                    End If

                Else

                    MsgBox("以前の数値と変わらない")

                End If

            End If

        Else

            ' A changed total is routed by the button that opened the dialog; each branch that
            ' accepts ends by writing the owner's 入力数字, setting OK and closing.
            Select Case FormNumber

                Case 0

                    Dim 太平洋の嵐３ As 太平洋の嵐３エディターver002 = CType(Me.Owner, 太平洋の嵐３エディターver002)

                    太平洋の嵐３.入力数字 = 合計数字

                    Me.DialogResult = DialogResult.OK

                    Me.Close()

                Case 1

                Case 2

                    Dim 太平洋の嵐３ As 太平洋の嵐３エディターver002 = CType(Me.Owner, 太平洋の嵐３エディターver002)

                    ' Only flag 254 applies the points floor; any other flag writes the total
                    ' straight through.
                    If 泊地無限フラッグ = 254 Then

                        ' The new total may not drop below the points already allotted across the
                        ' seven 科学技術開発ポイント entries; with entries 10, 20, 0, 0, 5, 5 and 0 the floor
                        ' is 40, so 39 is refused and the dialog stays open.
                        If 合計数字 < 太平洋の嵐３.科学技術開発ポイント(0) _
                        + _
                        太平洋の嵐３.科学技術開発ポイント(1) _
                        + _
                        太平洋の嵐３.科学技術開発ポイント(2) _
                        + _
                        太平洋の嵐３.科学技術開発ポイント(3) _
                        + _
                        太平洋の嵐３.科学技術開発ポイント(4) _
                        + _
                        太平洋の嵐３.科学技術開発ポイント(5) _
                        + _
                        太平洋の嵐３.科学技術開発ポイント(6) _
                        Then

                            ' The dialog stays open so the user can raise the value.
                            MsgBox("使用しているポイントの合計より小さくしないで")

                        Else

                            太平洋の嵐３.入力数字 = 合計数字

                            Me.DialogResult = DialogResult.OK

                            Me.Close()

                        End If

                    Else

                        太平洋の嵐３.入力数字 = 合計数字

                        Me.DialogResult = DialogResult.OK

                        Me.Close()

                    End If

                Case 3

                    Dim 太平洋の嵐３ As 太平洋の嵐３エディターver002 = CType(Me.Owner, 太平洋の嵐３エディターver002)

                    If FormNumber = 3 Then

                        If 合計数字 = 0 Then

                            If 泊地無限フラッグ = 252 Then

                                MsgBox(他に伝えたい文字1 & "設定値は最低１以上にしてください")

                                ' Leaving here skips the write and the close, so a 0 under flag
                                ' 252 is never handed to the owner.
                                Exit Sub

                            End If

                        End If

                    End If

                    太平洋の嵐３.入力数字 = 合計数字

                    Me.DialogResult = DialogResult.OK

                    Me.Close()

                ' Flag 0 and any flag other than 251 accept the total as is, including 0.
                Case 4

                    Dim 太平洋の嵐３ As 太平洋の嵐３エディターver002 = CType(Me.Owner, 太平洋の嵐３エディターver002)

                    If 泊地無限フラッグ = 0 Then '１－２で泊地移動停止中で修理中の時

                        太平洋の嵐３.入力数字 = 合計数字

                        Me.DialogResult = DialogResult.OK

                        Me.Close()

                    Else

                        If 泊地無限フラッグ = 251 Then '１－５でまだ１つも例題で入れられていないとき

                            ' With flag 251, 0 is refused and any total of 1 or more is accepted.
                            If 合計数字 = 0 Then

                                MsgBox("稼動機数の設定値は最低１以上にしてください")

                            Else

                                太平洋の嵐３.入力数字 = 合計数字

                                Me.DialogResult = DialogResult.OK

                                Me.Close()

                            End If

                        Else

                            太平洋の嵐３.入力数字 = 合計数字

                            Me.DialogResult = DialogResult.OK

                            Me.Close()

                        End If

                    End If

            End Select

        End If

    End Sub

End Class
