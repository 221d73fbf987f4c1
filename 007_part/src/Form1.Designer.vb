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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.利子 = New System.Windows.Forms.TextBox
        Me.預金額 = New System.Windows.Forms.TextBox
        Me.年後 = New System.Windows.Forms.TextBox
        Me.年後の預金額 = New System.Windows.Forms.TextBox
        Me.目標金額 = New System.Windows.Forms.TextBox
        Me.目標達成年 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "利子"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(138, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "％"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(202, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "預金額"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(139, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 19)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "年後の預金額"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(155, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(156, 19)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "円を超えるのは"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(386, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 19)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "年後"
        '
        '利子
        '
        Me.利子.Location = New System.Drawing.Point(69, 12)
        Me.利子.Name = "利子"
        Me.利子.Size = New System.Drawing.Size(63, 26)
        Me.利子.TabIndex = 6
        '
        '預金額
        '
        Me.預金額.Location = New System.Drawing.Point(280, 12)
        Me.預金額.Name = "預金額"
        Me.預金額.Size = New System.Drawing.Size(157, 26)
        Me.預金額.TabIndex = 7
        '
        '年後
        '
        Me.年後.Location = New System.Drawing.Point(69, 44)
        Me.年後.Name = "年後"
        Me.年後.Size = New System.Drawing.Size(63, 26)
        Me.年後.TabIndex = 8
        '
        '年後の預金額
        '
        Me.年後の預金額.Location = New System.Drawing.Point(280, 44)
        Me.年後の預金額.Name = "年後の預金額"
        Me.年後の預金額.Size = New System.Drawing.Size(157, 26)
        Me.年後の預金額.TabIndex = 9
        '
        '目標金額
        '
        Me.目標金額.Location = New System.Drawing.Point(16, 76)
        Me.目標金額.Name = "目標金額"
        Me.目標金額.Size = New System.Drawing.Size(133, 26)
        Me.目標金額.TabIndex = 10
        '
        '目標達成年
        '
        Me.目標達成年.Location = New System.Drawing.Point(317, 76)
        Me.目標達成年.Name = "目標達成年"
        Me.目標達成年.Size = New System.Drawing.Size(63, 26)
        Me.目標達成年.TabIndex = 11
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(182, 110)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 32)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "計算"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(449, 150)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.目標達成年)
        Me.Controls.Add(Me.目標金額)
        Me.Controls.Add(Me.年後の預金額)
        Me.Controls.Add(Me.年後)
        Me.Controls.Add(Me.預金額)
        Me.Controls.Add(Me.利子)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Name = "Form1"
        Me.Text = "章末問題７－３"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents 利子 As System.Windows.Forms.TextBox
    Friend WithEvents 預金額 As System.Windows.Forms.TextBox
    Friend WithEvents 年後 As System.Windows.Forms.TextBox
    Friend WithEvents 年後の預金額 As System.Windows.Forms.TextBox
    Friend WithEvents 目標金額 As System.Windows.Forms.TextBox
    Friend WithEvents 目標達成年 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
