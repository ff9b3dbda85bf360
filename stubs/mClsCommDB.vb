'*******************************************************************************
' 代替: 各社共通クラス cls共通.mClsCommDB（本物は入手できない）。
' 初期設定ファイル（INI\初期設定.xml）の読み書き、DB 接続（Oracle の代わりに PostgreSQL）、
' システム日付、メッセージ、ログ、保存ダイアログと CSV 書き込み。プログラムが呼ぶメンバーだけを持つ。
'*******************************************************************************
Imports Npgsql

Namespace cls共通

    Public Class mClsCommDB

        '初期設定ファイルの各値（XML の要素名はこの名前のまま）
        Public Structure Xml初期設定Data
            Public Xml会社 As String
            Public Xml店舗 As String
            Public Xml名称 As String
            Public Xml端末 As String
            Public Xml端末名称 As String
            Public Xml担当者 As String
            Public Xml複数起動 As String
            Public Xmlオラクル As String
            Public XmlCSV_READ_PATH As String
            Public XmlCSV_READ_PATHLast As String
            Public XmlCSV_READ_Last As String
            Public XmlCSV_WRITE_PATH As String
            Public XmlCSV_WRITE_PATHLast As String
            Public XmlCSV_WRITE_Last As String
            Public XmlEXCEL_PATH As String
            Public XmlPDF_PATH As String
            Public XmlLOG_PATH As String
            Public XmlLOG As String
            Public Xml端末Level As String
            Public Xml担当Level As String
            Public XmlメンテMode As String
            Public Xml実行チェック As String
            Public XmlSuperPassWord As String
            Public XmlPrintNo As String
            Public Xml検索 As String
            Public Xml処理店舗 As String
            Public Xmlプリンター As String
            Public Xml週開始曜日 As String
        End Structure

        Public mstrPATH As String                               '実行ファイルのフォルダ
        Public Xml初期設定 As Xml初期設定Data
        Public mcnnMate As NpgsqlConnection
        Public mintSYSDATE As Integer                           'yyyymmdd
        Public mintSYSDATE_Time As Integer                      'hhmmss
        Public mstrMsg_1 As String
        Public gintSYS_TYPE As Integer = 0                      '0:作業フォルダにファイルを置く
        Public gstrUSER_ID As String = Environment.UserName

        '保存ダイアログ
        Public mstrCSV_Write_Title As String
        Public mstrCSV_Write_Path As String
        Public mstrCSV_Write_Name As String
        Public mstrCSV_Write_Filter As String
        Public mstrCSV_Write_Filter_Chk As String
        Public mstrCSV_Write_File_Name As String
        Public mintCSV_Write_Status As Integer                  '0:選択 1:取消 2:拡張子違い 9:エラー

        Private mShift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        Private mserializer As New System.Xml.Serialization.XmlSerializer(GetType(Xml初期設定Data))

        Private ReadOnly Property mstr初期設定_File As String
            Get
                Return mstrPATH & "\INI\初期設定.xml"
            End Get
        End Property

        '初期設定ファイルを読む。無い・読めない時は False
        Public Function pfc共通開始(ByVal obj As Object) As Boolean
            Try
                Using objStreamReader As New System.IO.StreamReader(mstr初期設定_File, mShift_JIS)
                    Xml初期設定 = mserializer.Deserialize(objStreamReader)
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        '初期設定ファイルへ書き戻す
        Public Sub psb共通終了()
            Using sw As New System.IO.StreamWriter(mstr初期設定_File, False, mShift_JIS)
                mserializer.Serialize(sw, Xml初期設定)
            End Using
        End Sub

        'Xmlオラクル の接続文字列で開く。つながらない時は False
        Public Function pfcDBOpen() As Boolean
            Try
                mcnnMate = New NpgsqlConnection(Xml初期設定.Xmlオラクル)
                mcnnMate.Open()
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Sub pfcGetSysdate()
            Using cmd As New NpgsqlCommand("SELECT to_char(localtimestamp, 'YYYYMMDD'), to_char(localtimestamp, 'HH24MISS')", mcnnMate)
                Using rdr As NpgsqlDataReader = cmd.ExecuteReader()
                    rdr.Read()
                    mintSYSDATE = CInt(rdr.GetString(0))
                    mintSYSDATE_Time = CInt(rdr.GetString(1))
                End Using
            End Using
        End Sub

        'メッセージ番号 intFrom～intTo の文を mstrMsg_1 へ。無い時は False
        Public Function FncGET_MSG(ByVal intFrom As Integer, ByVal intTo As Integer) As Boolean
            Dim strMsg As New List(Of String)

            Using cmd As New NpgsqlCommand("SELECT MSG FROM MSGMF WHERE MSGNO BETWEEN @from AND @to ORDER BY MSGNO", mcnnMate)
                cmd.Parameters.AddWithValue("from", intFrom)
                cmd.Parameters.AddWithValue("to", intTo)
                Using rdr As NpgsqlDataReader = cmd.ExecuteReader()
                    Do While rdr.Read()
                        strMsg.Add(rdr.GetString(0))
                    Loop
                End Using
            End Using
            mstrMsg_1 = String.Join(vbCrLf, strMsg)
            Return strMsg.Count > 0
        End Function

        'LOG が "1" の時、ログフォルダの日付ファイルへ一行追記
        Public Sub psbログ出力(ByVal strText As String)
            Dim strFolder As String

            If Xml初期設定.XmlLOG <> "1" Then Exit Sub
            strFolder = System.IO.Path.Combine(mstrPATH, Xml初期設定.XmlLOG_PATH)
            System.IO.Directory.CreateDirectory(strFolder)
            System.IO.File.AppendAllText(System.IO.Path.Combine(strFolder, Format(Now, "yyyyMMdd") & ".log"),
                                         Format(Now, "yyyy/MM/dd HH:mm:ss") & "," & strText & vbCrLf, mShift_JIS)
        End Sub

        '保存ダイアログ。結果は mintCSV_Write_Status と mstrCSV_Write_File_Name
        Public Sub pfcCSV_Write_Main()
            Try
                Using dlg As New SaveFileDialog
                    dlg.Title = mstrCSV_Write_Title
                    dlg.InitialDirectory = mstrCSV_Write_Path
                    dlg.FileName = mstrCSV_Write_Name
                    dlg.Filter = mstrCSV_Write_Filter
                    If dlg.ShowDialog() <> DialogResult.OK Then
                        mintCSV_Write_Status = 1
                    ElseIf dlg.FileName.EndsWith(mstrCSV_Write_Filter_Chk, StringComparison.OrdinalIgnoreCase) = False Then
                        mintCSV_Write_Status = 2
                    Else
                        mstrCSV_Write_File_Name = dlg.FileName
                        mstrCSV_Write_Path = System.IO.Path.GetDirectoryName(dlg.FileName)
                        mintCSV_Write_Status = 0
                    End If
                End Using
            Catch ex As Exception
                mintCSV_Write_Status = 9
            End Try
        End Sub

        Public Function pfcCSV_Write_Item(ByVal strPGMID As String, ByVal blnAppend As Boolean, ByVal strText As String) As Boolean
            Try
                Using sw As New System.IO.StreamWriter(mstrCSV_Write_File_Name, blnAppend, mShift_JIS)
                    sw.WriteLine(strText)
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

    End Class

End Namespace
