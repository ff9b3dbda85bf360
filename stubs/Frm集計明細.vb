'*******************************************************************************
' 代替: 各社共通の集計フォーム cls共通.Frm集計明細（本物は入手できない）。
' ShowDialog ごとに、パラメータどおりの集計 SQL を売上集計表 URTZM に一度だけ流す（窓は出さない）。
' 結果は gudtOutTable_1。失敗した時は gblnCancel = True（メッセージボックスで知らせる）。
'*******************************************************************************
Imports Npgsql

Namespace cls共通

    Public Class Frm集計明細
        Inherits Form

        Public Structure udtPara基本
            Public blnWhereFlag As Boolean              '範囲で絞る
            Public lngFrom As Long
            Public lngTo As Long
            Public intGroup As Integer                  '集計キーの順（0 が一番目、C_集計なし は集計しない）
        End Structure

        Public Structure udtPara取得
            Public blnGetFlag As Boolean
        End Structure

        Public Structure udtParaヒント
            Public strHinto As String
        End Structure

        Private Const C_集計なし As Integer = -1
        Private Const C_客数 As Integer = 39
        Private Const C_売上 As Integer = 51

        '枠番号ごとの URTZM の列と、結果の列名（"" の枠は使わない）
        Private Shared ReadOnly mstr列名() As String = {"", "GDATE", "", "TENPO", "DBNRI", "BUNRI", "BUMON", "", "MAKER", "", "SYOHN"}
        Private Shared ReadOnly mstr結果列名() As String = {"", "GDATE", "", "GTENPO", "GDBNRI", "GBUNRI", "GBUMON", "", "GMAKER", "", "GSYOHN"}

        Public gcnnMate As NpgsqlConnection
        Public gudtOutTable_1 As New DataTable
        Public gintDataTableNo As Integer               '1:gudtOutTable_1 へ
        Public gintBaraType As Integer
        Public gblnFrmDisp As Boolean
        Public gintTanaDate As Integer
        Public gblnCancel As Boolean

        Public gPara基本(10) As udtPara基本
        Public gPara取得(C_売上) As udtPara取得
        Public gPara明細(7) As udtPara取得
        Public gParaヒント(4) As udtParaヒント

        Public Sub New()
            Me.Text = "集計明細"
            subPara_new()
        End Sub

        Public Sub subPara_new()
            ReDim gParaヒント(4)
            sub基本Group_new()
            subGroup_new()
            sub取得_new()
            sub明細_new()
            gblnCancel = False
        End Sub

        Public Sub sub取得_new()
            ReDim gPara取得(C_売上)
        End Sub

        Public Sub sub明細_new()
            ReDim gPara明細(7)
        End Sub

        Public Sub sub基本Group_new()
            Dim intI As Integer

            For intI = 0 To gPara基本.GetUpperBound(0)
                gPara基本(intI).blnWhereFlag = False
                gPara基本(intI).lngFrom = 0
                gPara基本(intI).lngTo = 0
            Next
        End Sub

        Public Sub subGroup_new()
            Dim intI As Integer

            For intI = 0 To gPara基本.GetUpperBound(0)
                gPara基本(intI).intGroup = C_集計なし
            Next
        End Sub

        'ShowDialog ごとに一度集計する（窓は出さない。ウィンドウマネージャーの有無で閉じ方が変わらないように）
        Public Shadows Function ShowDialog() As DialogResult
            ' Unlike Form.ShowDialog, which shows the form modally and returns once it closes,
            ' this stub opens no window and returns right after the query; as Shadows is not an
            ' override, a call through a Form-typed reference still reaches the base ShowDialog.
            sub集計実行()
            Return If(gblnCancel, DialogResult.Cancel, DialogResult.OK)
        End Function

        Private Sub sub集計実行()
            Dim lst項目 As New List(Of String)
            Dim lst条件 As New List(Of String)
            Dim lstGroup As New List(Of Integer)
            Dim strSQL As String
            Dim intI As Integer

            '集計キー（intGroup の順）
            For intI = 0 To gPara基本.GetUpperBound(0)
                If gPara基本(intI).intGroup <> C_集計なし And mstr列名(intI) <> "" Then lstGroup.Add(intI)
            Next
            lstGroup.Sort(Function(a, b) gPara基本(a).intGroup.CompareTo(gPara基本(b).intGroup))
            For Each intI In lstGroup
                lst項目.Add(mstr列名(intI) & " AS " & mstr結果列名(intI))
            Next
            If gPara取得(C_売上).blnGetFlag = True Then
                lst項目.Add("SUM(KOSU) AS URIALL_KOSU, SUM(URKEI) AS URIALL_URKEI, SUM(SORI) AS URIALL_SORI")
            End If
            If gPara取得(C_客数).blnGetFlag = True Then lst項目.Add("SUM(KSUU) AS KYAKU_KSUU")

            Try
                Using cmd As New NpgsqlCommand()
                    cmd.Connection = gcnnMate
                    For intI = 0 To gPara基本.GetUpperBound(0)
                        If gPara基本(intI).blnWhereFlag = True And mstr列名(intI) <> "" Then
                            lst条件.Add(mstr列名(intI) & " BETWEEN @from" & intI & " AND @to" & intI)
                            cmd.Parameters.AddWithValue("from" & intI, gPara基本(intI).lngFrom)
                            cmd.Parameters.AddWithValue("to" & intI, gPara基本(intI).lngTo)
                        End If
                    Next
                    strSQL = "SELECT" & gParaヒント(4).strHinto & " " & String.Join(", ", lst項目) & " FROM URTZM"
                    If lst条件.Count > 0 Then strSQL &= " WHERE " & String.Join(" AND ", lst条件)
                    If lstGroup.Count > 0 Then
                        Dim strGroup As String = String.Join(", ", lstGroup.ConvertAll(Function(i) mstr列名(i)))
                        strSQL &= " GROUP BY " & strGroup & " ORDER BY " & strGroup
                    End If
                    cmd.CommandText = strSQL

                    gudtOutTable_1.Reset()
                    Using adp As New NpgsqlDataAdapter(cmd)
                        adp.Fill(gudtOutTable_1)
                    End Using
                End Using
                gblnCancel = False
            Catch ex As Exception
                gblnCancel = True
                MsgBox("集計できませんでした。" & vbCrLf & ex.Message)
            End Try
        End Sub

    End Class

    '代替: 各社共通のマスター検索フォーム cls共通.FrmMs_Get。このプログラムは接続を渡すだけ。
    Public Class FrmMs_Get
        Inherits Form

        Public mcnnMate As NpgsqlConnection
    End Class

End Namespace
