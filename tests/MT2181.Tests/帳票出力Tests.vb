'カレンダーからの表示・即印字・PDF と、設定（帳票プリンター）
Imports MT2181

''' <summary>
''' These tests reach the calendar screen and exercise its output keys: preview, direct print and
''' PDF. They also test the settings dialog that chooses the report printer. subカレンダーで wraps the
''' caller's steps in a fixed way in and out of the calendar. Direct printing is checked by counting
''' completed CUPS jobs with lpstat before and after. The settings test compares the
''' screen-definition XML before and after, with the printer element removed from both.
''' </summary>
Public Class 帳票出力Tests
    Implements IClassFixture(Of テストデータ)

    ''' <summary>
    ''' The screen definition in the output's INI folder is read as Shift_JIS at both ends of the
    ''' settings test.
    ''' </summary>
    Private mstr画面定義 As String = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "INI", "MT2181_月間売上ｶﾚﾝﾀﾞｰ表.xml")

    'F12 でカレンダーを開き、そこでの操作のあと F1 で戻って終わる
    Private Sub subカレンダーで(ByVal ParamArray 手順() As Func(Of Boolean))
        ' The wide second range 0–9999 is used so that the calendar always has data.
        Dim lst手順 As New List(Of Func(Of Boolean)) From {
            fnc待つ(Of Frmプリント範囲)(),
            fnc実行(Sub() sub条件入力("9001", "9002", "2026/11", "0", "9999")),
            fnc後で(Sub() gFrmプリント範囲.CntFP.cntFkey_Down_Chk(12)),
            fnc待つ(Of FrmMT2181_カレンダー)()}

        lst手順.AddRange(手順)
        ' The caller's steps may open dialogs, so waiting for the calendar again makes sure they
        ' are closed before F1.
        lst手順.Add(fnc待つ(Of FrmMT2181_カレンダー)())
        lst手順.Add(fnc後で(Sub() Frmカレンダー.CntFP.cntFkey_Down_Chk(1)))
        lst手順.Add(fnc待つ(Of Frmプリント範囲)())
        lst手順.Add(fnc後で(Sub() gFrmプリント範囲.CntFP.cntFkey_Down_Chk(1)))
        sub起動して操作(lst手順.ToArray())
    End Sub

    'F5 でカレンダーの画面イメージのプレビューが出る
    <Fact>
    Public Sub 表示_F5でプレビューが出る()
        ' Preview runs with gintPrintType 1. Answering Nothing closes the preview dialog.
        subカレンダーで(
            fnc後で(Sub() Frmカレンダー.CntFP.cntFkey_Down_Chk(5)),
            fnc待つ(Of PrintPreviewDialog)(),
            fnc実行(Sub() Assert.Equal(1, gintPrintType)),
            fnc応答(Nothing))
        ' The screen image the preview prints is saved with exactly the calendar's client size.
        Using bmp As New Bitmap("ScreenImage.bmp")
            Assert.Equal(Frmカレンダー.ClientSize, bmp.Size)
        End Using
    End Sub

    'F6 で帳票プリンター（cups-pdf）へ一頁届く
    <Fact>
    Public Sub 即印字_F6でプリンターへ届く()
        Dim int件数 As Integer = fnc印刷済件数()
        Dim sw As Stopwatch

        subカレンダーで(fnc後で(Sub() Frmカレンダー.CntFP.cntFkey_Down_Chk(6)))
        sw = Stopwatch.StartNew()
        ' Printing finishes on its own schedule, so the count is polled every half second for up
        ' to 30 seconds.
        Do While fnc印刷済件数() = int件数 And sw.Elapsed.TotalSeconds < 30
            Threading.Thread.Sleep(500)
        Loop
        ' Exactly one new completed job is expected.
        Assert.Equal(int件数 + 1, fnc印刷済件数())
    End Sub

    'F7 で保存先を答えると、一頁の PDF ができる。取消はメッセージ 21
    <Fact>
    Public Sub PDF_F7で保存先を答えると一頁のPDF()
        Dim strFile As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "mt2181-" & Guid.NewGuid().ToString("N") & ".pdf")
        Dim strMsg As String = ""

        ' The first F7 is cancelled, and the message is read from the range form's panel. The
        ' second F7 is answered with a temporary file path.
        subカレンダーで(
            fnc後で(Sub() Frmカレンダー.CntFP.cntFkey_Down_Chk(7)),
            fnc応答(Nothing),
            fnc待つ(Of FrmMT2181_カレンダー)(),
            fnc実行(Sub() strMsg = gFrmプリント範囲.CntFP.mcntFPstrMsg),
            fnc後で(Sub() Frmカレンダー.CntFP.cntFkey_Down_Chk(7)),
            fnc応答(strFile))

        Assert.Contains("取り消し", strMsg)
        ' Opening in Import mode is enough to count the pages.
        Assert.Equal(1, PdfSharp.Pdf.IO.PdfReader.Open(strFile, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import).PageCount)
        System.IO.File.Delete(strFile)
    End Sub

    'Shift+F5 の設定で帳票プリンターを選ぶと、画面定義のその値だけが変わりヘッダーに出る
    <Fact>
    Public Sub 設定_帳票プリンターだけを画面定義に書く()
        Dim str前 As String = ""
        Dim str後 As String

        sub起動して操作(
            fnc待つ(Of Frmプリント範囲)(),
            fnc実行(Sub() str前 = System.IO.File.ReadAllText(mstr画面定義, System.Text.Encoding.GetEncoding("Shift_JIS"))),
            fnc後で(Sub() gFrmプリント範囲.CntFP.cntFkey_Down_Chk(17)),
            fnc待つ(Of FrmMT2181_設定)(),
            fnc実行(Sub()
                       ' The settings dialog is the topmost form.
                       Dim frm As FrmMT2181_設定 = CType(fnc一番上(), FrmMT2181_設定)
                       frm.cmbプリンター.SelectedItem = "PDF"
                       frm.btnOK.PerformClick()
                   End Sub),
            fnc待つ(Of Frmプリント範囲)(),
            fnc実行(Sub()
                       Assert.Equal("PDF", gFrmプリント範囲.CntHP.mcntHP_NAME(11))
                       Assert.Equal("PDF", gstrPrinterNm)
                   End Sub),
            fnc後で(Sub() gFrmプリント範囲.CntFP.cntFkey_Down_Chk(1)))

        str後 = System.IO.File.ReadAllText(mstr画面定義, System.Text.Encoding.GetEncoding("Shift_JIS"))
        Assert.Contains("<Xmlプリンター>PDF</Xmlプリンター>", str後)
        ' Removing the old printer element, empty or filled, from the old text and the new element
        ' from the new text must leave identical files, so nothing else in the definition was
        ' rewritten.
        Assert.Equal(System.Text.RegularExpressions.Regex.Replace(str前, "<Xmlプリンター\s*/>|<Xmlプリンター>[^<]*</Xmlプリンター>", ""),
                     System.Text.RegularExpressions.Regex.Replace(str後, "<Xmlプリンター>PDF</Xmlプリンター>", ""))
    End Sub

    'CUPS の済んだ印刷の数
    Private Function fnc印刷済件数() As Integer
        ' "lpstat -W completed -o" lists one completed job per line, so the count of non-empty
        ' lines is the number of finished prints.
        Dim psi As New ProcessStartInfo("lpstat", "-W completed -o") With {.RedirectStandardOutput = True, .UseShellExecute = False}

        Using prc As Process = Process.Start(psi)
            Dim strOut As String = prc.StandardOutput.ReadToEnd()
            prc.WaitForExit()
            Return strOut.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
        End Using
    End Function

End Class
