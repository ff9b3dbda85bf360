''' <summary>
''' Drives a monthly sales calendar report. At load it opens or borrows the database connection,
''' hands it to the master-lookup objects, reads settings and a comma-separated screen definition
''' from XML, and builds the per-day table gdtbMain. On Shown it configures the print-range form and
''' opens it as a modal dialog; function-key presses on that form (and on the calendar form) come
''' back through gFrmプリント範囲_Out. Execute runs a fixed series of queries through gFrm集計明細: parameters
''' are set, ShowDialog runs the query, and rows are read from gudtOutTable_1. The results are
''' folded into gdtbMain and the calendar form's day and month arrays, and then the calendar form is
''' shown. Preview, direct print and PDF capture the active window and open the report form with
''' gintPrintType 1, 2 or 3.
''' </summary>
Public Class mFrmMT2181
    '変数宣言
    Private mblnDBOpen As Boolean                                   'DBオープンフラグ
    ''' <summary>
    ''' Relative path. subXml_画面定義_Read prefixes it with the startup folder. The resulting file is
    ''' both read and, when it does not exist yet, created with the default definitions.
    ''' </summary>
    Private mstr画面定義_File As String = "\INI\MT2181_月間売上ｶﾚﾝﾀﾞｰ表.xml"
    Private mstrXml画面定義_File As String
    ''' <summary>
    ''' The definition XML is read and written with this encoding. A hand-edited copy must be saved
    ''' the same way for the labels to come back intact.
    ''' </summary>
    Private Shift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
    Public mXml画面定義 As XmlData = New XmlData
    ''' <summary>
    ''' One serializer for XmlData, used both to deserialize the definition file and to write the
    ''' defaults in subXML_NoFile.
    ''' </summary>
    Private serializer As New System.Xml.Serialization.XmlSerializer(GetType(XmlData))
    ''' <summary>
    ''' Running total of rows returned by every query in one execute run. subErr_Syori resets it to
    ''' zero, and gFrmプリント範囲_Out opens the calendar only when it is above zero, so a cancelled run
    ''' shows nothing.
    ''' </summary>
    Private mdecRec_Cnt As Decimal = 0
    Private mdecRec_Cnt_M As Decimal = 0
    Private mdecRec_Cnt_T As Decimal = 0
    Private mTxtBox As NnsTextBox.NnsTextBox
    Private mintTag As Integer
    Private mstrCommand As String
    ''' <summary>
    ''' Progress step for the print-range form's bar. subプリント実行処理 sets the bar maximum to 16 and
    ''' counts this from 1: four steps for the current and prior-year queries plus eleven for the
    ''' monthly loop give 1 + 4 + 11 = 16.
    ''' </summary>
    Private mintStepCo As Integer
    'Ｆｋｅｙ用Ｃｏｎｓｔ
    Private Const C_F終了 As Integer = 1
    ''' <summary>
    ''' Each function-key code is both the slot in the CntFP and Fkey arrays and the value received
    ''' as e in gFrmプリント範囲_Out. That handler acts on 設定, 終了, 印刷, 即印刷, ＰＤＦ and 実行.
    ''' </summary>
    Private Const C_F中止 As Integer = 3
    Private Const C_F印刷 As Integer = 5                  'プレビュー表示
    Private Const C_F即印刷 As Integer = 6               'プリンタ出力
    Private Const C_FＰＤＦ As Integer = 7
    Private Const C_FＣＳＶ As Integer = 8
    Private Const C_F実行 As Integer = 12
    Private Const C_F担当 As Integer = 13
    Private Const C_F設定 As Integer = 17
    '状態用Ｃｏｎｓｔ
    Private Const C_RBN1_1 As Integer = 31
    ''' <summary>
    ''' Option-change codes use the tens digit for the option group (3, 4, 5) and the units digit
    ''' for the option within it. gFrmプリント範囲_Out forwards only C_RBN1_1 to C_RBN1_3, to sub条件変更.
    ''' </summary>
    Private Const C_RBN1_2 As Integer = 32
    Private Const C_RBN1_3 As Integer = 33
    Private Const C_RBN1_4 As Integer = 34
    Private Const C_RBN1_5 As Integer = 35
    Private Const C_RBN1_6 As Integer = 36
    Private Const C_RBN2_1 As Integer = 41
    Private Const C_RBN2_2 As Integer = 42
    Private Const C_RBN2_3 As Integer = 43
    Private Const C_RBN2_4 As Integer = 44
    Private Const C_RBN2_5 As Integer = 45
    Private Const C_RBN2_6 As Integer = 46
    Private Const C_RBN3_1 As Integer = 51
    Private Const C_RBN3_2 As Integer = 52
    Private Const C_RBN3_3 As Integer = 53
    Private Const C_RBN3_4 As Integer = 54
    Private Const C_RBN3_5 As Integer = 55
    Private Const C_RBN3_6 As Integer = 56
    '各項目のConst
    Private Const C_店舗 As Integer = 1
    ''' <summary>
    ''' Item slots in gudt項目Data. Each equals the Key column of its default definition row; for
    ''' example, the 部門 row carries Key 006. C_部門 and C_メーカー also pick parameter slots in gPara基本 in
    ''' sub集計明細_共通項目作成.
    ''' </summary>
    Private Const C_年月 As Integer = 2
    Private Const C_日付 As Integer = 3
    Private Const C_大分 As Integer = 4
    Private Const C_分類 As Integer = 5
    Private Const C_部門 As Integer = 6
    Private Const C_仕入先 As Integer = 7
    Private Const C_メーカー As Integer = 8
    Private Const C_商品 As Integer = 9
    Private Const C_得意先 As Integer = 10
    Private Const C_担当者 As Integer = 11
    Private Const C_担当者変更 As Integer = 91
    Private Const C_クラス As Integer = 12
    Private Const C_委託 As Integer = 13
    Private Const C_レポート As Integer = 14
    Private Const C_レジ As Integer = 15
    '各CHECクボックスのConst
    Private Const C_チェック1 As Integer = 1
    ''' <summary>
    ''' Index into gudtチェックボックス項目Data; the check rows of the definition fill slots 1 and 2.
    ''' </summary>
    Private Const C_チェック2 As Integer = 2
    '各ラジオボタンのConst
    Private Const C_ラジオ1 As Integer = 1
    ''' <summary>
    ''' Index into gudtラジオボックス項目Data. Group 1 chooses the target (部門, 商品, メーカー), and group 3 chooses
    ''' calendar month or closing-day periods, which fnc実行条件チェック reads through rbn3_1.
    ''' </summary>
    Private Const C_ラジオ2 As Integer = 2
    Private Const C_ラジオ3 As Integer = 3
    '各ヘッダーのConst
    Private Const C_ヘッダー1 As Integer = 1
    ''' <summary>
    ''' Report header rows A to D are parsed into gudt帳票ヘッダー項目Data slots 1 to 4 in this order.
    ''' </summary>
    Private Const C_ヘッダー2 As Integer = 2
    Private Const C_ヘッダー3 As Integer = 3
    Private Const C_ヘッダー4 As Integer = 4
    '基本-バラ
    Private Const C_基本 As Integer = 0
    Private Const C_バラ As Integer = 1
    '部門売上
    Private Const C_P部門売上 As Integer = 1
    '商品売上
    Private Const C_P商品売上 As Integer = 1
    'メーカー売上
    Private Const C_Pメーカー売上 As Integer = 1

    ''' <summary>
    ''' One string per screen element, each holding a comma-separated row. XmlSerializer maps each
    ''' public field to an element of the same name, so renaming a field stops existing definition
    ''' files from filling it.
    ''' </summary>
    Public Structure XmlData
        Public Xml名称 As String
        Public Xmlタイトル As String
        Public Xml店舗 As String
        Public Xml年月 As String
        Public Xml日付 As String
        Public Xml大分類 As String
        Public Xml分類 As String
        Public Xml部門 As String
        Public Xml仕入先 As String
        Public Xmlメーカー As String
        Public Xml商品 As String
        Public Xml得意先 As String
        Public Xml担当者 As String
        Public Xmlクラス As String
        Public Xml委託 As String
        Public Xmlレポート As String
        Public Xmlレジ As String
        Public Xmlチェック1 As String
        Public Xmlチェック2 As String
        Public Xmlラジオ1 As String
        Public Xmlラジオ2 As String
        Public Xmlラジオ3 As String
        Public Xml帳票ヘッダーA As String
        Public Xml帳票ヘッダーB As String
        Public Xml帳票ヘッダーC As String
        Public Xml帳票ヘッダーD As String
        Public Xmlプリンター As String
    End Structure

#Region "メイン処理"
    ''' <summary>
    ''' Entry point. The form's own window serves as the host; the user works in the modal
    ''' print-range form opened from Shown, and the message loop ends when that flow closes this
    ''' form.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Load, Shown and FormClosed of this instance carry the whole program flow.
        Application.Run(New mFrmMT2181())
    End Sub
#End Region

#Region "フォームイベント"
    ''' <summary>
    ''' Copies the current staff number back as five digits and the level as one digit (staff 42
    ''' becomes "00042") into the shared settings, together with the last CSV path, before psb共通終了
    ''' runs. It then closes the connection only if this form opened it and clears the shared
    ''' references.
    ''' </summary>
    Private Sub mFrmMT2181_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        gobjCommDB.Xml初期設定.Xml担当者 = Format(glngIni担当者, "00000")
        gobjCommDB.Xml初期設定.Xml担当Level = Format(gintIni担当Level, "0")

        'CSV-WRITE
        gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast = gstrIniCSV_WRITE_PATHLast

        gobjCommDB.psb共通終了()

        ' A borrowed connection (mblnDBOpen False) is not closed here.
        If mblnDBOpen = True Then gobjCommDB.mcnnMate.Close()

        '解放処理
        gobjCommDB = Nothing
        gobjTenpo = Nothing
        gobjDbnri = Nothing
        gobjBunri = Nothing
        gobjBumon = Nothing
        gobjTanto = Nothing
        gobjSiire = Nothing
        gobjMaker = Nothing
        gobjRegmf = Nothing
        gobjSystm = Nothing
        gobjClass = Nothing
        gobjEigyo = Nothing
        gFrmMs_Get = Nothing
        gFrm集計明細 = Nothing
        gFrmプリント範囲 = Nothing


    End Sub

    ''' <summary>
    ''' Order matters. The startup path must be stored before pfc共通開始, and the connection must be
    ''' set on every helper before any of them query. The command line must be captured before
    ''' subXml_画面定義_Read, and the system master must be read before subMainDataTable_Set and any
    ''' later date work.
    ''' </summary>
    Private Sub mFrmMT2181_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        gstrVER = "Ver " & ProductVersion

        'カレントパス取得
        gstrAPL_PATH = Application.StartupPath

        ' pfc共通開始 follows and receives the startup folder through mstrPATH. Either a failed start
        ' or a failed DB open ends the process immediately with End.
        gobjCommDB.mstrPATH = gstrAPL_PATH

        '共通開始
        If gobjCommDB.pfc共通開始(Nothing) = False Then
            MsgBox("プログラム開始できませんでした。強制終了いたします。")
            End
        End If

        ' If mcnnMate is closed, gobjCommDB opens a new connection and this form owns it. If it is
        ' already open, gobjCommDB adopts it and mblnDBOpen stays False, so FormClosed will not
        ' close it.
        If mcnnMate.State = ConnectionState.Closed Then
            'ＤＢオープン
            If gobjCommDB.pfcDBOpen = False Then
                MsgBox("データベースに接続できませんでした。強制終了いたします。")
                End
            End If
            mcnnMate = gobjCommDB.mcnnMate
            mblnDBOpen = True
        Else
            gobjCommDB.mcnnMate = mcnnMate
            mblnDBOpen = False
        End If

        ' Every lookup object and helper form receives the same connection object, so all their
        ' queries share one connection. A new helper needs the same assignment here.
        gobjTenpo.mcnnMate = gobjCommDB.mcnnMate
        gobjDbnri.mcnnMate = gobjCommDB.mcnnMate
        gobjBunri.mcnnMate = gobjCommDB.mcnnMate
        gobjBumon.mcnnMate = gobjCommDB.mcnnMate
        gobjTanto.mcnnMate = gobjCommDB.mcnnMate
        gobjSiire.mcnnMate = gobjCommDB.mcnnMate
        gobjMaker.mcnnMate = gobjCommDB.mcnnMate
        gobjSyohn.mcnnMate = gobjCommDB.mcnnMate
        gobjKmf.mcnnMate = gobjCommDB.mcnnMate
        gobjClass.mcnnMate = gobjCommDB.mcnnMate
        gobjEigyo.mcnnMate = gobjCommDB.mcnnMate
        gobjRegmf.mcnnMate = gobjCommDB.mcnnMate
        gobjSystm.mcnnMate = gobjCommDB.mcnnMate


        gFrmMs_Get.mcnnMate = gobjCommDB.mcnnMate
        gFrm集計明細.gcnnMate = gobjCommDB.mcnnMate
        gFrmプリント範囲.mcnnMate = gobjCommDB.mcnnMate

        '共通クラスに内部DBコネクトをセット

        gobjTenpo.mobjcommDB = gobjCommDB
        gobjDbnri.mobjcommDB = gobjCommDB
        gobjBunri.mobjcommDB = gobjCommDB
        gobjBumon.mobjcommDB = gobjCommDB
        gobjTanto.mobjcommDB = gobjCommDB
        gobjSiire.mobjcommDB = gobjCommDB
        gobjMaker.mobjcommDB = gobjCommDB
        gobjRegmf.mobjcommDB = gobjCommDB
        gobjSystm.mobjcommDB = gobjCommDB

        gobjSyohn.mobjcommDB = gobjCommDB
        gobjKmf.mobjcommDB = gobjCommDB

        gobjClass.mobjcommDB = gobjCommDB
        gobjEigyo.mobjcommDB = gobjCommDB

        ' The print-range form gets the common object itself, not only the connection.
        gFrmプリント範囲.gobjCommDB = gobjCommDB

        ''システム日付取得
        gobjCommDB.pfcGetSysdate()
        ' gintSTART_Date is a yyyyMMdd integer. sub条件変更 divides it by 100 to default an empty base
        ' month.
        gintSTART_Date = gobjCommDB.mintSYSDATE
        gintSTART_Time = gobjCommDB.mintSYSDATE_Time

        ''INIファイルより情報を読み込む
        gintIni会社 = CInt(gobjCommDB.Xml初期設定.Xml会社)
        ' The settings are strings converted with CInt, CLng and CBool, so a blank or non-numeric
        ' entry throws here and stops the load.
        gintIni店舗 = CInt(gobjCommDB.Xml初期設定.Xml店舗)
        gstrIni名称 = gobjCommDB.Xml初期設定.Xml名称
        gintIni端末 = CInt(gobjCommDB.Xml初期設定.Xml端末)
        gstrIni端末名称 = gobjCommDB.Xml初期設定.Xml端末名称
        glngIni担当者 = CLng(gobjCommDB.Xml初期設定.Xml担当者)
        gintInt複数起動 = CInt(gobjCommDB.Xml初期設定.Xml複数起動)
        gstrIniオラクル = gobjCommDB.Xml初期設定.Xmlオラクル

        'CSV
        gstrIniCSV_READ_PATH = gobjCommDB.Xml初期設定.XmlCSV_READ_PATH
        gstrIniCSV_READ_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_READ_PATHLast
        gintIniCSV_READ_Last = CInt(gobjCommDB.Xml初期設定.XmlCSV_READ_Last)
        gstrIniCSV_WRITE_PATH = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATH
        gstrIniCSV_WRITE_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast
        gintIniCSV_WRITE_Last = CInt(gobjCommDB.Xml初期設定.XmlCSV_WRITE_Last)

        'EXCELファイル格納場所
        gstrIniEXCEL_PATH = gobjCommDB.Xml初期設定.XmlEXCEL_PATH
        gstrIniPDF_PATH = gobjCommDB.Xml初期設定.XmlPDF_PATH
        gstrIniLOG_PATH = gobjCommDB.Xml初期設定.XmlLOG_PATH
        gstrIniLOG = gobjCommDB.Xml初期設定.XmlLOG

        gintIni端末Level = CInt(gobjCommDB.Xml初期設定.Xml端末Level)
        gintIni担当Level = CInt(gobjCommDB.Xml初期設定.Xml担当Level)
        gintIniメンテMode = CInt(gobjCommDB.Xml初期設定.XmlメンテMode)
        gblnIni実行chk = CBool(gobjCommDB.Xml初期設定.Xml実行チェック)
        gintIniSuperPassWord = CInt(gobjCommDB.Xml初期設定.XmlSuperPassWord)
        gintIniPrintNo = CInt(gobjCommDB.Xml初期設定.XmlPrintNo)
        gintIni検索 = CInt(gobjCommDB.Xml初期設定.Xml検索)
        gintIni処理店舗 = CInt(gobjCommDB.Xml初期設定.Xml処理店舗)
        gstrIniプリンター = gobjCommDB.Xml初期設定.Xmlプリンター
        gintIni週開始曜日 = CInt(gobjCommDB.Xml初期設定.Xml週開始曜日)

        ' Command() gives the raw command-line argument string. It must be stored before
        ' subXml_画面定義_Read, whose last step splits it into gudtCommandData.
        mstrCommand = Command()
        subXml_画面定義_Read()
        ' The system master is cleared, keyed by company in slot 0, and fetched. The fiscal start
        ' and closing day in slot 0 become gint期首 and gint締日, which subDate_get and the calendar
        ' form use.
        gobjSystm.subシステム_Clear_All()
        gobjSystm.mudtSYSTM(0).mintKAISYA = gintIni会社
        gobjSystm.fncシステム_get()
        gint期首 = gobjSystm.mudtSYSTM(0).mintHAJIME
        gint締日 = gobjSystm.mudtSYSTM(0).mintSIME
        ' gdtbMain's columns are created only here. Each run only clears and refills its rows,
        ' because adding the same column names again would throw.
        subMainDataTable_Set()

    End Sub


    Private Sub FrmMT2181_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        Dim intI As Integer

        ' All screen state lives on the shared print-range form. This form only configures it and
        ' reacts to its events.
        With gFrmプリント範囲
            AddHandler .Frmプリント範囲_Out, AddressOf gFrmプリント範囲_Out
            ' The calendar form's event is wired to the same handler, so its key codes also arrive
            ' at gFrmプリント範囲_Out and are handled exactly as the print-range form's codes are.
            AddHandler Frmカレンダー.Frmプリント範囲_Out, AddressOf gFrmプリント範囲_Out
            .mstr画面定義_File = mstr画面定義_File

            ' The ReDim is immediately replaced: assigning an array copies the reference. The
            ' print form and the globals therefore share one array, and later writes through
            ' either side, such as the default check states below, are seen by both.
            ReDim .gudtCommandData(gudtCommandData.Length)
            .gudtCommandData = gudtCommandData

            ReDim .gudtチェックボックス項目Data(gudtチェックボックス項目Data.Length)
            .gudtチェックボックス項目Data = gudtチェックボックス項目Data
            ReDim .gudtラジオボックス項目Data(gudtラジオボックス項目Data.Length)
            .gudtラジオボックス項目Data = gudtラジオボックス項目Data

            ReDim .gudt項目Data(gudt項目Data.Length)
            .gudt項目Data = gudt項目Data

            ' The title comes from the Memo1 field of the title row. The window text removes both
            ' full-width and half-width spaces, so the default title becomes the program id
            ' followed by the title without gaps.
            gHeaderTitle = gudt項目Data(0).mstrMemo1.TrimEnd
            .Text = gstrPGMID & Replace(Replace(gHeaderTitle, "　", ""), " ", "")

            .CntHP.mcntHP_Init()
            .CntHP.mcntHP_NAME(0) = gHeaderTitle
            .CntHP.mcntHP_NAME(1) = gstrIni名称
            .CntHP.mcntHP_NAME(2) = gstrVER

            .CntHP.mcntHP_NAME(3) = "店舗番号:"
            .CntHP.mcntHP_NAME(4) = Format(gintIni店舗, "00000")

            .CntHP.mcntHP_NAME(5) = "端末番号:"
            .CntHP.mcntHP_NAME(6) = Format(gintIni端末, "00000")

            .CntHP.mcntHP_NAME(7) = "担当者:"
            .CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "00000")
            ' A printer name from the definition replaces header slot 11 only when it is non-blank
            ' after trimming. Otherwise that slot keeps whatever mcntHP_Init left there.
            If Len(mXml画面定義.Xmlプリンター.Trim) > 0 Then
                .CntHP.mcntHP_NAME(11) = mXml画面定義.Xmlプリンター
            End If
            .CntHP.mcntHP_Disp()


            '-----------------------------------------------------------------------------
            '画面制御
            '-----------------------------------------------------------------------------
            'Ｆキー説明
            .CntFP.mcntFP_Init()
            ' Slot 0 and each key's enabled flag, labels and colours are set by code. The flags
            ' set here only describe the key bar; the Fkey overrides further down decide what is
            ' active at first.
            .CntFP.mcntFPintF_FUNC(0) = True
            .CntFP.mcntFPintF_FUNC(C_F終了) = True
            .CntFP.mcntFPstrL_NAME(C_F終了) = "F1"
            .CntFP.mcntFPstrB_NAME(C_F終了) = "終了"
            .CntFP.mcntFPcolBColor(C_F終了) = Color.LightCoral
            .CntFP.mcntFPcolFColor(C_F終了) = Color.Black

            .CntFP.mcntFPintF_FUNC(C_F中止) = False
            .CntFP.mcntFPstrL_NAME(C_F中止) = "F3"
            .CntFP.mcntFPstrB_NAME(C_F中止) = "中止"
            .CntFP.mcntFPcolBColor(C_F中止) = Color.LightPink
            .CntFP.mcntFPcolFColor(C_F中止) = Color.Red

            .CntFP.mcntFPintF_FUNC(C_F印刷) = True
            .CntFP.mcntFPstrL_NAME(C_F印刷) = "F5"
            .CntFP.mcntFPstrB_NAME(C_F印刷) = "表示"
            .CntFP.mcntFPcolBColor(C_F印刷) = gcolB表示
            .CntFP.mcntFPcolFColor(C_F印刷) = gcolF表示

            .CntFP.mcntFPintF_FUNC(C_F即印刷) = True
            .CntFP.mcntFPstrL_NAME(C_F即印刷) = "F6"
            .CntFP.mcntFPstrB_NAME(C_F即印刷) = "即印字"
            .CntFP.mcntFPcolBColor(C_F即印刷) = gcolB即印字
            .CntFP.mcntFPcolFColor(C_F即印刷) = gcolF即印字

            .CntFP.mcntFPintF_FUNC(C_FＰＤＦ) = True
            .CntFP.mcntFPstrL_NAME(C_FＰＤＦ) = "F7"
            .CntFP.mcntFPstrB_NAME(C_FＰＤＦ) = "ＰＤＦ"
            .CntFP.mcntFPcolBColor(C_FＰＤＦ) = gcolBＰＤＦ
            .CntFP.mcntFPcolFColor(C_FＰＤＦ) = gcolFＰＤＦ

            .CntFP.mcntFPintF_FUNC(C_FＣＳＶ) = False
            .CntFP.mcntFPstrL_NAME(C_FＣＳＶ) = "F8"
            .CntFP.mcntFPstrB_NAME(C_FＣＳＶ) = "ＣＳＶ"
            .CntFP.mcntFPcolBColor(C_FＣＳＶ) = gcolBＣＳＶ
            .CntFP.mcntFPcolFColor(C_FＣＳＶ) = gcolFＣＳＶ

            .CntFP.mcntFPintF_FUNC(C_F実行) = True
            .CntFP.mcntFPstrL_NAME(C_F実行) = "F12"
            .CntFP.mcntFPstrB_NAME(C_F実行) = "実行"
            .CntFP.mcntFPcolBColor(C_F実行) = Color.White
            .CntFP.mcntFPcolFColor(C_F実行) = Color.Black

            .CntFP.mcntFPintF_FUNC(C_F担当) = False
            .CntFP.mcntFPstrL_NAME(C_F担当) = "F1 "
            .CntFP.mcntFPstrB_NAME(C_F担当) = "担当者"
            .CntFP.mcntFPcolBColor(C_F担当) = Color.LightGray
            .CntFP.mcntFPcolFColor(C_F担当) = Color.Black

            .CntFP.mcntFPintF_FUNC(C_F設定) = False
            .CntFP.mcntFPstrL_NAME(C_F設定) = "F5 "
            .CntFP.mcntFPstrB_NAME(C_F設定) = "設定"
            .CntFP.mcntFPcolBColor(C_F設定) = Color.LightGray
            .CntFP.mcntFPcolFColor(C_F設定) = Color.Black

            ' All 24 enabled flags are copied into Fkey, then cntsubFP_Disp(1) draws the bar.
            For intI = 1 To 24
                .Fkey(intI) = .CntFP.mcntFPintF_FUNC(intI)
            Next
            .CntFP.cntsubFP_Disp(1)

            .mblnChk_Cancel = False
            '-----------------------------------------------------------------
            ''グローバル変数の店舗・初期値を設定
            .CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "00000")
            .CntHP.mcntHP_Disp()
            ' After the first draw, Fkey is overridden. The output keys (preview, print, PDF, CSV)
            ' start off, and 担当 and 設定 are switched on although their FUNC flags were False.
            ' subFkey_Function then applies this set.
            .Fkey(C_F終了) = True
            .Fkey(C_F中止) = True
            .Fkey(C_F印刷) = False
            .Fkey(C_F即印刷) = False
            .Fkey(C_FＰＤＦ) = False
            .Fkey(C_FＣＳＶ) = False
            .Fkey(C_F担当) = True
            .Fkey(C_F設定) = True
            .subFkey_Function()
            ' Default state: both store boxes ticked, the first option of group 1 (部門範囲) and the
            ' first option of group 3 (calendar month).
            .gudtチェックボックス項目Data(C_チェック1).mblnchkNm1_Chk = True
            .gudtチェックボックス項目Data(C_チェック1).mblnchkNm2_Chk = True
            .gudtラジオボックス項目Data(C_ラジオ1).mblnchkNm1_Chk = True                           '対象項目[部門範囲]
            .gudtラジオボックス項目Data(C_ラジオ3).mblnchkNm1_Chk = True                           '月範囲[カレンダー]
            ' Blocks until the print-range form closes, whether through F1 in gFrmプリント範囲_Out or
            ' otherwise. Closing this form afterwards raises FormClosed, which saves settings and
            ' releases objects.
            .ShowDialog()
            Me.Enabled = True                       ' Mono は使用不可のフォームを閉じない
            Me.Close()
        End With

    End Sub

#End Region

    Private Sub subCommand_処理()
        With gFrmプリント範囲
            If .gudtラジオボックス項目Data(C_ラジオ2).mintFlag = 1 Then
                If gudtCommandData(1).mstrConnand = vbNullString Then
                    .gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm6_Chk = True                           'NotUse
                ElseIf IsNumeric(gudtCommandData(1).mstrConnand) = False Then
                    .gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm6_Chk = True                           'NotUse
                ElseIf CInt(gudtCommandData(1).mstrConnand) = 0 Then
                    .gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm6_Chk = True                           'NotUse
                Else
                    Select Case CInt(gudtCommandData(1).mstrConnand)
                        Case 1
                            .gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm1_Chk = True                           '部門
                        Case 2
                            .gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm2_Chk = True                           '商品
                        Case 3
                            .gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm3_Chk = True                           'メーカー
                        Case 4
                            .gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm4_Chk = True                           '４半期
                        Case 5
                            .gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm5_Chk = True                           '年次
                        Case 6
                            .gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm6_Chk = True                           '期間指定
                        Case Else
                            .gudtラジオボックス項目Data(C_ラジオ2).mblnchkNm6_Chk = True                           'NotUse

                    End Select
                End If
            End If
        End With
    End Sub

#Region "共通処理"
    ''' <summary>
    ''' Loads the screen definition. If the file exists it is deserialized; otherwise the defaults
    ''' are written first. Both paths end in subXml_to_項目Data, so every later step sees parsed
    ''' arrays.
    ''' </summary>
    Private Sub subXml_画面定義_Read()

        Dim objStreamReader As System.IO.StreamReader
        Dim objUserException As Exception
        Dim obj As XmlData = New XmlData

        mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
        If System.IO.File.Exists(mstrXml画面定義_File) = True Then
            ' The reader is opened outside the Try, so a failure to open the file is not handled
            ' by the Catch below.
            objStreamReader = New System.IO.StreamReader(mstrXml画面定義_File, Shift_JIS)
            Try
                ' Any deserialization or parse error, including a malformed row in
                ' subXml_to_項目Data, lands in the Catch. There message 90 is shown and the process
                ' ends.
                mXml画面定義 = serializer.Deserialize(objStreamReader)
                objStreamReader.Close()

                subXml_to_項目Data()

            Catch objUserException
                With gobjCommDB
                    If .FncGET_MSG(90, 90) = True Then MsgBox(.mstrMsg_1)
                End With

                objStreamReader.Close()
                Me.Close()
                End                                 ' Mono は使用不可のフォームを閉じず Shown へ進むので、ここで終わる
            End Try
        Else

            ' The defaults are written to disk and then parsed from memory, so the first run and
            ' later runs go through the same conversion.
            subXML_NoFile()
            subXml_to_項目Data()

        End If

    End Sub

    ''' <summary>
    ''' Fills every definition row with built-in defaults and saves them, creating the definition
    ''' file for later runs.
    ''' </summary>
    Private Sub subXML_NoFile()
        ' This row only names the columns of the item rows and is never parsed. Field 0 of every
        ' row is a placeholder that all converters skip.
        mXml画面定義.Xml名称 = "Dummy,Name           ,Flag,Key,PosX,PosY,Inde,Tabs,Home,Order,Note,NoteContents          ,ToTxtFlag,InitFrom,     InitTo       ,NnsMaxByte,CopyFlag,Memo1                                                      ,Meno2             ,"
        mXml画面定義.Xmlタイトル = "Dummy,           ,0001,000,0000,0000,0000,0000,0999,00000,0000,                      ,000000000,0000000000000,0000000000000,0000000000,00000000,月 間 売 上 ｶﾚﾝﾀﾞｰ 表                                    ,                  ,"
        ' Worked example for the item-row columns: Flag 1 (shown), Key 001, PosX 220, PosY 124,
        ' InitFrom 0, InitTo 99999, NnsMaxByte 5, and Memo1 holding the prompt text. The * in the
        ' name marks a required item; the calendar form strips it.
        mXml画面定義.Xml店舗 = "Dummy,店舗コード*:   ,0001,001,0220,0124,0001,0001,0003,00001,0000,店舗                  ,000000001,0000000000000,0000000099999,0000000005,00000001,店舗を設定してください。　０－９９９９９                   ,                  ,"
        mXml画面定義.Xml年月 = "Dummy,基準年月*:     ,0001,002,0220,0176,0002,0001,0900,00000,0002,年月                  ,000000000,0000000000000,0000000999999,0000000008,00000000,年月を設定してください。                                   ,                  ,"
        mXml画面定義.Xml日付 = "Dummy,基準日付*:     ,0000,003,0220,0202,0000,0001,0900,00000,0002,日付                  ,000000000,0000000000000,0000099999999,0000000008,00000000,日付を設定してください。                                   ,                  ,"
        mXml画面定義.Xml大分類 = "Dummy,大分類*:     ,0000,004,0220,0232,0000,0001,0007,00000,0000,大分類                ,000000001,0000000000000,0000000009999,0000000004,00000001,大分類を設定してください。　０－９９９９                   ,                  ,"
        mXml画面定義.Xml分類 = "Dummy,分類*:         ,0000,005,0220,0232,0000,0001,0006,00000,0000,分類                  ,000000001,0000000000000,0000000009999,0000000004,00000001,分類を設定してください。　０－９９９９                     ,                  ,"
        mXml画面定義.Xml部門 = "Dummy,部門*:         ,0001,006,0220,0282,0003,0001,0005,00001,0000,部門                  ,000000001,0000000000000,0000000009999,0000000004,00000001,部門を設定してください。　０－９９９９                     ,                  ,"
        mXml画面定義.Xml仕入先 = "Dummy,仕入先*:     ,0000,007,0220,0438,0000,0001,0008,00001,0000,仕入先                ,000000001,0000000000000,0000000999999,0000000006,00000001,仕入先を設定してください。　０－９９９９９９               ,                  ,"
        mXml画面定義.Xmlメーカー = "Dummy,メーカー*: ,0001,008,0220,0382,0005,0001,0009,00001,0000,メーカー              ,000000001,0000000000000,0000999999999,0000000009,00000001,メーカーを設定してください。　０－９９９９９９９９９       ,                  ,"
        mXml画面定義.Xml商品 = "Dummy,商品*:         ,0001,009,0220,0332,0004,0001,0101,00001,0000,商品　　              ,000000001,0000000000000,9999999999999,0000000013,00000001,商品を設定してください。　０－９９９９９９９９９           ,                  ,"
        mXml画面定義.Xml得意先 = "Dummy,得意先*:     ,0000,010,0220,0554,0000,0001,0022,00001,0000,得意先　              ,000000001,0000000000000,9999999999999,0000000013,00000001,得意先を設定してください。　０－９９９９９９９９９         ,                  ,"
        mXml画面定義.Xml担当者 = "Dummy,担当者*:   　,0000,011,0220,0234,0000,0001,0014,00001,0000,担当者　　            ,000000001,0000000000000,0000000099999,0000000005,00000001,担当者を設定してください。　０－９９９９９９９９９         ,                  ,"
        mXml画面定義.Xmlクラス = "Dummy,クラス*:   　,0000,012,0220,0432,0008,0001,0023,00001,0000,クラス　　            ,000000001,0000000000000,0000000009999,0000000004,00000001,クラスを設定してください。　０－９９９９                   ,                  ,"
        mXml画面定義.Xml委託 = "Dummy,委託   :     　,0000,013,0220,0554,0000,0001,0999,00001,0000,委託　　　            ,000000001,0000000000000,0000000000009,0000000001,00000001,委託を設定してください。　０－９  　　               　　　,                  ,"
        mXml画面定義.Xmlレポート = "Dummy,レポート : ,0000,014,0220,0482,0009,0001,0999,00001,0000,レポート　            ,000000001,0000000000000,0000000009999,0000000004,00000001,レポート番号を設定してください。　０－９９９９  　　       ,                  ,"
        mXml画面定義.Xmlレジ = "Dummy,レジ番号 :     ,0000,015,0220,0480,0010,0001,0999,00001,0000,レジ番号　            ,000000001,0000000000000,0000000009999,0000000004,00000001,レジ番号を設定してください。　０－９９９９  　　      　　 ,                  ,"
        ' Check and option rows hold a use flag, the group label, X, Y, width and height, and then
        ' six blocks of enable flag, X, Y and caption at fields 7 to 30.
        mXml画面定義.Xmlチェック1 = "使用禁止,0,プリント店舗  ,220,520,590,062,1,152,024,個別店舗  ,1,388,024,店舗合計  ,0,588,024,NotUse    ,0,788,024,NotUse    ,0,588,024,NotUse    ,0,588,024,box6    ,,,"
        mXml画面定義.Xmlチェック2 = "使用禁止,0,プリント店舗  ,222,400,590,062,1,152,024,個別店舗  ,1,388,024,店舗合計  ,0,588,024,NotUse    ,0,788,024,NotUse    ,0,588,024,NotUse    ,0,588,024,box6    ,,,"
        ' For option group 1 only the first three captions are enabled ("1"); the fourth and later
        ' blocks carry flag 0.
        mXml画面定義.Xmlラジオ1 = "　Use     ,1,対象項目  　  ,020,114,190,180,1,040,040,部門範囲  ,1,040,080,商品指定  ,1,040,120,ﾒｰｶｰ指定  ,0,040,150,クラス別  ,0,588,024,NotUse    ,0,588,024,NotUse  ,,,"
        mXml画面定義.Xmlラジオ2 = "　使用禁止,0,対象カレンダー,020,114,190,220,1,040,040,部　門    ,1,040,080,商　品    ,1,040,120,メーカー  ,0,040,160,４半期    ,0,040,200,年　次    ,1,040,240,期間指定,,,"
        mXml画面定義.Xmlラジオ3 = "　Use     ,1,月範囲は      ,220,480,590,062,1,152,024,カレンダー,1,338,024,締日単位  ,0,040,110,NotUse    ,0,040,150,NotUse    ,0,040,190,NotUse    ,0,060,240,NotUse  ,,,"
        ' Header rows hold 30 caption fields after the placeholder; the converter reads fields 1
        ' to 30.
        mXml画面定義.Xml帳票ヘッダーA = "Dummy,    ,        ,         ,        ,        ,      ,日売上,        ,        ,      ,週売上,        ,        ,      ,月売上,,,,,,,,,,,,,,,,,"
        mXml画面定義.Xml帳票ヘッダーB = "Dummy,    ,        ,         ,        ,        ,      ,      ,        ,        ,      ,      ,        ,        ,      ,      ,,,,,,,,,,,,,,,,,"
        mXml画面定義.Xml帳票ヘッダーC = "Dummy,商品,商品名称,売上数量,売上金額,構成比,前年比,売上数量,売上金額,構成比,前年比,売上数量,売上金額,構成比,前年比,,,,,,,,,,,,,,,,,"
        mXml画面定義.Xml帳票ヘッダーD = "Dummy,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,"
        ' An empty printer name leaves the header slot unchanged in Shown and gives gstrPrinterNm
        ' an empty value.
        mXml画面定義.Xmlプリンター = ""

        '書き込み
        Dim sw As New System.IO.StreamWriter(mstrXml画面定義_File, False, Shift_JIS)
        serializer.Serialize(sw, mXml画面定義)
        sw.Close()

    End Sub

    ''' <summary>
    ''' Splits each definition row on commas and hands it to the converter for its kind. Item rows
    ''' go to gudt項目Data, check and option rows to their arrays, and headers to gudt帳票ヘッダー項目Data.
    ''' The printer name and the command line follow.
    ''' </summary>
    Private Sub subXml_to_項目Data()

        '呼び先
        gudt項目Data(0).mintHome = C_レポート

        'タイトル
        Dim strData() As String = Split(mXml画面定義.Xmlタイトル, ",")
        ' The title row goes into slot 0, and its Memo1 becomes gHeaderTitle in Shown. The
        ' conversion fills every field of the slot from the row, including mintHome.
        sub各項目定義変換処理(strData, 0)

        '店舗
        strData = Split(mXml画面定義.Xml店舗, ",")
        sub各項目定義変換処理(strData, C_店舗)

        '年月
        strData = Split(mXml画面定義.Xml年月, ",")
        sub各項目定義変換処理(strData, C_年月)

        '日付
        strData = Split(mXml画面定義.Xml日付, ",")
        sub各項目定義変換処理(strData, C_日付)

        '大分類
        strData = Split(mXml画面定義.Xml大分類, ",")
        sub各項目定義変換処理(strData, C_大分)

        '分類
        strData = Split(mXml画面定義.Xml分類, ",")
        sub各項目定義変換処理(strData, C_分類)

        '部門
        strData = Split(mXml画面定義.Xml部門, ",")
        sub各項目定義変換処理(strData, C_部門)

        '仕入先
        strData = Split(mXml画面定義.Xml仕入先, ",")
        sub各項目定義変換処理(strData, C_仕入先)

        'メーカー
        strData = Split(mXml画面定義.Xmlメーカー, ",")
        sub各項目定義変換処理(strData, C_メーカー)

        '商品
        strData = Split(mXml画面定義.Xml商品, ",")
        sub各項目定義変換処理(strData, C_商品)

        '得意先
        strData = Split(mXml画面定義.Xml得意先, ",")
        sub各項目定義変換処理(strData, C_得意先)

        '担当者
        strData = Split(mXml画面定義.Xml担当者, ",")
        sub各項目定義変換処理(strData, C_担当者)

        'クラス
        strData = Split(mXml画面定義.Xmlクラス, ",")
        sub各項目定義変換処理(strData, C_クラス)

        '委託
        strData = Split(mXml画面定義.Xml委託, ",")
        sub各項目定義変換処理(strData, C_委託)

        'レポート
        strData = Split(mXml画面定義.Xmlレポート, ",")
        sub各項目定義変換処理(strData, C_レポート)

        'レジ
        strData = Split(mXml画面定義.Xmlレジ, ",")
        sub各項目定義変換処理(strData, C_レジ)

        'チェック1
        strData = Split(mXml画面定義.Xmlチェック1, ",")
        ' Both check groups use the same field layout as the option groups, but they land in a
        ' separate array.
        subチェックボックス定義変換処理(strData, C_チェック1)

        'チェック2
        strData = Split(mXml画面定義.Xmlチェック2, ",")
        subチェックボックス定義変換処理(strData, C_チェック2)

        'ラジオ1
        strData = Split(mXml画面定義.Xmlラジオ1, ",")
        subラジオボックス定義変換処理(strData, C_ラジオ1)

        'ラジオ2
        strData = Split(mXml画面定義.Xmlラジオ2, ",")
        subラジオボックス定義変換処理(strData, C_ラジオ2)

        'ラジオ3
        strData = Split(mXml画面定義.Xmlラジオ3, ",")
        subラジオボックス定義変換処理(strData, C_ラジオ3)

        '帳票ヘッダー1
        strData = Split(mXml画面定義.Xml帳票ヘッダーA, ",")
        sub帳票ヘッダー項目定義変換処理(strData, C_ヘッダー1)

        '帳票ヘッダー2
        strData = Split(mXml画面定義.Xml帳票ヘッダーB, ",")
        sub帳票ヘッダー項目定義変換処理(strData, C_ヘッダー2)

        '帳票ヘッダー3
        strData = Split(mXml画面定義.Xml帳票ヘッダーC, ",")
        sub帳票ヘッダー項目定義変換処理(strData, C_ヘッダー3)

        '帳票ヘッダー4
        strData = Split(mXml画面定義.Xml帳票ヘッダーD, ",")
        sub帳票ヘッダー項目定義変換処理(strData, C_ヘッダー4)

        ' Held globally so the print path can see the chosen printer without reading the
        ' definition again.
        gstrPrinterNm = mXml画面定義.Xmlプリンター                      'プリンター名称

        'Command
        strData = Split(mstrCommand, ",")
        ' The command-line string is split on commas like the definition rows.
        subＣｏｍｍａｎｄ項目定義変換処理(strData)

    End Sub

    ''' <summary>
    ''' Copies up to five command-line fields into gudtCommandData slots 1 to 5, and further fields
    ''' are ignored. For example, "2,7" fills slot 1 with "2" and slot 2 with "7". An empty command
    ''' line splits into one empty field, so slot 1 becomes empty.
    ''' </summary>
    Private Sub subＣｏｍｍａｎｄ項目定義変換処理(ByVal strData() As String)
        Dim intI As Integer

        For intI = 0 To strData.GetUpperBound(0)
            Select Case intI
                Case 0
                    gudtCommandData(1).mstrConnand = strData(0)
                Case 1
                    gudtCommandData(2).mstrConnand = strData(1)
                Case 2
                    gudtCommandData(3).mstrConnand = strData(2)
                Case 3
                    gudtCommandData(4).mstrConnand = strData(3)
                Case 4
                    gudtCommandData(5).mstrConnand = strData(4)
                Case Else
            End Select
        Next

    End Sub


    ''' <summary>
    ''' Copies fields 1 to 30 into header names 1 to 30, so each header row must split into at least
    ''' 31 fields or an index error is raised.
    ''' </summary>
    Private Sub sub帳票ヘッダー項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)

        With gudt帳票ヘッダー項目Data(intI)
            .mstrHeaderNm1 = strData(1)
            .mstrHeaderNm2 = strData(2)
            .mstrHeaderNm3 = strData(3)
            .mstrHeaderNm4 = strData(4)
            .mstrHeaderNm5 = strData(5)
            .mstrHeaderNm6 = strData(6)
            .mstrHeaderNm7 = strData(7)
            .mstrHeaderNm8 = strData(8)
            .mstrHeaderNm9 = strData(9)
            .mstrHeaderNm10 = strData(10)
            .mstrHeaderNm11 = strData(11)
            .mstrHeaderNm12 = strData(12)
            .mstrHeaderNm13 = strData(13)
            .mstrHeaderNm14 = strData(14)
            .mstrHeaderNm15 = strData(15)
            .mstrHeaderNm16 = strData(16)
            .mstrHeaderNm17 = strData(17)
            .mstrHeaderNm18 = strData(18)
            .mstrHeaderNm19 = strData(19)
            .mstrHeaderNm20 = strData(20)
            .mstrHeaderNm21 = strData(21)
            .mstrHeaderNm22 = strData(22)
            .mstrHeaderNm23 = strData(23)
            .mstrHeaderNm24 = strData(24)
            .mstrHeaderNm25 = strData(25)
            .mstrHeaderNm26 = strData(26)
            .mstrHeaderNm27 = strData(27)
            .mstrHeaderNm28 = strData(28)
            .mstrHeaderNm29 = strData(29)
            .mstrHeaderNm30 = strData(30)
        End With

    End Sub

    ''' <summary>
    ''' Field 1 is the group's use flag, 2 its caption, 3 to 6 its location and size, and then
    ''' fields 7 to 30 give, for each of six boxes, an enable flag, X, Y and caption. CBool of "1"
    ''' and "0" gives True and False; any other text throws.
    ''' </summary>
    Private Sub subチェックボックス定義変換処理(ByVal strData() As String, ByVal intI As Integer)

        With gudtチェックボックス項目Data(intI)
            .mintFlag = CInt(strData(1))
            .mstrGbxNm = strData(2)

            .mintLocationX = CInt(strData(3))
            .mintLocationY = CInt(strData(4))
            .mintSizeWidth = CInt(strData(5))
            .mintSizeHeight = CInt(strData(6))

            .mblnchkNm1Flag = CBool(strData(7))
            .mintchkNm1_X = CInt(strData(8))
            .mintchkNm1_Y = CInt(strData(9))
            .mstrchkNm1 = strData(10)

            .mblnchkNm2Flag = CBool(strData(11))
            .mintchkNm2_X = CInt(strData(12))
            .mintchkNm2_Y = CInt(strData(13))
            .mstrchkNm2 = strData(14)

            .mblnchkNm3Flag = CBool(strData(15))
            .mintchkNm3_X = CInt(strData(16))
            .mintchkNm3_Y = CInt(strData(17))
            .mstrchkNm3 = strData(18)

            .mblnchkNm4Flag = CBool(strData(19))
            .mintchkNm4_X = CInt(strData(20))
            .mintchkNm4_Y = CInt(strData(21))
            .mstrchkNm4 = strData(22)

            .mblnchkNm5Flag = CBool(strData(23))
            .mintchkNm5_X = CInt(strData(24))
            .mintchkNm5_Y = CInt(strData(25))
            .mstrchkNm5 = strData(26)

            .mblnchkNm6Flag = CBool(strData(27))
            .mintchkNm6_X = CInt(strData(28))
            .mintchkNm6_Y = CInt(strData(29))
            .mstrchkNm6 = strData(30)

        End With

    End Sub

    ''' <summary>
    ''' Same field layout and rules as the check-box converter, written into the option array
    ''' instead.
    ''' </summary>
    Private Sub subラジオボックス定義変換処理(ByVal strData() As String, ByVal intI As Integer)

        With gudtラジオボックス項目Data(intI)
            .mintFlag = CInt(strData(1))
            .mstrGbxNm = strData(2)

            .mintLocationX = CInt(strData(3))
            .mintLocationY = CInt(strData(4))
            .mintSizeWidth = CInt(strData(5))
            .mintSizeHeight = CInt(strData(6))

            .mblnchkNm1Flag = CBool(strData(7))
            .mintchkNm1_X = CInt(strData(8))
            .mintchkNm1_Y = CInt(strData(9))
            .mstrchkNm1 = strData(10)

            .mblnchkNm2Flag = CBool(strData(11))
            .mintchkNm2_X = CInt(strData(12))
            .mintchkNm2_Y = CInt(strData(13))
            .mstrchkNm2 = strData(14)

            .mblnchkNm3Flag = CBool(strData(15))
            .mintchkNm3_X = CInt(strData(16))
            .mintchkNm3_Y = CInt(strData(17))
            .mstrchkNm3 = strData(18)

            .mblnchkNm4Flag = CBool(strData(19))
            .mintchkNm4_X = CInt(strData(20))
            .mintchkNm4_Y = CInt(strData(21))
            .mstrchkNm4 = strData(22)

            .mblnchkNm5Flag = CBool(strData(23))
            .mintchkNm5_X = CInt(strData(24))
            .mintchkNm5_Y = CInt(strData(25))
            .mstrchkNm5 = strData(26)

            .mblnchkNm6Flag = CBool(strData(27))
            .mintchkNm6_X = CInt(strData(28))
            .mintchkNm6_Y = CInt(strData(29))
            .mstrchkNm6 = strData(30)

        End With

    End Sub

    ''' <summary>
    ''' Maps item-row fields 1 to 18 onto the named members, in the order of the columns in the 名称
    ''' row. Each row must split into at least 19 fields, and every numeric field must parse.
    ''' InitFrom and InitTo use CLng because values such as 9999999999999 exceed Integer.
    ''' </summary>
    Private Sub sub各項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)

        With gudt項目Data(intI)
            .mstrName = strData(1)                         'Name
            .mintFlag = CInt(strData(2))                   'Flag
            .mintKey = CInt(strData(3))                    'Key
            .mintPosX = CInt(strData(4))                   'PosX
            .mintPosY = CInt(strData(5))                   'PosY
            .mintIndex = CInt(strData(6))                  'Inde
            .mintTabStop = CInt(strData(7))                'Tabs
            .mintHome = CInt(strData(8))                   'Home
            .mintOrder = CInt(strData(9))                  'Order
            .mintNoteFlag = CInt(strData(10))      'Note
            .mstrNoteContents = strData(11)        'NoteContents
            .mintToTxtFlag = CInt(strData(12))    'ToTxtFlag
            .mlngInitFrom = CLng(strData(13))            'InitFrom
            .mlngInitTo = CLng(strData(14))      'InitTo
            .mintNnsMaxByte = CInt(strData(15))      'NnsMaxByte
            .mintCopyFlag = CInt(strData(16))                       'CopyFlag
            .mstrMemo1 = strData(17)                           'Memo1
            .mstrMemo2 = strData(18)                              'Meno2
        End With

    End Sub
