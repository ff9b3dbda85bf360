'*******************************************************************************
' 代替: 各社共通クラス cls共通.mCls日付管理（本物は入手できない）。
' 年月度と締日から期間（yyyymmdd）を、日付から年月度（yyyyMM）を求める。
' 締日 d の年月度 M は、前月の d の翌日から M の d まで（d が月末を超える月は月末で締める）。
' 99 は月末締め、つまり暦どおりの月。
'*******************************************************************************
Imports System.Globalization

Namespace cls共通

    Public Class mCls日付管理
        Public mint期首 As Integer                     '期首月
        Public mint締日 As Integer                     '締日（99:月末）
        Public mintStart年月度 As Integer              'yyyyMM
        Public mintEnd年月度 As Integer
        Public mintStart月日付 As Integer              'yyyymmdd
        Public mintEnd月日付 As Integer
        Public mintStartDate As Integer                'yyyymmdd
        Public mintEndDate As Integer

        '年月度 → 期間
        Public Function Fnc年月範囲取得() As Boolean
            Dim dtm開始月 As Date
            Dim dtm終了月 As Date

            If fnc日付変換(mintStart年月度 * 100 + 1, dtm開始月) = False Or
                    fnc日付変換(mintEnd年月度 * 100 + 1, dtm終了月) = False Then
                Return False
            End If
            mintStart月日付 = CInt(Format(fnc締日取得(dtm開始月.AddMonths(-1)).AddDays(1), "yyyyMMdd"))
            mintEnd月日付 = CInt(Format(fnc締日取得(dtm終了月), "yyyyMMdd"))
            Return True
        End Function

        '日付 → 年月度
        Public Function Fnc日付範囲取得() As Boolean
            Dim dtmStart As Date
            Dim dtmEnd As Date

            If fnc日付変換(mintStartDate, dtmStart) = False Or fnc日付変換(mintEndDate, dtmEnd) = False Then
                Return False
            End If
            mintStart年月度 = fnc年月度取得(dtmStart)
            mintEnd年月度 = fnc年月度取得(dtmEnd)
            Return True
        End Function

        'その日付の月の締め日
        Private Function fnc締日取得(ByVal dtmDate As Date) As Date
            Return New Date(dtmDate.Year, dtmDate.Month,
                            Math.Min(mint締日, Date.DaysInMonth(dtmDate.Year, dtmDate.Month)))
        End Function

        '締め日を過ぎた日付は翌月度
        Private Function fnc年月度取得(ByVal dtmDate As Date) As Integer
            If dtmDate > fnc締日取得(dtmDate) Then dtmDate = dtmDate.AddMonths(1)
            Return dtmDate.Year * 100 + dtmDate.Month
        End Function

        Private Function fnc日付変換(ByVal intYmd As Integer, ByRef dtmDate As Date) As Boolean
            Return Date.TryParseExact(Format(intYmd, "00000000"), "yyyyMMdd", CultureInfo.InvariantCulture,
                                      DateTimeStyles.None, dtmDate)
        End Function
    End Class

End Namespace
