<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 資源選択フォームver002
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
        Me.ＯＫ_Button = New System.Windows.Forms.Button()
        Me.キャンセル_Button = New System.Windows.Forms.Button()
        Me.資源選択ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ＯＫ_Button
        '
        Me.ＯＫ_Button.Location = New System.Drawing.Point(17, 82)
        Me.ＯＫ_Button.Name = "ＯＫ_Button"
        Me.ＯＫ_Button.Size = New System.Drawing.Size(90, 30)
        Me.ＯＫ_Button.TabIndex = 14
        Me.ＯＫ_Button.Text = "決定"
        Me.ＯＫ_Button.UseVisualStyleBackColor = True
        '
        'キャンセル_Button
        '
        Me.キャンセル_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.キャンセル_Button.Location = New System.Drawing.Point(137, 82)
        Me.キャンセル_Button.Name = "キャンセル_Button"
        Me.キャンセル_Button.Size = New System.Drawing.Size(90, 30)
        Me.キャンセル_Button.TabIndex = 13
        Me.キャンセル_Button.Text = "キャンセル"
        Me.キャンセル_Button.UseVisualStyleBackColor = True
        '
        '資源選択ComboBox
        '
        Me.資源選択ComboBox.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.資源選択ComboBox.FormattingEnabled = True
        Me.資源選択ComboBox.Location = New System.Drawing.Point(17, 38)
        Me.資源選択ComboBox.Name = "資源選択ComboBox"
        Me.資源選択ComboBox.Size = New System.Drawing.Size(210, 32)
        Me.資源選択ComboBox.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 21)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "資源選択"
        '
        '資源選択フォームver002
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(244, 123)
        Me.Controls.Add(Me.ＯＫ_Button)
        Me.Controls.Add(Me.キャンセル_Button)
        Me.Controls.Add(Me.資源選択ComboBox)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "資源選択フォームver002"
        Me.Text = "資源選択フォームver002"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ＯＫ_Button As System.Windows.Forms.Button
    Friend WithEvents キャンセル_Button As System.Windows.Forms.Button
    Friend WithEvents 資源選択ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
