'フォーム処理（プリント範囲）
Imports System.Globalization

''' <summary>
''' Range-entry form that lays out From/To boxes and option groups from the screen-definition
''' arrays, shows master names beside code boxes, colours invalid boxes, and reports function keys
''' and target-item radio choices through Frmプリント範囲_Out.
''' </summary>
Public Class Frmプリント範囲

#Region "変数定義"
    ''' <summary>
    ''' F キー番号（Shift は +12）、または対象項目ラジオの 31～33。
    ''' </summary>
    Public Event Frmプリント範囲_Out(ByVal e As Integer)

    Public mstr画面定義_File As String
    ''' <summary>
    ''' Inside this form these public fields hide the module-level ones of the same names, so the
    ''' definition arrays below must be assigned before the form loads, because Load indexes them at
    ''' once.
    ''' </summary>
    Public mcnnMate As Npgsql.NpgsqlConnection
    Public gobjCommDB As cls共通.mClsCommDB
    '画面定義（mFrmMT2181 と同じ配列を共有する）
    Public gudt項目Data() As udt項目Data
    Public gudtチェックボックス項目Data() As udtボックス項目Data
    Public gudtラジオボックス項目Data() As udtボックス項目Data
    Public gudtCommandData() As udtCommandData
    Public Fkey(24) As Boolean                                     '各キーの使用可否
    ''' <summary>
    ''' While True, txt_Leave skips validation; CntFP_cntFkey_Down sets it after checking the active
    ''' box itself and just before raising the event.
    ''' </summary>
    Public mblnChk_Cancel As Boolean                               'T:Fキー処理中（項目チェックしない）
    ''' <summary>
    ''' Cleared at the start of every sub項目チェック and set again by any box shown in error, so it
    ''' reflects only the latest full check.
    ''' </summary>
    Public mblnERR_On As Boolean                                   'T:表示中の項目にエラーあり
    ''' <summary>
    ''' Copied from ModMT2181_Main on Load; a Shift+F1 change updates only this copy.
    ''' </summary>
    Public glngIni担当者 As Long

    ''' <summary>
    ''' Shift+F1 arrives as 1 + 12 = 13 from the KeyDown handler.
    ''' </summary>
    Private Const C_F担当 As Integer = 13
    ''' <summary>
    ''' The radio index 0 to 2 is added to this, giving 31, 32 or 33.
    ''' </summary>
    Private Const C_RBN1_1 As Integer = 31
    Private Const C_店舗 As Integer = 1
    Private Const C_年月 As Integer = 2
    Private Const C_日付 As Integer = 3
    Private Const C_部門 As Integer = 6
    Private Const C_メーカー As Integer = 8
    Private Const C_商品 As Integer = 9
    Private Const C_チェック1 As Integer = 1
    Private Const C_ラジオ1 As Integer = 1
    Private Const C_ラジオ3 As Integer = 3

    '項目ごとの画面部品（見出し・From・From名称・To・To名称）
    Private Structure udt画面項目
        ''' <summary>
        ''' For 年月 and 日付 only lbl and txtFrom are filled; a Nothing txtTo marks a single-value
        ''' item, and the routines here test it before touching the To side or the name labels.
        ''' </summary>
        Dim lbl As Label
        Dim txtFrom As NnsTextBox.NnsTextBox
        Dim lblNmFrom As Label
        Dim txtTo As NnsTextBox.NnsTextBox
        Dim lblNmTo As Label
    End Structure

    ''' <summary>
    ''' Sized by the highest item number, so indexes 0 to 9 exist and slots 0, 4, 5 and 7 stay
    ''' empty.
    ''' </summary>
    Private mudt画面項目(C_商品) As udt画面項目
    Private mint項目() As Integer = {C_店舗, C_年月, C_日付, C_部門, C_メーカー, C_商品}
