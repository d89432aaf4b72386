Option Strict Off
Option Explicit On
Partial Public Class mFrmMT2511
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'txtKOSU_44
        '
        Me.txtKOSU_44.Text = " "
        Me.txtKOSU_44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_44.Visible = False
        '
        'lblNAME_44
        '
        Me.lblNAME_44.AutoEllipsis = True
        Me.lblNAME_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_44.Location = New System.Drawing.Point(710, 368)
        Me.lblNAME_44.Name = "lblNAME_44"
        Me.lblNAME_44.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_44.TabIndex = 420
        Me.lblNAME_44.Text = " "
        Me.lblNAME_44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_44.Visible = False
        '
        'txtTENPO_44
        '
        Me.txtTENPO_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_44.Location = New System.Drawing.Point(670, 368)
        Me.txtTENPO_44.Name = "txtTENPO_44"
        Me.txtTENPO_44.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_44.TabIndex = 419
        Me.txtTENPO_44.Text = " "
        Me.txtTENPO_44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_44.Visible = False
        '
        'txtKOSU_43
        '
        Me.txtKOSU_43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_43.Location = New System.Drawing.Point(882, 344)
        Me.txtKOSU_43.Name = "txtKOSU_43"
        Me.txtKOSU_43.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_43.TabIndex = 418
        Me.txtKOSU_43.Text = " "
        Me.txtKOSU_43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_43.Visible = False
        '
        'lblNAME_43
        '
        Me.lblNAME_43.AutoEllipsis = True
        Me.lblNAME_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_43.Location = New System.Drawing.Point(710, 344)
        Me.lblNAME_43.Name = "lblNAME_43"
        Me.lblNAME_43.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_43.TabIndex = 417
        Me.lblNAME_43.Text = " "
        Me.lblNAME_43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_43.Visible = False
        '
        'txtTENPO_43
        '
        Me.txtTENPO_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_43.Location = New System.Drawing.Point(670, 344)
        Me.txtTENPO_43.Name = "txtTENPO_43"
        Me.txtTENPO_43.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_43.TabIndex = 416
        Me.txtTENPO_43.Text = " "
        Me.txtTENPO_43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_43.Visible = False
        '
        'txtKOSU_42
        '
        Me.txtKOSU_42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_42.Location = New System.Drawing.Point(882, 320)
        Me.txtKOSU_42.Name = "txtKOSU_42"
        Me.txtKOSU_42.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_42.TabIndex = 415
        Me.txtKOSU_42.Text = " "
        Me.txtKOSU_42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_42.Visible = False
        '
        'lblNAME_42
        '
        Me.lblNAME_42.AutoEllipsis = True
        Me.lblNAME_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_42.Location = New System.Drawing.Point(710, 320)
        Me.lblNAME_42.Name = "lblNAME_42"
        Me.lblNAME_42.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_42.TabIndex = 414
        Me.lblNAME_42.Text = " "
        Me.lblNAME_42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_42.Visible = False
        '
        'txtTENPO_42
        '
        Me.txtTENPO_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_42.Location = New System.Drawing.Point(670, 320)
        Me.txtTENPO_42.Name = "txtTENPO_42"
        Me.txtTENPO_42.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_42.TabIndex = 413
        Me.txtTENPO_42.Text = " "
        Me.txtTENPO_42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_42.Visible = False
        '
        'txtKOSU_41
        '
        Me.txtKOSU_41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_41.Location = New System.Drawing.Point(882, 296)
        Me.txtKOSU_41.Name = "txtKOSU_41"
        Me.txtKOSU_41.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_41.TabIndex = 412
        Me.txtKOSU_41.Text = " "
        Me.txtKOSU_41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_41.Visible = False
        '
        'lblNAME_41
        '
        Me.lblNAME_41.AutoEllipsis = True
        Me.lblNAME_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_41.Location = New System.Drawing.Point(710, 296)
        Me.lblNAME_41.Name = "lblNAME_41"
        Me.lblNAME_41.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_41.TabIndex = 411
        Me.lblNAME_41.Text = " "
        Me.lblNAME_41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_41.Visible = False
        '
        'txtTENPO_41
        '
        Me.txtTENPO_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_41.Location = New System.Drawing.Point(670, 296)
        Me.txtTENPO_41.Name = "txtTENPO_41"
        Me.txtTENPO_41.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_41.TabIndex = 410
        Me.txtTENPO_41.Text = " "
        Me.txtTENPO_41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_41.Visible = False
        '
        'txtKOSU_40
        '
        Me.txtKOSU_40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_40.Location = New System.Drawing.Point(882, 272)
        Me.txtKOSU_40.Name = "txtKOSU_40"
        Me.txtKOSU_40.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_40.TabIndex = 409
        Me.txtKOSU_40.Text = " "
        Me.txtKOSU_40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_40.Visible = False
        '
        'lblNAME_40
        '
        Me.lblNAME_40.AutoEllipsis = True
        Me.lblNAME_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_40.Location = New System.Drawing.Point(710, 272)
        Me.lblNAME_40.Name = "lblNAME_40"
        Me.lblNAME_40.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_40.TabIndex = 408
        Me.lblNAME_40.Text = " "
        Me.lblNAME_40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_40.Visible = False
        '
        'txtTENPO_40
        '
        Me.txtTENPO_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_40.Location = New System.Drawing.Point(670, 272)
        Me.txtTENPO_40.Name = "txtTENPO_40"
        Me.txtTENPO_40.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_40.TabIndex = 407
        Me.txtTENPO_40.Text = " "
        Me.txtTENPO_40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_40.Visible = False
        '
        'txtKOSU_39
        '
        Me.txtKOSU_39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_39.Location = New System.Drawing.Point(882, 248)
        Me.txtKOSU_39.Name = "txtKOSU_39"
        Me.txtKOSU_39.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_39.TabIndex = 406
        Me.txtKOSU_39.Text = " "
        Me.txtKOSU_39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_39.Visible = False
        '
        'lblNAME_39
        '
        Me.lblNAME_39.AutoEllipsis = True
        Me.lblNAME_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_39.Location = New System.Drawing.Point(710, 248)
        Me.lblNAME_39.Name = "lblNAME_39"
        Me.lblNAME_39.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_39.TabIndex = 405
        Me.lblNAME_39.Text = " "
        Me.lblNAME_39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_39.Visible = False
        '
        'txtTENPO_39
        '
        Me.txtTENPO_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_39.Location = New System.Drawing.Point(670, 248)
        Me.txtTENPO_39.Name = "txtTENPO_39"
        Me.txtTENPO_39.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_39.TabIndex = 404
        Me.txtTENPO_39.Text = " "
        Me.txtTENPO_39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_39.Visible = False
        '
        'txtKOSU_38
        '
        Me.txtKOSU_38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_38.Location = New System.Drawing.Point(882, 224)
        Me.txtKOSU_38.Name = "txtKOSU_38"
        Me.txtKOSU_38.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_38.TabIndex = 403
        Me.txtKOSU_38.Text = " "
        Me.txtKOSU_38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_38.Visible = False
        '
        'lblNAME_38
        '
        Me.lblNAME_38.AutoEllipsis = True
        Me.lblNAME_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_38.Location = New System.Drawing.Point(710, 224)
        Me.lblNAME_38.Name = "lblNAME_38"
        Me.lblNAME_38.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_38.TabIndex = 402
        Me.lblNAME_38.Text = " "
        Me.lblNAME_38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_38.Visible = False
        '
        'txtTENPO_38
        '
        Me.txtTENPO_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_38.Location = New System.Drawing.Point(670, 224)
        Me.txtTENPO_38.Name = "txtTENPO_38"
        Me.txtTENPO_38.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_38.TabIndex = 401
        Me.txtTENPO_38.Text = " "
        Me.txtTENPO_38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_38.Visible = False
        '
        'txtKOSU_37
        '
        Me.txtKOSU_37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_37.Location = New System.Drawing.Point(882, 200)
        Me.txtKOSU_37.Name = "txtKOSU_37"
        Me.txtKOSU_37.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_37.TabIndex = 400
        Me.txtKOSU_37.Text = " "
        Me.txtKOSU_37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_37.Visible = False
        '
        'lblNAME_37
        '
        Me.lblNAME_37.AutoEllipsis = True
        Me.lblNAME_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_37.Location = New System.Drawing.Point(710, 200)
        Me.lblNAME_37.Name = "lblNAME_37"
        Me.lblNAME_37.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_37.TabIndex = 399
        Me.lblNAME_37.Text = " "
        Me.lblNAME_37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_37.Visible = False
        '
        'txtTENPO_37
        '
        Me.txtTENPO_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_37.Location = New System.Drawing.Point(670, 200)
        Me.txtTENPO_37.Name = "txtTENPO_37"
        Me.txtTENPO_37.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_37.TabIndex = 398
        Me.txtTENPO_37.Text = " "
        Me.txtTENPO_37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_37.Visible = False
        '
        'txtKOSU_36
        '
        Me.txtKOSU_36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_36.Location = New System.Drawing.Point(882, 176)
        Me.txtKOSU_36.Name = "txtKOSU_36"
        Me.txtKOSU_36.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_36.TabIndex = 397
        Me.txtKOSU_36.Text = " "
        Me.txtKOSU_36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_36.Visible = False
        '
        'lblNAME_36
        '
        Me.lblNAME_36.AutoEllipsis = True
        Me.lblNAME_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_36.Location = New System.Drawing.Point(710, 176)
        Me.lblNAME_36.Name = "lblNAME_36"
        Me.lblNAME_36.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_36.TabIndex = 396
        Me.lblNAME_36.Text = " "
        Me.lblNAME_36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_36.Visible = False
        '
        'txtTENPO_36
        '
        Me.txtTENPO_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_36.Location = New System.Drawing.Point(670, 176)
        Me.txtTENPO_36.Name = "txtTENPO_36"
        Me.txtTENPO_36.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_36.TabIndex = 395
        Me.txtTENPO_36.Text = " "
        Me.txtTENPO_36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_36.Visible = False
        '
        'txtKOSU_35
        '
        Me.txtKOSU_35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_35.Location = New System.Drawing.Point(882, 152)
        Me.txtKOSU_35.Name = "txtKOSU_35"
        Me.txtKOSU_35.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_35.TabIndex = 394
        Me.txtKOSU_35.Text = " "
        Me.txtKOSU_35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_35.Visible = False
        '
        'lblNAME_35
        '
        Me.lblNAME_35.AutoEllipsis = True
        Me.lblNAME_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_35.Location = New System.Drawing.Point(710, 152)
        Me.lblNAME_35.Name = "lblNAME_35"
        Me.lblNAME_35.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_35.TabIndex = 393
        Me.lblNAME_35.Text = " "
        Me.lblNAME_35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_35.Visible = False
        '
        'txtTENPO_35
        '
        Me.txtTENPO_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_35.Location = New System.Drawing.Point(670, 152)
        Me.txtTENPO_35.Name = "txtTENPO_35"
        Me.txtTENPO_35.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_35.TabIndex = 392
        Me.txtTENPO_35.Text = " "
        Me.txtTENPO_35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_35.Visible = False
        '
        'txtKOSU_34
        '
        Me.txtKOSU_34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_34.Location = New System.Drawing.Point(882, 128)
        Me.txtKOSU_34.Name = "txtKOSU_34"
        Me.txtKOSU_34.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_34.TabIndex = 391
        Me.txtKOSU_34.Text = " "
        Me.txtKOSU_34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_34.Visible = False
        '
        'lblNAME_34
        '
        Me.lblNAME_34.AutoEllipsis = True
        Me.lblNAME_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_34.Location = New System.Drawing.Point(710, 128)
        Me.lblNAME_34.Name = "lblNAME_34"
        Me.lblNAME_34.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_34.TabIndex = 390
        Me.lblNAME_34.Text = " "
        Me.lblNAME_34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_34.Visible = False
        '
        'txtTENPO_34
        '
        Me.txtTENPO_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_34.Location = New System.Drawing.Point(670, 128)
        Me.txtTENPO_34.Name = "txtTENPO_34"
        Me.txtTENPO_34.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_34.TabIndex = 389
        Me.txtTENPO_34.Text = " "
        Me.txtTENPO_34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_34.Visible = False
        '
        'txtKOSU_33
        '
        Me.txtKOSU_33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_33.Location = New System.Drawing.Point(882, 104)
        Me.txtKOSU_33.Name = "txtKOSU_33"
        Me.txtKOSU_33.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_33.TabIndex = 388
        Me.txtKOSU_33.Text = " "
        Me.txtKOSU_33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_33.Visible = False
        '
        'lblNAME_33
        '
        Me.lblNAME_33.AutoEllipsis = True
        Me.lblNAME_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_33.Location = New System.Drawing.Point(710, 104)
        Me.lblNAME_33.Name = "lblNAME_33"
        Me.lblNAME_33.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_33.TabIndex = 387
        Me.lblNAME_33.Text = " "
        Me.lblNAME_33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_33.Visible = False
        '
        'txtTENPO_33
        '
        Me.txtTENPO_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_33.Location = New System.Drawing.Point(670, 104)
        Me.txtTENPO_33.Name = "txtTENPO_33"
        Me.txtTENPO_33.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_33.TabIndex = 386
        Me.txtTENPO_33.Text = " "
        Me.txtTENPO_33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_33.Visible = False
        '
        'txtKOSU_32
        '
        Me.txtKOSU_32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_32.Location = New System.Drawing.Point(882, 80)
        Me.txtKOSU_32.Name = "txtKOSU_32"
        Me.txtKOSU_32.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_32.TabIndex = 385
        Me.txtKOSU_32.Text = " "
        Me.txtKOSU_32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_32.Visible = False
        '
        'lblNAME_32
        '
        Me.lblNAME_32.AutoEllipsis = True
        Me.lblNAME_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_32.Location = New System.Drawing.Point(710, 80)
        Me.lblNAME_32.Name = "lblNAME_32"
        Me.lblNAME_32.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_32.TabIndex = 384
        Me.lblNAME_32.Text = " "
        Me.lblNAME_32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_32.Visible = False
        '
        'txtTENPO_32
        '
        Me.txtTENPO_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_32.Location = New System.Drawing.Point(670, 80)
        Me.txtTENPO_32.Name = "txtTENPO_32"
        Me.txtTENPO_32.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_32.TabIndex = 383
        Me.txtTENPO_32.Text = " "
        Me.txtTENPO_32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_32.Visible = False
        '
        'txtKOSU_31
        '
        Me.txtKOSU_31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_31.Location = New System.Drawing.Point(882, 56)
        Me.txtKOSU_31.Name = "txtKOSU_31"
        Me.txtKOSU_31.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_31.TabIndex = 382
        Me.txtKOSU_31.Text = " "
        Me.txtKOSU_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_31.Visible = False
        '
        'lblNAME_31
        '
        Me.lblNAME_31.AutoEllipsis = True
        Me.lblNAME_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_31.Location = New System.Drawing.Point(710, 56)
        Me.lblNAME_31.Name = "lblNAME_31"
        Me.lblNAME_31.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_31.TabIndex = 381
        Me.lblNAME_31.Text = " "
        Me.lblNAME_31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_31.Visible = False
        '
        'txtTENPO_31
        '
        Me.txtTENPO_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_31.Location = New System.Drawing.Point(670, 56)
        Me.txtTENPO_31.Name = "txtTENPO_31"
        Me.txtTENPO_31.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_31.TabIndex = 380
        Me.txtTENPO_31.Text = " "
        Me.txtTENPO_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_31.Visible = False
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(176, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(38, 20)
        Me.Label31.TabIndex = 375
        Me.Label31.Text = "客数"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(2, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(174, 20)
        Me.Label30.TabIndex = 374
        Me.Label30.Text = "店舗（名称）"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKOSU_30
        '
        Me.txtKOSU_30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_30.Location = New System.Drawing.Point(548, 392)
        Me.txtKOSU_30.Name = "txtKOSU_30"
        Me.txtKOSU_30.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_30.TabIndex = 373
        Me.txtKOSU_30.Text = " "
        Me.txtKOSU_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_30.Visible = False
        '
        'lblNAME_30
        '
        Me.lblNAME_30.AutoEllipsis = True
        Me.lblNAME_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_30.Location = New System.Drawing.Point(376, 392)
        Me.lblNAME_30.Name = "lblNAME_30"
        Me.lblNAME_30.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_30.TabIndex = 372
        Me.lblNAME_30.Text = " "
        Me.lblNAME_30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_30.Visible = False
        '
        'txtTENPO_30
        '
        Me.txtTENPO_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_30.Location = New System.Drawing.Point(336, 392)
        Me.txtTENPO_30.Name = "txtTENPO_30"
        Me.txtTENPO_30.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_30.TabIndex = 371
        Me.txtTENPO_30.Text = " "
        Me.txtTENPO_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_30.Visible = False
        '
        'txtKOSU_29
        '
        Me.txtKOSU_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_29.Location = New System.Drawing.Point(548, 368)
        Me.txtKOSU_29.Name = "txtKOSU_29"
        Me.txtKOSU_29.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_29.TabIndex = 370
        Me.txtKOSU_29.Text = " "
        Me.txtKOSU_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_29.Visible = False
        '
        'lblNAME_29
        '
        Me.lblNAME_29.AutoEllipsis = True
        Me.lblNAME_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_29.Location = New System.Drawing.Point(376, 368)
        Me.lblNAME_29.Name = "lblNAME_29"
        Me.lblNAME_29.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_29.TabIndex = 369
        Me.lblNAME_29.Text = " "
        Me.lblNAME_29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_29.Visible = False
        '
        'txtTENPO_29
        '
        Me.txtTENPO_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_29.Location = New System.Drawing.Point(336, 368)
        Me.txtTENPO_29.Name = "txtTENPO_29"
        Me.txtTENPO_29.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_29.TabIndex = 368
        Me.txtTENPO_29.Text = " "
        Me.txtTENPO_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_29.Visible = False
        '
        'txtKOSU_28
        '
        Me.txtKOSU_28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_28.Location = New System.Drawing.Point(548, 344)
        Me.txtKOSU_28.Name = "txtKOSU_28"
        Me.txtKOSU_28.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_28.TabIndex = 367
        Me.txtKOSU_28.Text = " "
        Me.txtKOSU_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_28.Visible = False
        '
        'lblNAME_28
        '
        Me.lblNAME_28.AutoEllipsis = True
        Me.lblNAME_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_28.Location = New System.Drawing.Point(376, 344)
        Me.lblNAME_28.Name = "lblNAME_28"
        Me.lblNAME_28.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_28.TabIndex = 366
        Me.lblNAME_28.Text = " "
        Me.lblNAME_28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_28.Visible = False
        '
        'txtTENPO_28
        '
        Me.txtTENPO_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_28.Location = New System.Drawing.Point(336, 344)
        Me.txtTENPO_28.Name = "txtTENPO_28"
        Me.txtTENPO_28.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_28.TabIndex = 365
        Me.txtTENPO_28.Text = " "
        Me.txtTENPO_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_28.Visible = False
        '
        'txtKOSU_27
        '
        Me.txtKOSU_27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_27.Location = New System.Drawing.Point(548, 320)
        Me.txtKOSU_27.Name = "txtKOSU_27"
        Me.txtKOSU_27.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_27.TabIndex = 364
        Me.txtKOSU_27.Text = " "
        Me.txtKOSU_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_27.Visible = False
        '
        'lblNAME_27
        '
        Me.lblNAME_27.AutoEllipsis = True
        Me.lblNAME_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_27.Location = New System.Drawing.Point(376, 320)
        Me.lblNAME_27.Name = "lblNAME_27"
        Me.lblNAME_27.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_27.TabIndex = 363
        Me.lblNAME_27.Text = " "
        Me.lblNAME_27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_27.Visible = False
        '
        'txtTENPO_27
        '
        Me.txtTENPO_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_27.Location = New System.Drawing.Point(336, 320)
        Me.txtTENPO_27.Name = "txtTENPO_27"
        Me.txtTENPO_27.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_27.TabIndex = 362
        Me.txtTENPO_27.Text = " "
        Me.txtTENPO_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_27.Visible = False
        '
        'txtKOSU_26
        '
        Me.txtKOSU_26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_26.Location = New System.Drawing.Point(548, 296)
        Me.txtKOSU_26.Name = "txtKOSU_26"
        Me.txtKOSU_26.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_26.TabIndex = 361
        Me.txtKOSU_26.Text = " "
        Me.txtKOSU_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_26.Visible = False
        '
        'lblNAME_26
        '
        Me.lblNAME_26.AutoEllipsis = True
        Me.lblNAME_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_26.Location = New System.Drawing.Point(376, 296)
        Me.lblNAME_26.Name = "lblNAME_26"
        Me.lblNAME_26.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_26.TabIndex = 360
        Me.lblNAME_26.Text = " "
        Me.lblNAME_26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_26.Visible = False
        '
        'txtTENPO_26
        '
        Me.txtTENPO_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_26.Location = New System.Drawing.Point(336, 296)
        Me.txtTENPO_26.Name = "txtTENPO_26"
        Me.txtTENPO_26.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_26.TabIndex = 359
        Me.txtTENPO_26.Text = " "
        Me.txtTENPO_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_26.Visible = False
        '
        'txtKOSU_25
        '
        Me.txtKOSU_25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_25.Location = New System.Drawing.Point(548, 272)
        Me.txtKOSU_25.Name = "txtKOSU_25"
        Me.txtKOSU_25.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_25.TabIndex = 358
        Me.txtKOSU_25.Text = " "
        Me.txtKOSU_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_25.Visible = False
        '
        'lblNAME_25
        '
        Me.lblNAME_25.AutoEllipsis = True
        Me.lblNAME_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_25.Location = New System.Drawing.Point(376, 272)
        Me.lblNAME_25.Name = "lblNAME_25"
        Me.lblNAME_25.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_25.TabIndex = 357
        Me.lblNAME_25.Text = " "
        Me.lblNAME_25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_25.Visible = False
        '
        'txtTENPO_25
        '
        Me.txtTENPO_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_25.Location = New System.Drawing.Point(336, 272)
        Me.txtTENPO_25.Name = "txtTENPO_25"
        Me.txtTENPO_25.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_25.TabIndex = 356
        Me.txtTENPO_25.Text = " "
        Me.txtTENPO_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_25.Visible = False
        '
        'txtKOSU_24
        '
        Me.txtKOSU_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_24.Location = New System.Drawing.Point(548, 248)
        Me.txtKOSU_24.Name = "txtKOSU_24"
        Me.txtKOSU_24.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_24.TabIndex = 355
        Me.txtKOSU_24.Text = " "
        Me.txtKOSU_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_24.Visible = False
        '
        'lblNAME_24
        '
        Me.lblNAME_24.AutoEllipsis = True
        Me.lblNAME_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_24.Location = New System.Drawing.Point(376, 248)
        Me.lblNAME_24.Name = "lblNAME_24"
        Me.lblNAME_24.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_24.TabIndex = 354
        Me.lblNAME_24.Text = " "
        Me.lblNAME_24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_24.Visible = False
        '
        'txtTENPO_24
        '
        Me.txtTENPO_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_24.Location = New System.Drawing.Point(336, 248)
        Me.txtTENPO_24.Name = "txtTENPO_24"
        Me.txtTENPO_24.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_24.TabIndex = 353
        Me.txtTENPO_24.Text = " "
        Me.txtTENPO_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_24.Visible = False
        '
        'txtKOSU_23
        '
        Me.txtKOSU_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_23.Location = New System.Drawing.Point(548, 224)
        Me.txtKOSU_23.Name = "txtKOSU_23"
        Me.txtKOSU_23.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_23.TabIndex = 352
        Me.txtKOSU_23.Text = " "
        Me.txtKOSU_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_23.Visible = False
        '
        'lblNAME_23
        '
        Me.lblNAME_23.AutoEllipsis = True
        Me.lblNAME_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_23.Location = New System.Drawing.Point(376, 224)
        Me.lblNAME_23.Name = "lblNAME_23"
        Me.lblNAME_23.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_23.TabIndex = 351
        Me.lblNAME_23.Text = " "
        Me.lblNAME_23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_23.Visible = False
        '
        'txtTENPO_23
        '
        Me.txtTENPO_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_23.Location = New System.Drawing.Point(336, 224)
        Me.txtTENPO_23.Name = "txtTENPO_23"
        Me.txtTENPO_23.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_23.TabIndex = 350
        Me.txtTENPO_23.Text = " "
        Me.txtTENPO_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_23.Visible = False
        '
        'txtKOSU_22
        '
        Me.txtKOSU_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_22.Location = New System.Drawing.Point(548, 200)
        Me.txtKOSU_22.Name = "txtKOSU_22"
        Me.txtKOSU_22.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_22.TabIndex = 349
        Me.txtKOSU_22.Text = " "
        Me.txtKOSU_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_22.Visible = False
        '
        'lblNAME_22
        '
        Me.lblNAME_22.AutoEllipsis = True
        Me.lblNAME_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_22.Location = New System.Drawing.Point(376, 200)
        Me.lblNAME_22.Name = "lblNAME_22"
        Me.lblNAME_22.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_22.TabIndex = 348
        Me.lblNAME_22.Text = " "
        Me.lblNAME_22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_22.Visible = False
        '
        'txtTENPO_22
        '
        Me.txtTENPO_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_22.Location = New System.Drawing.Point(336, 200)
        Me.txtTENPO_22.Name = "txtTENPO_22"
        Me.txtTENPO_22.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_22.TabIndex = 347
        Me.txtTENPO_22.Text = " "
        Me.txtTENPO_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_22.Visible = False
        '
        'txtKOSU_21
        '
        Me.txtKOSU_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_21.Location = New System.Drawing.Point(548, 176)
        Me.txtKOSU_21.Name = "txtKOSU_21"
        Me.txtKOSU_21.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_21.TabIndex = 346
        Me.txtKOSU_21.Text = " "
        Me.txtKOSU_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_21.Visible = False
        '
        'lblNAME_21
        '
        Me.lblNAME_21.AutoEllipsis = True
        Me.lblNAME_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNAME_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNAME_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNAME_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNAME_21.Location = New System.Drawing.Point(376, 176)
        Me.lblNAME_21.Name = "lblNAME_21"
        Me.lblNAME_21.Size = New System.Drawing.Size(132, 24)
        Me.lblNAME_21.TabIndex = 345
        Me.lblNAME_21.Text = " "
        Me.lblNAME_21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNAME_21.Visible = False
        '
        'txtTENPO_21
        '
        Me.txtTENPO_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTENPO_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_21.Location = New System.Drawing.Point(336, 176)
        Me.txtTENPO_21.Name = "txtTENPO_21"
        Me.txtTENPO_21.Size = New System.Drawing.Size(40, 24)
        Me.txtTENPO_21.TabIndex = 344
        Me.txtTENPO_21.Text = " "
        Me.txtTENPO_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTENPO_21.Visible = False
        '
        'txtKOSU_20
        '
        Me.txtKOSU_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU_20.Location = New System.Drawing.Point(548, 152)
        Me.txtKOSU_20.Name = "txtKOSU_20"
        Me.txtKOSU_20.Size = New System.Drawing.Size(46, 24)
        Me.txtKOSU_20.TabIndex = 343
        Me.txtKOSU_20.Text = " "
        Me.txtKOSU_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKOSU_20.Visible = False
        '
        'lblNAME_20
        '
        Me.lblNAME_20.AutoEllipsis = True
    End Sub
End Class
