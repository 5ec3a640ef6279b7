Partial Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択63_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択53_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択43_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択33_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択23_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択13_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択03_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択72_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択62_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択52_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択42_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択32_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択22_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択12_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択02_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択71_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択61_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択51_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択41_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択31_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択21_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択11_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択01_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択70_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択60_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択50_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択40_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択30_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択20_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択10_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.天候選択00_Label)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.天候表示スイッチCheckBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.天候作動スイッチCheckBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label69)
        Me.SplitContainer1.Panel2.Controls.Add(Me.天候選択アドレスTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.天候選択キャンセルButton)
        Me.SplitContainer1.Panel2.Controls.Add(Me.天候選択ＯＫButton)
        Me.SplitContainer1.Size = New System.Drawing.Size(633, 430)
        Me.SplitContainer1.SplitterDistance = 390
        Me.SplitContainer1.TabIndex = 1
        '
        '天候選択50_Label
        '
        Me.天候選択50_Label.AutoSize = True
        Me.天候選択50_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択50_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択50_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択50_Label.Location = New System.Drawing.Point(415, 28)
        Me.天候選択50_Label.Name = "天候選択50_Label"
        Me.天候選択50_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択50_Label.TabIndex = 6
        Me.天候選択50_Label.Text = "晴天"
        '
        '天候選択40_Label
        '
        Me.天候選択40_Label.AutoSize = True
        Me.天候選択40_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択40_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択40_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択40_Label.Location = New System.Drawing.Point(335, 28)
        Me.天候選択40_Label.Name = "天候選択40_Label"
        Me.天候選択40_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択40_Label.TabIndex = 5
        Me.天候選択40_Label.Text = "晴天"
        '
        '天候選択30_Label
        '
        Me.天候選択30_Label.AutoSize = True
        Me.天候選択30_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択30_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択30_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択30_Label.Location = New System.Drawing.Point(255, 28)
        Me.天候選択30_Label.Name = "天候選択30_Label"
        Me.天候選択30_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択30_Label.TabIndex = 4
        Me.天候選択30_Label.Text = "晴天"
        '
        '天候選択20_Label
        '
        Me.天候選択20_Label.AutoSize = True
        Me.天候選択20_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択20_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択20_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択20_Label.Location = New System.Drawing.Point(175, 28)
        Me.天候選択20_Label.Name = "天候選択20_Label"
        Me.天候選択20_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択20_Label.TabIndex = 3
        Me.天候選択20_Label.Text = "晴天"
        '
        '天候選択10_Label
        '
        Me.天候選択10_Label.AutoSize = True
        Me.天候選択10_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択10_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択10_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択10_Label.Location = New System.Drawing.Point(95, 28)
        Me.天候選択10_Label.Name = "天候選択10_Label"
        Me.天候選択10_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択10_Label.TabIndex = 2
        Me.天候選択10_Label.Text = "晴天"
        '
        '天候選択00_Label
        '
        Me.天候選択00_Label.AutoSize = True
        Me.天候選択00_Label.BackColor = System.Drawing.SystemColors.Window
        Me.天候選択00_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.天候選択00_Label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.天候選択00_Label.Location = New System.Drawing.Point(16, 28)
        Me.天候選択00_Label.Name = "天候選択00_Label"
        Me.天候選択00_Label.Size = New System.Drawing.Size(42, 18)
        Me.天候選択00_Label.TabIndex = 1
        Me.天候選択00_Label.Text = "晴天"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.天候65per1
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(631, 384)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        '天候表示スイッチCheckBox
        '
        Me.天候表示スイッチCheckBox.AutoSize = True
        Me.天候表示スイッチCheckBox.Location = New System.Drawing.Point(295, 10)
        Me.天候表示スイッチCheckBox.Name = "天候表示スイッチCheckBox"
        Me.天候表示スイッチCheckBox.Size = New System.Drawing.Size(106, 16)
        Me.天候表示スイッチCheckBox.TabIndex = 6
        Me.天候表示スイッチCheckBox.Text = "天候表示スイッチ"
        Me.天候表示スイッチCheckBox.UseVisualStyleBackColor = True
        '
        '天候作動スイッチCheckBox
        '
        Me.天候作動スイッチCheckBox.AutoSize = True
        Me.天候作動スイッチCheckBox.Location = New System.Drawing.Point(175, 10)
        Me.天候作動スイッチCheckBox.Name = "天候作動スイッチCheckBox"
        Me.天候作動スイッチCheckBox.Size = New System.Drawing.Size(106, 16)
        Me.天候作動スイッチCheckBox.TabIndex = 5
        Me.天候作動スイッチCheckBox.Text = "天候作動スイッチ"
        Me.天候作動スイッチCheckBox.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(14, 12)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(41, 12)
        Me.Label69.TabIndex = 4
        Me.Label69.Text = "アドレス"
        '
        '天候選択アドレスTextBox
        '
        Me.天候選択アドレスTextBox.Location = New System.Drawing.Point(77, 9)
        Me.天候選択アドレスTextBox.Name = "天候選択アドレスTextBox"
        Me.天候選択アドレスTextBox.Size = New System.Drawing.Size(71, 19)
        Me.天候選択アドレスTextBox.TabIndex = 3
        '
        '天候選択キャンセルButton
        '
        Me.天候選択キャンセルButton.Location = New System.Drawing.Point(525, 3)
        Me.天候選択キャンセルButton.Name = "天候選択キャンセルButton"
        Me.天候選択キャンセルButton.Size = New System.Drawing.Size(80, 25)
        Me.天候選択キャンセルButton.TabIndex = 2
        Me.天候選択キャンセルButton.Text = "キャンセル"
        Me.天候選択キャンセルButton.UseVisualStyleBackColor = True
        '
        '天候選択ＯＫButton
        '
        Me.天候選択ＯＫButton.Location = New System.Drawing.Point(428, 3)
        Me.天候選択ＯＫButton.Name = "天候選択ＯＫButton"
        Me.天候選択ＯＫButton.Size = New System.Drawing.Size(80, 25)
        Me.天候選択ＯＫButton.TabIndex = 1
        Me.天候選択ＯＫButton.Text = "決定"
        Me.天候選択ＯＫButton.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.根拠地索敵ラインLabel10)
        Me.TabPage1.Controls.Add(Me.根拠地索敵ラインLabel9)
        Me.TabPage1.Controls.Add(Me.根拠地索敵ラインLabel8)
        Me.TabPage1.Controls.Add(Me.根拠地索敵ラインLabel7)
        Me.TabPage1.Controls.Add(Me.根拠地索敵ラインLabel6)
        Me.TabPage1.Controls.Add(Me.根拠地索敵ラインLabel11)
        Me.TabPage1.Controls.Add(Me.根拠地索敵ラインLabel0)
        Me.TabPage1.Controls.Add(Me.根拠地索敵ラインLabel1)
        Me.TabPage1.Controls.Add(Me.根拠地索敵ラインLabel2)
        Me.TabPage1.Controls.Add(Me.根拠地索敵ラインLabel3)
        Me.TabPage1.Controls.Add(Me.根拠地索敵ラインLabel4)
        Me.TabPage1.Controls.Add(Me.根拠地索敵ラインLabel5)
        Me.TabPage1.Controls.Add(Me.根拠地索敵ラインLabel)
        Me.TabPage1.Controls.Add(Me.根拠地索敵ラインPictureBox)
        Me.TabPage1.Controls.Add(Me.根拠地メッセージTextBox)
        Me.TabPage1.Controls.Add(Me.Label61)
        Me.TabPage1.Controls.Add(Me.爆撃機練度３TextBox)
        Me.TabPage1.Controls.Add(Me.爆撃機練度４TextBox)
        Me.TabPage1.Controls.Add(Me.爆撃機練度１)
        Me.TabPage1.Controls.Add(Me.爆撃機練度２)
        Me.TabPage1.Controls.Add(Me.爆撃機練度３)
        Me.TabPage1.Controls.Add(Me.爆撃機練度４)
        Me.TabPage1.Controls.Add(Me.爆撃機搭乗員)
        Me.TabPage1.Controls.Add(Me.戦闘機練度１TextBox)
        Me.TabPage1.Controls.Add(Me.戦闘機練度２TextBox)
        Me.TabPage1.Controls.Add(Me.戦闘機練度３TextBox)
        Me.TabPage1.Controls.Add(Me.戦闘機練度４TextBox)
        Me.TabPage1.Controls.Add(Me.戦闘機練度１)
        Me.TabPage1.Controls.Add(Me.戦闘機練度２)
        Me.TabPage1.Controls.Add(Me.戦闘機練度３)
        Me.TabPage1.Controls.Add(Me.戦闘機練度４)
        Me.TabPage1.Controls.Add(Me.整備部隊TextBox)
        Me.TabPage1.Controls.Add(Me.設営部隊TextBox)
        Me.TabPage1.Controls.Add(Me.戦闘部隊TextBox)
        Me.TabPage1.Controls.Add(Me.戦闘機搭乗員)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.ディレクトリTextBox)
        Me.TabPage1.Controls.Add(Me.ファイル名TextBox)
        Me.TabPage1.Controls.Add(Me.根拠地整備インデックスTextBox)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.決定Button)
        Me.TabPage1.Controls.Add(Me.キャンセルButton)
        Me.TabPage1.Controls.Add(Me.爆撃機練度１TextBox)
        Me.TabPage1.Controls.Add(Me.爆撃機練度２TextBox)
        Me.TabPage1.Controls.Add(Me.整備部隊)
        Me.TabPage1.Controls.Add(Me.設営部隊)
        Me.TabPage1.Controls.Add(Me.戦闘部隊)
        Me.TabPage1.Controls.Add(Me.陸上部隊)
        Me.TabPage1.Controls.Add(Me.アルミTextBox)
        Me.TabPage1.Controls.Add(Me.鉄TextBox)
        Me.TabPage1.Controls.Add(Me.ガソリンTextBox)
        Me.TabPage1.Controls.Add(Me.重油TextBox)
        Me.TabPage1.Controls.Add(Me.弾薬TextBox)
        Me.TabPage1.Controls.Add(Me.石炭TextBox)
        Me.TabPage1.Controls.Add(Me.ボーキサイトTextBox)
        Me.TabPage1.Controls.Add(Me.鉄鉱石TextBox)
        Me.TabPage1.Controls.Add(Me.原油TextBox)
        Me.TabPage1.Controls.Add(Me.食料TextBox)
        Me.TabPage1.Controls.Add(Me.アルミ)
        Me.TabPage1.Controls.Add(Me.鉄)
        Me.TabPage1.Controls.Add(Me.ガソリン)
        Me.TabPage1.Controls.Add(Me.重油)
        Me.TabPage1.Controls.Add(Me.弾薬)
        Me.TabPage1.Controls.Add(Me.石炭)
        Me.TabPage1.Controls.Add(Me.ボーキサイト)
        Me.TabPage1.Controls.Add(Me.鉄鉱石)
        Me.TabPage1.Controls.Add(Me.原油)
        Me.TabPage1.Controls.Add(Me.食料)
        Me.TabPage1.Controls.Add(Me.資材)
        Me.TabPage1.Controls.Add(Me.資源生産TextBox)
        Me.TabPage1.Controls.Add(Me.資源種類TextBox)
        Me.TabPage1.Controls.Add(Me.工場現在能力TextBox)
        Me.TabPage1.Controls.Add(Me.工場最大能力TextBox)
        Me.TabPage1.Controls.Add(Me.工場種類TextBox)
        Me.TabPage1.Controls.Add(Me.資源生産)
        Me.TabPage1.Controls.Add(Me.資源種類)
        Me.TabPage1.Controls.Add(Me.対空火力)
        Me.TabPage1.Controls.Add(Me.工場能力)
        Me.TabPage1.Controls.Add(Me.工場種類)
        Me.TabPage1.Controls.Add(Me.生産加工)
        Me.TabPage1.Controls.Add(Me.防御施設TextBox)
        Me.TabPage1.Controls.Add(Me.泊地TextBox)
        Me.TabPage1.Controls.Add(Me.平地TextBox)
        Me.TabPage1.Controls.Add(Me.飛行場TextBox)
        Me.TabPage1.Controls.Add(Me.防御施設)
        Me.TabPage1.Controls.Add(Me.泊地)
        Me.TabPage1.Controls.Add(Me.平地)
        Me.TabPage1.Controls.Add(Me.飛行場)
        Me.TabPage1.Controls.Add(Me.支配国識別フィルターCheckBox)
        Me.TabPage1.Controls.Add(Me.支配国名ComboBox)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.根拠地整備アドレスTextBox)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.根拠地整備データバイト数TextBox)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.根拠地ComboBox)
        Me.TabPage1.Controls.Add(Me.根拠地)
        Me.TabPage1.Controls.Add(Me.シナリオ名Box)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(634, 431)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "根拠地整備"
        '
        '根拠地索敵ラインLabel10
        '
        Me.根拠地索敵ラインLabel10.AutoSize = True
        Me.根拠地索敵ラインLabel10.BackColor = System.Drawing.SystemColors.Control
        Me.根拠地索敵ラインLabel10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.根拠地索敵ラインLabel10.Location = New System.Drawing.Point(363, 153)
        Me.根拠地索敵ラインLabel10.Name = "根拠地索敵ラインLabel10"
        Me.根拠地索敵ラインLabel10.Size = New System.Drawing.Size(17, 12)
        Me.根拠地索敵ラインLabel10.TabIndex = 359
        Me.根拠地索敵ラインLabel10.Text = "11"
        '
        '根拠地索敵ラインLabel9
        '
        Me.根拠地索敵ラインLabel9.AutoSize = True
        Me.根拠地索敵ラインLabel9.BackColor = System.Drawing.SystemColors.Control
        Me.根拠地索敵ラインLabel9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.根拠地索敵ラインLabel9.Location = New System.Drawing.Point(353, 173)
        Me.根拠地索敵ラインLabel9.Name = "根拠地索敵ラインLabel9"
        Me.根拠地索敵ラインLabel9.Size = New System.Drawing.Size(17, 12)
        Me.根拠地索敵ラインLabel9.TabIndex = 358
        Me.根拠地索敵ラインLabel9.Text = "10"
        '
        '根拠地索敵ラインLabel8
        '
        Me.根拠地索敵ラインLabel8.AutoSize = True
        Me.根拠地索敵ラインLabel8.BackColor = System.Drawing.SystemColors.Control
        Me.根拠地索敵ラインLabel8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.根拠地索敵ラインLabel8.Location = New System.Drawing.Point(356, 195)
        Me.根拠地索敵ラインLabel8.Name = "根拠地索敵ラインLabel8"
        Me.根拠地索敵ラインLabel8.Size = New System.Drawing.Size(11, 12)
        Me.根拠地索敵ラインLabel8.TabIndex = 357
        Me.根拠地索敵ラインLabel8.Text = "9"
        '
        '根拠地索敵ラインLabel7
        '
        Me.根拠地索敵ラインLabel7.AutoSize = True
        Me.根拠地索敵ラインLabel7.BackColor = System.Drawing.SystemColors.Control
        Me.根拠地索敵ラインLabel7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.根拠地索敵ラインLabel7.Location = New System.Drawing.Point(366, 215)
        Me.根拠地索敵ラインLabel7.Name = "根拠地索敵ラインLabel7"
        Me.根拠地索敵ラインLabel7.Size = New System.Drawing.Size(11, 12)
        Me.根拠地索敵ラインLabel7.TabIndex = 356
        Me.根拠地索敵ラインLabel7.Text = "8"
        '
        '根拠地索敵ラインLabel6
        '
        Me.根拠地索敵ラインLabel6.AutoSize = True
        Me.根拠地索敵ラインLabel6.BackColor = System.Drawing.SystemColors.Control
        Me.根拠地索敵ラインLabel6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.根拠地索敵ラインLabel6.Location = New System.Drawing.Point(386, 228)
        Me.根拠地索敵ラインLabel6.Name = "根拠地索敵ラインLabel6"
        Me.根拠地索敵ラインLabel6.Size = New System.Drawing.Size(11, 12)
        Me.根拠地索敵ラインLabel6.TabIndex = 355
        Me.根拠地索敵ラインLabel6.Text = "7"
        '
        '根拠地索敵ラインLabel11
        '
        Me.根拠地索敵ラインLabel11.AutoSize = True
        Me.根拠地索敵ラインLabel11.BackColor = System.Drawing.SystemColors.Control
        Me.根拠地索敵ラインLabel11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.根拠地索敵ラインLabel11.Location = New System.Drawing.Point(384, 141)
        Me.根拠地索敵ラインLabel11.Name = "根拠地索敵ラインLabel11"
        Me.根拠地索敵ラインLabel11.Size = New System.Drawing.Size(17, 12)
        Me.根拠地索敵ラインLabel11.TabIndex = 354
        Me.根拠地索敵ラインLabel11.Text = "12"
        '
        '根拠地索敵ラインLabel0
        '
        Me.根拠地索敵ラインLabel0.AutoSize = True
        Me.根拠地索敵ラインLabel0.BackColor = System.Drawing.SystemColors.Control
        Me.根拠地索敵ラインLabel0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.根拠地索敵ラインLabel0.Location = New System.Drawing.Point(409, 141)
        Me.根拠地索敵ラインLabel0.Name = "根拠地索敵ラインLabel0"
        Me.根拠地索敵ラインLabel0.Size = New System.Drawing.Size(11, 12)
        Me.根拠地索敵ラインLabel0.TabIndex = 353
        Me.根拠地索敵ラインLabel0.Text = "1"
        '
        '根拠地索敵ラインLabel1
        '
        Me.根拠地索敵ラインLabel1.AutoSize = True
        Me.根拠地索敵ラインLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.根拠地索敵ラインLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.根拠地索敵ラインLabel1.Location = New System.Drawing.Point(427, 153)
        Me.根拠地索敵ラインLabel1.Name = "根拠地索敵ラインLabel1"
        Me.根拠地索敵ラインLabel1.Size = New System.Drawing.Size(11, 12)
        Me.根拠地索敵ラインLabel1.TabIndex = 352
        Me.根拠地索敵ラインLabel1.Text = "2"
        '
        '根拠地索敵ラインLabel2
        '
        Me.根拠地索敵ラインLabel2.AutoSize = True
        Me.根拠地索敵ラインLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.根拠地索敵ラインLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.根拠地索敵ラインLabel2.Location = New System.Drawing.Point(439, 173)
        Me.根拠地索敵ラインLabel2.Name = "根拠地索敵ラインLabel2"
        Me.根拠地索敵ラインLabel2.Size = New System.Drawing.Size(11, 12)
        Me.根拠地索敵ラインLabel2.TabIndex = 351
        Me.根拠地索敵ラインLabel2.Text = "3"
        '
        '根拠地索敵ラインLabel3
        '
        Me.根拠地索敵ラインLabel3.AutoSize = True
        Me.根拠地索敵ラインLabel3.BackColor = System.Drawing.SystemColors.Control
        Me.根拠地索敵ラインLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.根拠地索敵ラインLabel3.Location = New System.Drawing.Point(439, 195)
        Me.根拠地索敵ラインLabel3.Name = "根拠地索敵ラインLabel3"
        Me.根拠地索敵ラインLabel3.Size = New System.Drawing.Size(11, 12)
        Me.根拠地索敵ラインLabel3.TabIndex = 350
        Me.根拠地索敵ラインLabel3.Text = "4"
        '
        '根拠地索敵ラインLabel4
        '
        Me.根拠地索敵ラインLabel4.AutoSize = True
        Me.根拠地索敵ラインLabel4.BackColor = System.Drawing.SystemColors.Control
        Me.根拠地索敵ラインLabel4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.根拠地索敵ラインLabel4.Location = New System.Drawing.Point(427, 215)
        Me.根拠地索敵ラインLabel4.Name = "根拠地索敵ラインLabel4"
        Me.根拠地索敵ラインLabel4.Size = New System.Drawing.Size(11, 12)
        Me.根拠地索敵ラインLabel4.TabIndex = 349
        Me.根拠地索敵ラインLabel4.Text = "5"
        '
        '根拠地索敵ラインLabel5
        '
        Me.根拠地索敵ラインLabel5.AutoSize = True
        Me.根拠地索敵ラインLabel5.BackColor = System.Drawing.SystemColors.Control
        Me.根拠地索敵ラインLabel5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.根拠地索敵ラインLabel5.Location = New System.Drawing.Point(409, 228)
        Me.根拠地索敵ラインLabel5.Name = "根拠地索敵ラインLabel5"
        Me.根拠地索敵ラインLabel5.Size = New System.Drawing.Size(11, 12)
        Me.根拠地索敵ラインLabel5.TabIndex = 348
        Me.根拠地索敵ラインLabel5.Text = "6"
        '
        '根拠地索敵ラインLabel
        '
        Me.根拠地索敵ラインLabel.AutoSize = True
        Me.根拠地索敵ラインLabel.BackColor = System.Drawing.SystemColors.Window
        Me.根拠地索敵ラインLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.根拠地索敵ラインLabel.Location = New System.Drawing.Point(375, 182)
        Me.根拠地索敵ラインLabel.Name = "根拠地索敵ラインLabel"
        Me.根拠地索敵ラインLabel.Size = New System.Drawing.Size(57, 14)
        Me.根拠地索敵ラインLabel.TabIndex = 347
        Me.根拠地索敵ラインLabel.Text = "索敵ライン"
        '
        '根拠地索敵ラインPictureBox
        '
        Me.根拠地索敵ラインPictureBox.BackColor = System.Drawing.SystemColors.Control
        Me.根拠地索敵ラインPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.根拠地索敵ラインPictureBox.Location = New System.Drawing.Point(345, 132)
        Me.根拠地索敵ラインPictureBox.Name = "根拠地索敵ラインPictureBox"
        Me.根拠地索敵ラインPictureBox.Size = New System.Drawing.Size(115, 115)
        Me.根拠地索敵ラインPictureBox.TabIndex = 345
        Me.根拠地索敵ラインPictureBox.TabStop = False
        '
        '根拠地メッセージTextBox
        '
        Me.根拠地メッセージTextBox.Location = New System.Drawing.Point(50, 397)
        Me.根拠地メッセージTextBox.Name = "根拠地メッセージTextBox"
        Me.根拠地メッセージTextBox.Size = New System.Drawing.Size(270, 19)
        Me.根拠地メッセージTextBox.TabIndex = 344
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(84, 139)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(41, 12)
        Me.Label61.TabIndex = 343
        Me.Label61.Text = "根拠地"
        '
        '爆撃機練度３TextBox
        '
        Me.爆撃機練度３TextBox.Location = New System.Drawing.Point(548, 300)
        Me.爆撃機練度３TextBox.Name = "爆撃機練度３TextBox"
        Me.爆撃機練度３TextBox.Size = New System.Drawing.Size(50, 19)
        Me.爆撃機練度３TextBox.TabIndex = 292
        Me.爆撃機練度３TextBox.Tag = "爆撃機搭乗員"
        '
        '爆撃機練度４TextBox
        '
        Me.爆撃機練度４TextBox.Location = New System.Drawing.Point(548, 276)
        Me.爆撃機練度４TextBox.Name = "爆撃機練度４TextBox"
        Me.爆撃機練度４TextBox.Size = New System.Drawing.Size(50, 19)
        Me.爆撃機練度４TextBox.TabIndex = 291
        Me.爆撃機練度４TextBox.Tag = "爆撃機搭乗員"
        '
        '爆撃機練度１
        '
        Me.爆撃機練度１.AutoSize = True
        Me.爆撃機練度１.Location = New System.Drawing.Point(504, 352)
        Me.爆撃機練度１.Name = "爆撃機練度１"
        Me.爆撃機練度１.Size = New System.Drawing.Size(37, 12)
        Me.爆撃機練度１.TabIndex = 339
        Me.爆撃機練度１.Text = "練度１"
        '
        '爆撃機練度２
        '
        Me.爆撃機練度２.AutoSize = True
        Me.爆撃機練度２.Location = New System.Drawing.Point(504, 328)
        Me.爆撃機練度２.Name = "爆撃機練度２"
        Me.爆撃機練度２.Size = New System.Drawing.Size(37, 12)
        Me.爆撃機練度２.TabIndex = 338
        Me.爆撃機練度２.Text = "練度２"
        '
        '爆撃機練度３
        '
        Me.爆撃機練度３.AutoSize = True
        Me.爆撃機練度３.Location = New System.Drawing.Point(504, 304)
        Me.爆撃機練度３.Name = "爆撃機練度３"
        Me.爆撃機練度３.Size = New System.Drawing.Size(37, 12)
        Me.爆撃機練度３.TabIndex = 337
        Me.爆撃機練度３.Text = "練度３"
        '
        '爆撃機練度４
        '
        Me.爆撃機練度４.AutoSize = True
        Me.爆撃機練度４.Location = New System.Drawing.Point(504, 280)
        Me.爆撃機練度４.Name = "爆撃機練度４"
        Me.爆撃機練度４.Size = New System.Drawing.Size(37, 12)
        Me.爆撃機練度４.TabIndex = 336
        Me.爆撃機練度４.Text = "練度４"
        '
        '爆撃機搭乗員
        '
        Me.爆撃機搭乗員.AutoSize = True
        Me.爆撃機搭乗員.Location = New System.Drawing.Point(492, 256)
        Me.爆撃機搭乗員.Name = "爆撃機搭乗員"
        Me.爆撃機搭乗員.Size = New System.Drawing.Size(77, 12)
        Me.爆撃機搭乗員.TabIndex = 335
        Me.爆撃機搭乗員.Text = "爆撃機搭乗員"
        '
        '戦闘機練度１TextBox
        '
        Me.戦闘機練度１TextBox.Location = New System.Drawing.Point(404, 348)
        Me.戦闘機練度１TextBox.Name = "戦闘機練度１TextBox"
        Me.戦闘機練度１TextBox.Size = New System.Drawing.Size(50, 19)
        Me.戦闘機練度１TextBox.TabIndex = 287
        Me.戦闘機練度１TextBox.Tag = "戦闘機搭乗員"
        '
        '戦闘機練度２TextBox
        '
        Me.戦闘機練度２TextBox.Location = New System.Drawing.Point(404, 324)
        Me.戦闘機練度２TextBox.Name = "戦闘機練度２TextBox"
        Me.戦闘機練度２TextBox.Size = New System.Drawing.Size(50, 19)
        Me.戦闘機練度２TextBox.TabIndex = 286
        Me.戦闘機練度２TextBox.Tag = "戦闘機搭乗員"
        '
        '戦闘機練度３TextBox
        '
        Me.戦闘機練度３TextBox.Location = New System.Drawing.Point(404, 300)
        Me.戦闘機練度３TextBox.Name = "戦闘機練度３TextBox"
        Me.戦闘機練度３TextBox.Size = New System.Drawing.Size(50, 19)
        Me.戦闘機練度３TextBox.TabIndex = 285
        Me.戦闘機練度３TextBox.Tag = "戦闘機搭乗員"
        '
        '戦闘機練度４TextBox
        '
        Me.戦闘機練度４TextBox.Location = New System.Drawing.Point(404, 276)
        Me.戦闘機練度４TextBox.Name = "戦闘機練度４TextBox"
        Me.戦闘機練度４TextBox.Size = New System.Drawing.Size(50, 19)
        Me.戦闘機練度４TextBox.TabIndex = 284
        Me.戦闘機練度４TextBox.Tag = "戦闘機搭乗員"
        '
        '戦闘機練度１
        '
        Me.戦闘機練度１.AutoSize = True
        Me.戦闘機練度１.Location = New System.Drawing.Point(360, 351)
        Me.戦闘機練度１.Name = "戦闘機練度１"
        Me.戦闘機練度１.Size = New System.Drawing.Size(37, 12)
        Me.戦闘機練度１.TabIndex = 334
        Me.戦闘機練度１.Text = "練度１"
        '
        '戦闘機練度２
        '
        Me.戦闘機練度２.AutoSize = True
        Me.戦闘機練度２.Location = New System.Drawing.Point(360, 328)
        Me.戦闘機練度２.Name = "戦闘機練度２"
        Me.戦闘機練度２.Size = New System.Drawing.Size(37, 12)
        Me.戦闘機練度２.TabIndex = 333
        Me.戦闘機練度２.Text = "練度２"
        '
        '戦闘機練度３
        '
        Me.戦闘機練度３.AutoSize = True
        Me.戦闘機練度３.Location = New System.Drawing.Point(360, 304)
        Me.戦闘機練度３.Name = "戦闘機練度３"
        Me.戦闘機練度３.Size = New System.Drawing.Size(37, 12)
        Me.戦闘機練度３.TabIndex = 332
        Me.戦闘機練度３.Text = "練度３"
        '
        '戦闘機練度４
        '
        Me.戦闘機練度４.AutoSize = True
        Me.戦闘機練度４.Location = New System.Drawing.Point(360, 280)
        Me.戦闘機練度４.Name = "戦闘機練度４"
        Me.戦闘機練度４.Size = New System.Drawing.Size(37, 12)
        Me.戦闘機練度４.TabIndex = 331
        Me.戦闘機練度４.Text = "練度４"
        '
        '整備部隊TextBox
        '
        Me.整備部隊TextBox.Location = New System.Drawing.Point(548, 204)
        Me.整備部隊TextBox.Name = "整備部隊TextBox"
        Me.整備部隊TextBox.Size = New System.Drawing.Size(50, 19)
        Me.整備部隊TextBox.TabIndex = 290
        Me.整備部隊TextBox.Tag = "陸上部隊"
        '
        '設営部隊TextBox
        '
        Me.設営部隊TextBox.Location = New System.Drawing.Point(548, 180)
        Me.設営部隊TextBox.Name = "設営部隊TextBox"
        Me.設営部隊TextBox.Size = New System.Drawing.Size(50, 19)
        Me.設営部隊TextBox.TabIndex = 289
        Me.設営部隊TextBox.Tag = "陸上部隊"
        '
        '戦闘部隊TextBox
        '
        Me.戦闘部隊TextBox.Location = New System.Drawing.Point(548, 156)
        Me.戦闘部隊TextBox.Name = "戦闘部隊TextBox"
        Me.戦闘部隊TextBox.Size = New System.Drawing.Size(50, 19)
        Me.戦闘部隊TextBox.TabIndex = 288
        Me.戦闘部隊TextBox.Tag = "陸上部隊"
        '
        '戦闘機搭乗員
        '
        Me.戦闘機搭乗員.AutoSize = True
        Me.戦闘機搭乗員.Location = New System.Drawing.Point(373, 256)
        Me.戦闘機搭乗員.Name = "戦闘機搭乗員"
        Me.戦闘機搭乗員.Size = New System.Drawing.Size(77, 12)
        Me.戦闘機搭乗員.TabIndex = 330
        Me.戦闘機搭乗員.Text = "戦闘機搭乗員"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 12)
        Me.Label6.TabIndex = 341
        Me.Label6.Text = "ディレクトリ"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(26, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 12)
        Me.Label5.TabIndex = 340
        Me.Label5.Text = "ファイル名"
        '
        'ディレクトリTextBox
        '
        Me.ディレクトリTextBox.BackColor = System.Drawing.Color.White
        Me.ディレクトリTextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ディレクトリTextBox.Location = New System.Drawing.Point(83, 22)
        Me.ディレクトリTextBox.Name = "ディレクトリTextBox"
        Me.ディレクトリTextBox.Size = New System.Drawing.Size(522, 19)
        Me.ディレクトリTextBox.TabIndex = 259
        Me.ディレクトリTextBox.Tag = "デバッグ"
        '
        'ファイル名TextBox
        '
        Me.ファイル名TextBox.BackColor = System.Drawing.Color.White
        Me.ファイル名TextBox.Location = New System.Drawing.Point(83, 47)
        Me.ファイル名TextBox.Name = "ファイル名TextBox"
        Me.ファイル名TextBox.Size = New System.Drawing.Size(180, 19)
        Me.ファイル名TextBox.TabIndex = 260
        Me.ファイル名TextBox.Tag = "デバッグ"
        '
        '根拠地整備インデックスTextBox
        '
        Me.根拠地整備インデックスTextBox.BackColor = System.Drawing.Color.White
        Me.根拠地整備インデックスTextBox.Location = New System.Drawing.Point(505, 104)
        Me.根拠地整備インデックスTextBox.Name = "根拠地整備インデックスTextBox"
        Me.根拠地整備インデックスTextBox.Size = New System.Drawing.Size(100, 19)
        Me.根拠地整備インデックスTextBox.TabIndex = 299
        Me.根拠地整備インデックスTextBox.Tag = "デバッグ"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(445, 108)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 12)
        Me.Label7.TabIndex = 342
        Me.Label7.Text = "インデックス"
        '
        '決定Button
        '
        Me.決定Button.Location = New System.Drawing.Point(373, 385)
        Me.決定Button.Name = "決定Button"
        Me.決定Button.Size = New System.Drawing.Size(100, 30)
        Me.決定Button.TabIndex = 296
        Me.決定Button.Text = "決定"
        Me.決定Button.UseVisualStyleBackColor = True
        '
        'キャンセルButton
        '
        Me.キャンセルButton.Location = New System.Drawing.Point(504, 385)
        Me.キャンセルButton.Name = "キャンセルButton"
        Me.キャンセルButton.Size = New System.Drawing.Size(100, 30)
        Me.キャンセルButton.TabIndex = 295
        Me.キャンセルButton.Text = "キャンセル"
        Me.キャンセルButton.UseVisualStyleBackColor = True
        '
        '爆撃機練度１TextBox
        '
        Me.爆撃機練度１TextBox.Location = New System.Drawing.Point(548, 348)
        Me.爆撃機練度１TextBox.Name = "爆撃機練度１TextBox"
        Me.爆撃機練度１TextBox.Size = New System.Drawing.Size(50, 19)
        Me.爆撃機練度１TextBox.TabIndex = 294
        Me.爆撃機練度１TextBox.Tag = "爆撃機搭乗員"
        '
        '爆撃機練度２TextBox
        '
        Me.爆撃機練度２TextBox.Location = New System.Drawing.Point(548, 324)
        Me.爆撃機練度２TextBox.Name = "爆撃機練度２TextBox"
        Me.爆撃機練度２TextBox.Size = New System.Drawing.Size(50, 19)
        Me.爆撃機練度２TextBox.TabIndex = 293
        Me.爆撃機練度２TextBox.Tag = "爆撃機搭乗員"
        '
        '整備部隊
        '
        Me.整備部隊.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.整備部隊.AutoSize = True
        Me.整備部隊.Location = New System.Drawing.Point(490, 208)
        Me.整備部隊.Name = "整備部隊"
        Me.整備部隊.Size = New System.Drawing.Size(53, 12)
        Me.整備部隊.TabIndex = 329
        Me.整備部隊.Text = "整備部隊"
        '
        '設営部隊
        '
        Me.設営部隊.AutoSize = True
        Me.設営部隊.Location = New System.Drawing.Point(490, 184)
        Me.設営部隊.Name = "設営部隊"
        Me.設営部隊.Size = New System.Drawing.Size(53, 12)
        Me.設営部隊.TabIndex = 328
        Me.設営部隊.Text = "設営部隊"
        '
        '戦闘部隊
        '
        Me.戦闘部隊.AutoSize = True
        Me.戦闘部隊.Location = New System.Drawing.Point(490, 160)
        Me.戦闘部隊.Name = "戦闘部隊"
        Me.戦闘部隊.Size = New System.Drawing.Size(53, 12)
        Me.戦闘部隊.TabIndex = 327
        Me.戦闘部隊.Text = "戦闘部隊"
        '
        '陸上部隊
        '
        Me.陸上部隊.AutoSize = True
        Me.陸上部隊.Location = New System.Drawing.Point(514, 139)
        Me.陸上部隊.Name = "陸上部隊"
        Me.陸上部隊.Size = New System.Drawing.Size(53, 12)
        Me.陸上部隊.TabIndex = 326
        Me.陸上部隊.Text = "陸上部隊"
        '
        'アルミTextBox
        '
        Me.アルミTextBox.Location = New System.Drawing.Point(249, 372)
        Me.アルミTextBox.Name = "アルミTextBox"
        Me.アルミTextBox.Size = New System.Drawing.Size(70, 19)
        Me.アルミTextBox.TabIndex = 283
        Me.アルミTextBox.Tag = "資材"
        '
        '鉄TextBox
        '
        Me.鉄TextBox.Location = New System.Drawing.Point(249, 348)
        Me.鉄TextBox.Name = "鉄TextBox"
        Me.鉄TextBox.Size = New System.Drawing.Size(70, 19)
        Me.鉄TextBox.TabIndex = 282
        Me.鉄TextBox.Tag = "資材"
        '
        'ガソリンTextBox
        '
        Me.ガソリンTextBox.Location = New System.Drawing.Point(249, 324)
        Me.ガソリンTextBox.Name = "ガソリンTextBox"
        Me.ガソリンTextBox.Size = New System.Drawing.Size(70, 19)
        Me.ガソリンTextBox.TabIndex = 281
        Me.ガソリンTextBox.Tag = "資材"
        '
        '重油TextBox
        '
        Me.重油TextBox.Location = New System.Drawing.Point(249, 300)
        Me.重油TextBox.Name = "重油TextBox"
        Me.重油TextBox.Size = New System.Drawing.Size(70, 19)
        Me.重油TextBox.TabIndex = 280
        Me.重油TextBox.Tag = "資材"
        '
        '弾薬TextBox
        '
        Me.弾薬TextBox.Location = New System.Drawing.Point(249, 276)
        Me.弾薬TextBox.Name = "弾薬TextBox"
        Me.弾薬TextBox.Size = New System.Drawing.Size(70, 19)
        Me.弾薬TextBox.TabIndex = 279
        Me.弾薬TextBox.Tag = "資材"
        '
        '石炭TextBox
        '
        Me.石炭TextBox.Location = New System.Drawing.Point(249, 252)
        Me.石炭TextBox.Name = "石炭TextBox"
        Me.石炭TextBox.Size = New System.Drawing.Size(70, 19)
        Me.石炭TextBox.TabIndex = 278
        Me.石炭TextBox.Tag = "資材"
        '
        'ボーキサイトTextBox
        '
        Me.ボーキサイトTextBox.Location = New System.Drawing.Point(249, 228)
        Me.ボーキサイトTextBox.Name = "ボーキサイトTextBox"
        Me.ボーキサイトTextBox.Size = New System.Drawing.Size(70, 19)
        Me.ボーキサイトTextBox.TabIndex = 277
        Me.ボーキサイトTextBox.Tag = "資材"
        '
        '鉄鉱石TextBox
        '
        Me.鉄鉱石TextBox.Location = New System.Drawing.Point(249, 204)
        Me.鉄鉱石TextBox.Name = "鉄鉱石TextBox"
        Me.鉄鉱石TextBox.Size = New System.Drawing.Size(70, 19)
        Me.鉄鉱石TextBox.TabIndex = 276
        Me.鉄鉱石TextBox.Tag = "資材"
        '
        '原油TextBox
        '
        Me.原油TextBox.Location = New System.Drawing.Point(249, 180)
        Me.原油TextBox.Name = "原油TextBox"
        Me.原油TextBox.Size = New System.Drawing.Size(70, 19)
        Me.原油TextBox.TabIndex = 275
        Me.原油TextBox.Tag = "資材"
        '
        '食料TextBox
        '
        Me.食料TextBox.Location = New System.Drawing.Point(249, 156)
        Me.食料TextBox.Name = "食料TextBox"
        Me.食料TextBox.Size = New System.Drawing.Size(70, 19)
        Me.食料TextBox.TabIndex = 274
        Me.食料TextBox.Tag = "資材"
        '
        'アルミ
        '
        Me.アルミ.AutoSize = True
        Me.アルミ.Location = New System.Drawing.Point(211, 376)
        Me.アルミ.Name = "アルミ"
        Me.アルミ.Size = New System.Drawing.Size(31, 12)
        Me.アルミ.TabIndex = 325
        Me.アルミ.Text = "アルミ"
        '
        '鉄
        '
        Me.鉄.AutoSize = True
        Me.鉄.Location = New System.Drawing.Point(225, 352)
        Me.鉄.Name = "鉄"
        Me.鉄.Size = New System.Drawing.Size(17, 12)
        Me.鉄.TabIndex = 324
        Me.鉄.Text = "鉄"
        '
        'ガソリン
        '
        Me.ガソリン.AutoSize = True
        Me.ガソリン.Location = New System.Drawing.Point(202, 329)
        Me.ガソリン.Name = "ガソリン"
        Me.ガソリン.Size = New System.Drawing.Size(40, 12)
        Me.ガソリン.TabIndex = 323
        Me.ガソリン.Text = "ガソリン"
        '
        '重油
        '
        Me.重油.AutoSize = True
        Me.重油.Location = New System.Drawing.Point(213, 304)
        Me.重油.Name = "重油"
        Me.重油.Size = New System.Drawing.Size(29, 12)
        Me.重油.TabIndex = 322
        Me.重油.Text = "重油"
        '
        '弾薬
        '
        Me.弾薬.AutoSize = True
        Me.弾薬.Location = New System.Drawing.Point(213, 281)
        Me.弾薬.Name = "弾薬"
        Me.弾薬.Size = New System.Drawing.Size(29, 12)
        Me.弾薬.TabIndex = 321
        Me.弾薬.Text = "弾薬"
        '
        '石炭
        '
        Me.石炭.AutoSize = True
        Me.石炭.Location = New System.Drawing.Point(213, 257)
        Me.石炭.Name = "石炭"
        Me.石炭.Size = New System.Drawing.Size(29, 12)
        Me.石炭.TabIndex = 320
        Me.石炭.Text = "石炭"
        '
        'ボーキサイト
        '
        Me.ボーキサイト.AutoSize = True
        Me.ボーキサイト.Location = New System.Drawing.Point(180, 233)
        Me.ボーキサイト.Name = "ボーキサイト"
        Me.ボーキサイト.Size = New System.Drawing.Size(62, 12)
        Me.ボーキサイト.TabIndex = 319
        Me.ボーキサイト.Text = "ボーキサイト"
        '
        '鉄鉱石
        '
        Me.鉄鉱石.AutoSize = True
        Me.鉄鉱石.Location = New System.Drawing.Point(201, 209)
        Me.鉄鉱石.Name = "鉄鉱石"
        Me.鉄鉱石.Size = New System.Drawing.Size(41, 12)
        Me.鉄鉱石.TabIndex = 318
        Me.鉄鉱石.Text = "鉄鉱石"
        '
        '原油
        '
        Me.原油.AutoSize = True
        Me.原油.Location = New System.Drawing.Point(213, 184)
        Me.原油.Name = "原油"
        Me.原油.Size = New System.Drawing.Size(29, 12)
        Me.原油.TabIndex = 317
        Me.原油.Text = "原油"
        '
        '食料
        '
        Me.食料.AutoSize = True
        Me.食料.Location = New System.Drawing.Point(213, 159)
        Me.食料.Name = "食料"
        Me.食料.Size = New System.Drawing.Size(29, 12)
        Me.食料.TabIndex = 316
        Me.食料.Text = "食料"
        '
        '資材
        '
        Me.資材.AutoSize = True
        Me.資材.Location = New System.Drawing.Point(247, 139)
        Me.資材.Name = "資材"
        Me.資材.Size = New System.Drawing.Size(29, 12)
        Me.資材.TabIndex = 315
        Me.資材.Text = "資材"
        '
        '資源生産TextBox
        '
        Me.資源生産TextBox.Location = New System.Drawing.Point(100, 372)
        Me.資源生産TextBox.Name = "資源生産TextBox"
        Me.資源生産TextBox.Size = New System.Drawing.Size(70, 19)
        Me.資源生産TextBox.TabIndex = 273
        Me.資源生産TextBox.Tag = "生産加工"
        '
        '資源種類TextBox
        '
        Me.資源種類TextBox.Location = New System.Drawing.Point(100, 348)
        Me.資源種類TextBox.Name = "資源種類TextBox"
        Me.資源種類TextBox.Size = New System.Drawing.Size(70, 19)
        Me.資源種類TextBox.TabIndex = 272
        Me.資源種類TextBox.Tag = "生産加工"
        '
        '工場現在能力TextBox
        '
        Me.工場現在能力TextBox.Location = New System.Drawing.Point(100, 324)
        Me.工場現在能力TextBox.Name = "工場現在能力TextBox"
        Me.工場現在能力TextBox.Size = New System.Drawing.Size(70, 19)
        Me.工場現在能力TextBox.TabIndex = 271
        Me.工場現在能力TextBox.Tag = "生産加工"
        '
        '工場最大能力TextBox
        '
        Me.工場最大能力TextBox.Location = New System.Drawing.Point(100, 300)
        Me.工場最大能力TextBox.Name = "工場最大能力TextBox"
        Me.工場最大能力TextBox.Size = New System.Drawing.Size(70, 19)
        Me.工場最大能力TextBox.TabIndex = 270
        Me.工場最大能力TextBox.Tag = "生産加工"
        '
        '工場種類TextBox
        '
        Me.工場種類TextBox.Location = New System.Drawing.Point(100, 276)
        Me.工場種類TextBox.Name = "工場種類TextBox"
        Me.工場種類TextBox.Size = New System.Drawing.Size(70, 19)
        Me.工場種類TextBox.TabIndex = 269
        Me.工場種類TextBox.Tag = "生産加工"
        '
        '資源生産
        '
        Me.資源生産.AutoSize = True
        Me.資源生産.Location = New System.Drawing.Point(40, 376)
        Me.資源生産.Name = "資源生産"
        Me.資源生産.Size = New System.Drawing.Size(53, 12)
        Me.資源生産.TabIndex = 314
        Me.資源生産.Text = "資源生産"
        '
        '資源種類
        '
        Me.資源種類.AutoSize = True
        Me.資源種類.Location = New System.Drawing.Point(40, 353)
        Me.資源種類.Name = "資源種類"
        Me.資源種類.Size = New System.Drawing.Size(53, 12)
        Me.資源種類.TabIndex = 313
        Me.資源種類.Text = "資源種類"
        '
        '対空火力
        '
        Me.対空火力.AutoSize = True
        Me.対空火力.Location = New System.Drawing.Point(16, 329)
        Me.対空火力.Name = "対空火力"
        Me.対空火力.Size = New System.Drawing.Size(77, 12)
        Me.対空火力.TabIndex = 312
        Me.対空火力.Text = "工場現在能力"
        '
        '工場能力
        '
        Me.工場能力.AutoSize = True
        Me.工場能力.Location = New System.Drawing.Point(16, 304)
        Me.工場能力.Name = "工場能力"
        Me.工場能力.Size = New System.Drawing.Size(77, 12)
        Me.工場能力.TabIndex = 311
        Me.工場能力.Text = "工場最大能力"
        '
        '工場種類
        '
        Me.工場種類.AutoSize = True
        Me.工場種類.Location = New System.Drawing.Point(40, 279)
        Me.工場種類.Name = "工場種類"
        Me.工場種類.Size = New System.Drawing.Size(53, 12)
        Me.工場種類.TabIndex = 310
        Me.工場種類.Text = "工場種類"
        '
        '生産加工
        '
        Me.生産加工.AutoSize = True
        Me.生産加工.Location = New System.Drawing.Point(67, 258)
        Me.生産加工.Name = "生産加工"
        Me.生産加工.Size = New System.Drawing.Size(61, 12)
        Me.生産加工.TabIndex = 309
        Me.生産加工.Text = "生産、加工"
        '
        '防御施設TextBox
        '
        Me.防御施設TextBox.Location = New System.Drawing.Point(100, 228)
        Me.防御施設TextBox.Name = "防御施設TextBox"
        Me.防御施設TextBox.Size = New System.Drawing.Size(70, 19)
        Me.防御施設TextBox.TabIndex = 268
        Me.防御施設TextBox.Tag = "根拠地"
        '
        '泊地TextBox
        '
        Me.泊地TextBox.Location = New System.Drawing.Point(100, 204)
        Me.泊地TextBox.Name = "泊地TextBox"
        Me.泊地TextBox.Size = New System.Drawing.Size(70, 19)
        Me.泊地TextBox.TabIndex = 267
        Me.泊地TextBox.Tag = "根拠地"
        '
        '平地TextBox
        '
        Me.平地TextBox.Location = New System.Drawing.Point(100, 180)
        Me.平地TextBox.Name = "平地TextBox"
        Me.平地TextBox.Size = New System.Drawing.Size(70, 19)
        Me.平地TextBox.TabIndex = 266
        Me.平地TextBox.Tag = "根拠地"
        '
        '飛行場TextBox
        '
        Me.飛行場TextBox.Location = New System.Drawing.Point(100, 156)
        Me.飛行場TextBox.Name = "飛行場TextBox"
        Me.飛行場TextBox.Size = New System.Drawing.Size(70, 19)
        Me.飛行場TextBox.TabIndex = 265
        Me.飛行場TextBox.Tag = "根拠地"
        '
        '防御施設
        '
        Me.防御施設.AutoSize = True
        Me.防御施設.Location = New System.Drawing.Point(40, 232)
        Me.防御施設.Name = "防御施設"
        Me.防御施設.Size = New System.Drawing.Size(53, 12)
        Me.防御施設.TabIndex = 308
        Me.防御施設.Text = "防御施設"
        '
        '泊地
        '
        Me.泊地.AutoSize = True
        Me.泊地.Location = New System.Drawing.Point(64, 208)
        Me.泊地.Name = "泊地"
        Me.泊地.Size = New System.Drawing.Size(29, 12)
        Me.泊地.TabIndex = 307
        Me.泊地.Text = "泊地"
        '
        '平地
        '
        Me.平地.AutoSize = True
        Me.平地.Location = New System.Drawing.Point(64, 184)
        Me.平地.Name = "平地"
        Me.平地.Size = New System.Drawing.Size(29, 12)
        Me.平地.TabIndex = 306
        Me.平地.Text = "平地"
        '
        '飛行場
        '
        Me.飛行場.AutoSize = True
        Me.飛行場.Location = New System.Drawing.Point(52, 160)
        Me.飛行場.Name = "飛行場"
        Me.飛行場.Size = New System.Drawing.Size(41, 12)
        Me.飛行場.TabIndex = 305
    End Sub
End Class
