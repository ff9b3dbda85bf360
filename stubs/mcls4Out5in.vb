'*******************************************************************************
' 代替: 各社共通クラス cls共通.mcls4Out5in（本物は入手できない）。
' mdecInData を mintInKETA 桁に四捨五入（0 から遠い方へ）して mdecOutData へ。
' プログラムが使う種類は mintInType = 1（四捨五入）だけ。
'*******************************************************************************
Namespace cls共通

    Public Class mcls4Out5in
        Public mintInType As Integer
        Public mintInKETA As Integer
        Public mdecInData As Decimal
        Public mdecOutData As Decimal

        Public Sub sub4Out5In()
            mdecOutData = Math.Round(mdecInData, mintInKETA, MidpointRounding.AwayFromZero)
        End Sub
    End Class

End Namespace
