Partial Class FrmH2182MT_カレンダー
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'lblBox15
        '
        lblBox15.Size = New System.Drawing.Size(108, 69)
        lblBox15.TabIndex = 12
        '
        'lblDay8
        '
        lblDay8.BackColor = System.Drawing.Color.White
        lblDay8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblDay8.Location = New System.Drawing.Point(16, 108)
        lblDay8.Name = "lblDay8"
        lblDay8.Size = New System.Drawing.Size(28, 16)
        lblDay8.TabIndex = 11
        lblDay8.Text = "31"
        lblDay8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori8
        '
        lblSori8.BackColor = System.Drawing.Color.White
        lblSori8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSori8.Location = New System.Drawing.Point(32, 156)
        lblSori8.Name = "lblSori8"
        lblSori8.Size = New System.Drawing.Size(84, 14)
        lblSori8.TabIndex = 10
        lblSori8.Text = "123,123,123"
        lblSori8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei8
        '
        lblUrkei8.BackColor = System.Drawing.Color.White
        lblUrkei8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblUrkei8.Location = New System.Drawing.Point(32, 140)
        lblUrkei8.Name = "lblUrkei8"
        lblUrkei8.Size = New System.Drawing.Size(84, 14)
        lblUrkei8.TabIndex = 9
        lblUrkei8.Text = "12345"
        lblUrkei8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu8
        '
        lblKosu8.BackColor = System.Drawing.Color.White
        lblKosu8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKosu8.Location = New System.Drawing.Point(32, 124)
        lblKosu8.Name = "lblKosu8"
        lblKosu8.Size = New System.Drawing.Size(84, 14)
        lblKosu8.TabIndex = 8
        lblKosu8.Text = "12345"
        lblKosu8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku8
        '
        lblKyaku8.BackColor = System.Drawing.Color.White
        lblKyaku8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyaku8.Location = New System.Drawing.Point(32, 108)
        lblKyaku8.Name = "lblKyaku8"
        lblKyaku8.Size = New System.Drawing.Size(84, 14)
        lblKyaku8.TabIndex = 7
        lblKyaku8.Text = "12345"
        lblKyaku8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox8
        '
        lblBox8.BackColor = System.Drawing.Color.White
        lblBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblBox8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        lblBox8.Location = New System.Drawing.Point(12, 105)
        lblBox8.Name = "lblBox8"
        lblBox8.Size = New System.Drawing.Size(108, 69)
        lblBox8.TabIndex = 6
        '
        'lblDay1
        '
        lblDay1.BackColor = System.Drawing.Color.White
        lblDay1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblDay1.Location = New System.Drawing.Point(16, 40)
        lblDay1.Name = "lblDay1"
        lblDay1.Size = New System.Drawing.Size(28, 16)
        lblDay1.TabIndex = 5
        lblDay1.Text = "31"
        lblDay1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori1
        '
        lblSori1.BackColor = System.Drawing.Color.White
        lblSori1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSori1.Location = New System.Drawing.Point(30, 88)
        lblSori1.Name = "lblSori1"
        lblSori1.Size = New System.Drawing.Size(86, 14)
        lblSori1.TabIndex = 4
        lblSori1.Text = "123,123,123"
        lblSori1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei1
        '
        lblUrkei1.BackColor = System.Drawing.Color.White
        lblUrkei1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblUrkei1.Location = New System.Drawing.Point(30, 72)
        lblUrkei1.Name = "lblUrkei1"
        lblUrkei1.Size = New System.Drawing.Size(86, 14)
        lblUrkei1.TabIndex = 3
        lblUrkei1.Text = "12345"
        lblUrkei1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku1
        '
        lblKyaku1.BackColor = System.Drawing.Color.White
        lblKyaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyaku1.Location = New System.Drawing.Point(30, 40)
        lblKyaku1.Name = "lblKyaku1"
        lblKyaku1.Size = New System.Drawing.Size(86, 14)
        lblKyaku1.TabIndex = 1
        lblKyaku1.Text = "12345"
        lblKyaku1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox1
        '
        lblBox1.BackColor = System.Drawing.Color.White
        lblBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        lblBox1.Location = New System.Drawing.Point(12, 36)
        lblBox1.Name = "lblBox1"
        lblBox1.Size = New System.Drawing.Size(108, 69)
        lblBox1.TabIndex = 0
        '
        'Label1
        '
        Label1.BackColor = System.Drawing.Color.Silver
        Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.ForeColor = System.Drawing.Color.Green
        Label1.Location = New System.Drawing.Point(332, 380)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(652, 72)
        Label1.TabIndex = 265
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl年月From
        '
        Me.lbl年月From.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月From.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月From.Location = New System.Drawing.Point(160, 94)
        Me.lbl年月From.Name = "lbl年月From"
        Me.lbl年月From.Size = New System.Drawing.Size(120, 20)
        Me.lbl年月From.TabIndex = 22
        Me.lbl年月From.Text = "対象年月 :"
        Me.lbl年月From.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl年月To
        '
        Me.lbl年月To.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月To.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月To.Location = New System.Drawing.Point(304, 94)
        Me.lbl年月To.Name = "lbl年月To"
        Me.lbl年月To.Size = New System.Drawing.Size(120, 20)
        Me.lbl年月To.TabIndex = 23
        Me.lbl年月To.Text = "対象年月 :"
        Me.lbl年月To.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(280, 94)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 20)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "～"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl年月ToZ
        '
        Me.lbl年月ToZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月ToZ.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月ToZ.Location = New System.Drawing.Point(304, 116)
        Me.lbl年月ToZ.Name = "lbl年月ToZ"
        Me.lbl年月ToZ.Size = New System.Drawing.Size(120, 20)
        Me.lbl年月ToZ.TabIndex = 27
        Me.lbl年月ToZ.Text = "対象年月 :"
        Me.lbl年月ToZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl年月FromZ
        '
        Me.lbl年月FromZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月FromZ.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月FromZ.Location = New System.Drawing.Point(160, 116)
        Me.lbl年月FromZ.Name = "lbl年月FromZ"
        Me.lbl年月FromZ.Size = New System.Drawing.Size(120, 20)
        Me.lbl年月FromZ.TabIndex = 26
        Me.lbl年月FromZ.Text = "対象年月 :"
        Me.lbl年月FromZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(0, 116)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 20)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "比較日付 :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(280, 116)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 20)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "～"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmH2182MT_カレンダー
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 725)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl店舗NmTo)
        Me.Controls.Add(Me.lbl店舗NmFrom)
        Me.Controls.Add(Me.txt店舗To)
        Me.Controls.Add(Me.lbl店舗から)
        Me.Controls.Add(Me.txt店舗From)
        Me.Controls.Add(Me.lbl店舗)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lbl年月ToZ)
        Me.Controls.Add(Me.lbl年月FromZ)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lbl年月To)
        Me.Controls.Add(Me.lbl年月From)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblCondNm)
        Me.Controls.Add(Me.txtCond)
        Me.Controls.Add(Me.lblCond)
        Me.Controls.Add(Me.lbl部門NmTo)
        Me.Controls.Add(Me.lbl部門NmFrom)
        Me.Controls.Add(Me.txt部門To)
        Me.Controls.Add(Me.lbl部門から)
        Me.Controls.Add(Me.txt部門From)
        Me.Controls.Add(Me.lbl部門)
        Me.Controls.Add(Me.CntFP)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.txt年月From)
        Me.Controls.Add(Me.lbl年月)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FrmH2182MT_カレンダー"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
