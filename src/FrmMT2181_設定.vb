'設定（帳票プリンター：画面定義の Xmlプリンター。空欄は INI のプリンター、または通常使うプリンター）
Public Class FrmMT2181_設定

    Private Sub FrmMT2181_設定_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        cmbプリンター.Items.Add("")
        For Each strPrinter As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            cmbプリンター.Items.Add(strPrinter)
        Next
        ' IndexOf gives -1 when the saved name is not an installed printer, and Math.Max turns
        ' that into 0, the blank entry that means no fixed printer.
        cmbプリンター.SelectedIndex = Math.Max(0, cmbプリンター.Items.IndexOf(gstrPrinterNm))
    End Sub

    '画面定義ファイルのプリンターだけを書き換え、ヘッダーに出す
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim Shift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        Dim serializer As New System.Xml.Serialization.XmlSerializer(GetType(mFrmMT2181.XmlData))
        Dim strFile As String = gstrAPL_PATH & gFrmプリント範囲.mstr画面定義_File
        Dim xml画面定義 As mFrmMT2181.XmlData

        Using sr As New System.IO.StreamReader(strFile, Shift_JIS)
            xml画面定義 = serializer.Deserialize(sr)
        End Using
        xml画面定義.Xmlプリンター = cmbプリンター.Text
        ' The whole definition is read, only Xmlプリンター is changed, and the file is overwritten
        ' (False means no append) in the same Shift_JIS encoding it was read with.
        Using sw As New System.IO.StreamWriter(strFile, False, Shift_JIS)
            serializer.Serialize(sw, xml画面定義)
        End Using

        gstrPrinterNm = xml画面定義.Xmlプリンター
        gFrmプリント範囲.CntHP.mcntHP_NAME(11) = gstrPrinterNm
        gFrmプリント範囲.CntHP.mcntHP_Disp()
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
