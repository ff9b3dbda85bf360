'共通クラス：年月度と期間、四捨五入、INI、DB 接続、メッセージと名称
Imports cls共通

''' <summary>
''' These tests run the cls共通 classes directly, without starting the program: closing-day date
''' conversion both ways, rounding, the INI round trip, a refused database connection, and lookups
''' of messages, store names and product names. The two helpers build an mCls日付管理 with the same
''' start and end, assert that the conversion succeeds, and return the single result. Only the INI
''' test touches the disk, in a temporary folder of its own. Only the last test needs the fixture's
''' database.
''' </summary>
Public Class 共通クラスTests
    Implements IClassFixture(Of テストデータ)

    ''' <summary>
    ''' Returns "start-end" as YYYYMMDD dates for one closing day and one year-month.
    ''' </summary>
    Private Function fnc期間(ByVal int締日 As Integer, ByVal int年月度 As Integer) As String
        Dim obj As New mCls日付管理 With {.mint締日 = int締日, .mintStart年月度 = int年月度, .mintEnd年月度 = int年月度}

        Assert.True(obj.Fnc年月範囲取得())
        Return obj.mintStart月日付 & "-" & obj.mintEnd月日付
    End Function

    Private Function fnc年月度(ByVal int締日 As Integer, ByVal intDate As Integer) As Integer
        Dim obj As New mCls日付管理 With {.mint締日 = int締日, .mintStartDate = intDate, .mintEndDate = intDate}

        Assert.True(obj.Fnc日付範囲取得())
        Return obj.mintStart年月度
    End Function

    '年月度 → 期間：月末締め（99）と 20 日締め、年またぎ、二月
    <Fact>
    Public Sub 日付管理_年月度から期間()
        ' Closing day 99 means month end, including 29 February in the leap year 2024.
        Assert.Equal("20261101-20261130", fnc期間(99, 202611))
        Assert.Equal("20240201-20240229", fnc期間(99, 202402))
        ' With closing day 20, period 202611 runs from 21 October to 20 November. For 202601 it
        ' starts in December of the year before.
        Assert.Equal("20261021-20261120", fnc期間(20, 202611))
        Assert.Equal("20251221-20260120", fnc期間(20, 202601))
        ' Closing day 30 in March ends on the 30th, not at month end.
        Assert.Equal("20260301-20260330", fnc期間(30, 202603))
        ' Month 13 is refused with False rather than an exception.
        Assert.False(New mCls日付管理 With {.mint締日 = 99, .mintStart年月度 = 202613, .mintEnd年月度 = 202613}.Fnc年月範囲取得())
    End Sub

    '日付 → 年月度
    <Fact>
    Public Sub 日付管理_日付から年月度()
        ' With closing day 20, the 21st belongs to the next month's period, so 2026/12/25 falls in
        ' 202701.
        Assert.Equal(202611, fnc年月度(20, 20261021))
        Assert.Equal(202611, fnc年月度(20, 20261120))
        Assert.Equal(202701, fnc年月度(20, 20261225))
        Assert.Equal(202612, fnc年月度(99, 20261231))
        ' The non-existent date 30 February is refused with False.
        Assert.False(New mCls日付管理 With {.mint締日 = 99, .mintStartDate = 20260230, .mintEndDate = 20260230}.Fnc日付範囲取得())
    End Sub

    '四捨五入（0 から遠い方へ）
    <Fact>
    Public Sub 四捨五入_五は0から遠い方へ()
        Dim obj As New mcls4Out5in With {.mintInType = 1, .mintInKETA = 0}

        ' Each pair is an input and its expected result; -2.5 goes to -3, away from zero.
        For Each dec As Decimal() In {New Decimal() {2.5D, 3D}, New Decimal() {-2.5D, -3D}, New Decimal() {2.4D, 2D}}
            obj.mdecInData = dec(0)
            obj.sub4Out5In()
            Assert.Equal(dec(1), obj.mdecOutData)
        Next
    End Sub

    'INI を読み、書き戻し、読み直す。無ければ False
    <Fact>
    Public Sub INI_読み書きが往復し無ければFalse()
        ' A new GUID folder keeps this INI apart from the one the program tests use.
        Dim strDir As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "mt2181-ini-" & Guid.NewGuid().ToString("N"))
        Dim obj As New mClsCommDB With {.mstrPATH = strDir}
        Dim obj2 As New mClsCommDB With {.mstrPATH = strDir}

        ' The folder has no INI yet, so opening fails with False.
        Assert.False(obj.pfc共通開始(Nothing))
        System.IO.Directory.CreateDirectory(System.IO.Path.Combine(strDir, "INI"))
        System.IO.File.Copy(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "INI", "初期設定.xml"),
                            System.IO.Path.Combine(strDir, "INI", "初期設定.xml"))
        Assert.True(obj.pfc共通開始(Nothing))
        obj.Xml初期設定.Xml担当者 = "00077"
        ' Closing writes the changed staff number back, and a second object then reads it fresh.
        obj.psb共通終了()
        Assert.True(obj2.pfc共通開始(Nothing))
        Assert.Equal("00077", obj2.Xml初期設定.Xml担当者)
        ' Values that were not changed survive the round trip.
        Assert.Equal(obj.Xml初期設定.Xmlオラクル, obj2.Xml初期設定.Xmlオラクル)
        System.IO.Directory.Delete(strDir, True)
    End Sub

    'つながらない時は例外でなく False
    <Fact>
    Public Sub DB接続_閉じたポートではFalse()
        Dim obj As New mClsCommDB

        ' Nothing listens on port 1, and Timeout=3 keeps the failed attempt short.
        obj.Xml初期設定.Xmlオラクル = "Host=localhost;Port=1;Database=mt2181;Username=mt2181;Timeout=3"
        Assert.False(obj.pfcDBOpen())
    End Sub

    'メッセージと名称をデータベースから
    <Fact>
    Public Sub メッセージと名称_データベースから引く()
        Dim obj As New mClsCommDB
        Dim objTenpo As New mClsTenpo
        Dim objSyohn As New mClsSyohn With {.mintKaisya = 1, .mlngCd = 9990000000001, .mintTenpo_S = 9001, .mintTenpo_E = 9001}

        obj.Xml初期設定.Xmlオラクル = テストデータ.gstr接続
        Assert.True(obj.pfcDBOpen())
        Assert.True(obj.FncGET_MSG(15, 15))
        Assert.Contains("データがありません", obj.mstrMsg_1)
        ' Message 1 does not exist, so the lookup returns False.
        Assert.False(obj.FncGET_MSG(1, 1))

        objTenpo.mcnnMate = obj.mcnnMate
        objTenpo.mlngCd = 9002
        Assert.True(objTenpo.FncTenpo_Check())
        Assert.Equal("テスト二号店", objTenpo.mstrTenpo_Name)
        objTenpo.mlngCd = 9999
        Assert.False(objTenpo.FncTenpo_Check())

        '商品は店舗範囲の中の店舗にあるものだけ
        objSyohn.mcnnMate = obj.mcnnMate
        ' Product 9990000000001 is only found when the store range reaches 9002, so the range
        ' 9001–9001 finds nothing.
        Assert.False(objSyohn.FncSyohn_Check_Tenpo())
        objSyohn.mintTenpo_E = 9002
        Assert.True(objSyohn.FncSyohn_Check_Tenpo())
        Assert.Equal("テスト商品", objSyohn.mstrSyohn_Name)
        obj.mcnnMate.Close()
    End Sub

End Class