#End Region

    Public Sub New()
        Dim intNo As Integer

        InitializeComponent()
        mudt画面項目(C_店舗) = New udt画面項目 With {.lbl = lbl店舗, .txtFrom = txt店舗From, .lblNmFrom = lbl店舗NmFrom, .txtTo = txt店舗To, .lblNmTo = lbl店舗NmTo}
        mudt画面項目(C_年月) = New udt画面項目 With {.lbl = lbl年月, .txtFrom = txt年月From}
        mudt画面項目(C_日付) = New udt画面項目 With {.lbl = lbl日付, .txtFrom = txt日付From}
        mudt画面項目(C_部門) = New udt画面項目 With {.lbl = lbl部門, .txtFrom = txt部門From, .lblNmFrom = lbl部門NmFrom, .txtTo = txt部門To, .lblNmTo = lbl部門NmTo}
        mudt画面項目(C_メーカー) = New udt画面項目 With {.lbl = lblメーカー, .txtFrom = txtメーカーFrom, .lblNmFrom = lblメーカーNmFrom, .txtTo = txtメーカーTo, .lblNmTo = lblメーカーNmTo}
        mudt画面項目(C_商品) = New udt画面項目 With {.lbl = lbl商品, .txtFrom = txt商品From, .lblNmFrom = lbl商品NmFrom, .txtTo = txt商品To, .lblNmTo = lbl商品NmTo}
        For Each intNo In mint項目
            ' The Tag carries the item number so the shared Enter/Leave handlers and sub項目確認 can
            ' find the definition from the sender alone.
            mudt画面項目(intNo).txtFrom.Tag = intNo
            If mudt画面項目(intNo).txtTo IsNot Nothing Then mudt画面項目(intNo).txtTo.Tag = intNo
        Next
    End Sub

