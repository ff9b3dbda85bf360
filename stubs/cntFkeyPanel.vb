'*******************************************************************************
' 代替: 各社共通のファンクションキーパネル cntFkeyPanel（本物は入手できない）。
' キー 1～12 が F1～F12、13～24 が Shift+F1～F12。0 はパネル全体の使用可否。
' cntsubFP_Disp(1) キー 5 メッセージ行 6 進捗バーを描き直す。
'*******************************************************************************
Namespace cntFkeyPanel

    Public Class cntFkeyPanel
        Inherits UserControl

        Public Event cntFkey_Down(ByVal e As Integer)

        Public mcntFPintF_FUNC(24) As Boolean
        Public mcntFPstrL_NAME(24) As String
        Public mcntFPstrB_NAME(24) As String
        Public mcntFPcolBColor(24) As Color
        Public mcntFPcolFColor(24) As Color
        Public mcntFPintPbar(1) As Integer             '(0)最大値 (1)現在値
        Public mcntFPstrMsg As String

        Private mbtnKey(24) As Button
        Private mlblMsg As New Label
        Private mpbrBar As New ProgressBar

        Public Sub New()
            Dim intI As Integer

            Me.Size = New Size(1016, 100)
            mlblMsg.Location = New Point(4, 2)
            mlblMsg.Size = New Size(800, 18)
            mpbrBar.Location = New Point(808, 2)
            mpbrBar.Size = New Size(200, 16)
            Me.Controls.Add(mlblMsg)
            Me.Controls.Add(mpbrBar)
            For intI = 1 To 24
                mbtnKey(intI) = New Button
                mbtnKey(intI).Tag = intI
                mbtnKey(intI).TabStop = False
                ' 上段 F1～F12、下段 Shift+F1～F12
                mbtnKey(intI).Location = New Point(4 + ((intI - 1) Mod 12) * 84, If(intI <= 12, 22, 62))
                mbtnKey(intI).Size = New Size(80, If(intI <= 12, 38, 34))
                AddHandler mbtnKey(intI).Click, AddressOf subKey_Click
                Me.Controls.Add(mbtnKey(intI))
            Next
            mcntFP_Init()
        End Sub

        Public Sub mcntFP_Init()
            Dim intI As Integer

            For intI = 0 To 24
                mcntFPintF_FUNC(intI) = False
                mcntFPstrL_NAME(intI) = ""
                mcntFPstrB_NAME(intI) = ""
                mcntFPcolBColor(intI) = SystemColors.Control
                mcntFPcolFColor(intI) = SystemColors.ControlText
            Next
            mcntFPintPbar(0) = 0
            mcntFPintPbar(1) = 0
            mcntFPstrMsg = ""
            cntsubFP_Disp(1)
            cntsubFP_Disp(5)
            cntsubFP_Disp(6)
        End Sub

        Public Sub cntsubFP_Disp(ByVal intNo As Integer)
            Dim intI As Integer

            Select Case intNo
                Case 1          'キー
                    For intI = 1 To 24
                        With mbtnKey(intI)
                            .Text = mcntFPstrL_NAME(intI) & vbCrLf & mcntFPstrB_NAME(intI)
                            .BackColor = mcntFPcolBColor(intI)
                            .ForeColor = mcntFPcolFColor(intI)
                            .Visible = (mcntFPstrL_NAME(intI) <> "")
                            .Enabled = mcntFPintF_FUNC(0) And mcntFPintF_FUNC(intI)
                        End With
                    Next
                Case 5          'メッセージ
                    mlblMsg.Text = mcntFPstrMsg
                Case 6          '進捗バー
                    mpbrBar.Maximum = Math.Max(mcntFPintPbar(0), mcntFPintPbar(1))
                    mpbrBar.Value = mcntFPintPbar(1)
            End Select
            Me.Refresh()
        End Sub

        '使用可能なキーのときだけイベントを上げる
        Public Sub cntFkey_Down_Chk(ByVal intKey As Integer)
            If mcntFPintF_FUNC(0) = True And mcntFPintF_FUNC(intKey) = True Then
                RaiseEvent cntFkey_Down(intKey)
            End If
        End Sub

        Private Sub subKey_Click(ByVal sender As Object, ByVal e As EventArgs)
            cntFkey_Down_Chk(CInt(CType(sender, Button).Tag))
        End Sub

    End Class

End Namespace
