'*******************************************************************************
' 代替: 各社共通の入力コントロール NnsTextBox（本物は入手できない）。
' プログラムが設定・参照するメンバーだけを持ち、その意味どおりに動く。
'   ・NnsMaxByte   入力の上限バイト数（Shift_JIS で数える）
'   ・NnsSelAll    入った時に全選択
'   ・NnsNextFocus Enter で次の項目へ
'   ・NnsExitCheck 出る時に数値範囲（NnsMinValue～NnsMaxValue）を調べ、外れなら NnsErrValue
'*******************************************************************************
Namespace NnsTextBox

    Public Class NnsTextBox
        Inherits TextBox

        Public Enum CHAR_MODE
            半角
        End Enum

        Public Enum USE_MODE
            _Default
        End Enum

        Private Shared mShift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

        Public Property NnsCharMode As CHAR_MODE = CHAR_MODE.半角
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String = ""
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String = ""
        Public Property NnsMaxByte As Integer = 32767
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMode As USE_MODE = USE_MODE._Default
        Public Property NnsMsg As String = ""
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String = ""
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean

        '上限バイト数を超えた分は切り捨てる（キー入力・貼り付け・代入のいずれも）
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            Dim strText As String = Me.Text

            If mShift_JIS.GetByteCount(strText) > NnsMaxByte Then
                Do While mShift_JIS.GetByteCount(strText) > NnsMaxByte
                    strText = strText.Substring(0, strText.Length - 1)
                Loop
                Me.Text = strText
                Me.SelectionStart = strText.Length
                Exit Sub
            End If
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            If NnsSelAll = True Then Me.SelectAll()
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Enter AndAlso NnsNextFocus = True Then
                e.SuppressKeyPress = True
                Me.FindForm().SelectNextControl(Me, True, True, True, True)
                Exit Sub
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If NnsExitCheck = True Then sub範囲チェック()
            MyBase.OnLeave(e)
        End Sub

        '数値でない・範囲外ならエラー
        Public Sub sub範囲チェック()
            Dim decValue As Decimal

            If Decimal.TryParse(Me.Text, decValue) = True Then
                NnsErrValue = (decValue < NnsMinValue Or decValue > NnsMaxValue)
            Else
                NnsErrValue = True
            End If
        End Sub

    End Class

End Namespace
