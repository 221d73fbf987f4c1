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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.テキストボックスａ = New System.Windows.Forms.TextBox()
        Me.テキストボックスｂ = New System.Windows.Forms.TextBox()
        Me.テキストボックスｃ = New System.Windows.Forms.TextBox()
        Me.答え = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ａ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(136, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "ｂ"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(260, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "ｃ"
        '
        'テキストボックスａ
        '
        Me.テキストボックスａ.Location = New System.Drawing.Point(48, 12)
        Me.テキストボックスａ.Name = "テキストボックスａ"
        Me.テキストボックスａ.Size = New System.Drawing.Size(82, 26)
        Me.テキストボックスａ.TabIndex = 3
        '
        'テキストボックスｂ
        '
        Me.テキストボックスｂ.Location = New System.Drawing.Point(172, 12)
        Me.テキストボックスｂ.Name = "テキストボックスｂ"
        Me.テキストボックスｂ.Size = New System.Drawing.Size(82, 26)
        Me.テキストボックスｂ.TabIndex = 4
        '
        'テキストボックスｃ
        '
        Me.テキストボックスｃ.Location = New System.Drawing.Point(296, 12)
        Me.テキストボックスｃ.Name = "テキストボックスｃ"
        Me.テキストボックスｃ.Size = New System.Drawing.Size(82, 26)
        Me.テキストボックスｃ.TabIndex = 5
        '
        '答え
        '
        Me.答え.Location = New System.Drawing.Point(48, 44)
        Me.答え.Name = "答え"
        Me.答え.Size = New System.Drawing.Size(242, 26)
        Me.答え.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(301, 44)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(77, 28)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "計算"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(391, 83)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.答え)
        Me.Controls.Add(Me.テキストボックスｃ)
        Me.Controls.Add(Me.テキストボックスｂ)
        Me.Controls.Add(Me.テキストボックスａ)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Name = "Form1"
        Me.Text = "章末問題６－３"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents テキストボックスａ As System.Windows.Forms.TextBox
    Friend WithEvents テキストボックスｂ As System.Windows.Forms.TextBox
    Friend WithEvents テキストボックスｃ As System.Windows.Forms.TextBox
    Friend WithEvents 答え As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
