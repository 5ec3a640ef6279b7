Partial Class 太平洋の嵐３エディターver002
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        '哨戒命中TextBox
        '
        Me.哨戒命中TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.哨戒命中TextBox.Location = New System.Drawing.Point(375, 265)
        Me.哨戒命中TextBox.Name = "哨戒命中TextBox"
        Me.哨戒命中TextBox.Size = New System.Drawing.Size(56, 23)
        Me.哨戒命中TextBox.TabIndex = 218
        '
        '哨戒弾数TextBox
        '
        Me.哨戒弾数TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.哨戒弾数TextBox.Location = New System.Drawing.Point(375, 235)
        Me.哨戒弾数TextBox.Name = "哨戒弾数TextBox"
        Me.哨戒弾数TextBox.Size = New System.Drawing.Size(56, 23)
        Me.哨戒弾数TextBox.TabIndex = 217
        '
        '哨戒爆弾TextBox
        '
        Me.哨戒爆弾TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.哨戒爆弾TextBox.Location = New System.Drawing.Point(375, 205)
        Me.哨戒爆弾TextBox.Name = "哨戒爆弾TextBox"
        Me.哨戒爆弾TextBox.Size = New System.Drawing.Size(56, 23)
        Me.哨戒爆弾TextBox.TabIndex = 216
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(383, 185)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(33, 13)
        Me.Label31.TabIndex = 215
        Me.Label31.Text = "哨戒"
        '
        '装備２高々度性能TextBox
        '
        Me.装備２高々度性能TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備２高々度性能TextBox.Location = New System.Drawing.Point(310, 355)
        Me.装備２高々度性能TextBox.Name = "装備２高々度性能TextBox"
        Me.装備２高々度性能TextBox.Size = New System.Drawing.Size(56, 23)
        Me.装備２高々度性能TextBox.TabIndex = 214
        '
        '装備２ガソリンTextBox
        '
        Me.装備２ガソリンTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備２ガソリンTextBox.Location = New System.Drawing.Point(310, 325)
        Me.装備２ガソリンTextBox.Name = "装備２ガソリンTextBox"
        Me.装備２ガソリンTextBox.Size = New System.Drawing.Size(56, 23)
        Me.装備２ガソリンTextBox.TabIndex = 213
        '
        '装備２航続距離TextBox
        '
        Me.装備２航続距離TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備２航続距離TextBox.Location = New System.Drawing.Point(310, 295)
        Me.装備２航続距離TextBox.Name = "装備２航続距離TextBox"
        Me.装備２航続距離TextBox.Size = New System.Drawing.Size(56, 23)
        Me.装備２航続距離TextBox.TabIndex = 212
        '
        '装備２命中TextBox
        '
        Me.装備２命中TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備２命中TextBox.Location = New System.Drawing.Point(310, 265)
        Me.装備２命中TextBox.Name = "装備２命中TextBox"
        Me.装備２命中TextBox.Size = New System.Drawing.Size(56, 23)
        Me.装備２命中TextBox.TabIndex = 211
        '
        '装備２弾数TextBox
        '
        Me.装備２弾数TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備２弾数TextBox.Location = New System.Drawing.Point(310, 235)
        Me.装備２弾数TextBox.Name = "装備２弾数TextBox"
        Me.装備２弾数TextBox.Size = New System.Drawing.Size(56, 23)
        Me.装備２弾数TextBox.TabIndex = 210
        '
        '装備２爆弾TextBox
        '
        Me.装備２爆弾TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備２爆弾TextBox.Location = New System.Drawing.Point(310, 205)
        Me.装備２爆弾TextBox.Name = "装備２爆弾TextBox"
        Me.装備２爆弾TextBox.Size = New System.Drawing.Size(56, 23)
        Me.装備２爆弾TextBox.TabIndex = 209
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(315, 185)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(42, 13)
        Me.Label35.TabIndex = 208
        Me.Label35.Text = "装備２"
        '
        '装備１高々度性能TextBox
        '
        Me.装備１高々度性能TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備１高々度性能TextBox.Location = New System.Drawing.Point(245, 355)
        Me.装備１高々度性能TextBox.Name = "装備１高々度性能TextBox"
        Me.装備１高々度性能TextBox.Size = New System.Drawing.Size(56, 23)
        Me.装備１高々度性能TextBox.TabIndex = 207
        '
        '装備１ガソリンTextBox
        '
        Me.装備１ガソリンTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備１ガソリンTextBox.Location = New System.Drawing.Point(245, 325)
        Me.装備１ガソリンTextBox.Name = "装備１ガソリンTextBox"
        Me.装備１ガソリンTextBox.Size = New System.Drawing.Size(56, 23)
        Me.装備１ガソリンTextBox.TabIndex = 206
        '
        '装備１航続距離TextBox
        '
        Me.装備１航続距離TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備１航続距離TextBox.Location = New System.Drawing.Point(245, 295)
        Me.装備１航続距離TextBox.Name = "装備１航続距離TextBox"
        Me.装備１航続距離TextBox.Size = New System.Drawing.Size(56, 23)
        Me.装備１航続距離TextBox.TabIndex = 205
        '
        '装備１命中TextBox
        '
        Me.装備１命中TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備１命中TextBox.Location = New System.Drawing.Point(245, 265)
        Me.装備１命中TextBox.Name = "装備１命中TextBox"
        Me.装備１命中TextBox.Size = New System.Drawing.Size(56, 23)
        Me.装備１命中TextBox.TabIndex = 204
        '
        '装備１弾数TextBox
        '
        Me.装備１弾数TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備１弾数TextBox.Location = New System.Drawing.Point(245, 235)
        Me.装備１弾数TextBox.Name = "装備１弾数TextBox"
        Me.装備１弾数TextBox.Size = New System.Drawing.Size(56, 23)
        Me.装備１弾数TextBox.TabIndex = 203
        '
        '装備１爆弾TextBox
        '
        Me.装備１爆弾TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備１爆弾TextBox.Location = New System.Drawing.Point(245, 205)
        Me.装備１爆弾TextBox.Name = "装備１爆弾TextBox"
        Me.装備１爆弾TextBox.Size = New System.Drawing.Size(56, 23)
        Me.装備１爆弾TextBox.TabIndex = 202
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(250, 185)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(42, 13)
        Me.Label32.TabIndex = 201
        Me.Label32.Text = "装備１"
        '
        '偵察高々度性能TextBox
        '
        Me.偵察高々度性能TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.偵察高々度性能TextBox.Location = New System.Drawing.Point(180, 355)
        Me.偵察高々度性能TextBox.Name = "偵察高々度性能TextBox"
        Me.偵察高々度性能TextBox.Size = New System.Drawing.Size(56, 23)
        Me.偵察高々度性能TextBox.TabIndex = 200
        '
        '偵察ガソリンTextBox
        '
        Me.偵察ガソリンTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.偵察ガソリンTextBox.Location = New System.Drawing.Point(180, 325)
        Me.偵察ガソリンTextBox.Name = "偵察ガソリンTextBox"
        Me.偵察ガソリンTextBox.Size = New System.Drawing.Size(56, 23)
        Me.偵察ガソリンTextBox.TabIndex = 199
        '
        '偵察航続距離TextBox
        '
        Me.偵察航続距離TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.偵察航続距離TextBox.Location = New System.Drawing.Point(180, 295)
        Me.偵察航続距離TextBox.Name = "偵察航続距離TextBox"
        Me.偵察航続距離TextBox.Size = New System.Drawing.Size(56, 23)
        Me.偵察航続距離TextBox.TabIndex = 198
        '
        '偵察命中TextBox
        '
        Me.偵察命中TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.偵察命中TextBox.Location = New System.Drawing.Point(180, 265)
        Me.偵察命中TextBox.Name = "偵察命中TextBox"
        Me.偵察命中TextBox.Size = New System.Drawing.Size(56, 23)
        Me.偵察命中TextBox.TabIndex = 197
        '
        '偵察弾数TextBox
        '
        Me.偵察弾数TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.偵察弾数TextBox.Location = New System.Drawing.Point(180, 235)
        Me.偵察弾数TextBox.Name = "偵察弾数TextBox"
        Me.偵察弾数TextBox.Size = New System.Drawing.Size(56, 23)
        Me.偵察弾数TextBox.TabIndex = 196
        '
        '偵察爆弾TextBox
        '
        Me.偵察爆弾TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.偵察爆弾TextBox.Location = New System.Drawing.Point(180, 205)
        Me.偵察爆弾TextBox.Name = "偵察爆弾TextBox"
        Me.偵察爆弾TextBox.Size = New System.Drawing.Size(56, 23)
        Me.偵察爆弾TextBox.TabIndex = 195
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(190, 185)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 13)
        Me.Label12.TabIndex = 194
        Me.Label12.Text = "偵察"
        '
        '移動高々度性能TextBox
        '
        Me.移動高々度性能TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.移動高々度性能TextBox.Location = New System.Drawing.Point(115, 355)
        Me.移動高々度性能TextBox.Name = "移動高々度性能TextBox"
        Me.移動高々度性能TextBox.Size = New System.Drawing.Size(56, 23)
        Me.移動高々度性能TextBox.TabIndex = 193
        '
        '移動ガソリンTextBox
        '
        Me.移動ガソリンTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.移動ガソリンTextBox.Location = New System.Drawing.Point(115, 325)
        Me.移動ガソリンTextBox.Name = "移動ガソリンTextBox"
        Me.移動ガソリンTextBox.Size = New System.Drawing.Size(56, 23)
        Me.移動ガソリンTextBox.TabIndex = 192
        '
        '移動航続距離TextBox
        '
        Me.移動航続距離TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.移動航続距離TextBox.Location = New System.Drawing.Point(115, 295)
        Me.移動航続距離TextBox.Name = "移動航続距離TextBox"
        Me.移動航続距離TextBox.Size = New System.Drawing.Size(56, 23)
        Me.移動航続距離TextBox.TabIndex = 191
        '
        '移動命中TextBox
        '
        Me.移動命中TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.移動命中TextBox.Location = New System.Drawing.Point(115, 265)
        Me.移動命中TextBox.Name = "移動命中TextBox"
        Me.移動命中TextBox.Size = New System.Drawing.Size(56, 23)
        Me.移動命中TextBox.TabIndex = 190
        '
        '移動弾数TextBox
        '
        Me.移動弾数TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.移動弾数TextBox.Location = New System.Drawing.Point(115, 235)
        Me.移動弾数TextBox.Name = "移動弾数TextBox"
        Me.移動弾数TextBox.Size = New System.Drawing.Size(56, 23)
        Me.移動弾数TextBox.TabIndex = 189
        '
        '移動爆弾TextBox
        '
        Me.移動爆弾TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.移動爆弾TextBox.Location = New System.Drawing.Point(115, 205)
        Me.移動爆弾TextBox.Name = "移動爆弾TextBox"
        Me.移動爆弾TextBox.Size = New System.Drawing.Size(56, 23)
        Me.移動爆弾TextBox.TabIndex = 188
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(125, 185)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(33, 13)
        Me.Label33.TabIndex = 187
        Me.Label33.Text = "移動"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(40, 360)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 13)
        Me.Label14.TabIndex = 186
        Me.Label14.Text = "高々度性能"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(60, 330)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 185
        Me.Label13.Text = "ガソリン"
        '
        '航続距離Label
        '
        Me.航続距離Label.AutoSize = True
        Me.航続距離Label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航続距離Label.Location = New System.Drawing.Point(50, 300)
        Me.航続距離Label.Name = "航続距離Label"
        Me.航続距離Label.Size = New System.Drawing.Size(59, 13)
        Me.航続距離Label.TabIndex = 184
        Me.航続距離Label.Text = "航続距離"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(65, 270)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 13)
        Me.Label11.TabIndex = 183
        Me.Label11.Text = "命中"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(65, 240)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 182
        Me.Label10.Text = "弾数"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(65, 210)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 13)
        Me.Label9.TabIndex = 181
        Me.Label9.Text = "爆弾"
        '
        '航空機性能変更インデックスTextBox
        '
        Me.航空機性能変更インデックスTextBox.Location = New System.Drawing.Point(554, 113)
        Me.航空機性能変更インデックスTextBox.Name = "航空機性能変更インデックスTextBox"
        Me.航空機性能変更インデックスTextBox.Size = New System.Drawing.Size(56, 19)
        Me.航空機性能変更インデックスTextBox.TabIndex = 180
        '
        '航空機性能変更アドレスTextBox
        '
        Me.航空機性能変更アドレスTextBox.Location = New System.Drawing.Point(554, 86)
        Me.航空機性能変更アドレスTextBox.Name = "航空機性能変更アドレスTextBox"
        Me.航空機性能変更アドレスTextBox.Size = New System.Drawing.Size(56, 19)
        Me.航空機性能変更アドレスTextBox.TabIndex = 179
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(491, 118)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(57, 12)
        Me.Label20.TabIndex = 178
        Me.Label20.Text = "インデックス"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(507, 91)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 12)
        Me.Label19.TabIndex = 177
        Me.Label19.Text = "アドレス"
        '
        '航空機性能変更必要完成度TextBox
        '
        Me.航空機性能変更必要完成度TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更必要完成度TextBox.Location = New System.Drawing.Point(554, 146)
        Me.航空機性能変更必要完成度TextBox.Name = "航空機性能変更必要完成度TextBox"
        Me.航空機性能変更必要完成度TextBox.Size = New System.Drawing.Size(56, 22)
        Me.航空機性能変更必要完成度TextBox.TabIndex = 175
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(483, 152)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 12)
        Me.Label21.TabIndex = 173
        Me.Label21.Text = "必要完成度"
        '
        '航空機性能変更整備TextBox
        '
        Me.航空機性能変更整備TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更整備TextBox.Location = New System.Drawing.Point(210, 110)
        Me.航空機性能変更整備TextBox.Name = "航空機性能変更整備TextBox"
        Me.航空機性能変更整備TextBox.Size = New System.Drawing.Size(69, 22)
        Me.航空機性能変更整備TextBox.TabIndex = 172
        '
        '航空機性能変更生産TextBox
        '
        Me.航空機性能変更生産TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更生産TextBox.Location = New System.Drawing.Point(210, 80)
        Me.航空機性能変更生産TextBox.Name = "航空機性能変更生産TextBox"
        Me.航空機性能変更生産TextBox.Size = New System.Drawing.Size(69, 22)
        Me.航空機性能変更生産TextBox.TabIndex = 171
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(175, 115)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 170
        Me.Label8.Text = "整備"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(175, 85)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(33, 13)
        Me.Label24.TabIndex = 169
        Me.Label24.Text = "生産"
        '
        '航空機性能変更アルミTextBox
        '
        Me.航空機性能変更アルミTextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更アルミTextBox.Location = New System.Drawing.Point(80, 140)
        Me.航空機性能変更アルミTextBox.Name = "航空機性能変更アルミTextBox"
        Me.航空機性能変更アルミTextBox.Size = New System.Drawing.Size(57, 22)
        Me.航空機性能変更アルミTextBox.TabIndex = 168
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.航空機整備ラインGroupBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名0TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備メッセージTextBox)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.航空機整備軍CheckBox)
        Me.TabPage5.Controls.Add(Me.航空機整備軍ComboBox)
        Me.TabPage5.Controls.Add(Me.Label36)
        Me.TabPage5.Controls.Add(Me.航空機整備機種CheckBox)
        Me.TabPage5.Controls.Add(Me.航空機整備機種ComboBox)
        Me.TabPage5.Controls.Add(Me.航空機整備インデックスTextBox)
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Controls.Add(Me.GroupBox1)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名ComboBox)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.Label39)
        Me.TabPage5.Controls.Add(Me.航空機整備アドレスTextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数14TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数13TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数12TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数14TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数11TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数10TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数9TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数13TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数12TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数11TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数10TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数9TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数6TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数5TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数4TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数3TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数2TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数6TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数5TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数4TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数3TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数2TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数1TextBox)
        Me.TabPage5.Controls.Add(Me.ライン15Label)
        Me.TabPage5.Controls.Add(Me.ライン14Label)
        Me.TabPage5.Controls.Add(Me.ライン13Label)
        Me.TabPage5.Controls.Add(Me.ライン12Label)
        Me.TabPage5.Controls.Add(Me.ライン11Label)
        Me.TabPage5.Controls.Add(Me.ライン10Label)
        Me.TabPage5.Controls.Add(Me.ライン9Label)
        Me.TabPage5.Controls.Add(Me.ライン8Label)
        Me.TabPage5.Controls.Add(Me.ライン7Label)
        Me.TabPage5.Controls.Add(Me.ライン6Label)
        Me.TabPage5.Controls.Add(Me.ライン5Label)
        Me.TabPage5.Controls.Add(Me.ライン4Label)
        Me.TabPage5.Controls.Add(Me.ライン3Label)
        Me.TabPage5.Controls.Add(Me.ライン2Label)
        Me.TabPage5.Controls.Add(Me.ライン1Label)
        Me.TabPage5.Controls.Add(Me.ライン0Label)
        Me.TabPage5.Controls.Add(Me.Label40)
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.Label42)
        Me.TabPage5.Controls.Add(Me.Label43)
        Me.TabPage5.Controls.Add(Me.Label44)
        Me.TabPage5.Controls.Add(Me.Label45)
        Me.TabPage5.Controls.Add(Me.航空機整備キャンセルButton)
        Me.TabPage5.Controls.Add(Me.航空機整備決定Button)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数8TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数8TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数7TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数7TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数15TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数15TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数1TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数0TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数0TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名15TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名14TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名13TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名12TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名11TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名10TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名9TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名8TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名7TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名6TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名5TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名4TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名3TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名2TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名1TextBox)
        Me.TabPage5.Controls.Add(Me.Label46)
        Me.TabPage5.Controls.Add(Me.航空機整備根拠地名ComboBox)
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(634, 431)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "航空機整備"
        '
        '航空機整備ラインGroupBox
        '
        Me.航空機整備ラインGroupBox.BackColor = System.Drawing.SystemColors.Control
        Me.航空機整備ラインGroupBox.Controls.Add(Me.整備ライン廃棄Button)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.整備ライン整備完了Button)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.Label67)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.Label66)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.Label65)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.Label64)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.Label63)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.Label62)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.航空機整備ライン整備5TextBox)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.航空機整備ライン整備3TextBox)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.航空機整備ライン整備1TextBox)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.航空機整備ライン整備4TextBox)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.航空機整備ライン整備2TextBox)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.航空機整備ライン整備0TextBox)
        Me.航空機整備ラインGroupBox.Location = New System.Drawing.Point(23, 242)
        Me.航空機整備ラインGroupBox.Name = "航空機整備ラインGroupBox"
        Me.航空機整備ラインGroupBox.Size = New System.Drawing.Size(587, 54)
        Me.航空機整備ラインGroupBox.TabIndex = 191
        Me.航空機整備ラインGroupBox.TabStop = False
        Me.航空機整備ラインGroupBox.Text = "整備ライン"
        '
        '整備ライン廃棄Button
        '
        Me.整備ライン廃棄Button.Location = New System.Drawing.Point(90, 25)
        Me.整備ライン廃棄Button.Name = "整備ライン廃棄Button"
        Me.整備ライン廃棄Button.Size = New System.Drawing.Size(65, 23)
        Me.整備ライン廃棄Button.TabIndex = 194
        Me.整備ライン廃棄Button.Text = "廃棄"
        Me.整備ライン廃棄Button.UseVisualStyleBackColor = True
        '
        '整備ライン整備完了Button
        '
        Me.整備ライン整備完了Button.Location = New System.Drawing.Point(18, 25)
        Me.整備ライン整備完了Button.Name = "整備ライン整備完了Button"
        Me.整備ライン整備完了Button.Size = New System.Drawing.Size(65, 23)
        Me.整備ライン整備完了Button.TabIndex = 193
        Me.整備ライン整備完了Button.Text = "整備完了"
        Me.整備ライン整備完了Button.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(520, 15)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(47, 12)
        Me.Label67.TabIndex = 195
        Me.Label67.Text = "フェイズ６"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(455, 15)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(47, 12)
        Me.Label66.TabIndex = 192
        Me.Label66.Text = "フェイズ５"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(390, 15)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(47, 12)
        Me.Label65.TabIndex = 194
        Me.Label65.Text = "フェイズ４"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(325, 15)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(47, 12)
        Me.Label64.TabIndex = 193
        Me.Label64.Text = "フェイズ３"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(260, 15)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(47, 12)
        Me.Label63.TabIndex = 192
        Me.Label63.Text = "フェイズ２"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(195, 15)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(47, 12)
        Me.Label62.TabIndex = 191
        Me.Label62.Text = "フェイズ１"
        '
        '航空機整備ライン整備5TextBox
        '
        Me.航空機整備ライン整備5TextBox.Location = New System.Drawing.Point(515, 29)
        Me.航空機整備ライン整備5TextBox.Name = "航空機整備ライン整備5TextBox"
        Me.航空機整備ライン整備5TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備ライン整備5TextBox.TabIndex = 190
        '
        '航空機整備ライン整備3TextBox
        '
        Me.航空機整備ライン整備3TextBox.Location = New System.Drawing.Point(385, 29)
        Me.航空機整備ライン整備3TextBox.Name = "航空機整備ライン整備3TextBox"
        Me.航空機整備ライン整備3TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備ライン整備3TextBox.TabIndex = 189
        '
        '航空機整備ライン整備1TextBox
        '
        Me.航空機整備ライン整備1TextBox.Location = New System.Drawing.Point(255, 29)
        Me.航空機整備ライン整備1TextBox.Name = "航空機整備ライン整備1TextBox"
        Me.航空機整備ライン整備1TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備ライン整備1TextBox.TabIndex = 188
        '
        '航空機整備ライン整備4TextBox
        '
        Me.航空機整備ライン整備4TextBox.Location = New System.Drawing.Point(450, 29)
        Me.航空機整備ライン整備4TextBox.Name = "航空機整備ライン整備4TextBox"
        Me.航空機整備ライン整備4TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備ライン整備4TextBox.TabIndex = 187
        '
        '航空機整備ライン整備2TextBox
        '
        Me.航空機整備ライン整備2TextBox.Location = New System.Drawing.Point(320, 29)
        Me.航空機整備ライン整備2TextBox.Name = "航空機整備ライン整備2TextBox"
        Me.航空機整備ライン整備2TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備ライン整備2TextBox.TabIndex = 186
        '
        '航空機整備ライン整備0TextBox
        '
        Me.航空機整備ライン整備0TextBox.Location = New System.Drawing.Point(190, 29)
        Me.航空機整備ライン整備0TextBox.Name = "航空機整備ライン整備0TextBox"
        Me.航空機整備ライン整備0TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備ライン整備0TextBox.TabIndex = 185
        '
        '航空機整備航空機名0TextBox
        '
        Me.航空機整備航空機名0TextBox.Location = New System.Drawing.Point(65, 63)
        Me.航空機整備航空機名0TextBox.Name = "航空機整備航空機名0TextBox"
        Me.航空機整備航空機名0TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名0TextBox.TabIndex = 184
        '
        '航空機整備メッセージTextBox
        '
        Me.航空機整備メッセージTextBox.Location = New System.Drawing.Point(300, 15)
        Me.航空機整備メッセージTextBox.Name = "航空機整備メッセージTextBox"
        Me.航空機整備メッセージTextBox.Size = New System.Drawing.Size(320, 19)
        Me.航空機整備メッセージTextBox.TabIndex = 183
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(496, 318)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(17, 12)
        Me.Label34.TabIndex = 182
        Me.Label34.Text = "軍"
        '
        '航空機整備軍CheckBox
        '
        Me.航空機整備軍CheckBox.AutoSize = True
        Me.航空機整備軍CheckBox.Location = New System.Drawing.Point(522, 317)
        Me.航空機整備軍CheckBox.Name = "航空機整備軍CheckBox"
        Me.航空機整備軍CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.航空機整備軍CheckBox.TabIndex = 181
        Me.航空機整備軍CheckBox.UseVisualStyleBackColor = True
        '
        '航空機整備軍ComboBox
        '
        Me.航空機整備軍ComboBox.FormattingEnabled = True
        Me.航空機整備軍ComboBox.Location = New System.Drawing.Point(543, 314)
        Me.航空機整備軍ComboBox.Name = "航空機整備軍ComboBox"
        Me.航空機整備軍ComboBox.Size = New System.Drawing.Size(77, 20)
        Me.航空機整備軍ComboBox.TabIndex = 180
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(268, 318)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 12)
        Me.Label36.TabIndex = 179
        Me.Label36.Text = "機種"
        '
        '航空機整備機種CheckBox
        '
        Me.航空機整備機種CheckBox.AutoSize = True
        Me.航空機整備機種CheckBox.Location = New System.Drawing.Point(303, 318)
        Me.航空機整備機種CheckBox.Name = "航空機整備機種CheckBox"
        Me.航空機整備機種CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.航空機整備機種CheckBox.TabIndex = 178
        Me.航空機整備機種CheckBox.UseVisualStyleBackColor = True
        '
        '航空機整備機種ComboBox
        '
        Me.航空機整備機種ComboBox.FormattingEnabled = True
        Me.航空機整備機種ComboBox.Location = New System.Drawing.Point(324, 314)
        Me.航空機整備機種ComboBox.Name = "航空機整備機種ComboBox"
        Me.航空機整備機種ComboBox.Size = New System.Drawing.Size(160, 20)
        Me.航空機整備機種ComboBox.TabIndex = 177
        '
        '航空機整備インデックスTextBox
        '
        Me.航空機整備インデックスTextBox.Location = New System.Drawing.Point(550, 380)
        Me.航空機整備インデックスTextBox.Name = "航空機整備インデックスTextBox"
        Me.航空機整備インデックスTextBox.Size = New System.Drawing.Size(70, 19)
        Me.航空機整備インデックスTextBox.TabIndex = 176
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(501, 355)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(41, 12)
        Me.Label37.TabIndex = 175
        Me.Label37.Text = "アドレス"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.航空機整備配置Button)
        Me.GroupBox1.Controls.Add(Me.航空機整備廃棄Button)
        Me.GroupBox1.Location = New System.Drawing.Point(197, 362)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(166, 51)
        Me.GroupBox1.TabIndex = 174
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "航空機ライン　配置＆廃棄"
        '
        '航空機整備配置Button
        '
        Me.航空機整備配置Button.Location = New System.Drawing.Point(10, 19)
        Me.航空機整備配置Button.Name = "航空機整備配置Button"
        Me.航空機整備配置Button.Size = New System.Drawing.Size(60, 25)
        Me.航空機整備配置Button.TabIndex = 82
        Me.航空機整備配置Button.Text = "配置"
        Me.航空機整備配置Button.UseVisualStyleBackColor = True
        '
        '航空機整備廃棄Button
        '
        Me.航空機整備廃棄Button.Location = New System.Drawing.Point(96, 19)
        Me.航空機整備廃棄Button.Name = "航空機整備廃棄Button"
        Me.航空機整備廃棄Button.Size = New System.Drawing.Size(60, 25)
        Me.航空機整備廃棄Button.TabIndex = 83
        Me.航空機整備廃棄Button.Text = "廃棄"
        Me.航空機整備廃棄Button.UseVisualStyleBackColor = True
        '
        '航空機整備航空機名ComboBox
        '
        Me.航空機整備航空機名ComboBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名ComboBox.FormattingEnabled = True
        Me.航空機整備航空機名ComboBox.Location = New System.Drawing.Point(78, 315)
        Me.航空機整備航空機名ComboBox.Name = "航空機整備航空機名ComboBox"
        Me.航空機整備航空機名ComboBox.Size = New System.Drawing.Size(173, 23)
        Me.航空機整備航空機名ComboBox.TabIndex = 173
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(488, 385)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(57, 12)
        Me.Label38.TabIndex = 172
        Me.Label38.Text = "インデックス"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(19, 321)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(53, 12)
        Me.Label39.TabIndex = 171
        Me.Label39.Text = "航空機名"
        '
        '航空機整備アドレスTextBox
        '
        Me.航空機整備アドレスTextBox.Location = New System.Drawing.Point(550, 350)
        Me.航空機整備アドレスTextBox.Name = "航空機整備アドレスTextBox"
        Me.航空機整備アドレスTextBox.Size = New System.Drawing.Size(70, 19)
        Me.航空機整備アドレスTextBox.TabIndex = 170
        '
        '航空機整備要整備機数14TextBox
        '
        Me.航空機整備要整備機数14TextBox.Location = New System.Drawing.Point(550, 195)
        Me.航空機整備要整備機数14TextBox.Name = "航空機整備要整備機数14TextBox"
        Me.航空機整備要整備機数14TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数14TextBox.TabIndex = 169
        '
        '航空機整備要整備機数13TextBox
        '
        Me.航空機整備要整備機数13TextBox.Location = New System.Drawing.Point(550, 173)
        Me.航空機整備要整備機数13TextBox.Name = "航空機整備要整備機数13TextBox"
        Me.航空機整備要整備機数13TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数13TextBox.TabIndex = 168
        '
        '航空機整備要整備機数12TextBox
        '
        Me.航空機整備要整備機数12TextBox.Location = New System.Drawing.Point(550, 151)
        Me.航空機整備要整備機数12TextBox.Name = "航空機整備要整備機数12TextBox"
        Me.航空機整備要整備機数12TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数12TextBox.TabIndex = 167
        '
        '航空機整備稼動機数14TextBox
        '
        Me.航空機整備稼動機数14TextBox.Location = New System.Drawing.Point(485, 195)
        Me.航空機整備稼動機数14TextBox.Name = "航空機整備稼動機数14TextBox"
        Me.航空機整備稼動機数14TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数14TextBox.TabIndex = 166
        '
        '航空機整備要整備機数11TextBox
        '
        Me.航空機整備要整備機数11TextBox.Location = New System.Drawing.Point(550, 129)
        Me.航空機整備要整備機数11TextBox.Name = "航空機整備要整備機数11TextBox"
        Me.航空機整備要整備機数11TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数11TextBox.TabIndex = 165
        '
        '航空機整備要整備機数10TextBox
        '
        Me.航空機整備要整備機数10TextBox.Location = New System.Drawing.Point(550, 107)
        Me.航空機整備要整備機数10TextBox.Name = "航空機整備要整備機数10TextBox"
        Me.航空機整備要整備機数10TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数10TextBox.TabIndex = 164
        '
        '航空機整備要整備機数9TextBox
        '
        Me.航空機整備要整備機数9TextBox.Location = New System.Drawing.Point(550, 85)
        Me.航空機整備要整備機数9TextBox.Name = "航空機整備要整備機数9TextBox"
        Me.航空機整備要整備機数9TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数9TextBox.TabIndex = 163
        '
        '航空機整備稼動機数13TextBox
        '
        Me.航空機整備稼動機数13TextBox.Location = New System.Drawing.Point(485, 173)
        Me.航空機整備稼動機数13TextBox.Name = "航空機整備稼動機数13TextBox"
        Me.航空機整備稼動機数13TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数13TextBox.TabIndex = 162
        '
        '航空機整備稼動機数12TextBox
        '
        Me.航空機整備稼動機数12TextBox.Location = New System.Drawing.Point(485, 151)
        Me.航空機整備稼動機数12TextBox.Name = "航空機整備稼動機数12TextBox"
        Me.航空機整備稼動機数12TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数12TextBox.TabIndex = 161
        '
        '航空機整備稼動機数11TextBox
        '
        Me.航空機整備稼動機数11TextBox.Location = New System.Drawing.Point(485, 129)
        Me.航空機整備稼動機数11TextBox.Name = "航空機整備稼動機数11TextBox"
        Me.航空機整備稼動機数11TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数11TextBox.TabIndex = 160
        '
        '航空機整備稼動機数10TextBox
        '
        Me.航空機整備稼動機数10TextBox.Location = New System.Drawing.Point(485, 107)
        Me.航空機整備稼動機数10TextBox.Name = "航空機整備稼動機数10TextBox"
        Me.航空機整備稼動機数10TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数10TextBox.TabIndex = 159
        '
        '航空機整備稼動機数9TextBox
        '
        Me.航空機整備稼動機数9TextBox.Location = New System.Drawing.Point(485, 85)
        Me.航空機整備稼動機数9TextBox.Name = "航空機整備稼動機数9TextBox"
        Me.航空機整備稼動機数9TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数9TextBox.TabIndex = 158
        '
        '航空機整備要整備機数6TextBox
        '
        Me.航空機整備要整備機数6TextBox.Location = New System.Drawing.Point(235, 195)
        Me.航空機整備要整備機数6TextBox.Name = "航空機整備要整備機数6TextBox"
        Me.航空機整備要整備機数6TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数6TextBox.TabIndex = 157
        '
        '航空機整備要整備機数5TextBox
        '
        Me.航空機整備要整備機数5TextBox.Location = New System.Drawing.Point(235, 173)
        Me.航空機整備要整備機数5TextBox.Name = "航空機整備要整備機数5TextBox"
        Me.航空機整備要整備機数5TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数5TextBox.TabIndex = 156
        '
        '航空機整備要整備機数4TextBox
        '
        Me.航空機整備要整備機数4TextBox.Location = New System.Drawing.Point(235, 151)
        Me.航空機整備要整備機数4TextBox.Name = "航空機整備要整備機数4TextBox"
        Me.航空機整備要整備機数4TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数4TextBox.TabIndex = 155
        '
        '航空機整備要整備機数3TextBox
        '
        Me.航空機整備要整備機数3TextBox.Location = New System.Drawing.Point(235, 129)
        Me.航空機整備要整備機数3TextBox.Name = "航空機整備要整備機数3TextBox"
        Me.航空機整備要整備機数3TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数3TextBox.TabIndex = 154
        '
        '航空機整備要整備機数2TextBox
        '
        Me.航空機整備要整備機数2TextBox.Location = New System.Drawing.Point(235, 107)
        Me.航空機整備要整備機数2TextBox.Name = "航空機整備要整備機数2TextBox"
        Me.航空機整備要整備機数2TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数2TextBox.TabIndex = 153
        '
        '航空機整備稼動機数6TextBox
        '
        Me.航空機整備稼動機数6TextBox.Location = New System.Drawing.Point(170, 195)
        Me.航空機整備稼動機数6TextBox.Name = "航空機整備稼動機数6TextBox"
        Me.航空機整備稼動機数6TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数6TextBox.TabIndex = 152
        '
        '航空機整備稼動機数5TextBox
        '
        Me.航空機整備稼動機数5TextBox.Location = New System.Drawing.Point(170, 173)
        Me.航空機整備稼動機数5TextBox.Name = "航空機整備稼動機数5TextBox"
        Me.航空機整備稼動機数5TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数5TextBox.TabIndex = 151
        '
        '航空機整備稼動機数4TextBox
        '
        Me.航空機整備稼動機数4TextBox.Location = New System.Drawing.Point(170, 151)
        Me.航空機整備稼動機数4TextBox.Name = "航空機整備稼動機数4TextBox"
        Me.航空機整備稼動機数4TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数4TextBox.TabIndex = 150
        '
        '航空機整備稼動機数3TextBox
        '
        Me.航空機整備稼動機数3TextBox.Location = New System.Drawing.Point(170, 129)
        Me.航空機整備稼動機数3TextBox.Name = "航空機整備稼動機数3TextBox"
        Me.航空機整備稼動機数3TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数3TextBox.TabIndex = 149
        '
        '航空機整備稼動機数2TextBox
        '
        Me.航空機整備稼動機数2TextBox.Location = New System.Drawing.Point(170, 107)
        Me.航空機整備稼動機数2TextBox.Name = "航空機整備稼動機数2TextBox"
        Me.航空機整備稼動機数2TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数2TextBox.TabIndex = 148
        '
        '航空機整備稼動機数1TextBox
        '
        Me.航空機整備稼動機数1TextBox.Location = New System.Drawing.Point(170, 85)
        Me.航空機整備稼動機数1TextBox.Name = "航空機整備稼動機数1TextBox"
        Me.航空機整備稼動機数1TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数1TextBox.TabIndex = 147
        '
        'ライン15Label
        '
        Me.ライン15Label.AutoSize = True
        Me.ライン15Label.Location = New System.Drawing.Point(330, 221)
        Me.ライン15Label.Name = "ライン15Label"
        Me.ライン15Label.Size = New System.Drawing.Size(47, 12)
        Me.ライン15Label.TabIndex = 146
        Me.ライン15Label.Text = "ライン１６"
        '
        'ライン14Label
        '
        Me.ライン14Label.AutoSize = True
        Me.ライン14Label.Location = New System.Drawing.Point(330, 199)
        Me.ライン14Label.Name = "ライン14Label"
        Me.ライン14Label.Size = New System.Drawing.Size(47, 12)
        Me.ライン14Label.TabIndex = 145
        Me.ライン14Label.Text = "ライン１５"
        '
        'ライン13Label
        '
        Me.ライン13Label.AutoSize = True
        Me.ライン13Label.Location = New System.Drawing.Point(330, 177)
        Me.ライン13Label.Name = "ライン13Label"
        Me.ライン13Label.Size = New System.Drawing.Size(47, 12)
        Me.ライン13Label.TabIndex = 144
        Me.ライン13Label.Text = "ライン１４"
        '
        'ライン12Label
        '
        Me.ライン12Label.AutoSize = True
        Me.ライン12Label.Location = New System.Drawing.Point(330, 155)
        Me.ライン12Label.Name = "ライン12Label"
        Me.ライン12Label.Size = New System.Drawing.Size(47, 12)
        Me.ライン12Label.TabIndex = 143
        Me.ライン12Label.Text = "ライン１３"
        '
        'ライン11Label
        '
        Me.ライン11Label.AutoSize = True
    End Sub

End Class
