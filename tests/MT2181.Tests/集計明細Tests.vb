'集計フォーム cls共通.Frm集計明細（プログラムと同じ手順でパラメータを渡す）
Imports Npgsql

''' <summary>
''' These tests feed parameters into the aggregation form and read its result table. xUnit creates a
''' new instance for each test, so each test gets its own open connection and form, and Dispose
''' releases both. Every test starts with stores 9001–9002 in slot 3 of gPara基本, then adds a date
''' range in slot 1 and possibly a second range in slot 6. It then sets result flags in gPara取得 and
''' a grouping, calls ShowDialog to run the query, and checks the rows of gudtOutTable_1.
''' </summary>
Public Class 集計明細Tests
    Implements IClassFixture(Of テストデータ), IDisposable

    Private mcnn As New NpgsqlConnection(テストデータ.gstr接続)
    Private mfrm As New cls共通.Frm集計明細

    Public Sub New()
        mcnn.Open()
        mfrm.gcnnMate = mcnn
        ' The parameter arrays are created here, so they exist before sub範囲 fills slot 3.
        mfrm.subPara_new()
        mfrm.WindowState = FormWindowState.Minimized
        sub範囲(3, 9001, 9002)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mfrm.Dispose()
        mcnn.Dispose()
    End Sub

    ''' <summary>
    ''' blnWhereFlag switches the slot's range on.
    ''' </summary>
    Private Sub sub範囲(ByVal int枠 As Integer, ByVal lngFrom As Long, ByVal lngTo As Long)
        mfrm.gPara基本(int枠).blnWhereFlag = True
        mfrm.gPara基本(int枠).lngFrom = lngFrom
        mfrm.gPara基本(int枠).lngTo = lngTo
    End Sub

    '今期：日付ごと、店舗と部門の範囲で
    <Fact>
    Public Sub 日付ごと_店舗と部門の範囲で売上を合計する()
        sub範囲(1, 20261101, 20261130)
        sub範囲(6, 9910, 9920)
        ' Grouping on slot 1 returns one row per date, in date order: 1 November and 30 November.
        mfrm.gPara基本(1).intGroup = 0
        mfrm.gPara取得(51).blnGetFlag = True
        mfrm.ShowDialog()

        Assert.False(mfrm.gblnCancel)
        With mfrm.gudtOutTable_1
            Assert.Equal(2, .Rows.Count)
            Assert.Equal(20261101, .Rows(0)("GDATE"))
            Assert.Equal(300D, .Rows(0)("URIALL_URKEI"))
            Assert.Equal(30D, .Rows(0)("URIALL_SORI"))
            Assert.Equal(20261130, .Rows(1)("GDATE"))
            Assert.Equal(8D, .Rows(1)("URIALL_KOSU"))
        End With
    End Sub

    '前年：店舗ごと
    <Fact>
    Public Sub 店舗ごと_前年同月を店舗別に合計する()
        sub範囲(1, 20251101, 20251130)
        ' Grouping on slot 3 returns one row per store: 3,200 + 6,400, the previous-year total the
        ' calendar shows.
        mfrm.gPara基本(3).intGroup = 0
        mfrm.gPara取得(51).blnGetFlag = True
        mfrm.ShowDialog()

        With mfrm.gudtOutTable_1
            Assert.Equal(2, .Rows.Count)
            Assert.Equal(9001, .Rows(0)("GTENPO"))
            Assert.Equal(3200D, .Rows(0)("URIALL_URKEI"))
            Assert.Equal(9002, .Rows(1)("GTENPO"))
            Assert.Equal(6400D, .Rows(1)("URIALL_URKEI"))
        End With
    End Sub

    '客数と売上を同じ回で（プログラムの二回目の集計）
    <Fact>
    Public Sub 客数と売上_同じ回で両方を返す()
        sub範囲(1, 20261101, 20261101)
        mfrm.gPara基本(1).intGroup = 0
        mfrm.gPara取得(51).blnGetFlag = True
        ' Flag 39 adds the customer count KYAKU_KSUU to the same rows as the sales columns.
        mfrm.gPara取得(39).blnGetFlag = True
        mfrm.ShowDialog()

        With mfrm.gudtOutTable_1
            Assert.Equal(1, .Rows.Count)
            Assert.Equal(3D, .Rows(0)("URIALL_KOSU"))
            Assert.Equal(5D, .Rows(0)("KYAKU_KSUU"))
        End With
    End Sub

    '失敗した集計は gblnCancel（メッセージボックスで知らせる）
    <Fact>
    Public Sub 失敗_SQLが通らない時はgblnCancel()
        Dim blnCancel As Boolean = False

        ' The hint opens an SQL comment that is never closed, so the query fails.
        mfrm.gParaヒント(4).strHinto = " /* "
        mfrm.gPara取得(51).blnGetFlag = True
        ' The form runs inside the program so that the error message box can be answered with an
        ' empty reply before the program closes.
        sub起動して操作(
            fnc待つ(Of Frmプリント範囲)(),
            fnc後で(Sub()
                       mfrm.ShowDialog()
                       blnCancel = mfrm.gblnCancel
                   End Sub),
            fnc応答(""),
            fnc待つ(Of Frmプリント範囲)(),
            fnc後で(Sub() gFrmプリント範囲.CntFP.cntFkey_Down_Chk(1)))
        Assert.True(blnCancel)
    End Sub

End Class