#Region "フォームイベント"
    Private Sub Frmプリント範囲_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim intNo As Integer

        glngIni担当者 = ModMT2181_Main.glngIni担当者
        For Each intNo In mint項目
            ' Layout sets each box's text to its initial range end, so the names shown afterwards
            ' are looked up from those initial codes.
            sub項目配置(intNo)
        Next
        sub画面項目セット処理()
        For Each intNo In mint項目
            sub名称表示(intNo)
        Next
        ' 対象項目の初期選択で Frmプリント範囲_Out(31～33) が上がり、年月と入力項目が決まる
        subボックス配置(gudtチェックボックス項目Data(C_チェック1), gbxチェック1, chk1_1, chk1_2)
        subボックス配置(gudtラジオボックス項目Data(C_ラジオ3), gbxラジオ3, rbn3_1, rbn3_2)
        ' CheckedChanged fires only when a value actually changes, so if the definition checks
        ' none of these three buttons, no 31 to 33 event is raised at load.
        subボックス配置(gudtラジオボックス項目Data(C_ラジオ1), gbxラジオ1, rbn1_1, rbn1_2, rbn1_3)
    End Sub

    Private Sub Frmプリント範囲_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If txt店舗From.Enabled = True Then txt店舗From.Focus() Else txt年月From.Focus()
    End Sub

    ''' <summary>
    ''' F1～F12 は F キー番号、Shift 付きは 13～24 としてパネルへ渡す。
    ''' </summary>
    Private Sub Frmプリント範囲_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F12 Then
            ' Keys.F1 is 112, so F1 gives 1 and F12 gives 12; with Shift held 12 is added, e.g.
            ' Shift+F3 becomes 15.
            CntFP.cntFkey_Down_Chk(CInt(e.KeyCode) - 111 + If(e.Shift, 12, 0))
            e.Handled = True
        End If
    End Sub
#End Region

#Region "ファンクションキーイベント"
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        ' Key 13 is handled here and never forwarded; every other key is validated first, so
        ' mblnERR_On is current when the listener receives it.
        If e = C_F担当 Then
            sub担当者変更()
            Exit Sub
        End If
        '入力中の項目も確かめてから渡す
        If TypeOf ActiveControl Is NnsTextBox.NnsTextBox Then
            ' A function key does not move focus, so the box being typed in has had no Leave check
            ' yet; it is checked here directly, which also rechecks the whole screen.
            sub項目確認(ActiveControl)
        Else
            sub項目チェック()
        End If
        mblnChk_Cancel = True
        RaiseEvent Frmプリント範囲_Out(e)
    End Sub

    Public Sub subFkey_Function()
        Dim intI As Integer

        For intI = 1 To 24
            CntFP.mcntFPintF_FUNC(intI) = Fkey(intI)
        Next
        CntFP.cntsubFP_Disp(1)
    End Sub

    '担当者の変更（Shift+F1）
    Private Sub sub担当者変更()
        Dim strCd As String
        Dim lngCd As Long

        ' InputBox returns an empty string on Cancel as well as on blank input, and both leave the
        ' current person unchanged; the default shows the current code padded to five digits, e.g.
        ' 123 as 00123.
        strCd = InputBox("担当者コードを入力してください。", Me.Text, Format(glngIni担当者, "00000"))
        If strCd = "" Then Exit Sub

        ' A non-numeric entry and an unknown code both end at the same not-registered message;
        ' only a confirmed code updates the header and the form's copy.
        If Long.TryParse(strCd, lngCd) = True Then
            gobjTanto.mlngCd = lngCd
            If gobjTanto.FncTanto_Check() = True Then
                glngIni担当者 = lngCd
                CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "00000")
                CntHP.mcntHP_Disp()
                CntFP.mcntFPstrMsg = "担当者：" & gobjTanto.mstrTanto_Name
                CntFP.cntsubFP_Disp(5)
                Exit Sub
            End If
        End If
        CntFP.mcntFPstrMsg = "担当者コード " & strCd & " は登録されていません。"
        CntFP.cntsubFP_Disp(5)
    End Sub
#End Region

#Region "画面項目"
    '画面定義の位置・見出し・桁数・範囲（範囲の両端が初期値）
    Private Sub sub項目配置(ByVal intNo As Integer)
        Dim intWidth As Integer

        With gudt項目Data(intNo)
            ' Same width as the text boxes set in sub入力欄設定, 9 pixels per byte plus 10; e.g. 4
            ' bytes gives 46.
            intWidth = .mintNnsMaxByte * 9 + 10
            mudt画面項目(intNo).lbl.Text = .mstrName.TrimEnd
            mudt画面項目(intNo).lbl.SetBounds(.mintPosX, .mintPosY, 130, 22)
            sub入力欄設定(mudt画面項目(intNo).txtFrom, intNo, .mintPosX + 130, .mlngInitFrom)
            If mudt画面項目(intNo).txtTo Is Nothing Then Exit Sub
            ' With PosX 20 and width 46: caption 20 to 150, From box from 150, From name at 200,
            ' To box at 384 and To name at 434, leaving a 4-pixel gap after each box.
            mudt画面項目(intNo).lblNmFrom.SetBounds(.mintPosX + 134 + intWidth, .mintPosY, 160, 22)
            sub入力欄設定(mudt画面項目(intNo).txtTo, intNo, .mintPosX + 318 + intWidth, .mlngInitTo)
            mudt画面項目(intNo).lblNmTo.SetBounds(.mintPosX + 322 + intWidth * 2, .mintPosY, 160, 22)
        End With
    End Sub

    Private Sub sub入力欄設定(ByVal txt As NnsTextBox.NnsTextBox, ByVal intNo As Integer, ByVal intX As Integer, ByVal lngInit As Long)
        With gudt項目Data(intNo)
            txt.SetBounds(intX, .mintPosY - 2, .mintNnsMaxByte * 9 + 10, 22)
            txt.NnsMaxByte = .mintNnsMaxByte
            ' Both boxes of an item get the same bounds, while the From box starts at the lower
            ' end and the To box at the upper, e.g. a 1 to 999 range shows 1 and 999.
            txt.NnsMinValue = .mlngInitFrom
            txt.NnsMaxValue = .mlngInitTo
            txt.NnsExitCheck = (intNo <> C_年月)            '年月は yyyy/MM で別に確かめる
            txt.NnsSelAll = True
            txt.NnsNextFocus = True
            txt.TextAlign = HorizontalAlignment.Right
            txt.TabIndex = .mintIndex
            txt.TabStop = (.mintTabStop = 1)
            txt.Text = CStr(lngInit)
        End With
    End Sub

    'グループの見出し・位置・大きさ・表示と、各選択肢の見出し・位置・表示・初期チェック
    Private Sub subボックス配置(ByVal udtBox As udtボックス項目Data, ByVal gbx As GroupBox, ByVal ParamArray objBtn() As Object)
        Dim intI As Integer

        With udtBox
            Dim blnFlag() As Boolean = {.mblnchkNm1Flag, .mblnchkNm2Flag, .mblnchkNm3Flag}
            Dim intX() As Integer = {.mintchkNm1_X, .mintchkNm2_X, .mintchkNm3_X}
            Dim intY() As Integer = {.mintchkNm1_Y, .mintchkNm2_Y, .mintchkNm3_Y}
            Dim strNm() As String = {.mstrchkNm1, .mstrchkNm2, .mstrchkNm3}
            Dim blnChk() As Boolean = {.mblnchkNm1_Chk, .mblnchkNm2_Chk, .mblnchkNm3_Chk}

            gbx.Text = .mstrGbxNm.Trim
            gbx.SetBounds(.mintLocationX, .mintLocationY, .mintSizeWidth, .mintSizeHeight)
            gbx.Visible = (.mintFlag = 1)
            For intI = 0 To objBtn.Length - 1
                objBtn(intI).Text = strNm(intI).Trim
                objBtn(intI).Location = New Point(intX(intI), intY(intI))
                objBtn(intI).AutoSize = True
                objBtn(intI).Visible = blnFlag(intI)
                ' Within one group, checking a later radio button unchecks an earlier one, so when
                ' several are flagged the last one set stays checked.
                objBtn(intI).Checked = blnChk(intI)
            Next
        End With
    End Sub

    ''' <summary>
    ''' 画面定義どおりの表示・使用可否に戻す（_Off で消した項目も戻る）。
    ''' </summary>
    Public Sub sub画面項目セット処理()
        Dim intNo As Integer
        Dim blnOn As Boolean

        For Each intNo In mint項目
            ' An item shows only when its flag is 1; the To box and To name also need
            ' mintToTxtFlag = 1, while the From name follows the item flag alone.
            blnOn = (gudt項目Data(intNo).mintFlag = 1)
            With mudt画面項目(intNo)
                sub表示設定(blnOn, .lbl, .txtFrom)
                If .txtTo IsNot Nothing Then
                    sub表示設定(blnOn, .lblNmFrom)
                    sub表示設定(blnOn And gudt項目Data(intNo).mintToTxtFlag = 1, .txtTo, .lblNmTo)
                End If
            End With
        Next
    End Sub

    ''' <summary>
    ''' Hiding also disables, and sub項目チェック skips disabled boxes, so an item switched off here
    ''' cannot put the screen in error until sub画面項目セット処理 restores it.
    ''' </summary>
    Public Sub sub商品_Off()
        sub表示設定(False, lbl商品, txt商品From, lbl商品NmFrom, txt商品To, lbl商品NmTo)
    End Sub

    Public Sub subメーカー_Off()
        sub表示設定(False, lblメーカー, txtメーカーFrom, lblメーカーNmFrom, txtメーカーTo, lblメーカーNmTo)
    End Sub

    Public Sub sub部門To_Off()
        sub表示設定(False, txt部門To, lbl部門NmTo)
    End Sub

    Public Sub sub商品To_Off()
        sub表示設定(False, txt商品To, lbl商品NmTo)
    End Sub

    Public Sub subメーカーTo_Off()
        sub表示設定(False, txtメーカーTo, lblメーカーNmTo)
    End Sub

    Private Sub sub表示設定(ByVal blnOn As Boolean, ByVal ParamArray ctl() As Control)
        Dim intI As Integer

        For intI = 0 To ctl.Length - 1
            ' Enabled is what sub項目チェック and the Shown handler test.
            ctl(intI).Visible = blnOn
            ctl(intI).Enabled = blnOn
        Next
    End Sub
