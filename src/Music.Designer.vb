<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Music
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
        Me.components = New System.ComponentModel.Container
        Me.ButtonB = New System.Windows.Forms.Button
        Me.ButtonA = New System.Windows.Forms.Button
        Me.ButtonG = New System.Windows.Forms.Button
        Me.ButtonF = New System.Windows.Forms.Button
        Me.ButtonE = New System.Windows.Forms.Button
        Me.ButtonD = New System.Windows.Forms.Button
        Me.ButtonC = New System.Windows.Forms.Button
        Me.ButtonAS = New System.Windows.Forms.Button
        Me.ButtonGS = New System.Windows.Forms.Button
        Me.ButtonFS = New System.Windows.Forms.Button
        Me.ButtonDS = New System.Windows.Forms.Button
        Me.ButtonCS = New System.Windows.Forms.Button
        Me.ComboLen = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboOct = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.CheckRec = New System.Windows.Forms.CheckBox
        Me.TextMusicName = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ButtonReset = New System.Windows.Forms.Button
        Me.ButtonRest = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonCS1 = New System.Windows.Forms.Button
        Me.ButtonDS1 = New System.Windows.Forms.Button
        Me.ButtonFS1 = New System.Windows.Forms.Button
        Me.ButtonGS1 = New System.Windows.Forms.Button
        Me.ButtonAS1 = New System.Windows.Forms.Button
        Me.ButtonC1 = New System.Windows.Forms.Button
        Me.ButtonD1 = New System.Windows.Forms.Button
        Me.ButtonE1 = New System.Windows.Forms.Button
        Me.ButtonF1 = New System.Windows.Forms.Button
        Me.ButtonG1 = New System.Windows.Forms.Button
        Me.ButtonA1 = New System.Windows.Forms.Button
        Me.ButtonB1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ButtonB
        '
        Me.ButtonB.Location = New System.Drawing.Point(12, 51)
        Me.ButtonB.Name = "ButtonB"
        Me.ButtonB.Size = New System.Drawing.Size(102, 18)
        Me.ButtonB.TabIndex = 0
        Me.ButtonB.Text = "         ButtonB2"
        Me.ButtonB.UseVisualStyleBackColor = True
        '
        'ButtonA
        '
        Me.ButtonA.Location = New System.Drawing.Point(12, 88)
        Me.ButtonA.Name = "ButtonA"
        Me.ButtonA.Size = New System.Drawing.Size(102, 18)
        Me.ButtonA.TabIndex = 1
        Me.ButtonA.Text = "         ButtonA2"
        Me.ButtonA.UseVisualStyleBackColor = True
        '
        'ButtonG
        '
        Me.ButtonG.Location = New System.Drawing.Point(12, 125)
        Me.ButtonG.Name = "ButtonG"
        Me.ButtonG.Size = New System.Drawing.Size(102, 18)
        Me.ButtonG.TabIndex = 2
        Me.ButtonG.Text = "         ButtonG2"
        Me.ButtonG.UseVisualStyleBackColor = True
        '
        'ButtonF
        '
        Me.ButtonF.Location = New System.Drawing.Point(12, 162)
        Me.ButtonF.Name = "ButtonF"
        Me.ButtonF.Size = New System.Drawing.Size(102, 18)
        Me.ButtonF.TabIndex = 3
        Me.ButtonF.Text = "         ButtonF2"
        Me.ButtonF.UseVisualStyleBackColor = True
        '
        'ButtonE
        '
        Me.ButtonE.Location = New System.Drawing.Point(12, 179)
        Me.ButtonE.Name = "ButtonE"
        Me.ButtonE.Size = New System.Drawing.Size(102, 18)
        Me.ButtonE.TabIndex = 4
        Me.ButtonE.Text = "         ButtonE2"
        Me.ButtonE.UseVisualStyleBackColor = True
        '
        'ButtonD
        '
        Me.ButtonD.Location = New System.Drawing.Point(12, 216)
        Me.ButtonD.Name = "ButtonD"
        Me.ButtonD.Size = New System.Drawing.Size(102, 18)
        Me.ButtonD.TabIndex = 5
        Me.ButtonD.Text = "         ButtonD2"
        Me.ButtonD.UseVisualStyleBackColor = True
        '
        'ButtonC
        '
        Me.ButtonC.Location = New System.Drawing.Point(12, 253)
        Me.ButtonC.Name = "ButtonC"
        Me.ButtonC.Size = New System.Drawing.Size(102, 18)
        Me.ButtonC.TabIndex = 6
        Me.ButtonC.Text = "          ButtonC2"
        Me.ButtonC.UseVisualStyleBackColor = True
        '
        'ButtonAS
        '
        Me.ButtonAS.Location = New System.Drawing.Point(12, 68)
        Me.ButtonAS.Name = "ButtonAS"
        Me.ButtonAS.Size = New System.Drawing.Size(60, 21)
        Me.ButtonAS.TabIndex = 7
        Me.ButtonAS.Text = "A#2"
        Me.ButtonAS.UseVisualStyleBackColor = True
        '
        'ButtonGS
        '
        Me.ButtonGS.Location = New System.Drawing.Point(12, 105)
        Me.ButtonGS.Name = "ButtonGS"
        Me.ButtonGS.Size = New System.Drawing.Size(60, 21)
        Me.ButtonGS.TabIndex = 8
        Me.ButtonGS.Text = "G#2"
        Me.ButtonGS.UseVisualStyleBackColor = True
        '
        'ButtonFS
        '
        Me.ButtonFS.Location = New System.Drawing.Point(12, 142)
        Me.ButtonFS.Name = "ButtonFS"
        Me.ButtonFS.Size = New System.Drawing.Size(60, 21)
        Me.ButtonFS.TabIndex = 9
        Me.ButtonFS.Text = "F#2"
        Me.ButtonFS.UseVisualStyleBackColor = True
        '
        'ButtonDS
        '
        Me.ButtonDS.Location = New System.Drawing.Point(12, 196)
        Me.ButtonDS.Name = "ButtonDS"
        Me.ButtonDS.Size = New System.Drawing.Size(60, 21)
        Me.ButtonDS.TabIndex = 10
        Me.ButtonDS.Text = "D#2"
        Me.ButtonDS.UseVisualStyleBackColor = True
        '
        'ButtonCS
        '
        Me.ButtonCS.Location = New System.Drawing.Point(12, 233)
        Me.ButtonCS.Name = "ButtonCS"
        Me.ButtonCS.Size = New System.Drawing.Size(60, 21)
        Me.ButtonCS.TabIndex = 11
        Me.ButtonCS.Text = "C#2"
        Me.ButtonCS.UseVisualStyleBackColor = True
        '
        'ComboLen
        '
        Me.ComboLen.FormattingEnabled = True
        Me.ComboLen.Location = New System.Drawing.Point(12, 25)
        Me.ComboLen.Name = "ComboLen"
        Me.ComboLen.Size = New System.Drawing.Size(113, 20)
        Me.ComboLen.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 12)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "長さ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(138, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 12)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "オクターブ"
        '
        'ComboOct
        '
        Me.ComboOct.FormattingEnabled = True
        Me.ComboOct.Location = New System.Drawing.Point(140, 25)
        Me.ComboOct.Name = "ComboOct"
        Me.ComboOct.Size = New System.Drawing.Size(69, 20)
        Me.ComboOct.TabIndex = 15
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(140, 69)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(243, 74)
        Me.TextBox1.TabIndex = 16
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(140, 148)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(243, 74)
        Me.TextBox2.TabIndex = 17
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(285, 468)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(111, 26)
        Me.ButtonOK.TabIndex = 18
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'CheckRec
        '
        Me.CheckRec.AutoSize = True
        Me.CheckRec.Location = New System.Drawing.Point(261, 29)
        Me.CheckRec.Name = "CheckRec"
        Me.CheckRec.Size = New System.Drawing.Size(47, 16)
        Me.CheckRec.TabIndex = 19
        Me.CheckRec.Text = "REC"
        Me.CheckRec.UseVisualStyleBackColor = True
        '
        'TextMusicName
        '
        Me.TextMusicName.Location = New System.Drawing.Point(173, 228)
        Me.TextMusicName.Name = "TextMusicName"
        Me.TextMusicName.Size = New System.Drawing.Size(210, 19)
        Me.TextMusicName.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(138, 233)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "曲名"
        '
        'ButtonReset
        '
        Me.ButtonReset.Location = New System.Drawing.Point(315, 24)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(68, 20)
        Me.ButtonReset.TabIndex = 22
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'ButtonRest
        '
        Me.ButtonRest.Location = New System.Drawing.Point(127, 274)
        Me.ButtonRest.Name = "ButtonRest"
        Me.ButtonRest.Size = New System.Drawing.Size(101, 22)
        Me.ButtonRest.TabIndex = 23
        Me.ButtonRest.Text = "Rest"
        Me.ButtonRest.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        '
        'ButtonCS1
        '
        Me.ButtonCS1.Location = New System.Drawing.Point(12, 456)
        Me.ButtonCS1.Name = "ButtonCS1"
        Me.ButtonCS1.Size = New System.Drawing.Size(60, 21)
        Me.ButtonCS1.TabIndex = 35
        Me.ButtonCS1.Text = "C#"
        Me.ButtonCS1.UseVisualStyleBackColor = True
        '
        'ButtonDS1
        '
        Me.ButtonDS1.Location = New System.Drawing.Point(12, 419)
        Me.ButtonDS1.Name = "ButtonDS1"
        Me.ButtonDS1.Size = New System.Drawing.Size(60, 21)
        Me.ButtonDS1.TabIndex = 34
        Me.ButtonDS1.Text = "D#"
        Me.ButtonDS1.UseVisualStyleBackColor = True
        '
        'ButtonFS1
        '
        Me.ButtonFS1.Location = New System.Drawing.Point(12, 365)
        Me.ButtonFS1.Name = "ButtonFS1"
        Me.ButtonFS1.Size = New System.Drawing.Size(60, 21)
        Me.ButtonFS1.TabIndex = 33
        Me.ButtonFS1.Text = "F#"
        Me.ButtonFS1.UseVisualStyleBackColor = True
        '
        'ButtonGS1
        '
        Me.ButtonGS1.Location = New System.Drawing.Point(12, 328)
        Me.ButtonGS1.Name = "ButtonGS1"
        Me.ButtonGS1.Size = New System.Drawing.Size(60, 21)
        Me.ButtonGS1.TabIndex = 32
        Me.ButtonGS1.Text = "G#"
        Me.ButtonGS1.UseVisualStyleBackColor = True
        '
        'ButtonAS1
        '
        Me.ButtonAS1.Location = New System.Drawing.Point(12, 291)
        Me.ButtonAS1.Name = "ButtonAS1"
        Me.ButtonAS1.Size = New System.Drawing.Size(60, 21)
        Me.ButtonAS1.TabIndex = 31
        Me.ButtonAS1.Text = "A#"
        Me.ButtonAS1.UseVisualStyleBackColor = True
        '
        'ButtonC1
        '
        Me.ButtonC1.Location = New System.Drawing.Point(12, 476)
        Me.ButtonC1.Name = "ButtonC1"
        Me.ButtonC1.Size = New System.Drawing.Size(102, 18)
        Me.ButtonC1.TabIndex = 30
        Me.ButtonC1.Text = "          ButtonC"
        Me.ButtonC1.UseVisualStyleBackColor = True
        '
        'ButtonD1
        '
        Me.ButtonD1.Location = New System.Drawing.Point(12, 439)
        Me.ButtonD1.Name = "ButtonD1"
        Me.ButtonD1.Size = New System.Drawing.Size(102, 18)
        Me.ButtonD1.TabIndex = 29
        Me.ButtonD1.Text = "          ButtonD"
        Me.ButtonD1.UseVisualStyleBackColor = True
        '
        'ButtonE1
        '
        Me.ButtonE1.Location = New System.Drawing.Point(12, 402)
        Me.ButtonE1.Name = "ButtonE1"
        Me.ButtonE1.Size = New System.Drawing.Size(102, 18)
        Me.ButtonE1.TabIndex = 28
        Me.ButtonE1.Text = "          ButtonE"
        Me.ButtonE1.UseVisualStyleBackColor = True
        '
        'ButtonF1
        '
        Me.ButtonF1.Location = New System.Drawing.Point(12, 385)
        Me.ButtonF1.Name = "ButtonF1"
        Me.ButtonF1.Size = New System.Drawing.Size(102, 18)
        Me.ButtonF1.TabIndex = 27
        Me.ButtonF1.Text = "          ButtonF"
        Me.ButtonF1.UseVisualStyleBackColor = True
        '
        'ButtonG1
        '
        Me.ButtonG1.Location = New System.Drawing.Point(12, 348)
        Me.ButtonG1.Name = "ButtonG1"
        Me.ButtonG1.Size = New System.Drawing.Size(102, 18)
        Me.ButtonG1.TabIndex = 26
        Me.ButtonG1.Text = "          ButtonG"
        Me.ButtonG1.UseVisualStyleBackColor = True
        '
        'ButtonA1
        '
        Me.ButtonA1.Location = New System.Drawing.Point(12, 311)
        Me.ButtonA1.Name = "ButtonA1"
        Me.ButtonA1.Size = New System.Drawing.Size(102, 18)
        Me.ButtonA1.TabIndex = 25
        Me.ButtonA1.Text = "          ButtonA"
        Me.ButtonA1.UseVisualStyleBackColor = True
        '
        'ButtonB1
        '
        Me.ButtonB1.Location = New System.Drawing.Point(12, 274)
        Me.ButtonB1.Name = "ButtonB1"
        Me.ButtonB1.Size = New System.Drawing.Size(102, 18)
        Me.ButtonB1.TabIndex = 24
        Me.ButtonB1.Text = "          ButtonB"
        Me.ButtonB1.UseVisualStyleBackColor = True
        '
        'Music
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(408, 512)
        Me.Controls.Add(Me.ButtonCS1)
        Me.Controls.Add(Me.ButtonDS1)
        Me.Controls.Add(Me.ButtonFS1)
        Me.Controls.Add(Me.ButtonGS1)
        Me.Controls.Add(Me.ButtonAS1)
        Me.Controls.Add(Me.ButtonC1)
        Me.Controls.Add(Me.ButtonD1)
        Me.Controls.Add(Me.ButtonE1)
        Me.Controls.Add(Me.ButtonF1)
        Me.Controls.Add(Me.ButtonG1)
        Me.Controls.Add(Me.ButtonA1)
        Me.Controls.Add(Me.ButtonB1)
        Me.Controls.Add(Me.ButtonRest)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextMusicName)
        Me.Controls.Add(Me.CheckRec)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboOct)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboLen)
        Me.Controls.Add(Me.ButtonCS)
        Me.Controls.Add(Me.ButtonDS)
        Me.Controls.Add(Me.ButtonFS)
        Me.Controls.Add(Me.ButtonGS)
        Me.Controls.Add(Me.ButtonAS)
        Me.Controls.Add(Me.ButtonC)
        Me.Controls.Add(Me.ButtonD)
        Me.Controls.Add(Me.ButtonE)
        Me.Controls.Add(Me.ButtonF)
        Me.Controls.Add(Me.ButtonG)
        Me.Controls.Add(Me.ButtonA)
        Me.Controls.Add(Me.ButtonB)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Music"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Music"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonB As System.Windows.Forms.Button
    Friend WithEvents ButtonA As System.Windows.Forms.Button
    Friend WithEvents ButtonG As System.Windows.Forms.Button
    Friend WithEvents ButtonF As System.Windows.Forms.Button
    Friend WithEvents ButtonE As System.Windows.Forms.Button
    Friend WithEvents ButtonD As System.Windows.Forms.Button
    Friend WithEvents ButtonC As System.Windows.Forms.Button
    Friend WithEvents ButtonAS As System.Windows.Forms.Button
    Friend WithEvents ButtonGS As System.Windows.Forms.Button
    Friend WithEvents ButtonFS As System.Windows.Forms.Button
    Friend WithEvents ButtonDS As System.Windows.Forms.Button
    Friend WithEvents ButtonCS As System.Windows.Forms.Button
    Friend WithEvents ComboLen As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboOct As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents CheckRec As System.Windows.Forms.CheckBox
    Friend WithEvents TextMusicName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents ButtonRest As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ButtonCS1 As System.Windows.Forms.Button
    Friend WithEvents ButtonDS1 As System.Windows.Forms.Button
    Friend WithEvents ButtonFS1 As System.Windows.Forms.Button
    Friend WithEvents ButtonGS1 As System.Windows.Forms.Button
    Friend WithEvents ButtonAS1 As System.Windows.Forms.Button
    Friend WithEvents ButtonC1 As System.Windows.Forms.Button
    Friend WithEvents ButtonD1 As System.Windows.Forms.Button
    Friend WithEvents ButtonE1 As System.Windows.Forms.Button
    Friend WithEvents ButtonF1 As System.Windows.Forms.Button
    Friend WithEvents ButtonG1 As System.Windows.Forms.Button
    Friend WithEvents ButtonA1 As System.Windows.Forms.Button
    Friend WithEvents ButtonB1 As System.Windows.Forms.Button
End Class
