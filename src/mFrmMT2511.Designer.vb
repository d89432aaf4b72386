Partial Class mFrmMT2511
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lbl店舗 = New System.Windows.Forms.Label()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel()
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.lbl処理区分 = New System.Windows.Forms.Label()
        Me.txt店舗From = New NnsTextBox.NnsTextBox()
        Me.txt店舗To = New NnsTextBox.NnsTextBox()
        Me.lbl店舗から = New System.Windows.Forms.Label()
        Me.lbl店舗NmFrom = New System.Windows.Forms.Label()
        Me.lbl店舗NmTo = New System.Windows.Forms.Label()
        Me.lbl店舗Note = New System.Windows.Forms.Label()
        Me.cbo店舗To = New System.Windows.Forms.ComboBox()
        Me.cbo店舗From = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtKINGAKU_30 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_29 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_28 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_27 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_26 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_25 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_24 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_23 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_22 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_21 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_20 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_19 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_18 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_17 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_16 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_45 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_44 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_43 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_42 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_41 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_40 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_39 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_38 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_37 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_36 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_35 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_34 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_33 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_32 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_31 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_15 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_14 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_13 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_12 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_11 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_10 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_09 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_08 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_07 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_06 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_05 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_04 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_03 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_02 = New System.Windows.Forms.TextBox()
        Me.TxtKINGAKU_01 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_45 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_44 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_43 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_42 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_41 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_40 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_39 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_38 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_37 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_36 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_35 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_34 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_33 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_32 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_31 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_30 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_29 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_28 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_27 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_26 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_25 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_24 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_23 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_22 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_21 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_20 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_19 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_18 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_17 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_16 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_15 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_14 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_13 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_12 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_11 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_10 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_09 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_08 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_07 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_06 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_05 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_04 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_03 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_02 = New System.Windows.Forms.TextBox()
        Me.TxtKYAKU_01 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_45 = New System.Windows.Forms.TextBox()
        Me.lblNAME_45 = New System.Windows.Forms.Label()
        Me.txtTENPO_45 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_44 = New System.Windows.Forms.TextBox()
        Me.lblNAME_44 = New System.Windows.Forms.Label()
        Me.txtTENPO_44 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_43 = New System.Windows.Forms.TextBox()
        Me.lblNAME_43 = New System.Windows.Forms.Label()
        Me.txtTENPO_43 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_42 = New System.Windows.Forms.TextBox()
        Me.lblNAME_42 = New System.Windows.Forms.Label()
        Me.txtTENPO_42 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_41 = New System.Windows.Forms.TextBox()
        Me.lblNAME_41 = New System.Windows.Forms.Label()
        Me.txtTENPO_41 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_40 = New System.Windows.Forms.TextBox()
        Me.lblNAME_40 = New System.Windows.Forms.Label()
        Me.txtTENPO_40 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_39 = New System.Windows.Forms.TextBox()
        Me.lblNAME_39 = New System.Windows.Forms.Label()
        Me.txtTENPO_39 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_38 = New System.Windows.Forms.TextBox()
        Me.lblNAME_38 = New System.Windows.Forms.Label()
        Me.txtTENPO_38 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_37 = New System.Windows.Forms.TextBox()
        Me.lblNAME_37 = New System.Windows.Forms.Label()
        Me.txtTENPO_37 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_36 = New System.Windows.Forms.TextBox()
        Me.lblNAME_36 = New System.Windows.Forms.Label()
        Me.txtTENPO_36 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_35 = New System.Windows.Forms.TextBox()
        Me.lblNAME_35 = New System.Windows.Forms.Label()
        Me.txtTENPO_35 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_34 = New System.Windows.Forms.TextBox()
        Me.lblNAME_34 = New System.Windows.Forms.Label()
        Me.txtTENPO_34 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_33 = New System.Windows.Forms.TextBox()
        Me.lblNAME_33 = New System.Windows.Forms.Label()
        Me.txtTENPO_33 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_32 = New System.Windows.Forms.TextBox()
        Me.lblNAME_32 = New System.Windows.Forms.Label()
        Me.txtTENPO_32 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_31 = New System.Windows.Forms.TextBox()
        Me.lblNAME_31 = New System.Windows.Forms.Label()
        Me.txtTENPO_31 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtKOSU_30 = New System.Windows.Forms.TextBox()
        Me.lblNAME_30 = New System.Windows.Forms.Label()
        Me.txtTENPO_30 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_29 = New System.Windows.Forms.TextBox()
        Me.lblNAME_29 = New System.Windows.Forms.Label()
        Me.txtTENPO_29 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_28 = New System.Windows.Forms.TextBox()
        Me.lblNAME_28 = New System.Windows.Forms.Label()
        Me.txtTENPO_28 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_27 = New System.Windows.Forms.TextBox()
        Me.lblNAME_27 = New System.Windows.Forms.Label()
        Me.txtTENPO_27 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_26 = New System.Windows.Forms.TextBox()
        Me.lblNAME_26 = New System.Windows.Forms.Label()
        Me.txtTENPO_26 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_25 = New System.Windows.Forms.TextBox()
        Me.lblNAME_25 = New System.Windows.Forms.Label()
        Me.txtTENPO_25 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_24 = New System.Windows.Forms.TextBox()
        Me.lblNAME_24 = New System.Windows.Forms.Label()
        Me.txtTENPO_24 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_23 = New System.Windows.Forms.TextBox()
        Me.lblNAME_23 = New System.Windows.Forms.Label()
        Me.txtTENPO_23 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_22 = New System.Windows.Forms.TextBox()
        Me.lblNAME_22 = New System.Windows.Forms.Label()
        Me.txtTENPO_22 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_21 = New System.Windows.Forms.TextBox()
        Me.lblNAME_21 = New System.Windows.Forms.Label()
        Me.txtTENPO_21 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_20 = New System.Windows.Forms.TextBox()
        Me.lblNAME_20 = New System.Windows.Forms.Label()
        Me.txtTENPO_20 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_19 = New System.Windows.Forms.TextBox()
        Me.lblNAME_19 = New System.Windows.Forms.Label()
        Me.txtTENPO_19 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_18 = New System.Windows.Forms.TextBox()
        Me.lblNAME_18 = New System.Windows.Forms.Label()
        Me.txtTENPO_18 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_17 = New System.Windows.Forms.TextBox()
        Me.lblNAME_17 = New System.Windows.Forms.Label()
        Me.txtTENPO_17 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_16 = New System.Windows.Forms.TextBox()
        Me.lblNAME_16 = New System.Windows.Forms.Label()
        Me.txtTENPO_16 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_15 = New System.Windows.Forms.TextBox()
        Me.lblNAME_15 = New System.Windows.Forms.Label()
        Me.txtTENPO_15 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_14 = New System.Windows.Forms.TextBox()
        Me.lblNAME_14 = New System.Windows.Forms.Label()
        Me.txtTENPO_14 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_13 = New System.Windows.Forms.TextBox()
        Me.lblNAME_13 = New System.Windows.Forms.Label()
        Me.txtTENPO_13 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_12 = New System.Windows.Forms.TextBox()
        Me.lblNAME_12 = New System.Windows.Forms.Label()
        Me.txtTENPO_12 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_11 = New System.Windows.Forms.TextBox()
        Me.lblNAME_11 = New System.Windows.Forms.Label()
        Me.txtTENPO_11 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_10 = New System.Windows.Forms.TextBox()
        Me.lblNAME_10 = New System.Windows.Forms.Label()
        Me.txtTENPO_10 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_09 = New System.Windows.Forms.TextBox()
        Me.lblNAME_09 = New System.Windows.Forms.Label()
        Me.txtTENPO_09 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_08 = New System.Windows.Forms.TextBox()
        Me.lblNAME_08 = New System.Windows.Forms.Label()
        Me.txtTENPO_08 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_07 = New System.Windows.Forms.TextBox()
        Me.lblNAME_07 = New System.Windows.Forms.Label()
        Me.txtTENPO_07 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_06 = New System.Windows.Forms.TextBox()
        Me.lblNAME_06 = New System.Windows.Forms.Label()
        Me.txtTENPO_06 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_05 = New System.Windows.Forms.TextBox()
        Me.lblNAME_05 = New System.Windows.Forms.Label()
        Me.txtTENPO_05 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_04 = New System.Windows.Forms.TextBox()
        Me.lblNAME_04 = New System.Windows.Forms.Label()
        Me.txtTENPO_04 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_03 = New System.Windows.Forms.TextBox()
        Me.lblNAME_03 = New System.Windows.Forms.Label()
        Me.txtTENPO_03 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_02 = New System.Windows.Forms.TextBox()
        Me.lblNAME_02 = New System.Windows.Forms.Label()
        Me.txtTENPO_02 = New System.Windows.Forms.TextBox()
        Me.txtKOSU_01 = New System.Windows.Forms.TextBox()
        Me.lblNAME_01 = New System.Windows.Forms.Label()
        Me.txtTENPO_01 = New System.Windows.Forms.TextBox()
        Me.lbl日付 = New System.Windows.Forms.Label()
        Me.txt日付From = New NnsTextBox.NnsTextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.lbl時間 = New System.Windows.Forms.Label()
        Me.txt時間From = New NnsTextBox.NnsTextBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl店舗
        '
        Me.lbl店舗.BackColor = System.Drawing.Color.Transparent
        Me.lbl店舗.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗.Enabled = False
        Me.lbl店舗.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗.Location = New System.Drawing.Point(12, 114)
        Me.lbl店舗.Name = "lbl店舗"
        Me.lbl店舗.Size = New System.Drawing.Size(150, 28)
        Me.lbl店舗.TabIndex = 0
        Me.lbl店舗.Text = "店舗:"
        Me.lbl店舗.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl店舗.Visible = False
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(1, 616)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1012, 100)
        Me.CntFP.TabIndex = 0
        Me.CntFP.TabStop = False
        '
        'CntHP
        '
        Me.CntHP.Location = New System.Drawing.Point(0, -4)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1012, 96)
        Me.CntHP.TabIndex = 0
        Me.CntHP.TabStop = False
        '
        'lbl処理区分
        '
        Me.lbl処理区分.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl処理区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl処理区分.Location = New System.Drawing.Point(4, 60)
        Me.lbl処理区分.Name = "lbl処理区分"
        Me.lbl処理区分.Size = New System.Drawing.Size(253, 28)
        Me.lbl処理区分.TabIndex = 0
        Me.lbl処理区分.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txt店舗From
        '
        Me.txt店舗From.Enabled = False
        Me.txt店舗From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt店舗From.Location = New System.Drawing.Point(168, 108)
        Me.txt店舗From.MaxLength = 5
        Me.txt店舗From.Name = "txt店舗From"
        Me.txt店舗From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NONE
        Me.txt店舗From.NnsDecimal = 0
        Me.txt店舗From.NnsDefault = ""
        Me.txt店舗From.NnsErrValue = False
        Me.txt店舗From.NnsExitCheck = True
        Me.txt店舗From.NnsFormat = "####0"
        Me.txt店舗From.NnsMaxByte = 5
        Me.txt店舗From.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt店舗From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC
        Me.txt店舗From.NnsMsg = "入力は 0-99999 です。"
        Me.txt店舗From.NnsNextFocus = True
        Me.txt店舗From.NnsOnlyChar = ""
        Me.txt店舗From.NnsSelAll = True
        Me.txt店舗From.Nnsﾏｲﾅｽ = False
        Me.txt店舗From.Size = New System.Drawing.Size(183, 28)
        Me.txt店舗From.TabIndex = 4
        Me.txt店舗From.Tag = "5"
        Me.txt店舗From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt店舗From.Visible = False
        '
        'txt店舗To
        '
        Me.txt店舗To.Enabled = False
        Me.txt店舗To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt店舗To.Location = New System.Drawing.Point(515, 108)
        Me.txt店舗To.MaxLength = 5
        Me.txt店舗To.Name = "txt店舗To"
        Me.txt店舗To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NONE
        Me.txt店舗To.NnsDecimal = 0
        Me.txt店舗To.NnsDefault = ""
        Me.txt店舗To.NnsErrValue = False
        Me.txt店舗To.NnsExitCheck = True
        Me.txt店舗To.NnsFormat = "####0"
        Me.txt店舗To.NnsMaxByte = 5
        Me.txt店舗To.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt店舗To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC
        Me.txt店舗To.NnsMsg = "入力は 0-99999 です。"
        Me.txt店舗To.NnsNextFocus = True
        Me.txt店舗To.NnsOnlyChar = ""
        Me.txt店舗To.NnsSelAll = True
        Me.txt店舗To.Nnsﾏｲﾅｽ = False
        Me.txt店舗To.Size = New System.Drawing.Size(183, 28)
        Me.txt店舗To.TabIndex = 76
        Me.txt店舗To.Tag = "6"
        Me.txt店舗To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt店舗To.Visible = False
        '
        'lbl店舗から
        '
        Me.lbl店舗から.BackColor = System.Drawing.Color.Transparent
        Me.lbl店舗から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗から.Enabled = False
        Me.lbl店舗から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗から.Location = New System.Drawing.Point(436, 109)
        Me.lbl店舗から.Name = "lbl店舗から"
        Me.lbl店舗から.Size = New System.Drawing.Size(30, 28)
        Me.lbl店舗から.TabIndex = 87
        Me.lbl店舗から.Text = "～"
        Me.lbl店舗から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl店舗から.Visible = False
        '
        'lbl店舗NmFrom
        '
        Me.lbl店舗NmFrom.AutoEllipsis = True
        Me.lbl店舗NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗NmFrom.Enabled = False
        Me.lbl店舗NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl店舗NmFrom.Location = New System.Drawing.Point(168, 136)
        Me.lbl店舗NmFrom.Name = "lbl店舗NmFrom"
        Me.lbl店舗NmFrom.Size = New System.Drawing.Size(202, 28)
        Me.lbl店舗NmFrom.TabIndex = 150
        Me.lbl店舗NmFrom.Text = "test1"
        Me.lbl店舗NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl店舗NmFrom.Visible = False
        '
        'lbl店舗NmTo
        '
        Me.lbl店舗NmTo.AutoEllipsis = True
        Me.lbl店舗NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗NmTo.Enabled = False
        Me.lbl店舗NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl店舗NmTo.Location = New System.Drawing.Point(524, 136)
        Me.lbl店舗NmTo.Name = "lbl店舗NmTo"
        Me.lbl店舗NmTo.Size = New System.Drawing.Size(202, 28)
        Me.lbl店舗NmTo.TabIndex = 160
        Me.lbl店舗NmTo.Text = "test1"
        Me.lbl店舗NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl店舗NmTo.Visible = False
        '
        'lbl店舗Note
        '
        Me.lbl店舗Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl店舗Note.Enabled = False
        Me.lbl店舗Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗Note.Location = New System.Drawing.Point(168, 133)
        Me.lbl店舗Note.Name = "lbl店舗Note"
        Me.lbl店舗Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl店舗Note.TabIndex = 170
        Me.lbl店舗Note.Text = "note"
        Me.lbl店舗Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl店舗Note.Visible = False
        '
        'cbo店舗To
        '
        ' Not editable: under Mono the text part of a 20-pixel editable combo loops forever scrolling to its caret.
        Me.cbo店舗To.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo店舗To.Enabled = False
        Me.cbo店舗To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo店舗To.FormattingEnabled = True
        Me.cbo店舗To.IntegralHeight = False
        Me.cbo店舗To.Location = New System.Drawing.Point(700, 104)
        Me.cbo店舗To.Name = "cbo店舗To"
        Me.cbo店舗To.Size = New System.Drawing.Size(20, 28)
        Me.cbo店舗To.TabIndex = 283
        Me.cbo店舗To.Visible = False
        '
        'cbo店舗From
        '
        ' Not editable: under Mono the text part of a 20-pixel editable combo loops forever scrolling to its caret.
        Me.cbo店舗From.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo店舗From.Enabled = False
        Me.cbo店舗From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo店舗From.FormattingEnabled = True
        Me.cbo店舗From.IntegralHeight = False
        Me.cbo店舗From.Location = New System.Drawing.Point(352, 108)
        Me.cbo店舗From.Name = "cbo店舗From"
        Me.cbo店舗From.Size = New System.Drawing.Size(20, 28)
        Me.cbo店舗From.TabIndex = 270
        Me.cbo店舗From.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_30)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_29)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_28)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_27)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_26)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_25)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_24)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_23)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_22)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_21)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_20)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_19)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_18)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_17)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_16)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_45)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_44)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_43)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_42)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_41)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_40)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_39)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_38)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_37)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_36)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_35)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_34)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_33)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_32)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_31)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_15)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_14)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_13)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_12)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_11)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_10)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_09)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_08)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_07)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_06)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_05)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_04)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_03)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_02)
        Me.Panel1.Controls.Add(Me.TxtKINGAKU_01)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_45)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_44)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_43)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_42)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_41)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_40)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_39)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_38)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_37)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_36)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_35)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_34)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_33)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_32)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_31)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_30)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_29)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_28)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_27)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_26)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_25)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_24)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_23)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_22)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_21)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_20)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_19)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_18)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_17)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_16)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_15)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_14)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_13)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_12)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_11)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_10)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_09)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_08)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_07)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_06)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_05)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_04)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_03)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_02)
        Me.Panel1.Controls.Add(Me.TxtKYAKU_01)
        Me.Panel1.Controls.Add(Me.txtKOSU_45)
        Me.Panel1.Controls.Add(Me.lblNAME_45)
        Me.Panel1.Controls.Add(Me.txtTENPO_45)
        Me.Panel1.Controls.Add(Me.txtKOSU_44)
        Me.Panel1.Controls.Add(Me.lblNAME_44)
        Me.Panel1.Controls.Add(Me.txtTENPO_44)
        Me.Panel1.Controls.Add(Me.txtKOSU_43)
        Me.Panel1.Controls.Add(Me.lblNAME_43)
        Me.Panel1.Controls.Add(Me.txtTENPO_43)
        Me.Panel1.Controls.Add(Me.txtKOSU_42)
        Me.Panel1.Controls.Add(Me.lblNAME_42)
        Me.Panel1.Controls.Add(Me.txtTENPO_42)
        Me.Panel1.Controls.Add(Me.txtKOSU_41)
        Me.Panel1.Controls.Add(Me.lblNAME_41)
        Me.Panel1.Controls.Add(Me.txtTENPO_41)
        Me.Panel1.Controls.Add(Me.txtKOSU_40)
        Me.Panel1.Controls.Add(Me.lblNAME_40)
        Me.Panel1.Controls.Add(Me.txtTENPO_40)
        Me.Panel1.Controls.Add(Me.txtKOSU_39)
        Me.Panel1.Controls.Add(Me.lblNAME_39)
        Me.Panel1.Controls.Add(Me.txtTENPO_39)
        Me.Panel1.Controls.Add(Me.txtKOSU_38)
        Me.Panel1.Controls.Add(Me.lblNAME_38)
        Me.Panel1.Controls.Add(Me.txtTENPO_38)
        Me.Panel1.Controls.Add(Me.txtKOSU_37)
        Me.Panel1.Controls.Add(Me.lblNAME_37)
        Me.Panel1.Controls.Add(Me.txtTENPO_37)
        Me.Panel1.Controls.Add(Me.txtKOSU_36)
        Me.Panel1.Controls.Add(Me.lblNAME_36)
        Me.Panel1.Controls.Add(Me.txtTENPO_36)
        Me.Panel1.Controls.Add(Me.txtKOSU_35)
        Me.Panel1.Controls.Add(Me.lblNAME_35)
        Me.Panel1.Controls.Add(Me.txtTENPO_35)
        Me.Panel1.Controls.Add(Me.txtKOSU_34)
        Me.Panel1.Controls.Add(Me.lblNAME_34)
        Me.Panel1.Controls.Add(Me.txtTENPO_34)
        Me.Panel1.Controls.Add(Me.txtKOSU_33)
        Me.Panel1.Controls.Add(Me.lblNAME_33)
        Me.Panel1.Controls.Add(Me.txtTENPO_33)
        Me.Panel1.Controls.Add(Me.txtKOSU_32)
        Me.Panel1.Controls.Add(Me.lblNAME_32)
        Me.Panel1.Controls.Add(Me.txtTENPO_32)
        Me.Panel1.Controls.Add(Me.txtKOSU_31)
        Me.Panel1.Controls.Add(Me.lblNAME_31)
        Me.Panel1.Controls.Add(Me.txtTENPO_31)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.txtKOSU_30)
        Me.Panel1.Controls.Add(Me.lblNAME_30)
        Me.Panel1.Controls.Add(Me.txtTENPO_30)
        Me.Panel1.Controls.Add(Me.txtKOSU_29)
        Me.Panel1.Controls.Add(Me.lblNAME_29)
        Me.Panel1.Controls.Add(Me.txtTENPO_29)
        Me.Panel1.Controls.Add(Me.txtKOSU_28)
        Me.Panel1.Controls.Add(Me.lblNAME_28)
        Me.Panel1.Controls.Add(Me.txtTENPO_28)
        Me.Panel1.Controls.Add(Me.txtKOSU_27)
        Me.Panel1.Controls.Add(Me.lblNAME_27)
        Me.Panel1.Controls.Add(Me.txtTENPO_27)
        Me.Panel1.Controls.Add(Me.txtKOSU_26)
        Me.Panel1.Controls.Add(Me.lblNAME_26)
        Me.Panel1.Controls.Add(Me.txtTENPO_26)
        Me.Panel1.Controls.Add(Me.txtKOSU_25)
        Me.Panel1.Controls.Add(Me.lblNAME_25)
        Me.Panel1.Controls.Add(Me.txtTENPO_25)
        Me.Panel1.Controls.Add(Me.txtKOSU_24)
        Me.Panel1.Controls.Add(Me.lblNAME_24)
        Me.Panel1.Controls.Add(Me.txtTENPO_24)
        Me.Panel1.Controls.Add(Me.txtKOSU_23)
        Me.Panel1.Controls.Add(Me.lblNAME_23)
        Me.Panel1.Controls.Add(Me.txtTENPO_23)
        Me.Panel1.Controls.Add(Me.txtKOSU_22)
        Me.Panel1.Controls.Add(Me.lblNAME_22)
        Me.Panel1.Controls.Add(Me.txtTENPO_22)
        Me.Panel1.Controls.Add(Me.txtKOSU_21)
        Me.Panel1.Controls.Add(Me.lblNAME_21)
        Me.Panel1.Controls.Add(Me.txtTENPO_21)
        Me.Panel1.Controls.Add(Me.txtKOSU_20)
        Me.Panel1.Controls.Add(Me.lblNAME_20)
        Me.Panel1.Controls.Add(Me.txtTENPO_20)
        Me.Panel1.Controls.Add(Me.txtKOSU_19)
        Me.Panel1.Controls.Add(Me.lblNAME_19)
        Me.Panel1.Controls.Add(Me.txtTENPO_19)
        Me.Panel1.Controls.Add(Me.txtKOSU_18)
        Me.Panel1.Controls.Add(Me.lblNAME_18)
        Me.Panel1.Controls.Add(Me.txtTENPO_18)
        Me.Panel1.Controls.Add(Me.txtKOSU_17)
        Me.Panel1.Controls.Add(Me.lblNAME_17)
        Me.Panel1.Controls.Add(Me.txtTENPO_17)
        Me.Panel1.Controls.Add(Me.txtKOSU_16)
        Me.Panel1.Controls.Add(Me.lblNAME_16)
        Me.Panel1.Controls.Add(Me.txtTENPO_16)
        Me.Panel1.Controls.Add(Me.txtKOSU_15)
        Me.Panel1.Controls.Add(Me.lblNAME_15)
        Me.Panel1.Controls.Add(Me.txtTENPO_15)
        Me.Panel1.Controls.Add(Me.txtKOSU_14)
        Me.Panel1.Controls.Add(Me.lblNAME_14)
        Me.Panel1.Controls.Add(Me.txtTENPO_14)
        Me.Panel1.Controls.Add(Me.txtKOSU_13)
        Me.Panel1.Controls.Add(Me.lblNAME_13)
        Me.Panel1.Controls.Add(Me.txtTENPO_13)
        Me.Panel1.Controls.Add(Me.txtKOSU_12)
        Me.Panel1.Controls.Add(Me.lblNAME_12)
        Me.Panel1.Controls.Add(Me.txtTENPO_12)
        Me.Panel1.Controls.Add(Me.txtKOSU_11)
        Me.Panel1.Controls.Add(Me.lblNAME_11)
        Me.Panel1.Controls.Add(Me.txtTENPO_11)
        Me.Panel1.Controls.Add(Me.txtKOSU_10)
        Me.Panel1.Controls.Add(Me.lblNAME_10)
        Me.Panel1.Controls.Add(Me.txtTENPO_10)
        Me.Panel1.Controls.Add(Me.txtKOSU_09)
        Me.Panel1.Controls.Add(Me.lblNAME_09)
        Me.Panel1.Controls.Add(Me.txtTENPO_09)
        Me.Panel1.Controls.Add(Me.txtKOSU_08)
        Me.Panel1.Controls.Add(Me.lblNAME_08)
        Me.Panel1.Controls.Add(Me.txtTENPO_08)
        Me.Panel1.Controls.Add(Me.txtKOSU_07)
        Me.Panel1.Controls.Add(Me.lblNAME_07)
        Me.Panel1.Controls.Add(Me.txtTENPO_07)
        Me.Panel1.Controls.Add(Me.txtKOSU_06)
        Me.Panel1.Controls.Add(Me.lblNAME_06)
        Me.Panel1.Controls.Add(Me.txtTENPO_06)
        Me.Panel1.Controls.Add(Me.txtKOSU_05)
        Me.Panel1.Controls.Add(Me.lblNAME_05)
        Me.Panel1.Controls.Add(Me.txtTENPO_05)
        Me.Panel1.Controls.Add(Me.txtKOSU_04)
        Me.Panel1.Controls.Add(Me.lblNAME_04)
        Me.Panel1.Controls.Add(Me.txtTENPO_04)
        Me.Panel1.Controls.Add(Me.txtKOSU_03)
        Me.Panel1.Controls.Add(Me.lblNAME_03)
        Me.Panel1.Controls.Add(Me.txtTENPO_03)
        Me.Panel1.Controls.Add(Me.txtKOSU_02)
        Me.Panel1.Controls.Add(Me.lblNAME_02)
        Me.Panel1.Controls.Add(Me.txtTENPO_02)
        Me.Panel1.Controls.Add(Me.txtKOSU_01)
        Me.Panel1.Controls.Add(Me.lblNAME_01)
        Me.Panel1.Controls.Add(Me.txtTENPO_01)
        Me.Panel1.Location = New System.Drawing.Point(4, 172)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1006, 440)
        Me.Panel1.TabIndex = 284
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(926, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 20)
        Me.Label7.TabIndex = 524
        Me.Label7.Text = "売上金額"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(882, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 20)
        Me.Label8.TabIndex = 523
        Me.Label8.Text = "点数"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(844, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 20)
        Me.Label9.TabIndex = 522
        Me.Label9.Text = "客数"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(670, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(174, 20)
        Me.Label10.TabIndex = 521
        Me.Label10.Text = "店舗（名称）"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(594, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 20)
        Me.Label3.TabIndex = 520
        Me.Label3.Text = "売上金額"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(548, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 20)
        Me.Label4.TabIndex = 519
        Me.Label4.Text = "点数"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(510, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 20)
        Me.Label5.TabIndex = 518
        Me.Label5.Text = "客数"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(336, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(174, 20)
        Me.Label6.TabIndex = 517
        Me.Label6.Text = "店舗（名称）"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(260, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 20)
        Me.Label2.TabIndex = 516
        Me.Label2.Text = "売上金額"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(214, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 20)
        Me.Label1.TabIndex = 515
        Me.Label1.Text = "点数"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtKINGAKU_30
        '
        Me.TxtKINGAKU_30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_30.Location = New System.Drawing.Point(594, 392)
        Me.TxtKINGAKU_30.Name = "TxtKINGAKU_30"
        Me.TxtKINGAKU_30.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_30.TabIndex = 514
        Me.TxtKINGAKU_30.Text = " "
        Me.TxtKINGAKU_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_30.Visible = False
        '
        'TxtKINGAKU_29
        '
        Me.TxtKINGAKU_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_29.Location = New System.Drawing.Point(594, 368)
        Me.TxtKINGAKU_29.Name = "TxtKINGAKU_29"
        Me.TxtKINGAKU_29.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_29.TabIndex = 513
        Me.TxtKINGAKU_29.Text = " "
        Me.TxtKINGAKU_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_29.Visible = False
        '
        'TxtKINGAKU_28
        '
        Me.TxtKINGAKU_28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_28.Location = New System.Drawing.Point(594, 344)
        Me.TxtKINGAKU_28.Name = "TxtKINGAKU_28"
        Me.TxtKINGAKU_28.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_28.TabIndex = 512
        Me.TxtKINGAKU_28.Text = " "
        Me.TxtKINGAKU_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_28.Visible = False
        '
        'TxtKINGAKU_27
        '
        Me.TxtKINGAKU_27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_27.Location = New System.Drawing.Point(594, 320)
        Me.TxtKINGAKU_27.Name = "TxtKINGAKU_27"
        Me.TxtKINGAKU_27.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_27.TabIndex = 511
        Me.TxtKINGAKU_27.Text = " "
        Me.TxtKINGAKU_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_27.Visible = False
        '
        'TxtKINGAKU_26
        '
        Me.TxtKINGAKU_26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_26.Location = New System.Drawing.Point(594, 296)
        Me.TxtKINGAKU_26.Name = "TxtKINGAKU_26"
        Me.TxtKINGAKU_26.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_26.TabIndex = 510
        Me.TxtKINGAKU_26.Text = " "
        Me.TxtKINGAKU_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_26.Visible = False
        '
        'TxtKINGAKU_25
        '
        Me.TxtKINGAKU_25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_25.Location = New System.Drawing.Point(594, 272)
        Me.TxtKINGAKU_25.Name = "TxtKINGAKU_25"
        Me.TxtKINGAKU_25.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_25.TabIndex = 509
        Me.TxtKINGAKU_25.Text = " "
        Me.TxtKINGAKU_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_25.Visible = False
        '
        'TxtKINGAKU_24
        '
        Me.TxtKINGAKU_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_24.Location = New System.Drawing.Point(594, 248)
        Me.TxtKINGAKU_24.Name = "TxtKINGAKU_24"
        Me.TxtKINGAKU_24.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_24.TabIndex = 508
        Me.TxtKINGAKU_24.Text = " "
        Me.TxtKINGAKU_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_24.Visible = False
        '
        'TxtKINGAKU_23
        '
        Me.TxtKINGAKU_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_23.Location = New System.Drawing.Point(594, 224)
        Me.TxtKINGAKU_23.Name = "TxtKINGAKU_23"
        Me.TxtKINGAKU_23.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_23.TabIndex = 507
        Me.TxtKINGAKU_23.Text = " "
        Me.TxtKINGAKU_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_23.Visible = False
        '
        'TxtKINGAKU_22
        '
        Me.TxtKINGAKU_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_22.Location = New System.Drawing.Point(594, 200)
        Me.TxtKINGAKU_22.Name = "TxtKINGAKU_22"
        Me.TxtKINGAKU_22.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_22.TabIndex = 506
        Me.TxtKINGAKU_22.Text = " "
        Me.TxtKINGAKU_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_22.Visible = False
        '
        'TxtKINGAKU_21
        '
        Me.TxtKINGAKU_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

#End Region
End Class