#End Region

#Region "集計明細"
    Private Sub subＣＳＶ書出処理()
        Dim intCSV_Write_Status As Integer
        With gobjCommDB
            If .FncGET_MSG(26, 26) = True Then
                gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
            End If
        End With
        gFrmプリント範囲.CntFP.cntsubFP_Disp(5)

        gobjCommDB.mstrCSV_Write_Title = Replace(gHeaderTitle, "　", "") & "ＣＳＶ書出し"
        If gintIniCSV_WRITE_Last = 1 Then
            gobjCommDB.mstrCSV_Write_Path = gstrIniCSV_WRITE_PATHLast
        Else
            gobjCommDB.mstrCSV_Write_Path = gstrIniCSV_WRITE_PATH
        End If

        gobjCommDB.mstrCSV_Write_Name = Replace(gHeaderTitle, "　", "") & "_" & gstrPGMID & ".csv"
        gobjCommDB.mstrCSV_Write_Filter = "CSVファイル(*.csv)|*.CSV"
        gobjCommDB.mstrCSV_Write_Filter_Chk = ".CSV"
        gobjCommDB.pfcCSV_Write_Main()

        intCSV_Write_Status = gobjCommDB.mintCSV_Write_Status

        If intCSV_Write_Status = 0 Then

            'CSV関係
            If fncCSV_Write_Head() = False Then
                Exit Sub
            End If

            If fncCSV_Write_Item() = False Then
                Exit Sub
            End If

            With gobjCommDB
                If .FncGET_MSG(27, 27) = True Then
                    gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
            End With
            gFrmプリント範囲.CntFP.cntsubFP_Disp(5)

            gstrIniCSV_WRITE_PATHLast = gobjCommDB.mstrCSV_Write_Path

        ElseIf intCSV_Write_Status = 1 Then
            With gobjCommDB
                If .FncGET_MSG(21, 21) = True Then
                    gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
            End With
            gFrmプリント範囲.CntFP.cntsubFP_Disp(5)
        ElseIf intCSV_Write_Status = 2 Then
            With gobjCommDB
                If .FncGET_MSG(22, 22) = True Then
                    gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
            End With
            gFrmプリント範囲.CntFP.cntsubFP_Disp(5)
        Else
            With gobjCommDB
                If .FncGET_MSG(20, 20) = True Then
                    gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
            End With
            gFrmプリント範囲.CntFP.cntsubFP_Disp(5)
        End If

    End Sub

    '----------------------------------------------
    'タイトル呼出し
    '----------------------------------------------
    Private Function fncCSV_Write_Head() As Boolean
        Dim strWk_Item As String

        strWk_Item = Replace(gHeaderTitle, "　", "") & "(" & gstrPGMID & ")" & vbNewLine
        If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, False, strWk_Item) = True Then
            If fncCSV_Write_Title() = False Then
                fncCSV_Write_Head = False
            Else
                fncCSV_Write_Head = True
            End If
        Else
            With gobjCommDB
                If .FncGET_MSG(20, 20) = True Then
                    MsgBox(.mstrMsg_1)
                End If
            End With
            fncCSV_Write_Head = False

        End If
    End Function

    '----------------------------------------------
    'タイトル１行目の見出し部分の書き込み用
    '----------------------------------------------
    Private Function fncCSV_Write_Title() As Boolean
        Dim strWk_Item As String

        strWk_Item = "店舗,店舗名称,伝票日付,時刻,Reg,伝票番号,区分,"
        strWk_Item = strWk_Item & "行,商品コード,仕入先,部門,名　称,"
        strWk_Item = strWk_Item & "数量,原単価,売単価,値引,売上合計,税抜売上,原価合計"

        If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, True, strWk_Item) = True Then

            fncCSV_Write_Title = True
        Else
            With gobjCommDB
                If .FncGET_MSG(20, 20) = True Then
                    MsgBox(.mstrMsg_1)
                End If
            End With
            fncCSV_Write_Title = False
        End If
    End Function

    '----------------------------------------------
    '明細部の書き込み用
    '----------------------------------------------
    Private Function fncCSV_Write_Item() As Boolean

    End Function

    ''' <summary>
    ''' DATE is the primary key, so Rows.Find can look up a day by its yyyyMMdd integer. The other
    ''' four columns are Decimal totals defaulting to 0.
    ''' </summary>
    Private Sub subMainDataTable_Set()

        gdtbMain.Clear()
        Dim dclKey(0) As DataColumn    'プライマリーキー設定用に宣言
        dclKey(0) = gdtbMain.Columns.Add("DATE", GetType(System.Int32))
        gdtbMain.Columns("DATE").DefaultValue = 0
        gdtbMain.PrimaryKey = dclKey   'プライマリーキーの設定

        gdtbMain.Columns.Add("KYAKU", GetType(System.Decimal))
        gdtbMain.Columns("KYAKU").DefaultValue = 0
        gdtbMain.Columns.Add("KOSU", GetType(System.Decimal))
        gdtbMain.Columns("KOSU").DefaultValue = 0
        gdtbMain.Columns.Add("URKEI", GetType(System.Decimal))
        gdtbMain.Columns("URKEI").DefaultValue = 0
        gdtbMain.Columns.Add("SORI", GetType(System.Decimal))
        gdtbMain.Columns("SORI").DefaultValue = 0
    End Sub

    ''' <summary>
    ''' Feeds every row of the summary form's output table into gdtbMain, adding sales quantity,
    ''' amount and the SORI value by date.
    ''' </summary>
    Private Sub subdtbData_To_dtbMain_Syori_1()
        Dim intI As Integer

        With gFrm集計明細
            For intI = 0 To .gudtOutTable_1.Rows.Count - 1
                '汎用呼出し
                Call subRowData_Syori_1(.gudtOutTable_1.Rows(intI))
            Next

        End With

    End Sub

    ''' <summary>
    ''' Same walk as the sales version, but it adds only the customer count, from KYAKU_KSUU.
    ''' </summary>
    Private Sub subdtbData_To_dtbMain_Syori_2()
        Dim intI As Integer

        With gFrm集計明細
            For intI = 0 To .gudtOutTable_1.Rows.Count - 1
                '汎用呼出し
                Call subRowData_Syori_2(.gudtOutTable_1.Rows(intI))
            Next

        End With

    End Sub

    ''' <summary>
    ''' Reads the date and three sales figures from a summary row into the shared gItemData, then
    ''' adds them to the gdtbMain row with that date. subMain_Table_Date_set has already created one
    ''' row for every day of the period, so only dates outside the period find no row.
    ''' </summary>
    Private Sub subRowData_Syori_1(ByVal dROW As DataRow)
        Dim enuKey(0) As Object 'プライマリキー設定時に使用(0から始まる)
        Dim dRowFind As DataRow

        gItemData.intDate = dROW.Item("GDATE")
        gItemData.decKosu = dROW.Item("URIALL_KOSU")
        gItemData.decUrkei = dROW.Item("URIALL_URKEI")
        gItemData.decSori = dROW.Item("URIALL_SORI")


        enuKey(0) = gItemData.intDate
        dRowFind = gdtbMain.Rows.Find(enuKey)

        ' A date outside the seeded period is skipped without error.
        If dRowFind Is Nothing Then
        Else
            Call subMain_Update_1(dRowFind)
        End If

    End Sub

    ''' <summary>
    ''' Reads the customer count into gItemData and adds it to the matching day row; as with sales,
    ''' dates outside the seeded period are skipped.
    ''' </summary>
    Private Sub subRowData_Syori_2(ByVal dROW As DataRow)
        Dim enuKey(0) As Object 'プライマリキー設定時に使用(0から始まる)
        Dim dRowFind As DataRow

        gItemData.intDate = dROW.Item("GDATE")
        gItemData.decKyaku = dROW.Item("KYAKU_KSUU")


        enuKey(0) = gItemData.intDate
        dRowFind = gdtbMain.Rows.Find(enuKey)

        If dRowFind Is Nothing Then
        Else
            Call subMain_Update_2(dRowFind)
        End If

    End Sub

    Private Sub subMain_Insert_1()
        Dim dRow As DataRow = gdtbMain.NewRow()

        dRow.Item("DATE") = gItemData.intDate
        dRow.Item("KYAKU") = 0
        dRow.Item("KOSU") = 0
        dRow.Item("URKEI") = 0
        dRow.Item("SORI") = 0

        Call subMain_Update_1(dRow)

        gdtbMain.Rows.Add(dRow)

    End Sub

    ''' <summary>
    ''' Accumulates rather than assigns, so several summary rows for one date sum up. For example,
    ''' quantities 3 and 4 on the same day give 7.
    ''' </summary>
    Private Sub subMain_Update_1(ByVal rowFind As DataRow)

        rowFind.Item("KOSU") = CDec(rowFind.Item("KOSU")) + gItemData.decKosu
        rowFind.Item("URKEI") = CDec(rowFind.Item("URKEI")) + gItemData.decUrkei
        rowFind.Item("SORI") = CDec(rowFind.Item("SORI")) + gItemData.decSori
    End Sub

    Private Sub subMain_Insert_2()
        Dim dRow As DataRow = gdtbMain.NewRow()

        dRow.Item("DATE") = gItemData.intDate
        dRow.Item("KYAKU") = 0
        dRow.Item("KOSU") = 0
        dRow.Item("URKEI") = 0
        dRow.Item("SORI") = 0

        Call subMain_Update_2(dRow)

        gdtbMain.Rows.Add(dRow)

    End Sub

    Private Sub subMain_Update_2(ByVal rowFind As DataRow)

        rowFind.Item("KYAKU") = CDec(rowFind.Item("KYAKU")) + gItemData.decKyaku
    End Sub

    ''' <summary>
    ''' Reacts to a change of the target option. It first lets the form settle its items, fills an
    ''' empty base month from the start date, and then switches off the fields that do not apply to
    ''' the chosen target.
    ''' </summary>
    Private Sub sub条件変更(ByVal int条件 As Integer)

        With gFrmプリント範囲

            'エラーACTION処理済み項目をACTION
            .sub画面項目セット処理()

            ' A month of 0 (after removing the slash) is replaced by gintSTART_Date / 100, which
            ' drops the two day digits and keeps year and month. Text that is not numeric would
            ' throw in CInt here.
            If CInt(Replace(.txt年月From.Text, "/", "")) = 0 Then
                .txt年月From.Text = Format(gintSTART_Date / 100, "0000/00")
            End If
            ' 部門範囲 drops the product and maker fields. 商品指定 drops the maker and both To fields,
            ' leaving one department and one product. メーカー指定 drops the product and the maker To
            ' field.
            Select Case int条件
                Case C_RBN1_1           '部門範囲

                    .sub商品_Off()
                    .subメーカー_Off()


                Case C_RBN1_2           '商品指定

                    .subメーカー_Off()
                    .sub部門To_Off()
                    .sub商品To_Off()


                Case C_RBN1_3           'メーカー指定

                    .sub商品_Off()
                    .subメーカーTo_Off()

            End Select

        End With

    End Sub

    ''' <summary>
    ''' Handles every key or option code raised by the print-range or calendar form. It resets the
    ''' progress bar and message first, then dispatches on e. After any branch it clears
    ''' mblnChk_Cancel so the next key press starts fresh.
    ''' </summary>
    Public Sub gFrmプリント範囲_Out(ByVal e As Integer)
        Dim intRtn As Integer = 0
        ' A new report form is created on each call and disposed only in the branches that show
        ' it.
        Dim frmRptPrint As mFrmRptPrint = New mFrmRptPrint()
        Dim frm設定 As FrmMT2181_設定

        With gFrmプリント範囲
            .CntFP.mcntFPintPbar(1) = 0
            .CntFP.cntsubFP_Disp(6)
            .CntFP.mcntFPstrMsg = ""
            .CntFP.cntsubFP_Disp(5)

            Select Case e
                Case C_F設定            '設定
                    ' The settings dialog is modal; after it closes the key bar is redrawn.
                    frm設定 = New FrmMT2181_設定
                    frm設定.ShowDialog()
                    frm設定.Dispose()
                    frm設定 = Nothing

                    .CntFP.cntsubFP_Disp(1)
                Case C_F終了
                    ' The staff number chosen on the print-range form is copied back so FormClosed
                    ' saves it. Closing both forms ends the ShowDialog in Shown.
                    glngIni担当者 = .glngIni担当者
                    .Close()
                    Me.Close()
                Case C_F印刷            'プレビュー表示
                    ' The window image is captured before the report form opens, so the image
                    ' shows the calendar or range screen as it was when the key was pressed.
                    Call subScreenImage_Get()
                    gintPrintType = 1
                    frmRptPrint.ShowDialog()
                    frmRptPrint.Dispose()
                    frmRptPrint = Nothing
                Case C_F即印刷
                    Call subScreenImage_Get()
                    gintPrintType = 2
                    frmRptPrint.ShowDialog()
                    frmRptPrint.Dispose()
                    frmRptPrint = Nothing
                Case C_FＰＤＦ          'PDFファイル作成

                    Call subScreenImage_Get()
                    ' The report form opens in PDF mode only when the save dialog returned status
                    ' 0. Cancel or error statuses just leave their message on the key bar.
                    intRtn = subPDFFile_Out()

                    If intRtn = 0 Then
                        gintPrintType = 3
                        frmRptPrint.ShowDialog()
                        frmRptPrint.Dispose()
                        frmRptPrint = Nothing
                    End If

                Case C_FＣＳＶ          'CSVファイル作成
                Case C_F実行
                    ' Execute: validate, zero the calendar arrays, run all queries, and show the
                    ' calendar only if at least one row came back. The arrays accumulate with +=,
                    ' so skipping the reset would add the figures of the previous run.
                    If fnc実行条件チェック() = True Then

                        'カレンダーデータの明示的初期化
                        Call sub配列の初期化()
                        Call subプリント実行処理()
                        If mdecRec_Cnt > 0 Then
                            Call subカレンダー実行()
                            ' Redraws the key bar after the calendar dialog returns.
                            .CntFP.cntsubFP_Disp(1)
                        End If
                    End If
                Case C_RBN1_1, C_RBN1_2, C_RBN1_3
                    Call sub条件変更(e)
            End Select

            .mblnChk_Cancel = False

        End With

    End Sub

    ''' <summary>
    ''' Sends Alt+PrintScreen so Windows copies the active window to the clipboard, then saves that
    ''' bitmap as ScreenImage.bmp. When the clipboard holds no bitmap, nothing is saved.
    ''' </summary>
    Private Sub subScreenImage_Get()

        Dim clipboardData As IDataObject
        Dim bmp As Bitmap

        ' アクティブ（最前面）なウインドウのイメージをクリップボードに取得する
        SendKeys.SendWait("%{PRTSC}")

        'クリップボードにデータが存在する場合
        clipboardData = Clipboard.GetDataObject()
        If clipboardData.GetDataPresent(DataFormats.Bitmap) Then

            'クリップボードに格納されているデータをBitmapへキャスト
            bmp = CType(clipboardData.GetData(DataFormats.Bitmap), Bitmap)
            'Bitmapの保存 (フォーマットはBMP)
            If gobjCommDB.gintSYS_TYPE = 0 Then
                ' Relative paths resolve against the current directory. When gintSYS_TYPE is not
                ' 0, the file goes under the LOCALUSER folder named by the user id.
                bmp.Save("ScreenImage.bmp", Imaging.ImageFormat.Bmp)
            Else
                bmp.Save("LOCALUSER\" & gobjCommDB.gstrUSER_ID & "\ScreenImage.bmp", Imaging.ImageFormat.Bmp)
            End If
            bmp.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' Returns True unless the print-range form reports an input error. It also sets gint締日 for the
    ''' run, so it must come before subプリント実行処理.
    ''' </summary>
    Private Function fnc実行条件チェック() As Boolean

        fnc実行条件チェック = True

        With gFrmプリント範囲
            '－07-より最終日に締め日は依存する。
            If .rbn3_1.Checked = True Then
                ' With the calendar-month option, 99 is passed on as the closing day. The other
                ' option uses the closing day from the system master, so the same base month can
                ' cover different day ranges.
                gint締日 = 99               '最終日
            Else
                gint締日 = gobjSystm.mudtSYSTM(0).mintSIME
            End If

            ' On an input error, message 17 goes to the key bar and the run stops before any
            ' query.
            If .mblnERR_On = True Then
                With gobjCommDB
                    If .FncGET_MSG(17, 17) = True Then
                        gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                .CntFP.cntsubFP_Disp(5)
                fnc実行条件チェック = False
                Exit Function
            End If
        End With
    End Function

#Region "カレンダー部分作成"
    ''' <summary>
    ''' Zeroes day slots 1 to 33 (days, the month total in 32, the prior-year total in 33) and month
    ''' slots 1 to 11. Later steps only add to these slots.
    ''' </summary>
    Private Sub sub配列の初期化()

        Dim intI As Integer

        With Frmカレンダー
            For intI = 1 To 33
                .udtDay_Data(intI).intKyaku = 0
                .udtDay_Data(intI).intKosu = 0
                .udtDay_Data(intI).lngUrkei = 0
                .udtDay_Data(intI).intSori = 0
            Next
            For intI = 1 To 11
                .udtMonth_Data(intI).intYyyymm = 0
                .udtMonth_Data(intI).intKosu = 0
                .udtMonth_Data(intI).lngUrkei = 0
            Next

        End With
    End Sub

    ''' <summary>
    ''' Copies the chosen range and target from the print-range form onto the calendar form, sets
    ''' its title and print type, logs the display, and opens it modally with the week start, fiscal
    ''' start and closing day.
    ''' </summary>
    Private Sub subカレンダー実行()
        With Frmカレンダー
            ' Everything is made visible first and then hidden to match the print-range form, so
            ' visibility left over from an earlier run does not carry over.
            .lbl店舗から.Visible = True
            .txt店舗To.Visible = True
            .lbl店舗NmTo.Visible = True
            .lbl部門から.Visible = True
            .txt部門To.Visible = True
            .lbl部門NmTo.Visible = True
            .lblCond.Visible = True
            .txtCond.Visible = True
            .lblCondNm.Visible = True
        End With

        With gFrmプリント範囲

            If .txt店舗To.Visible = False Then
                Frmカレンダー.lbl店舗から.Visible = False
                Frmカレンダー.txt店舗To.Visible = False
                Frmカレンダー.lbl店舗NmTo.Visible = False
            End If
            If .txt部門To.Visible = False Then
                Frmカレンダー.lbl部門から.Visible = False
                Frmカレンダー.txt部門To.Visible = False
                Frmカレンダー.lbl部門NmTo.Visible = False
            End If
            ''フラグチェック
            With Frmカレンダー
                ' Labels are copied with the required-item marker * replaced by a space.
                .lbl店舗.Text = Replace(gFrmプリント範囲.lbl店舗.Text, "*", " ")
                .txt店舗From.Text = gFrmプリント範囲.txt店舗From.Text
                .lbl店舗NmFrom.Text = gFrmプリント範囲.lbl店舗NmFrom.Text
                ' With no store To field, the single store is shown as both ends of the range.
                If gFrmプリント範囲.txt店舗To.Visible = False Then
                    .txt店舗To.Text = gFrmプリント範囲.txt店舗From.Text
                    .lbl店舗NmTo.Text = gFrmプリント範囲.lbl店舗NmFrom.Text
                Else
                    .txt店舗To.Text = gFrmプリント範囲.txt店舗To.Text
                    .lbl店舗NmTo.Text = gFrmプリント範囲.lbl店舗NmTo.Text
                End If
                .lbl年月.Text = Replace(gFrmプリント範囲.lbl年月.Text, "*", " ")
                .txt年月From.Text = gFrmプリント範囲.txt年月From.Text

                .lbl部門.Text = Replace(gFrmプリント範囲.lbl部門.Text, "*", " ")
                .txt部門From.Text = gFrmプリント範囲.txt部門From.Text
                .lbl部門NmFrom.Text = gFrmプリント範囲.lbl部門NmFrom.Text
                .txt部門To.Text = gFrmプリント範囲.txt部門To.Text
                .lbl部門NmTo.Text = gFrmプリント範囲.lbl部門NmTo.Text


                ' The title is the enabled caption of option group 1 plus "売上カレンダー表". Only one of
                ' the three options is checked at a time, so exactly one of these blocks applies.
                If gFrmプリント範囲.rbn1_1.Checked = True Then          '部門指定
                    .gstrTitleName = gudtラジオボックス項目Data(C_ラジオ1).mstrchkNm1.TrimEnd & "売上" & _
                        "カレンダー表"
                    Frmカレンダー.lblCond.Visible = False
                    Frmカレンダー.txtCond.Visible = False
                    Frmカレンダー.lblCondNm.Visible = False
                    Frmカレンダー.mintPType = C_P部門売上                                   '売上カレンダー
                End If
                If gFrmプリント範囲.rbn1_2.Checked = True Then          '商品指定
                    .gstrTitleName = gudtラジオボックス項目Data(C_ラジオ1).mstrchkNm2.TrimEnd & "売上" & _
                        "カレンダー表"
                    Frmカレンダー.lblCond.Text = Replace(gFrmプリント範囲.lbl商品.Text, "*", " ")
                    Frmカレンダー.txtCond.Text = gFrmプリント範囲.txt商品From.Text
                    Frmカレンダー.lblCondNm.Text = gFrmプリント範囲.lbl商品NmFrom.Text
                    Frmカレンダー.mintPType = C_P商品売上                                   '売上カレンダー
                    ' When the product name is still empty, it is looked up by company, product
                    ' code and the displayed store range. The code and store texts must be numeric
                    ' or the conversions throw.
                    If Frmカレンダー.lblCondNm.Text = "" Then
                        gobjSyohn.mintKaisya = gintIni会社
                        gobjSyohn.mlngCd = CLng(Frmカレンダー.txtCond.Text)
                        gobjSyohn.mintTenpo_S = CInt(Frmカレンダー.txt店舗From.Text)
                        gobjSyohn.mintTenpo_E = CInt(Frmカレンダー.txt店舗To.Text)
                        gobjSyohn.FncSyohn_Check_Tenpo()
                        Frmカレンダー.lblCondNm.Text = gobjSyohn.mstrSyohn_Name
                    End If
                End If
                If gFrmプリント範囲.rbn1_3.Checked = True Then          'メーカー指定
                    .gstrTitleName = gudtラジオボックス項目Data(C_ラジオ1).mstrchkNm3.TrimEnd & "売上" & _
                    "カレンダー表"
                    Frmカレンダー.lblCond.Text = Replace(gFrmプリント範囲.lblメーカー.Text, "*", " ")
                    Frmカレンダー.txtCond.Text = gFrmプリント範囲.txtメーカーFrom.Text
                    Frmカレンダー.lblCondNm.Text = gFrmプリント範囲.lblメーカーNmFrom.Text
                    Frmカレンダー.mintPType = C_Pメーカー売上                                   '売上カレンダー
                End If
            End With
        End With

        ' Writes a log line with the calendar title and the staff number, formatted without
        ' leading zeros.
        gobjCommDB.psbログ出力(Frmカレンダー.gstrTitleName & "を表示しました。,担当者 : " & _
                                Format(gFrmプリント範囲.glngIni担当者, "#############0"))

        With Frmカレンダー
            .gintIni週開始曜日 = gintIni週開始曜日
            .mint期首 = gint期首
            .mint締日 = gint締日
            .ShowDialog()
        End With
    End Sub

    Private Sub sub客数取得_Main(ByVal int期間 As Integer)
        Dim drowGet As DataRow
        Dim intI As Integer

        With gFrm集計明細
            .sub取得_new()
            .sub明細_new()
            .gPara取得(39).blnGetFlag = True            '客数
            .gPara明細(6).blnGetFlag = True            '客数

            .sub基本Group_new()
            .subGroup_new()
            .gPara基本(3).intGroup = 0                 '店舗
            .gPara基本(6).intGroup = 1                 '部門
            .gudtOutTable_1.Clear()
            .ShowDialog()

            '１レコード取得
            For intI = 0 To .gudtOutTable_1.Rows.Count - 1
                drowGet = .gudtOutTable_1.Rows(intI)
                Call subdtbDataTable_To_dtbKyaku(int期間, 1, drowGet)
            Next

            .sub基本Group_new()
            .subGroup_new()
            .gPara基本(3).intGroup = 0                 '店舗
            .gPara基本(5).intGroup = 1                 '分類
            .gudtOutTable_1.Clear()
            .ShowDialog()

            '１レコード取得
            For intI = 0 To .gudtOutTable_1.Rows.Count - 1
                drowGet = .gudtOutTable_1.Rows(intI)
                Call subdtbDataTable_To_dtbKyaku(int期間, 2, drowGet)
            Next

            .sub基本Group_new()
            .subGroup_new()
            .gPara基本(3).intGroup = 0                 '店舗
            .gPara基本(4).intGroup = 1                 '大分類
            .gudtOutTable_1.Clear()
            .ShowDialog()

            '１レコード取得
            For intI = 0 To .gudtOutTable_1.Rows.Count - 1
                drowGet = .gudtOutTable_1.Rows(intI)
                Call subdtbDataTable_To_dtbKyaku(int期間, 3, drowGet)
            Next

            .sub基本Group_new()
            .subGroup_new()
            .gPara基本(3).intGroup = 0                 '店舗
            .gudtOutTable_1.Clear()
            .ShowDialog()

            '１レコード取得
            For intI = 0 To .gudtOutTable_1.Rows.Count - 1
                drowGet = .gudtOutTable_1.Rows(intI)
                Call subdtbDataTable_To_dtbKyaku(int期間, 4, drowGet)
            Next
        End With

    End Sub

    Private Sub subdtbDataTable_To_dtbKyaku(ByVal int期間 As Integer, ByVal intType As Integer, ByVal dROW As DataRow)

    End Sub

    ''' <summary>
    ''' Fills the summary form's shared filter parameters for one query: date range, store range
    ''' and, depending on the target option, department, product or maker. Callers run subPara_new
    ''' first, then this, then set the query-specific columns before ShowDialog.
    ''' </summary>
    Private Sub sub集計明細_共通項目作成()

        With gFrm集計明細

            .gintDataTableNo = 1               'Table_1を使用
            .gintBaraType = 0                  '全部
            .gblnFrmDisp = True                '画面起動する
            .gintTanaDate = 0
            ' The summary form runs minimized and is told to show itself. Each ShowDialog then
            ' performs the query and returns with the rows in table 1.
            .WindowState = FormWindowState.Minimized

            ' The callers in subプリント実行処理 replace this hint text before every query.
            .gParaヒント(4).strHinto = " /*+ INDEX(urtzm urtzm_idx_1) */ "

            ' Store filter. When the processing store is 99999 and the range is 0 to 99999 or
            ' more, the filter is left off. Otherwise the typed range is used. Any other
            ' processing store fixes both ends to that store, for example store 12 filters 12 to
            ' 12.
            If gudt項目Data(C_店舗).mintFlag = 1 Then
                If gintIni処理店舗 = 99999 Then
                    If CLng(gFrmプリント範囲.txt店舗From.Text) = 0 And _
                            CLng(gFrmプリント範囲.txt店舗To.Text) >= 99999 Then
                        .gPara基本(3).blnWhereFlag = False
                    Else
                        .gPara基本(3).blnWhereFlag = True
                        .gPara基本(3).lngFrom = CLng(gFrmプリント範囲.txt店舗From.Text)
                        .gPara基本(3).lngTo = CLng(gFrmプリント範囲.txt店舗To.Text)
                    End If
                Else
                    '処理店舗が選択されてように変更(1997/05/21)
                    .gPara基本(3).blnWhereFlag = True
                    .gPara基本(3).lngFrom = gintIni処理店舗
                    .gPara基本(3).lngTo = gintIni処理店舗

                End If

            End If

            ' The date filter always applies and spans gdtmS_Date to gdtmE_Date as yyyyMMdd
            ' numbers, so subDate_get must run before this.
            .gPara基本(1).blnWhereFlag = True
            '基準日付の現在日付処理順から昇順のソート順へ変更
            .gPara基本(1).lngFrom = CLng(Format(gdtmS_Date, "yyyyMMdd"))
            .gPara基本(1).lngTo = CLng(Format(gdtmE_Date, "yyyyMMdd"))

            ' A department range of 0 to 9999 or more counts as everything and leaves the filter
            ' off.
            If gFrmプリント範囲.rbn1_1.Checked = True Then              '部門指定
                If gudt項目Data(C_部門).mintFlag = 1 Then
                    If CLng(gFrmプリント範囲.txt部門From.Text) = 0 And _
                            CLng(gFrmプリント範囲.txt部門To.Text) >= 9999 Then
                    Else
                        .gPara基本(C_部門).blnWhereFlag = True
                        .gPara基本(C_部門).lngFrom = CLng(gFrmプリント範囲.txt部門From.Text)
                        .gPara基本(C_部門).lngTo = CLng(gFrmプリント範囲.txt部門To.Text)

                    End If

                End If
            End If

            If gFrmプリント範囲.rbn1_2.Checked = True Then              '商品指定
                If gudt項目Data(C_部門).mintFlag = 1 Then
                    ' In product mode only the department From is used. A nonzero value filters on
                    ' that single department; 0 means no department filter.
                    If CLng(gFrmプリント範囲.txt部門From.Text) <> 0 Then
                        .gPara基本(C_部門).blnWhereFlag = True
                        .gPara基本(C_部門).lngFrom = CLng(gFrmプリント範囲.txt部門From.Text)
                        .gPara基本(C_部門).lngTo = CLng(gFrmプリント範囲.txt部門From.Text)
                    End If
                End If

                ' The product code goes into parameter slot 10, with From and To both set to the one
                ' code.
                If gudt項目Data(C_商品).mintFlag = 1 Then
                    .gPara基本(10).blnWhereFlag = True
                    .gPara基本(10).lngFrom = CLng(gFrmプリント範囲.txt商品From.Text)
                    .gPara基本(10).lngTo = CLng(gFrmプリント範囲.txt商品From.Text)

                End If
            End If
            If gFrmプリント範囲.rbn1_3.Checked = True Then              'メーカー指定
                If gudt項目Data(C_部門).mintFlag = 1 Then
                    If CLng(gFrmプリント範囲.txt部門From.Text) = 0 And _
                           CLng(gFrmプリント範囲.txt部門To.Text) >= 9999 Then
                    Else
                        .gPara基本(C_部門).blnWhereFlag = True
                        .gPara基本(C_部門).lngFrom = CLng(gFrmプリント範囲.txt部門From.Text)
                        .gPara基本(C_部門).lngTo = CLng(gFrmプリント範囲.txt部門To.Text)

                    End If

                End If

                ' In maker mode, both ends of the maker filter take the From value.
                If gudt項目Data(C_メーカー).mintFlag = 1 Then
                    .gPara基本(C_メーカー).blnWhereFlag = True
                    .gPara基本(C_メーカー).lngFrom = CLng(gFrmプリント範囲.txtメーカーFrom.Text)
                    .gPara基本(C_メーカー).lngTo = CLng(gFrmプリント範囲.txtメーカーFrom.Text)

                End If
            End If
        End With
    End Sub

#End Region

#Region "プリント処理"

    ''' <summary>
    ''' Asks for a PDF file name through the common CSV save routine, with a PDF filter and a name
    ''' built from the calendar header title without spaces. It shows the message matching the
    ''' status and returns the status.
    ''' </summary>
    Private Function subPDFFile_Out() As Integer
        Dim intCSV_Write_Status As Integer

        gobjCommDB.mstrCSV_Write_Title = Replace(Replace(Frmカレンダー.CntHP.mcntHP_NAME(0), "　", ""), " ", "") & "ＰＤＦ書出し"
        gobjCommDB.mstrCSV_Write_Path = gstrIniPDF_PATH

        gobjCommDB.mstrCSV_Write_Name = Replace(Replace(Frmカレンダー.CntHP.mcntHP_NAME(0), "　", ""), " ", "") & "_" & gstrPGMID & ".PDF"
        gobjCommDB.mstrCSV_Write_Filter = "PDFファイル(*.pdf)|*.PDF"
        gobjCommDB.mstrCSV_Write_Filter_Chk = ".PDF"
        gobjCommDB.pfcCSV_Write_Main()

        intCSV_Write_Status = gobjCommDB.mintCSV_Write_Status

        ' Status 0 is success (message 29), 1 and 2 give their own messages, and any other value
        ' falls back to message 20. The caller continues only on 0.
        If intCSV_Write_Status = 0 Then
            With gobjCommDB
                If .FncGET_MSG(29, 29) = True Then
                    gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
            End With
            gFrmプリント範囲.CntFP.cntsubFP_Disp(5)
        ElseIf intCSV_Write_Status = 1 Then
            With gobjCommDB
                If .FncGET_MSG(21, 21) = True Then
                    gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
            End With
            gFrmプリント範囲.CntFP.cntsubFP_Disp(5)
        ElseIf intCSV_Write_Status = 2 Then
            With gobjCommDB
                If .FncGET_MSG(23, 23) = True Then
                    gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
            End With
            gFrmプリント範囲.CntFP.cntsubFP_Disp(5)
        Else
            With gobjCommDB
                If .FncGET_MSG(20, 20) = True Then
                    gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
            End With
            gFrmプリント範囲.CntFP.cntsubFP_Disp(5)
        End If
        Return intCSV_Write_Status

    End Function
    ''' <summary>
    ''' Runs the whole data collection for one execute. It covers current-period sales by date,
    ''' current-period customers by date, prior-year sales and customers for the same month, and
    ''' totals for each of the 11 months before. It stops at the first cancelled query after
    ''' subErr_Syori.
    ''' </summary>
    Private Sub subプリント実行処理()
        Dim dtmPreBaseDate As DateTime         '前年基本処理日付格納用
        Dim dtmDate As DateTime       '処理日付格納用
        Dim intI As Integer
        Dim strSortName As String = "DATE"                           'ソート順用
        Dim dvwMain As DataView


        mintStepCo = 1
        With gFrmプリント範囲

            '処理件数初期化処理
            .CntFP.mcntFPintPbar(0) = 16
            .CntFP.mcntFPintPbar(1) = mintStepCo
            .CntFP.cntsubFP_Disp(6)
            With gobjCommDB
                If .FncGET_MSG(37, 37) = True Then
                    gFrmプリント範囲.CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
            End With
            gFrmプリント範囲.CntFP.cntsubFP_Disp(5)


            '個別店舗・全店判別用ＳＥＴ
            gblnItemTenpo = gFrmプリント範囲.chk1_1.Checked
            gblnAllTenpo = gFrmプリント範囲.chk1_2.Checked

            '今期########################################################################
            'マスタークリア
            gdtbMain.Clear()
            gdtbKyaku.Clear()
            '全データＧＥＴ件数クリア
            mdecRec_Cnt = 0

            '対象年月処理
            Call subDate_get(CInt(Replace(gFrmプリント範囲.txt年月From.Text, "/", "")))
            Call subMain_Table_Date_set()

            '集計明細パラメータクリア
            gFrm集計明細.subPara_new()

            ' The parameters are reset for every query, and the common filters come back before
            ' the query-specific columns are added.
            Call sub集計明細_共通項目作成()
            '共通項目作成


            '今期データの集計

            mintStepCo = mintStepCo + 1
            .CntFP.mcntFPintPbar(1) = mintStepCo
            .CntFP.cntsubFP_Disp(6)

            With gFrm集計明細

                .gParaヒント(4).strHinto = " /* +INDEX(urtzm_idx_2) */ "
                ' Grouped by the date slot, so each output row is one day's sales.
                .gPara基本(1).intGroup = 0                 '基準日付
                .gPara取得(51).blnGetFlag = True            '売上
                .gPara明細(1).blnGetFlag = True            '日付
                .gPara明細(4).blnGetFlag = True            '売上数量
                .gPara明細(7).blnGetFlag = True            '売上構成比

                .ShowDialog()
                ' gblnCancel set by the summary form aborts the run. The rows are counted only
                ' when it is False.
                If .gblnCancel = False Then
                    mdecRec_Cnt = mdecRec_Cnt + .gudtOutTable_1.Rows.Count
                Else
                    Call subErr_Syori()
                    Exit Sub
                End If

            End With
            ' The day's sales are added into the seeded rows of gdtbMain.
            Call subdtbData_To_dtbMain_Syori_1()
            '集計明細

            mintStepCo = mintStepCo + 1
            .CntFP.mcntFPintPbar(1) = mintStepCo
            .CntFP.cntsubFP_Disp(6)
            With gFrm集計明細

                .gParaヒント(4).strHinto = " /* +INDEX(urtzm_idx_2) */ "
                .gPara基本(1).intGroup = 0                 '基準日付
                ' The second query reuses the date grouping for customer counts, which are added
                ' into the same day rows.
                .gPara取得(39).blnGetFlag = True            '客数  

                .gPara明細(6).blnGetFlag = True            '客数

                .ShowDialog()
                If .gblnCancel = False Then
                    mdecRec_Cnt = mdecRec_Cnt + .gudtOutTable_1.Rows.Count
                Else
                    Call subErr_Syori()
                    Exit Sub
                End If

            End With

            Call subdtbData_To_dtbMain_Syori_2()
            ' Sorting the default view does not reorder gdtbMain.Rows. The array copy that follows
            ' walks Rows in insertion order, which is already ascending by date because the rows
            ' were seeded day by day.
            dvwMain = gdtbMain.DefaultView
            dvwMain.Sort = strSortName

            ' Day slot n receives the nth seeded day, and slot 32 gets the period total.
            Call subDatatable_To_配列()
            '前年データの集計

            Call subDate_get(CInt(Replace(gFrmプリント範囲.txt年月From.Text, "/", "")) - 100)

            ' The call above subtracted 100 from the yyyyMM value, which lowers only the year, so
            ' the same month one year earlier is the new period for the next two queries.
            mintStepCo = mintStepCo + 1
            .CntFP.mcntFPintPbar(1) = mintStepCo
            .CntFP.cntsubFP_Disp(6)

            '集計明細パラメータクリア
            gFrm集計明細.subPara_new()

            Call sub集計明細_共通項目作成()
            '共通項目作成


            With gFrm集計明細                                               '売上
                '集計明細

                .gParaヒント(4).strHinto = " /* +INDEX(urtzm_idx_2) */ "
                ' Prior-year rows are grouped by store, not by date, because only their total is
                ' needed. Every row is summed into day slot 33.
                .gPara基本(3).intGroup = 0                 '店舗
                .gPara取得(51).blnGetFlag = True            '売上
                .gPara明細(1).blnGetFlag = True            '日付
                .gPara明細(4).blnGetFlag = True            '売上数量
                .gPara明細(7).blnGetFlag = True            '売上構成比
                .ShowDialog()
                If .gblnCancel = False Then
                    mdecRec_Cnt = mdecRec_Cnt + .gudtOutTable_1.Rows.Count
                Else
                    Call subErr_Syori()
                    Exit Sub
                End If
            End With

            Call subDatatable_To_配列_昨年_1()

            mintStepCo = mintStepCo + 1
            .CntFP.mcntFPintPbar(1) = mintStepCo
            .CntFP.cntsubFP_Disp(6)

            '前年データの集計

            '集計明細パラメータクリア
            gFrm集計明細.subPara_new()

            Call sub集計明細_共通項目作成()
            '共通項目作成


            With gFrm集計明細                                               '客数
                '集計明細

                .gParaヒント(4).strHinto = " /* +INDEX(urtzm_idx_2) */ "
                .gPara基本(3).intGroup = 0                 '店舗
                .gPara取得(39).blnGetFlag = True            '客数

                .gPara明細(6).blnGetFlag = True            '客数
                .ShowDialog()
                If .gblnCancel = False Then
                    mdecRec_Cnt = mdecRec_Cnt + .gudtOutTable_1.Rows.Count
                Else
                    Call subErr_Syori()
                    Exit Sub
                End If
            End With

            ' After the prior-year customers are added to slot 33, the current period is restored
            ' as the base for the monthly loop.
            Call subDatatable_To_配列_昨年_2()
            Call subDate_get(CInt(Replace(gFrmプリント範囲.txt年月From.Text, "/", "")))

            dtmDate = gdtmS_Date
            ' Months back from 1 to 11. Each pass runs one sales query and stores its total in
            ' udtMonth_Data at the same index.
            For intI = 1 To 11

                mintStepCo = mintStepCo + 1
                .CntFP.mcntFPintPbar(1) = mintStepCo
                .CntFP.cntsubFP_Disp(6)

                ' The month offset is taken from the current period's start date. The
                ' date-management object then turns it into a fiscal month through Fnc日付範囲取得, and
                ' that month becomes the query period.
                dtmPreBaseDate = dtmDate.AddMonths(-intI)

                '年月範囲の算出
                With gobj日付管理
                    .mintStartDate = CInt(Format(dtmPreBaseDate, "yyyyMMdd"))
                    .mintEndDate = .mintStartDate
                    .Fnc日付範囲取得()
                    Call subDate_get(.mintStart年月度)
                End With

                Call gFrm集計明細.subPara_new()

                'サーチ
                Call sub集計明細_共通項目作成()
                'パラメータに共通処理を加える。
                '集計明細をオープンする


                '集計処理
                With gFrm集計明細                                               '売上
                    '集計明細

                    .gParaヒント(4).strHinto = " /* +INDEX(urtzm_idx_2) */ "
                    .gPara基本(3).intGroup = 0                 '店舗
                    .gPara取得(51).blnGetFlag = True            '売上
                    .gPara明細(1).blnGetFlag = True            '日付
                    .gPara明細(4).blnGetFlag = True            '売上数量
                    .ShowDialog()

                    If .gblnCancel = False Then


                        mdecRec_Cnt = mdecRec_Cnt + .gudtOutTable_1.Rows.Count


                    Else
                        Call subErr_Syori()
                        Exit Sub
                    End If
                End With

                ' The month's rows are summed into month slot intI together with the yyyyMM it
                ' covers.
                Call subDatatable_To_配列_月毎(gobj日付管理.mintStart年月度, intI)
            Next


            .CntFP.mcntFPintPbar(1) = 0
            .CntFP.cntsubFP_Disp(6)
            .CntFP.mcntFPstrMsg = ""
            .CntFP.cntsubFP_Disp(5)

            ' When every query returned nothing, message 15 is shown and focus goes back to the
            ' first editable field. mdecRec_Cnt stays 0, so the caller does not open the calendar.
            If mdecRec_Cnt = 0 Then
                '件数０の場合の処理
                With gobjCommDB
                    If .FncGET_MSG(15, 15) = True Then
                        MsgBox(.mstrMsg_1)
                    End If
                End With

                If .txt店舗From.Enabled = True Then
                    .txt店舗From.Focus()
                Else
                    .txt日付From.Focus()
                End If
                .CntFP.mcntFPintPbar(1) = 0
                .CntFP.cntsubFP_Disp(6)
            End If
        End With

    End Sub


    ''' <summary>
    ''' Turns a yyyyMM value into the first and last dates of that month under the current fiscal
    ''' start and closing day, storing them in gdtmS_Date and gdtmE_Date. The yyyyMMdd integers are
    ''' formatted as 0000/00/00 text and then converted to dates.
    ''' </summary>
    Private Sub subDate_get(ByVal intSouYyyyMm As Integer)

        With gobj日付管理
            'WKの決算期を配列にセット
            .mint期首 = gint期首
            .mint締日 = gint締日
            .mintStart年月度 = intSouYyyyMm
            .mintEnd年月度 = intSouYyyyMm
            .Fnc年月範囲取得()
            gdtmS_Date = Format(.mintStart月日付, "0000/00/00")
            gdtmE_Date = Format(.mintEnd月日付, "0000/00/00")

        End With

    End Sub

    ''' <summary>
    ''' Seeds gdtbMain with one zeroed row for each day from gdtmS_Date to gdtmE_Date inclusive. A
    ''' period whose end is 30 days after its start gives intM 30 and 31 rows.
    ''' </summary>
    Private Sub subMain_Table_Date_set()
        Dim drowTable As DataRow
        Dim intI As Integer
        Dim intM As Integer
        intM = gdtmE_Date.Subtract(gdtmS_Date).Days
        For intI = 0 To intM
            drowTable = gdtbMain.NewRow
            drowTable.Item("DATE") = CInt(Format(gdtmS_Date.AddDays(intI), "yyyyMMdd"))
            drowTable.Item("KYAKU") = 0
            drowTable.Item("KOSU") = 0
            drowTable.Item("URKEI") = 0
            drowTable.Item("SORI") = 0
            gdtbMain.Rows.Add(drowTable)

        Next

    End Sub

    ''' <summary>
    ''' Copies gdtbMain row by row into day slots starting at 1 and adds each value into slot 32.
    ''' The values pass through CInt, so they must fit a 32-bit integer; fractions round to the
    ''' nearest even number.
    ''' </summary>
    Private Sub subDatatable_To_配列()
        Dim drowTable As DataRow
        Dim intI As Integer = 0
        With Frmカレンダー
            For Each drowTable In gdtbMain.Rows
                intI = intI + 1
                .udtDay_Data(intI).intKyaku = CInt(drowTable.Item("KYAKU").ToString())
                .udtDay_Data(intI).intKosu = CInt(drowTable.Item("KOSU").ToString())
                .udtDay_Data(intI).lngUrkei = CInt(drowTable.Item("URKEI").ToString())
                .udtDay_Data(intI).intSori = CInt(drowTable.Item("SORI").ToString())

                ' Slot 32 starts at zero after sub配列の初期化, so it ends as the total over all days of
                ' the period.
                .udtDay_Data(32).intKyaku = .udtDay_Data(32).intKyaku + CInt(drowTable.Item("KYAKU").ToString())
                .udtDay_Data(32).intKosu = .udtDay_Data(32).intKosu + CInt(drowTable.Item("KOSU").ToString())
                .udtDay_Data(32).lngUrkei = .udtDay_Data(32).lngUrkei + CInt(drowTable.Item("URKEI").ToString())
                .udtDay_Data(32).intSori = .udtDay_Data(32).intSori + CInt(drowTable.Item("SORI").ToString())
            Next
        End With

    End Sub

    ''' <summary>
    ''' Adds every prior-year sales row into day slot 33 as one combined total. Customer counts for
    ''' the same slot come from the next method.
    ''' </summary>
    Private Sub subDatatable_To_配列_昨年_1()
        Dim drowGCalen As DataRow

        With Frmカレンダー
            For Each drowGCalen In gFrm集計明細.gudtOutTable_1.Rows

                .udtDay_Data(33).intKosu = .udtDay_Data(33).intKosu + CInt(drowGCalen.Item("URIALL_KOSU").ToString())
                .udtDay_Data(33).lngUrkei = .udtDay_Data(33).lngUrkei + CInt(drowGCalen.Item("URIALL_URKEI").ToString())
                .udtDay_Data(33).intSori = .udtDay_Data(33).intSori + CInt(drowGCalen.Item("URIALL_SORI").ToString())
            Next
        End With


    End Sub

    ''' <summary>
    ''' Adds prior-year customer counts from the current output table into slot 33.
    ''' </summary>
    Private Sub subDatatable_To_配列_昨年_2()
        Dim drowGCalen As DataRow

        With Frmカレンダー
            For Each drowGCalen In gFrm集計明細.gudtOutTable_1.Rows

                .udtDay_Data(33).intKyaku = .udtDay_Data(33).intKyaku + CInt(drowGCalen.Item("KYAKU_KSUU").ToString())
            Next
        End With

    End Sub
    ''' <summary>
    ''' Records the month a slot covers and adds the quantity and amount of every output row of that
    ''' month's query into it. The slot is expected to be zero on entry, as sub配列の初期化 leaves it.
    ''' </summary>
    Private Sub subDatatable_To_配列_月毎(ByVal intYyyyMm As Integer, ByVal intI As Integer)
        Dim drowGCalen As DataRow
        With Frmカレンダー
            .udtMonth_Data(intI).intYyyymm = intYyyyMm

            For Each drowGCalen In gFrm集計明細.gudtOutTable_1.Rows

                .udtMonth_Data(intI).intKosu = .udtMonth_Data(intI).intKosu + CInt(drowGCalen.Item("URIALL_KOSU").ToString())
                .udtMonth_Data(intI).lngUrkei = .udtMonth_Data(intI).lngUrkei + CInt(drowGCalen.Item("URIALL_URKEI").ToString())
            Next
        End With


    End Sub



    ''' <summary>
    ''' Reports a failed or cancelled query, zeroes the row total so the caller skips the calendar,
    ''' and clears the progress bar and message. The caller exits right after.
    ''' </summary>
    Private Sub subErr_Syori()

        MsgBox("エラーが発生しましたので、処理を中止してください。")

        mdecRec_Cnt = 0


        With gFrmプリント範囲
            .CntFP.mcntFPintPbar(1) = 0
            .CntFP.cntsubFP_Disp(6)
            .CntFP.mcntFPstrMsg = ""
            .CntFP.cntsubFP_Disp(5)

        End With

    End Sub

#End Region

#End Region

End Class
