Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports cls共通

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMT2181_カレンダー
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    '呼び出し元へデータを渡す場合のサンプル

    Public gstrTitleName As String

    ''' <summary>
    ''' Weekday code, 1 for Sunday to 7 for Saturday, shown in the first heading column; it must be
    ''' 1 through 7.
    ''' </summary>
    Public gintIni週開始曜日 As Integer
    ''' <summary>
    ''' These two are copied into mobj共通日付 to work out the displayed month's date range.
    ''' </summary>
    Public mint期首 As Integer
    Public mint締日 As Integer
    Public mintPType As Integer

    ''' <summary>
    ''' These are function key numbers. Keys 2, 4 and 8 through 11 have no constant here.
    ''' </summary>
    Private Const C_F終了 As Integer = 1
    Private Const C_F中止 As Integer = 3
    Private Const C_F印刷 As Integer = 5
    Private Const C_F即印刷 As Integer = 6
    Private Const C_FＰＤＦ As Integer = 7
    Private Const C_F実行 As Integer = 12

    Private Const C_P部門売上 As Integer = 1
    Private Const C_P商品売上 As Integer = 1
    Private Const C_Pメーカー売上 As Integer = 1

    Private mdtmS_Date As Date
    Private mdtmE_Date As Date
    ''' <summary>
    ''' Inclusive day count of the range, used as the divisor for daily averages; the 1st to the
    ''' 30th gives 30.
    ''' </summary>
    Private mintS_E_DateSa As Integer
    ''' <summary>
    ''' Grid cells, 1 to 37, that hold the first and the last day of the range.
    ''' </summary>
    Private mint開始場所 As Integer
    Private mint終了場所 As Integer

End Class
