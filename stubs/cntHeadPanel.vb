'*******************************************************************************
' 代替: 各社共通の画面ヘッダー cntHeadPanel（本物は入手できない。名前空間の綴りは本物どおり cntHaedPanel）。
' mcntHP_NAME(0) が画面タイトル（大きな文字）、1～11 がその周りの小さな表示
' （1 会社名 2 バージョン 3/4 店舗 5/6 端末 7/8 担当者 11 帳票プリンター）。
'*******************************************************************************
Namespace cntHaedPanel

    Public Class cntHeadPanel
        Inherits UserControl

        Public mcntHP_NAME(11) As String

        Private mlblName(11) As Label

        Public Sub New()
            Dim intI As Integer
            '表示位置（X, Y, 幅）
            Dim intPos(,) As Integer = {{254, 30, 500}, {4, 4, 300}, {854, 4, 150}, {4, 30, 80}, {84, 30, 60},
                                        {4, 48, 80}, {84, 48, 60}, {4, 66, 80}, {84, 66, 60},
                                        {0, 0, 0}, {0, 0, 0}, {754, 66, 250}}

            Me.Size = New Size(1008, 88)
            Me.BackColor = Color.Navy
            For intI = 0 To 11
                mlblName(intI) = New Label
                mlblName(intI).ForeColor = Color.White
                mlblName(intI).Location = New Point(intPos(intI, 0), intPos(intI, 1))
                mlblName(intI).Size = New Size(intPos(intI, 2), 18)
                mlblName(intI).Visible = (intPos(intI, 2) > 0)
                Me.Controls.Add(mlblName(intI))
            Next
            mlblName(0).Font = New Font(Me.Font.FontFamily, 18.0!, FontStyle.Bold)
            mlblName(0).Size = New Size(500, 32)
            mlblName(0).TextAlign = ContentAlignment.MiddleCenter
            mlblName(2).TextAlign = ContentAlignment.MiddleRight
            mlblName(11).TextAlign = ContentAlignment.MiddleRight
            mcntHP_Init()
        End Sub

        Public Sub mcntHP_Init()
            Dim intI As Integer

            For intI = 0 To 11
                mcntHP_NAME(intI) = ""
            Next
        End Sub

        Public Sub mcntHP_Disp()
            Dim intI As Integer

            For intI = 0 To 11
                mlblName(intI).Text = mcntHP_NAME(intI)
            Next
        End Sub

    End Class

End Namespace
