'テスト共通：テスト用データ（店舗 9001・9002）と、プログラムを起動して画面を操作する手順
Imports MT2181
Imports Npgsql

''' <summary>
''' Fixture for test data: the constructor inserts rows for stores 9001 and 9002 and their related
''' masters, and Dispose deletes them by the same keys.
''' </summary>
Public Class テストデータ
    Implements IDisposable

    Public Shared ReadOnly gstr接続 As String = fnc接続文字列()

    Public Sub New()
        ' KOSU doubles from row to row (1, 2, 4 … 128), with URKEI 100 times and SORI 10 times
        ' KOSU, so any total names its rows: a KOSU total of 11 can only be 1 + 2 + 8. One row
        ' uses department 9930, which is not inserted into BUMON.
        subSQL実行(
            "INSERT INTO TENPO VALUES (9001, 'テスト一号店'), (9002, 'テスト二号店');" &
            "INSERT INTO BUMON VALUES (9910, 'テスト部門'), (9920, 'テスト部門二');" &
            "INSERT INTO TANTO VALUES (99001, 'テスト担当');" &
            "INSERT INTO SYOHN VALUES (1, 9002, 9990000000001, 'テスト商品');" &
            "INSERT INTO URTZM (GDATE, TENPO, BUMON, KOSU, URKEI, SORI, KSUU) VALUES " &
            "(20261101, 9001, 9910, 1, 100, 10, 2), (20261101, 9002, 9920, 2, 200, 20, 3)," &
            "(20261115, 9001, 9930, 4, 400, 40, 5), (20261130, 9002, 9910, 8, 800, 80, 7)," &
            "(20261201, 9001, 9910, 16, 1600, 160, 11), (20251110, 9001, 9910, 32, 3200, 320, 13)," &
            "(20251120, 9002, 9920, 64, 6400, 640, 17), (20261005, 9001, 9920, 128, 12800, 1280, 19)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Deletes only by the test keys, so running it on a clean database changes nothing.
        subSQL実行(
            "DELETE FROM URTZM WHERE TENPO IN (9001, 9002); DELETE FROM TENPO WHERE TENPO IN (9001, 9002);" &
            "DELETE FROM BUMON WHERE BUMON IN (9910, 9920); DELETE FROM TANTO WHERE TANTO = 99001;" &
            "DELETE FROM SYOHN WHERE TENPO = 9002 AND SYOHN = 9990000000001")
    End Sub

    '前の実行が残したものを消してから入れる
    Private Sub subSQL実行(ByVal strSQL As String)
        Using cnn As New NpgsqlConnection(gstr接続)
            cnn.Open()
            Using cmd As New NpgsqlCommand(strSQL, cnn)
                ' Dispose runs its DELETE through this same method on a second connection; that
                ' statement doesn't start with INSERT, so the call doesn't recurse.
                If strSQL.StartsWith("INSERT") Then Dispose()
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    'プログラムと同じ INI（出力フォルダの INI\初期設定.xml）の接続先
    Private Shared Function fnc接続文字列() As String
        ' The trailing '/' is trimmed because mClsCommDB adds its own separator before INI when it
        ' builds the file path.
        Dim objCommDB As New cls共通.mClsCommDB With {.mstrPATH = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)}

        objCommDB.pfc共通開始(Nothing)
        Return objCommDB.Xml初期設定.Xmlオラクル
    End Function
End Class

