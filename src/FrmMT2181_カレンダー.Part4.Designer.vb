Partial Public Class FrmMT2181_カレンダー
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'lblKyaku25
        '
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
        Me.lblBox25.Location = New System.Drawing.Point(336, 240)
        Me.lblBox25.Name = "lblBox25"
        Me.lblBox25.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox18.Location = New System.Drawing.Point(336, 172)
        Me.lblBox18.Name = "lblBox18"
        Me.lblBox18.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox11.Location = New System.Drawing.Point(336, 104)
        Me.lblBox11.Name = "lblBox11"
        Me.lblBox11.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox4.Size = New System.Drawing.Size(108, 68)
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
        Me.Label114.Location = New System.Drawing.Point(248, 428)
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
        Me.Label115.Location = New System.Drawing.Point(248, 412)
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
        Me.Label116.Location = New System.Drawing.Point(248, 396)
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
        Me.Label117.Location = New System.Drawing.Point(248, 380)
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
        Me.Label118.Location = New System.Drawing.Point(228, 376)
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
        Me.lblBox31.Location = New System.Drawing.Point(228, 308)
        Me.lblBox31.Name = "lblBox31"
        Me.lblBox31.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox24.Location = New System.Drawing.Point(228, 240)
        Me.lblBox24.Name = "lblBox24"
        Me.lblBox24.Size = New System.Drawing.Size(108, 68)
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
        'lblKosu17
        '
        Me.lblKosu17.BackColor = System.Drawing.Color.White
        Me.lblKosu17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu17.Location = New System.Drawing.Point(274, 192)
        Me.lblKosu17.Name = "lblKosu17"
        Me.lblKosu17.Size = New System.Drawing.Size(58, 14)
        Me.lblKosu17.TabIndex = 87
        Me.lblKosu17.Text = "1234567890"
        Me.lblKosu17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.lblBox17.Location = New System.Drawing.Point(228, 172)
        Me.lblBox17.Name = "lblBox17"
        Me.lblBox17.Size = New System.Drawing.Size(108, 68)
        Me.lblBox17.TabIndex = 85
        '
        'lblDay10
        '
        Me.lblDay10.BackColor = System.Drawing.Color.White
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
        'lblKosu10
        '
        Me.lblKosu10.BackColor = System.Drawing.Color.White
        Me.lblKosu10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosu10.Location = New System.Drawing.Point(248, 124)
        Me.lblKosu10.Name = "lblKosu10"
        Me.lblKosu10.Size = New System.Drawing.Size(84, 14)
        Me.lblKosu10.TabIndex = 81
        Me.lblKosu10.Text = "12345"
        Me.lblKosu10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.lblBox10.Location = New System.Drawing.Point(228, 104)
        Me.lblBox10.Name = "lblBox10"
        Me.lblBox10.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox3.Size = New System.Drawing.Size(108, 68)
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
        Me.lblDay37.Location = New System.Drawing.Point(124, 380)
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
        Me.lblSori37.Location = New System.Drawing.Point(140, 428)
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
        Me.lblUrkei37.Location = New System.Drawing.Point(140, 412)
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
        Me.lblKosu37.Location = New System.Drawing.Point(140, 396)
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
        Me.lblKyaku37.Location = New System.Drawing.Point(140, 380)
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
        Me.lblBox37.Location = New System.Drawing.Point(120, 376)
        Me.lblBox37.Name = "lblBox37"
        Me.lblBox37.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox30.Location = New System.Drawing.Point(120, 308)
        Me.lblBox30.Name = "lblBox30"
        Me.lblBox30.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox23.Location = New System.Drawing.Point(120, 240)
        Me.lblBox23.Name = "lblBox23"
        Me.lblBox23.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox16.Location = New System.Drawing.Point(120, 172)
        Me.lblBox16.Name = "lblBox16"
        Me.lblBox16.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox9.Location = New System.Drawing.Point(120, 104)
        Me.lblBox9.Name = "lblBox9"
        Me.lblBox9.Size = New System.Drawing.Size(108, 68)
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
        Me.lblBox2.Size = New System.Drawing.Size(108, 68)
        Me.lblBox2.TabIndex = 36
        '
        'lblYoubi1
        '
        Me.lblYoubi1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblYoubi1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYoubi1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYoubi1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoubi1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))

    End Sub

End Class
