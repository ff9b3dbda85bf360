'定数（MT2181 月間売上ｶﾚﾝﾀﾞｰ表）
Public Module ModMT2181_Const

    Public Const gstrPGMID As String = "MT2181"                     'プログラムＩＤ

    'Ｆキー色（B:背景 F:文字）
    Public ReadOnly gcolB表示 As Color = Color.PaleGreen
    ''' <summary>
    ''' ReadOnly rather than Const, which cannot hold a Color; this and the field above are the
    ''' background and text colours of the display key.
    ''' </summary>
    Public ReadOnly gcolF表示 As Color = Color.Black
    Public ReadOnly gcolB即印字 As Color = Color.LightSkyBlue
    Public ReadOnly gcolF即印字 As Color = Color.Black
    Public ReadOnly gcolBＰＤＦ As Color = Color.Khaki
    Public ReadOnly gcolFＰＤＦ As Color = Color.Black
    Public ReadOnly gcolBＣＳＶ As Color = Color.Plum
    Public ReadOnly gcolFＣＳＶ As Color = Color.Black

End Module
