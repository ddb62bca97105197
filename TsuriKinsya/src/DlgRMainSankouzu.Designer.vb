<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgRMainSankouzu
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
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label49 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label51 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label53 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label55 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label57 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label58 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label60 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label61 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label62 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label63 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label65 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label67 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label68 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label69 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label70 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label64 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label71 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label66 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label50 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label52 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label54 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label56 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.tabTT = New System.Windows.Forms.TabPage
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.tclSankouzu = New System.Windows.Forms.TabControl
        Me.tabEN = New System.Windows.Forms.TabPage
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.tabTK = New System.Windows.Forms.TabPage
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.tabTT.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tclSankouzu.SuspendLayout()
        Me.tabEN.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTK.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(121, 92)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(41, 12)
        Label1.TabIndex = 1
        Label1.Text = "付属線"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(121, 112)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(53, 12)
        Label2.TabIndex = 2
        Label2.Text = "連結ﾛｰﾌﾟ"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(121, 129)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(41, 12)
        Label3.TabIndex = 3
        Label3.Text = "支持線"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(205, 75)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(41, 12)
        Label4.TabIndex = 1
        Label4.Text = "吊金車"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(288, 92)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(41, 12)
        Label5.TabIndex = 1
        Label5.Text = "自走器"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(353, 22)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(53, 12)
        Label6.TabIndex = 1
        Label6.Text = "展開方向"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label7.Location = New System.Drawing.Point(17, 22)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(56, 13)
        Label7.TabIndex = 1
        Label7.Text = "ケースA"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(203, 219)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(41, 12)
        Label8.TabIndex = 1
        Label8.Text = "吊金車"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(285, 237)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(41, 12)
        Label9.TabIndex = 1
        Label9.Text = "自走器"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(114, 236)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(53, 12)
        Label10.TabIndex = 2
        Label10.Text = "連結ﾛｰﾌﾟ"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(116, 256)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(41, 12)
        Label11.TabIndex = 3
        Label11.Text = "支持線"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label12.Location = New System.Drawing.Point(17, 166)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(56, 13)
        Label12.TabIndex = 1
        Label12.Text = "ケースB"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(32, 284)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(287, 12)
        Label13.TabIndex = 3
        Label13.Text = "注）連結ロープ = 付属線の場合は連結ロープとする"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(24, 312)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(449, 36)
        Label14.TabIndex = 3
        Label14.Text = "支　持　線：吊金車を支持するロープ（電力線）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連結ロープ：吊金車間を連結するロー" & _
            "プ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "付　属　線：吊金車展開時、回収時において吊金車内部に存在するロープ(電力線)"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(353, 166)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(53, 12)
        Label15.TabIndex = 1
        Label15.Text = "展開方向"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(163, 368)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(155, 12)
        Label16.TabIndex = 4
        Label16.Text = "<<　吊 金 車 参 考 例　>>"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(193, 399)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(41, 12)
        Label17.TabIndex = 3
        Label17.Text = "支持線"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(19, 440)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(53, 12)
        Label18.TabIndex = 3
        Label18.Text = "連結ﾛｰﾌﾟ"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(184, 581)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(41, 12)
        Label19.TabIndex = 3
        Label19.Text = "付属線"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(394, 391)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(41, 12)
        Label20.TabIndex = 3
        Label20.Text = "支持線"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(399, 582)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(53, 12)
        Label21.TabIndex = 3
        Label21.Text = "連結ﾛｰﾌﾟ"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label22.Location = New System.Drawing.Point(8, 392)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(56, 13)
        Label22.TabIndex = 1
        Label22.Text = "ケースA"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label23.Location = New System.Drawing.Point(272, 392)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(56, 13)
        Label23.TabIndex = 1
        Label23.Text = "ケースB"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label24.Location = New System.Drawing.Point(272, 376)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(56, 13)
        Label24.TabIndex = 10
        Label24.Text = "ケースB"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label25.Location = New System.Drawing.Point(17, 166)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(56, 13)
        Label25.TabIndex = 18
        Label25.Text = "ケースB"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label26.Location = New System.Drawing.Point(8, 376)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(56, 13)
        Label26.TabIndex = 17
        Label26.Text = "ケースA"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label27.Location = New System.Drawing.Point(17, 22)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(56, 13)
        Label27.TabIndex = 16
        Label27.Text = "ケースA"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(22, 544)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(53, 12)
        Label28.TabIndex = 23
        Label28.Text = "連結ﾛｰﾌﾟ"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(300, 400)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(41, 12)
        Label29.TabIndex = 22
        Label29.Text = "支持線"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(200, 386)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(41, 12)
        Label30.TabIndex = 21
        Label30.Text = "支持線"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(129, 256)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(41, 12)
        Label31.TabIndex = 25
        Label31.Text = "支持線"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(163, 360)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(155, 12)
        Label32.TabIndex = 28
        Label32.Text = "<<　吊 金 車 参 考 例　>>"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(24, 288)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(281, 60)
        Label33.TabIndex = 24
        Label33.Text = "支　持　線：吊金車を支持するロープ（電力線）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連結ロープ：吊金車間を連結するロー" & _
            "プ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "引　き　線：新設線延線時における引きロープ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "付　け　線：新設線延線時におけ" & _
            "る新設線(電力線)"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Location = New System.Drawing.Point(127, 127)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(41, 12)
        Label35.TabIndex = 26
        Label35.Text = "支持線"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(129, 236)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(41, 12)
        Label36.TabIndex = 19
        Label36.Text = "付け線"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(127, 107)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(53, 12)
        Label37.TabIndex = 20
        Label37.Text = "連結ﾛｰﾌﾟ"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Location = New System.Drawing.Point(185, 159)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(53, 12)
        Label38.TabIndex = 11
        Label38.Text = "延線方向"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Location = New System.Drawing.Point(185, 11)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(53, 12)
        Label39.TabIndex = 8
        Label39.Text = "延線方向"
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Location = New System.Drawing.Point(244, 88)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(59, 12)
        Label41.TabIndex = 14
        Label41.Text = "ｶｳﾝﾀｰｳｪｲﾄ"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Location = New System.Drawing.Point(281, 216)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(41, 12)
        Label42.TabIndex = 15
        Label42.Text = "吊金車"
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Location = New System.Drawing.Point(283, 67)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(41, 12)
        Label43.TabIndex = 12
        Label43.Text = "吊金車"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Location = New System.Drawing.Point(127, 88)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(41, 12)
        Label44.TabIndex = 13
        Label44.Text = "付け線"
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(361, 88)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(41, 12)
        Label45.TabIndex = 13
        Label45.Text = "引き線"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Location = New System.Drawing.Point(244, 236)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(59, 12)
        Label40.TabIndex = 14
        Label40.Text = "ｶｳﾝﾀｰｳｪｲﾄ"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(360, 236)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(41, 12)
        Label46.TabIndex = 13
        Label46.Text = "引き線"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(192, 579)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(41, 24)
        Label34.TabIndex = 21
        Label34.Text = "引き線" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "付け線"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(311, 577)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(41, 24)
        Label47.TabIndex = 21
        Label47.Text = "引き線" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "付け線"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label48.Location = New System.Drawing.Point(272, 378)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(56, 13)
        Label48.TabIndex = 10
        Label48.Text = "ケースB"
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label49.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label49.Location = New System.Drawing.Point(18, 152)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(56, 13)
        Label49.TabIndex = 18
        Label49.Text = "ケースB"
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label51.Location = New System.Drawing.Point(18, 16)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(56, 13)
        Label51.TabIndex = 16
        Label51.Text = "ケースA"
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Location = New System.Drawing.Point(400, 582)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(53, 12)
        Label53.TabIndex = 23
        Label53.Text = "連結ﾛｰﾌﾟ"
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Location = New System.Drawing.Point(394, 391)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(41, 12)
        Label55.TabIndex = 21
        Label55.Text = "支持線"
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Location = New System.Drawing.Point(158, 259)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(41, 12)
        Label57.TabIndex = 25
        Label57.Text = "支持線"
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Location = New System.Drawing.Point(163, 353)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(155, 12)
        Label58.TabIndex = 30
        Label58.Text = "<<　吊 金 車 参 考 例　>>"
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Location = New System.Drawing.Point(32, 284)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(287, 12)
        Label60.TabIndex = 27
        Label60.Text = "注）連結ロープ = 付属線の場合は連結ロープとする"
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.Location = New System.Drawing.Point(157, 137)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(41, 12)
        Label61.TabIndex = 29
        Label61.Text = "支持線"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Location = New System.Drawing.Point(156, 241)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(53, 12)
        Label62.TabIndex = 20
        Label62.Text = "連結ﾛｰﾌﾟ"
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Location = New System.Drawing.Point(157, 117)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(53, 12)
        Label63.TabIndex = 19
        Label63.Text = "連結ﾛｰﾌﾟ"
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Location = New System.Drawing.Point(79, 26)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(53, 12)
        Label65.TabIndex = 8
        Label65.Text = "回収方向"
        '
        'Label67
        '
        Label67.AutoSize = True
        Label67.Location = New System.Drawing.Point(366, 99)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(59, 12)
        Label67.TabIndex = 14
        Label67.Text = "端末ﾌﾞﾚｰｷ"
        '
        'Label68
        '
        Label68.AutoSize = True
        Label68.Location = New System.Drawing.Point(246, 222)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(41, 12)
        Label68.TabIndex = 15
        Label68.Text = "吊金車"
        '
        'Label69
        '
        Label69.AutoSize = True
        Label69.Location = New System.Drawing.Point(243, 81)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(41, 12)
        Label69.TabIndex = 12
        Label69.Text = "吊金車"
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Location = New System.Drawing.Point(157, 100)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(41, 12)
        Label70.TabIndex = 13
        Label70.Text = "付属線"
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Location = New System.Drawing.Point(79, 167)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(53, 12)
        Label64.TabIndex = 8
        Label64.Text = "回収方向"
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Location = New System.Drawing.Point(371, 241)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(59, 12)
        Label71.TabIndex = 14
        Label71.Text = "端末ﾌﾞﾚｰｷ"
        '
        'Label66
        '
        Label66.AutoSize = True
        Label66.Location = New System.Drawing.Point(24, 308)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(449, 36)
        Label66.TabIndex = 33
        Label66.Text = "支　持　線：吊金車を支持するロープ（電力線）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連結ロープ：吊金車間を連結するロー" & _
            "プ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "付　属　線：吊金車展開時、回収時において吊金車内部に存在するロープ(電力線)"
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label50.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label50.Location = New System.Drawing.Point(10, 378)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(56, 13)
        Label50.TabIndex = 34
        Label50.Text = "ケースA"
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(25, 536)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(53, 12)
        Label52.TabIndex = 37
        Label52.Text = "連結ﾛｰﾌﾟ"
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Location = New System.Drawing.Point(194, 583)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(41, 12)
        Label54.TabIndex = 36
        Label54.Text = "付属線"
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(202, 378)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(41, 12)
        Label56.TabIndex = 35
        Label56.Text = "支持線"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(402, 641)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 39
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'tabTT
        '
        Me.tabTT.BackColor = System.Drawing.Color.White
        Me.tabTT.Controls.Add(Label23)
        Me.tabTT.Controls.Add(Label12)
        Me.tabTT.Controls.Add(Label22)
        Me.tabTT.Controls.Add(Label7)
        Me.tabTT.Controls.Add(Label19)
        Me.tabTT.Controls.Add(Label21)
        Me.tabTT.Controls.Add(Label18)
        Me.tabTT.Controls.Add(Label20)
        Me.tabTT.Controls.Add(Label17)
        Me.tabTT.Controls.Add(Label11)
        Me.tabTT.Controls.Add(Label16)
        Me.tabTT.Controls.Add(Me.PictureBox4)
        Me.tabTT.Controls.Add(Me.PictureBox3)
        Me.tabTT.Controls.Add(Label14)
        Me.tabTT.Controls.Add(Label13)
        Me.tabTT.Controls.Add(Label3)
        Me.tabTT.Controls.Add(Label10)
        Me.tabTT.Controls.Add(Label2)
        Me.tabTT.Controls.Add(Label15)
        Me.tabTT.Controls.Add(Label6)
        Me.tabTT.Controls.Add(Label9)
        Me.tabTT.Controls.Add(Label5)
        Me.tabTT.Controls.Add(Label8)
        Me.tabTT.Controls.Add(Label4)
        Me.tabTT.Controls.Add(Label1)
        Me.tabTT.Controls.Add(Me.PictureBox2)
        Me.tabTT.Controls.Add(Me.PictureBox1)
        Me.tabTT.Location = New System.Drawing.Point(4, 21)
        Me.tabTT.Name = "tabTT"
        Me.tabTT.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTT.Size = New System.Drawing.Size(480, 615)
        Me.tabTT.TabIndex = 0
        Me.tabTT.Text = "■ 吊 金 車 展 開 時"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.TT_TK_CircleKinsya
        Me.PictureBox4.Location = New System.Drawing.Point(272, 392)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(200, 208)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 5
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.TT_XKinsya
        Me.PictureBox3.Location = New System.Drawing.Point(8, 384)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(248, 232)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.TTB_Tsurikin
        Me.PictureBox2.Location = New System.Drawing.Point(17, 152)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(436, 128)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.TTA_Tsurikin
        Me.PictureBox1.Location = New System.Drawing.Point(17, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(436, 144)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'tclSankouzu
        '
        Me.tclSankouzu.Controls.Add(Me.tabTT)
        Me.tclSankouzu.Controls.Add(Me.tabEN)
        Me.tclSankouzu.Controls.Add(Me.tabTK)
        Me.tclSankouzu.Location = New System.Drawing.Point(0, 0)
        Me.tclSankouzu.Name = "tclSankouzu"
        Me.tclSankouzu.SelectedIndex = 0
        Me.tclSankouzu.Size = New System.Drawing.Size(488, 640)
        Me.tclSankouzu.TabIndex = 40
        '
        'tabEN
        '
        Me.tabEN.BackColor = System.Drawing.Color.White
        Me.tabEN.Controls.Add(Label24)
        Me.tabEN.Controls.Add(Label25)
        Me.tabEN.Controls.Add(Label26)
        Me.tabEN.Controls.Add(Label27)
        Me.tabEN.Controls.Add(Label28)
        Me.tabEN.Controls.Add(Label29)
        Me.tabEN.Controls.Add(Label47)
        Me.tabEN.Controls.Add(Label34)
        Me.tabEN.Controls.Add(Label30)
        Me.tabEN.Controls.Add(Label31)
        Me.tabEN.Controls.Add(Label32)
        Me.tabEN.Controls.Add(Me.PictureBox5)
        Me.tabEN.Controls.Add(Me.PictureBox6)
        Me.tabEN.Controls.Add(Label33)
        Me.tabEN.Controls.Add(Label35)
        Me.tabEN.Controls.Add(Label36)
        Me.tabEN.Controls.Add(Label37)
        Me.tabEN.Controls.Add(Label38)
        Me.tabEN.Controls.Add(Label39)
        Me.tabEN.Controls.Add(Label40)
        Me.tabEN.Controls.Add(Label41)
        Me.tabEN.Controls.Add(Label42)
        Me.tabEN.Controls.Add(Label43)
        Me.tabEN.Controls.Add(Label46)
        Me.tabEN.Controls.Add(Label45)
        Me.tabEN.Controls.Add(Label44)
        Me.tabEN.Controls.Add(Me.PictureBox7)
        Me.tabEN.Controls.Add(Me.PictureBox8)
        Me.tabEN.Location = New System.Drawing.Point(4, 21)
        Me.tabEN.Name = "tabEN"
        Me.tabEN.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEN.Size = New System.Drawing.Size(480, 615)
        Me.tabEN.TabIndex = 1
        Me.tabEN.Text = "■ 延線(引き抜き)時"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.EN_CircleKinsya
        Me.PictureBox5.Location = New System.Drawing.Point(272, 408)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(200, 208)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 30
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.TK_XKinsya
        Me.PictureBox6.Location = New System.Drawing.Point(8, 384)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(256, 240)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 29
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.ENB_Tsurikin
        Me.PictureBox7.Location = New System.Drawing.Point(17, 152)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(436, 128)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 6
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.ENA_Tsurikin
        Me.PictureBox8.Location = New System.Drawing.Point(17, 8)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(436, 144)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 7
        Me.PictureBox8.TabStop = False
        '
        'tabTK
        '
        Me.tabTK.BackColor = System.Drawing.Color.White
        Me.tabTK.Controls.Add(Label50)
        Me.tabTK.Controls.Add(Label52)
        Me.tabTK.Controls.Add(Label54)
        Me.tabTK.Controls.Add(Label56)
        Me.tabTK.Controls.Add(Me.PictureBox10)
        Me.tabTK.Controls.Add(Label66)
        Me.tabTK.Controls.Add(Label48)
        Me.tabTK.Controls.Add(Label49)
        Me.tabTK.Controls.Add(Label51)
        Me.tabTK.Controls.Add(Label53)
        Me.tabTK.Controls.Add(Label55)
        Me.tabTK.Controls.Add(Label57)
        Me.tabTK.Controls.Add(Label58)
        Me.tabTK.Controls.Add(Me.PictureBox9)
        Me.tabTK.Controls.Add(Label60)
        Me.tabTK.Controls.Add(Label61)
        Me.tabTK.Controls.Add(Label62)
        Me.tabTK.Controls.Add(Label63)
        Me.tabTK.Controls.Add(Label64)
        Me.tabTK.Controls.Add(Label65)
        Me.tabTK.Controls.Add(Label71)
        Me.tabTK.Controls.Add(Label67)
        Me.tabTK.Controls.Add(Label68)
        Me.tabTK.Controls.Add(Label69)
        Me.tabTK.Controls.Add(Label70)
        Me.tabTK.Controls.Add(Me.PictureBox11)
        Me.tabTK.Controls.Add(Me.PictureBox12)
        Me.tabTK.Location = New System.Drawing.Point(4, 21)
        Me.tabTK.Name = "tabTK"
        Me.tabTK.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTK.Size = New System.Drawing.Size(480, 615)
        Me.tabTK.TabIndex = 2
        Me.tabTK.Text = "■ 吊 金 車 回 収 時"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.TK_XKinsya
        Me.PictureBox10.Location = New System.Drawing.Point(10, 376)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(256, 240)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 38
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.TT_TK_CircleKinsya
        Me.PictureBox9.Location = New System.Drawing.Point(272, 392)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(200, 208)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 31
        Me.PictureBox9.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.TKB_Tsurikin
        Me.PictureBox11.Location = New System.Drawing.Point(17, 152)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(436, 128)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox11.TabIndex = 6
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.TKA_Tsurikin
        Me.PictureBox12.Location = New System.Drawing.Point(17, 16)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(436, 144)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 7
        Me.PictureBox12.TabStop = False
        '
        'DlgRMainSankouzu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(485, 668)
        Me.Controls.Add(Me.tclSankouzu)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgRMainSankouzu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "参考図"
        Me.tabTT.ResumeLayout(False)
        Me.tabTT.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tclSankouzu.ResumeLayout(False)
        Me.tabEN.ResumeLayout(False)
        Me.tabEN.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTK.ResumeLayout(False)
        Me.tabTK.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents tabTT As System.Windows.Forms.TabPage
    Friend WithEvents tclSankouzu As System.Windows.Forms.TabControl
    Friend WithEvents tabEN As System.Windows.Forms.TabPage
    Friend WithEvents tabTK As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
End Class
