<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frmプリント範囲
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '位置・見出し・表示は画面定義（gudt項目Data ほか）から Load で設定します。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel()
        Me.lbl店舗 = New System.Windows.Forms.Label
        Me.txt店舗From = New NnsTextBox.NnsTextBox
        Me.lbl店舗NmFrom = New System.Windows.Forms.Label
        Me.txt店舗To = New NnsTextBox.NnsTextBox
        Me.lbl店舗NmTo = New System.Windows.Forms.Label
        Me.lbl年月 = New System.Windows.Forms.Label
        Me.txt年月From = New NnsTextBox.NnsTextBox
        Me.lbl日付 = New System.Windows.Forms.Label
        Me.txt日付From = New NnsTextBox.NnsTextBox
        Me.lbl部門 = New System.Windows.Forms.Label
        Me.txt部門From = New NnsTextBox.NnsTextBox
        Me.lbl部門NmFrom = New System.Windows.Forms.Label
        Me.txt部門To = New NnsTextBox.NnsTextBox
        Me.lbl部門NmTo = New System.Windows.Forms.Label
        Me.lbl商品 = New System.Windows.Forms.Label
        Me.txt商品From = New NnsTextBox.NnsTextBox
        Me.lbl商品NmFrom = New System.Windows.Forms.Label
        Me.txt商品To = New NnsTextBox.NnsTextBox
        Me.lbl商品NmTo = New System.Windows.Forms.Label
        Me.lblメーカー = New System.Windows.Forms.Label
        Me.txtメーカーFrom = New NnsTextBox.NnsTextBox
        Me.lblメーカーNmFrom = New System.Windows.Forms.Label
        Me.txtメーカーTo = New NnsTextBox.NnsTextBox
        Me.lblメーカーNmTo = New System.Windows.Forms.Label
        Me.gbxラジオ1 = New System.Windows.Forms.GroupBox
        Me.rbn1_1 = New System.Windows.Forms.RadioButton
        Me.rbn1_2 = New System.Windows.Forms.RadioButton
        Me.rbn1_3 = New System.Windows.Forms.RadioButton
        Me.gbxラジオ3 = New System.Windows.Forms.GroupBox
        Me.rbn3_1 = New System.Windows.Forms.RadioButton
        Me.rbn3_2 = New System.Windows.Forms.RadioButton
        Me.gbxチェック1 = New System.Windows.Forms.GroupBox
        Me.chk1_1 = New System.Windows.Forms.CheckBox
        Me.chk1_2 = New System.Windows.Forms.CheckBox
        Me.gbxラジオ1.SuspendLayout()
        Me.gbxラジオ3.SuspendLayout()
        Me.gbxチェック1.SuspendLayout()
        Me.SuspendLayout()
        'CntHP
        Me.CntHP.Location = New System.Drawing.Point(0, 0)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1008, 88)
        Me.CntHP.TabIndex = 90
        'CntFP
        Me.CntFP.Location = New System.Drawing.Point(0, 620)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1016, 100)
        Me.CntFP.TabIndex = 91
        'gbxラジオ1
        Me.gbxラジオ1.Controls.Add(Me.rbn1_1)
        Me.gbxラジオ1.Controls.Add(Me.rbn1_2)
        Me.gbxラジオ1.Controls.Add(Me.rbn1_3)
        Me.gbxラジオ1.Name = "gbxラジオ1"
        Me.gbxラジオ1.TabStop = False
        Me.rbn1_1.Name = "rbn1_1"
        Me.rbn1_2.Name = "rbn1_2"
        Me.rbn1_3.Name = "rbn1_3"
        'gbxラジオ3
        Me.gbxラジオ3.Controls.Add(Me.rbn3_1)
        Me.gbxラジオ3.Controls.Add(Me.rbn3_2)
        Me.gbxラジオ3.Name = "gbxラジオ3"
        Me.gbxラジオ3.TabStop = False
        Me.rbn3_1.Name = "rbn3_1"
        Me.rbn3_2.Name = "rbn3_2"
        'gbxチェック1
        Me.gbxチェック1.Controls.Add(Me.chk1_1)
        Me.gbxチェック1.Controls.Add(Me.chk1_2)
        Me.gbxチェック1.Name = "gbxチェック1"
        Me.gbxチェック1.TabStop = False
        Me.chk1_1.Name = "chk1_1"
        Me.chk1_2.Name = "chk1_2"
        'Frmプリント範囲
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 723)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.CntFP)
        Me.Controls.Add(Me.lbl店舗)
        Me.Controls.Add(Me.txt店舗From)
        Me.Controls.Add(Me.lbl店舗NmFrom)
        Me.Controls.Add(Me.txt店舗To)
        Me.Controls.Add(Me.lbl店舗NmTo)
        Me.Controls.Add(Me.lbl年月)
        Me.Controls.Add(Me.txt年月From)
        Me.Controls.Add(Me.lbl日付)
        Me.Controls.Add(Me.txt日付From)
        Me.Controls.Add(Me.lbl部門)
        Me.Controls.Add(Me.txt部門From)
        Me.Controls.Add(Me.lbl部門NmFrom)
        Me.Controls.Add(Me.txt部門To)
        Me.Controls.Add(Me.lbl部門NmTo)
        Me.Controls.Add(Me.lbl商品)
        Me.Controls.Add(Me.txt商品From)
        Me.Controls.Add(Me.lbl商品NmFrom)
        Me.Controls.Add(Me.txt商品To)
        Me.Controls.Add(Me.lbl商品NmTo)
        Me.Controls.Add(Me.lblメーカー)
        Me.Controls.Add(Me.txtメーカーFrom)
        Me.Controls.Add(Me.lblメーカーNmFrom)
        Me.Controls.Add(Me.txtメーカーTo)
        Me.Controls.Add(Me.lblメーカーNmTo)
        Me.Controls.Add(Me.gbxラジオ1)
        Me.Controls.Add(Me.gbxラジオ3)
        Me.Controls.Add(Me.gbxチェック1)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frmプリント範囲"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.gbxラジオ1.ResumeLayout(False)
        Me.gbxラジオ3.ResumeLayout(False)
        Me.gbxチェック1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CntHP As cntHaedPanel.cntHeadPanel
    Friend WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
    Friend WithEvents lbl店舗 As System.Windows.Forms.Label
    Friend WithEvents txt店舗From As NnsTextBox.NnsTextBox
    Friend WithEvents lbl店舗NmFrom As System.Windows.Forms.Label
    Friend WithEvents txt店舗To As NnsTextBox.NnsTextBox
    Friend WithEvents lbl店舗NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl年月 As System.Windows.Forms.Label
    Friend WithEvents txt年月From As NnsTextBox.NnsTextBox
    Friend WithEvents lbl日付 As System.Windows.Forms.Label
    Friend WithEvents txt日付From As NnsTextBox.NnsTextBox
    Friend WithEvents lbl部門 As System.Windows.Forms.Label
    Friend WithEvents txt部門From As NnsTextBox.NnsTextBox
    Friend WithEvents lbl部門NmFrom As System.Windows.Forms.Label
    Friend WithEvents txt部門To As NnsTextBox.NnsTextBox
    Friend WithEvents lbl部門NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl商品 As System.Windows.Forms.Label
    Friend WithEvents txt商品From As NnsTextBox.NnsTextBox
    Friend WithEvents lbl商品NmFrom As System.Windows.Forms.Label
    Friend WithEvents txt商品To As NnsTextBox.NnsTextBox
    Friend WithEvents lbl商品NmTo As System.Windows.Forms.Label
    Friend WithEvents lblメーカー As System.Windows.Forms.Label
    Friend WithEvents txtメーカーFrom As NnsTextBox.NnsTextBox
    Friend WithEvents lblメーカーNmFrom As System.Windows.Forms.Label
    Friend WithEvents txtメーカーTo As NnsTextBox.NnsTextBox
    Friend WithEvents lblメーカーNmTo As System.Windows.Forms.Label
    Friend WithEvents gbxラジオ1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbn1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn1_3 As System.Windows.Forms.RadioButton
    Friend WithEvents gbxラジオ3 As System.Windows.Forms.GroupBox
    Friend WithEvents rbn3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents gbxチェック1 As System.Windows.Forms.GroupBox
    Friend WithEvents chk1_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk1_2 As System.Windows.Forms.CheckBox
End Class