Public Module テスト操作

    ''' <summary>
    ''' プログラムを起動し（mFrmMT2181 から）、手順を順に進める。各手順は済んだら True を返す。
    ''' モーダル画面を開く操作は fnc後で で後から実行させ、その画面の中でも手順が進むようにする。
    ''' </summary>
    Public Sub sub起動して操作(ByVal ParamArray 手順() As Func(Of Boolean))
        Dim que As New Queue(Of Func(Of Boolean))(手順)
        Dim exErr As Exception = Nothing
        Dim blnBusy As Boolean = False
        Dim sw As Stopwatch = Stopwatch.StartNew()
        ' A Windows Forms timer ticks on the UI thread, also while a modal dialog runs its own
        ' message loop, so steps can act inside modal screens.
        Dim tmr As New Timer With {.Interval = 100}

        subグローバル初期化()
        AddHandler tmr.Tick,
            Sub()
                If exErr Is Nothing AndAlso sw.Elapsed.TotalSeconds > 60 Then
                    ' The step number counts from 1: with 5 steps and 3 still queued, step 3 is
                    ' reported.
                    exErr = New TimeoutException("手順 " & (手順.Length - que.Count + 1) & " が終わりません")
                End If
                '失敗したら全画面が閉じるまで閉じ直す（ウィンドウマネージャーの下では、アクティブでないモーダル画面は閉じない）
                If exErr IsNot Nothing Then
                    sub全画面を閉じる()
                    Exit Sub
                End If
                ' A step that opens a modal dialog keeps pumping messages, so the timer ticks
                ' again inside it; the flag stops a second step from starting before the first
                ' returns.
                If blnBusy = True Then Exit Sub
                blnBusy = True
                Try
                    ' A step returning False stays at the head and is polled again on the next
                    ' tick; only True moves on to the next step.
                    If que.Count > 0 AndAlso que.Peek()() = True Then que.Dequeue()
                Catch ex As Exception
                    exErr = ex
                Finally
                    blnBusy = False
                End Try
            End Sub
        tmr.Start()
        ' Blocks until the main form closes, whether by the steps or by sub全画面を閉じる after an error.
        Application.Run(New mFrmMT2181)
        tmr.Stop()
        tmr.Dispose()
        ' The failure is rethrown here, on the test's thread after the message loop ends, with the
        ' original as inner exception.
        If exErr IsNot Nothing Then Throw New Exception(exErr.Message, exErr)
        ' If the program closed before all steps ran, the leftover steps fail the test here.
        Assert.Empty(que)
    End Sub

    '後から実行する（モーダル画面を開く操作）
    Public Function fnc後で(ByVal act As Action) As Func(Of Boolean)
        ' BeginInvoke only posts act to the first open form's queue, so the step returns True at
        ' once and later steps can answer the modal screen act opens.
        Return Function()
                   Application.OpenForms(0).BeginInvoke(act)
                   Return True
               End Function
    End Function

    'すぐ実行する（確認・入力）
    Public Function fnc実行(ByVal act As Action) As Func(Of Boolean)
        Return Function()
                   act()
                   Return True
               End Function
    End Function

    '一番上の画面がその型になるまで待つ
    Public Function fnc待つ(Of T As Form)() As Func(Of Boolean)
        Return Function() TypeOf fnc一番上() Is T
    End Function

    ''' <summary>
    ''' プログラム外の画面（保存ダイアログ・入力ボックス・メッセージボックス・プレビュー）に答える。
    ''' strText があれば入力欄へ入れて確定、Nothing なら取消（閉じる）。
    ''' </summary>
    Public Function fnc応答(ByVal strText As String) As Func(Of Boolean)
        Return Function()
                   Dim frm As Form = fnc一番上()
                   Dim ctl As Control

                   ' Forms from the program's assembly or the common classes' assembly are not
                   ' answered; the step keeps returning False until another form is on top.
                   If frm Is Nothing OrElse frm.GetType().Assembly Is GetType(mFrmMT2181).Assembly OrElse
                           frm.GetType().Assembly Is GetType(cls共通.mClsCommDB).Assembly Then Return False
                   If strText Is Nothing Then
                       If frm.CancelButton IsNot Nothing Then frm.CancelButton.PerformClick() Else frm.Close()
                       Return True
                   End If
                   ' The first editable field found depth-first gets the text; a form with none is
                   ' still accepted or closed.
                   ctl = fnc入力欄(frm)
                   If ctl IsNot Nothing Then ctl.Text = strText
                   If frm.AcceptButton IsNot Nothing Then frm.AcceptButton.PerformClick() Else frm.Close()
                   Return True
               End Function
    End Function

    Public Function fnc一番上() As Form
        Dim frm As Form = Nothing

        For Each frmOpen As Form In Application.OpenForms
            If frmOpen.Visible = True Then frm = frmOpen
        Next
        Return frm
    End Function

    '文字を入れられる欄（テキストボックス・入力できるコンボボックス）
    Private Function fnc入力欄(ByVal ctlParent As Control) As Control
        ' Depth-first in Controls order; read-only text boxes and drop-down-list combo boxes are
        ' skipped, and Nothing means no field anywhere.
        For Each ctl As Control In ctlParent.Controls
            If (TypeOf ctl Is TextBox AndAlso Not CType(ctl, TextBox).ReadOnly) OrElse
                    (TypeOf ctl Is ComboBox AndAlso CType(ctl, ComboBox).DropDownStyle = ComboBoxStyle.DropDown) Then
                Return ctl
            End If
            Dim ctlFound As Control = fnc入力欄(ctl)
            If ctlFound IsNot Nothing Then Return ctlFound
        Next
        Return Nothing
    End Function

    Private Sub sub全画面を閉じる()
        Dim frms As New List(Of Form)

        For Each frm As Form In Application.OpenForms
            frms.Insert(0, frm)
        Next
        '始めのフォームはほかが閉じてから（入れ子のループの中で閉じると、終わりの知らせをそのループが取ってしまう）
        If frms.Count > 1 Then frms.RemoveAt(frms.Count - 1)
        ' The main form, left out now, is closed on a later tick once it is the only form open.
        For Each frm As Form In frms
            frm.Enabled = True
            frm.Close()
        Next
    End Sub

    'プリント範囲画面の条件（入力中の項目は店舗From）
    Public Sub sub条件入力(ByVal str店舗From As String, ByVal str店舗To As String, ByVal str年月 As String,
                       ByVal str部門From As String, ByVal str部門To As String)
        With gFrmプリント範囲
            .txt店舗From.Text = str店舗From
            .txt店舗To.Text = str店舗To
            .txt年月From.Text = str年月
            .txt部門From.Text = str部門From
            .txt部門To.Text = str部門To
            .ActiveControl = .txt店舗From
        End With
    End Sub

    '起動ごとに、プログラムの共通変数を ModMT2181_Main の初期状態に戻す（終了時に Nothing になるため）
    Private Sub subグローバル初期化()
        gobjCommDB = New cls共通.mClsCommDB
        gobjTenpo = New cls共通.mClsTenpo
        gobjDbnri = New cls共通.mClsDbnri
        gobjBunri = New cls共通.mClsBunri
        gobjBumon = New cls共通.mClsBumon
        gobjTanto = New cls共通.mClsTanto
        gobjSiire = New cls共通.mClsSiire
        gobjMaker = New cls共通.mClsMaker
        gobjSyohn = New cls共通.mClsSyohn
        gobjKmf = New cls共通.mClsKmf
        gobjClass = New cls共通.mClsClass
        gobjEigyo = New cls共通.mClsEigyo
        gobjRegmf = New cls共通.mClsRegmf
        gobjSystm = New cls共通.mClsSystm
        gobj日付管理 = New cls共通.mCls日付管理
        gFrmMs_Get = New cls共通.FrmMs_Get
        gFrm集計明細 = New cls共通.Frm集計明細
        gFrmプリント範囲 = New Frmプリント範囲
        Frmカレンダー = New FrmMT2181_カレンダー
        mcnnMate = New NpgsqlConnection
        gdtbMain = New DataTable
        gdtbKyaku = New DataTable
    End Sub

End Module
