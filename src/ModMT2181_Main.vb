'共通変数（MT2181 月間売上ｶﾚﾝﾀﾞｰ表）
Public Module ModMT2181_Main

    '画面定義の各項目（0:タイトル 1～15:各項目）
    Public Structure udt項目Data
        ''' <summary>
        ''' Read by Frmプリント範囲: the trimmed name is the caption, PosX and PosY place the row,
        ''' mintIndex becomes TabIndex, mintTabStop = 1 enables tabbing, mintNnsMaxByte sizes the
        ''' box and mstrMemo1 is shown on entry.
        ''' </summary>
        Public mstrName As String
        Public mintFlag As Integer                  '1:表示・使用
        Public mintKey As Integer
        Public mintPosX As Integer
        Public mintPosY As Integer
        Public mintIndex As Integer
        Public mintTabStop As Integer
        Public mintHome As Integer
        Public mintOrder As Integer
        Public mintNoteFlag As Integer
        Public mstrNoteContents As String
        Public mintToTxtFlag As Integer             '1:To 側あり
        ''' <summary>
        ''' Min and max of both boxes of the item; the From box starts at mlngInitFrom and the To
        ''' box at mlngInitTo.
        ''' </summary>
        Public mlngInitFrom As Long                 '範囲・初期値
        Public mlngInitTo As Long
        Public mintNnsMaxByte As Integer
        Public mintCopyFlag As Integer
        Public mstrMemo1 As String                  '入力時のメッセージ
        Public mstrMemo2 As String
    End Structure

    'チェックボックス・ラジオボタンの各グループ（選択肢 1～6）
    Public Structure udtボックス項目Data
        ''' <summary>
        ''' The group shows when this is 1; each option's Flag shows it, _Chk checks it at load, and
        ''' its X and Y place it inside the group; subボックス配置 reads options 1 to 3.
        ''' </summary>
        Public mintFlag As Integer
        Public mstrGbxNm As String
        Public mintLocationX As Integer
        Public mintLocationY As Integer
        Public mintSizeWidth As Integer
        Public mintSizeHeight As Integer
        Public mblnchkNm1Flag As Boolean
        Public mintchkNm1_X As Integer
        Public mintchkNm1_Y As Integer
        Public mstrchkNm1 As String
        Public mblnchkNm1_Chk As Boolean
        Public mblnchkNm2Flag As Boolean
        Public mintchkNm2_X As Integer
        Public mintchkNm2_Y As Integer
        Public mstrchkNm2 As String
        Public mblnchkNm2_Chk As Boolean
        Public mblnchkNm3Flag As Boolean
        Public mintchkNm3_X As Integer
        Public mintchkNm3_Y As Integer
        Public mstrchkNm3 As String
        Public mblnchkNm3_Chk As Boolean
        Public mblnchkNm4Flag As Boolean
        Public mintchkNm4_X As Integer
        Public mintchkNm4_Y As Integer
        Public mstrchkNm4 As String
        Public mblnchkNm4_Chk As Boolean
        Public mblnchkNm5Flag As Boolean
        Public mintchkNm5_X As Integer
        Public mintchkNm5_Y As Integer
        Public mstrchkNm5 As String
        Public mblnchkNm5_Chk As Boolean
        Public mblnchkNm6Flag As Boolean
        Public mintchkNm6_X As Integer
        Public mintchkNm6_Y As Integer
        Public mstrchkNm6 As String
        Public mblnchkNm6_Chk As Boolean
    End Structure

    Public Structure udt帳票ヘッダー項目Data
        Public mstrHeaderNm1 As String
        Public mstrHeaderNm2 As String
        Public mstrHeaderNm3 As String
        Public mstrHeaderNm4 As String
        Public mstrHeaderNm5 As String
        Public mstrHeaderNm6 As String
        Public mstrHeaderNm7 As String
        Public mstrHeaderNm8 As String
        Public mstrHeaderNm9 As String
        Public mstrHeaderNm10 As String
        Public mstrHeaderNm11 As String
        Public mstrHeaderNm12 As String
        Public mstrHeaderNm13 As String
        Public mstrHeaderNm14 As String
        Public mstrHeaderNm15 As String
        Public mstrHeaderNm16 As String
        Public mstrHeaderNm17 As String
        Public mstrHeaderNm18 As String
        Public mstrHeaderNm19 As String
        Public mstrHeaderNm20 As String
        Public mstrHeaderNm21 As String
        Public mstrHeaderNm22 As String
        Public mstrHeaderNm23 As String
        Public mstrHeaderNm24 As String
        Public mstrHeaderNm25 As String
        Public mstrHeaderNm26 As String
        Public mstrHeaderNm27 As String
        Public mstrHeaderNm28 As String
        Public mstrHeaderNm29 As String
        Public mstrHeaderNm30 As String
    End Structure

    Public Structure udtCommandData
        Public mstrConnand As String
    End Structure

    '集計結果の一行
    Public Structure udtItemData
        Public intDate As Integer
        Public decKyaku As Decimal
        Public decKosu As Decimal
        Public decUrkei As Decimal
        Public decSori As Decimal
    End Structure

    '共通クラス・マスター
    Public gobjCommDB As New cls共通.mClsCommDB
    Public gobjTenpo As New cls共通.mClsTenpo
    Public gobjDbnri As New cls共通.mClsDbnri
    Public gobjBunri As New cls共通.mClsBunri
    Public gobjBumon As New cls共通.mClsBumon
    Public gobjTanto As New cls共通.mClsTanto
    Public gobjSiire As New cls共通.mClsSiire
    Public gobjMaker As New cls共通.mClsMaker
    Public gobjSyohn As New cls共通.mClsSyohn
    Public gobjKmf As New cls共通.mClsKmf
    Public gobjClass As New cls共通.mClsClass
    Public gobjEigyo As New cls共通.mClsEigyo
    Public gobjRegmf As New cls共通.mClsRegmf
    Public gobjSystm As New cls共通.mClsSystm
    Public gobj日付管理 As New cls共通.mCls日付管理

    'フォーム
    Public gFrmMs_Get As New cls共通.FrmMs_Get
    Public gFrm集計明細 As New cls共通.Frm集計明細
    ''' <summary>
    ''' Created with the module, so FrmMT2181_設定 reaches the definition file name and header panel
    ''' through this instance.
    ''' </summary>
    Public gFrmプリント範囲 As New Frmプリント範囲
    Public Frmカレンダー As New FrmMT2181_カレンダー

    ''' <summary>
    ''' Frmプリント範囲 has its own mcnnMate field, which hides this connection inside that form.
    ''' </summary>
    Public mcnnMate As New Npgsql.NpgsqlConnection                'プログラム共通の接続
    Public gdtbMain As New DataTable
    Public gdtbKyaku As New DataTable

    '画面定義・作業データ
    Public gudt項目Data(15) As udt項目Data
    ''' <summary>
    ''' Slots 0 to 2 here and 0 to 3 below; the range form uses check group 1 and radio groups 1 and
    ''' 3.
    ''' </summary>
    Public gudtチェックボックス項目Data(2) As udtボックス項目Data
    Public gudtラジオボックス項目Data(3) As udtボックス項目Data
    Public gudt帳票ヘッダー項目Data(4) As udt帳票ヘッダー項目Data
    Public gudtCommandData(5) As udtCommandData
    Public gItemData As udtItemData

    Public gstrVER As String
    Public gstrAPL_PATH As String
    Public gHeaderTitle As String
    ''' <summary>
    ''' Preselected in FrmMT2181_設定, which writes back the chosen name, blank for none; direct print
    ''' tries this first, then gstrIniプリンター, then the default printer.
    ''' </summary>
    Public gstrPrinterNm As String                                 '帳票プリンター（画面定義）

    'INI
    Public gintIni会社 As Integer
    Public gintIni店舗 As Integer
    Public gstrIni名称 As String
    Public gintIni端末 As Integer
    Public gstrIni端末名称 As String
    ''' <summary>
    ''' Frmプリント範囲 copies this on Load; its Shift+F1 change does not write back here.
    ''' </summary>
    Public glngIni担当者 As Long
    Public gintInt複数起動 As Integer
    Public gstrIniオラクル As String
    Public gstrIniCSV_READ_PATH As String
    Public gstrIniCSV_READ_PATHLast As String
    Public gintIniCSV_READ_Last As Integer
    Public gstrIniCSV_WRITE_PATH As String
    Public gstrIniCSV_WRITE_PATHLast As String
    Public gintIniCSV_WRITE_Last As Integer
    Public gstrIniEXCEL_PATH As String
    Public gstrIniPDF_PATH As String
    Public gstrIniLOG_PATH As String
    Public gstrIniLOG As String
    Public gintIni端末Level As Integer
    Public gintIni担当Level As Integer
    Public gintIniメンテMode As Integer
    Public gblnIni実行chk As Boolean
    Public gintIniSuperPassWord As Integer
    Public gintIniPrintNo As Integer
    Public gintIni検索 As Integer
    Public gintIni処理店舗 As Integer
    Public gstrIniプリンター As String
    Public gintIni週開始曜日 As Integer

    Public gintSTART_Date As Integer                               'yyyymmdd
    Public gintSTART_Time As Integer
    Public gint期首 As Integer
    Public gint締日 As Integer                                     '99:月末
    ''' <summary>
    ''' mFrmRptPrint branches on this; any other value prints nothing, yet that form still closes.
    ''' </summary>
    Public gintPrintType As Integer                                '1:プレビュー 2:即印字 3:PDF
    Public gdtmS_Date As Date                                      '集計期間
    Public gdtmE_Date As Date
    Public gblnItemTenpo As Boolean                                '個別店舗
    Public gblnAllTenpo As Boolean                                 '店舗合計

End Module
