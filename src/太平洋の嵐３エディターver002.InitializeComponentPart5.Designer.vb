Partial Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.ライン11Label.Location = New System.Drawing.Point(330, 133)
        Me.ライン11Label.Name = "ライン11Label"
        Me.ライン11Label.Size = New System.Drawing.Size(47, 12)
        Me.ライン11Label.TabIndex = 142
        Me.ライン11Label.Text = "ライン１２"
        '
        'ライン10Label
        '
        Me.ライン10Label.AutoSize = True
        Me.ライン10Label.Location = New System.Drawing.Point(330, 111)
        Me.ライン10Label.Name = "ライン10Label"
        Me.ライン10Label.Size = New System.Drawing.Size(47, 12)
        Me.ライン10Label.TabIndex = 141
        Me.ライン10Label.Text = "ライン１１"
        '
        'ライン9Label
        '
        Me.ライン9Label.AutoSize = True
        Me.ライン9Label.Location = New System.Drawing.Point(330, 89)
        Me.ライン9Label.Name = "ライン9Label"
        Me.ライン9Label.Size = New System.Drawing.Size(47, 12)
        Me.ライン9Label.TabIndex = 140
        Me.ライン9Label.Text = "ライン１０"
        '
        'ライン8Label
        '
        Me.ライン8Label.AutoSize = True
        Me.ライン8Label.Location = New System.Drawing.Point(330, 67)
        Me.ライン8Label.Name = "ライン8Label"
        Me.ライン8Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン8Label.TabIndex = 139
        Me.ライン8Label.Text = "ライン９"
        '
        'ライン7Label
        '
        Me.ライン7Label.AutoSize = True
        Me.ライン7Label.Location = New System.Drawing.Point(15, 221)
        Me.ライン7Label.Name = "ライン7Label"
        Me.ライン7Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン7Label.TabIndex = 138
        Me.ライン7Label.Text = "ライン８"
        '
        'ライン6Label
        '
        Me.ライン6Label.AutoSize = True
        Me.ライン6Label.Location = New System.Drawing.Point(15, 199)
        Me.ライン6Label.Name = "ライン6Label"
        Me.ライン6Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン6Label.TabIndex = 137
        Me.ライン6Label.Text = "ライン７"
        '
        'ライン5Label
        '
        Me.ライン5Label.AutoSize = True
        Me.ライン5Label.Location = New System.Drawing.Point(15, 177)
        Me.ライン5Label.Name = "ライン5Label"
        Me.ライン5Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン5Label.TabIndex = 136
        Me.ライン5Label.Text = "ライン６"
        '
        'ライン4Label
        '
        Me.ライン4Label.AutoSize = True
        Me.ライン4Label.Location = New System.Drawing.Point(15, 155)
        Me.ライン4Label.Name = "ライン4Label"
        Me.ライン4Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン4Label.TabIndex = 135
        Me.ライン4Label.Text = "ライン５"
        '
        'ライン3Label
        '
        Me.ライン3Label.AutoSize = True
        Me.ライン3Label.Location = New System.Drawing.Point(15, 133)
        Me.ライン3Label.Name = "ライン3Label"
        Me.ライン3Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン3Label.TabIndex = 134
        Me.ライン3Label.Text = "ライン４"
        '
        'ライン2Label
        '
        Me.ライン2Label.AutoSize = True
        Me.ライン2Label.Location = New System.Drawing.Point(15, 111)
        Me.ライン2Label.Name = "ライン2Label"
        Me.ライン2Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン2Label.TabIndex = 133
        Me.ライン2Label.Text = "ライン３"
        '
        'ライン1Label
        '
        Me.ライン1Label.AutoSize = True
        Me.ライン1Label.Location = New System.Drawing.Point(15, 89)
        Me.ライン1Label.Name = "ライン1Label"
        Me.ライン1Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン1Label.TabIndex = 132
        Me.ライン1Label.Text = "ライン２"
        '
        'ライン0Label
        '
        Me.ライン0Label.AutoSize = True
        Me.ライン0Label.Location = New System.Drawing.Point(15, 67)
        Me.ライン0Label.Name = "ライン0Label"
        Me.ライン0Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン0Label.TabIndex = 131
        Me.ライン0Label.Text = "ライン１"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(89, 47)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(53, 12)
        Me.Label40.TabIndex = 130
        Me.Label40.Text = "航空機名"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(173, 47)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(53, 12)
        Me.Label41.TabIndex = 129
        Me.Label41.Text = "稼動機数"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(232, 47)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 12)
        Me.Label42.TabIndex = 128
        Me.Label42.Text = "要整備機数"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(404, 47)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(53, 12)
        Me.Label43.TabIndex = 127
        Me.Label43.Text = "航空機名"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(488, 47)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(53, 12)
        Me.Label44.TabIndex = 126
        Me.Label44.Text = "稼動機数"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(547, 47)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(65, 12)
        Me.Label45.TabIndex = 125
        Me.Label45.Text = "要整備機数"
        '
        '航空機整備キャンセルButton
        '
        Me.航空機整備キャンセルButton.Location = New System.Drawing.Point(108, 375)
        Me.航空機整備キャンセルButton.Name = "航空機整備キャンセルButton"
        Me.航空機整備キャンセルButton.Size = New System.Drawing.Size(75, 30)
        Me.航空機整備キャンセルButton.TabIndex = 124
        Me.航空機整備キャンセルButton.Text = "キャンセル"
        Me.航空機整備キャンセルButton.UseVisualStyleBackColor = True
        '
        '航空機整備決定Button
        '
        Me.航空機整備決定Button.Location = New System.Drawing.Point(23, 375)
        Me.航空機整備決定Button.Name = "航空機整備決定Button"
        Me.航空機整備決定Button.Size = New System.Drawing.Size(75, 30)
        Me.航空機整備決定Button.TabIndex = 123
        Me.航空機整備決定Button.Text = "決定"
        Me.航空機整備決定Button.UseVisualStyleBackColor = True
        '
        '航空機整備要整備機数8TextBox
        '
        Me.航空機整備要整備機数8TextBox.Location = New System.Drawing.Point(550, 63)
        Me.航空機整備要整備機数8TextBox.Name = "航空機整備要整備機数8TextBox"
        Me.航空機整備要整備機数8TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数8TextBox.TabIndex = 122
        '
        '航空機整備稼動機数8TextBox
        '
        Me.航空機整備稼動機数8TextBox.Location = New System.Drawing.Point(485, 63)
        Me.航空機整備稼動機数8TextBox.Name = "航空機整備稼動機数8TextBox"
        Me.航空機整備稼動機数8TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数8TextBox.TabIndex = 121
        '
        '航空機整備要整備機数7TextBox
        '
        Me.航空機整備要整備機数7TextBox.Location = New System.Drawing.Point(235, 217)
        Me.航空機整備要整備機数7TextBox.Name = "航空機整備要整備機数7TextBox"
        Me.航空機整備要整備機数7TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数7TextBox.TabIndex = 120
        '
        '航空機整備稼動機数7TextBox
        '
        Me.航空機整備稼動機数7TextBox.Location = New System.Drawing.Point(170, 217)
        Me.航空機整備稼動機数7TextBox.Name = "航空機整備稼動機数7TextBox"
        Me.航空機整備稼動機数7TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数7TextBox.TabIndex = 119
        '
        '航空機整備稼動機数15TextBox
        '
        Me.航空機整備稼動機数15TextBox.Location = New System.Drawing.Point(485, 217)
        Me.航空機整備稼動機数15TextBox.Name = "航空機整備稼動機数15TextBox"
        Me.航空機整備稼動機数15TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数15TextBox.TabIndex = 118
        '
        '航空機整備要整備機数15TextBox
        '
        Me.航空機整備要整備機数15TextBox.Location = New System.Drawing.Point(550, 217)
        Me.航空機整備要整備機数15TextBox.Name = "航空機整備要整備機数15TextBox"
        Me.航空機整備要整備機数15TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数15TextBox.TabIndex = 117
        '
        '航空機整備要整備機数1TextBox
        '
        Me.航空機整備要整備機数1TextBox.Location = New System.Drawing.Point(235, 85)
        Me.航空機整備要整備機数1TextBox.Name = "航空機整備要整備機数1TextBox"
        Me.航空機整備要整備機数1TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数1TextBox.TabIndex = 116
        '
        '航空機整備要整備機数0TextBox
        '
        Me.航空機整備要整備機数0TextBox.Location = New System.Drawing.Point(235, 63)
        Me.航空機整備要整備機数0TextBox.Name = "航空機整備要整備機数0TextBox"
        Me.航空機整備要整備機数0TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数0TextBox.TabIndex = 115
        '
        '航空機整備稼動機数0TextBox
        '
        Me.航空機整備稼動機数0TextBox.Location = New System.Drawing.Point(170, 63)
        Me.航空機整備稼動機数0TextBox.Name = "航空機整備稼動機数0TextBox"
        Me.航空機整備稼動機数0TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数0TextBox.TabIndex = 114
        '
        '航空機整備航空機名15TextBox
        '
        Me.航空機整備航空機名15TextBox.Location = New System.Drawing.Point(380, 217)
        Me.航空機整備航空機名15TextBox.Name = "航空機整備航空機名15TextBox"
        Me.航空機整備航空機名15TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名15TextBox.TabIndex = 113
        '
        '航空機整備航空機名14TextBox
        '
        Me.航空機整備航空機名14TextBox.Location = New System.Drawing.Point(380, 195)
        Me.航空機整備航空機名14TextBox.Name = "航空機整備航空機名14TextBox"
        Me.航空機整備航空機名14TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名14TextBox.TabIndex = 112
        '
        '航空機整備航空機名13TextBox
        '
        Me.航空機整備航空機名13TextBox.Location = New System.Drawing.Point(380, 173)
        Me.航空機整備航空機名13TextBox.Name = "航空機整備航空機名13TextBox"
        Me.航空機整備航空機名13TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名13TextBox.TabIndex = 111
        '
        '航空機整備航空機名12TextBox
        '
        Me.航空機整備航空機名12TextBox.Location = New System.Drawing.Point(380, 151)
        Me.航空機整備航空機名12TextBox.Name = "航空機整備航空機名12TextBox"
        Me.航空機整備航空機名12TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名12TextBox.TabIndex = 110
        '
        '航空機整備航空機名11TextBox
        '
        Me.航空機整備航空機名11TextBox.Location = New System.Drawing.Point(380, 129)
        Me.航空機整備航空機名11TextBox.Name = "航空機整備航空機名11TextBox"
        Me.航空機整備航空機名11TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名11TextBox.TabIndex = 109
        '
        '航空機整備航空機名10TextBox
        '
        Me.航空機整備航空機名10TextBox.Location = New System.Drawing.Point(380, 107)
        Me.航空機整備航空機名10TextBox.Name = "航空機整備航空機名10TextBox"
        Me.航空機整備航空機名10TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名10TextBox.TabIndex = 108
        '
        '航空機整備航空機名9TextBox
        '
        Me.航空機整備航空機名9TextBox.Location = New System.Drawing.Point(380, 85)
        Me.航空機整備航空機名9TextBox.Name = "航空機整備航空機名9TextBox"
        Me.航空機整備航空機名9TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名9TextBox.TabIndex = 107
        '
        '航空機整備航空機名8TextBox
        '
        Me.航空機整備航空機名8TextBox.Location = New System.Drawing.Point(380, 63)
        Me.航空機整備航空機名8TextBox.Name = "航空機整備航空機名8TextBox"
        Me.航空機整備航空機名8TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名8TextBox.TabIndex = 106
        '
        '航空機整備航空機名7TextBox
        '
        Me.航空機整備航空機名7TextBox.Location = New System.Drawing.Point(65, 217)
        Me.航空機整備航空機名7TextBox.Name = "航空機整備航空機名7TextBox"
        Me.航空機整備航空機名7TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名7TextBox.TabIndex = 105
        '
        '航空機整備航空機名6TextBox
        '
        Me.航空機整備航空機名6TextBox.Location = New System.Drawing.Point(65, 195)
        Me.航空機整備航空機名6TextBox.Name = "航空機整備航空機名6TextBox"
        Me.航空機整備航空機名6TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名6TextBox.TabIndex = 104
        '
        '航空機整備航空機名5TextBox
        '
        Me.航空機整備航空機名5TextBox.Location = New System.Drawing.Point(65, 173)
        Me.航空機整備航空機名5TextBox.Name = "航空機整備航空機名5TextBox"
        Me.航空機整備航空機名5TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名5TextBox.TabIndex = 103
        '
        '航空機整備航空機名4TextBox
        '
        Me.航空機整備航空機名4TextBox.Location = New System.Drawing.Point(65, 151)
        Me.航空機整備航空機名4TextBox.Name = "航空機整備航空機名4TextBox"
        Me.航空機整備航空機名4TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名4TextBox.TabIndex = 102
        '
        '航空機整備航空機名3TextBox
        '
        Me.航空機整備航空機名3TextBox.Location = New System.Drawing.Point(65, 129)
        Me.航空機整備航空機名3TextBox.Name = "航空機整備航空機名3TextBox"
        Me.航空機整備航空機名3TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名3TextBox.TabIndex = 101
        '
        '航空機整備航空機名2TextBox
        '
        Me.航空機整備航空機名2TextBox.Location = New System.Drawing.Point(65, 107)
        Me.航空機整備航空機名2TextBox.Name = "航空機整備航空機名2TextBox"
        Me.航空機整備航空機名2TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名2TextBox.TabIndex = 100
        '
        '航空機整備航空機名1TextBox
        '
        Me.航空機整備航空機名1TextBox.Location = New System.Drawing.Point(65, 85)
        Me.航空機整備航空機名1TextBox.Name = "航空機整備航空機名1TextBox"
        Me.航空機整備航空機名1TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名1TextBox.TabIndex = 99
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(24, 17)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(53, 12)
        Me.Label46.TabIndex = 98
        Me.Label46.Text = "根拠地名"
        '
        '航空機整備根拠地名ComboBox
        '
        Me.航空機整備根拠地名ComboBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備根拠地名ComboBox.FormattingEnabled = True
        Me.航空機整備根拠地名ComboBox.Location = New System.Drawing.Point(83, 12)
        Me.航空機整備根拠地名ComboBox.Name = "航空機整備根拠地名ComboBox"
        Me.航空機整備根拠地名ComboBox.Size = New System.Drawing.Size(180, 24)
        Me.航空機整備根拠地名ComboBox.TabIndex = 97
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem1, Me.ツールTToolStripMenuItem1, Me.ヘルプHToolStripMenuItem1, Me.ToolStripTextBox3, Me.ToolStripTextBox4})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(642, 25)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem1
        '
        Me.ファイルFToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.開くOToolStripMenuItem1, Me.toolStripSeparator2, Me.上書き保存SToolStripMenuItem1, Me.名前を付けて保存AToolStripMenuItem1, Me.toolStripSeparator3, Me.終了XToolStripMenuItem1})
        Me.ファイルFToolStripMenuItem1.Name = "ファイルFToolStripMenuItem1"
        Me.ファイルFToolStripMenuItem1.Size = New System.Drawing.Size(66, 21)
        Me.ファイルFToolStripMenuItem1.Text = "ファイル(&F)"
        '
        '開くOToolStripMenuItem1
        '
        Me.開くOToolStripMenuItem1.Name = "開くOToolStripMenuItem1"
        Me.開くOToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.開くOToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.開くOToolStripMenuItem1.Text = "開く(&O)"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(192, 6)
        '
        '上書き保存SToolStripMenuItem1
        '
        Me.上書き保存SToolStripMenuItem1.Name = "上書き保存SToolStripMenuItem1"
        Me.上書き保存SToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.上書き保存SToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.上書き保存SToolStripMenuItem1.Text = "上書き保存(&S)"
        '
        '名前を付けて保存AToolStripMenuItem1
        '
        Me.名前を付けて保存AToolStripMenuItem1.Name = "名前を付けて保存AToolStripMenuItem1"
        Me.名前を付けて保存AToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.名前を付けて保存AToolStripMenuItem1.Text = "名前を付けて保存(&A)"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(192, 6)
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(192, 6)
        '
        '終了XToolStripMenuItem1
        '
        Me.終了XToolStripMenuItem1.Name = "終了XToolStripMenuItem1"
        Me.終了XToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.終了XToolStripMenuItem1.Text = "終了(&X)"
        '
        'ツールTToolStripMenuItem1
        '
        Me.ツールTToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.カスタマイズCToolStripMenuItem1, Me.オプションOToolStripMenuItem1})
        Me.ツールTToolStripMenuItem1.Name = "ツールTToolStripMenuItem1"
        Me.ツールTToolStripMenuItem1.Size = New System.Drawing.Size(60, 21)
        Me.ツールTToolStripMenuItem1.Text = "ツール(&T)"
        '
        'カスタマイズCToolStripMenuItem1
        '
        Me.カスタマイズCToolStripMenuItem1.Name = "カスタマイズCToolStripMenuItem1"
        Me.カスタマイズCToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.カスタマイズCToolStripMenuItem1.Text = "カスタマイズ(&C)"
        '
        'オプションOToolStripMenuItem1
        '
        Me.オプションOToolStripMenuItem1.Name = "オプションOToolStripMenuItem1"
        Me.オプションOToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.オプションOToolStripMenuItem1.Text = "オプション(&O)"
        '
        'ヘルプHToolStripMenuItem1
        '
        Me.ヘルプHToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.内容CToolStripMenuItem1, Me.インデックスIToolStripMenuItem1, Me.検索SToolStripMenuItem1, Me.toolStripSeparator8, Me.バージョン情報AToolStripMenuItem1})
        Me.ヘルプHToolStripMenuItem1.Name = "ヘルプHToolStripMenuItem1"
        Me.ヘルプHToolStripMenuItem1.Size = New System.Drawing.Size(62, 21)
        Me.ヘルプHToolStripMenuItem1.Text = "ヘルプ(&H)"
        '
        '内容CToolStripMenuItem1
        '
        Me.内容CToolStripMenuItem1.Name = "内容CToolStripMenuItem1"
        Me.内容CToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.内容CToolStripMenuItem1.Text = "内容(&C)"
        '
        'インデックスIToolStripMenuItem1
        '
        Me.インデックスIToolStripMenuItem1.Name = "インデックスIToolStripMenuItem1"
        Me.インデックスIToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.インデックスIToolStripMenuItem1.Text = "インデックス(&I)"
        '
        '検索SToolStripMenuItem1
        '
        Me.検索SToolStripMenuItem1.Name = "検索SToolStripMenuItem1"
        Me.検索SToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.検索SToolStripMenuItem1.Text = "検索(&S)"
        '
        'toolStripSeparator8
        '
        Me.toolStripSeparator8.Name = "toolStripSeparator8"
        Me.toolStripSeparator8.Size = New System.Drawing.Size(176, 6)
        '
        'バージョン情報AToolStripMenuItem1
        '
        Me.バージョン情報AToolStripMenuItem1.Name = "バージョン情報AToolStripMenuItem1"
        Me.バージョン情報AToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.バージョン情報AToolStripMenuItem1.Text = "バージョン情報(&A)..."
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.ReadOnly = True
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(150, 21)
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.ReadOnly = True
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(180, 21)
        '
        '太平洋の嵐３エディターver002
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(642, 506)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "太平洋の嵐３エディターver002"
        Me.Text = "太平洋の嵐３エディターver002"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.根拠地索敵ラインPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.航空機整備ラインGroupBox.ResumeLayout(False)
        Me.航空機整備ラインGroupBox.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
