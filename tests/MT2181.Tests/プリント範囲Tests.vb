'起動・プリント範囲画面・F12 からカレンダーまで
Imports MT2181

''' <summary>
''' These tests drive the running program through steps passed in order to sub起動して操作. Each step
''' waits for a form, runs assertions on it, queues a key press to run later, or answers a dialog,
''' and each test ends with F1 on the range screen so the program closes. The steps act on the
''' global gFrmプリント範囲 and press keys on its function-key panel CntFP by number through
''' cntFkey_Down_Chk. The INI tests open a separate mClsCommDB only after the program has exited, so
''' the values they read are the ones the program wrote back when it closed.
''' </summary>
Public Class プリント範囲Tests
    Implements IClassFixture(Of テストデータ)

    '起動してプリント範囲画面が出る。F1 で終わり、INI が書き戻される
    <Fact>
    Public Sub 起動_画面定義どおりのプリント範囲画面が出てF1でINIを書き戻す()
        ' The path is the output directory without a trailing "/". Nothing is read through this
        ' object until after the program has closed.
        Dim objCommDB As New cls共通.mClsCommDB With {.mstrPATH = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)}

        sub起動して操作(
            fnc待つ(Of Frmプリント範囲)(),
            fnc実行(Sub()
                       With gFrmプリント範囲
                           Assert.Equal("MT2181月間売上ｶﾚﾝﾀﾞｰ表", .Text)
                           Assert.Equal(gstrIni名称, .CntHP.mcntHP_NAME(1))
                           Assert.Equal("サンプル商事", gstrIni名称)
                           ' Integer division by 100 drops the last two digits, so a date such as
                           ' 20261115 gives 202611, which the format shows as "2026/11".
                           Assert.Equal(Format(gintSTART_Date \ 100, "0000/00"), .txt年月From.Text)
                           Assert.True(.rbn1_1.Checked And .rbn3_1.Checked)
                           Assert.True(.txt部門To.Enabled)
                           Assert.False(.txt商品From.Enabled Or .txtメーカーFrom.Enabled)
                           ' Keys 12, 13 and 17 must be enabled on this screen and key 5 must not;
                           ' test 4 checks that a disabled key never reaches the program.
                           Assert.True(.CntFP.mcntFPintF_FUNC(12) And .CntFP.mcntFPintF_FUNC(13) And .CntFP.mcntFPintF_FUNC(17))
                           Assert.False(.CntFP.mcntFPintF_FUNC(5))
                           ' The staff number is set just before F1 closes the form, so the value
                           ' written back is 42, which the INI stores padded to five digits as
                           ' "00042".
                           .glngIni担当者 = 42
                       End With
                   End Sub),
            fnc後で(Sub() gFrmプリント範囲.CntFP.cntFkey_Down_Chk(1)))

        objCommDB.pfc共通開始(Nothing)
        Assert.Equal("00042", objCommDB.Xml初期設定.Xml担当者)
    End Sub

    '対象項目の切り替えで入力項目が変わる
    <Fact>
    Public Sub 対象項目_商品指定とメーカー指定で入力項目が切り替わる()
        sub起動して操作(
            fnc待つ(Of Frmプリント範囲)(),
            fnc実行(Sub()
                       With gFrmプリント範囲
                           ' With rbn1_2 only the product From box is open; the department To box
                           ' is closed as well.
                           .rbn1_2.Checked = True
                           Assert.True(.txt商品From.Enabled)
                           Assert.False(.txt商品To.Enabled Or .txt部門To.Enabled Or .txtメーカーFrom.Enabled)
                           ' Switching on to rbn1_3 closes the product box again and reopens
                           ' department To.
                           .rbn1_3.Checked = True
                           Assert.True(.txtメーカーFrom.Enabled And .txt部門To.Enabled)
                           Assert.False(.txtメーカーTo.Enabled Or .txt商品From.Enabled)
                       End With
                   End Sub),
            fnc後で(Sub() gFrmプリント範囲.CntFP.cntFkey_Down_Chk(1)))
    End Sub

    '桁数（Shift_JIS のバイト数）、範囲、From＞To、年月の誤りはエラーになり、F12 はメッセージ 17 を出す
    <Fact>
    Public Sub 項目チェック_エラーがあるとF12でメッセージ17()
        Dim strMsg17 As String = ""

        sub起動して操作(
            fnc待つ(Of Frmプリント範囲)(),
            fnc実行(Sub()
                       With gFrmプリント範囲
                           ' Seven digits are cut to the field's five characters.
                           .txt店舗From.Text = "1234567"
                           Assert.Equal("12345", .txt店舗From.Text)
                           ' The limit counts Shift_JIS bytes, and each full-width character is
                           ' two bytes, so "あいう" (6 bytes) is cut to "あい" (4 bytes).
                           .txt部門From.Text = "あいう"
                           Assert.Equal("あい", .txt部門From.Text)
                           gobjCommDB.FncGET_MSG(17, 17)
                           strMsg17 = gobjCommDB.mstrMsg_1

                           .txt店舗From.Text = "0"
                           .txt部門From.Text = "-1"
                           .ActiveControl = .txt部門From
                           ' F3 runs the item check on the current values, and the bad department
                           ' value is flagged on the field itself.
                           .CntFP.cntFkey_Down_Chk(3)
                           Assert.True(.txt部門From.NnsErrValue And .mblnERR_On)
                           .txt部門From.Text = "20"
                           .txt部門To.Text = "10"
                           ' With From 20 and To 10, neither field is flagged, but the form-level
                           ' error flag stays on.
                           .CntFP.cntFkey_Down_Chk(3)
                           Assert.False(.txt部門From.NnsErrValue)
                           Assert.True(.mblnERR_On)
                           .txt部門To.Text = "30"
                           .txt年月From.Text = "2026/13"
                           .ActiveControl = .txt年月From
                           .CntFP.cntFkey_Down_Chk(3)
                           Assert.True(.mblnERR_On)
                           ' While the month "2026/13" is in error, F12 does not run and only
                           ' shows message 17.
                           .CntFP.cntFkey_Down_Chk(12)
                           Assert.Equal(strMsg17, .CntFP.mcntFPstrMsg)
                           .txt年月From.Text = "2026/11"
                           .CntFP.cntFkey_Down_Chk(3)
                           Assert.False(.mblnERR_On)
                       End With
                   End Sub),
            fnc後で(Sub() gFrmプリント範囲.CntFP.cntFkey_Down_Chk(1)))
        Assert.NotEqual("", strMsg17)
    End Sub

    '使える F キーだけがプログラムへ届く
    <Fact>
    Public Sub Fキー_使えるキーだけが届く()
        Dim lstKey As New List(Of Integer)

        sub起動して操作(
            fnc待つ(Of Frmプリント範囲)(),
            fnc実行(Sub()
                       ' Records every key number that the panel passes on to the program,
                       ' including the closing F1.
                       AddHandler gFrmプリント範囲.Frmプリント範囲_Out, Sub(e) lstKey.Add(e)
                       gFrmプリント範囲.CntFP.cntFkey_Down_Chk(7)
                       gFrmプリント範囲.CntFP.cntFkey_Down_Chk(3)
                   End Sub),
            fnc後で(Sub() gFrmプリント範囲.CntFP.cntFkey_Down_Chk(1)))
        ' Key 7 is disabled and never arrives, so only 3 and then the final 1 are recorded.
        Assert.Equal({3, 1}, lstKey)
    End Sub

    'Shift+F1 で担当者を変える。登録の無いコードでは変わらない
    <Fact>
    Public Sub 担当者変更_登録済みのコードだけ変わりINIに残る()
        Dim objCommDB As New cls共通.mClsCommDB With {.mstrPATH = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)}

        ' Key 13 opens the staff change and the reply is the new code. "99001" is registered and
        ' is accepted. "12345" is not registered, so the header keeps 99001 and the panel message
        ' names the rejected code.
        sub起動して操作(
            fnc待つ(Of Frmプリント範囲)(),
            fnc後で(Sub() gFrmプリント範囲.CntFP.cntFkey_Down_Chk(13)),
            fnc応答("99001"),
            fnc待つ(Of Frmプリント範囲)(),
            fnc実行(Sub() Assert.Equal("99001", gFrmプリント範囲.CntHP.mcntHP_NAME(8))),
            fnc後で(Sub() gFrmプリント範囲.CntFP.cntFkey_Down_Chk(13)),
            fnc応答("12345"),
            fnc待つ(Of Frmプリント範囲)(),
            fnc実行(Sub()
                       Assert.Equal("99001", gFrmプリント範囲.CntHP.mcntHP_NAME(8))
                       Assert.Contains("12345", gFrmプリント範囲.CntFP.mcntFPstrMsg)
                   End Sub),
            fnc後で(Sub() gFrmプリント範囲.CntFP.cntFkey_Down_Chk(1)))

        objCommDB.pfc共通開始(Nothing)
        ' Only the accepted code was written back, because the rejected one never replaced it.
        Assert.Equal("99001", objCommDB.Xml初期設定.Xml担当者)
    End Sub

    'F12 で集計し、カレンダーに日別・月計・前年・前月までの数字が出る
    <Fact>
    Public Sub 実行_F12でカレンダーに集計結果が出る()
        sub起動して操作(
            fnc待つ(Of Frmプリント範囲)(),
            fnc実行(Sub() sub条件入力("9001", "9002", "2026/11", "9910", "9920")),
            fnc後で(Sub() gFrmプリント範囲.CntFP.cntFkey_Down_Chk(12)),
            fnc待つ(Of FrmMT2181_カレンダー)(),
            fnc実行(Sub()
                       With Frmカレンダー
                           Assert.Equal("テスト一号店", .lbl店舗NmFrom.Text)
                           Assert.Equal("2026/11/01", .lbl年月From.Text)
                           ' Day 1 shows sales of 300 and 5 customers, the same sums the
                           ' aggregation form returns for 2026/11/01.
                           Assert.Equal(300, .udtDay_Data(1).lngUrkei)
                           Assert.Equal(5, .udtDay_Data(1).intKyaku)
                           Assert.Equal(8, .udtDay_Data(30).intKosu)
                           ' Monthly totals are shown with thousands separators.
                           Assert.Equal("1,100", .lblUrkei_M.Text)
                           Assert.Equal("12", .lblKyaku_M.Text)
                           ' The MZ labels show the previous year: 3,200 for store 9001 plus 6,400
                           ' for store 9002 gives 9,600.
                           Assert.Equal("9,600", .lblUrkei_MZ.Text)
                           Assert.Equal("30", .lblKyaku_MZ.Text)
                           ' Month slot 1 holds the previous month, 202610.
                           Assert.Equal(202610, .udtMonth_Data(1).intYyyymm)
                           Assert.Equal(12800, .udtMonth_Data(1).lngUrkei)
                       End With
                   End Sub),
            fnc後で(Sub() Frmカレンダー.CntFP.cntFkey_Down_Chk(1)),
            fnc待つ(Of Frmプリント範囲)(),
            fnc後で(Sub() gFrmプリント範囲.CntFP.cntFkey_Down_Chk(1)))
    End Sub

End Class
