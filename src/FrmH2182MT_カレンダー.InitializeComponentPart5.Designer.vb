Partial Class FrmH2182MT_カレンダー
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'lblDay10
        '
        Me.lblDay10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay10.Location = New System.Drawing.Point(232, 108)
        Me.lblDay10.Name = "lblDay10"
        Me.lblDay10.Size = New System.Drawing.Size(28, 16)
        Me.lblDay10.TabIndex = 84
        Me.lblDay10.Text = "31"
        Me.lblDay10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori10
        '
        Me.lblSori10.BackColor = System.Drawing.Color.White
        Me.lblSori10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori10.Location = New System.Drawing.Point(248, 156)
        Me.lblSori10.Name = "lblSori10"
        Me.lblSori10.Size = New System.Drawing.Size(84, 14)
        Me.lblSori10.TabIndex = 83
        Me.lblSori10.Text = "123,123,123"
        Me.lblSori10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei10
        '
        Me.lblUrkei10.BackColor = System.Drawing.Color.White
        Me.lblUrkei10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei10.Location = New System.Drawing.Point(248, 140)
        Me.lblUrkei10.Name = "lblUrkei10"
        Me.lblUrkei10.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei10.TabIndex = 82
        Me.lblUrkei10.Text = "12345"
        Me.lblUrkei10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku10
        '
        Me.lblKyaku10.BackColor = System.Drawing.Color.White
        Me.lblKyaku10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku10.Location = New System.Drawing.Point(248, 108)
        Me.lblKyaku10.Name = "lblKyaku10"
        Me.lblKyaku10.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku10.TabIndex = 80
        Me.lblKyaku10.Text = "12345"
        Me.lblKyaku10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox10
        '
        Me.lblBox10.BackColor = System.Drawing.Color.White
        Me.lblBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox10.Location = New System.Drawing.Point(228, 105)
        Me.lblBox10.Name = "lblBox10"
        Me.lblBox10.Size = New System.Drawing.Size(108, 69)
        Me.lblBox10.TabIndex = 79
        '
        'lblDay3
        '
        Me.lblDay3.BackColor = System.Drawing.Color.White
        Me.lblDay3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay3.Location = New System.Drawing.Point(232, 40)
        Me.lblDay3.Name = "lblDay3"
        Me.lblDay3.Size = New System.Drawing.Size(28, 16)
        Me.lblDay3.TabIndex = 78
        Me.lblDay3.Text = "31"
        Me.lblDay3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori3
        '
        Me.lblSori3.BackColor = System.Drawing.Color.White
        Me.lblSori3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori3.Location = New System.Drawing.Point(246, 88)
        Me.lblSori3.Name = "lblSori3"
        Me.lblSori3.Size = New System.Drawing.Size(86, 14)
        Me.lblSori3.TabIndex = 77
        Me.lblSori3.Text = "123,123,123"
        Me.lblSori3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei3
        '
        Me.lblUrkei3.BackColor = System.Drawing.Color.White
        Me.lblUrkei3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei3.Location = New System.Drawing.Point(246, 72)
        Me.lblUrkei3.Name = "lblUrkei3"
        Me.lblUrkei3.Size = New System.Drawing.Size(86, 14)
        Me.lblUrkei3.TabIndex = 76
        Me.lblUrkei3.Text = "12345"
        Me.lblUrkei3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu3
        '
        Me.lblKosu3.BackColor = System.Drawing.Color.White
        Me.lblKosu3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu3.Location = New System.Drawing.Point(246, 56)
        Me.lblKosu3.Name = "lblKosu3"
        Me.lblKosu3.Size = New System.Drawing.Size(86, 14)
        Me.lblKosu3.TabIndex = 75
        Me.lblKosu3.Text = "12345"
        Me.lblKosu3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku3
        '
        Me.lblKyaku3.BackColor = System.Drawing.Color.White
        Me.lblKyaku3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku3.Location = New System.Drawing.Point(246, 40)
        Me.lblKyaku3.Name = "lblKyaku3"
        Me.lblKyaku3.Size = New System.Drawing.Size(86, 14)
        Me.lblKyaku3.TabIndex = 74
        Me.lblKyaku3.Text = "12345"
        Me.lblKyaku3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox3
        '
        Me.lblBox3.BackColor = System.Drawing.Color.White
        Me.lblBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox3.Location = New System.Drawing.Point(228, 36)
        Me.lblBox3.Name = "lblBox3"
        Me.lblBox3.Size = New System.Drawing.Size(108, 69)
        Me.lblBox3.TabIndex = 73
        '
        'lblYoubi2
        '
        Me.lblYoubi2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblYoubi2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYoubi2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYoubi2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoubi2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblYoubi2.Location = New System.Drawing.Point(120, 12)
        Me.lblYoubi2.Name = "lblYoubi2"
        Me.lblYoubi2.Size = New System.Drawing.Size(108, 24)
        Me.lblYoubi2.TabIndex = 58
        Me.lblYoubi2.Text = "日曜日"
        Me.lblYoubi2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDay37
        '
        Me.lblDay37.BackColor = System.Drawing.Color.White
        Me.lblDay37.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay37.Location = New System.Drawing.Point(124, 381)
        Me.lblDay37.Name = "lblDay37"
        Me.lblDay37.Size = New System.Drawing.Size(28, 16)
        Me.lblDay37.TabIndex = 72
        Me.lblDay37.Text = "31"
        Me.lblDay37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori37
        '
        Me.lblSori37.BackColor = System.Drawing.Color.White
        Me.lblSori37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori37.Location = New System.Drawing.Point(140, 429)
        Me.lblSori37.Name = "lblSori37"
        Me.lblSori37.Size = New System.Drawing.Size(84, 14)
        Me.lblSori37.TabIndex = 71
        Me.lblSori37.Text = "123,123,123"
        Me.lblSori37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei37
        '
        Me.lblUrkei37.BackColor = System.Drawing.Color.White
        Me.lblUrkei37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei37.Location = New System.Drawing.Point(140, 413)
        Me.lblUrkei37.Name = "lblUrkei37"
        Me.lblUrkei37.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei37.TabIndex = 70
        Me.lblUrkei37.Text = "12345"
        Me.lblUrkei37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu37
        '
        Me.lblKosu37.BackColor = System.Drawing.Color.White
        Me.lblKosu37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu37.Location = New System.Drawing.Point(140, 397)
        Me.lblKosu37.Name = "lblKosu37"
        Me.lblKosu37.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu37.TabIndex = 69
        Me.lblKosu37.Text = "12345"
        Me.lblKosu37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku37
        '
        Me.lblKyaku37.BackColor = System.Drawing.Color.White
        Me.lblKyaku37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku37.Location = New System.Drawing.Point(140, 381)
        Me.lblKyaku37.Name = "lblKyaku37"
        Me.lblKyaku37.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku37.TabIndex = 68
        Me.lblKyaku37.Text = "12345"
        Me.lblKyaku37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox37
        '
        Me.lblBox37.BackColor = System.Drawing.Color.White
        Me.lblBox37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox37.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox37.Location = New System.Drawing.Point(120, 380)
        Me.lblBox37.Name = "lblBox37"
        Me.lblBox37.Size = New System.Drawing.Size(108, 69)
        Me.lblBox37.TabIndex = 67
        '
        'lblDay30
        '
        Me.lblDay30.BackColor = System.Drawing.Color.White
        Me.lblDay30.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay30.Location = New System.Drawing.Point(124, 312)
        Me.lblDay30.Name = "lblDay30"
        Me.lblDay30.Size = New System.Drawing.Size(28, 16)
        Me.lblDay30.TabIndex = 66
        Me.lblDay30.Text = "31"
        Me.lblDay30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori30
        '
        Me.lblSori30.BackColor = System.Drawing.Color.White
        Me.lblSori30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori30.Location = New System.Drawing.Point(140, 360)
        Me.lblSori30.Name = "lblSori30"
        Me.lblSori30.Size = New System.Drawing.Size(84, 14)
        Me.lblSori30.TabIndex = 65
        Me.lblSori30.Text = "123,123,123"
        Me.lblSori30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei30
        '
        Me.lblUrkei30.BackColor = System.Drawing.Color.White
        Me.lblUrkei30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei30.Location = New System.Drawing.Point(140, 344)
        Me.lblUrkei30.Name = "lblUrkei30"
        Me.lblUrkei30.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei30.TabIndex = 64
        Me.lblUrkei30.Text = "12345"
        Me.lblUrkei30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu30
        '
        Me.lblKosu30.BackColor = System.Drawing.Color.White
        Me.lblKosu30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu30.Location = New System.Drawing.Point(140, 328)
        Me.lblKosu30.Name = "lblKosu30"
        Me.lblKosu30.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu30.TabIndex = 63
        Me.lblKosu30.Text = "12345"
        Me.lblKosu30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku30
        '
        Me.lblKyaku30.BackColor = System.Drawing.Color.White
        Me.lblKyaku30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku30.Location = New System.Drawing.Point(140, 312)
        Me.lblKyaku30.Name = "lblKyaku30"
        Me.lblKyaku30.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku30.TabIndex = 62
        Me.lblKyaku30.Text = "12345"
        Me.lblKyaku30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox30
        '
        Me.lblBox30.BackColor = System.Drawing.Color.White
        Me.lblBox30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox30.Location = New System.Drawing.Point(120, 311)
        Me.lblBox30.Name = "lblBox30"
        Me.lblBox30.Size = New System.Drawing.Size(108, 69)
        Me.lblBox30.TabIndex = 61
        '
        'lblDay23
        '
        Me.lblDay23.BackColor = System.Drawing.Color.White
        Me.lblDay23.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay23.Location = New System.Drawing.Point(124, 244)
        Me.lblDay23.Name = "lblDay23"
        Me.lblDay23.Size = New System.Drawing.Size(28, 16)
        Me.lblDay23.TabIndex = 60
        Me.lblDay23.Text = "31"
        Me.lblDay23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori23
        '
        Me.lblSori23.BackColor = System.Drawing.Color.White
        Me.lblSori23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori23.Location = New System.Drawing.Point(140, 292)
        Me.lblSori23.Name = "lblSori23"
        Me.lblSori23.Size = New System.Drawing.Size(84, 14)
        Me.lblSori23.TabIndex = 59
        Me.lblSori23.Text = "123,123,123"
        Me.lblSori23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei23
        '
        Me.lblUrkei23.BackColor = System.Drawing.Color.White
        Me.lblUrkei23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei23.Location = New System.Drawing.Point(140, 276)
        Me.lblUrkei23.Name = "lblUrkei23"
        Me.lblUrkei23.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei23.TabIndex = 57
        Me.lblUrkei23.Text = "12345"
        Me.lblUrkei23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu23
        '
        Me.lblKosu23.BackColor = System.Drawing.Color.White
        Me.lblKosu23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu23.Location = New System.Drawing.Point(140, 260)
        Me.lblKosu23.Name = "lblKosu23"
        Me.lblKosu23.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu23.TabIndex = 56
        Me.lblKosu23.Text = "12345"
        Me.lblKosu23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku23
        '
        Me.lblKyaku23.BackColor = System.Drawing.Color.White
        Me.lblKyaku23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku23.Location = New System.Drawing.Point(140, 244)
        Me.lblKyaku23.Name = "lblKyaku23"
        Me.lblKyaku23.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku23.TabIndex = 55
        Me.lblKyaku23.Text = "12345"
        Me.lblKyaku23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox23
        '
        Me.lblBox23.BackColor = System.Drawing.Color.White
        Me.lblBox23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox23.Location = New System.Drawing.Point(120, 243)
        Me.lblBox23.Name = "lblBox23"
        Me.lblBox23.Size = New System.Drawing.Size(108, 69)
        Me.lblBox23.TabIndex = 54
        '
        'lblDay16
        '
        Me.lblDay16.BackColor = System.Drawing.Color.White
        Me.lblDay16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay16.Location = New System.Drawing.Point(124, 176)
        Me.lblDay16.Name = "lblDay16"
        Me.lblDay16.Size = New System.Drawing.Size(28, 16)
        Me.lblDay16.TabIndex = 53
        Me.lblDay16.Text = "31"
        Me.lblDay16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori16
        '
        Me.lblSori16.BackColor = System.Drawing.Color.White
        Me.lblSori16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori16.Location = New System.Drawing.Point(140, 224)
        Me.lblSori16.Name = "lblSori16"
        Me.lblSori16.Size = New System.Drawing.Size(84, 14)
        Me.lblSori16.TabIndex = 52
        Me.lblSori16.Text = "123,123,123"
        Me.lblSori16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei16
        '
        Me.lblUrkei16.BackColor = System.Drawing.Color.White
        Me.lblUrkei16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei16.Location = New System.Drawing.Point(140, 208)
        Me.lblUrkei16.Name = "lblUrkei16"
        Me.lblUrkei16.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei16.TabIndex = 51
        Me.lblUrkei16.Text = "12345"
        Me.lblUrkei16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu16
        '
        Me.lblKosu16.BackColor = System.Drawing.Color.White
        Me.lblKosu16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu16.Location = New System.Drawing.Point(140, 192)
        Me.lblKosu16.Name = "lblKosu16"
        Me.lblKosu16.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu16.TabIndex = 50
        Me.lblKosu16.Text = "12345"
        Me.lblKosu16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku16
        '
        Me.lblKyaku16.BackColor = System.Drawing.Color.White
        Me.lblKyaku16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku16.Location = New System.Drawing.Point(140, 176)
        Me.lblKyaku16.Name = "lblKyaku16"
        Me.lblKyaku16.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku16.TabIndex = 49
        Me.lblKyaku16.Text = "12345"
        Me.lblKyaku16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox16
        '
        Me.lblBox16.BackColor = System.Drawing.Color.White
        Me.lblBox16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox16.Location = New System.Drawing.Point(120, 174)
        Me.lblBox16.Name = "lblBox16"
        Me.lblBox16.Size = New System.Drawing.Size(108, 69)
        Me.lblBox16.TabIndex = 48
        '
        'lblDay9
        '
        Me.lblDay9.BackColor = System.Drawing.Color.White
        Me.lblDay9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay9.Location = New System.Drawing.Point(124, 108)
        Me.lblDay9.Name = "lblDay9"
        Me.lblDay9.Size = New System.Drawing.Size(28, 16)
        Me.lblDay9.TabIndex = 47
        Me.lblDay9.Text = "31"
        Me.lblDay9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori9
        '
        Me.lblSori9.BackColor = System.Drawing.Color.White
        Me.lblSori9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori9.Location = New System.Drawing.Point(140, 156)
        Me.lblSori9.Name = "lblSori9"
        Me.lblSori9.Size = New System.Drawing.Size(84, 14)
        Me.lblSori9.TabIndex = 46
        Me.lblSori9.Text = "123,123,123"
        Me.lblSori9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei9
        '
        Me.lblUrkei9.BackColor = System.Drawing.Color.White
        Me.lblUrkei9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei9.Location = New System.Drawing.Point(140, 140)
        Me.lblUrkei9.Name = "lblUrkei9"
        Me.lblUrkei9.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei9.TabIndex = 45
        Me.lblUrkei9.Text = "12345"
        Me.lblUrkei9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu9
        '
        Me.lblKosu9.BackColor = System.Drawing.Color.White
        Me.lblKosu9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu9.Location = New System.Drawing.Point(140, 124)
        Me.lblKosu9.Name = "lblKosu9"
        Me.lblKosu9.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu9.TabIndex = 44
        Me.lblKosu9.Text = "12345"
        Me.lblKosu9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku9
        '
        Me.lblKyaku9.BackColor = System.Drawing.Color.White
        Me.lblKyaku9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku9.Location = New System.Drawing.Point(140, 108)
        Me.lblKyaku9.Name = "lblKyaku9"
        Me.lblKyaku9.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku9.TabIndex = 43
        Me.lblKyaku9.Text = "12345"
        Me.lblKyaku9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox9
        '
        Me.lblBox9.BackColor = System.Drawing.Color.White
        Me.lblBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox9.Location = New System.Drawing.Point(120, 105)
        Me.lblBox9.Name = "lblBox9"
        Me.lblBox9.Size = New System.Drawing.Size(108, 69)
        Me.lblBox9.TabIndex = 42
        '
        'lblDay2
        '
        Me.lblDay2.BackColor = System.Drawing.Color.White
        Me.lblDay2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay2.Location = New System.Drawing.Point(124, 40)
        Me.lblDay2.Name = "lblDay2"
        Me.lblDay2.Size = New System.Drawing.Size(28, 16)
        Me.lblDay2.TabIndex = 41
        Me.lblDay2.Text = "31"
        Me.lblDay2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori2
        '
        Me.lblSori2.BackColor = System.Drawing.Color.White
        Me.lblSori2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori2.Location = New System.Drawing.Point(138, 88)
        Me.lblSori2.Name = "lblSori2"
        Me.lblSori2.Size = New System.Drawing.Size(86, 14)
        Me.lblSori2.TabIndex = 40
        Me.lblSori2.Text = "123,123,123"
        Me.lblSori2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei2
        '
        Me.lblUrkei2.BackColor = System.Drawing.Color.White
        Me.lblUrkei2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei2.Location = New System.Drawing.Point(138, 72)
        Me.lblUrkei2.Name = "lblUrkei2"
        Me.lblUrkei2.Size = New System.Drawing.Size(86, 14)
        Me.lblUrkei2.TabIndex = 39
        Me.lblUrkei2.Text = "12345"
        Me.lblUrkei2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu2
        '
        Me.lblKosu2.BackColor = System.Drawing.Color.White
        Me.lblKosu2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu2.Location = New System.Drawing.Point(138, 56)
        Me.lblKosu2.Name = "lblKosu2"
        Me.lblKosu2.Size = New System.Drawing.Size(86, 14)
        Me.lblKosu2.TabIndex = 38
        Me.lblKosu2.Text = "12345"
        Me.lblKosu2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku2
        '
        Me.lblKyaku2.BackColor = System.Drawing.Color.White
        Me.lblKyaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku2.Location = New System.Drawing.Point(138, 40)
        Me.lblKyaku2.Name = "lblKyaku2"
        Me.lblKyaku2.Size = New System.Drawing.Size(86, 14)
        Me.lblKyaku2.TabIndex = 37
        Me.lblKyaku2.Text = "12345"
        Me.lblKyaku2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox2
        '
        Me.lblBox2.BackColor = System.Drawing.Color.White
        Me.lblBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox2.Location = New System.Drawing.Point(120, 36)
        Me.lblBox2.Name = "lblBox2"
        Me.lblBox2.Size = New System.Drawing.Size(108, 69)
        Me.lblBox2.TabIndex = 36
        '
        'lblYoubi1
        '
        Me.lblYoubi1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblYoubi1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYoubi1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYoubi1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoubi1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblYoubi1.Location = New System.Drawing.Point(12, 12)
        Me.lblYoubi1.Name = "lblYoubi1"
        Me.lblYoubi1.Size = New System.Drawing.Size(108, 24)
        Me.lblYoubi1.TabIndex = 22
        Me.lblYoubi1.Text = "日曜日"
        Me.lblYoubi1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDay36
        '
        Me.lblDay36.BackColor = System.Drawing.Color.White
        Me.lblDay36.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay36.Location = New System.Drawing.Point(16, 381)
        Me.lblDay36.Name = "lblDay36"
        Me.lblDay36.Size = New System.Drawing.Size(28, 16)
        Me.lblDay36.TabIndex = 35
        Me.lblDay36.Text = "31"
        Me.lblDay36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori36
        '
        Me.lblSori36.BackColor = System.Drawing.Color.White
        Me.lblSori36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori36.Location = New System.Drawing.Point(32, 429)
        Me.lblSori36.Name = "lblSori36"
        Me.lblSori36.Size = New System.Drawing.Size(84, 14)
        Me.lblSori36.TabIndex = 34
        Me.lblSori36.Text = "123,123,123"
        Me.lblSori36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei36
        '
        Me.lblUrkei36.BackColor = System.Drawing.Color.White
        Me.lblUrkei36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei36.Location = New System.Drawing.Point(32, 413)
        Me.lblUrkei36.Name = "lblUrkei36"
        Me.lblUrkei36.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei36.TabIndex = 33
        Me.lblUrkei36.Text = "12345"
        Me.lblUrkei36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu36
        '
        Me.lblKosu36.BackColor = System.Drawing.Color.White
        Me.lblKosu36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu36.Location = New System.Drawing.Point(32, 397)
        Me.lblKosu36.Name = "lblKosu36"
        Me.lblKosu36.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu36.TabIndex = 32
        Me.lblKosu36.Text = "12345"
        Me.lblKosu36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku36
        '
        Me.lblKyaku36.BackColor = System.Drawing.Color.White
        Me.lblKyaku36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku36.Location = New System.Drawing.Point(32, 381)
        Me.lblKyaku36.Name = "lblKyaku36"
        Me.lblKyaku36.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku36.TabIndex = 31
        Me.lblKyaku36.Text = "12345"
        Me.lblKyaku36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox36
        '
        Me.lblBox36.BackColor = System.Drawing.Color.White
        Me.lblBox36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox36.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox36.Location = New System.Drawing.Point(12, 380)
        Me.lblBox36.Name = "lblBox36"
        Me.lblBox36.Size = New System.Drawing.Size(108, 69)
        Me.lblBox36.TabIndex = 30
        '
        'lblDay29
        '
        Me.lblDay29.BackColor = System.Drawing.Color.White
        Me.lblDay29.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay29.Location = New System.Drawing.Point(16, 312)
        Me.lblDay29.Name = "lblDay29"
        Me.lblDay29.Size = New System.Drawing.Size(28, 16)
        Me.lblDay29.TabIndex = 29
        Me.lblDay29.Text = "31"
        Me.lblDay29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori29
        '
        Me.lblSori29.BackColor = System.Drawing.Color.White
        Me.lblSori29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori29.Location = New System.Drawing.Point(32, 360)
        Me.lblSori29.Name = "lblSori29"
        Me.lblSori29.Size = New System.Drawing.Size(84, 14)
        Me.lblSori29.TabIndex = 28
        Me.lblSori29.Text = "123,123,123"
        Me.lblSori29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei29
        '
        Me.lblUrkei29.BackColor = System.Drawing.Color.White
        Me.lblUrkei29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei29.Location = New System.Drawing.Point(32, 344)
        Me.lblUrkei29.Name = "lblUrkei29"
        Me.lblUrkei29.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei29.TabIndex = 27
        Me.lblUrkei29.Text = "12345"
        Me.lblUrkei29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu29
        '
        Me.lblKosu29.BackColor = System.Drawing.Color.White
        Me.lblKosu29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu29.Location = New System.Drawing.Point(32, 328)
        Me.lblKosu29.Name = "lblKosu29"
        Me.lblKosu29.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu29.TabIndex = 26
        Me.lblKosu29.Text = "12345"
        Me.lblKosu29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku29
        '
        Me.lblKyaku29.BackColor = System.Drawing.Color.White
        Me.lblKyaku29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku29.Location = New System.Drawing.Point(32, 312)
        Me.lblKyaku29.Name = "lblKyaku29"
        Me.lblKyaku29.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku29.TabIndex = 25
        Me.lblKyaku29.Text = "12345"
        Me.lblKyaku29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox29
        '
        Me.lblBox29.BackColor = System.Drawing.Color.White
        Me.lblBox29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox29.Location = New System.Drawing.Point(12, 311)
        Me.lblBox29.Name = "lblBox29"
        Me.lblBox29.Size = New System.Drawing.Size(108, 69)
        Me.lblBox29.TabIndex = 24
        '
        'lblDay22
        '
        Me.lblDay22.BackColor = System.Drawing.Color.White
        Me.lblDay22.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay22.Location = New System.Drawing.Point(16, 244)
        Me.lblDay22.Name = "lblDay22"
        Me.lblDay22.Size = New System.Drawing.Size(28, 16)
        Me.lblDay22.TabIndex = 23
        Me.lblDay22.Text = "31"
        Me.lblDay22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori22
        '
        Me.lblSori22.BackColor = System.Drawing.Color.White
        Me.lblSori22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori22.Location = New System.Drawing.Point(32, 292)
        Me.lblSori22.Name = "lblSori22"
        Me.lblSori22.Size = New System.Drawing.Size(84, 14)
        Me.lblSori22.TabIndex = 22
        Me.lblSori22.Text = "123,123,123"
        Me.lblSori22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei22
        '
        Me.lblUrkei22.BackColor = System.Drawing.Color.White
        Me.lblUrkei22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei22.Location = New System.Drawing.Point(32, 276)
        Me.lblUrkei22.Name = "lblUrkei22"
        Me.lblUrkei22.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei22.TabIndex = 21
        Me.lblUrkei22.Text = "12345"
        Me.lblUrkei22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu22
        '
        Me.lblKosu22.BackColor = System.Drawing.Color.White
        Me.lblKosu22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu22.Location = New System.Drawing.Point(32, 260)
        Me.lblKosu22.Name = "lblKosu22"
        Me.lblKosu22.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu22.TabIndex = 20
        Me.lblKosu22.Text = "12345"
        Me.lblKosu22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku22
        '
        Me.lblKyaku22.BackColor = System.Drawing.Color.White
        Me.lblKyaku22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku22.Location = New System.Drawing.Point(32, 244)
        Me.lblKyaku22.Name = "lblKyaku22"
        Me.lblKyaku22.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku22.TabIndex = 19
        Me.lblKyaku22.Text = "12345"
        Me.lblKyaku22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox22
        '
        Me.lblBox22.BackColor = System.Drawing.Color.White
        Me.lblBox22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox22.Location = New System.Drawing.Point(12, 243)
        Me.lblBox22.Name = "lblBox22"
        Me.lblBox22.Size = New System.Drawing.Size(108, 69)
        Me.lblBox22.TabIndex = 18
        '
        'lblDay15
        '
        Me.lblDay15.BackColor = System.Drawing.Color.White
        Me.lblDay15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay15.Location = New System.Drawing.Point(16, 176)
        Me.lblDay15.Name = "lblDay15"
        Me.lblDay15.Size = New System.Drawing.Size(28, 16)
        Me.lblDay15.TabIndex = 17
        Me.lblDay15.Text = "31"
        Me.lblDay15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori15
        '
        Me.lblSori15.BackColor = System.Drawing.Color.White
        Me.lblSori15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori15.Location = New System.Drawing.Point(32, 224)
        Me.lblSori15.Name = "lblSori15"
        Me.lblSori15.Size = New System.Drawing.Size(84, 14)
        Me.lblSori15.TabIndex = 16
        Me.lblSori15.Text = "123,123,123"
        Me.lblSori15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei15
        '
        Me.lblUrkei15.BackColor = System.Drawing.Color.White
        Me.lblUrkei15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei15.Location = New System.Drawing.Point(32, 208)
        Me.lblUrkei15.Name = "lblUrkei15"
        Me.lblUrkei15.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei15.TabIndex = 15
        Me.lblUrkei15.Text = "12345"
        Me.lblUrkei15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu15
        '
        Me.lblKosu15.BackColor = System.Drawing.Color.White
        Me.lblKosu15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu15.Location = New System.Drawing.Point(32, 192)
        Me.lblKosu15.Name = "lblKosu15"
        Me.lblKosu15.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu15.TabIndex = 14
        Me.lblKosu15.Text = "12345"
        Me.lblKosu15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku15
        '
        Me.lblKyaku15.BackColor = System.Drawing.Color.White
        Me.lblKyaku15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku15.Location = New System.Drawing.Point(32, 176)
        Me.lblKyaku15.Name = "lblKyaku15"
        Me.lblKyaku15.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku15.TabIndex = 13
        Me.lblKyaku15.Text = "12345"
        Me.lblKyaku15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox15
        '
        Me.lblBox15.BackColor = System.Drawing.Color.White
        Me.lblBox15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox15.Location = New System.Drawing.Point(12, 174)
        Me.lblBox15.Name = "lblBox15"

    End Sub

End Class
