' Gives the weather selection labels and the two weather check boxes a GreenYellow hover
' highlight, and resets the science and technology panel. Every highlighted control shares one
' saved color, TextBoxバックカラー1: each MouseEnter saves the control's current BackColor there and
' then paints it GreenYellow, and each MouseLeave writes that saved color back. Because there is
' only one slot, a correct restore depends on each leave following the enter on the same control,
' with no other enter in between. The panel reset runs in a fixed sequence. Flags are cleared,
' then box text and box colors, then the arrays are zeroed, and finally the panel is redrawn from
' the save data.
Partial Public Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

#Region "天候作動スイッチ及び表示スイッチTextBoxマウスエンター＆マウスリーブOPERATION"
#Region "天候作動スイッチ及び表示スイッチすべてマウスエンター"

    ''' <summary>
    ''' The BackColor must be saved before it is overwritten, or the leave handler would only have
    ''' GreenYellow to restore. For example, if the label is White, the slot takes White and the
    ''' label turns GreenYellow. On leave, the label is set back to White. The other enter handlers
    ''' follow the same pattern, each with its own control.
    ''' </summary>
    Private Sub 天候選択03_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択03_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択03_Label.BackColor
        天候選択03_Label.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Entering a second label overwrites the slot. The earlier label's color can only be restored
    ''' correctly if its leave handler ran before this handler.
    ''' </summary>
    Private Sub 天候選択13_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択13_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択13_Label.BackColor
        天候選択13_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択23_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択23_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択23_Label.BackColor
        天候選択23_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択33_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択33_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択33_Label.BackColor
        天候選択33_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択43_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択43_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択43_Label.BackColor
        天候選択43_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択53_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択53_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択53_Label.BackColor
        天候選択53_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択63_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択63_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択63_Label.BackColor
        天候選択63_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択73_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択73_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択73_Label.BackColor
        天候選択73_Label.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Enter handlers for labels in column 4 start here, following the column 3 handlers above.
    ''' Each one stores into the same single color slot.
    ''' </summary>
    Private Sub 天候選択04_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択04_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択04_Label.BackColor
        天候選択04_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択14_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択14_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択14_Label.BackColor
        天候選択14_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択24_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択24_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択24_Label.BackColor
        天候選択24_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択34_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択34_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択34_Label.BackColor
        天候選択34_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択44_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択44_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択44_Label.BackColor
        天候選択44_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択54_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択54_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択54_Label.BackColor
        天候選択54_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択64_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択64_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択64_Label.BackColor
        天候選択64_Label.BackColor = Color.GreenYellow
    End Sub

    Private Sub 天候選択74_Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択74_Label.MouseEnter
        TextBoxバックカラー1 = 天候選択74_Label.BackColor
        天候選択74_Label.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' The check box shares the label slot. Moving the pointer from a label onto this check box
    ''' saves the check box's own color, replacing the label's saved color.
    ''' </summary>
    Private Sub 天候作動スイッチCheckBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候作動スイッチCheckBox.MouseEnter
        TextBoxバックカラー1 = 天候作動スイッチCheckBox.BackColor
        天候作動スイッチCheckBox.BackColor = Color.GreenYellow     '天候作動スイッチ
    End Sub

    ''' <summary>
    ''' This is the same save-then-highlight step as the other enter handlers, applied to the
    ''' display switch check box.
    ''' </summary>
    Private Sub 天候表示スイッチCheckBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候表示スイッチCheckBox.MouseEnter
        TextBoxバックカラー1 = 天候表示スイッチCheckBox.BackColor
        天候表示スイッチCheckBox.BackColor = Color.GreenYellow     '天候表示スイッチ
    End Sub
