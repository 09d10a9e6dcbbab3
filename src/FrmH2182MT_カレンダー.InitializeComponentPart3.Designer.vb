Partial Class FrmH2182MT_カレンダー
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.lblMUrkei5.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei5.TabIndex = 278
        Me.lblMUrkei5.Text = "12,345,678,901"
        Me.lblMUrkei5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm5
        '
        Me.lblMYyyyMm5.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm5.Location = New System.Drawing.Point(768, 128)
        Me.lblMYyyyMm5.Name = "lblMYyyyMm5"
        Me.lblMYyyyMm5.Size = New System.Drawing.Size(64, 23)
        Me.lblMYyyyMm5.TabIndex = 277
        Me.lblMYyyyMm5.Text = "2007/12"
        Me.lblMYyyyMm5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei4
        '
        Me.lblMUrkei4.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei4.Location = New System.Drawing.Point(896, 105)
        Me.lblMUrkei4.Name = "lblMUrkei4"
        Me.lblMUrkei4.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei4.TabIndex = 276
        Me.lblMUrkei4.Text = "12,345,678,901"
        Me.lblMUrkei4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm4
        '
        Me.lblMYyyyMm4.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm4.Location = New System.Drawing.Point(768, 105)
        Me.lblMYyyyMm4.Name = "lblMYyyyMm4"
        Me.lblMYyyyMm4.Size = New System.Drawing.Size(64, 23)
        Me.lblMYyyyMm4.TabIndex = 275
        Me.lblMYyyyMm4.Text = "2007/12"
        Me.lblMYyyyMm4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei3
        '
        Me.lblMUrkei3.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei3.Location = New System.Drawing.Point(896, 82)
        Me.lblMUrkei3.Name = "lblMUrkei3"
        Me.lblMUrkei3.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei3.TabIndex = 274
        Me.lblMUrkei3.Text = "12,345,678,901"
        Me.lblMUrkei3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm3
        '
        Me.lblMYyyyMm3.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm3.Location = New System.Drawing.Point(768, 82)
        Me.lblMYyyyMm3.Name = "lblMYyyyMm3"
        Me.lblMYyyyMm3.Size = New System.Drawing.Size(64, 23)
        Me.lblMYyyyMm3.TabIndex = 273
        Me.lblMYyyyMm3.Text = "2007/12"
        Me.lblMYyyyMm3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei2
        '
        Me.lblMUrkei2.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei2.Location = New System.Drawing.Point(896, 59)
        Me.lblMUrkei2.Name = "lblMUrkei2"
        Me.lblMUrkei2.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei2.TabIndex = 272
        Me.lblMUrkei2.Text = "12,345,678,901"
        Me.lblMUrkei2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm2
        '
        Me.lblMYyyyMm2.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm2.Location = New System.Drawing.Point(768, 59)
        Me.lblMYyyyMm2.Name = "lblMYyyyMm2"
        Me.lblMYyyyMm2.Size = New System.Drawing.Size(64, 23)
        Me.lblMYyyyMm2.TabIndex = 271
        Me.lblMYyyyMm2.Text = "2007/12"
        Me.lblMYyyyMm2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei1
        '
        Me.lblMUrkei1.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei1.Location = New System.Drawing.Point(896, 36)
        Me.lblMUrkei1.Name = "lblMUrkei1"
        Me.lblMUrkei1.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei1.TabIndex = 270
        Me.lblMUrkei1.Text = "12,345,678,901"
        Me.lblMUrkei1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm1
        '
        Me.lblMYyyyMm1.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm1.Location = New System.Drawing.Point(768, 36)
        Me.lblMYyyyMm1.Name = "lblMYyyyMm1"
        Me.lblMYyyyMm1.Size = New System.Drawing.Size(64, 23)
        Me.lblMYyyyMm1.TabIndex = 269
        Me.lblMYyyyMm1.Text = "2007/12"
        Me.lblMYyyyMm1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(768, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(216, 24)
        Me.Label3.TabIndex = 267
        Me.Label3.Text = "月次売上データー"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSori_MZ
        '
        Me.lblSori_MZ.BackColor = System.Drawing.Color.Silver
        Me.lblSori_MZ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori_MZ.ForeColor = System.Drawing.Color.Green
        Me.lblSori_MZ.Location = New System.Drawing.Point(896, 432)
        Me.lblSori_MZ.Name = "lblSori_MZ"
        Me.lblSori_MZ.Size = New System.Drawing.Size(84, 16)
        Me.lblSori_MZ.TabIndex = 264
        Me.lblSori_MZ.Text = "123,123,123"
        Me.lblSori_MZ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei_MZ
        '
        Me.lblUrkei_MZ.BackColor = System.Drawing.Color.Silver
        Me.lblUrkei_MZ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei_MZ.ForeColor = System.Drawing.Color.Green
        Me.lblUrkei_MZ.Location = New System.Drawing.Point(896, 416)
        Me.lblUrkei_MZ.Name = "lblUrkei_MZ"
        Me.lblUrkei_MZ.Size = New System.Drawing.Size(84, 16)
        Me.lblUrkei_MZ.TabIndex = 263
        Me.lblUrkei_MZ.Text = "12345"
        Me.lblUrkei_MZ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu_MZ
        '
        Me.lblKosu_MZ.BackColor = System.Drawing.Color.Silver
        Me.lblKosu_MZ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu_MZ.ForeColor = System.Drawing.Color.Green
        Me.lblKosu_MZ.Location = New System.Drawing.Point(896, 400)
        Me.lblKosu_MZ.Name = "lblKosu_MZ"
        Me.lblKosu_MZ.Size = New System.Drawing.Size(84, 16)
        Me.lblKosu_MZ.TabIndex = 262
        Me.lblKosu_MZ.Text = "12345"
        Me.lblKosu_MZ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku_MZ
        '
        Me.lblKyaku_MZ.BackColor = System.Drawing.Color.Silver
        Me.lblKyaku_MZ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku_MZ.ForeColor = System.Drawing.Color.Green
        Me.lblKyaku_MZ.Location = New System.Drawing.Point(896, 384)
        Me.lblKyaku_MZ.Name = "lblKyaku_MZ"
        Me.lblKyaku_MZ.Size = New System.Drawing.Size(84, 16)
        Me.lblKyaku_MZ.TabIndex = 261
        Me.lblKyaku_MZ.Text = "12345"
        Me.lblKyaku_MZ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(788, 432)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 16)
        Me.Label5.TabIndex = 260
        Me.Label5.Text = "比較粗利額"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Silver
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Green
        Me.Label6.Location = New System.Drawing.Point(788, 416)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 16)
        Me.Label6.TabIndex = 259
        Me.Label6.Text = "比較売上金額"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Green
        Me.Label7.Location = New System.Drawing.Point(788, 400)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 16)
        Me.Label7.TabIndex = 258
        Me.Label7.Text = "比較数量"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Silver
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Green
        Me.Label8.Location = New System.Drawing.Point(788, 384)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 16)
        Me.Label8.TabIndex = 257
        Me.Label8.Text = "比較客数"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYoubi7
        '
        Me.lblYoubi7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblYoubi7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYoubi7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoubi7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblYoubi7.Location = New System.Drawing.Point(660, 12)
        Me.lblYoubi7.Name = "lblYoubi7"
        Me.lblYoubi7.Size = New System.Drawing.Size(108, 24)
        Me.lblYoubi7.TabIndex = 243
        Me.lblYoubi7.Text = "日曜日"
        Me.lblYoubi7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSori_M
        '
        Me.lblSori_M.BackColor = System.Drawing.Color.Silver
        Me.lblSori_M.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori_M.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSori_M.Location = New System.Drawing.Point(680, 432)
        Me.lblSori_M.Name = "lblSori_M"
        Me.lblSori_M.Size = New System.Drawing.Size(84, 16)
        Me.lblSori_M.TabIndex = 256
        Me.lblSori_M.Text = "123,123,123"
        Me.lblSori_M.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei_M
        '
        Me.lblUrkei_M.BackColor = System.Drawing.Color.Silver
        Me.lblUrkei_M.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei_M.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblUrkei_M.Location = New System.Drawing.Point(680, 416)
        Me.lblUrkei_M.Name = "lblUrkei_M"
        Me.lblUrkei_M.Size = New System.Drawing.Size(84, 16)
        Me.lblUrkei_M.TabIndex = 255
        Me.lblUrkei_M.Text = "1234"
        Me.lblUrkei_M.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu_M
        '
        Me.lblKosu_M.BackColor = System.Drawing.Color.Silver
        Me.lblKosu_M.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu_M.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblKosu_M.Location = New System.Drawing.Point(680, 400)
        Me.lblKosu_M.Name = "lblKosu_M"
        Me.lblKosu_M.Size = New System.Drawing.Size(84, 16)
        Me.lblKosu_M.TabIndex = 254
        Me.lblKosu_M.Text = "1234"
        Me.lblKosu_M.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku_M
        '
        Me.lblKyaku_M.BackColor = System.Drawing.Color.Silver
        Me.lblKyaku_M.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku_M.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblKyaku_M.Location = New System.Drawing.Point(680, 384)
        Me.lblKyaku_M.Name = "lblKyaku_M"
        Me.lblKyaku_M.Size = New System.Drawing.Size(84, 16)
        Me.lblKyaku_M.TabIndex = 253
        Me.lblKyaku_M.Text = "123456"
        Me.lblKyaku_M.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay35
        '
        Me.lblDay35.BackColor = System.Drawing.Color.White
        Me.lblDay35.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay35.Location = New System.Drawing.Point(664, 312)
        Me.lblDay35.Name = "lblDay35"
        Me.lblDay35.Size = New System.Drawing.Size(28, 16)
        Me.lblDay35.TabIndex = 251
        Me.lblDay35.Text = "31"
        Me.lblDay35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori35
        '
        Me.lblSori35.BackColor = System.Drawing.Color.White
        Me.lblSori35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori35.Location = New System.Drawing.Point(680, 360)
        Me.lblSori35.Name = "lblSori35"
        Me.lblSori35.Size = New System.Drawing.Size(84, 14)
        Me.lblSori35.TabIndex = 250
        Me.lblSori35.Text = "123,123,123"
        Me.lblSori35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei35
        '
        Me.lblUrkei35.BackColor = System.Drawing.Color.White
        Me.lblUrkei35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei35.Location = New System.Drawing.Point(680, 344)
        Me.lblUrkei35.Name = "lblUrkei35"
        Me.lblUrkei35.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei35.TabIndex = 249
        Me.lblUrkei35.Text = "12345"
        Me.lblUrkei35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu35
        '
        Me.lblKosu35.BackColor = System.Drawing.Color.White
        Me.lblKosu35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu35.Location = New System.Drawing.Point(680, 328)
        Me.lblKosu35.Name = "lblKosu35"
        Me.lblKosu35.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu35.TabIndex = 248
        Me.lblKosu35.Text = "12345"
        Me.lblKosu35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku35
        '
        Me.lblKyaku35.BackColor = System.Drawing.Color.White
        Me.lblKyaku35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku35.Location = New System.Drawing.Point(680, 312)
        Me.lblKyaku35.Name = "lblKyaku35"
        Me.lblKyaku35.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku35.TabIndex = 247
        Me.lblKyaku35.Text = "12345"
        Me.lblKyaku35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox35
        '
        Me.lblBox35.BackColor = System.Drawing.Color.White
        Me.lblBox35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox35.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox35.Location = New System.Drawing.Point(660, 311)
        Me.lblBox35.Name = "lblBox35"
        Me.lblBox35.Size = New System.Drawing.Size(108, 69)
        Me.lblBox35.TabIndex = 246
        '
        'lblDay28
        '
        Me.lblDay28.BackColor = System.Drawing.Color.White
        Me.lblDay28.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay28.Location = New System.Drawing.Point(664, 244)
        Me.lblDay28.Name = "lblDay28"
        Me.lblDay28.Size = New System.Drawing.Size(28, 16)
        Me.lblDay28.TabIndex = 245
        Me.lblDay28.Text = "31"
        Me.lblDay28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori28
        '
        Me.lblSori28.BackColor = System.Drawing.Color.White
        Me.lblSori28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori28.Location = New System.Drawing.Point(680, 292)
        Me.lblSori28.Name = "lblSori28"
        Me.lblSori28.Size = New System.Drawing.Size(84, 14)
        Me.lblSori28.TabIndex = 244
        Me.lblSori28.Text = "123,123,123"
        Me.lblSori28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei28
        '
        Me.lblUrkei28.BackColor = System.Drawing.Color.White
        Me.lblUrkei28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei28.Location = New System.Drawing.Point(680, 276)
        Me.lblUrkei28.Name = "lblUrkei28"
        Me.lblUrkei28.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei28.TabIndex = 242
        Me.lblUrkei28.Text = "12345"
        Me.lblUrkei28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu28
        '
        Me.lblKosu28.BackColor = System.Drawing.Color.White
        Me.lblKosu28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu28.Location = New System.Drawing.Point(680, 260)
        Me.lblKosu28.Name = "lblKosu28"
        Me.lblKosu28.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu28.TabIndex = 241
        Me.lblKosu28.Text = "12345"
        Me.lblKosu28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku28
        '
        Me.lblKyaku28.BackColor = System.Drawing.Color.White
        Me.lblKyaku28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku28.Location = New System.Drawing.Point(680, 244)
        Me.lblKyaku28.Name = "lblKyaku28"
        Me.lblKyaku28.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku28.TabIndex = 240
        Me.lblKyaku28.Text = "12345"
        Me.lblKyaku28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox28
        '
        Me.lblBox28.BackColor = System.Drawing.Color.White
        Me.lblBox28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox28.Location = New System.Drawing.Point(660, 243)
        Me.lblBox28.Name = "lblBox28"
        Me.lblBox28.Size = New System.Drawing.Size(108, 69)
        Me.lblBox28.TabIndex = 239
        '
        'lblDay21
        '
        Me.lblDay21.BackColor = System.Drawing.Color.White
        Me.lblDay21.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay21.Location = New System.Drawing.Point(664, 176)
        Me.lblDay21.Name = "lblDay21"
        Me.lblDay21.Size = New System.Drawing.Size(28, 16)
        Me.lblDay21.TabIndex = 238
        Me.lblDay21.Text = "31"
        Me.lblDay21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori21
        '
        Me.lblSori21.BackColor = System.Drawing.Color.White
        Me.lblSori21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori21.Location = New System.Drawing.Point(680, 224)
        Me.lblSori21.Name = "lblSori21"
        Me.lblSori21.Size = New System.Drawing.Size(84, 14)
        Me.lblSori21.TabIndex = 237
        Me.lblSori21.Text = "123,123,123"
        Me.lblSori21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei21
        '
        Me.lblUrkei21.BackColor = System.Drawing.Color.White
        Me.lblUrkei21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei21.Location = New System.Drawing.Point(680, 208)
        Me.lblUrkei21.Name = "lblUrkei21"
        Me.lblUrkei21.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei21.TabIndex = 236
        Me.lblUrkei21.Text = "12345"
        Me.lblUrkei21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu21
        '
        Me.lblKosu21.BackColor = System.Drawing.Color.White
        Me.lblKosu21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu21.Location = New System.Drawing.Point(680, 192)
        Me.lblKosu21.Name = "lblKosu21"
        Me.lblKosu21.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu21.TabIndex = 235
        Me.lblKosu21.Text = "12345"
        Me.lblKosu21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku21
        '
        Me.lblKyaku21.BackColor = System.Drawing.Color.White
        Me.lblKyaku21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku21.Location = New System.Drawing.Point(680, 176)
        Me.lblKyaku21.Name = "lblKyaku21"
        Me.lblKyaku21.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku21.TabIndex = 234
        Me.lblKyaku21.Text = "12345"
        Me.lblKyaku21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox21
        '
        Me.lblBox21.BackColor = System.Drawing.Color.White
        Me.lblBox21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox21.Location = New System.Drawing.Point(660, 174)
        Me.lblBox21.Name = "lblBox21"
        Me.lblBox21.Size = New System.Drawing.Size(108, 69)
        Me.lblBox21.TabIndex = 233
        '
        'lblDay14
        '
        Me.lblDay14.BackColor = System.Drawing.Color.White
        Me.lblDay14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay14.Location = New System.Drawing.Point(664, 108)
        Me.lblDay14.Name = "lblDay14"
        Me.lblDay14.Size = New System.Drawing.Size(28, 16)
        Me.lblDay14.TabIndex = 232
        Me.lblDay14.Text = "31"
        Me.lblDay14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori14
        '
        Me.lblSori14.BackColor = System.Drawing.Color.White
        Me.lblSori14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori14.Location = New System.Drawing.Point(680, 156)
        Me.lblSori14.Name = "lblSori14"
        Me.lblSori14.Size = New System.Drawing.Size(84, 14)
        Me.lblSori14.TabIndex = 231
        Me.lblSori14.Text = "123,123,123"
        Me.lblSori14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei14
        '
        Me.lblUrkei14.BackColor = System.Drawing.Color.White
        Me.lblUrkei14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei14.Location = New System.Drawing.Point(680, 140)
        Me.lblUrkei14.Name = "lblUrkei14"
        Me.lblUrkei14.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei14.TabIndex = 230
        Me.lblUrkei14.Text = "12345"
        Me.lblUrkei14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu14
        '
        Me.lblKosu14.BackColor = System.Drawing.Color.White
        Me.lblKosu14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu14.Location = New System.Drawing.Point(680, 124)
        Me.lblKosu14.Name = "lblKosu14"
        Me.lblKosu14.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu14.TabIndex = 229
        Me.lblKosu14.Text = "12345"
        Me.lblKosu14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku14
        '
        Me.lblKyaku14.BackColor = System.Drawing.Color.White
        Me.lblKyaku14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku14.Location = New System.Drawing.Point(680, 108)
        Me.lblKyaku14.Name = "lblKyaku14"
        Me.lblKyaku14.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku14.TabIndex = 228
        Me.lblKyaku14.Text = "12345"
        Me.lblKyaku14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox14
        '
        Me.lblBox14.BackColor = System.Drawing.Color.White
        Me.lblBox14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox14.Location = New System.Drawing.Point(660, 105)
        Me.lblBox14.Name = "lblBox14"
        Me.lblBox14.Size = New System.Drawing.Size(108, 69)
        Me.lblBox14.TabIndex = 227
        '
        'lblDay7
        '
        Me.lblDay7.BackColor = System.Drawing.Color.White
        Me.lblDay7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay7.Location = New System.Drawing.Point(664, 40)
        Me.lblDay7.Name = "lblDay7"
        Me.lblDay7.Size = New System.Drawing.Size(28, 16)
        Me.lblDay7.TabIndex = 226
        Me.lblDay7.Text = "31"
        Me.lblDay7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori7
        '
        Me.lblSori7.BackColor = System.Drawing.Color.White
        Me.lblSori7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori7.Location = New System.Drawing.Point(678, 88)
        Me.lblSori7.Name = "lblSori7"
        Me.lblSori7.Size = New System.Drawing.Size(86, 14)
        Me.lblSori7.TabIndex = 225
        Me.lblSori7.Text = "123,123,123"
        Me.lblSori7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei7
        '
        Me.lblUrkei7.BackColor = System.Drawing.Color.White
        Me.lblUrkei7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei7.Location = New System.Drawing.Point(678, 72)
        Me.lblUrkei7.Name = "lblUrkei7"
        Me.lblUrkei7.Size = New System.Drawing.Size(86, 14)
        Me.lblUrkei7.TabIndex = 224
        Me.lblUrkei7.Text = "12345"
        Me.lblUrkei7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu7
        '
        Me.lblKosu7.BackColor = System.Drawing.Color.White
        Me.lblKosu7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu7.Location = New System.Drawing.Point(678, 56)
        Me.lblKosu7.Name = "lblKosu7"
        Me.lblKosu7.Size = New System.Drawing.Size(86, 14)
        Me.lblKosu7.TabIndex = 223
        Me.lblKosu7.Text = "12345"
        Me.lblKosu7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku7
        '
        Me.lblKyaku7.BackColor = System.Drawing.Color.White
        Me.lblKyaku7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku7.Location = New System.Drawing.Point(678, 40)
        Me.lblKyaku7.Name = "lblKyaku7"
        Me.lblKyaku7.Size = New System.Drawing.Size(86, 14)
        Me.lblKyaku7.TabIndex = 222
        Me.lblKyaku7.Text = "12345"
        Me.lblKyaku7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox7
        '
        Me.lblBox7.BackColor = System.Drawing.Color.White
        Me.lblBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox7.Location = New System.Drawing.Point(660, 36)
        Me.lblBox7.Name = "lblBox7"
        Me.lblBox7.Size = New System.Drawing.Size(108, 69)
        Me.lblBox7.TabIndex = 221
        '
        'lblYoubi6
        '
        Me.lblYoubi6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblYoubi6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYoubi6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYoubi6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoubi6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblYoubi6.Location = New System.Drawing.Point(552, 12)
        Me.lblYoubi6.Name = "lblYoubi6"
        Me.lblYoubi6.Size = New System.Drawing.Size(108, 24)
        Me.lblYoubi6.TabIndex = 206
        Me.lblYoubi6.Text = "日曜日"
        Me.lblYoubi6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.Silver
        Me.Label151.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label151.Location = New System.Drawing.Point(572, 432)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(84, 16)
        Me.Label151.TabIndex = 219
        Me.Label151.Text = "月計粗利額"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.Silver
        Me.Label152.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label152.Location = New System.Drawing.Point(572, 416)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(84, 16)
        Me.Label152.TabIndex = 218
        Me.Label152.Text = "月計売上金額"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.Silver
        Me.Label153.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label153.Location = New System.Drawing.Point(572, 400)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(84, 16)
        Me.Label153.TabIndex = 217
        Me.Label153.Text = "月計数量"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.Silver
        Me.Label154.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label154.Location = New System.Drawing.Point(572, 384)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(84, 16)
        Me.Label154.TabIndex = 216
        Me.Label154.Text = "月計客数"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay34
        '
        Me.lblDay34.BackColor = System.Drawing.Color.White
        Me.lblDay34.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay34.Location = New System.Drawing.Point(556, 312)
        Me.lblDay34.Name = "lblDay34"
        Me.lblDay34.Size = New System.Drawing.Size(28, 16)
        Me.lblDay34.TabIndex = 214
        Me.lblDay34.Text = "31"
        Me.lblDay34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori34
        '
        Me.lblSori34.BackColor = System.Drawing.Color.White
        Me.lblSori34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori34.Location = New System.Drawing.Point(572, 360)
        Me.lblSori34.Name = "lblSori34"
        Me.lblSori34.Size = New System.Drawing.Size(84, 14)
        Me.lblSori34.TabIndex = 213
        Me.lblSori34.Text = "123,123,123"
        Me.lblSori34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei34
        '
        Me.lblUrkei34.BackColor = System.Drawing.Color.White
        Me.lblUrkei34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei34.Location = New System.Drawing.Point(572, 344)
        Me.lblUrkei34.Name = "lblUrkei34"
        Me.lblUrkei34.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei34.TabIndex = 212
        Me.lblUrkei34.Text = "12345"
        Me.lblUrkei34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu34
        '
        Me.lblKosu34.BackColor = System.Drawing.Color.White
        Me.lblKosu34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu34.Location = New System.Drawing.Point(572, 328)
        Me.lblKosu34.Name = "lblKosu34"
        Me.lblKosu34.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu34.TabIndex = 211
        Me.lblKosu34.Text = "12345"
        Me.lblKosu34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku34
        '
        Me.lblKyaku34.BackColor = System.Drawing.Color.White
        Me.lblKyaku34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku34.Location = New System.Drawing.Point(572, 312)
        Me.lblKyaku34.Name = "lblKyaku34"
        Me.lblKyaku34.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku34.TabIndex = 210
        Me.lblKyaku34.Text = "12345"
        Me.lblKyaku34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox34
        '
        Me.lblBox34.BackColor = System.Drawing.Color.White
        Me.lblBox34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox34.Location = New System.Drawing.Point(552, 311)
        Me.lblBox34.Name = "lblBox34"
        Me.lblBox34.Size = New System.Drawing.Size(108, 69)
        Me.lblBox34.TabIndex = 209
        '
        'lblDay27
        '
        Me.lblDay27.BackColor = System.Drawing.Color.White
        Me.lblDay27.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay27.Location = New System.Drawing.Point(556, 244)
        Me.lblDay27.Name = "lblDay27"
        Me.lblDay27.Size = New System.Drawing.Size(28, 16)
        Me.lblDay27.TabIndex = 208
        Me.lblDay27.Text = "31"
        Me.lblDay27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori27
        '
        Me.lblSori27.BackColor = System.Drawing.Color.White
        Me.lblSori27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori27.Location = New System.Drawing.Point(572, 292)
        Me.lblSori27.Name = "lblSori27"
        Me.lblSori27.Size = New System.Drawing.Size(84, 14)
        Me.lblSori27.TabIndex = 207
        Me.lblSori27.Text = "123,123,123"
        Me.lblSori27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei27
        '
        Me.lblUrkei27.BackColor = System.Drawing.Color.White
        Me.lblUrkei27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei27.Location = New System.Drawing.Point(572, 276)
        Me.lblUrkei27.Name = "lblUrkei27"
        Me.lblUrkei27.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei27.TabIndex = 205
        Me.lblUrkei27.Text = "12345"
        Me.lblUrkei27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu27
        '
        Me.lblKosu27.BackColor = System.Drawing.Color.White
        Me.lblKosu27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu27.Location = New System.Drawing.Point(572, 260)
        Me.lblKosu27.Name = "lblKosu27"
        Me.lblKosu27.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu27.TabIndex = 204
        Me.lblKosu27.Text = "12345"
        Me.lblKosu27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku27
        '
        Me.lblKyaku27.BackColor = System.Drawing.Color.White
        Me.lblKyaku27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku27.Location = New System.Drawing.Point(572, 244)
        Me.lblKyaku27.Name = "lblKyaku27"
        Me.lblKyaku27.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku27.TabIndex = 203
        Me.lblKyaku27.Text = "12345"
        Me.lblKyaku27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox27
        '
        Me.lblBox27.BackColor = System.Drawing.Color.White
        Me.lblBox27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox27.Location = New System.Drawing.Point(552, 243)
        Me.lblBox27.Name = "lblBox27"
        Me.lblBox27.Size = New System.Drawing.Size(108, 69)
        Me.lblBox27.TabIndex = 202
        '
        'lblDay20
        '
        Me.lblDay20.BackColor = System.Drawing.Color.White
        Me.lblDay20.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay20.Location = New System.Drawing.Point(556, 176)
        Me.lblDay20.Name = "lblDay20"
        Me.lblDay20.Size = New System.Drawing.Size(28, 16)
        Me.lblDay20.TabIndex = 201
        Me.lblDay20.Text = "31"
        Me.lblDay20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori20
        '
        Me.lblSori20.BackColor = System.Drawing.Color.White
        Me.lblSori20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori20.Location = New System.Drawing.Point(572, 224)
        Me.lblSori20.Name = "lblSori20"
        Me.lblSori20.Size = New System.Drawing.Size(84, 14)
        Me.lblSori20.TabIndex = 200
        Me.lblSori20.Text = "123,123,123"
        Me.lblSori20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei20
        '
        Me.lblUrkei20.BackColor = System.Drawing.Color.White
        Me.lblUrkei20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei20.Location = New System.Drawing.Point(572, 208)
        Me.lblUrkei20.Name = "lblUrkei20"
        Me.lblUrkei20.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei20.TabIndex = 199
        Me.lblUrkei20.Text = "12345"
        Me.lblUrkei20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu20
        '
        Me.lblKosu20.BackColor = System.Drawing.Color.White
        Me.lblKosu20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu20.Location = New System.Drawing.Point(572, 192)
        Me.lblKosu20.Name = "lblKosu20"
        Me.lblKosu20.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu20.TabIndex = 198
        Me.lblKosu20.Text = "12345"
        Me.lblKosu20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku20
        '
        Me.lblKyaku20.BackColor = System.Drawing.Color.White
        Me.lblKyaku20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku20.Location = New System.Drawing.Point(572, 176)
        Me.lblKyaku20.Name = "lblKyaku20"
        Me.lblKyaku20.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku20.TabIndex = 197
        Me.lblKyaku20.Text = "12345"
        Me.lblKyaku20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox20
        '
        Me.lblBox20.BackColor = System.Drawing.Color.White
        Me.lblBox20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox20.Location = New System.Drawing.Point(552, 174)
        Me.lblBox20.Name = "lblBox20"
        Me.lblBox20.Size = New System.Drawing.Size(108, 69)
        Me.lblBox20.TabIndex = 196
        '
        'lblDay13
        '
        Me.lblDay13.BackColor = System.Drawing.Color.White
        Me.lblDay13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay13.Location = New System.Drawing.Point(556, 108)
        Me.lblDay13.Name = "lblDay13"
        Me.lblDay13.Size = New System.Drawing.Size(28, 16)
        Me.lblDay13.TabIndex = 195
        Me.lblDay13.Text = "31"
        Me.lblDay13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori13
        '
        Me.lblSori13.BackColor = System.Drawing.Color.White
        Me.lblSori13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori13.Location = New System.Drawing.Point(572, 156)
        Me.lblSori13.Name = "lblSori13"
        Me.lblSori13.Size = New System.Drawing.Size(84, 14)
        Me.lblSori13.TabIndex = 194
        Me.lblSori13.Text = "123,123,123"
        Me.lblSori13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei13
        '
        Me.lblUrkei13.BackColor = System.Drawing.Color.White
        Me.lblUrkei13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei13.Location = New System.Drawing.Point(572, 140)
        Me.lblUrkei13.Name = "lblUrkei13"
        Me.lblUrkei13.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei13.TabIndex = 193
        Me.lblUrkei13.Text = "12345"
        Me.lblUrkei13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu13
        '
        Me.lblKosu13.BackColor = System.Drawing.Color.White
        Me.lblKosu13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu13.Location = New System.Drawing.Point(572, 124)
        Me.lblKosu13.Name = "lblKosu13"
        Me.lblKosu13.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu13.TabIndex = 192
        Me.lblKosu13.Text = "12345"
        Me.lblKosu13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku13
        '
        Me.lblKyaku13.BackColor = System.Drawing.Color.White
        Me.lblKyaku13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku13.Location = New System.Drawing.Point(572, 108)
        Me.lblKyaku13.Name = "lblKyaku13"
        Me.lblKyaku13.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku13.TabIndex = 191
        Me.lblKyaku13.Text = "12345"
        Me.lblKyaku13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox13
        '
        Me.lblBox13.BackColor = System.Drawing.Color.White
        Me.lblBox13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox13.Location = New System.Drawing.Point(552, 105)
        Me.lblBox13.Name = "lblBox13"
        Me.lblBox13.Size = New System.Drawing.Size(108, 69)
        Me.lblBox13.TabIndex = 190
        '
        'lblDay6
        '
        Me.lblDay6.BackColor = System.Drawing.Color.White
        Me.lblDay6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay6.Location = New System.Drawing.Point(556, 40)
        Me.lblDay6.Name = "lblDay6"
        Me.lblDay6.Size = New System.Drawing.Size(28, 16)
        Me.lblDay6.TabIndex = 189
        Me.lblDay6.Text = "31"
        Me.lblDay6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori6
        '
        Me.lblSori6.BackColor = System.Drawing.Color.White
        Me.lblSori6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori6.Location = New System.Drawing.Point(570, 88)
        Me.lblSori6.Name = "lblSori6"
        Me.lblSori6.Size = New System.Drawing.Size(86, 14)
        Me.lblSori6.TabIndex = 188
        Me.lblSori6.Text = "123,123,123"
        Me.lblSori6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei6
        '
        Me.lblUrkei6.BackColor = System.Drawing.Color.White
        Me.lblUrkei6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei6.Location = New System.Drawing.Point(570, 72)
        Me.lblUrkei6.Name = "lblUrkei6"
        Me.lblUrkei6.Size = New System.Drawing.Size(86, 14)
        Me.lblUrkei6.TabIndex = 187
        Me.lblUrkei6.Text = "12345"
        Me.lblUrkei6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu6
        '
        Me.lblKosu6.BackColor = System.Drawing.Color.White
        Me.lblKosu6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu6.Location = New System.Drawing.Point(570, 56)
        Me.lblKosu6.Name = "lblKosu6"
        Me.lblKosu6.Size = New System.Drawing.Size(86, 14)
        Me.lblKosu6.TabIndex = 186
        Me.lblKosu6.Text = "12345"
        Me.lblKosu6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku6
        '
        Me.lblKyaku6.BackColor = System.Drawing.Color.White
        Me.lblKyaku6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku6.Location = New System.Drawing.Point(570, 40)
        Me.lblKyaku6.Name = "lblKyaku6"
        Me.lblKyaku6.Size = New System.Drawing.Size(86, 14)
        Me.lblKyaku6.TabIndex = 185
        Me.lblKyaku6.Text = "12345"
        Me.lblKyaku6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox6
        '
        Me.lblBox6.BackColor = System.Drawing.Color.White
        Me.lblBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox6.Location = New System.Drawing.Point(552, 36)
        Me.lblBox6.Name = "lblBox6"
        Me.lblBox6.Size = New System.Drawing.Size(108, 69)
        Me.lblBox6.TabIndex = 184
        '
        'lblYoubi5
        '
        Me.lblYoubi5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblYoubi5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYoubi5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYoubi5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoubi5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblYoubi5.Location = New System.Drawing.Point(444, 12)
        Me.lblYoubi5.Name = "lblYoubi5"
        Me.lblYoubi5.Size = New System.Drawing.Size(108, 24)
        Me.lblYoubi5.TabIndex = 169
    End Sub

End Class
