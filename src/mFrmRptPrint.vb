'帳票出力（画面イメージを横向き一頁に収め、gintPrintType 1:プレビュー 2:即印字 3:PDF）
Imports System.Drawing.Printing

''' <summary>
''' Prints the saved screen image on one landscape page by preview, direct print or PDF, then closes
''' through DialogResult and hands focus back to the form that had it.
''' </summary>
Public Class mFrmRptPrint
    Inherits System.Windows.Forms.Form

    Private mbmp画面 As Bitmap
    Private WithEvents mPrintDocument As New PrintDocument
    Private mfrm呼出元 As Form                             'キーを持っていた画面（閉じた後に返す）

    Public Sub New()
        Me.Text = "帳票出力"
        Me.ClientSize = New Size(240, 40)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ShowInTaskbar = False
        ' Runs before this form is shown, so it finds the form that held focus when printing was
        ' requested.
        For Each frm As Form In Application.OpenForms
            If frm.ContainsFocus = True Then mfrm呼出元 = frm
        Next
    End Sub

    Private Sub mFrmRptPrint_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim strFile As String = "ScreenImage.bmp"

        ' A relative path, resolved against the current directory; a nonzero system type uses a
        ' per-user subfolder.
        If gobjCommDB.gintSYS_TYPE <> 0 Then strFile = "LOCALUSER\" & gobjCommDB.gstrUSER_ID & "\ScreenImage.bmp"
        'ファイルを掴んだままにしない
        Using bmp As New Bitmap(strFile)
            mbmp画面 = New Bitmap(bmp)
        End Using
        mPrintDocument.DefaultPageSettings.Landscape = True

        Select Case gintPrintType
            Case 1          'プレビュー
                Using dlg As New PrintPreviewDialog
                    dlg.Document = mPrintDocument
                    dlg.ShowDialog()
                End Using
            Case 2          '即印字（画面定義のプリンター、無ければ INI のプリンター、無ければ通常使うプリンター）
                ' Len of Nothing is 0, so an unset name falls through to the next choice.
                If Len(gstrPrinterNm) > 0 Then
                    mPrintDocument.PrinterSettings.PrinterName = gstrPrinterNm
                ElseIf Len(gstrIniプリンター) > 0 Then
                    mPrintDocument.PrinterSettings.PrinterName = gstrIniプリンター
                End If
                mPrintDocument.Print()
            Case 3          'PDF
                subPDF出力()
        End Select
        ' Print and the modal preview both finish drawing before returning, so the image is no
        ' longer needed.
        mbmp画面.Dispose()
        'Close はほかのモーダル画面（カレンダー）がアクティブだと効かない（ウィンドウマネージャーの下）ので、結果で閉じる
        Me.DialogResult = DialogResult.OK
    End Sub

    '閉じて隠れる時、キーを呼出元へ返す（すぐ閉じると X の入力フォーカスが動かず、Mono はキーをこの画面に預けたままにする）
    Private Sub mFrmRptPrint_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False And mfrm呼出元 IsNot Nothing Then mfrm呼出元.Focus()
    End Sub

    Private Sub mPrintDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles mPrintDocument.PrintPage
        ' The page margins, in hundredths of an inch; the image is placed at their top-left.
        Dim rct As RectangleF = e.MarginBounds

        'Mono のプレビューは横向きでも縦の頁に描くので、描ける範囲（印刷では空）の内側に収める
        If e.Graphics.VisibleClipBounds.IsEmpty = False Then rct.Intersect(e.Graphics.VisibleClipBounds)

        e.Graphics.DrawImage(mbmp画面, fnc頁内配置(rct.X, rct.Y, rct.Width, rct.Height))
    End Sub

    Private Sub subPDF出力()
        Dim pdfDoc As New PdfSharp.Pdf.PdfDocument
        Dim pdfPage As PdfSharp.Pdf.PdfPage = pdfDoc.AddPage()
        Dim rct As RectangleF

        'A4 横（ポイント）、余白 28pt
        pdfPage.Width = PdfSharp.Drawing.XUnit.FromPoint(842)
        pdfPage.Height = PdfSharp.Drawing.XUnit.FromPoint(595)
        ' A4 landscape less 28 points on each side leaves a 786 by 539 box.
        rct = fnc頁内配置(28, 28, 842 - 56, 595 - 56)
        Using ms As New System.IO.MemoryStream
            mbmp画面.Save(ms, Imaging.ImageFormat.Png)
            ms.Position = 0
            Using gfx As PdfSharp.Drawing.XGraphics = PdfSharp.Drawing.XGraphics.FromPdfPage(pdfPage)
                gfx.DrawImage(PdfSharp.Drawing.XImage.FromStream(ms), rct.X, rct.Y, rct.Width, rct.Height)
            End Using
        End Using
        pdfDoc.Save(gobjCommDB.mstrCSV_Write_File_Name)
    End Sub

    '縦横比を保ったまま枠に収める
    Private Function fnc頁内配置(ByVal sngX As Single, ByVal sngY As Single, ByVal sngWidth As Single, ByVal sngHeight As Single) As RectangleF
        ' The smaller scale makes the whole image fit, anchored top-left rather than centred; e.g.
        ' 1000 by 600 in 786 by 539 scales by 0.786 to 786 by 471.6.
        Dim sng倍率 As Single = Math.Min(sngWidth / mbmp画面.Width, sngHeight / mbmp画面.Height)

        Return New RectangleF(sngX, sngY, mbmp画面.Width * sng倍率, mbmp画面.Height * sng倍率)
    End Function

End Class