#End Region
#Region "天候作動スイッチ及び表示スイッチすべてマウスリーブ"
    ''' <summary>
    ''' This writes back whatever color the most recent MouseEnter stored, whichever control that
    ''' was. The label does not get its own remembered color. For example, if the last enter saved
    ''' LightGray from another control, this label becomes LightGray.
    ''' </summary>
    Private Sub 天候選択00_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択00_Label.MouseLeave
        天候選択00_Label.BackColor = TextBoxバックカラー1
    End Sub

    ''' <summary>
    ''' Like every leave handler here, this one only reads the shared slot and never changes it. Two
    ''' leaves in a row therefore write the same color.
    ''' </summary>
    Private Sub 天候選択10_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択10_Label.MouseLeave
        天候選択10_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択20_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択20_Label.MouseLeave
        天候選択20_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択30_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択30_Label.MouseLeave
        天候選択30_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択40_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択40_Label.MouseLeave
        天候選択40_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択50_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択50_Label.MouseLeave
        天候選択50_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択60_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択60_Label.MouseLeave
        天候選択60_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択70_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択70_Label.MouseLeave
        天候選択70_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択01_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択01_Label.MouseLeave
        天候選択01_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択11_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択11_Label.MouseLeave
        天候選択11_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択21_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択21_Label.MouseLeave
        天候選択21_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択31_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択31_Label.MouseLeave
        天候選択31_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択41_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択41_Label.MouseLeave
        天候選択41_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択51_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択51_Label.MouseLeave
        天候選択51_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択61_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択61_Label.MouseLeave
        天候選択61_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択71_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択71_Label.MouseLeave
        天候選択71_Label.BackColor = TextBoxバックカラー1
    End Sub

    ''' <summary>
    ''' The column 2 leave handlers start here. They restore from the same slot as every other leave
    ''' handler.
    ''' </summary>
    Private Sub 天候選択02_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択02_Label.MouseLeave
        天候選択02_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択12_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択12_Label.MouseLeave
        天候選択12_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択22_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択22_Label.MouseLeave
        天候選択22_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択32_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択32_Label.MouseLeave
        天候選択32_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択42_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択42_Label.MouseLeave
        天候選択42_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択52_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択52_Label.MouseLeave
        天候選択52_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択62_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択62_Label.MouseLeave
        天候選択62_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択72_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択72_Label.MouseLeave
        天候選択72_Label.BackColor = TextBoxバックカラー1
    End Sub

    ''' <summary>
    ''' This pairs with the enter handler for the same label. If no other enter ran in between, the
    ''' slot still holds this label's color from before the highlight.
    ''' </summary>
    Private Sub 天候選択03_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択03_Label.MouseLeave
        天候選択03_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択13_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択13_Label.MouseLeave
        天候選択13_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択23_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択23_Label.MouseLeave
        天候選択23_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択33_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択33_Label.MouseLeave
        天候選択33_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択43_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択43_Label.MouseLeave
        天候選択43_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択53_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択53_Label.MouseLeave
        天候選択53_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択63_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択63_Label.MouseLeave
        天候選択63_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択73_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択73_Label.MouseLeave
        天候選択73_Label.BackColor = TextBoxバックカラー1
    End Sub

    ''' <summary>
    ''' Column 4 leave handlers start here. Each one undoes the GreenYellow set by the matching
    ''' enter handler for that label.
    ''' </summary>
    Private Sub 天候選択04_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択04_Label.MouseLeave
        天候選択04_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択14_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択14_Label.MouseLeave
        天候選択14_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択24_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択24_Label.MouseLeave
        天候選択24_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択34_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択34_Label.MouseLeave
        天候選択34_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択44_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択44_Label.MouseLeave
        天候選択44_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択54_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択54_Label.MouseLeave
        天候選択54_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択64_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択64_Label.MouseLeave
        天候選択64_Label.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 天候選択74_Label_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 天候選択74_Label.MouseLeave
        天候選択74_Label.BackColor = TextBoxバックカラー1
    End Sub

    ''' <summary>
    ''' This restores the check box from the shared slot. If the pointer left by way of another
    ''' highlighted control, the color comes from whichever enter ran last.
    ''' </summary>
    Private Sub 天候作動スイッチCheckBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候作動スイッチCheckBox.MouseLeave
        天候作動スイッチCheckBox.BackColor = TextBoxバックカラー1        '天候作動スイッチ
    End Sub

    ''' <summary>
    ''' This is the same restore as above, for the display switch check box. Its comment matches the
    ''' one in its enter handler.
    ''' </summary>
    Private Sub 天候表示スイッチCheckBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 天候表示スイッチCheckBox.MouseLeave
        天候表示スイッチCheckBox.BackColor = TextBoxバックカラー1        '天候表示スイッチ
    End Sub
#End Region
#End Region

#Region "科学技術開発ver001 Load"
    ''' <summary>
    ''' Resets the science and technology panel. Flags are cleared first, then box text, then box
    ''' colors. The arrays are zeroed, then 科学技術開発データ表示 reads them again from the save data. The
    ''' message box is cleared last, so it is empty once Load returns, whatever the redraw wrote
    ''' there.
    ''' </summary>
    Private Sub 科学技術開発ver001_Load()

        ' r runs over flag indexes 0 to 6, the same seven row range that the array clearing loop
        ' uses.
        Dim r As Integer

        ' Clears the seven back color change flags.
        For r = 0 To 6
            科学技術開発ポイントバックカラー変更フラッグ(r) = 0
        Next

        ' Blanking all thirty boxes first means that any box the redraw does not fill stays empty,
        ' so it does not show a value from the previous state.
        Call 科学技術開発表示データクリア()

        ' This returns every box to White. Together with the flags cleared above, it removes any
        ' colored highlight left from earlier edits before the redraw decides colors again.
        Call 科学技術開発表示クリアホワイト()

        ' This zeroes both the data array and the input value array. Any values typed before this
        ' Load are discarded and are not carried into the redraw.
        Call 科学技術開発データ及び入力値クリア()

        ' Reads the arrays again from the save data and redraws the panel.
        Call 科学技術開発データ表示()

        科学技術開発メッセージTextBox.Text = ""

    End Sub
#End Region

#Region "科学技術開発表示データクリア Sub"
    ''' <summary>
    ''' This clears the text of thirty boxes: seven Japan boxes, seven America boxes, seven
    ''' difference boxes, seven point boxes, plus the remaining points and setting value boxes. That
    ''' is 7+7+7+7+2=30. Only Text changes here; colors are handled by the next Sub.
    ''' </summary>
    Private Sub 科学技術開発表示データクリア()

        日本磁気魚雷TextBox.Text = ""
        日本ＶＴヒューズTextBox.Text = ""
        日本レーダーTextBox.Text = ""
        日本液化石炭TextBox.Text = ""
        日本シュノーケルTextBox.Text = ""
        日本ソナーTextBox.Text = ""
        日本核兵器TextBox.Text = ""
        アメリカ磁気魚雷TextBox.Text = ""
        アメリカＶＴヒューズTextBox.Text = ""
        アメリカレーダーTextBox.Text = ""
        アメリカ液化石炭TextBox.Text = ""
        アメリカシュノーケルTextBox.Text = ""
        アメリカソナーTextBox.Text = ""
        アメリカ核兵器TextBox.Text = ""
        技術差磁気魚雷TextBox.Text = ""
        技術差ＶＴヒューズTextBox.Text = ""
        技術差レーダーTextBox.Text = ""
        技術差液化石炭TextBox.Text = ""
        技術差シュノーケルTextBox.Text = ""
        技術差ソナーTextBox.Text = ""
        技術差核兵器TextBox.Text = ""
        磁気魚雷技術ポイントTextBox.Text = ""
        ＶＴヒューズ技術ポイントTextBox.Text = ""
        レーダー技術ポイントTextBox.Text = ""
        液化石炭技術ポイントTextBox.Text = ""
        シュノーケル技術ポイントTextBox.Text = ""
        ソナー技術ポイントTextBox.Text = ""
        核兵器技術ポイントTextBox.Text = ""
        残りポイントTextBox.Text = ""
        設定値TextBox.Text = ""


    End Sub
