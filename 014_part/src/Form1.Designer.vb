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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.円周 = New System.Windows.Forms.RadioButton
        Me.面積 = New System.Windows.Forms.RadioButton
        Me.表面積 = New System.Windows.Forms.RadioButton
        Me.体積 = New System.Windows.Forms.RadioButton
        Me.テキストボックス答え = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.テキストボックス半径 = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "半径"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(267, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "演算結果"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.体積)
        Me.GroupBox1.Controls.Add(Me.面積)
        Me.GroupBox1.Controls.Add(Me.表面積)
        Me.GroupBox1.Controls.Add(Me.円周)
        Me.GroupBox1.Location = New System.Drawing.Point(86, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(149, 148)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "演算"
        '
        '円周
        '
        Me.円周.AutoSize = True
        Me.円周.Checked = True
        Me.円周.Location = New System.Drawing.Point(6, 25)
        Me.円周.Name = "円周"
        Me.円周.Size = New System.Drawing.Size(111, 23)
        Me.円周.TabIndex = 0
        Me.円周.TabStop = True
        Me.円周.Text = "円の円周"
        Me.円周.UseVisualStyleBackColor = True
        '
        '面積
        '
        Me.面積.AutoSize = True
        Me.面積.Location = New System.Drawing.Point(6, 54)
        Me.面積.Name = "面積"
        Me.面積.Size = New System.Drawing.Size(111, 23)
        Me.面積.TabIndex = 1
        Me.面積.Text = "円の面積"
        Me.面積.UseVisualStyleBackColor = True
        '
        '表面積
        '
        Me.表面積.AutoSize = True
        Me.表面積.Location = New System.Drawing.Point(6, 83)
        Me.表面積.Name = "表面積"
        Me.表面積.Size = New System.Drawing.Size(132, 23)
        Me.表面積.TabIndex = 3
        Me.表面積.Text = "球の表面積"
        Me.表面積.UseVisualStyleBackColor = True
        '
        '体積
        '
        Me.体積.AutoSize = True
        Me.体積.Location = New System.Drawing.Point(6, 112)
        Me.体積.Name = "体積"
        Me.体積.Size = New System.Drawing.Size(111, 23)
        Me.体積.TabIndex = 4
        Me.体積.Text = "球の体積"
        Me.体積.UseVisualStyleBackColor = True
        '
        'テキストボックス答え
        '
        Me.テキストボックス答え.Location = New System.Drawing.Point(251, 54)
        Me.テキストボックス答え.Name = "テキストボックス答え"
        Me.テキストボックス答え.Size = New System.Drawing.Size(131, 26)
        Me.テキストボックス答え.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(281, 107)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(79, 32)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "計算"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'テキストボックス半径
        '
        Me.テキストボックス半径.Location = New System.Drawing.Point(16, 86)
        Me.テキストボックス半径.Name = "テキストボックス半径"
        Me.テキストボックス半径.Size = New System.Drawing.Size(58, 26)
        Me.テキストボックス半径.TabIndex = 5
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(399, 170)
        Me.Controls.Add(Me.テキストボックス半径)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.テキストボックス答え)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Name = "Form1"
        Me.Text = "章末問題６－４"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents 体積 As System.Windows.Forms.RadioButton
    Friend WithEvents 面積 As System.Windows.Forms.RadioButton
    Friend WithEvents 表面積 As System.Windows.Forms.RadioButton
    Friend WithEvents 円周 As System.Windows.Forms.RadioButton
    Friend WithEvents テキストボックス答え As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents テキストボックス半径 As System.Windows.Forms.TextBox

End Class
