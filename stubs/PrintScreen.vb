'*******************************************************************************
' 代替: Windows の Alt+PrintScreen（アクティブなウィンドウをクリップボードへ写す）と、そのクリップボード。
' Mono のクリップボードはビットマップを持てないため、写した画像はここで預かる。
' MT2181.exe に組み込み、mFrmMT2181.subScreenImage_Get の SendKeys.SendWait("%{PRTSC}") と
' Clipboard.GetDataObject() がそのままここへ届く。ほかのキーは System.Windows.Forms.SendKeys へ渡す。
'*******************************************************************************
Public Class SendKeys

    Public Shared Sub SendWait(ByVal keys As String)
        Dim frm As Form = Form.ActiveForm
        Dim bmp As Bitmap
        Dim rct As Rectangle

        If keys <> "%{PRTSC}" Then
            System.Windows.Forms.SendKeys.SendWait(keys)
            Exit Sub
        End If
        'ウィンドウマネージャーが無い時は、一番上（最後に開いた表示中）のフォーム
        If frm Is Nothing Then
            For Each frmOpen As Form In Application.OpenForms
                If frmOpen.Visible = True Then frm = frmOpen
            Next
        End If
        If frm Is Nothing Then Exit Sub

        frm.Refresh()
        ' Client area only; Alt+PrintScreen also copies the frame.
        rct = frm.RectangleToScreen(frm.ClientRectangle)
        bmp = New Bitmap(rct.Width, rct.Height)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.CopyFromScreen(rct.Location, Point.Empty, rct.Size)
        End Using
        Clipboard.mobjData = New DataObject(DataFormats.Bitmap, bmp)
    End Sub

End Class

Public Class Clipboard

    Friend Shared mobjData As IDataObject = New DataObject

    Public Shared Function GetDataObject() As IDataObject
        ' Only SendWait's stored image, never the system clipboard.
        Return mobjData
    End Function

End Class