#End Region

#Region "科学技術開発表示クリアホワイト Sub"
    ''' <summary>
    ''' This sets BackColor to White on the same thirty boxes that the text clearing Sub empties, in
    ''' the same order. Text is left untouched, so calling it after the text clearing leaves blank
    ''' white boxes.
    ''' </summary>
    Private Sub 科学技術開発表示クリアホワイト()

        日本磁気魚雷TextBox.BackColor = Color.White
        日本ＶＴヒューズTextBox.BackColor = Color.White
        日本レーダーTextBox.BackColor = Color.White
        日本液化石炭TextBox.BackColor = Color.White
        日本シュノーケルTextBox.BackColor = Color.White
        日本ソナーTextBox.BackColor = Color.White
        日本核兵器TextBox.BackColor = Color.White
        アメリカ磁気魚雷TextBox.BackColor = Color.White
        アメリカＶＴヒューズTextBox.BackColor = Color.White
        アメリカレーダーTextBox.BackColor = Color.White
        アメリカ液化石炭TextBox.BackColor = Color.White
        アメリカシュノーケルTextBox.BackColor = Color.White
        アメリカソナーTextBox.BackColor = Color.White
        アメリカ核兵器TextBox.BackColor = Color.White
        技術差磁気魚雷TextBox.BackColor = Color.White
        技術差ＶＴヒューズTextBox.BackColor = Color.White
        技術差レーダーTextBox.BackColor = Color.White
        技術差液化石炭TextBox.BackColor = Color.White
        技術差シュノーケルTextBox.BackColor = Color.White
        技術差ソナーTextBox.BackColor = Color.White
        技術差核兵器TextBox.BackColor = Color.White
        磁気魚雷技術ポイントTextBox.BackColor = Color.White
        ＶＴヒューズ技術ポイントTextBox.BackColor = Color.White
        レーダー技術ポイントTextBox.BackColor = Color.White
        液化石炭技術ポイントTextBox.BackColor = Color.White
        シュノーケル技術ポイントTextBox.BackColor = Color.White
        ソナー技術ポイントTextBox.BackColor = Color.White
        核兵器技術ポイントTextBox.BackColor = Color.White
        残りポイントTextBox.BackColor = Color.White
        設定値TextBox.BackColor = Color.White

    End Sub
#End Region

#Region "科学技術開発データ及び入力値クリア Sub"
    ''' <summary>
    ''' Zeroes every element of the two data arrays: seven technology rows for Japan and America.
    ''' </summary>
    Private Sub 科学技術開発データ及び入力値クリア()

        ' y indexes the first array dimension. It covers rows 0 to 6, matching the flag loop in
        ' Load.
        Dim y As Integer
        ' t1 indexes the second dimension. Only indexes 0 and 1 are written.
        Dim t1 As Integer

        ' The nested loops make 7×2=14 writes to each array, 28 in all. Elements outside rows 0 to
        ' 6 or columns 0 to 1, if the arrays were declared larger, would keep their values.
        For y = 0 To 6                                                  '科学技術開発

            ' t1 covers indexes 0 and 1 of the second dimension, Japan and America.
            For t1 = 0 To 1
                科学技術開発データ(y, t1) = 0
                科学技術開発データ入力値(y, t1) = 0
            Next
        Next

    End Sub
#End Region

End Class
