'フォーム処理（カレンダータイプ）
Imports MT2181.ModMT2181_Const
Imports MT2181.ModMT2181_Main

Partial Public Class FrmMT2181_カレンダー
    ''' <summary>
    ''' Fills a calendar-style screen with daily and monthly figures for customers, item counts,
    ''' sales and gross profit, and runs its function keys. When the form is first shown it sets up
    ''' the header and the function-key panel, builds the label arrays, and then writes texts from
    ''' udtDay_Data and udtMonth_Data, which must already hold data at that point. F1 to F12 key
    ''' presses go through CntFP, which raises cntFkey_Down back to this form. F1 closes the form,
    ''' while F5, F6 and F7 are passed on to whoever listens to Frmプリント範囲_Out.
    ''' </summary>
    Friend WithEvents lblMKosu11 As System.Windows.Forms.Label
    Friend WithEvents lblMKosu12 As System.Windows.Forms.Label
    Friend WithEvents lblMKosu5 As System.Windows.Forms.Label
    Friend WithEvents lblMKosu6 As System.Windows.Forms.Label
    Friend WithEvents lblMKosu7 As System.Windows.Forms.Label
    Friend WithEvents lblMKosu8 As System.Windows.Forms.Label
    Friend WithEvents lblMKosu1 As System.Windows.Forms.Label
    Friend WithEvents lblMKosu2 As System.Windows.Forms.Label
    Friend WithEvents lblMKosu3 As System.Windows.Forms.Label
    Friend WithEvents lblMKosu4 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblTenki1 As System.Windows.Forms.Label
    Friend WithEvents lblTenki17 As System.Windows.Forms.Label
    Friend WithEvents lblTenki16 As System.Windows.Forms.Label
    Friend WithEvents lblTenki15 As System.Windows.Forms.Label
    Friend WithEvents lblTenki14 As System.Windows.Forms.Label
    Friend WithEvents lblTenki13 As System.Windows.Forms.Label
    Friend WithEvents lblTenki12 As System.Windows.Forms.Label
    Friend WithEvents lblTenki11 As System.Windows.Forms.Label
    Friend WithEvents lblTenki10 As System.Windows.Forms.Label
    Friend WithEvents lblTenki9 As System.Windows.Forms.Label
    Friend WithEvents lblTenki8 As System.Windows.Forms.Label
    Friend WithEvents lblTenki7 As System.Windows.Forms.Label
    Friend WithEvents lblTenki6 As System.Windows.Forms.Label
    Friend WithEvents lblTenki5 As System.Windows.Forms.Label
    Friend WithEvents lblTenki4 As System.Windows.Forms.Label
    Friend WithEvents lblTenki3 As System.Windows.Forms.Label
    Friend WithEvents lblTenki2 As System.Windows.Forms.Label
    Friend WithEvents lblTenki36 As System.Windows.Forms.Label
    Friend WithEvents lblTenki35 As System.Windows.Forms.Label
    Friend WithEvents lblTenki34 As System.Windows.Forms.Label
    Friend WithEvents lblTenki33 As System.Windows.Forms.Label
    Friend WithEvents lblTenki32 As System.Windows.Forms.Label
    Friend WithEvents lblTenki31 As System.Windows.Forms.Label
    Friend WithEvents lblTenki30 As System.Windows.Forms.Label
    Friend WithEvents lblTenki29 As System.Windows.Forms.Label
    Friend WithEvents lblTenki28 As System.Windows.Forms.Label
    Friend WithEvents lblTenki27 As System.Windows.Forms.Label
    Friend WithEvents lblTenki26 As System.Windows.Forms.Label
    Friend WithEvents lblTenki25 As System.Windows.Forms.Label
    Friend WithEvents lblTenki24 As System.Windows.Forms.Label
    Friend WithEvents lblTenki23 As System.Windows.Forms.Label
    Friend WithEvents lblTenki22 As System.Windows.Forms.Label
    Friend WithEvents lblTenki21 As System.Windows.Forms.Label
    Friend WithEvents lblTenki20 As System.Windows.Forms.Label
    Friend WithEvents lblTenki19 As System.Windows.Forms.Label
    Friend WithEvents lblTenki18 As System.Windows.Forms.Label
    Friend WithEvents lblTenki37 As System.Windows.Forms.Label

