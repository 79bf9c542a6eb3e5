<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calc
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
        Me.TextA = New System.Windows.Forms.TextBox
        Me.TextB = New System.Windows.Forms.TextBox
        Me.ComboOP = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'TextA
        '
        Me.TextA.Location = New System.Drawing.Point(31, 42)
        Me.TextA.Name = "TextA"
        Me.TextA.Size = New System.Drawing.Size(80, 19)
        Me.TextA.TabIndex = 13
        '
        'TextB
        '
        Me.TextB.Location = New System.Drawing.Point(32, 90)
        Me.TextB.Name = "TextB"
        Me.TextB.Size = New System.Drawing.Size(79, 19)
        Me.TextB.TabIndex = 15
        '
        'ComboOP
        '
        Me.ComboOP.FormattingEnabled = True
        Me.ComboOP.Location = New System.Drawing.Point(135, 41)
        Me.ComboOP.Name = "ComboOP"
        Me.ComboOP.Size = New System.Drawing.Size(87, 20)
        Me.ComboOP.TabIndex = 16
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(195, 209)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 19)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(267, 209)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(66, 19)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(30, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 12)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "NUMA"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(30, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 12)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "NUMB"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(133, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 12)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "OP"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(34, 130)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(157, 16)
        Me.CheckBox1.TabIndex = 27
        Me.CheckBox1.Text = "結果をNUMAに代入するか?"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Calc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 261)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboOP)
        Me.Controls.Add(Me.TextB)
        Me.Controls.Add(Me.TextA)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Calc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calc(計算)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextA As System.Windows.Forms.TextBox
    Friend WithEvents TextB As System.Windows.Forms.TextBox
    Friend WithEvents ComboOP As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
