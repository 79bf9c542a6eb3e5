<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PalletChange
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PalletChange))
        Me.ComboAdr1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboAdr2 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label = New System.Windows.Forms.Label()
        Me.ComboChangeCount = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboChangeNumber = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CheckScroll = New System.Windows.Forms.CheckBox()
        Me.CheckCLS = New System.Windows.Forms.CheckBox()
        Me.ComboFrameWait = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboChg0 = New System.Windows.Forms.ComboBox()
        Me.ComboChg1 = New System.Windows.Forms.ComboBox()
        Me.ComboChg2 = New System.Windows.Forms.ComboBox()
        Me.ComboChg3 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextSubName = New System.Windows.Forms.TextBox()
        Me.TextPalTBL = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboAdr1
        '
        Me.ComboAdr1.FormattingEnabled = True
        Me.ComboAdr1.Location = New System.Drawing.Point(21, 65)
        Me.ComboAdr1.Name = "ComboAdr1"
        Me.ComboAdr1.Size = New System.Drawing.Size(52, 20)
        Me.ComboAdr1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(218, 12)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "アドレス3F00を参考に上位バイト、下位バイト"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(21, 106)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(52, 20)
        Me.ComboBox1.TabIndex = 5
        '
        'ComboAdr2
        '
        Me.ComboAdr2.FormattingEnabled = True
        Me.ComboAdr2.Location = New System.Drawing.Point(79, 65)
        Me.ComboAdr2.Name = "ComboAdr2"
        Me.ComboAdr2.Size = New System.Drawing.Size(52, 20)
        Me.ComboAdr2.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(21, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 12)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "の設定をしてください"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(516, 330)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 24)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(23, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 12)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "上位バイト"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(77, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 12)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "下位バイト"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(21, 187)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(498, 137)
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label
        '
        Me.Label.AutoSize = True
        Me.Label.Location = New System.Drawing.Point(346, 172)
        Me.Label.Name = "Label"
        Me.Label.Size = New System.Drawing.Size(35, 12)
        Me.Label.TabIndex = 13
        Me.Label.Text = "label6"
        '
        'ComboChangeCount
        '
        Me.ComboChangeCount.FormattingEnabled = True
        Me.ComboChangeCount.Location = New System.Drawing.Point(166, 33)
        Me.ComboChangeCount.Name = "ComboChangeCount"
        Me.ComboChangeCount.Size = New System.Drawing.Size(72, 20)
        Me.ComboChangeCount.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(253, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 12)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "回チェンジする"
        '
        'ComboChangeNumber
        '
        Me.ComboChangeNumber.FormattingEnabled = True
        Me.ComboChangeNumber.Location = New System.Drawing.Point(166, 65)
        Me.ComboChangeNumber.Name = "ComboChangeNumber"
        Me.ComboChangeNumber.Size = New System.Drawing.Size(72, 20)
        Me.ComboChangeNumber.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(253, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "回目"
        '
        'CheckScroll
        '
        Me.CheckScroll.AutoSize = True
        Me.CheckScroll.Location = New System.Drawing.Point(369, 13)
        Me.CheckScroll.Name = "CheckScroll"
        Me.CheckScroll.Size = New System.Drawing.Size(122, 16)
        Me.CheckScroll.TabIndex = 19
        Me.CheckScroll.Text = "スクロールを固定する"
        Me.CheckScroll.UseVisualStyleBackColor = True
        '
        'CheckCLS
        '
        Me.CheckCLS.AutoSize = True
        Me.CheckCLS.Location = New System.Drawing.Point(369, 32)
        Me.CheckCLS.Name = "CheckCLS"
        Me.CheckCLS.Size = New System.Drawing.Size(79, 16)
        Me.CheckCLS.TabIndex = 20
        Me.CheckCLS.Text = "画面を消す"
        Me.CheckCLS.UseVisualStyleBackColor = True
        '
        'ComboFrameWait
        '
        Me.ComboFrameWait.FormattingEnabled = True
        Me.ComboFrameWait.Location = New System.Drawing.Point(118, 105)
        Me.ComboFrameWait.Name = "ComboFrameWait"
        Me.ComboFrameWait.Size = New System.Drawing.Size(64, 20)
        Me.ComboFrameWait.TabIndex = 21
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(188, 107)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 12)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "フレームに1回変更する"
        '
        'ComboChg0
        '
        Me.ComboChg0.FormattingEnabled = True
        Me.ComboChg0.Location = New System.Drawing.Point(120, 136)
        Me.ComboChg0.Name = "ComboChg0"
        Me.ComboChg0.Size = New System.Drawing.Size(61, 20)
        Me.ComboChg0.TabIndex = 23
        '
        'ComboChg1
        '
        Me.ComboChg1.FormattingEnabled = True
        Me.ComboChg1.Location = New System.Drawing.Point(187, 136)
        Me.ComboChg1.Name = "ComboChg1"
        Me.ComboChg1.Size = New System.Drawing.Size(61, 20)
        Me.ComboChg1.TabIndex = 24
        '
        'ComboChg2
        '
        Me.ComboChg2.FormattingEnabled = True
        Me.ComboChg2.Location = New System.Drawing.Point(255, 136)
        Me.ComboChg2.Name = "ComboChg2"
        Me.ComboChg2.Size = New System.Drawing.Size(61, 20)
        Me.ComboChg2.TabIndex = 25
        '
        'ComboChg3
        '
        Me.ComboChg3.FormattingEnabled = True
        Me.ComboChg3.Location = New System.Drawing.Point(322, 136)
        Me.ComboChg3.Name = "ComboChg3"
        Me.ComboChg3.Size = New System.Drawing.Size(61, 20)
        Me.ComboChg3.TabIndex = 26
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(367, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 12)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "パレットを弄るサブルーチンの名前"
        '
        'TextSubName
        '
        Me.TextSubName.Location = New System.Drawing.Point(406, 68)
        Me.TextSubName.Name = "TextSubName"
        Me.TextSubName.Size = New System.Drawing.Size(125, 19)
        Me.TextSubName.TabIndex = 28
        '
        'TextPalTBL
        '
        Me.TextPalTBL.Location = New System.Drawing.Point(406, 107)
        Me.TextPalTBL.Name = "TextPalTBL"
        Me.TextPalTBL.Size = New System.Drawing.Size(126, 19)
        Me.TextPalTBL.TabIndex = 29
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(367, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 12)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "パレットテーブル名"
        '
        'PalletChange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(586, 366)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextPalTBL)
        Me.Controls.Add(Me.TextSubName)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ComboChg3)
        Me.Controls.Add(Me.ComboChg2)
        Me.Controls.Add(Me.ComboChg1)
        Me.Controls.Add(Me.ComboChg0)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboFrameWait)
        Me.Controls.Add(Me.CheckCLS)
        Me.Controls.Add(Me.CheckScroll)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboChangeNumber)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboChangeCount)
        Me.Controls.Add(Me.Label)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboAdr2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboAdr1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PalletChange"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PalletChange/ANIME"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboAdr1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboAdr2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label As System.Windows.Forms.Label
    Friend WithEvents ComboChangeCount As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboChangeNumber As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckScroll As System.Windows.Forms.CheckBox
    Friend WithEvents CheckCLS As System.Windows.Forms.CheckBox
    Friend WithEvents ComboFrameWait As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboChg0 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboChg1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboChg2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboChg3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextSubName As System.Windows.Forms.TextBox
    Friend WithEvents TextPalTBL As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
