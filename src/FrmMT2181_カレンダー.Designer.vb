Partial Class FrmMT2181_カレンダー
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl年月 = New System.Windows.Forms.Label
        Me.txt年月From = New NnsTextBox.NnsTextBox
        Me.lbl店舗 = New System.Windows.Forms.Label
        Me.txt店舗From = New NnsTextBox.NnsTextBox
        Me.lbl店舗から = New System.Windows.Forms.Label
        Me.txt店舗To = New NnsTextBox.NnsTextBox
        Me.lbl店舗NmFrom = New System.Windows.Forms.Label
        Me.lbl店舗NmTo = New System.Windows.Forms.Label
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel()
        Me.lbl部門NmTo = New System.Windows.Forms.Label
        Me.lbl部門NmFrom = New System.Windows.Forms.Label
        Me.txt部門To = New NnsTextBox.NnsTextBox
        Me.lbl部門から = New System.Windows.Forms.Label
        Me.txt部門From = New NnsTextBox.NnsTextBox
        Me.lbl部門 = New System.Windows.Forms.Label
        Me.lblCondNm = New System.Windows.Forms.Label
        Me.txtCond = New NnsTextBox.NnsTextBox
        Me.lblCond = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblMKosu9 = New System.Windows.Forms.Label
        Me.lblMKosu10 = New System.Windows.Forms.Label
        Me.lblMKosu11 = New System.Windows.Forms.Label
        Me.lblMKosu12 = New System.Windows.Forms.Label
        Me.lblMKosu5 = New System.Windows.Forms.Label
        Me.lblMKosu6 = New System.Windows.Forms.Label
        Me.lblMKosu7 = New System.Windows.Forms.Label
        Me.lblMKosu8 = New System.Windows.Forms.Label
        Me.lblMKosu1 = New System.Windows.Forms.Label
        Me.lblMKosu2 = New System.Windows.Forms.Label
        Me.lblMKosu3 = New System.Windows.Forms.Label
        Me.lblMKosu4 = New System.Windows.Forms.Label
        Me.lblMUrkei12 = New System.Windows.Forms.Label
        Me.lblMYyyyMm12 = New System.Windows.Forms.Label
        Me.lblMUrkei11 = New System.Windows.Forms.Label
        Me.lblMYyyyMm11 = New System.Windows.Forms.Label
        Me.lblMUrkei10 = New System.Windows.Forms.Label
        Me.lblMYyyyMm10 = New System.Windows.Forms.Label
        Me.lblMUrkei9 = New System.Windows.Forms.Label
        Me.lblMYyyyMm9 = New System.Windows.Forms.Label
        Me.lblMUrkei8 = New System.Windows.Forms.Label
        Me.lblMYyyyMm8 = New System.Windows.Forms.Label
        Me.lblMUrkei7 = New System.Windows.Forms.Label
        Me.lblMYyyyMm7 = New System.Windows.Forms.Label
        Me.lblMUrkei6 = New System.Windows.Forms.Label
        Me.lblMYyyyMm6 = New System.Windows.Forms.Label
        Me.lblMUrkei5 = New System.Windows.Forms.Label
        Me.lblMYyyyMm5 = New System.Windows.Forms.Label
        Me.lblMUrkei4 = New System.Windows.Forms.Label
        Me.lblMYyyyMm4 = New System.Windows.Forms.Label
        Me.lblMUrkei3 = New System.Windows.Forms.Label
        Me.lblMYyyyMm3 = New System.Windows.Forms.Label
        Me.lblMUrkei2 = New System.Windows.Forms.Label
        Me.lblMYyyyMm2 = New System.Windows.Forms.Label
        Me.lblMUrkei1 = New System.Windows.Forms.Label
        Me.lblMYyyyMm1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblSori_MZ = New System.Windows.Forms.Label
        Me.lblUrkei_MZ = New System.Windows.Forms.Label
        Me.lblKosu_MZ = New System.Windows.Forms.Label
        Me.lblKyaku_MZ = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblYoubi7 = New System.Windows.Forms.Label
        Me.lblSori_M = New System.Windows.Forms.Label
        Me.lblUrkei_M = New System.Windows.Forms.Label
        Me.lblKosu_M = New System.Windows.Forms.Label
        Me.lblKyaku_M = New System.Windows.Forms.Label
        Me.lblDay35 = New System.Windows.Forms.Label
        Me.lblSori35 = New System.Windows.Forms.Label
        Me.lblUrkei35 = New System.Windows.Forms.Label
        Me.lblKosu35 = New System.Windows.Forms.Label
        Me.lblKyaku35 = New System.Windows.Forms.Label
        Me.lblBox35 = New System.Windows.Forms.Label
        Me.lblDay28 = New System.Windows.Forms.Label
        Me.lblSori28 = New System.Windows.Forms.Label
        Me.lblUrkei28 = New System.Windows.Forms.Label
        Me.lblKosu28 = New System.Windows.Forms.Label
        Me.lblKyaku28 = New System.Windows.Forms.Label
        Me.lblBox28 = New System.Windows.Forms.Label
        Me.lblDay21 = New System.Windows.Forms.Label
        Me.lblSori21 = New System.Windows.Forms.Label
        Me.lblUrkei21 = New System.Windows.Forms.Label
        Me.lblKosu21 = New System.Windows.Forms.Label
        Me.lblKyaku21 = New System.Windows.Forms.Label
        Me.lblBox21 = New System.Windows.Forms.Label
        Me.lblDay14 = New System.Windows.Forms.Label
        Me.lblSori14 = New System.Windows.Forms.Label
        Me.lblUrkei14 = New System.Windows.Forms.Label
        Me.lblKosu14 = New System.Windows.Forms.Label
        Me.lblKyaku14 = New System.Windows.Forms.Label
        Me.lblBox14 = New System.Windows.Forms.Label
        Me.lblDay7 = New System.Windows.Forms.Label
        Me.lblSori7 = New System.Windows.Forms.Label
        Me.lblUrkei7 = New System.Windows.Forms.Label
        Me.lblKosu7 = New System.Windows.Forms.Label
        Me.lblKyaku7 = New System.Windows.Forms.Label
        Me.lblBox7 = New System.Windows.Forms.Label
        Me.lblYoubi6 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.lblDay34 = New System.Windows.Forms.Label
        Me.lblSori34 = New System.Windows.Forms.Label
        Me.lblUrkei34 = New System.Windows.Forms.Label
        Me.lblKosu34 = New System.Windows.Forms.Label
        Me.lblKyaku34 = New System.Windows.Forms.Label
        Me.lblBox34 = New System.Windows.Forms.Label
        Me.lblDay27 = New System.Windows.Forms.Label
        Me.lblSori27 = New System.Windows.Forms.Label
        Me.lblUrkei27 = New System.Windows.Forms.Label
        Me.lblKosu27 = New System.Windows.Forms.Label
        Me.lblKyaku27 = New System.Windows.Forms.Label
        Me.lblBox27 = New System.Windows.Forms.Label
        Me.lblDay20 = New System.Windows.Forms.Label
        Me.lblSori20 = New System.Windows.Forms.Label
        Me.lblUrkei20 = New System.Windows.Forms.Label
        Me.lblKosu20 = New System.Windows.Forms.Label
        Me.lblKyaku20 = New System.Windows.Forms.Label
        Me.lblBox20 = New System.Windows.Forms.Label
        Me.lblDay13 = New System.Windows.Forms.Label
        Me.lblSori13 = New System.Windows.Forms.Label
        Me.lblUrkei13 = New System.Windows.Forms.Label
        Me.lblKosu13 = New System.Windows.Forms.Label
        Me.lblKyaku13 = New System.Windows.Forms.Label
        Me.lblBox13 = New System.Windows.Forms.Label
        Me.lblDay6 = New System.Windows.Forms.Label
        Me.lblSori6 = New System.Windows.Forms.Label
        Me.lblUrkei6 = New System.Windows.Forms.Label
        Me.lblKosu6 = New System.Windows.Forms.Label
        Me.lblKyaku6 = New System.Windows.Forms.Label
        Me.lblBox6 = New System.Windows.Forms.Label
        Me.lblYoubi5 = New System.Windows.Forms.Label
        Me.lblSori_H = New System.Windows.Forms.Label
        Me.lblUrkei_H = New System.Windows.Forms.Label
        Me.lblKosu_H = New System.Windows.Forms.Label
        Me.lblKyaku_H = New System.Windows.Forms.Label
        Me.lblDay33 = New System.Windows.Forms.Label
        Me.lblSori33 = New System.Windows.Forms.Label
        Me.lblUrkei33 = New System.Windows.Forms.Label
        Me.lblKosu33 = New System.Windows.Forms.Label
        Me.lblKyaku33 = New System.Windows.Forms.Label
        Me.lblBox33 = New System.Windows.Forms.Label
        Me.lblDay26 = New System.Windows.Forms.Label
        Me.lblSori26 = New System.Windows.Forms.Label
        Me.lblUrkei26 = New System.Windows.Forms.Label
        Me.lblKosu26 = New System.Windows.Forms.Label
        Me.lblKyaku26 = New System.Windows.Forms.Label
        Me.lblBox26 = New System.Windows.Forms.Label
        Me.lblDay19 = New System.Windows.Forms.Label
        Me.lblSori19 = New System.Windows.Forms.Label
        Me.lblUrkei19 = New System.Windows.Forms.Label
        Me.lblKosu19 = New System.Windows.Forms.Label
        Me.lblKyaku19 = New System.Windows.Forms.Label
        Me.lblBox19 = New System.Windows.Forms.Label
        Me.lblDay12 = New System.Windows.Forms.Label
        Me.lblSori12 = New System.Windows.Forms.Label
        Me.lblUrkei12 = New System.Windows.Forms.Label
        Me.lblKosu12 = New System.Windows.Forms.Label
        Me.lblKyaku12 = New System.Windows.Forms.Label
        Me.lblBox12 = New System.Windows.Forms.Label
        Me.lblDay5 = New System.Windows.Forms.Label
        Me.lblSori5 = New System.Windows.Forms.Label
        Me.lblUrkei5 = New System.Windows.Forms.Label
        Me.lblKosu5 = New System.Windows.Forms.Label
        Me.lblKyaku5 = New System.Windows.Forms.Label
        Me.lblBox5 = New System.Windows.Forms.Label
        Me.lblYoubi4 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.lblDay32 = New System.Windows.Forms.Label
        Me.lblSori32 = New System.Windows.Forms.Label
        Me.lblUrkei32 = New System.Windows.Forms.Label
        Me.lblKosu32 = New System.Windows.Forms.Label
        Me.lblKyaku32 = New System.Windows.Forms.Label
        Me.lblBox32 = New System.Windows.Forms.Label
        Me.lblDay25 = New System.Windows.Forms.Label
        Me.lblSori25 = New System.Windows.Forms.Label
        Me.lblUrkei25 = New System.Windows.Forms.Label
        Me.lblKosu25 = New System.Windows.Forms.Label
        Me.lblKyaku25 = New System.Windows.Forms.Label
        Me.lblBox25 = New System.Windows.Forms.Label
        Me.lblDay18 = New System.Windows.Forms.Label
        Me.lblSori18 = New System.Windows.Forms.Label
        Me.lblUrkei18 = New System.Windows.Forms.Label
        Me.lblKosu18 = New System.Windows.Forms.Label
        Me.lblKyaku18 = New System.Windows.Forms.Label
        Me.lblBox18 = New System.Windows.Forms.Label
        Me.lblDay11 = New System.Windows.Forms.Label
        Me.lblSori11 = New System.Windows.Forms.Label
        Me.lblUrkei11 = New System.Windows.Forms.Label
        Me.lblKosu11 = New System.Windows.Forms.Label
        Me.lblKyaku11 = New System.Windows.Forms.Label
        Me.lblBox11 = New System.Windows.Forms.Label
        Me.lblDay4 = New System.Windows.Forms.Label
        Me.lblSori4 = New System.Windows.Forms.Label
        Me.lblUrkei4 = New System.Windows.Forms.Label
        Me.lblKosu4 = New System.Windows.Forms.Label
        Me.lblKyaku4 = New System.Windows.Forms.Label
        Me.lblBox4 = New System.Windows.Forms.Label
        Me.lblYoubi3 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.lblDay31 = New System.Windows.Forms.Label
        Me.lblSori31 = New System.Windows.Forms.Label
        Me.lblUrkei31 = New System.Windows.Forms.Label
        Me.lblKosu31 = New System.Windows.Forms.Label
        Me.lblKyaku31 = New System.Windows.Forms.Label
        Me.lblBox31 = New System.Windows.Forms.Label
        Me.lblDay24 = New System.Windows.Forms.Label
        Me.lblSori24 = New System.Windows.Forms.Label
        Me.lblUrkei24 = New System.Windows.Forms.Label
        Me.lblKosu24 = New System.Windows.Forms.Label
        Me.lblKyaku24 = New System.Windows.Forms.Label
        Me.lblBox24 = New System.Windows.Forms.Label
        Me.lblDay17 = New System.Windows.Forms.Label
        Me.lblSori17 = New System.Windows.Forms.Label
        Me.lblUrkei17 = New System.Windows.Forms.Label
        Me.lblKosu17 = New System.Windows.Forms.Label
        Me.lblKyaku17 = New System.Windows.Forms.Label
        Me.lblBox17 = New System.Windows.Forms.Label
        Me.lblDay10 = New System.Windows.Forms.Label
        Me.lblSori10 = New System.Windows.Forms.Label
        Me.lblUrkei10 = New System.Windows.Forms.Label
        Me.lblKosu10 = New System.Windows.Forms.Label
        Me.lblKyaku10 = New System.Windows.Forms.Label
        Me.lblBox10 = New System.Windows.Forms.Label
        Me.lblDay3 = New System.Windows.Forms.Label
        Me.lblSori3 = New System.Windows.Forms.Label
        Me.lblUrkei3 = New System.Windows.Forms.Label
        Me.lblKosu3 = New System.Windows.Forms.Label
        Me.lblKyaku3 = New System.Windows.Forms.Label
        Me.lblBox3 = New System.Windows.Forms.Label
        Me.lblYoubi2 = New System.Windows.Forms.Label
        Me.lblDay37 = New System.Windows.Forms.Label
        Me.lblSori37 = New System.Windows.Forms.Label
        Me.lblUrkei37 = New System.Windows.Forms.Label
        Me.lblKosu37 = New System.Windows.Forms.Label
        Me.lblKyaku37 = New System.Windows.Forms.Label
        Me.lblBox37 = New System.Windows.Forms.Label
        Me.lblDay30 = New System.Windows.Forms.Label
        Me.lblSori30 = New System.Windows.Forms.Label
        Me.lblUrkei30 = New System.Windows.Forms.Label
        Me.lblKosu30 = New System.Windows.Forms.Label
        Me.lblKyaku30 = New System.Windows.Forms.Label
        Me.lblBox30 = New System.Windows.Forms.Label
        Me.lblDay23 = New System.Windows.Forms.Label
        Me.lblSori23 = New System.Windows.Forms.Label
        Me.lblUrkei23 = New System.Windows.Forms.Label
        Me.lblKosu23 = New System.Windows.Forms.Label
        Me.lblKyaku23 = New System.Windows.Forms.Label
        Me.lblBox23 = New System.Windows.Forms.Label
        Me.lblDay16 = New System.Windows.Forms.Label
        Me.lblSori16 = New System.Windows.Forms.Label
        Me.lblUrkei16 = New System.Windows.Forms.Label
        Me.lblKosu16 = New System.Windows.Forms.Label
        Me.lblKyaku16 = New System.Windows.Forms.Label
        Me.lblBox16 = New System.Windows.Forms.Label
        Me.lblDay9 = New System.Windows.Forms.Label
        Me.lblSori9 = New System.Windows.Forms.Label
        Me.lblUrkei9 = New System.Windows.Forms.Label
        Me.lblKosu9 = New System.Windows.Forms.Label
        Me.lblKyaku9 = New System.Windows.Forms.Label
        Me.lblBox9 = New System.Windows.Forms.Label
        Me.lblDay2 = New System.Windows.Forms.Label
        Me.lblSori2 = New System.Windows.Forms.Label
        Me.lblUrkei2 = New System.Windows.Forms.Label
        Me.lblKosu2 = New System.Windows.Forms.Label
        Me.lblKyaku2 = New System.Windows.Forms.Label
        Me.lblBox2 = New System.Windows.Forms.Label
        Me.lblYoubi1 = New System.Windows.Forms.Label
        Me.lblDay36 = New System.Windows.Forms.Label
        Me.lblSori36 = New System.Windows.Forms.Label
        Me.lblUrkei36 = New System.Windows.Forms.Label
        Me.lblKosu36 = New System.Windows.Forms.Label
        Me.lblKyaku36 = New System.Windows.Forms.Label
        Me.lblBox36 = New System.Windows.Forms.Label
        Me.lblDay29 = New System.Windows.Forms.Label
        Me.lblSori29 = New System.Windows.Forms.Label
        Me.lblUrkei29 = New System.Windows.Forms.Label
        Me.lblKosu29 = New System.Windows.Forms.Label
        Me.lblKyaku29 = New System.Windows.Forms.Label
        Me.lblBox29 = New System.Windows.Forms.Label
        Me.lblDay22 = New System.Windows.Forms.Label
        Me.lblSori22 = New System.Windows.Forms.Label
        Me.lblUrkei22 = New System.Windows.Forms.Label
        Me.lblKosu22 = New System.Windows.Forms.Label
        Me.lblKyaku22 = New System.Windows.Forms.Label
        Me.lblBox22 = New System.Windows.Forms.Label
        Me.lblDay15 = New System.Windows.Forms.Label
        Me.lblSori15 = New System.Windows.Forms.Label
        Me.lblUrkei15 = New System.Windows.Forms.Label
        Me.lblKosu15 = New System.Windows.Forms.Label
        Me.lblKyaku15 = New System.Windows.Forms.Label
        Me.lblBox15 = New System.Windows.Forms.Label
        Me.lblDay8 = New System.Windows.Forms.Label
        Me.lblSori8 = New System.Windows.Forms.Label
        Me.lblUrkei8 = New System.Windows.Forms.Label
        Me.lblKosu8 = New System.Windows.Forms.Label
        Me.lblKyaku8 = New System.Windows.Forms.Label
        Me.lblBox8 = New System.Windows.Forms.Label
        Me.lblDay1 = New System.Windows.Forms.Label
        Me.lblSori1 = New System.Windows.Forms.Label
        Me.lblUrkei1 = New System.Windows.Forms.Label
        Me.lblKosu1 = New System.Windows.Forms.Label
        Me.lblKyaku1 = New System.Windows.Forms.Label
        Me.lblBox1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbl年月From = New System.Windows.Forms.Label
        Me.lbl年月To = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblTenki1 = New System.Windows.Forms.Label
        Me.lblTenki2 = New System.Windows.Forms.Label
        Me.lblTenki3 = New System.Windows.Forms.Label
        Me.lblTenki4 = New System.Windows.Forms.Label
        Me.lblTenki5 = New System.Windows.Forms.Label
        Me.lblTenki6 = New System.Windows.Forms.Label
        Me.lblTenki7 = New System.Windows.Forms.Label
        Me.lblTenki8 = New System.Windows.Forms.Label
        Me.lblTenki9 = New System.Windows.Forms.Label
        Me.lblTenki10 = New System.Windows.Forms.Label
        Me.lblTenki11 = New System.Windows.Forms.Label
        Me.lblTenki12 = New System.Windows.Forms.Label
        Me.lblTenki13 = New System.Windows.Forms.Label
        Me.lblTenki14 = New System.Windows.Forms.Label
        Me.lblTenki15 = New System.Windows.Forms.Label
        Me.lblTenki16 = New System.Windows.Forms.Label
        Me.lblTenki17 = New System.Windows.Forms.Label
        Me.lblTenki18 = New System.Windows.Forms.Label
        Me.lblTenki19 = New System.Windows.Forms.Label
        Me.lblTenki20 = New System.Windows.Forms.Label
        Me.lblTenki21 = New System.Windows.Forms.Label
        Me.lblTenki22 = New System.Windows.Forms.Label
        Me.lblTenki23 = New System.Windows.Forms.Label
        Me.lblTenki24 = New System.Windows.Forms.Label
        Me.lblTenki25 = New System.Windows.Forms.Label
        Me.lblTenki26 = New System.Windows.Forms.Label
        Me.lblTenki27 = New System.Windows.Forms.Label
        Me.lblTenki28 = New System.Windows.Forms.Label
        Me.lblTenki29 = New System.Windows.Forms.Label
        Me.lblTenki30 = New System.Windows.Forms.Label
        Me.lblTenki31 = New System.Windows.Forms.Label
        Me.lblTenki32 = New System.Windows.Forms.Label
        Me.lblTenki33 = New System.Windows.Forms.Label
        Me.lblTenki34 = New System.Windows.Forms.Label
        Me.lblTenki35 = New System.Windows.Forms.Label
        Me.lblTenki36 = New System.Windows.Forms.Label
        Me.lblTenki37 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        'lbl年月
        Me.lbl年月.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月.Location = New System.Drawing.Point(0, 94)
        Me.lbl年月.Name = "lbl年月"
        Me.lbl年月.Size = New System.Drawing.Size(88, 20)
        Me.lbl年月.TabIndex = 2
        Me.lbl年月.Text = "対象年月 :"
        Me.lbl年月.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'txt年月From
        Me.txt年月From.Enabled = False
        Me.txt年月From.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月From.Location = New System.Drawing.Point(88, 92)
        Me.txt年月From.Name = "txt年月From"
        Me.txt年月From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt年月From.NnsDecimal = 0
        Me.txt年月From.NnsDefault = ""
        Me.txt年月From.NnsErrValue = False
        Me.txt年月From.NnsExitCheck = True
        Me.txt年月From.NnsFormat = ""
        Me.txt年月From.NnsMaxByte = 32767
        Me.txt年月From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt年月From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt年月From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE._Default
        Me.txt年月From.NnsMsg = ""
        Me.txt年月From.NnsNextFocus = True
        Me.txt年月From.NnsOnlyChar = ""
        Me.txt年月From.NnsSelAll = True
        Me.txt年月From.Nnsﾏｲﾅｽ = False
        Me.txt年月From.Size = New System.Drawing.Size(72, 22)
        Me.txt年月From.TabIndex = 3
        Me.txt年月From.Text = "2007/04"
        Me.txt年月From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lbl店舗
        Me.lbl店舗.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗.Location = New System.Drawing.Point(0, 120)
        Me.lbl店舗.Name = "lbl店舗"
        Me.lbl店舗.Size = New System.Drawing.Size(88, 20)
        Me.lbl店舗.TabIndex = 4
        Me.lbl店舗.Text = "店舗 :"
        Me.lbl店舗.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'txt店舗From
        Me.txt店舗From.Enabled = False
        Me.txt店舗From.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗From.Location = New System.Drawing.Point(88, 118)
        Me.txt店舗From.Name = "txt店舗From"
        Me.txt店舗From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt店舗From.NnsDecimal = 0
        Me.txt店舗From.NnsDefault = ""
        Me.txt店舗From.NnsErrValue = False
        Me.txt店舗From.NnsExitCheck = True
        Me.txt店舗From.NnsFormat = ""
        Me.txt店舗From.NnsMaxByte = 32767
        Me.txt店舗From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt店舗From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE._Default
        Me.txt店舗From.NnsMsg = ""
        Me.txt店舗From.NnsNextFocus = True
        Me.txt店舗From.NnsOnlyChar = ""
        Me.txt店舗From.NnsSelAll = True
        Me.txt店舗From.Nnsﾏｲﾅｽ = False
        Me.txt店舗From.Size = New System.Drawing.Size(72, 22)
        Me.txt店舗From.TabIndex = 5
        Me.txt店舗From.Text = "2007/04"
        Me.txt店舗From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lbl店舗から
        Me.lbl店舗から.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗から.Location = New System.Drawing.Point(280, 120)
        Me.lbl店舗から.Name = "lbl店舗から"
        Me.lbl店舗から.Size = New System.Drawing.Size(24, 20)
        Me.lbl店舗から.TabIndex = 6
        Me.lbl店舗から.Text = "～"
        Me.lbl店舗から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txt店舗To
        Me.txt店舗To.Enabled = False
        Me.txt店舗To.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗To.Location = New System.Drawing.Point(304, 118)
        Me.txt店舗To.Name = "txt店舗To"
        Me.txt店舗To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt店舗To.NnsDecimal = 0
        Me.txt店舗To.NnsDefault = ""
        Me.txt店舗To.NnsErrValue = False
        Me.txt店舗To.NnsExitCheck = True
        Me.txt店舗To.NnsFormat = ""
        Me.txt店舗To.NnsMaxByte = 32767
        Me.txt店舗To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt店舗To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE._Default
        Me.txt店舗To.NnsMsg = ""
        Me.txt店舗To.NnsNextFocus = True
        Me.txt店舗To.NnsOnlyChar = ""
        Me.txt店舗To.NnsSelAll = True
        Me.txt店舗To.Nnsﾏｲﾅｽ = False
        Me.txt店舗To.Size = New System.Drawing.Size(72, 22)
        Me.txt店舗To.TabIndex = 7
        Me.txt店舗To.Text = "2007/04"
        Me.txt店舗To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lbl店舗NmFrom
        Me.lbl店舗NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗NmFrom.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗NmFrom.Location = New System.Drawing.Point(160, 120)
        Me.lbl店舗NmFrom.Name = "lbl店舗NmFrom"
        Me.lbl店舗NmFrom.Size = New System.Drawing.Size(120, 20)
        Me.lbl店舗NmFrom.TabIndex = 8
        Me.lbl店舗NmFrom.Text = "対象年月 :"
        Me.lbl店舗NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lbl店舗NmTo
        Me.lbl店舗NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗NmTo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗NmTo.Location = New System.Drawing.Point(376, 120)
        Me.lbl店舗NmTo.Name = "lbl店舗NmTo"
        Me.lbl店舗NmTo.Size = New System.Drawing.Size(120, 20)
        Me.lbl店舗NmTo.TabIndex = 9
        Me.lbl店舗NmTo.Text = "対象年月 :"
        Me.lbl店舗NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'CntHP
        Me.CntHP.Location = New System.Drawing.Point(0, 0)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1008, 88)
        Me.CntHP.TabIndex = 10
        'CntFP
        Me.CntFP.Location = New System.Drawing.Point(0, 620)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1016, 100)
        Me.CntFP.TabIndex = 11
        'lbl部門NmTo
        Me.lbl部門NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl部門NmTo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門NmTo.Location = New System.Drawing.Point(884, 92)
        Me.lbl部門NmTo.Name = "lbl部門NmTo"
        Me.lbl部門NmTo.Size = New System.Drawing.Size(120, 22)
        Me.lbl部門NmTo.TabIndex = 17
        Me.lbl部門NmTo.Text = "対象年月 :"
        Me.lbl部門NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lbl部門NmFrom
        Me.lbl部門NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl部門NmFrom.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門NmFrom.Location = New System.Drawing.Point(664, 92)
        Me.lbl部門NmFrom.Name = "lbl部門NmFrom"
        Me.lbl部門NmFrom.Size = New System.Drawing.Size(120, 22)
        Me.lbl部門NmFrom.TabIndex = 16
        Me.lbl部門NmFrom.Text = "対象年月 :"
        Me.lbl部門NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txt部門To
        Me.txt部門To.Enabled = False
        Me.txt部門To.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt部門To.Location = New System.Drawing.Point(812, 92)
        Me.txt部門To.Name = "txt部門To"
        Me.txt部門To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt部門To.NnsDecimal = 0
        Me.txt部門To.NnsDefault = ""
        Me.txt部門To.NnsErrValue = False
        Me.txt部門To.NnsExitCheck = True
        Me.txt部門To.NnsFormat = ""
        Me.txt部門To.NnsMaxByte = 32767
        Me.txt部門To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt部門To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt部門To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE._Default
        Me.txt部門To.NnsMsg = ""
        Me.txt部門To.NnsNextFocus = True
        Me.txt部門To.NnsOnlyChar = ""
        Me.txt部門To.NnsSelAll = True
        Me.txt部門To.Nnsﾏｲﾅｽ = False
        Me.txt部門To.Size = New System.Drawing.Size(72, 22)
        Me.txt部門To.TabIndex = 15
        Me.txt部門To.Text = "2007/04"
        Me.txt部門To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lbl部門から
        Me.lbl部門から.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門から.Location = New System.Drawing.Point(788, 92)
        Me.lbl部門から.Name = "lbl部門から"
        Me.lbl部門から.Size = New System.Drawing.Size(24, 22)
        Me.lbl部門から.TabIndex = 14
        Me.lbl部門から.Text = "～"
        Me.lbl部門から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txt部門From
        Me.txt部門From.Enabled = False
        Me.txt部門From.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt部門From.Location = New System.Drawing.Point(592, 92)
        Me.txt部門From.Name = "txt部門From"
        Me.txt部門From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt部門From.NnsDecimal = 0
        Me.txt部門From.NnsDefault = ""
        Me.txt部門From.NnsErrValue = False
        Me.txt部門From.NnsExitCheck = True
        Me.txt部門From.NnsFormat = ""
        Me.txt部門From.NnsMaxByte = 32767
        Me.txt部門From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt部門From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt部門From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE._Default
        Me.txt部門From.NnsMsg = ""
        Me.txt部門From.NnsNextFocus = True
        Me.txt部門From.NnsOnlyChar = ""
        Me.txt部門From.NnsSelAll = True
        Me.txt部門From.Nnsﾏｲﾅｽ = False
        Me.txt部門From.Size = New System.Drawing.Size(72, 22)
        Me.txt部門From.TabIndex = 13
        Me.txt部門From.Text = "2007/04"
        Me.txt部門From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lbl部門
        Me.lbl部門.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門.Location = New System.Drawing.Point(504, 94)
        Me.lbl部門.Name = "lbl部門"
        Me.lbl部門.Size = New System.Drawing.Size(88, 20)
        Me.lbl部門.TabIndex = 12
        Me.lbl部門.Text = "部門 :"
        Me.lbl部門.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblCondNm
        Me.lblCondNm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblCondNm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCondNm.Location = New System.Drawing.Point(720, 118)
        Me.lblCondNm.Name = "lblCondNm"
        Me.lblCondNm.Size = New System.Drawing.Size(284, 22)
        Me.lblCondNm.TabIndex = 20
        Me.lblCondNm.Text = "対象年月 :"
        Me.lblCondNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtCond
        Me.txtCond.Enabled = False
        Me.txtCond.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCond.Location = New System.Drawing.Point(592, 118)
        Me.txtCond.Name = "txtCond"
        Me.txtCond.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txtCond.NnsDecimal = 0
        Me.txtCond.NnsDefault = ""
        Me.txtCond.NnsErrValue = False
        Me.txtCond.NnsExitCheck = True
        Me.txtCond.NnsFormat = ""
        Me.txtCond.NnsMaxByte = 32767
        Me.txtCond.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtCond.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCond.NnsMode = NnsTextBox.NnsTextBox.USE_MODE._Default
        Me.txtCond.NnsMsg = ""
        Me.txtCond.NnsNextFocus = True
        Me.txtCond.NnsOnlyChar = ""
        Me.txtCond.NnsSelAll = True
        Me.txtCond.Nnsﾏｲﾅｽ = False
        Me.txtCond.Size = New System.Drawing.Size(128, 22)
        Me.txtCond.TabIndex = 19
        Me.txtCond.Text = "1234567890123"
        Me.txtCond.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblCond
        Me.lblCond.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCond.Location = New System.Drawing.Point(504, 120)
        Me.lblCond.Name = "lblCond"
        Me.lblCond.Size = New System.Drawing.Size(88, 20)
        Me.lblCond.TabIndex = 18
        Me.lblCond.Text = "部門 :"
        Me.lblCond.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.lblTenki10)
        Me.GroupBox1.Controls.Add(Me.lblKosu10)
        Me.GroupBox1.Controls.Add(Me.lblTenki37)
        Me.GroupBox1.Controls.Add(Me.lblTenki36)
        Me.GroupBox1.Controls.Add(Me.lblTenki35)
        Me.GroupBox1.Controls.Add(Me.lblTenki34)
        Me.GroupBox1.Controls.Add(Me.lblTenki33)
        Me.GroupBox1.Controls.Add(Me.lblTenki32)
        Me.GroupBox1.Controls.Add(Me.lblTenki31)
        Me.GroupBox1.Controls.Add(Me.lblTenki30)
        Me.GroupBox1.Controls.Add(Me.lblTenki29)
        Me.GroupBox1.Controls.Add(Me.lblTenki28)
        Me.GroupBox1.Controls.Add(Me.lblTenki27)
        Me.GroupBox1.Controls.Add(Me.lblTenki26)
        Me.GroupBox1.Controls.Add(Me.lblTenki25)
        Me.GroupBox1.Controls.Add(Me.lblTenki24)
        Me.GroupBox1.Controls.Add(Me.lblTenki23)
        Me.GroupBox1.Controls.Add(Me.lblTenki22)
        Me.GroupBox1.Controls.Add(Me.lblTenki21)
        Me.GroupBox1.Controls.Add(Me.lblTenki20)
        Me.GroupBox1.Controls.Add(Me.lblTenki19)
        Me.GroupBox1.Controls.Add(Me.lblTenki18)
        Me.GroupBox1.Controls.Add(Me.lblKosu17)
        Me.GroupBox1.Controls.Add(Me.lblTenki17)
        Me.GroupBox1.Controls.Add(Me.lblTenki16)
        Me.GroupBox1.Controls.Add(Me.lblTenki15)
        Me.GroupBox1.Controls.Add(Me.lblTenki14)
        Me.GroupBox1.Controls.Add(Me.lblTenki13)
        Me.GroupBox1.Controls.Add(Me.lblTenki12)
        Me.GroupBox1.Controls.Add(Me.lblTenki11)
        Me.GroupBox1.Controls.Add(Me.lblTenki9)
        Me.GroupBox1.Controls.Add(Me.lblTenki8)
        Me.GroupBox1.Controls.Add(Me.lblTenki7)
        Me.GroupBox1.Controls.Add(Me.lblTenki6)
        Me.GroupBox1.Controls.Add(Me.lblTenki5)
        Me.GroupBox1.Controls.Add(Me.lblTenki4)
        Me.GroupBox1.Controls.Add(Me.lblTenki3)
        Me.GroupBox1.Controls.Add(Me.lblTenki2)
        Me.GroupBox1.Controls.Add(Me.lblTenki1)
        Me.GroupBox1.Controls.Add(Me.lblKosu1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lblMKosu9)
        Me.GroupBox1.Controls.Add(Me.lblMKosu10)
        Me.GroupBox1.Controls.Add(Me.lblMKosu11)
        Me.GroupBox1.Controls.Add(Me.lblMKosu12)
        Me.GroupBox1.Controls.Add(Me.lblMKosu5)
        Me.GroupBox1.Controls.Add(Me.lblMKosu6)
        Me.GroupBox1.Controls.Add(Me.lblMKosu7)
        Me.GroupBox1.Controls.Add(Me.lblMKosu8)
        Me.GroupBox1.Controls.Add(Me.lblMKosu1)
        Me.GroupBox1.Controls.Add(Me.lblMKosu2)
        Me.GroupBox1.Controls.Add(Me.lblMKosu3)
        Me.GroupBox1.Controls.Add(Me.lblMKosu4)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei12)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm12)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei11)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm11)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei10)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm10)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei9)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm9)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei8)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm8)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei7)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm7)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei6)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm6)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei5)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm5)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei4)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm4)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei3)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm3)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei2)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm2)
        Me.GroupBox1.Controls.Add(Me.lblMUrkei1)
        Me.GroupBox1.Controls.Add(Me.lblMYyyyMm1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblSori_MZ)
        Me.GroupBox1.Controls.Add(Me.lblUrkei_MZ)
        Me.GroupBox1.Controls.Add(Me.lblKosu_MZ)
        Me.GroupBox1.Controls.Add(Me.lblKyaku_MZ)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.lblYoubi7)
        Me.GroupBox1.Controls.Add(Me.lblSori_M)
        Me.GroupBox1.Controls.Add(Me.lblUrkei_M)
        Me.GroupBox1.Controls.Add(Me.lblKosu_M)
        Me.GroupBox1.Controls.Add(Me.lblKyaku_M)
        Me.GroupBox1.Controls.Add(Me.lblDay35)
        Me.GroupBox1.Controls.Add(Me.lblSori35)
        Me.GroupBox1.Controls.Add(Me.lblUrkei35)
        Me.GroupBox1.Controls.Add(Me.lblKosu35)
        Me.GroupBox1.Controls.Add(Me.lblKyaku35)
        Me.GroupBox1.Controls.Add(Me.lblBox35)
        Me.GroupBox1.Controls.Add(Me.lblDay28)
        Me.GroupBox1.Controls.Add(Me.lblSori28)
        Me.GroupBox1.Controls.Add(Me.lblUrkei28)
        Me.GroupBox1.Controls.Add(Me.lblKosu28)
        Me.GroupBox1.Controls.Add(Me.lblKyaku28)
        Me.GroupBox1.Controls.Add(Me.lblBox28)
        Me.GroupBox1.Controls.Add(Me.lblDay21)
        Me.GroupBox1.Controls.Add(Me.lblSori21)
        Me.GroupBox1.Controls.Add(Me.lblUrkei21)
        Me.GroupBox1.Controls.Add(Me.lblKosu21)
        Me.GroupBox1.Controls.Add(Me.lblKyaku21)
        Me.GroupBox1.Controls.Add(Me.lblBox21)
        Me.GroupBox1.Controls.Add(Me.lblDay14)
        Me.GroupBox1.Controls.Add(Me.lblSori14)
        Me.GroupBox1.Controls.Add(Me.lblUrkei14)
        Me.GroupBox1.Controls.Add(Me.lblKosu14)
        Me.GroupBox1.Controls.Add(Me.lblKyaku14)
        Me.GroupBox1.Controls.Add(Me.lblBox14)
        Me.GroupBox1.Controls.Add(Me.lblDay7)
        Me.GroupBox1.Controls.Add(Me.lblSori7)
        Me.GroupBox1.Controls.Add(Me.lblUrkei7)
        Me.GroupBox1.Controls.Add(Me.lblKosu7)
        Me.GroupBox1.Controls.Add(Me.lblKyaku7)
        Me.GroupBox1.Controls.Add(Me.lblBox7)
        Me.GroupBox1.Controls.Add(Me.lblYoubi6)
        Me.GroupBox1.Controls.Add(Me.Label151)
        Me.GroupBox1.Controls.Add(Me.Label152)
        Me.GroupBox1.Controls.Add(Me.Label153)
        Me.GroupBox1.Controls.Add(Me.Label154)
        Me.GroupBox1.Controls.Add(Me.lblDay34)
        Me.GroupBox1.Controls.Add(Me.lblSori34)
        Me.GroupBox1.Controls.Add(Me.lblUrkei34)
        Me.GroupBox1.Controls.Add(Me.lblKosu34)
        Me.GroupBox1.Controls.Add(Me.lblKyaku34)
        Me.GroupBox1.Controls.Add(Me.lblBox34)
        Me.GroupBox1.Controls.Add(Me.lblDay27)
        Me.GroupBox1.Controls.Add(Me.lblSori27)
        Me.GroupBox1.Controls.Add(Me.lblUrkei27)
        Me.GroupBox1.Controls.Add(Me.lblKosu27)
        Me.GroupBox1.Controls.Add(Me.lblKyaku27)
        Me.GroupBox1.Controls.Add(Me.lblBox27)
        Me.GroupBox1.Controls.Add(Me.lblDay20)
        Me.GroupBox1.Controls.Add(Me.lblSori20)
        Me.GroupBox1.Controls.Add(Me.lblUrkei20)
        Me.GroupBox1.Controls.Add(Me.lblKosu20)
        Me.GroupBox1.Controls.Add(Me.lblKyaku20)
        Me.GroupBox1.Controls.Add(Me.lblBox20)
        Me.GroupBox1.Controls.Add(Me.lblDay13)
        Me.GroupBox1.Controls.Add(Me.lblSori13)
        Me.GroupBox1.Controls.Add(Me.lblUrkei13)
        Me.GroupBox1.Controls.Add(Me.lblKosu13)
        Me.GroupBox1.Controls.Add(Me.lblKyaku13)
        Me.GroupBox1.Controls.Add(Me.lblBox13)
        Me.GroupBox1.Controls.Add(Me.lblDay6)
        Me.GroupBox1.Controls.Add(Me.lblSori6)
        Me.GroupBox1.Controls.Add(Me.lblUrkei6)
        Me.GroupBox1.Controls.Add(Me.lblKosu6)
        Me.GroupBox1.Controls.Add(Me.lblKyaku6)
        Me.GroupBox1.Controls.Add(Me.lblBox6)
        Me.GroupBox1.Controls.Add(Me.lblYoubi5)
        Me.GroupBox1.Controls.Add(Me.lblSori_H)
        Me.GroupBox1.Controls.Add(Me.lblUrkei_H)
        Me.GroupBox1.Controls.Add(Me.lblKosu_H)
        Me.GroupBox1.Controls.Add(Me.lblKyaku_H)
        Me.GroupBox1.Controls.Add(Me.lblDay33)
        Me.GroupBox1.Controls.Add(Me.lblSori33)
        Me.GroupBox1.Controls.Add(Me.lblUrkei33)
        Me.GroupBox1.Controls.Add(Me.lblKosu33)
        Me.GroupBox1.Controls.Add(Me.lblKyaku33)
        Me.GroupBox1.Controls.Add(Me.lblBox33)
        Me.GroupBox1.Controls.Add(Me.lblDay26)
        Me.GroupBox1.Controls.Add(Me.lblSori26)
        Me.GroupBox1.Controls.Add(Me.lblUrkei26)
        Me.GroupBox1.Controls.Add(Me.lblKosu26)
        Me.GroupBox1.Controls.Add(Me.lblKyaku26)
        Me.GroupBox1.Controls.Add(Me.lblBox26)
        Me.GroupBox1.Controls.Add(Me.lblDay19)
        Me.GroupBox1.Controls.Add(Me.lblSori19)
        Me.GroupBox1.Controls.Add(Me.lblUrkei19)
        Me.GroupBox1.Controls.Add(Me.lblKosu19)
        Me.GroupBox1.Controls.Add(Me.lblKyaku19)
        Me.GroupBox1.Controls.Add(Me.lblBox19)
        Me.GroupBox1.Controls.Add(Me.lblDay12)
        Me.GroupBox1.Controls.Add(Me.lblSori12)
        Me.GroupBox1.Controls.Add(Me.lblUrkei12)
        Me.GroupBox1.Controls.Add(Me.lblKosu12)
        Me.GroupBox1.Controls.Add(Me.lblKyaku12)
        Me.GroupBox1.Controls.Add(Me.lblBox12)
        Me.GroupBox1.Controls.Add(Me.lblDay5)
        Me.GroupBox1.Controls.Add(Me.lblSori5)
        Me.GroupBox1.Controls.Add(Me.lblUrkei5)
        Me.GroupBox1.Controls.Add(Me.lblKosu5)
        Me.GroupBox1.Controls.Add(Me.lblKyaku5)
        Me.GroupBox1.Controls.Add(Me.lblBox5)
        Me.GroupBox1.Controls.Add(Me.lblYoubi4)
        Me.GroupBox1.Controls.Add(Me.Label77)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.Label79)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Controls.Add(Me.lblDay32)
        Me.GroupBox1.Controls.Add(Me.lblSori32)
        Me.GroupBox1.Controls.Add(Me.lblUrkei32)
        Me.GroupBox1.Controls.Add(Me.lblKosu32)
        Me.GroupBox1.Controls.Add(Me.lblKyaku32)
        Me.GroupBox1.Controls.Add(Me.lblBox32)
        Me.GroupBox1.Controls.Add(Me.lblDay25)
        Me.GroupBox1.Controls.Add(Me.lblSori25)
        Me.GroupBox1.Controls.Add(Me.lblUrkei25)
        Me.GroupBox1.Controls.Add(Me.lblKosu25)
        Me.GroupBox1.Controls.Add(Me.lblKyaku25)
        Me.GroupBox1.Controls.Add(Me.lblBox25)
        Me.GroupBox1.Controls.Add(Me.lblDay18)
        Me.GroupBox1.Controls.Add(Me.lblSori18)
        Me.GroupBox1.Controls.Add(Me.lblUrkei18)
        Me.GroupBox1.Controls.Add(Me.lblKosu18)
        Me.GroupBox1.Controls.Add(Me.lblKyaku18)
        Me.GroupBox1.Controls.Add(Me.lblBox18)
        Me.GroupBox1.Controls.Add(Me.lblDay11)
        Me.GroupBox1.Controls.Add(Me.lblSori11)
        Me.GroupBox1.Controls.Add(Me.lblUrkei11)
        Me.GroupBox1.Controls.Add(Me.lblKosu11)
        Me.GroupBox1.Controls.Add(Me.lblKyaku11)
        Me.GroupBox1.Controls.Add(Me.lblBox11)
        Me.GroupBox1.Controls.Add(Me.lblDay4)
        Me.GroupBox1.Controls.Add(Me.lblSori4)
        Me.GroupBox1.Controls.Add(Me.lblUrkei4)
        Me.GroupBox1.Controls.Add(Me.lblKosu4)
        Me.GroupBox1.Controls.Add(Me.lblKyaku4)
        Me.GroupBox1.Controls.Add(Me.lblBox4)
        Me.GroupBox1.Controls.Add(Me.lblYoubi3)
        Me.GroupBox1.Controls.Add(Me.Label114)
        Me.GroupBox1.Controls.Add(Me.Label115)
        Me.GroupBox1.Controls.Add(Me.Label116)
        Me.GroupBox1.Controls.Add(Me.Label117)
        Me.GroupBox1.Controls.Add(Me.Label118)
        Me.GroupBox1.Controls.Add(Me.lblDay31)
        Me.GroupBox1.Controls.Add(Me.lblSori31)
        Me.GroupBox1.Controls.Add(Me.lblUrkei31)
        Me.GroupBox1.Controls.Add(Me.lblKosu31)
        Me.GroupBox1.Controls.Add(Me.lblKyaku31)
        Me.GroupBox1.Controls.Add(Me.lblBox31)
        Me.GroupBox1.Controls.Add(Me.lblDay24)
        Me.GroupBox1.Controls.Add(Me.lblSori24)
        Me.GroupBox1.Controls.Add(Me.lblUrkei24)
        Me.GroupBox1.Controls.Add(Me.lblKosu24)
        Me.GroupBox1.Controls.Add(Me.lblKyaku24)
        Me.GroupBox1.Controls.Add(Me.lblBox24)
        Me.GroupBox1.Controls.Add(Me.lblDay17)
        Me.GroupBox1.Controls.Add(Me.lblSori17)
        Me.GroupBox1.Controls.Add(Me.lblUrkei17)
        Me.GroupBox1.Controls.Add(Me.lblKyaku17)
        Me.GroupBox1.Controls.Add(Me.lblBox17)
        Me.GroupBox1.Controls.Add(Me.lblDay10)
        Me.GroupBox1.Controls.Add(Me.lblSori10)
        Me.GroupBox1.Controls.Add(Me.lblUrkei10)
        Me.GroupBox1.Controls.Add(Me.lblKyaku10)
        Me.GroupBox1.Controls.Add(Me.lblBox10)
        Me.GroupBox1.Controls.Add(Me.lblDay3)
        Me.GroupBox1.Controls.Add(Me.lblSori3)
        Me.GroupBox1.Controls.Add(Me.lblUrkei3)
        Me.GroupBox1.Controls.Add(Me.lblKosu3)
        Me.GroupBox1.Controls.Add(Me.lblKyaku3)
        Me.GroupBox1.Controls.Add(Me.lblBox3)
        Me.GroupBox1.Controls.Add(Me.lblYoubi2)
        Me.GroupBox1.Controls.Add(Me.lblDay37)
        Me.GroupBox1.Controls.Add(Me.lblSori37)
        Me.GroupBox1.Controls.Add(Me.lblUrkei37)
        Me.GroupBox1.Controls.Add(Me.lblKosu37)
        Me.GroupBox1.Controls.Add(Me.lblKyaku37)
        Me.GroupBox1.Controls.Add(Me.lblBox37)
        Me.GroupBox1.Controls.Add(Me.lblDay30)
        Me.GroupBox1.Controls.Add(Me.lblSori30)
        Me.GroupBox1.Controls.Add(Me.lblUrkei30)
        Me.GroupBox1.Controls.Add(Me.lblKosu30)
        Me.GroupBox1.Controls.Add(Me.lblKyaku30)
        Me.GroupBox1.Controls.Add(Me.lblBox30)
        Me.GroupBox1.Controls.Add(Me.lblDay23)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
