Partial Class FrmMT2181_カレンダー
    '''<summary>
    ''' コンポーネント デザイナで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'lblYoubi1
        '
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
        Me.lblDay36.Location = New System.Drawing.Point(16, 380)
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
        Me.lblSori36.Location = New System.Drawing.Point(32, 428)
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
        Me.lblUrkei36.Location = New System.Drawing.Point(32, 412)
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
        Me.lblKosu36.Location = New System.Drawing.Point(32, 396)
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
        Me.lblKyaku36.Location = New System.Drawing.Point(32, 380)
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
        Me.lblBox36.Location = New System.Drawing.Point(12, 376)
        Me.lblBox36.Name = "lblBox36"
        Me.lblBox36.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox29.Location = New System.Drawing.Point(12, 308)
        Me.lblBox29.Name = "lblBox29"
        Me.lblBox29.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox22.Location = New System.Drawing.Point(12, 240)
        Me.lblBox22.Name = "lblBox22"
        Me.lblBox22.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox15.Location = New System.Drawing.Point(12, 172)
        Me.lblBox15.Name = "lblBox15"
        Me.lblBox15.Size = New System.Drawing.Size(108, 68)
        Me.lblBox15.TabIndex = 12
        '
        'lblDay8
        '
        Me.lblDay8.BackColor = System.Drawing.Color.White
        Me.lblDay8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay8.Location = New System.Drawing.Point(16, 108)
        Me.lblDay8.Name = "lblDay8"
        Me.lblDay8.Size = New System.Drawing.Size(28, 16)
        Me.lblDay8.TabIndex = 11
        Me.lblDay8.Text = "31"
        Me.lblDay8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori8
        '
        Me.lblSori8.BackColor = System.Drawing.Color.White
        Me.lblSori8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori8.Location = New System.Drawing.Point(32, 156)
        Me.lblSori8.Name = "lblSori8"
        Me.lblSori8.Size = New System.Drawing.Size(84, 14)
        Me.lblSori8.TabIndex = 10
        Me.lblSori8.Text = "123,123,123"
        Me.lblSori8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei8
        '
        Me.lblUrkei8.BackColor = System.Drawing.Color.White
        Me.lblUrkei8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei8.Location = New System.Drawing.Point(32, 140)
        Me.lblUrkei8.Name = "lblUrkei8"
        Me.lblUrkei8.Size = New System.Drawing.Size(84, 14)
        Me.lblUrkei8.TabIndex = 9
        Me.lblUrkei8.Text = "12345"
        Me.lblUrkei8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu8
        '
        Me.lblKosu8.BackColor = System.Drawing.Color.White
        Me.lblKosu8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu8.Location = New System.Drawing.Point(32, 124)
        Me.lblKosu8.Name = "lblKosu8"
        Me.lblKosu8.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu8.TabIndex = 8
        Me.lblKosu8.Text = "12345"
        Me.lblKosu8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku8
        '
        Me.lblKyaku8.BackColor = System.Drawing.Color.White
        Me.lblKyaku8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku8.Location = New System.Drawing.Point(32, 108)
        Me.lblKyaku8.Name = "lblKyaku8"
        Me.lblKyaku8.Size = New System.Drawing.Size(84, 14)
        Me.lblKyaku8.TabIndex = 7
        Me.lblKyaku8.Text = "12345"
        Me.lblKyaku8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox8
        '
        Me.lblBox8.BackColor = System.Drawing.Color.White
        Me.lblBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox8.Location = New System.Drawing.Point(12, 104)
        Me.lblBox8.Name = "lblBox8"
        Me.lblBox8.Size = New System.Drawing.Size(108, 68)
        Me.lblBox8.TabIndex = 6
        '
        'lblDay1
        '
        Me.lblDay1.BackColor = System.Drawing.Color.White
        Me.lblDay1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay1.Location = New System.Drawing.Point(16, 40)
        Me.lblDay1.Name = "lblDay1"
        Me.lblDay1.Size = New System.Drawing.Size(28, 16)
        Me.lblDay1.TabIndex = 5
        Me.lblDay1.Text = "31"
        Me.lblDay1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSori1
        '
        Me.lblSori1.BackColor = System.Drawing.Color.White
        Me.lblSori1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSori1.Location = New System.Drawing.Point(30, 88)
        Me.lblSori1.Name = "lblSori1"
        Me.lblSori1.Size = New System.Drawing.Size(86, 14)
        Me.lblSori1.TabIndex = 4
        Me.lblSori1.Text = "123,123,123"
        Me.lblSori1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUrkei1
        '
        Me.lblUrkei1.BackColor = System.Drawing.Color.White
        Me.lblUrkei1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUrkei1.Location = New System.Drawing.Point(30, 72)
        Me.lblUrkei1.Name = "lblUrkei1"
        Me.lblUrkei1.Size = New System.Drawing.Size(86, 14)
        Me.lblUrkei1.TabIndex = 3
        Me.lblUrkei1.Text = "12345"
        Me.lblUrkei1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKosu1
        '
        Me.lblKosu1.BackColor = System.Drawing.Color.White
        Me.lblKosu1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu1.Location = New System.Drawing.Point(64, 56)
        Me.lblKosu1.Name = "lblKosu1"
        Me.lblKosu1.Size = New System.Drawing.Size(52, 12)
        Me.lblKosu1.TabIndex = 2
        Me.lblKosu1.Text = "12345"
        Me.lblKosu1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKyaku1
        '
        Me.lblKyaku1.BackColor = System.Drawing.Color.White
        Me.lblKyaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyaku1.Location = New System.Drawing.Point(30, 40)
        Me.lblKyaku1.Name = "lblKyaku1"
        Me.lblKyaku1.Size = New System.Drawing.Size(86, 14)
        Me.lblKyaku1.TabIndex = 1
        Me.lblKyaku1.Text = "12345"
        Me.lblKyaku1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBox1
        '
        Me.lblBox1.BackColor = System.Drawing.Color.White
        Me.lblBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBox1.Location = New System.Drawing.Point(12, 36)
        Me.lblBox1.Name = "lblBox1"
        Me.lblBox1.Size = New System.Drawing.Size(108, 68)
        Me.lblBox1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(332, 376)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(652, 72)
        Me.Label1.TabIndex = 265
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'lblTenki1
        '
        Me.lblTenki1.BackColor = System.Drawing.Color.White
        Me.lblTenki1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki1.Location = New System.Drawing.Point(14, 58)
        Me.lblTenki1.Name = "lblTenki1"
        Me.lblTenki1.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki1.TabIndex = 309
        Me.lblTenki1.Text = "1234567890"
        Me.lblTenki1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki2
        '
        Me.lblTenki2.BackColor = System.Drawing.Color.White
        Me.lblTenki2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki2.Location = New System.Drawing.Point(122, 58)
        Me.lblTenki2.Name = "lblTenki2"
        Me.lblTenki2.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki2.TabIndex = 310
        Me.lblTenki2.Text = "1234567890"
        Me.lblTenki2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki3
        '
        Me.lblTenki3.BackColor = System.Drawing.Color.White
        Me.lblTenki3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki3.Location = New System.Drawing.Point(230, 58)
        Me.lblTenki3.Name = "lblTenki3"
        Me.lblTenki3.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki3.TabIndex = 311
        Me.lblTenki3.Text = "1234567890"
        Me.lblTenki3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki4
        '
        Me.lblTenki4.BackColor = System.Drawing.Color.White
        Me.lblTenki4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki4.Location = New System.Drawing.Point(338, 58)
        Me.lblTenki4.Name = "lblTenki4"
        Me.lblTenki4.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki4.TabIndex = 312
        Me.lblTenki4.Text = "1234567890"
        Me.lblTenki4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki5
        '
        Me.lblTenki5.BackColor = System.Drawing.Color.White
        Me.lblTenki5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki5.Location = New System.Drawing.Point(446, 58)
        Me.lblTenki5.Name = "lblTenki5"
        Me.lblTenki5.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki5.TabIndex = 313
        Me.lblTenki5.Text = "1234567890"
        Me.lblTenki5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki6
        '
        Me.lblTenki6.BackColor = System.Drawing.Color.White
        Me.lblTenki6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki6.Location = New System.Drawing.Point(554, 56)
        Me.lblTenki6.Name = "lblTenki6"
        Me.lblTenki6.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki6.TabIndex = 314
        Me.lblTenki6.Text = "1234567890"
        Me.lblTenki6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki7
        '
        Me.lblTenki7.BackColor = System.Drawing.Color.White
        Me.lblTenki7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki7.Location = New System.Drawing.Point(662, 56)
        Me.lblTenki7.Name = "lblTenki7"
        Me.lblTenki7.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki7.TabIndex = 315
        Me.lblTenki7.Text = "1234567890"
        Me.lblTenki7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki8
        '
        Me.lblTenki8.BackColor = System.Drawing.Color.White
        Me.lblTenki8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki8.Location = New System.Drawing.Point(14, 126)
        Me.lblTenki8.Name = "lblTenki8"
        Me.lblTenki8.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki8.TabIndex = 316
        Me.lblTenki8.Text = "1234567890"
        Me.lblTenki8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki9
        '
        Me.lblTenki9.BackColor = System.Drawing.Color.White
        Me.lblTenki9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki9.Location = New System.Drawing.Point(122, 126)
        Me.lblTenki9.Name = "lblTenki9"
        Me.lblTenki9.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki9.TabIndex = 317
        Me.lblTenki9.Text = "1234567890"
        Me.lblTenki9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki10
        '
        Me.lblTenki10.BackColor = System.Drawing.Color.White
        Me.lblTenki10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki10.Location = New System.Drawing.Point(230, 126)
        Me.lblTenki10.Name = "lblTenki10"
        Me.lblTenki10.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki10.TabIndex = 318
        Me.lblTenki10.Text = "1234567890"
        Me.lblTenki10.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki11
        '
        Me.lblTenki11.BackColor = System.Drawing.Color.White
        Me.lblTenki11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki11.Location = New System.Drawing.Point(338, 124)
        Me.lblTenki11.Name = "lblTenki11"
        Me.lblTenki11.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki11.TabIndex = 319
        Me.lblTenki11.Text = "1234567890"
        Me.lblTenki11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki12
        '
        Me.lblTenki12.BackColor = System.Drawing.Color.White
        Me.lblTenki12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki12.Location = New System.Drawing.Point(446, 126)
        Me.lblTenki12.Name = "lblTenki12"
        Me.lblTenki12.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki12.TabIndex = 320
        Me.lblTenki12.Text = "1234567890"
        Me.lblTenki12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki13
        '
        Me.lblTenki13.BackColor = System.Drawing.Color.White
        Me.lblTenki13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki13.Location = New System.Drawing.Point(554, 126)
        Me.lblTenki13.Name = "lblTenki13"
        Me.lblTenki13.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki13.TabIndex = 321
        Me.lblTenki13.Text = "1234567890"
        Me.lblTenki13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki14
        '
        Me.lblTenki14.BackColor = System.Drawing.Color.White
        Me.lblTenki14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki14.Location = New System.Drawing.Point(662, 126)
        Me.lblTenki14.Name = "lblTenki14"
        Me.lblTenki14.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki14.TabIndex = 322
        Me.lblTenki14.Text = "1234567890"
        Me.lblTenki14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki15
        '
        Me.lblTenki15.BackColor = System.Drawing.Color.White
        Me.lblTenki15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki15.Location = New System.Drawing.Point(14, 194)
        Me.lblTenki15.Name = "lblTenki15"
        Me.lblTenki15.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki15.TabIndex = 323
        Me.lblTenki15.Text = "1234567890"
        Me.lblTenki15.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki16
        '
        Me.lblTenki16.BackColor = System.Drawing.Color.White
        Me.lblTenki16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki16.Location = New System.Drawing.Point(122, 194)
        Me.lblTenki16.Name = "lblTenki16"
        Me.lblTenki16.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki16.TabIndex = 324
        Me.lblTenki16.Text = "1234567890"
        Me.lblTenki16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki17
        '
        Me.lblTenki17.BackColor = System.Drawing.Color.White
        Me.lblTenki17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki17.Location = New System.Drawing.Point(230, 192)
        Me.lblTenki17.Name = "lblTenki17"
        Me.lblTenki17.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki17.TabIndex = 325
        Me.lblTenki17.Text = "1234567890"
        Me.lblTenki17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki18
        '
        Me.lblTenki18.BackColor = System.Drawing.Color.White
        Me.lblTenki18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki18.Location = New System.Drawing.Point(338, 192)
        Me.lblTenki18.Name = "lblTenki18"
        Me.lblTenki18.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki18.TabIndex = 326
        Me.lblTenki18.Text = "1234567890"
        Me.lblTenki18.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki19
        '
        Me.lblTenki19.BackColor = System.Drawing.Color.White
        Me.lblTenki19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki19.Location = New System.Drawing.Point(446, 192)
        Me.lblTenki19.Name = "lblTenki19"
        Me.lblTenki19.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki19.TabIndex = 327
        Me.lblTenki19.Text = "1234567890"
        Me.lblTenki19.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki20
        '
        Me.lblTenki20.BackColor = System.Drawing.Color.White
        Me.lblTenki20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki20.Location = New System.Drawing.Point(554, 194)
        Me.lblTenki20.Name = "lblTenki20"
        Me.lblTenki20.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki20.TabIndex = 328
        Me.lblTenki20.Text = "1234567890"
        Me.lblTenki20.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki21
        '
        Me.lblTenki21.BackColor = System.Drawing.Color.White
        Me.lblTenki21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki21.Location = New System.Drawing.Point(662, 194)
        Me.lblTenki21.Name = "lblTenki21"
        Me.lblTenki21.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki21.TabIndex = 329
        Me.lblTenki21.Text = "1234567890"
        Me.lblTenki21.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki22
        '
        Me.lblTenki22.BackColor = System.Drawing.Color.White
        Me.lblTenki22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki22.Location = New System.Drawing.Point(14, 262)
        Me.lblTenki22.Name = "lblTenki22"
        Me.lblTenki22.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki22.TabIndex = 330
        Me.lblTenki22.Text = "1234567890"
        Me.lblTenki22.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki23
        '
        Me.lblTenki23.BackColor = System.Drawing.Color.White
        Me.lblTenki23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki23.Location = New System.Drawing.Point(122, 262)
        Me.lblTenki23.Name = "lblTenki23"
        Me.lblTenki23.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki23.TabIndex = 331
        Me.lblTenki23.Text = "1234567890"
        Me.lblTenki23.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki24
        '
        Me.lblTenki24.BackColor = System.Drawing.Color.White
        Me.lblTenki24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki24.Location = New System.Drawing.Point(230, 262)
        Me.lblTenki24.Name = "lblTenki24"
        Me.lblTenki24.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki24.TabIndex = 332
        Me.lblTenki24.Text = "1234567890"
        Me.lblTenki24.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki25
        '
        Me.lblTenki25.BackColor = System.Drawing.Color.White
        Me.lblTenki25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki25.Location = New System.Drawing.Point(338, 262)
        Me.lblTenki25.Name = "lblTenki25"
        Me.lblTenki25.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki25.TabIndex = 333
        Me.lblTenki25.Text = "1234567890"
        Me.lblTenki25.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki26
        '
        Me.lblTenki26.BackColor = System.Drawing.Color.White
        Me.lblTenki26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki26.Location = New System.Drawing.Point(446, 262)
        Me.lblTenki26.Name = "lblTenki26"
        Me.lblTenki26.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki26.TabIndex = 334
        Me.lblTenki26.Text = "1234567890"
        Me.lblTenki26.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki27
        '
        Me.lblTenki27.BackColor = System.Drawing.Color.White
        Me.lblTenki27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki27.Location = New System.Drawing.Point(554, 262)
        Me.lblTenki27.Name = "lblTenki27"
        Me.lblTenki27.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki27.TabIndex = 335
        Me.lblTenki27.Text = "1234567890"
        Me.lblTenki27.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki28
        '
        Me.lblTenki28.BackColor = System.Drawing.Color.White
        Me.lblTenki28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki28.Location = New System.Drawing.Point(662, 262)
        Me.lblTenki28.Name = "lblTenki28"
        Me.lblTenki28.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki28.TabIndex = 336
        Me.lblTenki28.Text = "1234567890"
        Me.lblTenki28.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki29
        '
        Me.lblTenki29.BackColor = System.Drawing.Color.White
        Me.lblTenki29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki29.Location = New System.Drawing.Point(14, 330)
        Me.lblTenki29.Name = "lblTenki29"
        Me.lblTenki29.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki29.TabIndex = 337
        Me.lblTenki29.Text = "1234567890"
        Me.lblTenki29.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki30
        '
        Me.lblTenki30.BackColor = System.Drawing.Color.White
        Me.lblTenki30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki30.Location = New System.Drawing.Point(122, 330)
        Me.lblTenki30.Name = "lblTenki30"
        Me.lblTenki30.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki30.TabIndex = 338
        Me.lblTenki30.Text = "1234567890"
        Me.lblTenki30.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki31
        '
        Me.lblTenki31.BackColor = System.Drawing.Color.White
        Me.lblTenki31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki31.Location = New System.Drawing.Point(230, 330)
        Me.lblTenki31.Name = "lblTenki31"
        Me.lblTenki31.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki31.TabIndex = 339
        Me.lblTenki31.Text = "1234567890"
        Me.lblTenki31.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki32
        '
        Me.lblTenki32.BackColor = System.Drawing.Color.White
        Me.lblTenki32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki32.Location = New System.Drawing.Point(338, 330)
        Me.lblTenki32.Name = "lblTenki32"
        Me.lblTenki32.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki32.TabIndex = 340
        Me.lblTenki32.Text = "1234567890"
        Me.lblTenki32.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki33
        '
        Me.lblTenki33.BackColor = System.Drawing.Color.White
        Me.lblTenki33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki33.Location = New System.Drawing.Point(446, 330)
        Me.lblTenki33.Name = "lblTenki33"
        Me.lblTenki33.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki33.TabIndex = 341
        Me.lblTenki33.Text = "1234567890"
        Me.lblTenki33.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki34
        '
        Me.lblTenki34.BackColor = System.Drawing.Color.White
        Me.lblTenki34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki34.Location = New System.Drawing.Point(554, 330)
        Me.lblTenki34.Name = "lblTenki34"
        Me.lblTenki34.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki34.TabIndex = 342
        Me.lblTenki34.Text = "1234567890"
        Me.lblTenki34.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki35
        '
        Me.lblTenki35.BackColor = System.Drawing.Color.White
        Me.lblTenki35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki35.Location = New System.Drawing.Point(662, 330)
        Me.lblTenki35.Name = "lblTenki35"
        Me.lblTenki35.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki35.TabIndex = 343
        Me.lblTenki35.Text = "1234567890"
        Me.lblTenki35.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki36
        '
        Me.lblTenki36.BackColor = System.Drawing.Color.White
        Me.lblTenki36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki36.Location = New System.Drawing.Point(14, 396)
        Me.lblTenki36.Name = "lblTenki36"
        Me.lblTenki36.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki36.TabIndex = 344
        Me.lblTenki36.Text = "1234567890"
        Me.lblTenki36.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTenki37
        '
        Me.lblTenki37.BackColor = System.Drawing.Color.White
        Me.lblTenki37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenki37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTenki37.Location = New System.Drawing.Point(122, 396)
        Me.lblTenki37.Name = "lblTenki37"
        Me.lblTenki37.Size = New System.Drawing.Size(56, 14)
        Me.lblTenki37.TabIndex = 345
        Me.lblTenki37.Text = "1234567890"
        Me.lblTenki37.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'FrmMT2181_カレンダー
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 723)
        Me.ControlBox = False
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
        Me.Controls.Add(Me.lbl店舗NmTo)
        Me.Controls.Add(Me.lbl店舗NmFrom)
        Me.Controls.Add(Me.txt店舗To)
        Me.Controls.Add(Me.lbl店舗から)
        Me.Controls.Add(Me.txt店舗From)
        Me.Controls.Add(Me.lbl店舗)
        Me.Controls.Add(Me.txt年月From)
        Me.Controls.Add(Me.lbl年月)
        Me.KeyPreview = True
        Me.Name = "FrmMT2181_カレンダー"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmMT2181_カレンダー"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
