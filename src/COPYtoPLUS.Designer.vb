<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class COPYtoPLUS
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
        Me.RadioCOPY = New System.Windows.Forms.RadioButton()
        Me.RadioPLUS = New System.Windows.Forms.RadioButton()
        Me.TextSRC = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextDEST = New System.Windows.Forms.TextBox()
        Me.ComboVALUE = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'RadioCOPY
        '
        Me.RadioCOPY.AutoSize = True
        Me.RadioCOPY.Location = New System.Drawing.Point(24, 16)
        Me.RadioCOPY.Name = "RadioCOPY"
        Me.RadioCOPY.Size = New System.Drawing.Size(50, 16)
        Me.RadioCOPY.TabIndex = 0
        Me.RadioCOPY.TabStop = True
        Me.RadioCOPY.Text = "コピー"
        Me.RadioCOPY.UseVisualStyleBackColor = True
        '
        'RadioPLUS
        '
        Me.RadioPLUS.AutoSize = True
        Me.RadioPLUS.Location = New System.Drawing.Point(24, 38)
        Me.RadioPLUS.Name = "RadioPLUS"
        Me.RadioPLUS.Size = New System.Drawing.Size(51, 16)
        Me.RadioPLUS.TabIndex = 1
        Me.RadioPLUS.TabStop = True
        Me.RadioPLUS.Text = "PLUS"
        Me.RadioPLUS.UseVisualStyleBackColor = True
        '
        'TextSRC
        '
        Me.TextSRC.Location = New System.Drawing.Point(12, 79)
        Me.TextSRC.Name = "TextSRC"
        Me.TextSRC.Size = New System.Drawing.Size(86, 19)
        Me.TextSRC.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "SRC"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "DEST"
        '
        'TextDEST
        '
        Me.TextDEST.Location = New System.Drawing.Point(12, 116)
        Me.TextDEST.Name = "TextDEST"
        Me.TextDEST.Size = New System.Drawing.Size(85, 19)
        Me.TextDEST.TabIndex = 5
        '
        'ComboVALUE
        '
        Me.ComboVALUE.FormattingEnabled = True
        Me.ComboVALUE.Location = New System.Drawing.Point(103, 41)
        Me.ComboVALUE.Name = "ComboVALUE"
        Me.ComboVALUE.Size = New System.Drawing.Size(101, 20)
        Me.ComboVALUE.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(102, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 12)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "+値"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(150, 137)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 19)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'COPYtoPLUS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(264, 168)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboVALUE)
        Me.Controls.Add(Me.TextDEST)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextSRC)
        Me.Controls.Add(Me.RadioPLUS)
        Me.Controls.Add(Me.RadioCOPY)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "COPYtoPLUS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "コピーと増分"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadioCOPY As System.Windows.Forms.RadioButton
    Friend WithEvents RadioPLUS As System.Windows.Forms.RadioButton
    Friend WithEvents TextSRC As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextDEST As System.Windows.Forms.TextBox
    Friend WithEvents ComboVALUE As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
