Partial Class FrmH2182MT_カレンダー
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        GroupBox1.Controls.Add(lblKyaku37)
        GroupBox1.Controls.Add(lblBox37)
        GroupBox1.Controls.Add(lblDay30)
        GroupBox1.Controls.Add(lblSori30)
        GroupBox1.Controls.Add(lblUrkei30)
        GroupBox1.Controls.Add(lblKosu30)
        GroupBox1.Controls.Add(lblKyaku30)
        GroupBox1.Controls.Add(lblBox30)
        GroupBox1.Controls.Add(lblDay23)
        GroupBox1.Controls.Add(lblSori23)
        GroupBox1.Controls.Add(lblUrkei23)
        GroupBox1.Controls.Add(lblKosu23)
        GroupBox1.Controls.Add(lblKyaku23)
        GroupBox1.Controls.Add(lblBox23)
        GroupBox1.Controls.Add(lblDay16)
        GroupBox1.Controls.Add(lblSori16)
        GroupBox1.Controls.Add(lblUrkei16)
        GroupBox1.Controls.Add(lblKosu16)
        GroupBox1.Controls.Add(lblKyaku16)
        GroupBox1.Controls.Add(lblBox16)
        GroupBox1.Controls.Add(lblDay9)
        GroupBox1.Controls.Add(lblSori9)
        GroupBox1.Controls.Add(lblUrkei9)
        GroupBox1.Controls.Add(lblKosu9)
        GroupBox1.Controls.Add(lblKyaku9)
        GroupBox1.Controls.Add(lblBox9)
        GroupBox1.Controls.Add(lblDay2)
        GroupBox1.Controls.Add(lblSori2)
        GroupBox1.Controls.Add(lblUrkei2)
        GroupBox1.Controls.Add(lblKosu2)
        GroupBox1.Controls.Add(lblKyaku2)
        GroupBox1.Controls.Add(lblBox2)
        GroupBox1.Controls.Add(lblYoubi1)
        GroupBox1.Controls.Add(lblDay36)
        GroupBox1.Controls.Add(lblSori36)
        GroupBox1.Controls.Add(lblUrkei36)
        GroupBox1.Controls.Add(lblKosu36)
        GroupBox1.Controls.Add(lblKyaku36)
        GroupBox1.Controls.Add(lblBox36)
        GroupBox1.Controls.Add(lblDay29)
        GroupBox1.Controls.Add(lblSori29)
        GroupBox1.Controls.Add(lblUrkei29)
        GroupBox1.Controls.Add(lblKosu29)
        GroupBox1.Controls.Add(lblKyaku29)
        GroupBox1.Controls.Add(lblBox29)
        GroupBox1.Controls.Add(lblDay22)
        GroupBox1.Controls.Add(lblSori22)
        GroupBox1.Controls.Add(lblUrkei22)
        GroupBox1.Controls.Add(lblKosu22)
        GroupBox1.Controls.Add(lblKyaku22)
        GroupBox1.Controls.Add(lblBox22)
        GroupBox1.Controls.Add(lblDay15)
        GroupBox1.Controls.Add(lblSori15)
        GroupBox1.Controls.Add(lblUrkei15)
        GroupBox1.Controls.Add(lblKosu15)
        GroupBox1.Controls.Add(lblKyaku15)
        GroupBox1.Controls.Add(lblBox15)
        GroupBox1.Controls.Add(lblDay8)
        GroupBox1.Controls.Add(lblSori8)
        GroupBox1.Controls.Add(lblUrkei8)
        GroupBox1.Controls.Add(lblKosu8)
        GroupBox1.Controls.Add(lblKyaku8)
        GroupBox1.Controls.Add(lblBox8)
        GroupBox1.Controls.Add(lblDay1)
        GroupBox1.Controls.Add(lblSori1)
        GroupBox1.Controls.Add(lblUrkei1)
        GroupBox1.Controls.Add(lblKyaku1)
        GroupBox1.Controls.Add(lblBox1)
        GroupBox1.Controls.Add(Label1)
        GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        GroupBox1.Location = New System.Drawing.Point(4, 158)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(1004, 464)
        GroupBox1.TabIndex = 21
        GroupBox1.TabStop = False
        '
        'lblMKosu13
        '
        lblMKosu13.BackColor = System.Drawing.Color.LightGray
        lblMKosu13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMKosu13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMKosu13.Location = New System.Drawing.Point(832, 312)
        lblMKosu13.Name = "lblMKosu13"
        lblMKosu13.Size = New System.Drawing.Size(68, 23)
        lblMKosu13.TabIndex = 348
        lblMKosu13.Text = "345,678,901"
        lblMKosu13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMUrkei13
        '
        lblMUrkei13.BackColor = System.Drawing.Color.LightGray
        lblMUrkei13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMUrkei13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMUrkei13.Location = New System.Drawing.Point(896, 312)
        lblMUrkei13.Name = "lblMUrkei13"
        lblMUrkei13.Size = New System.Drawing.Size(86, 23)
        lblMUrkei13.TabIndex = 347
        lblMUrkei13.Text = "12,345,678,901"
        lblMUrkei13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm13
        '
        lblMYyyyMm13.BackColor = System.Drawing.Color.LightGray
        lblMYyyyMm13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMYyyyMm13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMYyyyMm13.Location = New System.Drawing.Point(768, 312)
        lblMYyyyMm13.Name = "lblMYyyyMm13"
        lblMYyyyMm13.Size = New System.Drawing.Size(64, 23)
        lblMYyyyMm13.TabIndex = 346
        lblMYyyyMm13.Text = "2007/12"
        lblMYyyyMm13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTenki10
        '
        lblTenki10.BackColor = System.Drawing.Color.White
        lblTenki10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki10.Location = New System.Drawing.Point(230, 126)
        lblTenki10.Name = "lblTenki10"
        lblTenki10.Size = New System.Drawing.Size(56, 14)
        lblTenki10.TabIndex = 318
        lblTenki10.Text = "1234567890"
        lblTenki10.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblKosu10
        '
        lblKosu10.BackColor = System.Drawing.Color.White
        lblKosu10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKosu10.Location = New System.Drawing.Point(248, 124)
        lblKosu10.Name = "lblKosu10"
        lblKosu10.Size = New System.Drawing.Size(84, 14)
        lblKosu10.TabIndex = 81
        lblKosu10.Text = "12345"
        lblKosu10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTenki37
        '
        lblTenki37.BackColor = System.Drawing.Color.White
        lblTenki37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki37.Location = New System.Drawing.Point(122, 397)
        lblTenki37.Name = "lblTenki37"
        lblTenki37.Size = New System.Drawing.Size(56, 14)
        lblTenki37.TabIndex = 345
        lblTenki37.Text = "1234567890"
        lblTenki37.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki36
        '
        lblTenki36.BackColor = System.Drawing.Color.White
        lblTenki36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki36.Location = New System.Drawing.Point(14, 397)
        lblTenki36.Name = "lblTenki36"
        lblTenki36.Size = New System.Drawing.Size(56, 14)
        lblTenki36.TabIndex = 344
        lblTenki36.Text = "1234567890"
        lblTenki36.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki35
        '
        lblTenki35.BackColor = System.Drawing.Color.White
        lblTenki35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki35.Location = New System.Drawing.Point(662, 330)
        lblTenki35.Name = "lblTenki35"
        lblTenki35.Size = New System.Drawing.Size(56, 14)
        lblTenki35.TabIndex = 343
        lblTenki35.Text = "1234567890"
        lblTenki35.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki34
        '
        lblTenki34.BackColor = System.Drawing.Color.White
        lblTenki34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki34.Location = New System.Drawing.Point(554, 330)
        lblTenki34.Name = "lblTenki34"
        lblTenki34.Size = New System.Drawing.Size(56, 14)
        lblTenki34.TabIndex = 342
        lblTenki34.Text = "1234567890"
        lblTenki34.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki33
        '
        lblTenki33.BackColor = System.Drawing.Color.White
        lblTenki33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki33.Location = New System.Drawing.Point(446, 330)
        lblTenki33.Name = "lblTenki33"
        lblTenki33.Size = New System.Drawing.Size(56, 14)
        lblTenki33.TabIndex = 341
        lblTenki33.Text = "1234567890"
        lblTenki33.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki32
        '
        lblTenki32.BackColor = System.Drawing.Color.White
        lblTenki32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki32.Location = New System.Drawing.Point(338, 330)
        lblTenki32.Name = "lblTenki32"
        lblTenki32.Size = New System.Drawing.Size(56, 14)
        lblTenki32.TabIndex = 340
        lblTenki32.Text = "1234567890"
        lblTenki32.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki31
        '
        lblTenki31.BackColor = System.Drawing.Color.White
        lblTenki31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki31.Location = New System.Drawing.Point(230, 330)
        lblTenki31.Name = "lblTenki31"
        lblTenki31.Size = New System.Drawing.Size(56, 14)
        lblTenki31.TabIndex = 339
        lblTenki31.Text = "1234567890"
        lblTenki31.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki30
        '
        lblTenki30.BackColor = System.Drawing.Color.White
        lblTenki30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki30.Location = New System.Drawing.Point(122, 330)
        lblTenki30.Name = "lblTenki30"
        lblTenki30.Size = New System.Drawing.Size(56, 14)
        lblTenki30.TabIndex = 338
        lblTenki30.Text = "1234567890"
        lblTenki30.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki29
        '
        lblTenki29.BackColor = System.Drawing.Color.White
        lblTenki29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki29.Location = New System.Drawing.Point(14, 330)
        lblTenki29.Name = "lblTenki29"
        lblTenki29.Size = New System.Drawing.Size(56, 14)
        lblTenki29.TabIndex = 337
        lblTenki29.Text = "1234567890"
        lblTenki29.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki28
        '
        lblTenki28.BackColor = System.Drawing.Color.White
        lblTenki28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki28.Location = New System.Drawing.Point(662, 262)
        lblTenki28.Name = "lblTenki28"
        lblTenki28.Size = New System.Drawing.Size(56, 14)
        lblTenki28.TabIndex = 336
        lblTenki28.Text = "1234567890"
        lblTenki28.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki27
        '
        lblTenki27.BackColor = System.Drawing.Color.White
        lblTenki27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki27.Location = New System.Drawing.Point(554, 262)
        lblTenki27.Name = "lblTenki27"
        lblTenki27.Size = New System.Drawing.Size(56, 14)
        lblTenki27.TabIndex = 335
        lblTenki27.Text = "1234567890"
        lblTenki27.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki26
        '
        lblTenki26.BackColor = System.Drawing.Color.White
        lblTenki26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki26.Location = New System.Drawing.Point(446, 262)
        lblTenki26.Name = "lblTenki26"
        lblTenki26.Size = New System.Drawing.Size(56, 14)
        lblTenki26.TabIndex = 334
        lblTenki26.Text = "1234567890"
        lblTenki26.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki25
        '
        lblTenki25.BackColor = System.Drawing.Color.White
        lblTenki25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki25.Location = New System.Drawing.Point(338, 262)
        lblTenki25.Name = "lblTenki25"
        lblTenki25.Size = New System.Drawing.Size(56, 14)
        lblTenki25.TabIndex = 333
        lblTenki25.Text = "1234567890"
        lblTenki25.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki24
        '
        lblTenki24.BackColor = System.Drawing.Color.White
        lblTenki24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki24.Location = New System.Drawing.Point(230, 262)
        lblTenki24.Name = "lblTenki24"
        lblTenki24.Size = New System.Drawing.Size(56, 14)
        lblTenki24.TabIndex = 332
        lblTenki24.Text = "1234567890"
        lblTenki24.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki23
        '
        lblTenki23.BackColor = System.Drawing.Color.White
        lblTenki23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki23.Location = New System.Drawing.Point(122, 262)
        lblTenki23.Name = "lblTenki23"
        lblTenki23.Size = New System.Drawing.Size(56, 14)
        lblTenki23.TabIndex = 331
        lblTenki23.Text = "1234567890"
        lblTenki23.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki22
        '
        lblTenki22.BackColor = System.Drawing.Color.White
        lblTenki22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki22.Location = New System.Drawing.Point(14, 262)
        lblTenki22.Name = "lblTenki22"
        lblTenki22.Size = New System.Drawing.Size(56, 14)
        lblTenki22.TabIndex = 330
        lblTenki22.Text = "1234567890"
        lblTenki22.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki21
        '
        lblTenki21.BackColor = System.Drawing.Color.White
        lblTenki21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki21.Location = New System.Drawing.Point(662, 194)
        lblTenki21.Name = "lblTenki21"
        lblTenki21.Size = New System.Drawing.Size(56, 14)
        lblTenki21.TabIndex = 329
        lblTenki21.Text = "1234567890"
        lblTenki21.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki20
        '
        lblTenki20.BackColor = System.Drawing.Color.White
        lblTenki20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki20.Location = New System.Drawing.Point(554, 194)
        lblTenki20.Name = "lblTenki20"
        lblTenki20.Size = New System.Drawing.Size(56, 14)
        lblTenki20.TabIndex = 328
        lblTenki20.Text = "1234567890"
        lblTenki20.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki19
        '
        lblTenki19.BackColor = System.Drawing.Color.White
        lblTenki19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki19.Location = New System.Drawing.Point(446, 192)
        lblTenki19.Name = "lblTenki19"
        lblTenki19.Size = New System.Drawing.Size(56, 14)
        lblTenki19.TabIndex = 327
        lblTenki19.Text = "1234567890"
        lblTenki19.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki18
        '
        lblTenki18.BackColor = System.Drawing.Color.White
        lblTenki18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki18.Location = New System.Drawing.Point(338, 192)
        lblTenki18.Name = "lblTenki18"
        lblTenki18.Size = New System.Drawing.Size(56, 14)
        lblTenki18.TabIndex = 326
        lblTenki18.Text = "1234567890"
        lblTenki18.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblKosu17
        '
        lblKosu17.BackColor = System.Drawing.Color.White
        lblKosu17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKosu17.Location = New System.Drawing.Point(274, 192)
        lblKosu17.Name = "lblKosu17"
        lblKosu17.Size = New System.Drawing.Size(58, 14)
        lblKosu17.TabIndex = 87
        lblKosu17.Text = "1234567890"
        lblKosu17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTenki17
        '
        lblTenki17.BackColor = System.Drawing.Color.White
        lblTenki17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki17.Location = New System.Drawing.Point(230, 192)
        lblTenki17.Name = "lblTenki17"
        lblTenki17.Size = New System.Drawing.Size(56, 14)
        lblTenki17.TabIndex = 325
        lblTenki17.Text = "1234567890"
        lblTenki17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki16
        '
        lblTenki16.BackColor = System.Drawing.Color.White
        lblTenki16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki16.Location = New System.Drawing.Point(122, 194)
        lblTenki16.Name = "lblTenki16"
        lblTenki16.Size = New System.Drawing.Size(56, 14)
        lblTenki16.TabIndex = 324
        lblTenki16.Text = "1234567890"
        lblTenki16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki15
        '
        lblTenki15.BackColor = System.Drawing.Color.White
        lblTenki15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki15.Location = New System.Drawing.Point(14, 194)
        lblTenki15.Name = "lblTenki15"
        lblTenki15.Size = New System.Drawing.Size(56, 14)
        lblTenki15.TabIndex = 323
        lblTenki15.Text = "1234567890"
        lblTenki15.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki14
        '
        lblTenki14.BackColor = System.Drawing.Color.White
        lblTenki14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki14.Location = New System.Drawing.Point(662, 126)
        lblTenki14.Name = "lblTenki14"
        lblTenki14.Size = New System.Drawing.Size(56, 14)
        lblTenki14.TabIndex = 322
        lblTenki14.Text = "1234567890"
        lblTenki14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki13
        '
        lblTenki13.BackColor = System.Drawing.Color.White
        lblTenki13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki13.Location = New System.Drawing.Point(554, 126)
        lblTenki13.Name = "lblTenki13"
        lblTenki13.Size = New System.Drawing.Size(56, 14)
        lblTenki13.TabIndex = 321
        lblTenki13.Text = "1234567890"
        lblTenki13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki12
        '
        lblTenki12.BackColor = System.Drawing.Color.White
        lblTenki12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki12.Location = New System.Drawing.Point(446, 126)
        lblTenki12.Name = "lblTenki12"
        lblTenki12.Size = New System.Drawing.Size(56, 14)
        lblTenki12.TabIndex = 320
        lblTenki12.Text = "1234567890"
        lblTenki12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki11
        '
        lblTenki11.BackColor = System.Drawing.Color.White
        lblTenki11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki11.Location = New System.Drawing.Point(338, 124)
        lblTenki11.Name = "lblTenki11"
        lblTenki11.Size = New System.Drawing.Size(56, 14)
        lblTenki11.TabIndex = 319
        lblTenki11.Text = "1234567890"
        lblTenki11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki9
        '
        lblTenki9.BackColor = System.Drawing.Color.White
        lblTenki9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki9.Location = New System.Drawing.Point(122, 126)
        lblTenki9.Name = "lblTenki9"
        lblTenki9.Size = New System.Drawing.Size(56, 14)
        lblTenki9.TabIndex = 317
        lblTenki9.Text = "1234567890"
        lblTenki9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki8
        '
        lblTenki8.BackColor = System.Drawing.Color.White
        lblTenki8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki8.Location = New System.Drawing.Point(14, 126)
        lblTenki8.Name = "lblTenki8"
        lblTenki8.Size = New System.Drawing.Size(56, 14)
        lblTenki8.TabIndex = 316
        lblTenki8.Text = "1234567890"
        lblTenki8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki7
        '
        lblTenki7.BackColor = System.Drawing.Color.White
        lblTenki7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki7.Location = New System.Drawing.Point(662, 56)
        lblTenki7.Name = "lblTenki7"
        lblTenki7.Size = New System.Drawing.Size(56, 14)
        lblTenki7.TabIndex = 315
        lblTenki7.Text = "1234567890"
        lblTenki7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki6
        '
        lblTenki6.BackColor = System.Drawing.Color.White
        lblTenki6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki6.Location = New System.Drawing.Point(554, 56)
        lblTenki6.Name = "lblTenki6"
        lblTenki6.Size = New System.Drawing.Size(56, 14)
        lblTenki6.TabIndex = 314
        lblTenki6.Text = "1234567890"
        lblTenki6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki5
        '
        lblTenki5.BackColor = System.Drawing.Color.White
        lblTenki5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki5.Location = New System.Drawing.Point(446, 58)
        lblTenki5.Name = "lblTenki5"
        lblTenki5.Size = New System.Drawing.Size(56, 14)
        lblTenki5.TabIndex = 313
        lblTenki5.Text = "1234567890"
        lblTenki5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki4
        '
        lblTenki4.BackColor = System.Drawing.Color.White
        lblTenki4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki4.Location = New System.Drawing.Point(338, 58)
        lblTenki4.Name = "lblTenki4"
        lblTenki4.Size = New System.Drawing.Size(56, 14)
        lblTenki4.TabIndex = 312
        lblTenki4.Text = "1234567890"
        lblTenki4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki3
        '
        lblTenki3.BackColor = System.Drawing.Color.White
        lblTenki3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki3.Location = New System.Drawing.Point(230, 58)
        lblTenki3.Name = "lblTenki3"
        lblTenki3.Size = New System.Drawing.Size(56, 14)
        lblTenki3.TabIndex = 311
        lblTenki3.Text = "1234567890"
        lblTenki3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki2
        '
        lblTenki2.BackColor = System.Drawing.Color.White
        lblTenki2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki2.Location = New System.Drawing.Point(122, 58)
        lblTenki2.Name = "lblTenki2"
        lblTenki2.Size = New System.Drawing.Size(56, 14)
        lblTenki2.TabIndex = 310
        lblTenki2.Text = "1234567890"
        lblTenki2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki1
        '
        lblTenki1.BackColor = System.Drawing.Color.White
        lblTenki1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTenki1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        lblTenki1.Location = New System.Drawing.Point(14, 58)
        lblTenki1.Name = "lblTenki1"
        lblTenki1.Size = New System.Drawing.Size(56, 14)
        lblTenki1.TabIndex = 309
        lblTenki1.Text = "1234567890"
        lblTenki1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblKosu1
        '
        lblKosu1.BackColor = System.Drawing.Color.White
        lblKosu1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKosu1.Location = New System.Drawing.Point(64, 56)
        lblKosu1.Name = "lblKosu1"
        lblKosu1.Size = New System.Drawing.Size(52, 12)
        lblKosu1.TabIndex = 2
        lblKosu1.Text = "12345"
        lblKosu1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Label10.BackColor = System.Drawing.Color.Green
        Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label10.ForeColor = System.Drawing.Color.White
        Label10.Location = New System.Drawing.Point(912, 340)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(64, 16)
        Label10.TabIndex = 308
        Label10.Text = "売上金額"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Label9.BackColor = System.Drawing.Color.Green
        Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label9.ForeColor = System.Drawing.Color.White
        Label9.Location = New System.Drawing.Point(832, 340)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(68, 16)
        Label9.TabIndex = 307
        Label9.Text = "売上数量"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Label4.BackColor = System.Drawing.Color.Green
        Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label4.ForeColor = System.Drawing.Color.White
        Label4.Location = New System.Drawing.Point(780, 340)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(40, 16)
        Label4.TabIndex = 306
        Label4.Text = "年/月"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Label2.BackColor = System.Drawing.Color.Green
        Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Label2.Location = New System.Drawing.Point(768, 336)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(216, 24)
        Label2.TabIndex = 305
        '
        'lblMKosu9
        '
        lblMKosu9.BackColor = System.Drawing.Color.LightGray
        lblMKosu9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMKosu9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMKosu9.Location = New System.Drawing.Point(832, 220)
        lblMKosu9.Name = "lblMKosu9"
        lblMKosu9.Size = New System.Drawing.Size(68, 23)
        lblMKosu9.TabIndex = 304
        lblMKosu9.Text = "345,678,901"
        lblMKosu9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu10
        '
        lblMKosu10.BackColor = System.Drawing.Color.LightGray
        lblMKosu10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMKosu10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMKosu10.Location = New System.Drawing.Point(832, 243)
        lblMKosu10.Name = "lblMKosu10"
        lblMKosu10.Size = New System.Drawing.Size(68, 23)
        lblMKosu10.TabIndex = 303
        lblMKosu10.Text = "345,678,901"
        lblMKosu10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu11
        '
        lblMKosu11.BackColor = System.Drawing.Color.LightGray
        lblMKosu11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMKosu11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMKosu11.Location = New System.Drawing.Point(832, 266)
        lblMKosu11.Name = "lblMKosu11"
        lblMKosu11.Size = New System.Drawing.Size(68, 23)
        lblMKosu11.TabIndex = 302
        lblMKosu11.Text = "345,678,901"
        lblMKosu11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu12
        '
        lblMKosu12.BackColor = System.Drawing.Color.LightGray
        lblMKosu12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMKosu12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMKosu12.Location = New System.Drawing.Point(832, 289)
        lblMKosu12.Name = "lblMKosu12"
        lblMKosu12.Size = New System.Drawing.Size(68, 23)
        lblMKosu12.TabIndex = 301
        lblMKosu12.Text = "345,678,901"
        lblMKosu12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu5
        '
        lblMKosu5.BackColor = System.Drawing.Color.LightGray
        lblMKosu5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMKosu5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMKosu5.Location = New System.Drawing.Point(832, 128)
        lblMKosu5.Name = "lblMKosu5"
        lblMKosu5.Size = New System.Drawing.Size(68, 23)
        lblMKosu5.TabIndex = 300
        lblMKosu5.Text = "345,678,901"
        lblMKosu5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu6
        '
        lblMKosu6.BackColor = System.Drawing.Color.LightGray
        lblMKosu6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMKosu6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMKosu6.Location = New System.Drawing.Point(832, 151)
        lblMKosu6.Name = "lblMKosu6"
        lblMKosu6.Size = New System.Drawing.Size(68, 23)
        lblMKosu6.TabIndex = 299
        lblMKosu6.Text = "345,678,901"
        lblMKosu6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu7
        '
        lblMKosu7.BackColor = System.Drawing.Color.LightGray
        lblMKosu7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMKosu7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMKosu7.Location = New System.Drawing.Point(832, 174)
        lblMKosu7.Name = "lblMKosu7"
        lblMKosu7.Size = New System.Drawing.Size(68, 23)
        lblMKosu7.TabIndex = 298
        lblMKosu7.Text = "345,678,901"
        lblMKosu7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu8
        '
        lblMKosu8.BackColor = System.Drawing.Color.LightGray
        lblMKosu8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMKosu8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMKosu8.Location = New System.Drawing.Point(832, 197)
        lblMKosu8.Name = "lblMKosu8"
        lblMKosu8.Size = New System.Drawing.Size(68, 23)
        lblMKosu8.TabIndex = 297
        lblMKosu8.Text = "345,678,901"
        lblMKosu8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu1
        '
        lblMKosu1.BackColor = System.Drawing.Color.LightGray
        lblMKosu1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMKosu1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMKosu1.Location = New System.Drawing.Point(832, 36)
        lblMKosu1.Name = "lblMKosu1"
        lblMKosu1.Size = New System.Drawing.Size(68, 23)
        lblMKosu1.TabIndex = 296
        lblMKosu1.Text = "345,678,901"
        lblMKosu1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu2
        '
        lblMKosu2.BackColor = System.Drawing.Color.LightGray
        lblMKosu2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMKosu2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMKosu2.Location = New System.Drawing.Point(832, 59)
        lblMKosu2.Name = "lblMKosu2"
        lblMKosu2.Size = New System.Drawing.Size(68, 23)
        lblMKosu2.TabIndex = 295
        lblMKosu2.Text = "345,678,901"
        lblMKosu2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu3
        '
        lblMKosu3.BackColor = System.Drawing.Color.LightGray
        lblMKosu3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMKosu3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMKosu3.Location = New System.Drawing.Point(832, 82)
        lblMKosu3.Name = "lblMKosu3"
        lblMKosu3.Size = New System.Drawing.Size(68, 23)
        lblMKosu3.TabIndex = 294
        lblMKosu3.Text = "345,678,901"
        lblMKosu3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu4
        '
        lblMKosu4.BackColor = System.Drawing.Color.LightGray
        lblMKosu4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMKosu4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMKosu4.Location = New System.Drawing.Point(832, 105)
        lblMKosu4.Name = "lblMKosu4"
        lblMKosu4.Size = New System.Drawing.Size(68, 23)
        lblMKosu4.TabIndex = 293
        lblMKosu4.Text = "345,678,901"
        lblMKosu4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMUrkei12
        '
        lblMUrkei12.BackColor = System.Drawing.Color.LightGray
        lblMUrkei12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMUrkei12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMUrkei12.Location = New System.Drawing.Point(896, 289)
        lblMUrkei12.Name = "lblMUrkei12"
        lblMUrkei12.Size = New System.Drawing.Size(86, 23)
        lblMUrkei12.TabIndex = 292
        lblMUrkei12.Text = "12,345,678,901"
        lblMUrkei12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm12
        '
        lblMYyyyMm12.BackColor = System.Drawing.Color.LightGray
        lblMYyyyMm12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMYyyyMm12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMYyyyMm12.Location = New System.Drawing.Point(768, 289)
        lblMYyyyMm12.Name = "lblMYyyyMm12"
        lblMYyyyMm12.Size = New System.Drawing.Size(64, 23)
        lblMYyyyMm12.TabIndex = 291
        lblMYyyyMm12.Text = "2007/12"
        lblMYyyyMm12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei11
        '
        lblMUrkei11.BackColor = System.Drawing.Color.LightGray
        lblMUrkei11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMUrkei11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMUrkei11.Location = New System.Drawing.Point(896, 266)
        lblMUrkei11.Name = "lblMUrkei11"
        lblMUrkei11.Size = New System.Drawing.Size(86, 23)
        lblMUrkei11.TabIndex = 290
        lblMUrkei11.Text = "12,345,678,901"
        lblMUrkei11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm11
        '
        lblMYyyyMm11.BackColor = System.Drawing.Color.LightGray
        lblMYyyyMm11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMYyyyMm11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMYyyyMm11.Location = New System.Drawing.Point(768, 266)
        lblMYyyyMm11.Name = "lblMYyyyMm11"
        lblMYyyyMm11.Size = New System.Drawing.Size(64, 23)
        lblMYyyyMm11.TabIndex = 289
        lblMYyyyMm11.Text = "2007/12"
        lblMYyyyMm11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei10
        '
        lblMUrkei10.BackColor = System.Drawing.Color.LightGray
        lblMUrkei10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMUrkei10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMUrkei10.Location = New System.Drawing.Point(896, 243)
        lblMUrkei10.Name = "lblMUrkei10"
        lblMUrkei10.Size = New System.Drawing.Size(86, 23)
        lblMUrkei10.TabIndex = 288
        lblMUrkei10.Text = "12,345,678,901"
        lblMUrkei10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm10
        '
        lblMYyyyMm10.BackColor = System.Drawing.Color.LightGray
        lblMYyyyMm10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMYyyyMm10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMYyyyMm10.Location = New System.Drawing.Point(768, 243)
        lblMYyyyMm10.Name = "lblMYyyyMm10"
        lblMYyyyMm10.Size = New System.Drawing.Size(64, 23)
        lblMYyyyMm10.TabIndex = 287
        lblMYyyyMm10.Text = "2007/12"
        lblMYyyyMm10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei9
        '
        lblMUrkei9.BackColor = System.Drawing.Color.LightGray
        lblMUrkei9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMUrkei9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMUrkei9.Location = New System.Drawing.Point(896, 220)
        lblMUrkei9.Name = "lblMUrkei9"
        lblMUrkei9.Size = New System.Drawing.Size(86, 23)
        lblMUrkei9.TabIndex = 286
        lblMUrkei9.Text = "12,345,678,901"
        lblMUrkei9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm9
        '
        lblMYyyyMm9.BackColor = System.Drawing.Color.LightGray
        lblMYyyyMm9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMYyyyMm9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMYyyyMm9.Location = New System.Drawing.Point(768, 220)
        lblMYyyyMm9.Name = "lblMYyyyMm9"
        lblMYyyyMm9.Size = New System.Drawing.Size(64, 23)
        lblMYyyyMm9.TabIndex = 285
        lblMYyyyMm9.Text = "2007/12"
        lblMYyyyMm9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei8
        '
        lblMUrkei8.BackColor = System.Drawing.Color.LightGray
        lblMUrkei8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMUrkei8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMUrkei8.Location = New System.Drawing.Point(896, 197)
        lblMUrkei8.Name = "lblMUrkei8"
        lblMUrkei8.Size = New System.Drawing.Size(86, 23)
        lblMUrkei8.TabIndex = 284
        lblMUrkei8.Text = "12,345,678,901"
        lblMUrkei8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm8
        '
        lblMYyyyMm8.BackColor = System.Drawing.Color.LightGray
        lblMYyyyMm8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMYyyyMm8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMYyyyMm8.Location = New System.Drawing.Point(768, 197)
        lblMYyyyMm8.Name = "lblMYyyyMm8"
        lblMYyyyMm8.Size = New System.Drawing.Size(64, 23)
        lblMYyyyMm8.TabIndex = 283
        lblMYyyyMm8.Text = "2007/12"
        lblMYyyyMm8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei7
        '
        lblMUrkei7.BackColor = System.Drawing.Color.LightGray
        lblMUrkei7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMUrkei7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMUrkei7.Location = New System.Drawing.Point(896, 174)
        lblMUrkei7.Name = "lblMUrkei7"
        lblMUrkei7.Size = New System.Drawing.Size(86, 23)
        lblMUrkei7.TabIndex = 282
        lblMUrkei7.Text = "12,345,678,901"
        lblMUrkei7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm7
        '
        lblMYyyyMm7.BackColor = System.Drawing.Color.LightGray
        lblMYyyyMm7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMYyyyMm7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMYyyyMm7.Location = New System.Drawing.Point(768, 174)
        lblMYyyyMm7.Name = "lblMYyyyMm7"
        lblMYyyyMm7.Size = New System.Drawing.Size(64, 23)
        lblMYyyyMm7.TabIndex = 281
        lblMYyyyMm7.Text = "2007/12"
        lblMYyyyMm7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei6
        '
        lblMUrkei6.BackColor = System.Drawing.Color.LightGray
        lblMUrkei6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMUrkei6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMUrkei6.Location = New System.Drawing.Point(896, 151)
        lblMUrkei6.Name = "lblMUrkei6"
        lblMUrkei6.Size = New System.Drawing.Size(86, 23)
        lblMUrkei6.TabIndex = 280
        lblMUrkei6.Text = "12,345,678,901"
        lblMUrkei6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm6
        '
        lblMYyyyMm6.BackColor = System.Drawing.Color.LightGray
        lblMYyyyMm6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMYyyyMm6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMYyyyMm6.Location = New System.Drawing.Point(768, 151)
        lblMYyyyMm6.Name = "lblMYyyyMm6"
        lblMYyyyMm6.Size = New System.Drawing.Size(64, 23)
        lblMYyyyMm6.TabIndex = 279
        lblMYyyyMm6.Text = "2007/12"
        lblMYyyyMm6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei5
        '
        lblMUrkei5.BackColor = System.Drawing.Color.LightGray
        lblMUrkei5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblMUrkei5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblMUrkei5.Location = New System.Drawing.Point(896, 128)
        lblMUrkei5.Name = "lblMUrkei5"
    End Sub

End Class
