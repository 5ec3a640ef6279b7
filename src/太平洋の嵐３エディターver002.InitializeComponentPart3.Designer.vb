Partial Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        '飛行場
        '
        Me.飛行場.Text = "飛行場"
        '
        '支配国識別フィルターCheckBox
        '
        Me.支配国識別フィルターCheckBox.AutoSize = True
        Me.支配国識別フィルターCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.支配国識別フィルターCheckBox.Location = New System.Drawing.Point(287, 80)
        Me.支配国識別フィルターCheckBox.Name = "支配国識別フィルターCheckBox"
        Me.支配国識別フィルターCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.支配国識別フィルターCheckBox.Size = New System.Drawing.Size(127, 16)
        Me.支配国識別フィルターCheckBox.TabIndex = 264
        Me.支配国識別フィルターCheckBox.Text = "支配国識別フィルター"
        Me.支配国識別フィルターCheckBox.UseVisualStyleBackColor = True
        '
        '支配国名ComboBox
        '
        Me.支配国名ComboBox.FormattingEnabled = True
        Me.支配国名ComboBox.Location = New System.Drawing.Point(345, 102)
        Me.支配国名ComboBox.Name = "支配国名ComboBox"
        Me.支配国名ComboBox.Size = New System.Drawing.Size(70, 20)
        Me.支配国名ComboBox.TabIndex = 263
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(285, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 304
        Me.Label3.Text = "支配国名"
        '
        '根拠地整備アドレスTextBox
        '
        Me.根拠地整備アドレスTextBox.BackColor = System.Drawing.Color.White
        Me.根拠地整備アドレスTextBox.Location = New System.Drawing.Point(505, 80)
        Me.根拠地整備アドレスTextBox.Name = "根拠地整備アドレスTextBox"
        Me.根拠地整備アドレスTextBox.Size = New System.Drawing.Size(100, 19)
        Me.根拠地整備アドレスTextBox.TabIndex = 298
        Me.根拠地整備アドレスTextBox.Tag = "デバッグ"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(460, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 303
        Me.Label1.Text = "アドレス"
        '
        '根拠地整備データバイト数TextBox
        '
        Me.根拠地整備データバイト数TextBox.BackColor = System.Drawing.Color.White
        Me.根拠地整備データバイト数TextBox.Location = New System.Drawing.Point(505, 56)
        Me.根拠地整備データバイト数TextBox.Name = "根拠地整備データバイト数TextBox"
        Me.根拠地整備データバイト数TextBox.Size = New System.Drawing.Size(100, 19)
        Me.根拠地整備データバイト数TextBox.TabIndex = 297
        Me.根拠地整備データバイト数TextBox.Tag = "デバッグ"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(430, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 12)
        Me.Label4.TabIndex = 302
        Me.Label4.Text = "データバイト数"
        '
        '根拠地ComboBox
        '
        Me.根拠地ComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.根拠地ComboBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.根拠地ComboBox.FormattingEnabled = True
        Me.根拠地ComboBox.Location = New System.Drawing.Point(83, 102)
        Me.根拠地ComboBox.Name = "根拠地ComboBox"
        Me.根拠地ComboBox.Size = New System.Drawing.Size(180, 24)
        Me.根拠地ComboBox.TabIndex = 262
        '
        '根拠地
        '
        Me.根拠地.AutoSize = True
        Me.根拠地.Location = New System.Drawing.Point(24, 107)
        Me.根拠地.Name = "根拠地"
        Me.根拠地.Size = New System.Drawing.Size(53, 12)
        Me.根拠地.TabIndex = 301
        Me.根拠地.Text = "根拠地名"
        '
        'シナリオ名Box
        '
        Me.シナリオ名Box.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.シナリオ名Box.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.シナリオ名Box.Location = New System.Drawing.Point(83, 72)
        Me.シナリオ名Box.Name = "シナリオ名Box"
        Me.シナリオ名Box.Size = New System.Drawing.Size(180, 22)
        Me.シナリオ名Box.TabIndex = 261
        Me.シナリオ名Box.Tag = "デバッグ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 300
        Me.Label2.Text = "シナリオ名"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.SplitContainer1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(634, 431)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "天候選択"
        '
        '日本磁気魚雷TextBox
        '
        Me.日本磁気魚雷TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.日本磁気魚雷TextBox.Location = New System.Drawing.Point(225, 53)
        Me.日本磁気魚雷TextBox.Name = "日本磁気魚雷TextBox"
        Me.日本磁気魚雷TextBox.Size = New System.Drawing.Size(70, 23)
        Me.日本磁気魚雷TextBox.TabIndex = 80
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(115, 88)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(71, 15)
        Me.Label59.TabIndex = 79
        Me.Label59.Text = "ＶＴヒューズ"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(115, 58)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(67, 15)
        Me.Label60.TabIndex = 78
        Me.Label60.Text = "磁気魚雷"
        '
        '科学技術開発メッセージTextBox
        '
        Me.科学技術開発メッセージTextBox.Location = New System.Drawing.Point(225, 300)
        Me.科学技術開発メッセージTextBox.Name = "科学技術開発メッセージTextBox"
        Me.科学技術開発メッセージTextBox.Size = New System.Drawing.Size(260, 19)
        Me.科学技術開発メッセージTextBox.TabIndex = 131
        '
        '核兵器技術ポイントTextBox
        '
        Me.核兵器技術ポイントTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.核兵器技術ポイントTextBox.Location = New System.Drawing.Point(190, 233)
        Me.核兵器技術ポイントTextBox.Name = "核兵器技術ポイントTextBox"
        Me.核兵器技術ポイントTextBox.Size = New System.Drawing.Size(16, 23)
        Me.核兵器技術ポイントTextBox.TabIndex = 130
        '
        'ソナー技術ポイントTextBox
        '
        Me.ソナー技術ポイントTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ソナー技術ポイントTextBox.Location = New System.Drawing.Point(190, 203)
        Me.ソナー技術ポイントTextBox.Name = "ソナー技術ポイントTextBox"
        Me.ソナー技術ポイントTextBox.Size = New System.Drawing.Size(16, 23)
        Me.ソナー技術ポイントTextBox.TabIndex = 129
        '
        'シュノーケル技術ポイントTextBox
        '
        Me.シュノーケル技術ポイントTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.シュノーケル技術ポイントTextBox.Location = New System.Drawing.Point(190, 173)
        Me.シュノーケル技術ポイントTextBox.Name = "シュノーケル技術ポイントTextBox"
        Me.シュノーケル技術ポイントTextBox.Size = New System.Drawing.Size(16, 23)
        Me.シュノーケル技術ポイントTextBox.TabIndex = 128
        '
        '液化石炭技術ポイントTextBox
        '
        Me.液化石炭技術ポイントTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.液化石炭技術ポイントTextBox.Location = New System.Drawing.Point(190, 143)
        Me.液化石炭技術ポイントTextBox.Name = "液化石炭技術ポイントTextBox"
        Me.液化石炭技術ポイントTextBox.Size = New System.Drawing.Size(16, 23)
        Me.液化石炭技術ポイントTextBox.TabIndex = 127
        '
        'レーダー技術ポイントTextBox
        '
        Me.レーダー技術ポイントTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.レーダー技術ポイントTextBox.Location = New System.Drawing.Point(190, 113)
        Me.レーダー技術ポイントTextBox.Name = "レーダー技術ポイントTextBox"
        Me.レーダー技術ポイントTextBox.Size = New System.Drawing.Size(16, 23)
        Me.レーダー技術ポイントTextBox.TabIndex = 126
        '
        'ＶＴヒューズ技術ポイントTextBox
        '
        Me.ＶＴヒューズ技術ポイントTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ＶＴヒューズ技術ポイントTextBox.Location = New System.Drawing.Point(190, 83)
        Me.ＶＴヒューズ技術ポイントTextBox.Name = "ＶＴヒューズ技術ポイントTextBox"
        Me.ＶＴヒューズ技術ポイントTextBox.Size = New System.Drawing.Size(16, 23)
        Me.ＶＴヒューズ技術ポイントTextBox.TabIndex = 125
        '
        '磁気魚雷技術ポイントTextBox
        '
        Me.磁気魚雷技術ポイントTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.磁気魚雷技術ポイントTextBox.Location = New System.Drawing.Point(190, 53)
        Me.磁気魚雷技術ポイントTextBox.Name = "磁気魚雷技術ポイントTextBox"
        Me.磁気魚雷技術ポイントTextBox.Size = New System.Drawing.Size(16, 23)
        Me.磁気魚雷技術ポイントTextBox.TabIndex = 124
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(125, 333)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(52, 15)
        Me.Label47.TabIndex = 123
        Me.Label47.Text = "設定値"
        '
        '設定値TextBox
        '
        Me.設定値TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.設定値TextBox.Location = New System.Drawing.Point(182, 330)
        Me.設定値TextBox.Name = "設定値TextBox"
        Me.設定値TextBox.Size = New System.Drawing.Size(28, 20)
        Me.設定値TextBox.TabIndex = 122
        '
        '残りポイントTextBox
        '
        Me.残りポイントTextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.残りポイントTextBox.Location = New System.Drawing.Point(182, 301)
        Me.残りポイントTextBox.Name = "残りポイントTextBox"
        Me.残りポイントTextBox.Size = New System.Drawing.Size(28, 20)
        Me.残りポイントTextBox.TabIndex = 114
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(175, 31)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(41, 12)
        Me.Label48.TabIndex = 113
        Me.Label48.Text = "ポイント"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(178, 13)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(29, 12)
        Me.Label49.TabIndex = 112
        Me.Label49.Text = "技術"
        '
        '科学技術開発キャンセルButton
        '
        Me.科学技術開発キャンセルButton.Location = New System.Drawing.Point(410, 372)
        Me.科学技術開発キャンセルButton.Name = "科学技術開発キャンセルButton"
        Me.科学技術開発キャンセルButton.Size = New System.Drawing.Size(75, 30)
        Me.科学技術開発キャンセルButton.TabIndex = 111
        Me.科学技術開発キャンセルButton.Text = "キャンセル"
        Me.科学技術開発キャンセルButton.UseVisualStyleBackColor = True
        '
        '科学技術開発決定Button
        '
        Me.科学技術開発決定Button.Location = New System.Drawing.Point(297, 372)
        Me.科学技術開発決定Button.Name = "科学技術開発決定Button"
        Me.科学技術開発決定Button.Size = New System.Drawing.Size(75, 30)
        Me.科学技術開発決定Button.TabIndex = 110
        Me.科学技術開発決定Button.Text = "決定"
        Me.科学技術開発決定Button.UseVisualStyleBackColor = True
        '
        '技術差核兵器TextBox
        '
        Me.技術差核兵器TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.技術差核兵器TextBox.Location = New System.Drawing.Point(415, 233)
        Me.技術差核兵器TextBox.Name = "技術差核兵器TextBox"
        Me.技術差核兵器TextBox.Size = New System.Drawing.Size(70, 23)
        Me.技術差核兵器TextBox.TabIndex = 109
        '
        '技術差ソナーTextBox
        '
        Me.技術差ソナーTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.技術差ソナーTextBox.Location = New System.Drawing.Point(415, 203)
        Me.技術差ソナーTextBox.Name = "技術差ソナーTextBox"
        Me.技術差ソナーTextBox.Size = New System.Drawing.Size(70, 23)
        Me.技術差ソナーTextBox.TabIndex = 108
        '
        '技術差シュノーケルTextBox
        '
        Me.技術差シュノーケルTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.技術差シュノーケルTextBox.Location = New System.Drawing.Point(415, 173)
        Me.技術差シュノーケルTextBox.Name = "技術差シュノーケルTextBox"
        Me.技術差シュノーケルTextBox.Size = New System.Drawing.Size(70, 23)
        Me.技術差シュノーケルTextBox.TabIndex = 107
        '
        '航空機性能変更鉄TextBox
        '
        Me.航空機性能変更鉄TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更鉄TextBox.Location = New System.Drawing.Point(80, 110)
        Me.航空機性能変更鉄TextBox.Name = "航空機性能変更鉄TextBox"
        Me.航空機性能変更鉄TextBox.Size = New System.Drawing.Size(57, 22)
        Me.航空機性能変更鉄TextBox.TabIndex = 167
        '
        '航空機性能変更速度TextBox
        '
        Me.航空機性能変更速度TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更速度TextBox.Location = New System.Drawing.Point(80, 80)
        Me.航空機性能変更速度TextBox.Name = "航空機性能変更速度TextBox"
        Me.航空機性能変更速度TextBox.Size = New System.Drawing.Size(85, 22)
        Me.航空機性能変更速度TextBox.TabIndex = 166
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(40, 145)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(36, 13)
        Me.Label25.TabIndex = 165
        Me.Label25.Text = "アルミ"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(50, 115)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 13)
        Me.Label26.TabIndex = 164
        Me.Label26.Text = "鉄"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(40, 85)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 13)
        Me.Label27.TabIndex = 163
        Me.Label27.Text = "速度"
        '
        '航空機性能変更機種フィルターCheckBox
        '
        Me.航空機性能変更機種フィルターCheckBox.AutoSize = True
        Me.航空機性能変更機種フィルターCheckBox.Location = New System.Drawing.Point(260, 45)
        Me.航空機性能変更機種フィルターCheckBox.Name = "航空機性能変更機種フィルターCheckBox"
        Me.航空機性能変更機種フィルターCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.航空機性能変更機種フィルターCheckBox.TabIndex = 162
        Me.航空機性能変更機種フィルターCheckBox.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(320, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(37, 15)
        Me.Label28.TabIndex = 160
        Me.Label28.Text = "機種"
        '
        '技術差液化石炭TextBox
        '
        Me.技術差液化石炭TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.技術差液化石炭TextBox.Location = New System.Drawing.Point(415, 143)
        Me.技術差液化石炭TextBox.Name = "技術差液化石炭TextBox"
        Me.技術差液化石炭TextBox.Size = New System.Drawing.Size(70, 23)
        Me.技術差液化石炭TextBox.TabIndex = 106
        '
        '技術差レーダーTextBox
        '
        Me.技術差レーダーTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.技術差レーダーTextBox.Location = New System.Drawing.Point(415, 113)
        Me.技術差レーダーTextBox.Name = "技術差レーダーTextBox"
        Me.技術差レーダーTextBox.Size = New System.Drawing.Size(70, 23)
        Me.技術差レーダーTextBox.TabIndex = 105
        '
        '技術差ＶＴヒューズTextBox
        '
        Me.技術差ＶＴヒューズTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.技術差ＶＴヒューズTextBox.Location = New System.Drawing.Point(415, 83)
        Me.技術差ＶＴヒューズTextBox.Name = "技術差ＶＴヒューズTextBox"
        Me.技術差ＶＴヒューズTextBox.Size = New System.Drawing.Size(70, 23)
        Me.技術差ＶＴヒューズTextBox.TabIndex = 104
        '
        '技術差磁気魚雷TextBox
        '
        Me.技術差磁気魚雷TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.技術差磁気魚雷TextBox.Location = New System.Drawing.Point(415, 53)
        Me.技術差磁気魚雷TextBox.Name = "技術差磁気魚雷TextBox"
        Me.技術差磁気魚雷TextBox.Size = New System.Drawing.Size(70, 23)
        Me.技術差磁気魚雷TextBox.TabIndex = 103
        '
        'アメリカ核兵器TextBox
        '
        Me.アメリカ核兵器TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.アメリカ核兵器TextBox.Location = New System.Drawing.Point(320, 233)
        Me.アメリカ核兵器TextBox.Name = "アメリカ核兵器TextBox"
        Me.アメリカ核兵器TextBox.Size = New System.Drawing.Size(70, 23)
        Me.アメリカ核兵器TextBox.TabIndex = 102
        '
        'アメリカソナーTextBox
        '
        Me.アメリカソナーTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.アメリカソナーTextBox.Location = New System.Drawing.Point(320, 203)
        Me.アメリカソナーTextBox.Name = "アメリカソナーTextBox"
        Me.アメリカソナーTextBox.Size = New System.Drawing.Size(70, 23)
        Me.アメリカソナーTextBox.TabIndex = 101
        '
        'アメリカシュノーケルTextBox
        '
        Me.アメリカシュノーケルTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.アメリカシュノーケルTextBox.Location = New System.Drawing.Point(320, 173)
        Me.アメリカシュノーケルTextBox.Name = "アメリカシュノーケルTextBox"
        Me.アメリカシュノーケルTextBox.Size = New System.Drawing.Size(70, 23)
        Me.アメリカシュノーケルTextBox.TabIndex = 100
        '
        'アメリカ液化石炭TextBox
        '
        Me.アメリカ液化石炭TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.アメリカ液化石炭TextBox.Location = New System.Drawing.Point(320, 143)
        Me.アメリカ液化石炭TextBox.Name = "アメリカ液化石炭TextBox"
        Me.アメリカ液化石炭TextBox.Size = New System.Drawing.Size(70, 23)
        Me.アメリカ液化石炭TextBox.TabIndex = 99
        '
        'アメリカレーダーTextBox
        '
        Me.アメリカレーダーTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.アメリカレーダーTextBox.Location = New System.Drawing.Point(320, 113)
        Me.アメリカレーダーTextBox.Name = "アメリカレーダーTextBox"
        Me.アメリカレーダーTextBox.Size = New System.Drawing.Size(70, 23)
        Me.アメリカレーダーTextBox.TabIndex = 98
        '
        'アメリカＶＴヒューズTextBox
        '
        Me.アメリカＶＴヒューズTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.アメリカＶＴヒューズTextBox.Location = New System.Drawing.Point(320, 83)
        Me.アメリカＶＴヒューズTextBox.Name = "アメリカＶＴヒューズTextBox"
        Me.アメリカＶＴヒューズTextBox.Size = New System.Drawing.Size(70, 23)
        Me.アメリカＶＴヒューズTextBox.TabIndex = 97
        '
        'アメリカ磁気魚雷TextBox
        '
        Me.アメリカ磁気魚雷TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.アメリカ磁気魚雷TextBox.Location = New System.Drawing.Point(320, 53)
        Me.アメリカ磁気魚雷TextBox.Name = "アメリカ磁気魚雷TextBox"
        Me.アメリカ磁気魚雷TextBox.Size = New System.Drawing.Size(70, 23)
        Me.アメリカ磁気魚雷TextBox.TabIndex = 96
        '
        '日本核兵器TextBox
        '
        Me.日本核兵器TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.日本核兵器TextBox.Location = New System.Drawing.Point(225, 233)
        Me.日本核兵器TextBox.Name = "日本核兵器TextBox"
        Me.日本核兵器TextBox.Size = New System.Drawing.Size(70, 23)
        Me.日本核兵器TextBox.TabIndex = 95
        '
        '日本ソナーTextBox
        '
        Me.日本ソナーTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.日本ソナーTextBox.Location = New System.Drawing.Point(225, 203)
        Me.日本ソナーTextBox.Name = "日本ソナーTextBox"
        Me.日本ソナーTextBox.Size = New System.Drawing.Size(70, 23)
        Me.日本ソナーTextBox.TabIndex = 94
        '
        '日本シュノーケルTextBox
        '
        Me.日本シュノーケルTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.日本シュノーケルTextBox.Location = New System.Drawing.Point(225, 173)
        Me.日本シュノーケルTextBox.Name = "日本シュノーケルTextBox"
        Me.日本シュノーケルTextBox.Size = New System.Drawing.Size(70, 23)
        Me.日本シュノーケルTextBox.TabIndex = 93
        '
        '日本液化石炭TextBox
        '
        Me.日本液化石炭TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.日本液化石炭TextBox.Location = New System.Drawing.Point(225, 143)
        Me.日本液化石炭TextBox.Name = "日本液化石炭TextBox"
        Me.日本液化石炭TextBox.Size = New System.Drawing.Size(70, 23)
        Me.日本液化石炭TextBox.TabIndex = 92
        '
        '日本レーダーTextBox
        '
        Me.日本レーダーTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.日本レーダーTextBox.Location = New System.Drawing.Point(225, 113)
        Me.日本レーダーTextBox.Name = "日本レーダーTextBox"
        Me.日本レーダーTextBox.Size = New System.Drawing.Size(70, 23)
        Me.日本レーダーTextBox.TabIndex = 91
        '
        '日本ＶＴヒューズTextBox
        '
        Me.日本ＶＴヒューズTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.日本ＶＴヒューズTextBox.Location = New System.Drawing.Point(225, 83)
        Me.日本ＶＴヒューズTextBox.Name = "日本ＶＴヒューズTextBox"
        Me.日本ＶＴヒューズTextBox.Size = New System.Drawing.Size(70, 23)
        Me.日本ＶＴヒューズTextBox.TabIndex = 90
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.Label71)
        Me.TabPage3.Controls.Add(Me.科学技術設定値アドレスTextBox)
        Me.TabPage3.Controls.Add(Me.科学技術米国アドレスTextBox)
        Me.TabPage3.Controls.Add(Me.Label70)
        Me.TabPage3.Controls.Add(Me.科学技術日本アドレスTextBox)
        Me.TabPage3.Controls.Add(Me.科学技術ポイントアドレスTextBox)
        Me.TabPage3.Controls.Add(Me.科学技術開発メッセージTextBox)
        Me.TabPage3.Controls.Add(Me.核兵器技術ポイントTextBox)
        Me.TabPage3.Controls.Add(Me.ソナー技術ポイントTextBox)
        Me.TabPage3.Controls.Add(Me.シュノーケル技術ポイントTextBox)
        Me.TabPage3.Controls.Add(Me.液化石炭技術ポイントTextBox)
        Me.TabPage3.Controls.Add(Me.レーダー技術ポイントTextBox)
        Me.TabPage3.Controls.Add(Me.ＶＴヒューズ技術ポイントTextBox)
        Me.TabPage3.Controls.Add(Me.磁気魚雷技術ポイントTextBox)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.設定値TextBox)
        Me.TabPage3.Controls.Add(Me.残りポイントTextBox)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.TabPage3.Controls.Add(Me.科学技術開発キャンセルButton)
        Me.TabPage3.Controls.Add(Me.科学技術開発決定Button)
        Me.TabPage3.Controls.Add(Me.技術差核兵器TextBox)
        Me.TabPage3.Controls.Add(Me.技術差ソナーTextBox)
        Me.TabPage3.Controls.Add(Me.技術差シュノーケルTextBox)
        Me.TabPage3.Controls.Add(Me.技術差液化石炭TextBox)
        Me.TabPage3.Controls.Add(Me.技術差レーダーTextBox)
        Me.TabPage3.Controls.Add(Me.技術差ＶＴヒューズTextBox)
        Me.TabPage3.Controls.Add(Me.技術差磁気魚雷TextBox)
        Me.TabPage3.Controls.Add(Me.アメリカ核兵器TextBox)
        Me.TabPage3.Controls.Add(Me.アメリカソナーTextBox)
        Me.TabPage3.Controls.Add(Me.アメリカシュノーケルTextBox)
        Me.TabPage3.Controls.Add(Me.アメリカ液化石炭TextBox)
        Me.TabPage3.Controls.Add(Me.アメリカレーダーTextBox)
        Me.TabPage3.Controls.Add(Me.アメリカＶＴヒューズTextBox)
        Me.TabPage3.Controls.Add(Me.アメリカ磁気魚雷TextBox)
        Me.TabPage3.Controls.Add(Me.日本核兵器TextBox)
        Me.TabPage3.Controls.Add(Me.日本ソナーTextBox)
        Me.TabPage3.Controls.Add(Me.日本シュノーケルTextBox)
        Me.TabPage3.Controls.Add(Me.日本液化石炭TextBox)
        Me.TabPage3.Controls.Add(Me.日本レーダーTextBox)
        Me.TabPage3.Controls.Add(Me.日本ＶＴヒューズTextBox)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.日本磁気魚雷TextBox)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(634, 431)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "科学技術開発"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(216, 334)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(41, 12)
        Me.Label71.TabIndex = 137
        Me.Label71.Text = "アドレス"
        '
        '科学技術設定値アドレスTextBox
        '
        Me.科学技術設定値アドレスTextBox.Location = New System.Drawing.Point(263, 330)
        Me.科学技術設定値アドレスTextBox.Name = "科学技術設定値アドレスTextBox"
        Me.科学技術設定値アドレスTextBox.Size = New System.Drawing.Size(70, 19)
        Me.科学技術設定値アドレスTextBox.TabIndex = 136
        '
        '科学技術米国アドレスTextBox
        '
        Me.科学技術米国アドレスTextBox.Location = New System.Drawing.Point(320, 265)
        Me.科学技術米国アドレスTextBox.Name = "科学技術米国アドレスTextBox"
        Me.科学技術米国アドレスTextBox.Size = New System.Drawing.Size(70, 19)
        Me.科学技術米国アドレスTextBox.TabIndex = 135
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(96, 269)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(41, 12)
        Me.Label70.TabIndex = 134
        Me.Label70.Text = "アドレス"
        '
        '科学技術日本アドレスTextBox
        '
        Me.科学技術日本アドレスTextBox.Location = New System.Drawing.Point(225, 265)
        Me.科学技術日本アドレスTextBox.Name = "科学技術日本アドレスTextBox"
        Me.科学技術日本アドレスTextBox.Size = New System.Drawing.Size(70, 19)
        Me.科学技術日本アドレスTextBox.TabIndex = 133
        '
        '科学技術ポイントアドレスTextBox
        '
        Me.科学技術ポイントアドレスTextBox.Location = New System.Drawing.Point(140, 265)
        Me.科学技術ポイントアドレスTextBox.Name = "科学技術ポイントアドレスTextBox"
        Me.科学技術ポイントアドレスTextBox.Size = New System.Drawing.Size(70, 19)
        Me.科学技術ポイントアドレスTextBox.TabIndex = 132
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(425, 28)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(52, 15)
        Me.Label50.TabIndex = 89
        Me.Label50.Text = "技術差"
        '
        '航空機性能変更軍フィルターCheckBox
        '
        Me.航空機性能変更軍フィルターCheckBox.AutoSize = True
        Me.航空機性能変更軍フィルターCheckBox.Location = New System.Drawing.Point(505, 46)
        Me.航空機性能変更軍フィルターCheckBox.Name = "航空機性能変更軍フィルターCheckBox"
        Me.航空機性能変更軍フィルターCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.航空機性能変更軍フィルターCheckBox.TabIndex = 159
        Me.航空機性能変更軍フィルターCheckBox.UseVisualStyleBackColor = True
        '
        '航空機性能変更軍ComboBox
        '
        Me.航空機性能変更軍ComboBox.FormattingEnabled = True
        Me.航空機性能変更軍ComboBox.Location = New System.Drawing.Point(530, 42)
        Me.航空機性能変更軍ComboBox.Name = "航空機性能変更軍ComboBox"
        Me.航空機性能変更軍ComboBox.Size = New System.Drawing.Size(75, 20)
        Me.航空機性能変更軍ComboBox.TabIndex = 158
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(540, 20)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(22, 15)
        Me.Label29.TabIndex = 157
        Me.Label29.Text = "軍"
        '
        '航空機性能変更航空機名称ComboBox
        '
        Me.航空機性能変更航空機名称ComboBox.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更航空機名称ComboBox.FormattingEnabled = True
        Me.航空機性能変更航空機名称ComboBox.Location = New System.Drawing.Point(30, 40)
        Me.航空機性能変更航空機名称ComboBox.Name = "航空機性能変更航空機名称ComboBox"
        Me.航空機性能変更航空機名称ComboBox.Size = New System.Drawing.Size(199, 27)
        Me.航空機性能変更航空機名称ComboBox.TabIndex = 156
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(70, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(82, 15)
        Me.Label30.TabIndex = 155
        Me.Label30.Text = "航空機名称"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 484)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(642, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 5
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(0, 17)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(0, 27)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(642, 456)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.Label68)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.航空機性能変更メッセージTextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更機種ComboBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更キャンセルButton)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.航空機性能変更設計TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更ＯＫButton)
        Me.TabPage4.Controls.Add(Me.航空機性能変更攻爆TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更防戦TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更防爆TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更攻戦TextBox)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.哨戒高々度性能TextBox)
        Me.TabPage4.Controls.Add(Me.哨戒ガソリンTextBox)
        Me.TabPage4.Controls.Add(Me.哨戒航続距離TextBox)
        Me.TabPage4.Controls.Add(Me.哨戒命中TextBox)
        Me.TabPage4.Controls.Add(Me.哨戒弾数TextBox)
        Me.TabPage4.Controls.Add(Me.哨戒爆弾TextBox)
        Me.TabPage4.Controls.Add(Me.Label31)
        Me.TabPage4.Controls.Add(Me.装備２高々度性能TextBox)
        Me.TabPage4.Controls.Add(Me.装備２ガソリンTextBox)
        Me.TabPage4.Controls.Add(Me.装備２航続距離TextBox)
        Me.TabPage4.Controls.Add(Me.装備２命中TextBox)
        Me.TabPage4.Controls.Add(Me.装備２弾数TextBox)
        Me.TabPage4.Controls.Add(Me.装備２爆弾TextBox)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Controls.Add(Me.装備１高々度性能TextBox)
        Me.TabPage4.Controls.Add(Me.装備１ガソリンTextBox)
        Me.TabPage4.Controls.Add(Me.装備１航続距離TextBox)
        Me.TabPage4.Controls.Add(Me.装備１命中TextBox)
        Me.TabPage4.Controls.Add(Me.装備１弾数TextBox)
        Me.TabPage4.Controls.Add(Me.装備１爆弾TextBox)
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Controls.Add(Me.偵察高々度性能TextBox)
        Me.TabPage4.Controls.Add(Me.偵察ガソリンTextBox)
        Me.TabPage4.Controls.Add(Me.偵察航続距離TextBox)
        Me.TabPage4.Controls.Add(Me.偵察命中TextBox)
        Me.TabPage4.Controls.Add(Me.偵察弾数TextBox)
        Me.TabPage4.Controls.Add(Me.偵察爆弾TextBox)
        Me.TabPage4.Controls.Add(Me.Label12)
        Me.TabPage4.Controls.Add(Me.移動高々度性能TextBox)
        Me.TabPage4.Controls.Add(Me.移動ガソリンTextBox)
        Me.TabPage4.Controls.Add(Me.移動航続距離TextBox)
        Me.TabPage4.Controls.Add(Me.移動命中TextBox)
        Me.TabPage4.Controls.Add(Me.移動弾数TextBox)
        Me.TabPage4.Controls.Add(Me.移動爆弾TextBox)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Controls.Add(Me.航続距離Label)
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Controls.Add(Me.Label9)
        Me.TabPage4.Controls.Add(Me.航空機性能変更インデックスTextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更アドレスTextBox)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.航空機性能変更必要完成度TextBox)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.航空機性能変更整備TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更生産TextBox)
        Me.TabPage4.Controls.Add(Me.Label8)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.航空機性能変更アルミTextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更鉄TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更速度TextBox)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.航空機性能変更機種フィルターCheckBox)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.航空機性能変更軍フィルターCheckBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更軍ComboBox)
        Me.TabPage4.Controls.Add(Me.Label29)
        Me.TabPage4.Controls.Add(Me.航空機性能変更航空機名称ComboBox)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(634, 431)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "航空機性能変更"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(483, 25)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(48, 12)
        Me.Label68.TabIndex = 240
        Me.Label68.Text = "フィルター"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(238, 25)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 12)
        Me.Label22.TabIndex = 239
        Me.Label22.Text = "フィルター"
        '
        '航空機性能変更メッセージTextBox
        '
        Me.航空機性能変更メッセージTextBox.Location = New System.Drawing.Point(115, 388)
        Me.航空機性能変更メッセージTextBox.Name = "航空機性能変更メッセージTextBox"
        Me.航空機性能変更メッセージTextBox.Size = New System.Drawing.Size(251, 19)
        Me.航空機性能変更メッセージTextBox.TabIndex = 238
        '
        '航空機性能変更機種ComboBox
        '
        Me.航空機性能変更機種ComboBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更機種ComboBox.FormattingEnabled = True
        Me.航空機性能変更機種ComboBox.Location = New System.Drawing.Point(286, 40)
        Me.航空機性能変更機種ComboBox.Name = "航空機性能変更機種ComboBox"
        Me.航空機性能変更機種ComboBox.Size = New System.Drawing.Size(190, 23)
        Me.航空機性能変更機種ComboBox.TabIndex = 237
        '
        '航空機性能変更キャンセルButton
        '
        Me.航空機性能変更キャンセルButton.Location = New System.Drawing.Point(529, 382)
        Me.航空機性能変更キャンセルButton.Name = "航空機性能変更キャンセルButton"
        Me.航空機性能変更キャンセルButton.Size = New System.Drawing.Size(65, 30)
        Me.航空機性能変更キャンセルButton.TabIndex = 234
        Me.航空機性能変更キャンセルButton.Text = "キャンセル"
        Me.航空機性能変更キャンセルButton.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(175, 145)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(33, 13)
        Me.Label23.TabIndex = 233
        Me.Label23.Text = "設計"
        '
        '航空機性能変更設計TextBox
        '
        Me.航空機性能変更設計TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更設計TextBox.Location = New System.Drawing.Point(210, 140)
        Me.航空機性能変更設計TextBox.Name = "航空機性能変更設計TextBox"
        Me.航空機性能変更設計TextBox.Size = New System.Drawing.Size(69, 22)
        Me.航空機性能変更設計TextBox.TabIndex = 232
        '
        '航空機性能変更ＯＫButton
        '
        Me.航空機性能変更ＯＫButton.Location = New System.Drawing.Point(433, 382)
        Me.航空機性能変更ＯＫButton.Name = "航空機性能変更ＯＫButton"
        Me.航空機性能変更ＯＫButton.Size = New System.Drawing.Size(65, 30)
        Me.航空機性能変更ＯＫButton.TabIndex = 231
        Me.航空機性能変更ＯＫButton.Text = "決定"
        Me.航空機性能変更ＯＫButton.UseVisualStyleBackColor = True
        '
        '航空機性能変更攻爆TextBox
        '
        Me.航空機性能変更攻爆TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更攻爆TextBox.Location = New System.Drawing.Point(330, 110)
        Me.航空機性能変更攻爆TextBox.Name = "航空機性能変更攻爆TextBox"
        Me.航空機性能変更攻爆TextBox.Size = New System.Drawing.Size(43, 22)
        Me.航空機性能変更攻爆TextBox.TabIndex = 229
        '
        '航空機性能変更防戦TextBox
        '
        Me.航空機性能変更防戦TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更防戦TextBox.Location = New System.Drawing.Point(425, 80)
        Me.航空機性能変更防戦TextBox.Name = "航空機性能変更防戦TextBox"
        Me.航空機性能変更防戦TextBox.Size = New System.Drawing.Size(43, 22)
        Me.航空機性能変更防戦TextBox.TabIndex = 228
        '
        '航空機性能変更防爆TextBox
        '
        Me.航空機性能変更防爆TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更防爆TextBox.Location = New System.Drawing.Point(425, 110)
        Me.航空機性能変更防爆TextBox.Name = "航空機性能変更防爆TextBox"
        Me.航空機性能変更防爆TextBox.Size = New System.Drawing.Size(43, 22)
        Me.航空機性能変更防爆TextBox.TabIndex = 227
        '
        '航空機性能変更攻戦TextBox
        '
        Me.航空機性能変更攻戦TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更攻戦TextBox.Location = New System.Drawing.Point(330, 80)
        Me.航空機性能変更攻戦TextBox.Name = "航空機性能変更攻戦TextBox"
        Me.航空機性能変更攻戦TextBox.Size = New System.Drawing.Size(43, 22)
        Me.航空機性能変更攻戦TextBox.TabIndex = 226
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(390, 85)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(33, 13)
        Me.Label18.TabIndex = 225
        Me.Label18.Text = "防戦"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(390, 115)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 13)
        Me.Label17.TabIndex = 224
        Me.Label17.Text = "防爆"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(295, 85)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(33, 13)
        Me.Label16.TabIndex = 223
        Me.Label16.Text = "攻戦"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(295, 115)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 13)
        Me.Label15.TabIndex = 222
        Me.Label15.Text = "攻爆"
        '
        '哨戒高々度性能TextBox
        '
        Me.哨戒高々度性能TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.哨戒高々度性能TextBox.Location = New System.Drawing.Point(375, 355)
        Me.哨戒高々度性能TextBox.Name = "哨戒高々度性能TextBox"
        Me.哨戒高々度性能TextBox.Size = New System.Drawing.Size(56, 23)
        Me.哨戒高々度性能TextBox.TabIndex = 221
        '
        '哨戒ガソリンTextBox
        '
        Me.哨戒ガソリンTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.哨戒ガソリンTextBox.Location = New System.Drawing.Point(375, 325)
        Me.哨戒ガソリンTextBox.Name = "哨戒ガソリンTextBox"
        Me.哨戒ガソリンTextBox.Size = New System.Drawing.Size(56, 23)
        Me.哨戒ガソリンTextBox.TabIndex = 220
        '
        '哨戒航続距離TextBox
        '
        Me.哨戒航続距離TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.哨戒航続距離TextBox.Location = New System.Drawing.Point(375, 295)
        Me.哨戒航続距離TextBox.Name = "哨戒航続距離TextBox"
        Me.哨戒航続距離TextBox.Size = New System.Drawing.Size(56, 23)
        Me.哨戒航続距離TextBox.TabIndex = 219
    End Sub

End Class
