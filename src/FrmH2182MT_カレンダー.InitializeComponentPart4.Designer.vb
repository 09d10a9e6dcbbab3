Partial Class FrmH2182MT_カレンダー
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'lblYoubi5
        '
        Me.lblYoubi5.Text = "日曜日"
        Me.lblYoubi5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSori_H
        '
        Me.lblSori_H.BackColor = System.Drawing.Color.Silver
        Me.lblSori_H.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori_H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSori_H.Location = New System.Drawing.Point(464, 432)
        Me.lblSori_H.Name = "lblSori_H"
        Me.lblSori_H.Size = New System.Drawing.Size(84, 16)
        Me.lblSori_H.TabIndex = 182
        Me.lblSori_H.Text = "123,123,123"
        Me.lblSori_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei_H
        '
        Me.lblUrkei_H.BackColor = System.Drawing.Color.Silver
        Me.lblUrkei_H.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei_H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblUrkei_H.Location = New System.Drawing.Point(464, 416)
        Me.lblUrkei_H.Name = "lblUrkei_H"
        Me.lblUrkei_H.Size = New System.Drawing.Size(84, 16)
        Me.lblUrkei_H.TabIndex = 181
        Me.lblUrkei_H.Text = "12345"
        Me.lblUrkei_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu_H
        '
        Me.lblKosu_H.BackColor = System.Drawing.Color.Silver
        Me.lblKosu_H.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu_H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblKosu_H.Location = New System.Drawing.Point(464, 400)
        Me.lblKosu_H.Name = "lblKosu_H"
        Me.lblKosu_H.Size = New System.Drawing.Size(84, 16)
        Me.lblKosu_H.TabIndex = 180
        Me.lblKosu_H.Text = "12345"
        Me.lblKosu_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku_H
        '
        Me.lblKyaku_H.BackColor = System.Drawing.Color.Silver
        Me.lblKyaku_H.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku_H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblKyaku_H.Location = New System.Drawing.Point(464, 384)
        Me.lblKyaku_H.Name = "lblKyaku_H"
        Me.lblKyaku_H.Size = New System.Drawing.Size(84, 16)
        Me.lblKyaku_H.TabIndex = 179
        Me.lblKyaku_H.Text = "12345"
        Me.lblKyaku_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay33
        '
        Me.lblDay33.BackColor = System.Drawing.Color.White
        Me.lblDay33.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay33.Location = New System.Drawing.Point(448, 312)
        Me.lblDay33.Name = "lblDay33"
        Me.lblDay33.Size = New System.Drawing.Size(28, 16)
        Me.lblDay33.TabIndex = 177
        Me.lblDay33.Text = "31"
        Me.lblDay33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori33
        '
        Me.lblSori33.BackColor = System.Drawing.Color.White
        Me.lblSori33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori33.Location = New System.Drawing.Point(464, 360)
        Me.lblSori33.Name = "lblSori33"
        Me.lblSori33.Size = New System.Drawing.Size(84, 14)
        Me.lblSori33.TabIndex = 176
        Me.lblSori33.Text = "123,123,123"
        Me.lblSori33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei33
        '
        Me.lblUrkei33.BackColor = System.Drawing.Color.White
        Me.lblUrkei33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei33.Location = New System.Drawing.Point(464, 344)
        Me.lblUrkei33.Name = "lblUrkei33"
        Me.lblUrkei33.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei33.TabIndex = 175
        Me.lblUrkei33.Text = "12345"
        Me.lblUrkei33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu33
        '
        Me.lblKosu33.BackColor = System.Drawing.Color.White
        Me.lblKosu33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu33.Location = New System.Drawing.Point(464, 328)
        Me.lblKosu33.Name = "lblKosu33"
        Me.lblKosu33.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu33.TabIndex = 174
        Me.lblKosu33.Text = "12345"
        Me.lblKosu33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku33
        '
        Me.lblKyaku33.BackColor = System.Drawing.Color.White
        Me.lblKyaku33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku33.Location = New System.Drawing.Point(464, 312)
        Me.lblKyaku33.Name = "lblKyaku33"
        Me.lblKyaku33.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku33.TabIndex = 173
        Me.lblKyaku33.Text = "12345"
        Me.lblKyaku33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox33
        '
        Me.lblBox33.BackColor = System.Drawing.Color.White
        Me.lblBox33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox33.Location = New System.Drawing.Point(444, 311)
        Me.lblBox33.Name = "lblBox33"
        Me.lblBox33.Size = New System.Drawing.Size(108, 69)
        Me.lblBox33.TabIndex = 172
        '
        'lblDay26
        '
        Me.lblDay26.BackColor = System.Drawing.Color.White
        Me.lblDay26.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay26.Location = New System.Drawing.Point(448, 244)
        Me.lblDay26.Name = "lblDay26"
        Me.lblDay26.Size = New System.Drawing.Size(28, 16)
        Me.lblDay26.TabIndex = 171
        Me.lblDay26.Text = "31"
        Me.lblDay26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori26
        '
        Me.lblSori26.BackColor = System.Drawing.Color.White
        Me.lblSori26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori26.Location = New System.Drawing.Point(464, 292)
        Me.lblSori26.Name = "lblSori26"
        Me.lblSori26.Size = New System.Drawing.Size(84, 14)
        Me.lblSori26.TabIndex = 170
        Me.lblSori26.Text = "123,123,123"
        Me.lblSori26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei26
        '
        Me.lblUrkei26.BackColor = System.Drawing.Color.White
        Me.lblUrkei26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei26.Location = New System.Drawing.Point(464, 276)
        Me.lblUrkei26.Name = "lblUrkei26"
        Me.lblUrkei26.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei26.TabIndex = 168
        Me.lblUrkei26.Text = "12345"
        Me.lblUrkei26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu26
        '
        Me.lblKosu26.BackColor = System.Drawing.Color.White
        Me.lblKosu26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu26.Location = New System.Drawing.Point(464, 260)
        Me.lblKosu26.Name = "lblKosu26"
        Me.lblKosu26.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu26.TabIndex = 167
        Me.lblKosu26.Text = "12345"
        Me.lblKosu26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku26
        '
        Me.lblKyaku26.BackColor = System.Drawing.Color.White
        Me.lblKyaku26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku26.Location = New System.Drawing.Point(464, 244)
        Me.lblKyaku26.Name = "lblKyaku26"
        Me.lblKyaku26.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku26.TabIndex = 166
        Me.lblKyaku26.Text = "12345"
        Me.lblKyaku26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox26
        '
        Me.lblBox26.BackColor = System.Drawing.Color.White
        Me.lblBox26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox26.Location = New System.Drawing.Point(444, 243)
        Me.lblBox26.Name = "lblBox26"
        Me.lblBox26.Size = New System.Drawing.Size(108, 69)
        Me.lblBox26.TabIndex = 165
        '
        'lblDay19
        '
        Me.lblDay19.BackColor = System.Drawing.Color.White
        Me.lblDay19.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay19.Location = New System.Drawing.Point(448, 176)
        Me.lblDay19.Name = "lblDay19"
        Me.lblDay19.Size = New System.Drawing.Size(28, 16)
        Me.lblDay19.TabIndex = 164
        Me.lblDay19.Text = "31"
        Me.lblDay19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori19
        '
        Me.lblSori19.BackColor = System.Drawing.Color.White
        Me.lblSori19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori19.Location = New System.Drawing.Point(464, 224)
        Me.lblSori19.Name = "lblSori19"
        Me.lblSori19.Size = New System.Drawing.Size(84, 14)
        Me.lblSori19.TabIndex = 163
        Me.lblSori19.Text = "123,123,123"
        Me.lblSori19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei19
        '
        Me.lblUrkei19.BackColor = System.Drawing.Color.White
        Me.lblUrkei19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei19.Location = New System.Drawing.Point(464, 208)
        Me.lblUrkei19.Name = "lblUrkei19"
        Me.lblUrkei19.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei19.TabIndex = 162
        Me.lblUrkei19.Text = "12345"
        Me.lblUrkei19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu19
        '
        Me.lblKosu19.BackColor = System.Drawing.Color.White
        Me.lblKosu19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu19.Location = New System.Drawing.Point(464, 192)
        Me.lblKosu19.Name = "lblKosu19"
        Me.lblKosu19.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu19.TabIndex = 161
        Me.lblKosu19.Text = "12345"
        Me.lblKosu19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku19
        '
        Me.lblKyaku19.BackColor = System.Drawing.Color.White
        Me.lblKyaku19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku19.Location = New System.Drawing.Point(464, 176)
        Me.lblKyaku19.Name = "lblKyaku19"
        Me.lblKyaku19.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku19.TabIndex = 160
        Me.lblKyaku19.Text = "12345"
        Me.lblKyaku19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox19
        '
        Me.lblBox19.BackColor = System.Drawing.Color.White
        Me.lblBox19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox19.Location = New System.Drawing.Point(444, 174)
        Me.lblBox19.Name = "lblBox19"
        Me.lblBox19.Size = New System.Drawing.Size(108, 69)
        Me.lblBox19.TabIndex = 159
        '
        'lblDay12
        '
        Me.lblDay12.BackColor = System.Drawing.Color.White
        Me.lblDay12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay12.Location = New System.Drawing.Point(448, 108)
        Me.lblDay12.Name = "lblDay12"
        Me.lblDay12.Size = New System.Drawing.Size(28, 16)
        Me.lblDay12.TabIndex = 158
        Me.lblDay12.Text = "31"
        Me.lblDay12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori12
        '
        Me.lblSori12.BackColor = System.Drawing.Color.White
        Me.lblSori12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori12.Location = New System.Drawing.Point(464, 156)
        Me.lblSori12.Name = "lblSori12"
        Me.lblSori12.Size = New System.Drawing.Size(84, 14)
        Me.lblSori12.TabIndex = 157
        Me.lblSori12.Text = "123,123,123"
        Me.lblSori12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei12
        '
        Me.lblUrkei12.BackColor = System.Drawing.Color.White
        Me.lblUrkei12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei12.Location = New System.Drawing.Point(464, 140)
        Me.lblUrkei12.Name = "lblUrkei12"
        Me.lblUrkei12.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei12.TabIndex = 156
        Me.lblUrkei12.Text = "12345"
        Me.lblUrkei12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu12
        '
        Me.lblKosu12.BackColor = System.Drawing.Color.White
        Me.lblKosu12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu12.Location = New System.Drawing.Point(464, 124)
        Me.lblKosu12.Name = "lblKosu12"
        Me.lblKosu12.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu12.TabIndex = 155
        Me.lblKosu12.Text = "12345"
        Me.lblKosu12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku12
        '
        Me.lblKyaku12.BackColor = System.Drawing.Color.White
        Me.lblKyaku12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku12.Location = New System.Drawing.Point(464, 108)
        Me.lblKyaku12.Name = "lblKyaku12"
        Me.lblKyaku12.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku12.TabIndex = 154
        Me.lblKyaku12.Text = "12345"
        Me.lblKyaku12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox12
        '
        Me.lblBox12.BackColor = System.Drawing.Color.White
        Me.lblBox12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox12.Location = New System.Drawing.Point(444, 105)
        Me.lblBox12.Name = "lblBox12"
        Me.lblBox12.Size = New System.Drawing.Size(108, 69)
        Me.lblBox12.TabIndex = 153
        '
        'lblDay5
        '
        Me.lblDay5.BackColor = System.Drawing.Color.White
        Me.lblDay5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay5.Location = New System.Drawing.Point(448, 40)
        Me.lblDay5.Name = "lblDay5"
        Me.lblDay5.Size = New System.Drawing.Size(28, 16)
        Me.lblDay5.TabIndex = 152
        Me.lblDay5.Text = "31"
        Me.lblDay5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori5
        '
        Me.lblSori5.BackColor = System.Drawing.Color.White
        Me.lblSori5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori5.Location = New System.Drawing.Point(462, 88)
        Me.lblSori5.Name = "lblSori5"
        Me.lblSori5.Size = New System.Drawing.Size(86, 14)
        Me.lblSori5.TabIndex = 151
        Me.lblSori5.Text = "123,123,123"
        Me.lblSori5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei5
        '
        Me.lblUrkei5.BackColor = System.Drawing.Color.White
        Me.lblUrkei5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei5.Location = New System.Drawing.Point(462, 72)
        Me.lblUrkei5.Name = "lblUrkei5"
        Me.lblUrkei5.Size = New System.Drawing.Size(86, 14)
        Me.lblUrkei5.TabIndex = 150
        Me.lblUrkei5.Text = "12345"
        Me.lblUrkei5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu5
        '
        Me.lblKosu5.BackColor = System.Drawing.Color.White
        Me.lblKosu5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu5.Location = New System.Drawing.Point(462, 56)
        Me.lblKosu5.Name = "lblKosu5"
        Me.lblKosu5.Size = New System.Drawing.Size(86, 14)
        Me.lblKosu5.TabIndex = 149
        Me.lblKosu5.Text = "12345"
        Me.lblKosu5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku5
        '
        Me.lblKyaku5.BackColor = System.Drawing.Color.White
        Me.lblKyaku5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku5.Location = New System.Drawing.Point(462, 40)
        Me.lblKyaku5.Name = "lblKyaku5"
        Me.lblKyaku5.Size = New System.Drawing.Size(86, 14)
        Me.lblKyaku5.TabIndex = 148
        Me.lblKyaku5.Text = "12345"
        Me.lblKyaku5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox5
        '
        Me.lblBox5.BackColor = System.Drawing.Color.White
        Me.lblBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox5.Location = New System.Drawing.Point(444, 36)
        Me.lblBox5.Name = "lblBox5"
        Me.lblBox5.Size = New System.Drawing.Size(108, 69)
        Me.lblBox5.TabIndex = 147
        '
        'lblYoubi4
        '
        Me.lblYoubi4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblYoubi4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYoubi4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYoubi4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoubi4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblYoubi4.Location = New System.Drawing.Point(336, 12)
        Me.lblYoubi4.Name = "lblYoubi4"
        Me.lblYoubi4.Size = New System.Drawing.Size(108, 24)
        Me.lblYoubi4.TabIndex = 132
        Me.lblYoubi4.Text = "日曜日"
        Me.lblYoubi4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Silver
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label77.Location = New System.Drawing.Point(356, 432)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(84, 16)
        Me.Label77.TabIndex = 145
        Me.Label77.Text = "平均粗利額"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Silver
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label78.Location = New System.Drawing.Point(356, 416)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(84, 16)
        Me.Label78.TabIndex = 144
        Me.Label78.Text = "平均売上金額"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Silver
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label79.Location = New System.Drawing.Point(356, 400)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(84, 16)
        Me.Label79.TabIndex = 143
        Me.Label79.Text = "平均数量"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Silver
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label80.Location = New System.Drawing.Point(356, 384)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(84, 16)
        Me.Label80.TabIndex = 142
        Me.Label80.Text = "平均客数"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay32
        '
        Me.lblDay32.BackColor = System.Drawing.Color.White
        Me.lblDay32.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay32.Location = New System.Drawing.Point(340, 312)
        Me.lblDay32.Name = "lblDay32"
        Me.lblDay32.Size = New System.Drawing.Size(28, 16)
        Me.lblDay32.TabIndex = 140
        Me.lblDay32.Text = "31"
        Me.lblDay32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori32
        '
        Me.lblSori32.BackColor = System.Drawing.Color.White
        Me.lblSori32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori32.Location = New System.Drawing.Point(356, 360)
        Me.lblSori32.Name = "lblSori32"
        Me.lblSori32.Size = New System.Drawing.Size(84, 14)
        Me.lblSori32.TabIndex = 139
        Me.lblSori32.Text = "123,123,123"
        Me.lblSori32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei32
        '
        Me.lblUrkei32.BackColor = System.Drawing.Color.White
        Me.lblUrkei32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei32.Location = New System.Drawing.Point(356, 344)
        Me.lblUrkei32.Name = "lblUrkei32"
        Me.lblUrkei32.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei32.TabIndex = 138
        Me.lblUrkei32.Text = "12345"
        Me.lblUrkei32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu32
        '
        Me.lblKosu32.BackColor = System.Drawing.Color.White
        Me.lblKosu32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu32.Location = New System.Drawing.Point(356, 328)
        Me.lblKosu32.Name = "lblKosu32"
        Me.lblKosu32.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu32.TabIndex = 137
        Me.lblKosu32.Text = "12345"
        Me.lblKosu32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku32
        '
        Me.lblKyaku32.BackColor = System.Drawing.Color.White
        Me.lblKyaku32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku32.Location = New System.Drawing.Point(356, 312)
        Me.lblKyaku32.Name = "lblKyaku32"
        Me.lblKyaku32.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku32.TabIndex = 136
        Me.lblKyaku32.Text = "12345"
        Me.lblKyaku32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox32
        '
        Me.lblBox32.BackColor = System.Drawing.Color.White
        Me.lblBox32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox32.Location = New System.Drawing.Point(336, 311)
        Me.lblBox32.Name = "lblBox32"
        Me.lblBox32.Size = New System.Drawing.Size(108, 69)
        Me.lblBox32.TabIndex = 135
        '
        'lblDay25
        '
        Me.lblDay25.BackColor = System.Drawing.Color.White
        Me.lblDay25.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay25.Location = New System.Drawing.Point(340, 244)
        Me.lblDay25.Name = "lblDay25"
        Me.lblDay25.Size = New System.Drawing.Size(28, 16)
        Me.lblDay25.TabIndex = 134
        Me.lblDay25.Text = "31"
        Me.lblDay25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori25
        '
        Me.lblSori25.BackColor = System.Drawing.Color.White
        Me.lblSori25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori25.Location = New System.Drawing.Point(356, 292)
        Me.lblSori25.Name = "lblSori25"
        Me.lblSori25.Size = New System.Drawing.Size(84, 14)
        Me.lblSori25.TabIndex = 133
        Me.lblSori25.Text = "123,123,123"
        Me.lblSori25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei25
        '
        Me.lblUrkei25.BackColor = System.Drawing.Color.White
        Me.lblUrkei25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei25.Location = New System.Drawing.Point(356, 276)
        Me.lblUrkei25.Name = "lblUrkei25"
        Me.lblUrkei25.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei25.TabIndex = 131
        Me.lblUrkei25.Text = "12345"
        Me.lblUrkei25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu25
        '
        Me.lblKosu25.BackColor = System.Drawing.Color.White
        Me.lblKosu25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu25.Location = New System.Drawing.Point(356, 260)
        Me.lblKosu25.Name = "lblKosu25"
        Me.lblKosu25.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu25.TabIndex = 130
        Me.lblKosu25.Text = "12345"
        Me.lblKosu25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku25
        '
        Me.lblKyaku25.BackColor = System.Drawing.Color.White
        Me.lblKyaku25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku25.Location = New System.Drawing.Point(356, 244)
        Me.lblKyaku25.Name = "lblKyaku25"
        Me.lblKyaku25.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku25.TabIndex = 129
        Me.lblKyaku25.Text = "12345"
        Me.lblKyaku25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox25
        '
        Me.lblBox25.BackColor = System.Drawing.Color.White
        Me.lblBox25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox25.Location = New System.Drawing.Point(336, 243)
        Me.lblBox25.Name = "lblBox25"
        Me.lblBox25.Size = New System.Drawing.Size(108, 69)
        Me.lblBox25.TabIndex = 128
        '
        'lblDay18
        '
        Me.lblDay18.BackColor = System.Drawing.Color.White
        Me.lblDay18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay18.Location = New System.Drawing.Point(340, 176)
        Me.lblDay18.Name = "lblDay18"
        Me.lblDay18.Size = New System.Drawing.Size(28, 16)
        Me.lblDay18.TabIndex = 127
        Me.lblDay18.Text = "31"
        Me.lblDay18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori18
        '
        Me.lblSori18.BackColor = System.Drawing.Color.White
        Me.lblSori18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori18.Location = New System.Drawing.Point(356, 224)
        Me.lblSori18.Name = "lblSori18"
        Me.lblSori18.Size = New System.Drawing.Size(84, 14)
        Me.lblSori18.TabIndex = 126
        Me.lblSori18.Text = "123,123,123"
        Me.lblSori18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei18
        '
        Me.lblUrkei18.BackColor = System.Drawing.Color.White
        Me.lblUrkei18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei18.Location = New System.Drawing.Point(356, 208)
        Me.lblUrkei18.Name = "lblUrkei18"
        Me.lblUrkei18.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei18.TabIndex = 125
        Me.lblUrkei18.Text = "12345"
        Me.lblUrkei18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu18
        '
        Me.lblKosu18.BackColor = System.Drawing.Color.White
        Me.lblKosu18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu18.Location = New System.Drawing.Point(356, 192)
        Me.lblKosu18.Name = "lblKosu18"
        Me.lblKosu18.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu18.TabIndex = 124
        Me.lblKosu18.Text = "12345"
        Me.lblKosu18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku18
        '
        Me.lblKyaku18.BackColor = System.Drawing.Color.White
        Me.lblKyaku18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku18.Location = New System.Drawing.Point(356, 176)
        Me.lblKyaku18.Name = "lblKyaku18"
        Me.lblKyaku18.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku18.TabIndex = 123
        Me.lblKyaku18.Text = "12345"
        Me.lblKyaku18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox18
        '
        Me.lblBox18.BackColor = System.Drawing.Color.White
        Me.lblBox18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox18.Location = New System.Drawing.Point(336, 174)
        Me.lblBox18.Name = "lblBox18"
        Me.lblBox18.Size = New System.Drawing.Size(108, 69)
        Me.lblBox18.TabIndex = 122
        '
        'lblDay11
        '
        Me.lblDay11.BackColor = System.Drawing.Color.White
        Me.lblDay11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay11.Location = New System.Drawing.Point(340, 108)
        Me.lblDay11.Name = "lblDay11"
        Me.lblDay11.Size = New System.Drawing.Size(28, 16)
        Me.lblDay11.TabIndex = 121
        Me.lblDay11.Text = "31"
        Me.lblDay11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori11
        '
        Me.lblSori11.BackColor = System.Drawing.Color.White
        Me.lblSori11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori11.Location = New System.Drawing.Point(356, 156)
        Me.lblSori11.Name = "lblSori11"
        Me.lblSori11.Size = New System.Drawing.Size(84, 14)
        Me.lblSori11.TabIndex = 120
        Me.lblSori11.Text = "123,123,123"
        Me.lblSori11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei11
        '
        Me.lblUrkei11.BackColor = System.Drawing.Color.White
        Me.lblUrkei11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei11.Location = New System.Drawing.Point(356, 140)
        Me.lblUrkei11.Name = "lblUrkei11"
        Me.lblUrkei11.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei11.TabIndex = 119
        Me.lblUrkei11.Text = "12345"
        Me.lblUrkei11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu11
        '
        Me.lblKosu11.BackColor = System.Drawing.Color.White
        Me.lblKosu11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu11.Location = New System.Drawing.Point(356, 124)
        Me.lblKosu11.Name = "lblKosu11"
        Me.lblKosu11.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu11.TabIndex = 118
        Me.lblKosu11.Text = "12345"
        Me.lblKosu11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku11
        '
        Me.lblKyaku11.BackColor = System.Drawing.Color.White
        Me.lblKyaku11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku11.Location = New System.Drawing.Point(356, 108)
        Me.lblKyaku11.Name = "lblKyaku11"
        Me.lblKyaku11.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku11.TabIndex = 117
        Me.lblKyaku11.Text = "12345"
        Me.lblKyaku11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox11
        '
        Me.lblBox11.BackColor = System.Drawing.Color.White
        Me.lblBox11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox11.Location = New System.Drawing.Point(336, 105)
        Me.lblBox11.Name = "lblBox11"
        Me.lblBox11.Size = New System.Drawing.Size(108, 69)
        Me.lblBox11.TabIndex = 116
        '
        'lblDay4
        '
        Me.lblDay4.BackColor = System.Drawing.Color.White
        Me.lblDay4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay4.Location = New System.Drawing.Point(340, 40)
        Me.lblDay4.Name = "lblDay4"
        Me.lblDay4.Size = New System.Drawing.Size(28, 16)
        Me.lblDay4.TabIndex = 115
        Me.lblDay4.Text = "31"
        Me.lblDay4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori4
        '
        Me.lblSori4.BackColor = System.Drawing.Color.White
        Me.lblSori4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori4.Location = New System.Drawing.Point(354, 88)
        Me.lblSori4.Name = "lblSori4"
        Me.lblSori4.Size = New System.Drawing.Size(86, 14)
        Me.lblSori4.TabIndex = 114
        Me.lblSori4.Text = "123,123,123"
        Me.lblSori4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei4
        '
        Me.lblUrkei4.BackColor = System.Drawing.Color.White
        Me.lblUrkei4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei4.Location = New System.Drawing.Point(354, 72)
        Me.lblUrkei4.Name = "lblUrkei4"
        Me.lblUrkei4.Size = New System.Drawing.Size(86, 14)
        Me.lblUrkei4.TabIndex = 113
        Me.lblUrkei4.Text = "12345"
        Me.lblUrkei4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu4
        '
        Me.lblKosu4.BackColor = System.Drawing.Color.White
        Me.lblKosu4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu4.Location = New System.Drawing.Point(354, 56)
        Me.lblKosu4.Name = "lblKosu4"
        Me.lblKosu4.Size = New System.Drawing.Size(86, 14)
        Me.lblKosu4.TabIndex = 112
        Me.lblKosu4.Text = "12345"
        Me.lblKosu4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku4
        '
        Me.lblKyaku4.BackColor = System.Drawing.Color.White
        Me.lblKyaku4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku4.Location = New System.Drawing.Point(354, 40)
        Me.lblKyaku4.Name = "lblKyaku4"
        Me.lblKyaku4.Size = New System.Drawing.Size(86, 14)
        Me.lblKyaku4.TabIndex = 111
        Me.lblKyaku4.Text = "12345"
        Me.lblKyaku4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox4
        '
        Me.lblBox4.BackColor = System.Drawing.Color.White
        Me.lblBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox4.Location = New System.Drawing.Point(336, 36)
        Me.lblBox4.Name = "lblBox4"
        Me.lblBox4.Size = New System.Drawing.Size(108, 69)
        Me.lblBox4.TabIndex = 110
        '
        'lblYoubi3
        '
        Me.lblYoubi3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblYoubi3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYoubi3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYoubi3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoubi3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblYoubi3.Location = New System.Drawing.Point(228, 12)
        Me.lblYoubi3.Name = "lblYoubi3"
        Me.lblYoubi3.Size = New System.Drawing.Size(108, 24)
        Me.lblYoubi3.TabIndex = 95
        Me.lblYoubi3.Text = "日曜日"
        Me.lblYoubi3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Green
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Location = New System.Drawing.Point(248, 432)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(84, 16)
        Me.Label114.TabIndex = 108
        Me.Label114.Text = "粗利額"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Green
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Location = New System.Drawing.Point(248, 416)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(84, 16)
        Me.Label115.TabIndex = 107
        Me.Label115.Text = "売上金額"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.Green
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Location = New System.Drawing.Point(248, 400)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(84, 16)
        Me.Label116.TabIndex = 106
        Me.Label116.Text = "売上数量"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Green
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Location = New System.Drawing.Point(248, 384)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(84, 16)
        Me.Label117.TabIndex = 105
        Me.Label117.Text = "客数"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.Green
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label118.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label118.Location = New System.Drawing.Point(228, 380)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(108, 72)
        Me.Label118.TabIndex = 104
        '
        'lblDay31
        '
        Me.lblDay31.BackColor = System.Drawing.Color.White
        Me.lblDay31.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay31.Location = New System.Drawing.Point(232, 312)
        Me.lblDay31.Name = "lblDay31"
        Me.lblDay31.Size = New System.Drawing.Size(28, 16)
        Me.lblDay31.TabIndex = 103
        Me.lblDay31.Text = "31"
        Me.lblDay31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori31
        '
        Me.lblSori31.BackColor = System.Drawing.Color.White
        Me.lblSori31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori31.Location = New System.Drawing.Point(248, 360)
        Me.lblSori31.Name = "lblSori31"
        Me.lblSori31.Size = New System.Drawing.Size(84, 14)
        Me.lblSori31.TabIndex = 102
        Me.lblSori31.Text = "123,123,123"
        Me.lblSori31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei31
        '
        Me.lblUrkei31.BackColor = System.Drawing.Color.White
        Me.lblUrkei31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei31.Location = New System.Drawing.Point(248, 344)
        Me.lblUrkei31.Name = "lblUrkei31"
        Me.lblUrkei31.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei31.TabIndex = 101
        Me.lblUrkei31.Text = "12345"
        Me.lblUrkei31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu31
        '
        Me.lblKosu31.BackColor = System.Drawing.Color.White
        Me.lblKosu31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu31.Location = New System.Drawing.Point(248, 328)
        Me.lblKosu31.Name = "lblKosu31"
        Me.lblKosu31.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu31.TabIndex = 100
        Me.lblKosu31.Text = "12345"
        Me.lblKosu31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku31
        '
        Me.lblKyaku31.BackColor = System.Drawing.Color.White
        Me.lblKyaku31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku31.Location = New System.Drawing.Point(248, 312)
        Me.lblKyaku31.Name = "lblKyaku31"
        Me.lblKyaku31.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku31.TabIndex = 99
        Me.lblKyaku31.Text = "12345"
        Me.lblKyaku31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox31
        '
        Me.lblBox31.BackColor = System.Drawing.Color.White
        Me.lblBox31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox31.Location = New System.Drawing.Point(228, 311)
        Me.lblBox31.Name = "lblBox31"
        Me.lblBox31.Size = New System.Drawing.Size(108, 69)
        Me.lblBox31.TabIndex = 98
        '
        'lblDay24
        '
        Me.lblDay24.BackColor = System.Drawing.Color.White
        Me.lblDay24.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay24.Location = New System.Drawing.Point(232, 244)
        Me.lblDay24.Name = "lblDay24"
        Me.lblDay24.Size = New System.Drawing.Size(28, 16)
        Me.lblDay24.TabIndex = 97
        Me.lblDay24.Text = "31"
        Me.lblDay24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori24
        '
        Me.lblSori24.BackColor = System.Drawing.Color.White
        Me.lblSori24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori24.Location = New System.Drawing.Point(248, 292)
        Me.lblSori24.Name = "lblSori24"
        Me.lblSori24.Size = New System.Drawing.Size(84, 14)
        Me.lblSori24.TabIndex = 96
        Me.lblSori24.Text = "123,123,123"
        Me.lblSori24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei24
        '
        Me.lblUrkei24.BackColor = System.Drawing.Color.White
        Me.lblUrkei24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei24.Location = New System.Drawing.Point(248, 276)
        Me.lblUrkei24.Name = "lblUrkei24"
        Me.lblUrkei24.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei24.TabIndex = 94
        Me.lblUrkei24.Text = "12345"
        Me.lblUrkei24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu24
        '
        Me.lblKosu24.BackColor = System.Drawing.Color.White
        Me.lblKosu24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu24.Location = New System.Drawing.Point(248, 260)
        Me.lblKosu24.Name = "lblKosu24"
        Me.lblKosu24.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu24.TabIndex = 93
        Me.lblKosu24.Text = "12345"
        Me.lblKosu24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku24
        '
        Me.lblKyaku24.BackColor = System.Drawing.Color.White
        Me.lblKyaku24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku24.Location = New System.Drawing.Point(248, 244)
        Me.lblKyaku24.Name = "lblKyaku24"
        Me.lblKyaku24.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku24.TabIndex = 92
        Me.lblKyaku24.Text = "12345"
        Me.lblKyaku24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox24
        '
        Me.lblBox24.BackColor = System.Drawing.Color.White
        Me.lblBox24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox24.Location = New System.Drawing.Point(228, 243)
        Me.lblBox24.Name = "lblBox24"
        Me.lblBox24.Size = New System.Drawing.Size(108, 69)
        Me.lblBox24.TabIndex = 91
        '
        'lblDay17
        '
        Me.lblDay17.BackColor = System.Drawing.Color.White
        Me.lblDay17.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay17.Location = New System.Drawing.Point(232, 176)
        Me.lblDay17.Name = "lblDay17"
        Me.lblDay17.Size = New System.Drawing.Size(28, 16)
        Me.lblDay17.TabIndex = 90
        Me.lblDay17.Text = "31"
        Me.lblDay17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori17
        '
        Me.lblSori17.BackColor = System.Drawing.Color.White
        Me.lblSori17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori17.Location = New System.Drawing.Point(248, 224)
        Me.lblSori17.Name = "lblSori17"
        Me.lblSori17.Size = New System.Drawing.Size(84, 14)
        Me.lblSori17.TabIndex = 89
        Me.lblSori17.Text = "123,123,123"
        Me.lblSori17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei17
        '
        Me.lblUrkei17.BackColor = System.Drawing.Color.White
        Me.lblUrkei17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei17.Location = New System.Drawing.Point(248, 208)
        Me.lblUrkei17.Name = "lblUrkei17"
        Me.lblUrkei17.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei17.TabIndex = 88
        Me.lblUrkei17.Text = "12345"
        Me.lblUrkei17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku17
        '
        Me.lblKyaku17.BackColor = System.Drawing.Color.White
        Me.lblKyaku17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku17.Location = New System.Drawing.Point(248, 176)
        Me.lblKyaku17.Name = "lblKyaku17"
        Me.lblKyaku17.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku17.TabIndex = 86
        Me.lblKyaku17.Text = "12345"
        Me.lblKyaku17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox17
        '
        Me.lblBox17.BackColor = System.Drawing.Color.White
        Me.lblBox17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox17.Location = New System.Drawing.Point(228, 174)
        Me.lblBox17.Name = "lblBox17"
        Me.lblBox17.Size = New System.Drawing.Size(108, 69)
        Me.lblBox17.TabIndex = 85
        '
        'lblDay10
        '
        Me.lblDay10.BackColor = System.Drawing.Color.White
    End Sub

End Class
