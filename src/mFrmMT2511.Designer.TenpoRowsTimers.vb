Partial Class mFrmMT2511
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'lblNAME_20
        '
        Me.lblNAME_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_20.Location = New System.Drawing.Point(376, 152)
        Me.lblNAME_20.Name = "lblNAME_20"
        Me.lblNAME_20.Size = New System.Drawing.Size(132, 19)
        Me.lblNAME_20.TabIndex = 342
        Me.lblNAME_20.Text = " "
        Me.lblNAME_20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_20.Visible = False
        '
        'txtTENPO_20
        '
        Me.txtTENPO_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_20.Location = New System.Drawing.Point(336, 152)
        Me.txtTENPO_20.Name = "txtTENPO_20"
        Me.txtTENPO_20.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_20.TabIndex = 341
        Me.txtTENPO_20.Text = " "
        Me.txtTENPO_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_20.Visible = False
        '
        'txtKOSU_19
        '
        Me.txtKOSU_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_19.Location = New System.Drawing.Point(548, 128)
        Me.txtKOSU_19.Name = "txtKOSU_19"
        Me.txtKOSU_19.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_19.TabIndex = 340
        Me.txtKOSU_19.Text = " "
        Me.txtKOSU_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_19.Visible = False
        '
        'lblNAME_19
        '
        Me.lblNAME_19.AutoEllipsis = True
        Me.lblNAME_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_19.Location = New System.Drawing.Point(376, 128)
        Me.lblNAME_19.Name = "lblNAME_19"
        Me.lblNAME_19.Size = New System.Drawing.Size(132, 19)
        Me.lblNAME_19.TabIndex = 339
        Me.lblNAME_19.Text = " "
        Me.lblNAME_19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_19.Visible = False
        '
        'txtTENPO_19
        '
        Me.txtTENPO_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_19.Location = New System.Drawing.Point(336, 128)
        Me.txtTENPO_19.Name = "txtTENPO_19"
        Me.txtTENPO_19.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_19.TabIndex = 338
        Me.txtTENPO_19.Text = " "
        Me.txtTENPO_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_19.Visible = False
        '
        'txtKOSU_18
        '
        Me.txtKOSU_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_18.Location = New System.Drawing.Point(548, 104)
        Me.txtKOSU_18.Name = "txtKOSU_18"
        Me.txtKOSU_18.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_18.TabIndex = 337
        Me.txtKOSU_18.Text = " "
        Me.txtKOSU_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_18.Visible = False
        '
        'lblNAME_18
        '
        Me.lblNAME_18.AutoEllipsis = True
        Me.lblNAME_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_18.Location = New System.Drawing.Point(376, 104)
        Me.lblNAME_18.Name = "lblNAME_18"
        Me.lblNAME_18.Size = New System.Drawing.Size(132, 19)
        Me.lblNAME_18.TabIndex = 336
        Me.lblNAME_18.Text = " "
        Me.lblNAME_18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_18.Visible = False
        '
        'txtTENPO_18
        '
        Me.txtTENPO_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_18.Location = New System.Drawing.Point(336, 104)
        Me.txtTENPO_18.Name = "txtTENPO_18"
        Me.txtTENPO_18.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_18.TabIndex = 335
        Me.txtTENPO_18.Text = " "
        Me.txtTENPO_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_18.Visible = False
        '
        'txtKOSU_17
        '
        Me.txtKOSU_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_17.Location = New System.Drawing.Point(548, 80)
        Me.txtKOSU_17.Name = "txtKOSU_17"
        Me.txtKOSU_17.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_17.TabIndex = 334
        Me.txtKOSU_17.Text = " "
        Me.txtKOSU_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_17.Visible = False
        '
        'lblNAME_17
        '
        Me.lblNAME_17.AutoEllipsis = True
        Me.lblNAME_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_17.Location = New System.Drawing.Point(376, 80)
        Me.lblNAME_17.Name = "lblNAME_17"
        Me.lblNAME_17.Size = New System.Drawing.Size(132, 19)
        Me.lblNAME_17.TabIndex = 333
        Me.lblNAME_17.Text = " "
        Me.lblNAME_17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_17.Visible = False
        '
        'txtTENPO_17
        '
        Me.txtTENPO_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_17.Location = New System.Drawing.Point(336, 80)
        Me.txtTENPO_17.Name = "txtTENPO_17"
        Me.txtTENPO_17.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_17.TabIndex = 332
        Me.txtTENPO_17.Text = " "
        Me.txtTENPO_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_17.Visible = False
        '
        'txtKOSU_16
        '
        Me.txtKOSU_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_16.ForeColor = System.Drawing.Color.Black
        Me.txtKOSU_16.Location = New System.Drawing.Point(548, 56)
        Me.txtKOSU_16.Name = "txtKOSU_16"
        Me.txtKOSU_16.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_16.TabIndex = 331
        Me.txtKOSU_16.Text = " "
        Me.txtKOSU_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_16.Visible = False
        '
        'lblNAME_16
        '
        Me.lblNAME_16.AutoEllipsis = True
        Me.lblNAME_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_16.Location = New System.Drawing.Point(376, 56)
        Me.lblNAME_16.Name = "lblNAME_16"
        Me.lblNAME_16.Size = New System.Drawing.Size(132, 19)
        Me.lblNAME_16.TabIndex = 330
        Me.lblNAME_16.Text = " "
        Me.lblNAME_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_16.Visible = False
        '
        'txtTENPO_16
        '
        Me.txtTENPO_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_16.Location = New System.Drawing.Point(336, 56)
        Me.txtTENPO_16.Name = "txtTENPO_16"
        Me.txtTENPO_16.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_16.TabIndex = 329
        Me.txtTENPO_16.Text = " "
        Me.txtTENPO_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_16.Visible = False
        '
        'txtKOSU_15
        '
        Me.txtKOSU_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_15.Location = New System.Drawing.Point(214, 392)
        Me.txtKOSU_15.Name = "txtKOSU_15"
        Me.txtKOSU_15.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_15.TabIndex = 328
        Me.txtKOSU_15.Text = " "
        Me.txtKOSU_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_15.Visible = False
        '
        'lblNAME_15
        '
        Me.lblNAME_15.AutoEllipsis = True
        Me.lblNAME_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_15.Location = New System.Drawing.Point(42, 392)
        Me.lblNAME_15.Name = "lblNAME_15"
        Me.lblNAME_15.Size = New System.Drawing.Size(132, 20)
        Me.lblNAME_15.TabIndex = 327
        Me.lblNAME_15.Text = " "
        Me.lblNAME_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_15.Visible = False
        '
        'txtTENPO_15
        '
        Me.txtTENPO_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_15.Location = New System.Drawing.Point(2, 392)
        Me.txtTENPO_15.Name = "txtTENPO_15"
        Me.txtTENPO_15.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_15.TabIndex = 326
        Me.txtTENPO_15.Text = " "
        Me.txtTENPO_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_15.Visible = False
        '
        'txtKOSU_14
        '
        Me.txtKOSU_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_14.Location = New System.Drawing.Point(214, 368)
        Me.txtKOSU_14.Name = "txtKOSU_14"
        Me.txtKOSU_14.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_14.TabIndex = 325
        Me.txtKOSU_14.Text = " "
        Me.txtKOSU_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_14.Visible = False
        '
        'lblNAME_14
        '
        Me.lblNAME_14.AutoEllipsis = True
        Me.lblNAME_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_14.Location = New System.Drawing.Point(42, 368)
        Me.lblNAME_14.Name = "lblNAME_14"
        Me.lblNAME_14.Size = New System.Drawing.Size(132, 20)
        Me.lblNAME_14.TabIndex = 324
        Me.lblNAME_14.Text = " "
        Me.lblNAME_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_14.Visible = False
        '
        'txtTENPO_14
        '
        Me.txtTENPO_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_14.Location = New System.Drawing.Point(2, 368)
        Me.txtTENPO_14.Name = "txtTENPO_14"
        Me.txtTENPO_14.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_14.TabIndex = 323
        Me.txtTENPO_14.Text = " "
        Me.txtTENPO_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_14.Visible = False
        '
        'txtKOSU_13
        '
        Me.txtKOSU_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_13.Location = New System.Drawing.Point(214, 344)
        Me.txtKOSU_13.Name = "txtKOSU_13"
        Me.txtKOSU_13.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_13.TabIndex = 322
        Me.txtKOSU_13.Text = " "
        Me.txtKOSU_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_13.Visible = False
        '
        'lblNAME_13
        '
        Me.lblNAME_13.AutoEllipsis = True
        Me.lblNAME_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_13.Location = New System.Drawing.Point(42, 344)
        Me.lblNAME_13.Name = "lblNAME_13"
        Me.lblNAME_13.Size = New System.Drawing.Size(132, 20)
        Me.lblNAME_13.TabIndex = 321
        Me.lblNAME_13.Text = " "
        Me.lblNAME_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_13.Visible = False
        '
        'txtTENPO_13
        '
        Me.txtTENPO_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_13.Location = New System.Drawing.Point(2, 344)
        Me.txtTENPO_13.Name = "txtTENPO_13"
        Me.txtTENPO_13.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_13.TabIndex = 320
        Me.txtTENPO_13.Text = " "
        Me.txtTENPO_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_13.Visible = False
        '
        'txtKOSU_12
        '
        Me.txtKOSU_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_12.Location = New System.Drawing.Point(214, 320)
        Me.txtKOSU_12.Name = "txtKOSU_12"
        Me.txtKOSU_12.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_12.TabIndex = 319
        Me.txtKOSU_12.Text = " "
        Me.txtKOSU_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_12.Visible = False
        '
        'lblNAME_12
        '
        Me.lblNAME_12.AutoEllipsis = True
        Me.lblNAME_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_12.Location = New System.Drawing.Point(42, 320)
        Me.lblNAME_12.Name = "lblNAME_12"
        Me.lblNAME_12.Size = New System.Drawing.Size(132, 20)
        Me.lblNAME_12.TabIndex = 318
        Me.lblNAME_12.Text = " "
        Me.lblNAME_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_12.Visible = False
        '
        'txtTENPO_12
        '
        Me.txtTENPO_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_12.Location = New System.Drawing.Point(2, 320)
        Me.txtTENPO_12.Name = "txtTENPO_12"
        Me.txtTENPO_12.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_12.TabIndex = 317
        Me.txtTENPO_12.Text = " "
        Me.txtTENPO_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_12.Visible = False
        '
        'txtKOSU_11
        '
        Me.txtKOSU_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_11.Location = New System.Drawing.Point(214, 296)
        Me.txtKOSU_11.Name = "txtKOSU_11"
        Me.txtKOSU_11.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_11.TabIndex = 316
        Me.txtKOSU_11.Text = " "
        Me.txtKOSU_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_11.Visible = False
        '
        'lblNAME_11
        '
        Me.lblNAME_11.AutoEllipsis = True
        Me.lblNAME_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_11.Location = New System.Drawing.Point(42, 296)
        Me.lblNAME_11.Name = "lblNAME_11"
        Me.lblNAME_11.Size = New System.Drawing.Size(132, 20)
        Me.lblNAME_11.TabIndex = 315
        Me.lblNAME_11.Text = " "
        Me.lblNAME_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_11.Visible = False
        '
        'txtTENPO_11
        '
        Me.txtTENPO_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_11.Location = New System.Drawing.Point(2, 296)
        Me.txtTENPO_11.Name = "txtTENPO_11"
        Me.txtTENPO_11.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_11.TabIndex = 314
        Me.txtTENPO_11.Text = " "
        Me.txtTENPO_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_11.Visible = False
        '
        'txtKOSU_10
        '
        Me.txtKOSU_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_10.Location = New System.Drawing.Point(214, 272)
        Me.txtKOSU_10.Name = "txtKOSU_10"
        Me.txtKOSU_10.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_10.TabIndex = 313
        Me.txtKOSU_10.Text = " "
        Me.txtKOSU_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_10.Visible = False
        '
        'lblNAME_10
        '
        Me.lblNAME_10.AutoEllipsis = True
        Me.lblNAME_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_10.Location = New System.Drawing.Point(42, 272)
        Me.lblNAME_10.Name = "lblNAME_10"
        Me.lblNAME_10.Size = New System.Drawing.Size(132, 20)
        Me.lblNAME_10.TabIndex = 312
        Me.lblNAME_10.Text = " "
        Me.lblNAME_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_10.Visible = False
        '
        'txtTENPO_10
        '
        Me.txtTENPO_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_10.Location = New System.Drawing.Point(2, 272)
        Me.txtTENPO_10.Name = "txtTENPO_10"
        Me.txtTENPO_10.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_10.TabIndex = 311
        Me.txtTENPO_10.Text = " "
        Me.txtTENPO_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_10.Visible = False
        '
        'txtKOSU_09
        '
        Me.txtKOSU_09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_09.Location = New System.Drawing.Point(214, 248)
        Me.txtKOSU_09.Name = "txtKOSU_09"
        Me.txtKOSU_09.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_09.TabIndex = 310
        Me.txtKOSU_09.Text = " "
        Me.txtKOSU_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_09.Visible = False
        '
        'lblNAME_09
        '
        Me.lblNAME_09.AutoEllipsis = True
        Me.lblNAME_09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_09.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_09.Location = New System.Drawing.Point(42, 248)
        Me.lblNAME_09.Name = "lblNAME_09"
        Me.lblNAME_09.Size = New System.Drawing.Size(132, 20)
        Me.lblNAME_09.TabIndex = 309
        Me.lblNAME_09.Text = " "
        Me.lblNAME_09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_09.Visible = False
        '
        'txtTENPO_09
        '
        Me.txtTENPO_09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_09.Location = New System.Drawing.Point(2, 248)
        Me.txtTENPO_09.Name = "txtTENPO_09"
        Me.txtTENPO_09.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_09.TabIndex = 308
        Me.txtTENPO_09.Text = " "
        Me.txtTENPO_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_09.Visible = False
        '
        'txtKOSU_08
        '
        Me.txtKOSU_08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_08.Location = New System.Drawing.Point(214, 224)
        Me.txtKOSU_08.Name = "txtKOSU_08"
        Me.txtKOSU_08.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_08.TabIndex = 307
        Me.txtKOSU_08.Text = " "
        Me.txtKOSU_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_08.Visible = False
        '
        'lblNAME_08
        '
        Me.lblNAME_08.AutoEllipsis = True
        Me.lblNAME_08.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_08.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_08.Location = New System.Drawing.Point(42, 224)
        Me.lblNAME_08.Name = "lblNAME_08"
        Me.lblNAME_08.Size = New System.Drawing.Size(132, 20)
        Me.lblNAME_08.TabIndex = 306
        Me.lblNAME_08.Text = " "
        Me.lblNAME_08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_08.Visible = False
        '
        'txtTENPO_08
        '
        Me.txtTENPO_08.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_08.Location = New System.Drawing.Point(2, 224)
        Me.txtTENPO_08.Name = "txtTENPO_08"
        Me.txtTENPO_08.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_08.TabIndex = 305
        Me.txtTENPO_08.Text = " "
        Me.txtTENPO_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_08.Visible = False
        '
        'txtKOSU_07
        '
        Me.txtKOSU_07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_07.Location = New System.Drawing.Point(214, 200)
        Me.txtKOSU_07.Name = "txtKOSU_07"
        Me.txtKOSU_07.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_07.TabIndex = 304
        Me.txtKOSU_07.Text = " "
        Me.txtKOSU_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_07.Visible = False
        '
        'lblNAME_07
        '
        Me.lblNAME_07.AutoEllipsis = True
        Me.lblNAME_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_07.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_07.Location = New System.Drawing.Point(42, 200)
        Me.lblNAME_07.Name = "lblNAME_07"
        Me.lblNAME_07.Size = New System.Drawing.Size(132, 20)
        Me.lblNAME_07.TabIndex = 303
        Me.lblNAME_07.Text = " "
        Me.lblNAME_07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_07.Visible = False
        '
        'txtTENPO_07
        '
        Me.txtTENPO_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_07.Location = New System.Drawing.Point(2, 200)
        Me.txtTENPO_07.Name = "txtTENPO_07"
        Me.txtTENPO_07.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_07.TabIndex = 302
        Me.txtTENPO_07.Text = " "
        Me.txtTENPO_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_07.Visible = False
        '
        'txtKOSU_06
        '
        Me.txtKOSU_06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_06.Location = New System.Drawing.Point(214, 176)
        Me.txtKOSU_06.Name = "txtKOSU_06"
        Me.txtKOSU_06.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_06.TabIndex = 301
        Me.txtKOSU_06.Text = " "
        Me.txtKOSU_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_06.Visible = False
        '
        'lblNAME_06
        '
        Me.lblNAME_06.AutoEllipsis = True
        Me.lblNAME_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_06.Location = New System.Drawing.Point(42, 176)
        Me.lblNAME_06.Name = "lblNAME_06"
        Me.lblNAME_06.Size = New System.Drawing.Size(132, 20)
        Me.lblNAME_06.TabIndex = 300
        Me.lblNAME_06.Text = " "
        Me.lblNAME_06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_06.Visible = False
        '
        'txtTENPO_06
        '
        Me.txtTENPO_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_06.Location = New System.Drawing.Point(2, 176)
        Me.txtTENPO_06.Name = "txtTENPO_06"
        Me.txtTENPO_06.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_06.TabIndex = 299
        Me.txtTENPO_06.Text = " "
        Me.txtTENPO_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_06.Visible = False
        '
        'txtKOSU_05
        '
        Me.txtKOSU_05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_05.Location = New System.Drawing.Point(214, 152)
        Me.txtKOSU_05.Name = "txtKOSU_05"
        Me.txtKOSU_05.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_05.TabIndex = 298
        Me.txtKOSU_05.Text = " "
        Me.txtKOSU_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_05.Visible = False
        '
        'lblNAME_05
        '
        Me.lblNAME_05.AutoEllipsis = True
        Me.lblNAME_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_05.Location = New System.Drawing.Point(42, 152)
        Me.lblNAME_05.Name = "lblNAME_05"
        Me.lblNAME_05.Size = New System.Drawing.Size(132, 20)
        Me.lblNAME_05.TabIndex = 297
        Me.lblNAME_05.Text = " "
        Me.lblNAME_05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_05.Visible = False
        '
        'txtTENPO_05
        '
        Me.txtTENPO_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_05.Location = New System.Drawing.Point(2, 152)
        Me.txtTENPO_05.Name = "txtTENPO_05"
        Me.txtTENPO_05.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_05.TabIndex = 296
        Me.txtTENPO_05.Text = " "
        Me.txtTENPO_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_05.Visible = False
        '
        'txtKOSU_04
        '
        Me.txtKOSU_04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_04.Location = New System.Drawing.Point(214, 128)
        Me.txtKOSU_04.Name = "txtKOSU_04"
        Me.txtKOSU_04.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_04.TabIndex = 295
        Me.txtKOSU_04.Text = " "
        Me.txtKOSU_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_04.Visible = False
        '
        'lblNAME_04
        '
        Me.lblNAME_04.AutoEllipsis = True
        Me.lblNAME_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_04.Location = New System.Drawing.Point(42, 128)
        Me.lblNAME_04.Name = "lblNAME_04"
        Me.lblNAME_04.Size = New System.Drawing.Size(132, 20)
        Me.lblNAME_04.TabIndex = 294
        Me.lblNAME_04.Text = " "
        Me.lblNAME_04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_04.Visible = False
        '
        'txtTENPO_04
        '
        Me.txtTENPO_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_04.Location = New System.Drawing.Point(2, 128)
        Me.txtTENPO_04.Name = "txtTENPO_04"
        Me.txtTENPO_04.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_04.TabIndex = 293
        Me.txtTENPO_04.Text = " "
        Me.txtTENPO_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_04.Visible = False
        '
        'txtKOSU_03
        '
        Me.txtKOSU_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_03.Location = New System.Drawing.Point(214, 104)
        Me.txtKOSU_03.Name = "txtKOSU_03"
        Me.txtKOSU_03.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_03.TabIndex = 292
        Me.txtKOSU_03.Text = " "
        Me.txtKOSU_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_03.Visible = False
        '
        'lblNAME_03
        '
        Me.lblNAME_03.AutoEllipsis = True
        Me.lblNAME_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_03.Location = New System.Drawing.Point(42, 104)
        Me.lblNAME_03.Name = "lblNAME_03"
        Me.lblNAME_03.Size = New System.Drawing.Size(132, 20)
        Me.lblNAME_03.TabIndex = 291
        Me.lblNAME_03.Text = " "
        Me.lblNAME_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_03.Visible = False
        '
        'txtTENPO_03
        '
        Me.txtTENPO_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_03.Location = New System.Drawing.Point(2, 104)
        Me.txtTENPO_03.Name = "txtTENPO_03"
        Me.txtTENPO_03.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_03.TabIndex = 290
        Me.txtTENPO_03.Text = " "
        Me.txtTENPO_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_03.Visible = False
        '
        'txtKOSU_02
        '
        Me.txtKOSU_02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_02.Location = New System.Drawing.Point(214, 80)
        Me.txtKOSU_02.Name = "txtKOSU_02"
        Me.txtKOSU_02.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_02.TabIndex = 289
        Me.txtKOSU_02.Text = " "
        Me.txtKOSU_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_02.Visible = False
        '
        'lblNAME_02
        '
        Me.lblNAME_02.AutoEllipsis = True
        Me.lblNAME_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_02.Location = New System.Drawing.Point(42, 80)
        Me.lblNAME_02.Name = "lblNAME_02"
        Me.lblNAME_02.Size = New System.Drawing.Size(132, 20)
        Me.lblNAME_02.TabIndex = 288
        Me.lblNAME_02.Text = " "
        Me.lblNAME_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_02.Visible = False
        '
        'txtTENPO_02
        '
        Me.txtTENPO_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_02.Location = New System.Drawing.Point(2, 80)
        Me.txtTENPO_02.Name = "txtTENPO_02"
        Me.txtTENPO_02.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_02.TabIndex = 287
        Me.txtTENPO_02.Text = " "
        Me.txtTENPO_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_02.Visible = False
        '
        'txtKOSU_01
        '
        Me.txtKOSU_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_01.Location = New System.Drawing.Point(214, 56)
        Me.txtKOSU_01.Name = "txtKOSU_01"
        Me.txtKOSU_01.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_01.TabIndex = 286
        Me.txtKOSU_01.Text = "912,345"
        Me.txtKOSU_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_01.Visible = False
        '
        'lblNAME_01
        '
        Me.lblNAME_01.AutoEllipsis = True
        Me.lblNAME_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_01.Location = New System.Drawing.Point(42, 56)
        Me.lblNAME_01.Name = "lblNAME_01"
        Me.lblNAME_01.Size = New System.Drawing.Size(132, 20)
        Me.lblNAME_01.TabIndex = 285
        Me.lblNAME_01.Text = " "
        Me.lblNAME_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_01.Visible = False
        '
        'txtTENPO_01
        '
        Me.txtTENPO_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_01.ForeColor = System.Drawing.Color.Black
        Me.txtTENPO_01.Location = New System.Drawing.Point(2, 56)
        Me.txtTENPO_01.Name = "txtTENPO_01"
        Me.txtTENPO_01.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_01.TabIndex = 0
        Me.txtTENPO_01.Text = "12345"
        Me.txtTENPO_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_01.Visible = False
        '
        'lbl日付
        '
        Me.lbl日付.BackColor = System.Drawing.Color.Transparent
        Me.lbl日付.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl日付.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付.Location = New System.Drawing.Point(44, 48)
        Me.lbl日付.Name = "lbl日付"
        Me.lbl日付.Size = New System.Drawing.Size(142, 28)
        Me.lbl日付.TabIndex = 329
        Me.lbl日付.Tag = "3"
        Me.lbl日付.Text = "日付:"
        Me.lbl日付.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl日付.Visible = False
        '
        'txt日付From
        '
        Me.txt日付From.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt日付From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt日付From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt日付From.Location = New System.Drawing.Point(188, 48)
        Me.txt日付From.MaxLength = 8
        Me.txt日付From.Name = "txt日付From"
        Me.txt日付From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NONE
        Me.txt日付From.NnsDecimal = 0
        Me.txt日付From.NnsDefault = ""
        Me.txt日付From.NnsErrValue = False
        Me.txt日付From.NnsExitCheck = True
        Me.txt日付From.NnsFormat = "0000/00/00"
        Me.txt日付From.NnsMaxByte = 8
        Me.txt日付From.NnsMaxValue = New Decimal(New Integer() {88888888, 0, 0, 0})
        Me.txt日付From.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt日付From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC
        Me.txt日付From.NnsMsg = "入力は 日付 です。"
        Me.txt日付From.NnsNextFocus = True
        Me.txt日付From.NnsOnlyChar = ""
        Me.txt日付From.NnsSelAll = True
        Me.txt日付From.Nnsﾏｲﾅｽ = False
        Me.txt日付From.Size = New System.Drawing.Size(175, 28)
        Me.txt日付From.TabIndex = 327
        Me.txt日付From.Tag = "5"
        Me.txt日付From.Text = "12345678901234"
        Me.txt日付From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt日付From.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'Timer2
        '
        Me.Timer2.Interval = 60000
        '
        'lbl時間
        '
        Me.lbl時間.BackColor = System.Drawing.Color.Transparent
        Me.lbl時間.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl時間.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl時間.Location = New System.Drawing.Point(46, 78)
        Me.lbl時間.Name = "lbl時間"
        Me.lbl時間.Size = New System.Drawing.Size(142, 28)
        Me.lbl時間.TabIndex = 331
        Me.lbl時間.Tag = "3"
        Me.lbl時間.Text = "日付:"
        Me.lbl時間.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl時間.Visible = False
        '
        'txt時間From
        '
        Me.txt時間From.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt時間From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt時間From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt時間From.Location = New System.Drawing.Point(190, 78)
        Me.txt時間From.MaxLength = 8
        Me.txt時間From.Name = "txt時間From"
        Me.txt時間From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NONE
        Me.txt時間From.NnsDecimal = 0
        Me.txt時間From.NnsDefault = ""
        Me.txt時間From.NnsErrValue = False
        Me.txt時間From.NnsExitCheck = True
        Me.txt時間From.NnsFormat = "0000/00/00"
        Me.txt時間From.NnsMaxByte = 8
        Me.txt時間From.NnsMaxValue = New Decimal(New Integer() {88888888, 0, 0, 0})
        Me.txt時間From.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt時間From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMERIC
        Me.txt時間From.NnsMsg = "入力は 日付 です。"
        Me.txt時間From.NnsNextFocus = True
        Me.txt時間From.NnsOnlyChar = ""
        Me.txt時間From.NnsSelAll = True
        Me.txt時間From.Nnsﾏｲﾅｽ = False
        Me.txt時間From.Size = New System.Drawing.Size(175, 28)
        Me.txt時間From.TabIndex = 330
        Me.txt時間From.Tag = "5"
        Me.txt時間From.Text = "12345678901234"
        Me.txt時間From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt時間From.Visible = False
        '
        'mFrmMT2511
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1013, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl時間)
        Me.Controls.Add(Me.txt時間From)
        Me.Controls.Add(Me.lbl日付)
        Me.Controls.Add(Me.txt日付From)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cbo店舗From)
        Me.Controls.Add(Me.cbo店舗To)
        Me.Controls.Add(Me.lbl店舗Note)
        Me.Controls.Add(Me.lbl店舗NmTo)
        Me.Controls.Add(Me.lbl店舗NmFrom)
        Me.Controls.Add(Me.lbl店舗から)
        Me.Controls.Add(Me.txt店舗To)
        Me.Controls.Add(Me.lbl処理区分)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.lbl店舗)
        Me.Controls.Add(Me.txt店舗From)
        Me.Controls.Add(Me.CntFP)
        Me.KeyPreview = True
        Me.Name = "mFrmMT2511"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
