<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 整備航空機廃棄フォームver002
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.やっぱだめっButton = New System.Windows.Forms.Button()
        Me.いいよやってButton = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'やっぱだめっButton
        '
        Me.やっぱだめっButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.やっぱだめっButton.Location = New System.Drawing.Point(189, 109)
        Me.やっぱだめっButton.Name = "やっぱだめっButton"
        Me.やっぱだめっButton.Size = New System.Drawing.Size(110, 25)
        Me.やっぱだめっButton.TabIndex = 14
        Me.やっぱだめっButton.Text = "やっぱだめっ！"
        Me.やっぱだめっButton.UseVisualStyleBackColor = True
        '
        'いいよやってButton
        '
        Me.いいよやってButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.いいよやってButton.Location = New System.Drawing.Point(32, 109)
        Me.いいよやってButton.Name = "いいよやってButton"
        Me.いいよやってButton.Size = New System.Drawing.Size(110, 25)
        Me.いいよやってButton.TabIndex = 13
        Me.いいよやってButton.Text = "いいよ、やって"
        Me.いいよやってButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(62, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(260, 19)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "廃棄しますが、よろしいですか？"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Red
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(68, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(191, 26)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "す・べ・てっ！！！"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(207, 19)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "整備ラインｘｘの航空機を"
        '
        '整備航空機廃棄フォームver002
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(339, 143)
        Me.Controls.Add(Me.やっぱだめっButton)
        Me.Controls.Add(Me.いいよやってButton)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "整備航空機廃棄フォームver002"
        Me.Text = "整備航空機廃棄フォームver002"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents やっぱだめっButton As System.Windows.Forms.Button
    Friend WithEvents いいよやってButton As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
