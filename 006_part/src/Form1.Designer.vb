<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.bの値 = New System.Windows.Forms.TextBox
        Me.cの値 = New System.Windows.Forms.TextBox
        Me.解１ = New System.Windows.Forms.TextBox
        Me.解２ = New System.Windows.Forms.TextBox
        Me.計算ボタン = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ｂ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(148, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "ｃ"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "解１"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(195, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 19)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "解２"
        '
        'bの値
        '
        Me.bの値.Location = New System.Drawing.Point(48, 12)
        Me.bの値.Name = "bの値"
        Me.bの値.Size = New System.Drawing.Size(76, 26)
        Me.bの値.TabIndex = 4
        '
        'cの値
        '
        Me.cの値.Location = New System.Drawing.Point(184, 12)
        Me.cの値.Name = "cの値"
        Me.cの値.Size = New System.Drawing.Size(76, 26)
        Me.cの値.TabIndex = 5
        '
        '解１
        '
        Me.解１.Location = New System.Drawing.Point(84, 52)
        Me.解１.Name = "解１"
        Me.解１.Size = New System.Drawing.Size(103, 26)
        Me.解１.TabIndex = 6
        '
        '解２
        '
        Me.解２.Location = New System.Drawing.Point(264, 52)
        Me.解２.Name = "解２"
        Me.解２.Size = New System.Drawing.Size(103, 26)
        Me.解２.TabIndex = 7
        '
        '計算ボタン
        '
        Me.計算ボタン.Location = New System.Drawing.Point(273, 12)
        Me.計算ボタン.Name = "計算ボタン"
        Me.計算ボタン.Size = New System.Drawing.Size(94, 31)
        Me.計算ボタン.TabIndex = 8
        Me.計算ボタン.Text = "計算"
        Me.計算ボタン.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(386, 92)
        Me.Controls.Add(Me.計算ボタン)
        Me.Controls.Add(Me.解２)
        Me.Controls.Add(Me.解１)
        Me.Controls.Add(Me.cの値)
        Me.Controls.Add(Me.bの値)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Name = "Form1"
        Me.Text = "章末問題５－５"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents bの値 As System.Windows.Forms.TextBox
    Friend WithEvents cの値 As System.Windows.Forms.TextBox
    Friend WithEvents 解１ As System.Windows.Forms.TextBox
    Friend WithEvents 解２ As System.Windows.Forms.TextBox
    Friend WithEvents 計算ボタン As System.Windows.Forms.Button

End Class