#Region "変数定義"
    ''' <summary>
    ''' Carries the function-key constant (C_F印刷, C_F即印刷 or C_FＰＤＦ) to the subscriber, which does
    ''' the display, immediate print or PDF output; this form does no output itself.
    ''' </summary>
    Public Event Frmプリント範囲_Out As Frmプリント範囲_OutEventHandler
#End Region

#Region "フォームイベント"
    ''' <summary>
    ''' Empty handler, so nothing extra happens when the form closes.
    ''' </summary>
    Private Sub FrmMT2181_カレンダー_FormClosed(ByVal sender As Object, _
                                 ByVal e As System.Windows.Forms.FormClosedEventArgs) _
                                 Handles Me.FormClosed

    End Sub

    Private Sub FrmMT2181_カレンダー_Shown(ByVal sender As Object, ByVal e As System.EventArgs) _
                                        Handles Me.Shown
        ' *****************************************************
        ' ヘッダー／ファンクションキー表示
        ' *****************************************************
        CntHP.mcntHP_Init()             'ヘッダー初期化
        ' Both panels are initialised before any of their names, flags or colours are set, and
        ' each is drawn only after it has been set up.
        CntFP.mcntFP_Init()             'ファンクション初期化
        'ヘッダー部設定
        CntHP.mcntHP_NAME(0) = gstrTitleName
        CntHP.mcntHP_Disp()
        'ファンクション部設定
        'ファンクションキー名称・色設定

        CntFP.mcntFPintF_FUNC(0) = True
        ' For each enabled key, the flag, key label, button caption and colours are stored at the
        ' index given by that key's constant, so C_F終了 is the slot shown as F1.
        CntFP.mcntFPintF_FUNC(C_F終了) = True
        CntFP.mcntFPstrL_NAME(C_F終了) = "F1"
        CntFP.mcntFPstrB_NAME(C_F終了) = "戻る"
        CntFP.mcntFPcolBColor(C_F終了) = Color.LightCoral
        CntFP.mcntFPcolFColor(C_F終了) = Color.Black

        CntFP.mcntFPintF_FUNC(C_F印刷) = True
        CntFP.mcntFPstrL_NAME(C_F印刷) = "F5"
        CntFP.mcntFPstrB_NAME(C_F印刷) = "表示"
        CntFP.mcntFPcolBColor(C_F印刷) = gcolB表示
        CntFP.mcntFPcolFColor(C_F印刷) = gcolF表示

        CntFP.mcntFPintF_FUNC(C_F即印刷) = True
        CntFP.mcntFPstrL_NAME(C_F即印刷) = "F6"
        CntFP.mcntFPstrB_NAME(C_F即印刷) = "即印字"
        CntFP.mcntFPcolBColor(C_F即印刷) = gcolB即印字
        CntFP.mcntFPcolFColor(C_F即印刷) = gcolF即印字

        CntFP.mcntFPintF_FUNC(C_FＰＤＦ) = True
        CntFP.mcntFPstrL_NAME(C_FＰＤＦ) = "F7"
        CntFP.mcntFPstrB_NAME(C_FＰＤＦ) = "ＰＤＦ"
        CntFP.mcntFPcolBColor(C_FＰＤＦ) = gcolBＰＤＦ
        CntFP.mcntFPcolFColor(C_FＰＤＦ) = gcolFＰＤＦ

        ' Copies enable flags 1 to 24 into Fkey before the panel is drawn; slot 0 is set above but
        ' not copied.
        For i As Integer = 1 To 24
            Fkey(i) = CntFP.mcntFPintF_FUNC(i)
        Next
        CntFP.cntsubFP_Disp(1)
        ' *****************************************************
        '画面表示処理
        ' *****************************************************
        Call sub曜日配列設定()
        ' The label-array setup calls must run before the fill calls below, because the fills
        ' reach labels by array position (lblKyaku(i), lblMKosu(i) and so on).
        Call sub日付配列設定()
        Call subＢＯＸ配列設定()
        Call sub客数配列設定()
        Call sub個数配列設定()
        Call sub売上配列設定()
        Call sub粗利配列設定()
        Call sub天候配列設定()
        Call sub月間売上配列設定()
        Call sub曜日の設定()
        Call sub日付の設定()
        Call sub処理開始()
        ' Runs last, after every label text has been written.
        Call subZero_Minus_処理()

    End Sub

    ''' <summary>
    ''' Keys.F1 to Keys.F12 are consecutive codes 112 to 123, so subtracting 111 gives key numbers 1
    ''' to 12. CntFP checks whether that key is enabled before raising cntFkey_Down.
    ''' </summary>
    Private Sub FrmMT2181_カレンダー_KeyDown(ByVal sender As Object, _
                                                ByVal e As System.Windows.Forms.KeyEventArgs) _
                                                Handles Me.KeyDown
        ' ファンクションキー処理
        If e.KeyCode >= System.Windows.Forms.Keys.F1 And e.KeyCode <= System.Windows.Forms.Keys.F12 Then
            ' ファンクション利用可の場合のみ処理を行う
            ' 利用可能なファンクションかを判定し、後続処理へ
            CntFP.cntFkey_Down_Chk(CInt(e.KeyCode) - 111)
        End If
    End Sub
#End Region

#Region "ファンクションキーイベント"
    ''' <summary>
    ''' Only the four enabled keys are handled; any other key number that reaches here is ignored.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        Select Case e
            Case C_F終了 'F1
                Me.Close()

            Case C_F即印刷 'F6
                RaiseEvent Frmプリント範囲_Out(C_F即印刷)

            Case C_F印刷 'F5
                RaiseEvent Frmプリント範囲_Out(C_F印刷)

            Case C_FＰＤＦ 'F7
                RaiseEvent Frmプリント範囲_Out(C_FＰＤＦ)


        End Select
    End Sub
#End Region

#Region "処理開始"
    ''' <summary>
    ''' Cnt counts days from 1 while i walks the calendar cells from mint開始場所 to mint終了場所, so cell i
    ''' shows day Cnt; for example, start 3 and end 32 put days 1 to 30 in cells 3 to 32.
    ''' udtDay_Data slots 32 and 33 hold the month total and the prior-year same month.
    ''' </summary>
    Private Sub sub処理開始()
        Dim i As Integer
        Dim Cnt As Integer

        Cnt = 0


        '客数、個数、売上、粗利の日別データ表示
        For i = mint開始場所 To mint終了場所
            Cnt += 1

            ' The format adds group separators and shows 0 for zero, so 1234567 becomes
            ' "1,234,567".
            lblKyaku(i).Text = Format(udtDay_Data(Cnt).intKyaku, "##,###,###,##0")
            lblKosu(i).Text = Format(udtDay_Data(Cnt).intKosu, "##,###,###,##0")
            lblURKEI(i).Text = Format(udtDay_Data(Cnt).lngUrkei, "##,###,###,##0")
            lblSori(i).Text = Format(udtDay_Data(Cnt).intSori, "##,###,###,##0")

        Next

        '選択一ｹ月の合計
        lblKyaku_M.Text = Format(udtDay_Data(32).intKyaku, "##,###,###,##0")
        lblKosu_M.Text = Format(udtDay_Data(32).intKosu, "##,###,###,##0")
        lblUrkei_M.Text = Format(udtDay_Data(32).lngUrkei, "##,###,###,##0")
        lblSori_M.Text = Format(udtDay_Data(32).intSori, "##,###,###,##0")

        '前年同月比
        lblKyaku_MZ.Text = Format(udtDay_Data(33).intKyaku, "##,###,###,##0")
        lblKosu_MZ.Text = Format(udtDay_Data(33).intKosu, "##,###,###,##0")
        lblUrkei_MZ.Text = Format(udtDay_Data(33).lngUrkei, "##,###,###,##0")
        lblSori_MZ.Text = Format(udtDay_Data(33).intSori, "##,###,###,##0")

        '月間の合計（個数、売上）
        lblMYyyyMm(1).Text = txt年月From.Text
        ' Row 1 of the monthly list is the selected month. It takes its label from txt年月From and
        ' reuses the totals in udtDay_Data(32), while rows 2 to 12 take udtMonth_Data(1) to (11).
        lblMKosu(1).Text = Format(udtDay_Data(32).intKosu, "###,###,##0")
        lblMUrkei(1).Text = Format(udtDay_Data(32).lngUrkei, "##,###,###,##0")

        Cnt = 0

        For i = 2 To 12

            Cnt += 1
            ' intYyyymm is formatted with a literal slash, so 202403 shows as "2024/03".
            lblMYyyyMm(i).Text = Format(udtMonth_Data(Cnt).intYyyymm, "0000/00")
            lblMKosu(i).Text = Format(udtMonth_Data(Cnt).intKosu, "###,###,##0")
            lblMUrkei(i).Text = Format(udtMonth_Data(Cnt).lngUrkei, "##,###,###,##0")

        Next

        '日平均表示(客数、個数、売上、粗利)
        '平均客数
        With mobj4OUT5IN
            ' Each daily average divides a month total by mintS_E_DateSa, runs the result through
            ' sub4Out5In with mintInType 1 and mintInKETA 0, and shows mdecOutData. Decimal
            ' division throws when mintS_E_DateSa is 0. For example, a customer total of 31,000
            ' over 31 days gives 1000 before sub4Out5In.
            .mintInType = 1
            .mintInKETA = 0
            ' The total is read back from the label text, which CDec parses with its group
            ' separators, so the monthly labels above must be filled first.
            .mdecInData = CDec(lblKyaku_M.Text) / mintS_E_DateSa
            .sub4Out5In()
            lblKyaku_H.Text = Format(.mdecOutData, "###,###,##0")

            '平均個数
            .mdecInData = CDec(lblKosu_M.Text) / mintS_E_DateSa
            .sub4Out5In()
            lblKosu_H.Text = Format(.mdecOutData, "###,###,##0")

            '平均売上
            .mdecInData = CDec(lblUrkei_M.Text) / mintS_E_DateSa
            .sub4Out5In()
            lblUrkei_H.Text = Format(.mdecOutData, "###,###,##0")

            '平均粗利
            .mdecInData = CDec(lblSori_M.Text) / mintS_E_DateSa
            .sub4Out5In()
            lblSori_H.Text = Format(.mdecOutData, "###,###,##0")
        End With

    End Sub
#End Region

#Region "Labelの配置初期化"
    Private Sub sub曜日の設定()
        Dim Cnt As Integer
        Dim KaisiYoubi As Integer

        ' Day-of-week columns start at gintIni週開始曜日 and wrap from 7 back to 1; for example, a
        ' start of 3 gives 3, 4, 5, 6, 7, 1, 2 for columns 1 to 7.
        KaisiYoubi = gintIni週開始曜日

        For Cnt = 1 To 7
            Call sub曜日設定_Sub(Cnt, KaisiYoubi)
            KaisiYoubi += 1
            If KaisiYoubi > 7 Then
                KaisiYoubi = 1
            End If

        Next

    End Sub

#End Region

End Class
