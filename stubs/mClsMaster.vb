'*******************************************************************************
' 代替: 各社共通のマスタークラス cls共通.mClsSystm / mClsSyohn / mClsEigyo / mClsTenpo / mClsBumon /
' mClsMaker / mClsTanto ほか（本物は入手できない）。db/schema.sql の表を引く。
' どのマスターも接続 mcnnMate と共通クラス mobjcommDB を持つ（起動時にプログラムが渡す）。
'*******************************************************************************
Imports Npgsql

Namespace cls共通

    Public Class mClsMaster
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As mClsCommDB

        '一行目の一列目（無ければ ""）。値は @p0, @p1 … のパラメータで渡す
        Protected Function fnc名称取得(ByVal strSQL As String, ByVal ParamArray objPara() As Object) As String
            Dim intI As Integer
            Dim objName As Object

            Using cmd As New NpgsqlCommand(strSQL, mcnnMate)
                For intI = 0 To objPara.Length - 1
                    cmd.Parameters.AddWithValue("p" & intI, objPara(intI))
                Next
                objName = cmd.ExecuteScalar()
            End Using
            If objName Is Nothing OrElse IsDBNull(objName) Then Return ""
            Return CStr(objName).TrimEnd
        End Function
    End Class

    'システム
    Public Class mClsSystm
        Inherits mClsMaster

        Public Structure udtSYSTM
            Public mintKAISYA As Integer
            Public mintHAJIME As Integer                '期首月
            Public mintSIME As Integer                  '締日（99:月末）
        End Structure

        Public mudtSYSTM(0) As udtSYSTM

        Public Sub subシステム_Clear_All()
            ReDim mudtSYSTM(0)
        End Sub

        '会社 mudtSYSTM(0).mintKAISYA の行を 0 行目へ
        Public Function fncシステム_get() As Boolean
            Using cmd As New NpgsqlCommand("SELECT HAJIME, SIME FROM SYSTM WHERE KAISYA = @kaisya", mcnnMate)
                cmd.Parameters.AddWithValue("kaisya", mudtSYSTM(0).mintKAISYA)
                Using rdr As NpgsqlDataReader = cmd.ExecuteReader()
                    If rdr.Read() = False Then Return False
                    mudtSYSTM(0).mintHAJIME = rdr.GetInt32(0)
                    mudtSYSTM(0).mintSIME = rdr.GetInt32(1)
                End Using
            End Using
            Return True
        End Function
    End Class

    '商品（店舗範囲のどれかの店舗にあれば、その名称）
    Public Class mClsSyohn
        Inherits mClsMaster

        Public mintKaisya As Integer
        Public mlngCd As Long
        Public mintTenpo_S As Integer
        Public mintTenpo_E As Integer
        Public mstrSyohn_Name As String

        Public Function FncSyohn_Check_Tenpo() As Boolean
            mstrSyohn_Name = fnc名称取得("SELECT SYOHNNM FROM SYOHN WHERE KAISYA = @p0 AND SYOHN = @p1 " &
                                       "AND TENPO BETWEEN @p2 AND @p3 ORDER BY TENPO LIMIT 1",
                                       mintKaisya, mlngCd, mintTenpo_S, mintTenpo_E)
            Return mstrSyohn_Name <> ""
        End Function
    End Class

    '営業（店舗・日付の天気）
    Public Class mClsEigyo
        Inherits mClsMaster

        Public mintKAISYA As Integer
        Public mintTENPO As Integer
        Public mintYMD As Integer

        Public Function Fnc日付から天気名称を取得() As String
            Return fnc名称取得("SELECT TENKINM FROM EIGYO WHERE KAISYA = @p0 AND TENPO = @p1 AND YMD = @p2",
                               mintKAISYA, mintTENPO, mintYMD)
        End Function
    End Class

    '店舗
    Public Class mClsTenpo
        Inherits mClsMaster

        Public mlngCd As Long
        Public mstrTenpo_Name As String

        Public Function FncTenpo_Check() As Boolean
            mstrTenpo_Name = fnc名称取得("SELECT TENPONM FROM TENPO WHERE TENPO = @p0", mlngCd)
            Return mstrTenpo_Name <> ""
        End Function
    End Class

    '部門
    Public Class mClsBumon
        Inherits mClsMaster

        Public mlngCd As Long
        Public mstrBumon_Name As String

        Public Function FncBumon_Check() As Boolean
            mstrBumon_Name = fnc名称取得("SELECT BUMONNM FROM BUMON WHERE BUMON = @p0", mlngCd)
            Return mstrBumon_Name <> ""
        End Function
    End Class

    'メーカー
    Public Class mClsMaker
        Inherits mClsMaster

        Public mlngCd As Long
        Public mstrMaker_Name As String

        Public Function FncMaker_Check() As Boolean
            mstrMaker_Name = fnc名称取得("SELECT MAKERNM FROM MAKER WHERE MAKER = @p0", mlngCd)
            Return mstrMaker_Name <> ""
        End Function
    End Class

    '担当者
    Public Class mClsTanto
        Inherits mClsMaster

        Public mlngCd As Long
        Public mstrTanto_Name As String

        Public Function FncTanto_Check() As Boolean
            mstrTanto_Name = fnc名称取得("SELECT TANTONM FROM TANTO WHERE TANTO = @p0", mlngCd)
            Return mstrTanto_Name <> ""
        End Function
    End Class

    'プログラムは接続と共通クラスを渡すだけのマスター
    Public Class mClsDbnri
        Inherits mClsMaster
    End Class

    Public Class mClsBunri
        Inherits mClsMaster
    End Class

    Public Class mClsSiire
        Inherits mClsMaster
    End Class

    Public Class mClsKmf
        Inherits mClsMaster
    End Class

    Public Class mClsClass
        Inherits mClsMaster
    End Class

    Public Class mClsRegmf
        Inherits mClsMaster
    End Class

End Namespace