#End Region

#Region "項目チェック"
    Private Sub txt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            txt店舗From.Enter, txt店舗To.Enter, txt年月From.Enter, txt日付From.Enter, txt部門From.Enter,
            txt部門To.Enter, txt商品From.Enter, txt商品To.Enter, txtメーカーFrom.Enter, txtメーカーTo.Enter
        CntFP.mcntFPstrMsg = gudt項目Data(CInt(sender.Tag)).mstrMemo1.TrimEnd
        CntFP.cntsubFP_Disp(5)
    End Sub

    Private Sub txt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            txt店舗From.Leave, txt店舗To.Leave, txt年月From.Leave, txt日付From.Leave, txt部門From.Leave,
            txt部門To.Leave, txt商品From.Leave, txt商品To.Leave, txtメーカーFrom.Leave, txtメーカーTo.Leave
        If mblnChk_Cancel = True Then Exit Sub
        sub項目確認(sender)
    End Sub

    '一項目の範囲と名称を確かめ、画面全体のエラー状態を出し直す
    Private Sub sub項目確認(ByVal txt As NnsTextBox.NnsTextBox)
        ' 年月 has NnsExitCheck off, so its range check is skipped here and its format is checked in
        ' sub項目チェック instead.
        If txt.NnsExitCheck = True Then txt.sub範囲チェック()
        sub名称表示(CInt(txt.Tag))
        sub項目チェック()
    End Sub

    Private Sub sub名称表示(ByVal intNo As Integer)
        With mudt画面項目(intNo)
            If .txtTo Is Nothing Then Exit Sub
            .lblNmFrom.Text = fnc名称取得(intNo, .txtFrom)
            .lblNmTo.Text = fnc名称取得(intNo, .txtTo)
        End With
    End Sub

    'マスターの名称（無い時は ""）。商品は店舗範囲のどれかの店舗にあるもの
    Private Function fnc名称取得(ByVal intNo As Integer, ByVal txt As NnsTextBox.NnsTextBox) As String
        Dim lngCd As Long

        ' Empty or non-numeric text gives "" without any master lookup.
        If Long.TryParse(txt.Text, lngCd) = False Then Return ""
        Select Case intNo
            Case C_店舗
                gobjTenpo.mlngCd = lngCd
                gobjTenpo.FncTenpo_Check()
                Return gobjTenpo.mstrTenpo_Name
            Case C_部門
                gobjBumon.mlngCd = lngCd
                gobjBumon.FncBumon_Check()
                Return gobjBumon.mstrBumon_Name
            Case C_メーカー
                gobjMaker.mlngCd = lngCd
                gobjMaker.FncMaker_Check()
                Return gobjMaker.mstrMaker_Name
            Case C_商品
                gobjSyohn.mintKaisya = gintIni会社
                gobjSyohn.mlngCd = lngCd
                gobjSyohn.mintTenpo_S = CInt(Val(txt店舗From.Text))
                ' Val turns a blank store box into 0; when the store item has no To side the range
                ' is the From store alone, e.g. From 3 gives 3 to 3.
                gobjSyohn.mintTenpo_E = CInt(Val(If(gudt項目Data(C_店舗).mintToTxtFlag = 1, txt店舗To.Text, txt店舗From.Text)))
                gobjSyohn.FncSyohn_Check_Tenpo()
                Return gobjSyohn.mstrSyohn_Name
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' 使用中の項目（範囲外・年月が yyyy/MM でない・From が To より大きい）を調べ、mblnERR_On を出し直す。
    ''' </summary>
    Private Sub sub項目チェック()
        Dim intNo As Integer
        Dim blnErr As Boolean
        Dim dtm年月 As Date

        mblnERR_On = False
        For Each intNo In mint項目
            With mudt画面項目(intNo)
                If .txtFrom.Enabled = True Then
                    blnErr = .txtFrom.NnsErrValue
                    If intNo = C_年月 Then
                        ' For 年月 the box's own error flag is replaced by an exact yyyy/MM parse
                        ' under the invariant culture; the parsed value is not used.
                        blnErr = Not Date.TryParseExact(.txtFrom.Text, "yyyy/MM", CultureInfo.InvariantCulture, DateTimeStyles.None, dtm年月)
                    End If
                    sub項目エラー表示(.txtFrom, blnErr)
                    If .txtTo IsNot Nothing AndAlso .txtTo.Enabled = True Then
                        ' The To box is in error on its own range error, or when a valid From is
                        ' numerically larger, e.g. From 50 and To 10 marks To; an invalid From
                        ' does not also mark To.
                        sub項目エラー表示(.txtTo, .txtTo.NnsErrValue Or (Not blnErr And Val(.txtFrom.Text) > Val(.txtTo.Text)))
                    End If
                End If
            End With
        Next
    End Sub

    Private Sub sub項目エラー表示(ByVal txt As NnsTextBox.NnsTextBox, ByVal blnErr As Boolean)
        txt.BackColor = If(blnErr, Color.MistyRose, SystemColors.Window)
        If blnErr = True Then mblnERR_On = True
    End Sub

    '対象項目（部門範囲・商品指定・ﾒｰｶｰ指定）の選択で 31～33
    Private Sub rbn1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            rbn1_1.CheckedChanged, rbn1_2.CheckedChanged, rbn1_3.CheckedChanged
        ' Both the button being unchecked and the one being checked raise CheckedChanged; only the
        ' newly checked one is reported, e.g. rbn1_2 at index 1 gives 32.
        If sender.Checked = False Then Exit Sub
        RaiseEvent Frmプリント範囲_Out(C_RBN1_1 + Array.IndexOf(New RadioButton() {rbn1_1, rbn1_2, rbn1_3}, sender))
    End Sub
#End Region

End Class
