<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LinerSearch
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
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ComboOBJSize = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboTileSize = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextLinerSearch = New System.Windows.Forms.TextBox()
        Me.TextFlagValidate = New System.Windows.Forms.TextBox()
        Me.TextSyncRAMAndOBJ = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ComboMoveFrame = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextRAMFLAG = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextRAMX = New System.Windows.Forms.TextBox()
        Me.ComboAddX = New System.Windows.Forms.ComboBox()
        Me.TextRAMY = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboCount = New System.Windows.Forms.ComboBox()
        Me.ComboAddY = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextWaitFrame = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextMoveWaitFrame = New System.Windows.Forms.TextBox()
        Me.Tama0_X = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Tama0_Y = New System.Windows.Forms.TextBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Tama0_T = New System.Windows.Forms.TextBox()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RadioFrameType = New System.Windows.Forms.RadioButton()
        Me.RadioKeyType = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboKey = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ShowOBJNum = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ComboShowX = New System.Windows.Forms.TextBox()
        Me.ComboShowY = New System.Windows.Forms.TextBox()
        Me.ComboDelX = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(243, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "スプライトの出現の線形探索などの処理を行います"
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(531, 440)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(86, 19)
        Me.ButtonOK.TabIndex = 1
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ComboOBJSize
        '
        Me.ComboOBJSize.FormattingEnabled = True
        Me.ComboOBJSize.Location = New System.Drawing.Point(31, 133)
        Me.ComboOBJSize.Name = "ComboOBJSize"
        Me.ComboOBJSize.Size = New System.Drawing.Size(109, 20)
        Me.ComboOBJSize.TabIndex = 2
        Me.ComboOBJSize.Text = "8x8"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(146, 141)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "のサイズのスプライトを"
        '
        'ComboTileSize
        '
        Me.ComboTileSize.FormattingEnabled = True
        Me.ComboTileSize.Location = New System.Drawing.Point(31, 175)
        Me.ComboTileSize.Name = "ComboTileSize"
        Me.ComboTileSize.Size = New System.Drawing.Size(43, 20)
        Me.ComboTileSize.TabIndex = 10
        Me.ComboTileSize.Text = "3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(80, 183)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 12)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "のタイルを使用して"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(37, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(147, 12)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "左上のOBJパターンテーブルの"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(324, 36)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 12)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "スプライトは"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(414, 59)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 12)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "、"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(506, 59)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 12)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "の座標に発生して"
        '
        'TextLinerSearch
        '
        Me.TextLinerSearch.Location = New System.Drawing.Point(186, 319)
        Me.TextLinerSearch.Name = "TextLinerSearch"
        Me.TextLinerSearch.Size = New System.Drawing.Size(109, 19)
        Me.TextLinerSearch.TabIndex = 53
        Me.TextLinerSearch.Text = "Jiki_Shot"
        '
        'TextFlagValidate
        '
        Me.TextFlagValidate.Location = New System.Drawing.Point(187, 345)
        Me.TextFlagValidate.Name = "TextFlagValidate"
        Me.TextFlagValidate.Size = New System.Drawing.Size(108, 19)
        Me.TextFlagValidate.TabIndex = 54
        Me.TextFlagValidate.Text = "Jiki_MoveShot"
        '
        'TextSyncRAMAndOBJ
        '
        Me.TextSyncRAMAndOBJ.Location = New System.Drawing.Point(187, 368)
        Me.TextSyncRAMAndOBJ.Name = "TextSyncRAMAndOBJ"
        Me.TextSyncRAMAndOBJ.Size = New System.Drawing.Size(108, 19)
        Me.TextSyncRAMAndOBJ.TabIndex = 55
        Me.TextSyncRAMAndOBJ.Text = "DrawJikiTama"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(33, 319)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 12)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = "線形探索するラベル"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(14, 345)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(171, 12)
        Me.Label24.TabIndex = 57
        Me.Label24.Text = "フラグが有効なら動かすループラベル"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(44, 283)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(0, 12)
        Me.Label25.TabIndex = 58
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(14, 368)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(147, 12)
        Me.Label26.TabIndex = 59
        Me.Label26.Text = "OBJとRAM変数の同期ラベル"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(36, 393)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(91, 12)
        Me.Label27.TabIndex = 60
        Me.Label27.Text = "RAMフラグ変数名"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(36, 422)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(85, 12)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "RAMX座標変数"
        '
        'ComboMoveFrame
        '
        Me.ComboMoveFrame.FormattingEnabled = True
        Me.ComboMoveFrame.Location = New System.Drawing.Point(26, 14)
        Me.ComboMoveFrame.Name = "ComboMoveFrame"
        Me.ComboMoveFrame.Size = New System.Drawing.Size(63, 20)
        Me.ComboMoveFrame.TabIndex = 0
        Me.ComboMoveFrame.Text = "30"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(36, 447)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(85, 12)
        Me.Label29.TabIndex = 62
        Me.Label29.Text = "RAMY座標変数"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(95, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(75, 12)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "フレームに一回"
        '
        'TextRAMFLAG
        '
        Me.TextRAMFLAG.Location = New System.Drawing.Point(187, 393)
        Me.TextRAMFLAG.Name = "TextRAMFLAG"
        Me.TextRAMFLAG.Size = New System.Drawing.Size(107, 19)
        Me.TextRAMFLAG.TabIndex = 63
        Me.TextRAMFLAG.Text = "Tama_Flag"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(326, 262)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(12, 12)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "X"
        '
        'TextRAMX
        '
        Me.TextRAMX.Location = New System.Drawing.Point(186, 419)
        Me.TextRAMX.Name = "TextRAMX"
        Me.TextRAMX.Size = New System.Drawing.Size(108, 19)
        Me.TextRAMX.TabIndex = 64
        Me.TextRAMX.Text = "Tama_X"
        '
        'ComboAddX
        '
        Me.ComboAddX.FormattingEnabled = True
        Me.ComboAddX.Location = New System.Drawing.Point(344, 259)
        Me.ComboAddX.Name = "ComboAddX"
        Me.ComboAddX.Size = New System.Drawing.Size(58, 20)
        Me.ComboAddX.TabIndex = 3
        Me.ComboAddX.Text = "0"
        '
        'TextRAMY
        '
        Me.TextRAMY.Location = New System.Drawing.Point(187, 444)
        Me.TextRAMY.Name = "TextRAMY"
        Me.TextRAMY.Size = New System.Drawing.Size(108, 19)
        Me.TextRAMY.TabIndex = 65
        Me.TextRAMY.Text = "Tama_Y"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(408, 261)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(12, 12)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Y"
        '
        'ComboCount
        '
        Me.ComboCount.FormattingEnabled = True
        Me.ComboCount.Location = New System.Drawing.Point(34, 292)
        Me.ComboCount.Name = "ComboCount"
        Me.ComboCount.Size = New System.Drawing.Size(114, 20)
        Me.ComboCount.TabIndex = 66
        Me.ComboCount.Text = "3"
        '
        'ComboAddY
        '
        Me.ComboAddY.FormattingEnabled = True
        Me.ComboAddY.Location = New System.Drawing.Point(426, 258)
        Me.ComboAddY.Name = "ComboAddY"
        Me.ComboAddY.Size = New System.Drawing.Size(61, 20)
        Me.ComboAddY.TabIndex = 5
        Me.ComboAddY.Text = "2"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(154, 295)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(93, 12)
        Me.Label30.TabIndex = 67
        Me.Label30.Text = "個同時に表示する"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(493, 259)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 12)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "加算する"
        '
        'TextWaitFrame
        '
        Me.TextWaitFrame.Location = New System.Drawing.Point(436, 292)
        Me.TextWaitFrame.Name = "TextWaitFrame"
        Me.TextWaitFrame.Size = New System.Drawing.Size(100, 19)
        Me.TextWaitFrame.TabIndex = 68
        Me.TextWaitFrame.Text = "frame"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(296, 295)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(134, 12)
        Me.Label9.TabIndex = 69
        Me.Label9.Text = "線形探索のフレームの変数"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(293, 237)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(174, 12)
        Me.Label13.TabIndex = 70
        Me.Label13.Text = "移動するフレームの待ち回数の変数"
        '
        'TextMoveWaitFrame
        '
        Me.TextMoveWaitFrame.Location = New System.Drawing.Point(473, 234)
        Me.TextMoveWaitFrame.Name = "TextMoveWaitFrame"
        Me.TextMoveWaitFrame.Size = New System.Drawing.Size(94, 19)
        Me.TextMoveWaitFrame.TabIndex = 71
        Me.TextMoveWaitFrame.Text = "5"
        '
        'Tama0_X
        '
        Me.Tama0_X.Location = New System.Drawing.Point(508, 363)
        Me.Tama0_X.Name = "Tama0_X"
        Me.Tama0_X.Size = New System.Drawing.Size(109, 19)
        Me.Tama0_X.TabIndex = 72
        Me.Tama0_X.Text = "Tama0_X"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(448, 363)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(39, 12)
        Me.Label15.TabIndex = 73
        Me.Label15.Text = "OBJ_X"
        '
        'Tama0_Y
        '
        Me.Tama0_Y.Location = New System.Drawing.Point(508, 389)
        Me.Tama0_Y.Name = "Tama0_Y"
        Me.Tama0_Y.Size = New System.Drawing.Size(109, 19)
        Me.Tama0_Y.TabIndex = 74
        Me.Tama0_Y.Text = "Tama0_Y"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(448, 389)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(39, 12)
        Me.Label162.TabIndex = 75
        Me.Label162.Text = "OBJ_Y"
        '
        'Tama0_T
        '
        Me.Tama0_T.Location = New System.Drawing.Point(508, 414)
        Me.Tama0_T.Name = "Tama0_T"
        Me.Tama0_T.Size = New System.Drawing.Size(109, 19)
        Me.Tama0_T.TabIndex = 76
        Me.Tama0_T.Text = "Tama0_T"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(448, 414)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(51, 12)
        Me.Label172.TabIndex = 77
        Me.Label172.Text = "OBJ_Tile"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(39, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 78
        Me.Label2.Text = "発生条件"
        '
        'RadioFrameType
        '
        Me.RadioFrameType.AutoSize = True
        Me.RadioFrameType.Checked = True
        Me.RadioFrameType.Location = New System.Drawing.Point(6, 21)
        Me.RadioFrameType.Name = "RadioFrameType"
        Me.RadioFrameType.Size = New System.Drawing.Size(14, 13)
        Me.RadioFrameType.TabIndex = 79
        Me.RadioFrameType.TabStop = True
        Me.RadioFrameType.UseVisualStyleBackColor = True
        '
        'RadioKeyType
        '
        Me.RadioKeyType.AutoSize = True
        Me.RadioKeyType.Location = New System.Drawing.Point(7, 41)
        Me.RadioKeyType.Name = "RadioKeyType"
        Me.RadioKeyType.Size = New System.Drawing.Size(114, 16)
        Me.RadioKeyType.TabIndex = 80
        Me.RadioKeyType.Text = "キーを一瞬押したら"
        Me.RadioKeyType.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboKey)
        Me.GroupBox1.Controls.Add(Me.ComboMoveFrame)
        Me.GroupBox1.Controls.Add(Me.RadioKeyType)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.RadioFrameType)
        Me.GroupBox1.Location = New System.Drawing.Point(31, 51)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(263, 63)
        Me.GroupBox1.TabIndex = 81
        Me.GroupBox1.TabStop = False
        '
        'ComboKey
        '
        Me.ComboKey.FormattingEnabled = True
        Me.ComboKey.Location = New System.Drawing.Point(125, 39)
        Me.ComboKey.Name = "ComboKey"
        Me.ComboKey.Size = New System.Drawing.Size(116, 20)
        Me.ComboKey.TabIndex = 81
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(506, 345)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(63, 12)
        Me.Label19.TabIndex = 84
        Me.Label19.Text = "先頭の変数"
        '
        'ShowOBJNum
        '
        Me.ShowOBJNum.FormattingEnabled = True
        Me.ShowOBJNum.Location = New System.Drawing.Point(439, 81)
        Me.ShowOBJNum.Name = "ShowOBJNum"
        Me.ShowOBJNum.Size = New System.Drawing.Size(60, 20)
        Me.ShowOBJNum.TabIndex = 86
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(506, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 12)
        Me.Label4.TabIndex = 87
        Me.Label4.Text = "の座標に出現する"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(347, 88)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(91, 16)
        Me.CheckBox1.TabIndex = 88
        Me.CheckBox1.Text = "スプライト番号"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ComboShowX
        '
        Me.ComboShowX.Location = New System.Drawing.Point(345, 51)
        Me.ComboShowX.Name = "ComboShowX"
        Me.ComboShowX.Size = New System.Drawing.Size(63, 19)
        Me.ComboShowX.TabIndex = 89
        Me.ComboShowX.Text = "128"
        '
        'ComboShowY
        '
        Me.ComboShowY.Location = New System.Drawing.Point(433, 51)
        Me.ComboShowY.Name = "ComboShowY"
        Me.ComboShowY.Size = New System.Drawing.Size(62, 19)
        Me.ComboShowY.TabIndex = 90
        Me.ComboShowY.Text = "5"
        '
        'ComboDelX
        '
        Me.ComboDelX.FormattingEnabled = True
        Me.ComboDelX.Location = New System.Drawing.Point(342, 141)
        Me.ComboDelX.Name = "ComboDelX"
        Me.ComboDelX.Size = New System.Drawing.Size(78, 20)
        Me.ComboDelX.TabIndex = 91
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(324, 126)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 92
        Me.Label5.Text = "消滅条件"
        '
        'LinerSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(628, 473)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboDelX)
        Me.Controls.Add(Me.ComboShowY)
        Me.Controls.Add(Me.ComboShowX)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ShowOBJNum)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.Tama0_T)
        Me.Controls.Add(Me.Label162)
        Me.Controls.Add(Me.Tama0_Y)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Tama0_X)
        Me.Controls.Add(Me.TextMoveWaitFrame)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextWaitFrame)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.ComboAddY)
        Me.Controls.Add(Me.ComboCount)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextRAMY)
        Me.Controls.Add(Me.ComboAddX)
        Me.Controls.Add(Me.TextRAMX)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextRAMFLAG)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextSyncRAMAndOBJ)
        Me.Controls.Add(Me.TextFlagValidate)
        Me.Controls.Add(Me.TextLinerSearch)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboTileSize)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboOBJSize)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LinerSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LinerSearch"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ComboOBJSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboTileSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextLinerSearch As System.Windows.Forms.TextBox
    Friend WithEvents TextFlagValidate As System.Windows.Forms.TextBox
    Friend WithEvents TextSyncRAMAndOBJ As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ComboMoveFrame As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextRAMFLAG As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextRAMX As System.Windows.Forms.TextBox
    Friend WithEvents ComboAddX As System.Windows.Forms.ComboBox
    Friend WithEvents TextRAMY As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboCount As System.Windows.Forms.ComboBox
    Friend WithEvents ComboAddY As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextWaitFrame As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextMoveWaitFrame As System.Windows.Forms.TextBox
    Friend WithEvents Tama0_X As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Tama0_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Tama0_T As System.Windows.Forms.TextBox
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioFrameType As System.Windows.Forms.RadioButton
    Friend WithEvents RadioKeyType As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboKey As System.Windows.Forms.ComboBox
    Friend WithEvents ShowOBJNum As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboShowX As System.Windows.Forms.TextBox
    Friend WithEvents ComboShowY As System.Windows.Forms.TextBox
    Friend WithEvents ComboDelX As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
