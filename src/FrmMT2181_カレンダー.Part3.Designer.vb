Partial Class FrmMT2181_カレンダー
    '''<summary>
    '''デザイナ サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.lblBox14.Name = "lblBox14"
        Me.lblBox14.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox7.Size = New System.Drawing.Size(108, 68)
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
        Me.Label151.Location = New System.Drawing.Point(572, 428)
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
        Me.Label152.Location = New System.Drawing.Point(572, 412)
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
        Me.Label153.Location = New System.Drawing.Point(572, 396)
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
        Me.Label154.Location = New System.Drawing.Point(572, 380)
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
        Me.lblBox34.Location = New System.Drawing.Point(552, 308)
        Me.lblBox34.Name = "lblBox34"
        Me.lblBox34.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox27.Location = New System.Drawing.Point(552, 240)
        Me.lblBox27.Name = "lblBox27"
        Me.lblBox27.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox20.Location = New System.Drawing.Point(552, 172)
        Me.lblBox20.Name = "lblBox20"
        Me.lblBox20.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox13.Location = New System.Drawing.Point(552, 104)
        Me.lblBox13.Name = "lblBox13"
        Me.lblBox13.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox6.Size = New System.Drawing.Size(108, 68)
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
        Me.lblYoubi5.Text = "日曜日"
        Me.lblYoubi5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSori_H
        '
        Me.lblSori_H.BackColor = System.Drawing.Color.Silver
        Me.lblSori_H.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori_H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSori_H.Location = New System.Drawing.Point(464, 428)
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
        Me.lblUrkei_H.Location = New System.Drawing.Point(464, 412)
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
        Me.lblKosu_H.Location = New System.Drawing.Point(464, 396)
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
        Me.lblKyaku_H.Location = New System.Drawing.Point(464, 380)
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
        Me.lblBox33.Location = New System.Drawing.Point(444, 308)
        Me.lblBox33.Name = "lblBox33"
        Me.lblBox33.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox26.Location = New System.Drawing.Point(444, 240)
        Me.lblBox26.Name = "lblBox26"
        Me.lblBox26.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox19.Location = New System.Drawing.Point(444, 172)
        Me.lblBox19.Name = "lblBox19"
        Me.lblBox19.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox12.Location = New System.Drawing.Point(444, 104)
        Me.lblBox12.Name = "lblBox12"
        Me.lblBox12.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox5.Size = New System.Drawing.Size(108, 68)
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
        Me.Label77.Location = New System.Drawing.Point(356, 428)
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
        Me.Label78.Location = New System.Drawing.Point(356, 412)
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
        Me.Label79.Location = New System.Drawing.Point(356, 396)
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
        Me.Label80.Location = New System.Drawing.Point(356, 380)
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
        Me.lblBox32.Location = New System.Drawing.Point(336, 308)
        Me.lblBox32.Name = "lblBox32"
        Me.lblBox32.Size = New System.Drawing.Size(108, 68)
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
    End Sub

End Class
