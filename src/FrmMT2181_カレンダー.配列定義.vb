Option Explicit On

Partial Public Class FrmMT2181_カレンダー

    'Windows フォーム デザイナーで必要です。

    Public udtDay_Data(33) As Ddata
    Public udtMonth_Data(11) As Mdata

    '各データの配列定義
    Dim Fkey(24) As Boolean                                '各キーの状態を保持（T:無効　F：有効）
    Dim lblYoubi(7) As System.Windows.Forms.Label          '曜日用ラベル　定義
    Dim intYoubi(7) As Integer                             '各列の曜日
    Dim lblDay(37) As System.Windows.Forms.Label           '日付け用ラベル　定義
    Dim lblBox(37) As System.Windows.Forms.Label           'BOX用ラベル　定義
    Dim lblKyaku(37) As System.Windows.Forms.Label         '客数用ラベル　定義
    Dim lblKosu(37) As System.Windows.Forms.Label          '個数用ラベル　定義
    Dim lblURKEI(37) As System.Windows.Forms.Label         '売上計用ラベル　定義
    Dim lblSori(37) As System.Windows.Forms.Label          '粗利用ラベル　定義
    Dim lblTenki(37) As System.Windows.Forms.Label         '天気用ラベル　定義

    '各データの配列定義
    Dim lblMYyyyMm(12) As System.Windows.Forms.Label       '年月用ラベル　定義
    Dim lblMUrkei(12) As System.Windows.Forms.Label        '月売上計用ラベル　定義
    Dim lblMKosu(12) As System.Windows.Forms.Label         '月個数用ラベル　定義

    Dim mobj共通日付 As New cls共通.mCls日付管理
    Dim mobj4OUT5IN As New cls共通.mcls4Out5in

    '定数

    Public Sub New()
        InitializeComponent()
    End Sub

    'Component のオーバーライドは、コンポーネント一覧をクリーンアップするために dispose を使います。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer adds no components, and it is released only
        ' on an explicit Dispose.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
