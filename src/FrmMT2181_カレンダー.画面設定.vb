' Lays out a one-period sales calendar on a form: a grid of day cells held in parallel label
' arrays at indexes 1 to 37, plus twelve monthly summary rows at indexes 1 to 12. The array setup
' subs must run first, because every other method reaches the designer labels only through those
' arrays. sub曜日設定_Sub fills the seven column headers and stores each column's weekday number in
' its Tag. sub日付の設定 reads the period, resets every cell to a "0" placeholder, places the first
' date under the header whose Tag matches its weekday, and hides cells still holding "0". Once
' figures are in the labels, subZero_Minus_処理 recolours them against the _H and _MZ reference
' labels; it only ever sets gray or red, so it relies on the black reset done in sub日付の設定.
Partial Public Class FrmMT2181_カレンダー
    Public Structure Ddata
        Dim intKyaku As Integer
        Dim intKosu As Integer
        Dim lngUrkei As Long
        Dim intSori As Integer
    End Structure

    Public Structure Mdata
        Dim intYyyymm As Integer
        Dim intKosu As Integer
        Dim lngUrkei As Long
    End Structure

    Public Delegate Sub Frmプリント範囲_OutEventHandler(ByVal e As Integer)

    '曜日の設定_Sub
    Private Sub sub曜日設定_Sub(ByVal intPos As Integer, ByVal intYoubi As Integer)
        ' Sets header column intPos for weekday intYoubi, where 1 is Sunday and 7 is Saturday, the
        ' same numbering Weekday(..., FirstDayOfWeek.Sunday) returns in sub日付の設定. Values outside 1
        ' to 7 leave the header in the default colours with its text and Tag unchanged.
        Dim ii As Integer
        Dim wk As Integer

        ' These are the default header colours. Sunday and Saturday replace the back colour below,
        ' and only those two also tint their day cells.
        lblYoubi(intPos).ForeColor = Color.White
        lblYoubi(intPos).BackColor = Color.DimGray

        Select Case intYoubi
            Case 1
                lblYoubi(intPos).Text = "  日 Sun"
                lblYoubi(intPos).BackColor = Color.Red
                ' The Tag holds the weekday number that sub日付の設定 matches against the period's
                ' first date to find its starting column, so every header needs a Tag before that
                ' sub runs.
                lblYoubi(intPos).Tag = 1
                For ii = 1 To 6
                    ' The cells are numbered row by row, seven per row, so stepping by 7 walks
                    ' down one column. For intPos 1 the cells are 1, 8, 15, 22, 29 and 36.
                    wk = ((ii - 1) * 7) + intPos
                    ' Only cells 1 to 36 are tinted, which keeps the index inside the 37-cell
                    ' arrays. For intPos 7 the sixth step gives 42, and that cell is skipped.
                    If wk < 37 Then
                        lblDay(wk).ForeColor = Color.Red
                        lblBox(wk).BackColor = Color.BlanchedAlmond
                        lblDay(wk).BackColor = Color.BlanchedAlmond
                        lblKyaku(wk).BackColor = Color.BlanchedAlmond
                        lblKosu(wk).BackColor = Color.BlanchedAlmond
                        lblURKEI(wk).BackColor = Color.BlanchedAlmond
                        lblSori(wk).BackColor = Color.BlanchedAlmond
                        lblTenki(wk).BackColor = Color.BlanchedAlmond
                    End If
                Next

            Case 2
                lblYoubi(intPos).Text = "  月 Mon"
                lblYoubi(intPos).Tag = 2
            Case 3
                lblYoubi(intPos).Text = "  火 Tue"
                lblYoubi(intPos).Tag = 3
            Case 4
                lblYoubi(intPos).Text = "  水 Wed"
                lblYoubi(intPos).Tag = 4
            Case 5
                lblYoubi(intPos).Text = "  木 Thu"
                lblYoubi(intPos).Tag = 5
            Case 6
                lblYoubi(intPos).Text = "  金 Fri"
                lblYoubi(intPos).Tag = 6
            Case 7
                lblYoubi(intPos).Text = "  土 Sat"
                lblYoubi(intPos).BackColor = Color.DodgerBlue
                lblYoubi(intPos).Tag = 7
                ' This is the same column walk as the Sunday case, using blue tones. For intPos 7
                ' it tints cells 7, 14, 21, 28 and 35.
                For ii = 1 To 6
                    wk = ((ii - 1) * 7) + intPos
                    If wk < 37 Then
                        lblDay(wk).ForeColor = Color.DodgerBlue
                        lblBox(wk).BackColor = Color.LightBlue
                        lblDay(wk).BackColor = Color.LightBlue
                        lblKyaku(wk).BackColor = Color.LightBlue
                        lblKosu(wk).BackColor = Color.LightBlue
                        lblURKEI(wk).BackColor = Color.LightBlue
                        lblSori(wk).BackColor = Color.LightBlue
                        lblTenki(wk).BackColor = Color.LightBlue
                    End If
                Next
        End Select

    End Sub

    '日付の設定_Sub
    Private Sub sub日付の設定()
        ' Rebuilds the day grid for the period in txt年月From. It sets mdtmS_Date, mdtmE_Date,
        ' mintS_E_DateSa, mint開始場所 and mint終了場所, and clears all figures and colours so new values
        ' can be written into the cells.
        Dim w_date As Date
        Dim i As Integer
        Dim iCount As Integer
        Dim iYoubi As Integer
        '期間From,To
        Dim intStart年月度 As Integer
        ' Removing the slash turns the entered year-month text into an integer, e.g. "2024/05"
        ' becomes 202405. Text that is not numeric after removal makes CInt throw.
        intStart年月度 = CInt(Replace(txt年月From.Text, "/", "", 1))
        '年月範囲を取得
        With mobj共通日付
            .mint期首 = Me.mint期首
            .mint締日 = Me.mint締日

            ' Start and end get the same value, so the calendar covers one period. Fnc年月範囲取得 uses
            ' the 期首 and 締日 copied above to turn that period into a start day and an end day.
            .mintStart年月度 = intStart年月度
            .mintEnd年月度 = intStart年月度

            .Fnc年月範囲取得()

            ' The range object returns days as 8-digit integers. The mask "0000/00/00" inserts
            ' slashes so CDate can parse them, e.g. 20240521 becomes "2024/05/21".
            mdtmS_Date = CDate(Format(.mintStart月日付, "0000/00/00"))
            ' The end date stops the fill loop below. With the start date it also gives the
            ' inclusive day count: an end 29 days after the start gives 29 + 1 = 30.
            mdtmE_Date = CDate(Format(.mintEnd月日付, "0000/00/00"))

            '開始からの年月日数計算
            mintS_E_DateSa = mdtmE_Date.Subtract(mdtmS_Date).Days + 1

            lbl年月From.Text = Format(.mintStart月日付, "0000/00/00")
            lbl年月To.Text = Format(.mintEnd月日付, "0000/00/00")

        End With
        'LblBoxのクリア
        For i = 1 To 37
            ' The text "0" marks a cell that gets no date. Real days are 1 or more, so the last
            ' loop can hide exactly the cells this fill does not reach.
            lblDay(i).Text = "0"
            lblKyaku(i).Text = "0"
            lblKosu(i).Text = "0"
            lblURKEI(i).Text = "0"
            lblSori(i).Text = "0"
            lblTenki(i).Text = ""
            '文字色を戻す
            lblKyaku(i).ForeColor = Color.Black
            lblKosu(i).ForeColor = Color.Black
            lblURKEI(i).ForeColor = Color.Black
            lblSori(i).ForeColor = Color.Black
            lblTenki(i).ForeColor = Color.DarkOrange
            'Visible
            lblDay(i).Visible = True
            lblKyaku(i).Visible = True
            lblKosu(i).Visible = True
            lblURKEI(i).Visible = True
            lblSori(i).Visible = True
            lblTenki(i).Visible = True
            lblBox(i).Visible = True
        Next

        '月間売上欄のクリア
        For i = 1 To 12
            ' Monthly rows go back to an empty month with zero figures. All twelve are cleared
            ' whatever period is shown.
            lblMYyyyMm(i).Text = ""
            lblMKosu(i).Text = "0"
            lblMUrkei(i).Text = "0"
        Next

        '文字色を戻す
        lblKyaku_H.ForeColor = Color.Black
        ' subZero_Minus_処理 only turns these labels red, never back. Resetting them here keeps an
        ' old highlight from showing on the new period.
        lblKosu_H.ForeColor = Color.Black
        lblUrkei_H.ForeColor = Color.Black
        lblSori_H.ForeColor = Color.Black

        lblKyaku_M.ForeColor = Color.Black
        lblKosu_M.ForeColor = Color.Black
        lblUrkei_M.ForeColor = Color.Black
        lblSori_M.ForeColor = Color.Black

        lblKyaku_MZ.ForeColor = Color.Black
        lblKosu_MZ.ForeColor = Color.Black
        lblUrkei_MZ.ForeColor = Color.Black
        lblSori_MZ.ForeColor = Color.Black

        '開始月初の曜日番号
        iYoubi = Weekday(mdtmS_Date, FirstDayOfWeek.Sunday)
        '開始月初の箱番号
        For i = 1 To 7
            ' This finds the header whose stored weekday equals the first date's weekday. If no
            ' Tag matches, mint開始場所 keeps its earlier value.
            If CInt(lblYoubi(i).Tag) = iYoubi Then
                mint開始場所 = i
                Exit For
            End If
        Next

        '開始年月日から終了月日まで
        iCount = -1
        ' Cells from the start column onward get consecutive dates. Example: a period that starts
        ' on a Wednesday, with headers from Sunday, fills from cell 4. Thirty-seven cells cover a
        ' 31-day period starting in column 7 (7 + 31 − 1 = 37). Longer periods are cut off at cell
        ' 37.
        For i = mint開始場所 To 37
            iCount = iCount + 1
            ' iCount starts at -1 and is increased before use, so the first filled cell gets
            ' offset 0, the start date itself.
            w_date = mdtmS_Date.AddDays(iCount)
            If w_date > mdtmE_Date Then
                Exit For
            End If
            ' The "#0" format shows the day of the month without a leading zero.
            lblDay(i).Text = Format(w_date.Day, "#0")
            '**********************************************
            '単一店舗なら、天候名称の取得
            If CInt(txt店舗From.Text) = CInt(txt店舗To.Text) Then
                ' Weather text is looked up only when one store is selected, and it is cut to its
                ' first four characters to fit the cell. Both store boxes must hold numeric text,
                ' or CInt throws.
                lblTenki(i).Text = Mid(Fnc天気名称の取得(w_date), 1, 4)
            End If
            '**********************************************

            mint終了場所 = i
        Next

        For i = 1 To 37
            ' Any cell still at "0" lies before the start column or after the last date. All of
            ' its labels are hidden, so blank cells show no zeros or tint.
            If CInt(lblDay(i).Text) = 0 Then
                lblDay(i).Visible = False
                lblBox(i).Visible = False
                lblKyaku(i).Visible = False
                lblKosu(i).Visible = False
                lblURKEI(i).Visible = False
                lblSori(i).Visible = False
                lblTenki(i).Visible = False
            End If
        Next

    End Sub

    '天気の取得 Fnc天気名称の取得
    Private Function Fnc天気名称の取得(ByVal dtmDate As Date) As String
        ' Puts the company, the From store and the date into the shared gobjEigyo object, then
        ' returns its weather name. The fields are overwritten on every call, once per filled day.
        With gobjEigyo
            .mintKAISYA = gintIni会社
            .mintTENPO = CInt(txt店舗From.Text)
            ' The date is passed as an 8-digit integer, e.g. 20240521.
            .mintYMD = CInt(Format(dtmDate, "yyyyMMdd"))

            Return .Fnc日付から天気名称を取得()
        End With
    End Function

    Private Sub subZero_Minus_処理()
        Dim i As Integer
        ' Colours each filled day's four figures. A zero turns gray; a value below the matching _H
        ' label turns red; anything else keeps the black set by sub日付の设定. Every label read must
        ' hold numeric text, or CInt throws.
        For i = 1 To 37
            If CInt(lblDay(i).Text) <> 0 Then
                If CInt(lblKyaku(i).Text) = 0 Then
                    lblKyaku(i).ForeColor = Color.Gray
                Else
                    ' Red is used only when the reference value is strictly greater, so a value
                    ' equal to lblKyaku_H stays black.
                    If CInt(lblKyaku_H.Text) > CInt(lblKyaku(i).Text) Then lblKyaku(i).ForeColor = Color.Red
                End If

                If CInt(lblKosu(i).Text) = 0 Then
                    lblKosu(i).ForeColor = Color.Gray
                Else
                    If CInt(lblKosu_H.Text) > CInt(lblKosu(i).Text) Then lblKosu(i).ForeColor = Color.Red
                End If

                If CInt(lblURKEI(i).Text) = 0 Then
                    lblURKEI(i).ForeColor = Color.Gray
                Else
                    If CInt(lblUrkei_H.Text) > CInt(lblURKEI(i).Text) Then lblURKEI(i).ForeColor = Color.Red
                End If

                If CInt(lblSori(i).Text) = 0 Then
                    lblSori(i).ForeColor = Color.Gray
                Else
                    If CInt(lblSori_H.Text) > CInt(lblSori(i).Text) Then lblSori(i).ForeColor = Color.Red
                End If
            End If
        Next

        '月間売上欄、マイナスは文字色
        If CLng(lblKyaku_M.Text) < CLng(lblKyaku_MZ.Text) Then lblKyaku_M.ForeColor = Color.Red
        ' Each monthly total turns red when it is below its _MZ counterpart. CLng is used here
        ' because these totals may exceed the Integer range.
        If CLng(lblKosu_M.Text) < CLng(lblKosu_MZ.Text) Then lblKosu_M.ForeColor = Color.Red
        If CLng(lblUrkei_M.Text) < CLng(lblUrkei_MZ.Text) Then lblUrkei_M.ForeColor = Color.Red
        If CLng(lblSori_M.Text) < CLng(lblSori_MZ.Text) Then lblSori_M.ForeColor = Color.Red

    End Sub

    '曜日配列設定
    Private Sub sub曜日配列設定()
        ' Binds the seven header labels to indexes 1 to 7. This must run before sub曜日設定_Sub, or
        ' the array elements are Nothing and any access throws.
        lblYoubi(1) = lblYoubi1
        lblYoubi(2) = lblYoubi2
        lblYoubi(3) = lblYoubi3
        lblYoubi(4) = lblYoubi4
        lblYoubi(5) = lblYoubi5
        lblYoubi(6) = lblYoubi6
        lblYoubi(7) = lblYoubi7
    End Sub

    '日付配列設定
    Private Sub sub日付配列設定()
        ' Binds the 37 day-number labels to indexes 1 to 37. The cell index used throughout this
        ' class selects the same cell in every parallel array.
        lblDay(1) = lblDay1
        lblDay(2) = lblDay2
        lblDay(3) = lblDay3
        lblDay(4) = lblDay4
        lblDay(5) = lblDay5
        lblDay(6) = lblDay6
        lblDay(7) = lblDay7
        lblDay(8) = lblDay8
        lblDay(9) = lblDay9
        lblDay(10) = lblDay10
        lblDay(11) = lblDay11
        lblDay(12) = lblDay12
        lblDay(13) = lblDay13
        lblDay(14) = lblDay14
        lblDay(15) = lblDay15
        lblDay(16) = lblDay16
        lblDay(17) = lblDay17
        lblDay(18) = lblDay18
        lblDay(19) = lblDay19
        lblDay(20) = lblDay20
        lblDay(21) = lblDay21
        lblDay(22) = lblDay22
        lblDay(23) = lblDay23
        lblDay(24) = lblDay24
        lblDay(25) = lblDay25
        lblDay(26) = lblDay26
        lblDay(27) = lblDay27
        lblDay(28) = lblDay28
        lblDay(29) = lblDay29
        lblDay(30) = lblDay30
        lblDay(31) = lblDay31
        lblDay(32) = lblDay32
        lblDay(33) = lblDay33
        lblDay(34) = lblDay34
        lblDay(35) = lblDay35
        lblDay(36) = lblDay36
        lblDay(37) = lblDay37

    End Sub

    'BOX配列設定
    Private Sub subＢＯＸ配列設定()
        ' Binds the cell background labels. sub日付の设定 hides them for cells with no date, and the
        ' weekend column tint recolours them.
        lblBox(1) = lblBox1
        lblBox(2) = lblBox2
        lblBox(3) = lblBox3
        lblBox(4) = lblBox4
        lblBox(5) = lblBox5
        lblBox(6) = lblBox6
        lblBox(7) = lblBox7
        lblBox(8) = lblBox8
        lblBox(9) = lblBox9
        lblBox(10) = lblBox10
        lblBox(11) = lblBox11
        lblBox(12) = lblBox12
        lblBox(13) = lblBox13
        lblBox(14) = lblBox14
        lblBox(15) = lblBox15
        lblBox(16) = lblBox16
        lblBox(17) = lblBox17
        lblBox(18) = lblBox18
        lblBox(19) = lblBox19
        lblBox(20) = lblBox20
        lblBox(21) = lblBox21
        lblBox(22) = lblBox22
        lblBox(23) = lblBox23
        lblBox(24) = lblBox24
        lblBox(25) = lblBox25
        lblBox(26) = lblBox26
        lblBox(27) = lblBox27
        lblBox(28) = lblBox28
        lblBox(29) = lblBox29
        lblBox(30) = lblBox30
        lblBox(31) = lblBox31
        lblBox(32) = lblBox32
        lblBox(33) = lblBox33
        lblBox(34) = lblBox34
        lblBox(35) = lblBox35
        lblBox(36) = lblBox36
        lblBox(37) = lblBox37

    End Sub

    '客数配列設定()
    Private Sub sub客数配列設定()
        '客数
        lblKyaku(1) = lblKyaku1
        ' Binds the per-day labels that subZero_Minus_処理 compares with lblKyaku_H.
        lblKyaku(2) = lblKyaku2
        lblKyaku(3) = lblKyaku3
        lblKyaku(4) = lblKyaku4
        lblKyaku(5) = lblKyaku5
        lblKyaku(6) = lblKyaku6
        lblKyaku(7) = lblKyaku7
        lblKyaku(8) = lblKyaku8
        lblKyaku(9) = lblKyaku9
        lblKyaku(10) = lblKyaku10
        lblKyaku(11) = lblKyaku11
        lblKyaku(12) = lblKyaku12
        lblKyaku(13) = lblKyaku13
        lblKyaku(14) = lblKyaku14
        lblKyaku(15) = lblKyaku15
        lblKyaku(16) = lblKyaku16
        lblKyaku(17) = lblKyaku17
        lblKyaku(18) = lblKyaku18
        lblKyaku(19) = lblKyaku19
        lblKyaku(20) = lblKyaku20
        lblKyaku(21) = lblKyaku21
        lblKyaku(22) = lblKyaku22
        lblKyaku(23) = lblKyaku23
        lblKyaku(24) = lblKyaku24
        lblKyaku(25) = lblKyaku25
        lblKyaku(26) = lblKyaku26
        lblKyaku(27) = lblKyaku27
        lblKyaku(28) = lblKyaku28
        lblKyaku(29) = lblKyaku29
        lblKyaku(30) = lblKyaku30
        lblKyaku(31) = lblKyaku31
        lblKyaku(32) = lblKyaku32
        lblKyaku(33) = lblKyaku33
        lblKyaku(34) = lblKyaku34
        lblKyaku(35) = lblKyaku35
        lblKyaku(36) = lblKyaku36
        lblKyaku(37) = lblKyaku37

    End Sub

    '個数配列設定
    Private Sub sub個数配列設定()
        '個数
        lblKosu(1) = lblKosu1
        ' Binds the per-day labels compared with lblKosu_H.
        lblKosu(2) = lblKosu2
        lblKosu(3) = lblKosu3
        lblKosu(4) = lblKosu4
        lblKosu(5) = lblKosu5
        lblKosu(6) = lblKosu6
        lblKosu(7) = lblKosu7
        lblKosu(8) = lblKosu8
        lblKosu(9) = lblKosu9
        lblKosu(10) = lblKosu10
        lblKosu(11) = lblKosu11
        lblKosu(12) = lblKosu12
        lblKosu(13) = lblKosu13
        lblKosu(14) = lblKosu14
        lblKosu(15) = lblKosu15
        lblKosu(16) = lblKosu16
        lblKosu(17) = lblKosu17
        lblKosu(18) = lblKosu18
        lblKosu(19) = lblKosu19
        lblKosu(20) = lblKosu20
        lblKosu(21) = lblKosu21
        lblKosu(22) = lblKosu22
        lblKosu(23) = lblKosu23
        lblKosu(24) = lblKosu24
        lblKosu(25) = lblKosu25
        lblKosu(26) = lblKosu26
        lblKosu(27) = lblKosu27
        lblKosu(28) = lblKosu28
        lblKosu(29) = lblKosu29
        lblKosu(30) = lblKosu30
        lblKosu(31) = lblKosu31
        lblKosu(32) = lblKosu32
        lblKosu(33) = lblKosu33
        lblKosu(34) = lblKosu34
        lblKosu(35) = lblKosu35
        lblKosu(36) = lblKosu36
        lblKosu(37) = lblKosu37

    End Sub

    '売上配列設定
    Private Sub sub売上配列設定()
        '売　上
        lblURKEI(1) = lblUrkei1
        ' Binds the per-day labels compared with lblUrkei_H. The array name differs in case from
        ' the designer names, which Visual Basic treats as the same spelling.
        lblURKEI(2) = lblUrkei2
        lblURKEI(3) = lblUrkei3
        lblURKEI(4) = lblUrkei4
        lblURKEI(5) = lblUrkei5
        lblURKEI(6) = lblUrkei6
        lblURKEI(7) = lblUrkei7
        lblURKEI(8) = lblUrkei8
        lblURKEI(9) = lblUrkei9
        lblURKEI(10) = lblUrkei10
        lblURKEI(11) = lblUrkei11
        lblURKEI(12) = lblUrkei12
        lblURKEI(13) = lblUrkei13
        lblURKEI(14) = lblUrkei14
        lblURKEI(15) = lblUrkei15
        lblURKEI(16) = lblUrkei16
        lblURKEI(17) = lblUrkei17
        lblURKEI(18) = lblUrkei18
        lblURKEI(19) = lblUrkei19
        lblURKEI(20) = lblUrkei20
        lblURKEI(21) = lblUrkei21
        lblURKEI(22) = lblUrkei22
        lblURKEI(23) = lblUrkei23
        lblURKEI(24) = lblUrkei24
        lblURKEI(25) = lblUrkei25
        lblURKEI(26) = lblUrkei26
        lblURKEI(27) = lblUrkei27
        lblURKEI(28) = lblUrkei28
        lblURKEI(29) = lblUrkei29
        lblURKEI(30) = lblUrkei30
        lblURKEI(31) = lblUrkei31
        lblURKEI(32) = lblUrkei32
        lblURKEI(33) = lblUrkei33
        lblURKEI(34) = lblUrkei34
        lblURKEI(35) = lblUrkei35
        lblURKEI(36) = lblUrkei36
        lblURKEI(37) = lblUrkei37
    End Sub

    '粗利配列設定
    Private Sub sub粗利配列設定()
        '粗利
        lblSori(1) = lblSori1
        ' Binds the per-day labels compared with lblSori_H.
        lblSori(2) = lblSori2
        lblSori(3) = lblSori3
        lblSori(4) = lblSori4
        lblSori(5) = lblSori5
        lblSori(6) = lblSori6
        lblSori(7) = lblSori7
        lblSori(8) = lblSori8
        lblSori(9) = lblSori9
        lblSori(10) = lblSori10
        lblSori(11) = lblSori11
        lblSori(12) = lblSori12
        lblSori(13) = lblSori13
        lblSori(14) = lblSori14
        lblSori(15) = lblSori15
        lblSori(16) = lblSori16
        lblSori(17) = lblSori17
        lblSori(18) = lblSori18
        lblSori(19) = lblSori19
        lblSori(20) = lblSori20
        lblSori(21) = lblSori21
        lblSori(22) = lblSori22
        lblSori(23) = lblSori23
        lblSori(24) = lblSori24
        lblSori(25) = lblSori25
        lblSori(26) = lblSori26
        lblSori(27) = lblSori27
        lblSori(28) = lblSori28
        lblSori(29) = lblSori29
        lblSori(30) = lblSori30
        lblSori(31) = lblSori31
        lblSori(32) = lblSori32
        lblSori(33) = lblSori33
        lblSori(34) = lblSori34
        lblSori(35) = lblSori35
        lblSori(36) = lblSori36
        lblSori(37) = lblSori37

    End Sub

    '天候配列設定
    Private Sub sub天候配列設定()
        '天候
        lblTenki(1) = lblTenki1
        ' Binds the weather labels. They are filled only when a single store is selected.
        lblTenki(2) = lblTenki2
        lblTenki(3) = lblTenki3
        lblTenki(4) = lblTenki4
        lblTenki(5) = lblTenki5
        lblTenki(6) = lblTenki6
        lblTenki(7) = lblTenki7
        lblTenki(8) = lblTenki8
        lblTenki(9) = lblTenki9
        lblTenki(10) = lblTenki10
        lblTenki(11) = lblTenki11
        lblTenki(12) = lblTenki12
        lblTenki(13) = lblTenki13
        lblTenki(14) = lblTenki14
        lblTenki(15) = lblTenki15
        lblTenki(16) = lblTenki16
        lblTenki(17) = lblTenki17
        lblTenki(18) = lblTenki18
        lblTenki(19) = lblTenki19
        lblTenki(20) = lblTenki20
        lblTenki(21) = lblTenki21
        lblTenki(22) = lblTenki22
        lblTenki(23) = lblTenki23
        lblTenki(24) = lblTenki24
        lblTenki(25) = lblTenki25
        lblTenki(26) = lblTenki26
        lblTenki(27) = lblTenki27
        lblTenki(28) = lblTenki28
        lblTenki(29) = lblTenki29
        lblTenki(30) = lblTenki30
        lblTenki(31) = lblTenki31
        lblTenki(32) = lblTenki32
        lblTenki(33) = lblTenki33
        lblTenki(34) = lblTenki34
        lblTenki(35) = lblTenki35
        lblTenki(36) = lblTenki36
        lblTenki(37) = lblTenki37

    End Sub

    '月間売上配列設定
    Private Sub sub月間売上配列設定()
        '月間売上
        lblMYyyyMm(1) = lblMYyyyMm1
        ' Binds the twelve monthly summary rows. The three arrays share an index, so entry n of
        ' each belongs to the same row.
        lblMYyyyMm(2) = lblMYyyyMm2
        lblMYyyyMm(3) = lblMYyyyMm3
        lblMYyyyMm(4) = lblMYyyyMm4
        lblMYyyyMm(5) = lblMYyyyMm5
        lblMYyyyMm(6) = lblMYyyyMm6
        lblMYyyyMm(7) = lblMYyyyMm7
        lblMYyyyMm(8) = lblMYyyyMm8
        lblMYyyyMm(9) = lblMYyyyMm9
        lblMYyyyMm(10) = lblMYyyyMm10
        lblMYyyyMm(11) = lblMYyyyMm11
        lblMYyyyMm(12) = lblMYyyyMm12

        ' Binds the monthly total labels. sub日付の設定 resets them to "0".
        lblMUrkei(1) = lblMUrkei1
        lblMUrkei(2) = lblMUrkei2
        lblMUrkei(3) = lblMUrkei3
        lblMUrkei(4) = lblMUrkei4
        lblMUrkei(5) = lblMUrkei5
        lblMUrkei(6) = lblMUrkei6
        lblMUrkei(7) = lblMUrkei7
        lblMUrkei(8) = lblMUrkei8
        lblMUrkei(9) = lblMUrkei9
        lblMUrkei(10) = lblMUrkei10
        lblMUrkei(11) = lblMUrkei11
        lblMUrkei(12) = lblMUrkei12

        ' Binds the monthly count labels, which are also reset to "0" before each new period.
        lblMKosu(1) = lblMKosu1
        lblMKosu(2) = lblMKosu2
        lblMKosu(3) = lblMKosu3
        lblMKosu(4) = lblMKosu4
        lblMKosu(5) = lblMKosu5
        lblMKosu(6) = lblMKosu6
        lblMKosu(7) = lblMKosu7
        lblMKosu(8) = lblMKosu8
        lblMKosu(9) = lblMKosu9
        lblMKosu(10) = lblMKosu10
        lblMKosu(11) = lblMKosu11
        lblMKosu(12) = lblMKosu12
    End Sub

End Class
