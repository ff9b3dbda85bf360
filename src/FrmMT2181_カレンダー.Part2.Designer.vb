Partial Public Class FrmMT2181_カレンダー





    '*******************************************************************************
    '
    '
    '　　　Windowsフォームデザイナーで生成されたコード
    '
    '
    '*******************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.GroupBox1.Controls.Add(Me.lblSori23)
        Me.GroupBox1.Controls.Add(Me.lblUrkei23)
        Me.GroupBox1.Controls.Add(Me.lblKosu23)
        Me.GroupBox1.Controls.Add(Me.lblKyaku23)
        Me.GroupBox1.Controls.Add(Me.lblBox23)
        Me.GroupBox1.Controls.Add(Me.lblDay16)
        Me.GroupBox1.Controls.Add(Me.lblSori16)
        Me.GroupBox1.Controls.Add(Me.lblUrkei16)
        Me.GroupBox1.Controls.Add(Me.lblKosu16)
        Me.GroupBox1.Controls.Add(Me.lblKyaku16)
        Me.GroupBox1.Controls.Add(Me.lblBox16)
        Me.GroupBox1.Controls.Add(Me.lblDay9)
        Me.GroupBox1.Controls.Add(Me.lblSori9)
        Me.GroupBox1.Controls.Add(Me.lblUrkei9)
        Me.GroupBox1.Controls.Add(Me.lblKosu9)
        Me.GroupBox1.Controls.Add(Me.lblKyaku9)
        Me.GroupBox1.Controls.Add(Me.lblBox9)
        Me.GroupBox1.Controls.Add(Me.lblDay2)
        Me.GroupBox1.Controls.Add(Me.lblSori2)
        Me.GroupBox1.Controls.Add(Me.lblUrkei2)
        Me.GroupBox1.Controls.Add(Me.lblKosu2)
        Me.GroupBox1.Controls.Add(Me.lblKyaku2)
        Me.GroupBox1.Controls.Add(Me.lblBox2)
        Me.GroupBox1.Controls.Add(Me.lblYoubi1)
        Me.GroupBox1.Controls.Add(Me.lblDay36)
        Me.GroupBox1.Controls.Add(Me.lblSori36)
        Me.GroupBox1.Controls.Add(Me.lblUrkei36)
        Me.GroupBox1.Controls.Add(Me.lblKosu36)
        Me.GroupBox1.Controls.Add(Me.lblKyaku36)
        Me.GroupBox1.Controls.Add(Me.lblBox36)
        Me.GroupBox1.Controls.Add(Me.lblDay29)
        Me.GroupBox1.Controls.Add(Me.lblSori29)
        Me.GroupBox1.Controls.Add(Me.lblUrkei29)
        Me.GroupBox1.Controls.Add(Me.lblKosu29)
        Me.GroupBox1.Controls.Add(Me.lblKyaku29)
        Me.GroupBox1.Controls.Add(Me.lblBox29)
        Me.GroupBox1.Controls.Add(Me.lblDay22)
        Me.GroupBox1.Controls.Add(Me.lblSori22)
        Me.GroupBox1.Controls.Add(Me.lblUrkei22)
        Me.GroupBox1.Controls.Add(Me.lblKosu22)
        Me.GroupBox1.Controls.Add(Me.lblKyaku22)
        Me.GroupBox1.Controls.Add(Me.lblBox22)
        Me.GroupBox1.Controls.Add(Me.lblDay15)
        Me.GroupBox1.Controls.Add(Me.lblSori15)
        Me.GroupBox1.Controls.Add(Me.lblUrkei15)
        Me.GroupBox1.Controls.Add(Me.lblKosu15)
        Me.GroupBox1.Controls.Add(Me.lblKyaku15)
        Me.GroupBox1.Controls.Add(Me.lblBox15)
        Me.GroupBox1.Controls.Add(Me.lblDay8)
        Me.GroupBox1.Controls.Add(Me.lblSori8)
        Me.GroupBox1.Controls.Add(Me.lblUrkei8)
        Me.GroupBox1.Controls.Add(Me.lblKosu8)
        Me.GroupBox1.Controls.Add(Me.lblKyaku8)
        Me.GroupBox1.Controls.Add(Me.lblBox8)
        Me.GroupBox1.Controls.Add(Me.lblDay1)
        Me.GroupBox1.Controls.Add(Me.lblSori1)
        Me.GroupBox1.Controls.Add(Me.lblUrkei1)
        Me.GroupBox1.Controls.Add(Me.lblKyaku1)
        Me.GroupBox1.Controls.Add(Me.lblBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(4, 152)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1004, 464)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Green
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(912, 316)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 16)
        Me.Label10.TabIndex = 308
        Me.Label10.Text = "売上金額"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Green
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(832, 316)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 16)
        Me.Label9.TabIndex = 307
        Me.Label9.Text = "売上数量"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Green
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(780, 316)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 306
        Me.Label4.Text = "年/月"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Green
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label2.Location = New System.Drawing.Point(768, 312)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(216, 24)
        Me.Label2.TabIndex = 305
        '
        'lblMKosu9
        '
        Me.lblMKosu9.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu9.Location = New System.Drawing.Point(832, 220)
        Me.lblMKosu9.Name = "lblMKosu9"
        Me.lblMKosu9.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu9.TabIndex = 304
        Me.lblMKosu9.Text = "345,678,901"
        Me.lblMKosu9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu10
        '
        Me.lblMKosu10.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu10.Location = New System.Drawing.Point(832, 243)
        Me.lblMKosu10.Name = "lblMKosu10"
        Me.lblMKosu10.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu10.TabIndex = 303
        Me.lblMKosu10.Text = "345,678,901"
        Me.lblMKosu10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu11
        '
        Me.lblMKosu11.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu11.Location = New System.Drawing.Point(832, 266)
        Me.lblMKosu11.Name = "lblMKosu11"
        Me.lblMKosu11.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu11.TabIndex = 302
        Me.lblMKosu11.Text = "345,678,901"
        Me.lblMKosu11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu12
        '
        Me.lblMKosu12.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu12.Location = New System.Drawing.Point(832, 289)
        Me.lblMKosu12.Name = "lblMKosu12"
        Me.lblMKosu12.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu12.TabIndex = 301
        Me.lblMKosu12.Text = "345,678,901"
        Me.lblMKosu12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu5
        '
        Me.lblMKosu5.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu5.Location = New System.Drawing.Point(832, 128)
        Me.lblMKosu5.Name = "lblMKosu5"
        Me.lblMKosu5.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu5.TabIndex = 300
        Me.lblMKosu5.Text = "345,678,901"
        Me.lblMKosu5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu6
        '
        Me.lblMKosu6.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu6.Location = New System.Drawing.Point(832, 151)
        Me.lblMKosu6.Name = "lblMKosu6"
        Me.lblMKosu6.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu6.TabIndex = 299
        Me.lblMKosu6.Text = "345,678,901"
        Me.lblMKosu6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu7
        '
        Me.lblMKosu7.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu7.Location = New System.Drawing.Point(832, 174)
        Me.lblMKosu7.Name = "lblMKosu7"
        Me.lblMKosu7.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu7.TabIndex = 298
        Me.lblMKosu7.Text = "345,678,901"
        Me.lblMKosu7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu8
        '
        Me.lblMKosu8.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu8.Location = New System.Drawing.Point(832, 197)
        Me.lblMKosu8.Name = "lblMKosu8"
        Me.lblMKosu8.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu8.TabIndex = 297
        Me.lblMKosu8.Text = "345,678,901"
        Me.lblMKosu8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu1
        '
        Me.lblMKosu1.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu1.Location = New System.Drawing.Point(832, 36)
        Me.lblMKosu1.Name = "lblMKosu1"
        Me.lblMKosu1.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu1.TabIndex = 296
        Me.lblMKosu1.Text = "345,678,901"
        Me.lblMKosu1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu2
        '
        Me.lblMKosu2.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu2.Location = New System.Drawing.Point(832, 59)
        Me.lblMKosu2.Name = "lblMKosu2"
        Me.lblMKosu2.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu2.TabIndex = 295
        Me.lblMKosu2.Text = "345,678,901"
        Me.lblMKosu2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu3
        '
        Me.lblMKosu3.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu3.Location = New System.Drawing.Point(832, 82)
        Me.lblMKosu3.Name = "lblMKosu3"
        Me.lblMKosu3.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu3.TabIndex = 294
        Me.lblMKosu3.Text = "345,678,901"
        Me.lblMKosu3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMKosu4
        '
        Me.lblMKosu4.BackColor = System.Drawing.Color.LightGray
        Me.lblMKosu4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMKosu4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMKosu4.Location = New System.Drawing.Point(832, 105)
        Me.lblMKosu4.Name = "lblMKosu4"
        Me.lblMKosu4.Size = New System.Drawing.Size(68, 23)
        Me.lblMKosu4.TabIndex = 293
        Me.lblMKosu4.Text = "345,678,901"
        Me.lblMKosu4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMUrkei12
        '
        Me.lblMUrkei12.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei12.Location = New System.Drawing.Point(896, 289)
        Me.lblMUrkei12.Name = "lblMUrkei12"
        Me.lblMUrkei12.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei12.TabIndex = 292
        Me.lblMUrkei12.Text = "12,345,678,901"
        Me.lblMUrkei12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm12
        '
        Me.lblMYyyyMm12.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm12.Location = New System.Drawing.Point(768, 289)
        Me.lblMYyyyMm12.Name = "lblMYyyyMm12"
        Me.lblMYyyyMm12.Size = New System.Drawing.Size(64, 23)
        Me.lblMYyyyMm12.TabIndex = 291
        Me.lblMYyyyMm12.Text = "2007/12"
        Me.lblMYyyyMm12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei11
        '
        Me.lblMUrkei11.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei11.Location = New System.Drawing.Point(896, 266)
        Me.lblMUrkei11.Name = "lblMUrkei11"
        Me.lblMUrkei11.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei11.TabIndex = 290
        Me.lblMUrkei11.Text = "12,345,678,901"
        Me.lblMUrkei11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm11
        '
        Me.lblMYyyyMm11.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm11.Location = New System.Drawing.Point(768, 266)
        Me.lblMYyyyMm11.Name = "lblMYyyyMm11"
        Me.lblMYyyyMm11.Size = New System.Drawing.Size(64, 23)
        Me.lblMYyyyMm11.TabIndex = 289
        Me.lblMYyyyMm11.Text = "2007/12"
        Me.lblMYyyyMm11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei10
        '
        Me.lblMUrkei10.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei10.Location = New System.Drawing.Point(896, 243)
        Me.lblMUrkei10.Name = "lblMUrkei10"
        Me.lblMUrkei10.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei10.TabIndex = 288
        Me.lblMUrkei10.Text = "12,345,678,901"
        Me.lblMUrkei10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm10
        '
        Me.lblMYyyyMm10.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm10.Location = New System.Drawing.Point(768, 243)
        Me.lblMYyyyMm10.Name = "lblMYyyyMm10"
        Me.lblMYyyyMm10.Size = New System.Drawing.Size(64, 23)
        Me.lblMYyyyMm10.TabIndex = 287
        Me.lblMYyyyMm10.Text = "2007/12"
        Me.lblMYyyyMm10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei9
        '
        Me.lblMUrkei9.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei9.Location = New System.Drawing.Point(896, 220)
        Me.lblMUrkei9.Name = "lblMUrkei9"
        Me.lblMUrkei9.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei9.TabIndex = 286
        Me.lblMUrkei9.Text = "12,345,678,901"
        Me.lblMUrkei9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm9
        '
        Me.lblMYyyyMm9.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm9.Location = New System.Drawing.Point(768, 220)
        Me.lblMYyyyMm9.Name = "lblMYyyyMm9"
        Me.lblMYyyyMm9.Size = New System.Drawing.Size(64, 23)
        Me.lblMYyyyMm9.TabIndex = 285
        Me.lblMYyyyMm9.Text = "2007/12"
        Me.lblMYyyyMm9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei8
        '
        Me.lblMUrkei8.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei8.Location = New System.Drawing.Point(896, 197)
        Me.lblMUrkei8.Name = "lblMUrkei8"
        Me.lblMUrkei8.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei8.TabIndex = 284
        Me.lblMUrkei8.Text = "12,345,678,901"
        Me.lblMUrkei8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm8
        '
        Me.lblMYyyyMm8.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm8.Location = New System.Drawing.Point(768, 197)
        Me.lblMYyyyMm8.Name = "lblMYyyyMm8"
        Me.lblMYyyyMm8.Size = New System.Drawing.Size(64, 23)
        Me.lblMYyyyMm8.TabIndex = 283
        Me.lblMYyyyMm8.Text = "2007/12"
        Me.lblMYyyyMm8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei7
        '
        Me.lblMUrkei7.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei7.Location = New System.Drawing.Point(896, 174)
        Me.lblMUrkei7.Name = "lblMUrkei7"
        Me.lblMUrkei7.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei7.TabIndex = 282
        Me.lblMUrkei7.Text = "12,345,678,901"
        Me.lblMUrkei7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm7
        '
        Me.lblMYyyyMm7.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm7.Location = New System.Drawing.Point(768, 174)
        Me.lblMYyyyMm7.Name = "lblMYyyyMm7"
        Me.lblMYyyyMm7.Size = New System.Drawing.Size(64, 23)
        Me.lblMYyyyMm7.TabIndex = 281
        Me.lblMYyyyMm7.Text = "2007/12"
        Me.lblMYyyyMm7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei6
        '
        Me.lblMUrkei6.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei6.Location = New System.Drawing.Point(896, 151)
        Me.lblMUrkei6.Name = "lblMUrkei6"
        Me.lblMUrkei6.Size = New System.Drawing.Size(86, 23)
        Me.lblMUrkei6.TabIndex = 280
        Me.lblMUrkei6.Text = "12,345,678,901"
        Me.lblMUrkei6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMYyyyMm6
        '
        Me.lblMYyyyMm6.BackColor = System.Drawing.Color.LightGray
        Me.lblMYyyyMm6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMYyyyMm6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMYyyyMm6.Location = New System.Drawing.Point(768, 151)
        Me.lblMYyyyMm6.Name = "lblMYyyyMm6"
        Me.lblMYyyyMm6.Size = New System.Drawing.Size(64, 23)
        Me.lblMYyyyMm6.TabIndex = 279
        Me.lblMYyyyMm6.Text = "2007/12"
        Me.lblMYyyyMm6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMUrkei5
        '
        Me.lblMUrkei5.BackColor = System.Drawing.Color.LightGray
        Me.lblMUrkei5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMUrkei5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMUrkei5.Location = New System.Drawing.Point(896, 128)
        Me.lblMUrkei5.Name = "lblMUrkei5"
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
        Me.lblSori_MZ.Location = New System.Drawing.Point(896, 428)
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
        Me.lblUrkei_MZ.Location = New System.Drawing.Point(896, 412)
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
        Me.lblKosu_MZ.Location = New System.Drawing.Point(896, 396)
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
        Me.lblKyaku_MZ.Location = New System.Drawing.Point(896, 380)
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
        Me.Label5.Location = New System.Drawing.Point(788, 428)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 16)
        Me.Label5.TabIndex = 260
        Me.Label5.Text = "前年粗利額"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Silver
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Green
        Me.Label6.Location = New System.Drawing.Point(788, 412)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 16)
        Me.Label6.TabIndex = 259
        Me.Label6.Text = "前年売上金額"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Green
        Me.Label7.Location = New System.Drawing.Point(788, 396)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 16)
        Me.Label7.TabIndex = 258
        Me.Label7.Text = "前年数量"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Silver
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Green
        Me.Label8.Location = New System.Drawing.Point(788, 380)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 16)
        Me.Label8.TabIndex = 257
        Me.Label8.Text = "前年客数"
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
        Me.lblSori_M.Location = New System.Drawing.Point(680, 428)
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
        Me.lblUrkei_M.Location = New System.Drawing.Point(680, 412)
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
        Me.lblKosu_M.Location = New System.Drawing.Point(680, 396)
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
        Me.lblKyaku_M.Location = New System.Drawing.Point(680, 380)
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
        Me.lblBox35.Location = New System.Drawing.Point(660, 308)
        Me.lblBox35.Name = "lblBox35"
        Me.lblBox35.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox28.Location = New System.Drawing.Point(660, 240)
        Me.lblBox28.Name = "lblBox28"
        Me.lblBox28.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox21.Location = New System.Drawing.Point(660, 172)
        Me.lblBox21.Name = "lblBox21"
        Me.lblBox21.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox14.Location = New System.Drawing.Point(660, 104)
    End Sub

End Class
