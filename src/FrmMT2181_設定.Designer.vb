<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMT2181_設定
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblプリンター = New System.Windows.Forms.Label
        Me.cmbプリンター = New System.Windows.Forms.ComboBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        'lblプリンター
        Me.lblプリンター.Location = New System.Drawing.Point(12, 18)
        Me.lblプリンター.Name = "lblプリンター"
        Me.lblプリンター.Size = New System.Drawing.Size(100, 20)
        Me.lblプリンター.Text = "帳票プリンター :"
        Me.lblプリンター.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'cmbプリンター
        Me.cmbプリンター.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbプリンター.Location = New System.Drawing.Point(116, 18)
        Me.cmbプリンター.Name = "cmbプリンター"
        Me.cmbプリンター.Size = New System.Drawing.Size(260, 20)
        Me.cmbプリンター.TabIndex = 0
        'btnOK
        Me.btnOK.Location = New System.Drawing.Point(200, 56)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(84, 28)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        'btnCancel
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(292, 56)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(84, 28)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        'FrmMT2181_設定
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(392, 96)
        Me.Controls.Add(Me.lblプリンター)
        Me.Controls.Add(Me.cmbプリンター)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMT2181_設定"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MT2181 設定"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblプリンター As System.Windows.Forms.Label
    Friend WithEvents cmbプリンター As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
