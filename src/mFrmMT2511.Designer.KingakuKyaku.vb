Partial Class mFrmMT2511
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターでは変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
        'Windows フォーム デザイナーを使用して変更できます。  
        'コード エディターでは変更しないでください。
        Me.TxtKINGAKU_21.Location = New System.Drawing.Point(594, 176)
        Me.TxtKINGAKU_21.Name = "TxtKINGAKU_21"
        Me.TxtKINGAKU_21.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_21.TabIndex = 505
        Me.TxtKINGAKU_21.Text = " "
        Me.TxtKINGAKU_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_21.Visible = False
        '
        'TxtKINGAKU_20
        '
        Me.TxtKINGAKU_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_20.Location = New System.Drawing.Point(594, 152)
        Me.TxtKINGAKU_20.Name = "TxtKINGAKU_20"
        Me.TxtKINGAKU_20.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_20.TabIndex = 504
        Me.TxtKINGAKU_20.Text = " "
        Me.TxtKINGAKU_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_20.Visible = False
        '
        'TxtKINGAKU_19
        '
        Me.TxtKINGAKU_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_19.Location = New System.Drawing.Point(594, 128)
        Me.TxtKINGAKU_19.Name = "TxtKINGAKU_19"
        Me.TxtKINGAKU_19.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_19.TabIndex = 503
        Me.TxtKINGAKU_19.Text = " "
        Me.TxtKINGAKU_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_19.Visible = False
        '
        'TxtKINGAKU_18
        '
        Me.TxtKINGAKU_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_18.Location = New System.Drawing.Point(594, 104)
        Me.TxtKINGAKU_18.Name = "TxtKINGAKU_18"
        Me.TxtKINGAKU_18.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_18.TabIndex = 502
        Me.TxtKINGAKU_18.Text = " "
        Me.TxtKINGAKU_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_18.Visible = False
        '
        'TxtKINGAKU_17
        '
        Me.TxtKINGAKU_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_17.Location = New System.Drawing.Point(594, 80)
        Me.TxtKINGAKU_17.Name = "TxtKINGAKU_17"
        Me.TxtKINGAKU_17.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_17.TabIndex = 501
        Me.TxtKINGAKU_17.Text = " "
        Me.TxtKINGAKU_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_17.Visible = False
        '
        'TxtKINGAKU_16
        '
        Me.TxtKINGAKU_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_16.Location = New System.Drawing.Point(594, 56)
        Me.TxtKINGAKU_16.Name = "TxtKINGAKU_16"
        Me.TxtKINGAKU_16.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_16.TabIndex = 500
        Me.TxtKINGAKU_16.Text = "12,345,678"
        Me.TxtKINGAKU_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_16.Visible = False
        '
        'TxtKINGAKU_45
        '
        Me.TxtKINGAKU_45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_45.Location = New System.Drawing.Point(928, 392)
        Me.TxtKINGAKU_45.Name = "TxtKINGAKU_45"
        Me.TxtKINGAKU_45.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_45.TabIndex = 499
        Me.TxtKINGAKU_45.Text = " "
        Me.TxtKINGAKU_45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_45.Visible = False
        '
        'TxtKINGAKU_44
        '
        Me.TxtKINGAKU_44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_44.Location = New System.Drawing.Point(928, 368)
        Me.TxtKINGAKU_44.Name = "TxtKINGAKU_44"
        Me.TxtKINGAKU_44.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_44.TabIndex = 498
        Me.TxtKINGAKU_44.Text = " "
        Me.TxtKINGAKU_44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_44.Visible = False
        '
        'TxtKINGAKU_43
        '
        Me.TxtKINGAKU_43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_43.Location = New System.Drawing.Point(928, 344)
        Me.TxtKINGAKU_43.Name = "TxtKINGAKU_43"
        Me.TxtKINGAKU_43.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_43.TabIndex = 497
        Me.TxtKINGAKU_43.Text = " "
        Me.TxtKINGAKU_43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_43.Visible = False
        '
        'TxtKINGAKU_42
        '
        Me.TxtKINGAKU_42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_42.Location = New System.Drawing.Point(928, 320)
        Me.TxtKINGAKU_42.Name = "TxtKINGAKU_42"
        Me.TxtKINGAKU_42.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_42.TabIndex = 496
        Me.TxtKINGAKU_42.Text = " "
        Me.TxtKINGAKU_42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_42.Visible = False
        '
        'TxtKINGAKU_41
        '
        Me.TxtKINGAKU_41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_41.Location = New System.Drawing.Point(928, 296)
        Me.TxtKINGAKU_41.Name = "TxtKINGAKU_41"
        Me.TxtKINGAKU_41.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_41.TabIndex = 495
        Me.TxtKINGAKU_41.Text = " "
        Me.TxtKINGAKU_41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_41.Visible = False
        '
        'TxtKINGAKU_40
        '
        Me.TxtKINGAKU_40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_40.Location = New System.Drawing.Point(928, 272)
        Me.TxtKINGAKU_40.Name = "TxtKINGAKU_40"
        Me.TxtKINGAKU_40.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_40.TabIndex = 494
        Me.TxtKINGAKU_40.Text = " "
        Me.TxtKINGAKU_40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_40.Visible = False
        '
        'TxtKINGAKU_39
        '
        Me.TxtKINGAKU_39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_39.Location = New System.Drawing.Point(928, 248)
        Me.TxtKINGAKU_39.Name = "TxtKINGAKU_39"
        Me.TxtKINGAKU_39.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_39.TabIndex = 493
        Me.TxtKINGAKU_39.Text = " "
        Me.TxtKINGAKU_39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_39.Visible = False
        '
        'TxtKINGAKU_38
        '
        Me.TxtKINGAKU_38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_38.Location = New System.Drawing.Point(928, 224)
        Me.TxtKINGAKU_38.Name = "TxtKINGAKU_38"
        Me.TxtKINGAKU_38.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_38.TabIndex = 492
        Me.TxtKINGAKU_38.Text = " "
        Me.TxtKINGAKU_38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_38.Visible = False
        '
        'TxtKINGAKU_37
        '
        Me.TxtKINGAKU_37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_37.Location = New System.Drawing.Point(928, 200)
        Me.TxtKINGAKU_37.Name = "TxtKINGAKU_37"
        Me.TxtKINGAKU_37.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_37.TabIndex = 491
        Me.TxtKINGAKU_37.Text = " "
        Me.TxtKINGAKU_37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_37.Visible = False
        '
        'TxtKINGAKU_36
        '
        Me.TxtKINGAKU_36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_36.Location = New System.Drawing.Point(928, 176)
        Me.TxtKINGAKU_36.Name = "TxtKINGAKU_36"
        Me.TxtKINGAKU_36.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_36.TabIndex = 490
        Me.TxtKINGAKU_36.Text = " "
        Me.TxtKINGAKU_36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_36.Visible = False
        '
        'TxtKINGAKU_35
        '
        Me.TxtKINGAKU_35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_35.Location = New System.Drawing.Point(928, 152)
        Me.TxtKINGAKU_35.Name = "TxtKINGAKU_35"
        Me.TxtKINGAKU_35.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_35.TabIndex = 489
        Me.TxtKINGAKU_35.Text = " "
        Me.TxtKINGAKU_35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_35.Visible = False
        '
        'TxtKINGAKU_34
        '
        Me.TxtKINGAKU_34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_34.Location = New System.Drawing.Point(928, 128)
        Me.TxtKINGAKU_34.Name = "TxtKINGAKU_34"
        Me.TxtKINGAKU_34.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_34.TabIndex = 488
        Me.TxtKINGAKU_34.Text = " "
        Me.TxtKINGAKU_34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_34.Visible = False
        '
        'TxtKINGAKU_33
        '
        Me.TxtKINGAKU_33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_33.Location = New System.Drawing.Point(928, 104)
        Me.TxtKINGAKU_33.Name = "TxtKINGAKU_33"
        Me.TxtKINGAKU_33.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_33.TabIndex = 487
        Me.TxtKINGAKU_33.Text = " "
        Me.TxtKINGAKU_33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_33.Visible = False
        '
        'TxtKINGAKU_32
        '
        Me.TxtKINGAKU_32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_32.Location = New System.Drawing.Point(928, 80)
        Me.TxtKINGAKU_32.Name = "TxtKINGAKU_32"
        Me.TxtKINGAKU_32.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_32.TabIndex = 486
        Me.TxtKINGAKU_32.Text = " "
        Me.TxtKINGAKU_32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_32.Visible = False
        '
        'TxtKINGAKU_31
        '
        Me.TxtKINGAKU_31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_31.Location = New System.Drawing.Point(928, 56)
        Me.TxtKINGAKU_31.Name = "TxtKINGAKU_31"
        Me.TxtKINGAKU_31.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_31.TabIndex = 485
        Me.TxtKINGAKU_31.Text = "12,345,678"
        Me.TxtKINGAKU_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_31.Visible = False
        '
        'TxtKINGAKU_15
        '
        Me.TxtKINGAKU_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_15.Location = New System.Drawing.Point(260, 392)
        Me.TxtKINGAKU_15.Name = "TxtKINGAKU_15"
        Me.TxtKINGAKU_15.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_15.TabIndex = 484
        Me.TxtKINGAKU_15.Text = " 123,456,789"
        Me.TxtKINGAKU_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_15.Visible = False
        '
        'TxtKINGAKU_14
        '
        Me.TxtKINGAKU_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_14.Location = New System.Drawing.Point(260, 368)
        Me.TxtKINGAKU_14.Name = "TxtKINGAKU_14"
        Me.TxtKINGAKU_14.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_14.TabIndex = 483
        Me.TxtKINGAKU_14.Text = " "
        Me.TxtKINGAKU_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_14.Visible = False
        '
        'TxtKINGAKU_13
        '
        Me.TxtKINGAKU_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_13.Location = New System.Drawing.Point(260, 344)
        Me.TxtKINGAKU_13.Name = "TxtKINGAKU_13"
        Me.TxtKINGAKU_13.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_13.TabIndex = 482
        Me.TxtKINGAKU_13.Text = " "
        Me.TxtKINGAKU_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_13.Visible = False
        '
        'TxtKINGAKU_12
        '
        Me.TxtKINGAKU_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_12.Location = New System.Drawing.Point(260, 320)
        Me.TxtKINGAKU_12.Name = "TxtKINGAKU_12"
        Me.TxtKINGAKU_12.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_12.TabIndex = 481
        Me.TxtKINGAKU_12.Text = " "
        Me.TxtKINGAKU_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_12.Visible = False
        '
        'TxtKINGAKU_11
        '
        Me.TxtKINGAKU_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_11.Location = New System.Drawing.Point(260, 296)
        Me.TxtKINGAKU_11.Name = "TxtKINGAKU_11"
        Me.TxtKINGAKU_11.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_11.TabIndex = 480
        Me.TxtKINGAKU_11.Text = " "
        Me.TxtKINGAKU_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_11.Visible = False
        '
        'TxtKINGAKU_10
        '
        Me.TxtKINGAKU_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_10.Location = New System.Drawing.Point(260, 272)
        Me.TxtKINGAKU_10.Name = "TxtKINGAKU_10"
        Me.TxtKINGAKU_10.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_10.TabIndex = 479
        Me.TxtKINGAKU_10.Text = " "
        Me.TxtKINGAKU_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_10.Visible = False
        '
        'TxtKINGAKU_09
        '
        Me.TxtKINGAKU_09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_09.Location = New System.Drawing.Point(260, 248)
        Me.TxtKINGAKU_09.Name = "TxtKINGAKU_09"
        Me.TxtKINGAKU_09.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_09.TabIndex = 478
        Me.TxtKINGAKU_09.Text = " "
        Me.TxtKINGAKU_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_09.Visible = False
        '
        'TxtKINGAKU_08
        '
        Me.TxtKINGAKU_08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_08.Location = New System.Drawing.Point(260, 224)
        Me.TxtKINGAKU_08.Name = "TxtKINGAKU_08"
        Me.TxtKINGAKU_08.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_08.TabIndex = 477
        Me.TxtKINGAKU_08.Text = " "
        Me.TxtKINGAKU_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_08.Visible = False
        '
        'TxtKINGAKU_07
        '
        Me.TxtKINGAKU_07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_07.Location = New System.Drawing.Point(260, 200)
        Me.TxtKINGAKU_07.Name = "TxtKINGAKU_07"
        Me.TxtKINGAKU_07.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_07.TabIndex = 476
        Me.TxtKINGAKU_07.Text = " "
        Me.TxtKINGAKU_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_07.Visible = False
        '
        'TxtKINGAKU_06
        '
        Me.TxtKINGAKU_06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_06.Location = New System.Drawing.Point(260, 176)
        Me.TxtKINGAKU_06.Name = "TxtKINGAKU_06"
        Me.TxtKINGAKU_06.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_06.TabIndex = 475
        Me.TxtKINGAKU_06.Text = " "
        Me.TxtKINGAKU_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_06.Visible = False
        '
        'TxtKINGAKU_05
        '
        Me.TxtKINGAKU_05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_05.Location = New System.Drawing.Point(260, 152)
        Me.TxtKINGAKU_05.Name = "TxtKINGAKU_05"
        Me.TxtKINGAKU_05.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_05.TabIndex = 474
        Me.TxtKINGAKU_05.Text = " "
        Me.TxtKINGAKU_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_05.Visible = False
        '
        'TxtKINGAKU_04
        '
        Me.TxtKINGAKU_04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_04.Location = New System.Drawing.Point(260, 128)
        Me.TxtKINGAKU_04.Name = "TxtKINGAKU_04"
        Me.TxtKINGAKU_04.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_04.TabIndex = 473
        Me.TxtKINGAKU_04.Text = " "
        Me.TxtKINGAKU_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_04.Visible = False
        '
        'TxtKINGAKU_03
        '
        Me.TxtKINGAKU_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_03.Location = New System.Drawing.Point(260, 104)
        Me.TxtKINGAKU_03.Name = "TxtKINGAKU_03"
        Me.TxtKINGAKU_03.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_03.TabIndex = 472
        Me.TxtKINGAKU_03.Text = " "
        Me.TxtKINGAKU_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_03.Visible = False
        '
        'TxtKINGAKU_02
        '
        Me.TxtKINGAKU_02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_02.Location = New System.Drawing.Point(260, 80)
        Me.TxtKINGAKU_02.Name = "TxtKINGAKU_02"
        Me.TxtKINGAKU_02.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_02.TabIndex = 471
        Me.TxtKINGAKU_02.Text = " "
        Me.TxtKINGAKU_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_02.Visible = False
        '
        'TxtKINGAKU_01
        '
        Me.TxtKINGAKU_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKINGAKU_01.Location = New System.Drawing.Point(260, 56)
        Me.TxtKINGAKU_01.Name = "TxtKINGAKU_01"
        Me.TxtKINGAKU_01.Size = New System.Drawing.Size(72, 19)
        Me.TxtKINGAKU_01.TabIndex = 470
        Me.TxtKINGAKU_01.Text = "912,345,678"
        Me.TxtKINGAKU_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKINGAKU_01.Visible = False
        '
        'TxtKYAKU_45
        '
        Me.TxtKYAKU_45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_45.Location = New System.Drawing.Point(842, 392)
        Me.TxtKYAKU_45.Name = "TxtKYAKU_45"
        Me.TxtKYAKU_45.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_45.TabIndex = 469
        Me.TxtKYAKU_45.Text = " "
        Me.TxtKYAKU_45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_45.Visible = False
        '
        'TxtKYAKU_44
        '
        Me.TxtKYAKU_44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_44.Location = New System.Drawing.Point(842, 368)
        Me.TxtKYAKU_44.Name = "TxtKYAKU_44"
        Me.TxtKYAKU_44.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_44.TabIndex = 468
        Me.TxtKYAKU_44.Text = " "
        Me.TxtKYAKU_44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_44.Visible = False
        '
        'TxtKYAKU_43
        '
        Me.TxtKYAKU_43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_43.Location = New System.Drawing.Point(842, 344)
        Me.TxtKYAKU_43.Name = "TxtKYAKU_43"
        Me.TxtKYAKU_43.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_43.TabIndex = 467
        Me.TxtKYAKU_43.Text = " "
        Me.TxtKYAKU_43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_43.Visible = False
        '
        'TxtKYAKU_42
        '
        Me.TxtKYAKU_42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_42.Location = New System.Drawing.Point(842, 320)
        Me.TxtKYAKU_42.Name = "TxtKYAKU_42"
        Me.TxtKYAKU_42.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_42.TabIndex = 466
        Me.TxtKYAKU_42.Text = " "
        Me.TxtKYAKU_42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_42.Visible = False
        '
        'TxtKYAKU_41
        '
        Me.TxtKYAKU_41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_41.Location = New System.Drawing.Point(842, 296)
        Me.TxtKYAKU_41.Name = "TxtKYAKU_41"
        Me.TxtKYAKU_41.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_41.TabIndex = 465
        Me.TxtKYAKU_41.Text = " "
        Me.TxtKYAKU_41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_41.Visible = False
        '
        'TxtKYAKU_40
        '
        Me.TxtKYAKU_40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_40.Location = New System.Drawing.Point(842, 272)
        Me.TxtKYAKU_40.Name = "TxtKYAKU_40"
        Me.TxtKYAKU_40.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_40.TabIndex = 464
        Me.TxtKYAKU_40.Text = " "
        Me.TxtKYAKU_40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_40.Visible = False
        '
        'TxtKYAKU_39
        '
        Me.TxtKYAKU_39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_39.Location = New System.Drawing.Point(842, 248)
        Me.TxtKYAKU_39.Name = "TxtKYAKU_39"
        Me.TxtKYAKU_39.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_39.TabIndex = 463
        Me.TxtKYAKU_39.Text = " "
        Me.TxtKYAKU_39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_39.Visible = False
        '
        'TxtKYAKU_38
        '
        Me.TxtKYAKU_38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_38.Location = New System.Drawing.Point(842, 224)
        Me.TxtKYAKU_38.Name = "TxtKYAKU_38"
        Me.TxtKYAKU_38.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_38.TabIndex = 462
        Me.TxtKYAKU_38.Text = " "
        Me.TxtKYAKU_38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_38.Visible = False
        '
        'TxtKYAKU_37
        '
        Me.TxtKYAKU_37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_37.Location = New System.Drawing.Point(842, 200)
        Me.TxtKYAKU_37.Name = "TxtKYAKU_37"
        Me.TxtKYAKU_37.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_37.TabIndex = 461
        Me.TxtKYAKU_37.Text = " "
        Me.TxtKYAKU_37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_37.Visible = False
        '
        'TxtKYAKU_36
        '
        Me.TxtKYAKU_36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_36.Location = New System.Drawing.Point(842, 176)
        Me.TxtKYAKU_36.Name = "TxtKYAKU_36"
        Me.TxtKYAKU_36.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_36.TabIndex = 460
        Me.TxtKYAKU_36.Text = " "
        Me.TxtKYAKU_36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_36.Visible = False
        '
        'TxtKYAKU_35
        '
        Me.TxtKYAKU_35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_35.Location = New System.Drawing.Point(842, 152)
        Me.TxtKYAKU_35.Name = "TxtKYAKU_35"
        Me.TxtKYAKU_35.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_35.TabIndex = 459
        Me.TxtKYAKU_35.Text = " "
        Me.TxtKYAKU_35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_35.Visible = False
        '
        'TxtKYAKU_34
        '
        Me.TxtKYAKU_34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_34.Location = New System.Drawing.Point(842, 128)
        Me.TxtKYAKU_34.Name = "TxtKYAKU_34"
        Me.TxtKYAKU_34.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_34.TabIndex = 458
        Me.TxtKYAKU_34.Text = " "
        Me.TxtKYAKU_34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_34.Visible = False
        '
        'TxtKYAKU_33
        '
        Me.TxtKYAKU_33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_33.Location = New System.Drawing.Point(842, 104)
        Me.TxtKYAKU_33.Name = "TxtKYAKU_33"
        Me.TxtKYAKU_33.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_33.TabIndex = 457
        Me.TxtKYAKU_33.Text = " "
        Me.TxtKYAKU_33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_33.Visible = False
        '
        'TxtKYAKU_32
        '
        Me.TxtKYAKU_32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_32.Location = New System.Drawing.Point(842, 80)
        Me.TxtKYAKU_32.Name = "TxtKYAKU_32"
        Me.TxtKYAKU_32.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_32.TabIndex = 456
        Me.TxtKYAKU_32.Text = " "
        Me.TxtKYAKU_32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_32.Visible = False
        '
        'TxtKYAKU_31
        '
        Me.TxtKYAKU_31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_31.Location = New System.Drawing.Point(842, 56)
        Me.TxtKYAKU_31.Name = "TxtKYAKU_31"
        Me.TxtKYAKU_31.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_31.TabIndex = 455
        Me.TxtKYAKU_31.Text = "1,234"
        Me.TxtKYAKU_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_31.Visible = False
        '
        'TxtKYAKU_30
        '
        Me.TxtKYAKU_30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_30.Location = New System.Drawing.Point(508, 392)
        Me.TxtKYAKU_30.Name = "TxtKYAKU_30"
        Me.TxtKYAKU_30.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_30.TabIndex = 454
        Me.TxtKYAKU_30.Text = " "
        Me.TxtKYAKU_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_30.Visible = False
        '
        'TxtKYAKU_29
        '
        Me.TxtKYAKU_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_29.Location = New System.Drawing.Point(508, 368)
        Me.TxtKYAKU_29.Name = "TxtKYAKU_29"
        Me.TxtKYAKU_29.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_29.TabIndex = 453
        Me.TxtKYAKU_29.Text = " "
        Me.TxtKYAKU_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_29.Visible = False
        '
        'TxtKYAKU_28
        '
        Me.TxtKYAKU_28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_28.Location = New System.Drawing.Point(508, 344)
        Me.TxtKYAKU_28.Name = "TxtKYAKU_28"
        Me.TxtKYAKU_28.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_28.TabIndex = 452
        Me.TxtKYAKU_28.Text = " "
        Me.TxtKYAKU_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_28.Visible = False
        '
        'TxtKYAKU_27
        '
        Me.TxtKYAKU_27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_27.Location = New System.Drawing.Point(508, 320)
        Me.TxtKYAKU_27.Name = "TxtKYAKU_27"
        Me.TxtKYAKU_27.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_27.TabIndex = 451
        Me.TxtKYAKU_27.Text = " "
        Me.TxtKYAKU_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_27.Visible = False
        '
        'TxtKYAKU_26
        '
        Me.TxtKYAKU_26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_26.Location = New System.Drawing.Point(508, 296)
        Me.TxtKYAKU_26.Name = "TxtKYAKU_26"
        Me.TxtKYAKU_26.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_26.TabIndex = 450
        Me.TxtKYAKU_26.Text = " "
        Me.TxtKYAKU_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_26.Visible = False
        '
        'TxtKYAKU_25
        '
        Me.TxtKYAKU_25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_25.Location = New System.Drawing.Point(508, 272)
        Me.TxtKYAKU_25.Name = "TxtKYAKU_25"
        Me.TxtKYAKU_25.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_25.TabIndex = 449
        Me.TxtKYAKU_25.Text = " "
        Me.TxtKYAKU_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_25.Visible = False
        '
        'TxtKYAKU_24
        '
        Me.TxtKYAKU_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_24.Location = New System.Drawing.Point(508, 248)
        Me.TxtKYAKU_24.Name = "TxtKYAKU_24"
        Me.TxtKYAKU_24.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_24.TabIndex = 448
        Me.TxtKYAKU_24.Text = " "
        Me.TxtKYAKU_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_24.Visible = False
        '
        'TxtKYAKU_23
        '
        Me.TxtKYAKU_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_23.Location = New System.Drawing.Point(508, 224)
        Me.TxtKYAKU_23.Name = "TxtKYAKU_23"
        Me.TxtKYAKU_23.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_23.TabIndex = 447
        Me.TxtKYAKU_23.Text = " "
        Me.TxtKYAKU_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_23.Visible = False
        '
        'TxtKYAKU_22
        '
        Me.TxtKYAKU_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_22.Location = New System.Drawing.Point(508, 200)
        Me.TxtKYAKU_22.Name = "TxtKYAKU_22"
        Me.TxtKYAKU_22.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_22.TabIndex = 446
        Me.TxtKYAKU_22.Text = " "
        Me.TxtKYAKU_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_22.Visible = False
        '
        'TxtKYAKU_21
        '
        Me.TxtKYAKU_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_21.Location = New System.Drawing.Point(508, 176)
        Me.TxtKYAKU_21.Name = "TxtKYAKU_21"
        Me.TxtKYAKU_21.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_21.TabIndex = 445
        Me.TxtKYAKU_21.Text = " "
        Me.TxtKYAKU_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_21.Visible = False
        '
        'TxtKYAKU_20
        '
        Me.TxtKYAKU_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_20.Location = New System.Drawing.Point(508, 152)
        Me.TxtKYAKU_20.Name = "TxtKYAKU_20"
        Me.TxtKYAKU_20.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_20.TabIndex = 444
        Me.TxtKYAKU_20.Text = " "
        Me.TxtKYAKU_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_20.Visible = False
        '
        'TxtKYAKU_19
        '
        Me.TxtKYAKU_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_19.Location = New System.Drawing.Point(508, 128)
        Me.TxtKYAKU_19.Name = "TxtKYAKU_19"
        Me.TxtKYAKU_19.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_19.TabIndex = 443
        Me.TxtKYAKU_19.Text = " "
        Me.TxtKYAKU_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_19.Visible = False
        '
        'TxtKYAKU_18
        '
        Me.TxtKYAKU_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_18.Location = New System.Drawing.Point(508, 104)
        Me.TxtKYAKU_18.Name = "TxtKYAKU_18"
        Me.TxtKYAKU_18.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_18.TabIndex = 442
        Me.TxtKYAKU_18.Text = " "
        Me.TxtKYAKU_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_18.Visible = False
        '
        'TxtKYAKU_17
        '
        Me.TxtKYAKU_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_17.Location = New System.Drawing.Point(508, 80)
        Me.TxtKYAKU_17.Name = "TxtKYAKU_17"
        Me.TxtKYAKU_17.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_17.TabIndex = 441
        Me.TxtKYAKU_17.Text = " "
        Me.TxtKYAKU_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_17.Visible = False
        '
        'TxtKYAKU_16
        '
        Me.TxtKYAKU_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_16.Location = New System.Drawing.Point(508, 56)
        Me.TxtKYAKU_16.Name = "TxtKYAKU_16"
        Me.TxtKYAKU_16.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_16.TabIndex = 440
        Me.TxtKYAKU_16.Text = "1,234,567 "
        Me.TxtKYAKU_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_16.Visible = False
        '
        'TxtKYAKU_15
        '
        Me.TxtKYAKU_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_15.Location = New System.Drawing.Point(174, 392)
        Me.TxtKYAKU_15.Name = "TxtKYAKU_15"
        Me.TxtKYAKU_15.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_15.TabIndex = 439
        Me.TxtKYAKU_15.Text = " "
        Me.TxtKYAKU_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_15.Visible = False
        '
        'TxtKYAKU_14
        '
        Me.TxtKYAKU_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_14.Location = New System.Drawing.Point(174, 368)
        Me.TxtKYAKU_14.Name = "TxtKYAKU_14"
        Me.TxtKYAKU_14.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_14.TabIndex = 438
        Me.TxtKYAKU_14.Text = " "
        Me.TxtKYAKU_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_14.Visible = False
        '
        'TxtKYAKU_13
        '
        Me.TxtKYAKU_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_13.Location = New System.Drawing.Point(174, 344)
        Me.TxtKYAKU_13.Name = "TxtKYAKU_13"
        Me.TxtKYAKU_13.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_13.TabIndex = 437
        Me.TxtKYAKU_13.Text = " "
        Me.TxtKYAKU_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_13.Visible = False
        '
        'TxtKYAKU_12
        '
        Me.TxtKYAKU_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_12.Location = New System.Drawing.Point(174, 320)
        Me.TxtKYAKU_12.Name = "TxtKYAKU_12"
        Me.TxtKYAKU_12.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_12.TabIndex = 436
        Me.TxtKYAKU_12.Text = " "
        Me.TxtKYAKU_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_12.Visible = False
        '
        'TxtKYAKU_11
        '
        Me.TxtKYAKU_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_11.Location = New System.Drawing.Point(174, 296)
        Me.TxtKYAKU_11.Name = "TxtKYAKU_11"
        Me.TxtKYAKU_11.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_11.TabIndex = 435
        Me.TxtKYAKU_11.Text = " "
        Me.TxtKYAKU_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_11.Visible = False
        '
        'TxtKYAKU_10
        '
        Me.TxtKYAKU_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_10.Location = New System.Drawing.Point(174, 272)
        Me.TxtKYAKU_10.Name = "TxtKYAKU_10"
        Me.TxtKYAKU_10.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_10.TabIndex = 434
        Me.TxtKYAKU_10.Text = " "
        Me.TxtKYAKU_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_10.Visible = False
        '
        'TxtKYAKU_09
        '
        Me.TxtKYAKU_09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_09.Location = New System.Drawing.Point(174, 248)
        Me.TxtKYAKU_09.Name = "TxtKYAKU_09"
        Me.TxtKYAKU_09.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_09.TabIndex = 433
        Me.TxtKYAKU_09.Text = " "
        Me.TxtKYAKU_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_09.Visible = False
        '
        'TxtKYAKU_08
        '
        Me.TxtKYAKU_08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_08.Location = New System.Drawing.Point(174, 224)
        Me.TxtKYAKU_08.Name = "TxtKYAKU_08"
        Me.TxtKYAKU_08.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_08.TabIndex = 432
        Me.TxtKYAKU_08.Text = " "
        Me.TxtKYAKU_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_08.Visible = False
        '
        'TxtKYAKU_07
        '
        Me.TxtKYAKU_07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_07.Location = New System.Drawing.Point(174, 200)
        Me.TxtKYAKU_07.Name = "TxtKYAKU_07"
        Me.TxtKYAKU_07.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_07.TabIndex = 431
        Me.TxtKYAKU_07.Text = " "
        Me.TxtKYAKU_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_07.Visible = False
        '
        'TxtKYAKU_06
        '
        Me.TxtKYAKU_06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_06.Location = New System.Drawing.Point(174, 176)
        Me.TxtKYAKU_06.Name = "TxtKYAKU_06"
        Me.TxtKYAKU_06.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_06.TabIndex = 430
        Me.TxtKYAKU_06.Text = " "
        Me.TxtKYAKU_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_06.Visible = False
        '
        'TxtKYAKU_05
        '
        Me.TxtKYAKU_05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_05.Location = New System.Drawing.Point(174, 152)
        Me.TxtKYAKU_05.Name = "TxtKYAKU_05"
        Me.TxtKYAKU_05.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_05.TabIndex = 429
        Me.TxtKYAKU_05.Text = " "
        Me.TxtKYAKU_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_05.Visible = False
        '
        'TxtKYAKU_04
        '
        Me.TxtKYAKU_04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_04.Location = New System.Drawing.Point(174, 128)
        Me.TxtKYAKU_04.Name = "TxtKYAKU_04"
        Me.TxtKYAKU_04.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_04.TabIndex = 428
        Me.TxtKYAKU_04.Text = " "
        Me.TxtKYAKU_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_04.Visible = False
        '
        'TxtKYAKU_03
        '
        Me.TxtKYAKU_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_03.Location = New System.Drawing.Point(174, 104)
        Me.TxtKYAKU_03.Name = "TxtKYAKU_03"
        Me.TxtKYAKU_03.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_03.TabIndex = 427
        Me.TxtKYAKU_03.Text = " "
        Me.TxtKYAKU_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_03.Visible = False
        '
        'TxtKYAKU_02
        '
        Me.TxtKYAKU_02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_02.Location = New System.Drawing.Point(174, 80)
        Me.TxtKYAKU_02.Name = "TxtKYAKU_02"
        Me.TxtKYAKU_02.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_02.TabIndex = 426
        Me.TxtKYAKU_02.Text = " "
        Me.TxtKYAKU_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_02.Visible = False
        '
        'TxtKYAKU_01
        '
        Me.TxtKYAKU_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKYAKU_01.Location = New System.Drawing.Point(174, 56)
        Me.TxtKYAKU_01.Name = "TxtKYAKU_01"
        Me.TxtKYAKU_01.Size = New System.Drawing.Size(40, 19)
        Me.TxtKYAKU_01.TabIndex = 425
        Me.TxtKYAKU_01.Text = "1,234"
        Me.TxtKYAKU_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtKYAKU_01.Visible = False
        '
        'txtKOSU_45
        '
        Me.txtKOSU_45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_45.Location = New System.Drawing.Point(882, 392)
        Me.txtKOSU_45.Name = "txtKOSU_45"
        Me.txtKOSU_45.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_45.TabIndex = 424
        Me.txtKOSU_45.Text = " "
        Me.txtKOSU_45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_45.Visible = False
        '
        'lblNAME_45
        '
        Me.lblNAME_45.AutoEllipsis = True
        Me.lblNAME_45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_45.Location = New System.Drawing.Point(710, 392)
        Me.lblNAME_45.Name = "lblNAME_45"
        Me.lblNAME_45.Size = New System.Drawing.Size(132, 19)
        Me.lblNAME_45.TabIndex = 423
        Me.lblNAME_45.Text = " "
        Me.lblNAME_45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_45.Visible = False
        '
        'txtTENPO_45
        '
        Me.txtTENPO_45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_45.Location = New System.Drawing.Point(670, 392)
        Me.txtTENPO_45.Name = "txtTENPO_45"
        Me.txtTENPO_45.Size = New System.Drawing.Size(40, 19)
        Me.txtTENPO_45.TabIndex = 422
        Me.txtTENPO_45.Text = " "
        Me.txtTENPO_45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_45.Visible = False
        '
        'txtKOSU_44
        '
        Me.txtKOSU_44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_44.Location = New System.Drawing.Point(882, 368)
        Me.txtKOSU_44.Name = "txtKOSU_44"
        Me.txtKOSU_44.Size = New System.Drawing.Size(46, 19)
        Me.txtKOSU_44.TabIndex = 421
    End Sub
#End Region
End Class
