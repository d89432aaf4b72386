'**************************************************************************************
' スタブ: 共通データベースクラス（clsCommDB）の代替。
' Oracleサーバーの代わりに、DataSetをXMLで保存したデータファイル（DB\MT2511DB.xml）を
' 呼出しの度に読み込む。書込みはファイルへ保存し直す。
' テーブル: TENPO（店舗マスタ） TANTO（担当者マスタ） MSG（メッセージマスタ）
'           SYSTM（システム） URIAGE（売上）
'**************************************************************************************
Namespace clsCommDB

    Public Class clsCommDB

        Public mstrDB_File As String = ""           'データファイル
        Public mstrMsg_1 As String = ""
        Public gintSYS_TYPE As Integer = 0          '0:ローカル
        Public gstrUSER_ID As String = ""

        Public mstrCSV_Write_Title As String = ""
        Public mstrCSV_Write_Path As String = ""
        Public mstrCSV_Write_Name As String = ""
        Public mstrCSV_Write_Filter As String = ""
        Public mstrCSV_Write_Filter_Chk As String = ""
        Public mstrCSV_Write_File_Name As String = ""
        Public mintCSV_Write_Status As Integer      '0:正常 2:キャンセル -1:エラー

        'データファイルの読込み
        Public Function fncDB_Read() As DataSet
            Dim dts As New DataSet
            dts.ReadXml(mstrDB_File, XmlReadMode.ReadSchema)
            Return dts
        End Function

        'データファイルへの書込み
        Public Sub subDB_Write(ByVal dts As DataSet)
            dts.WriteXml(mstrDB_File, XmlWriteMode.WriteSchema)
        End Sub

        'メッセージマスタ（番号From～To）の最初のメッセージを取得
        Public Function FncGET_MSG(ByVal intFrom As Integer, ByVal intTo As Integer) As Boolean
            Try
                For Each drw As DataRow In fncDB_Read().Tables("MSG").Select("", "NO")
                    If CInt(drw("NO")) >= intFrom AndAlso CInt(drw("NO")) <= intTo Then
                        mstrMsg_1 = CStr(drw("MSG"))
                        Return True
                    End If
                Next
                Return False
            Catch ex As Exception
                Return False
            End Try
        End Function

        '書出しファイル名の指定
        Public Sub pfcCSV_Write_Main()
            Using dlg As New SaveFileDialog
                dlg.Title = mstrCSV_Write_Title
                dlg.InitialDirectory = mstrCSV_Write_Path
                dlg.FileName = mstrCSV_Write_Name
                dlg.Filter = mstrCSV_Write_Filter
                dlg.OverwritePrompt = False
                If dlg.ShowDialog() <> DialogResult.OK Then
                    mintCSV_Write_Status = 2
                    Exit Sub
                End If
                mstrCSV_Write_File_Name = dlg.FileName
            End Using
            If Not mstrCSV_Write_File_Name.EndsWith(mstrCSV_Write_Filter_Chk, StringComparison.OrdinalIgnoreCase) Then
                mstrCSV_Write_File_Name &= mstrCSV_Write_Filter_Chk
            End If
            Try
                System.IO.File.Open(mstrCSV_Write_File_Name, System.IO.FileMode.Create).Close()
                mintCSV_Write_Status = 0
            Catch ex As Exception
                mintCSV_Write_Status = -1
            End Try
        End Sub

    End Class

    '店舗マスタ
    Public Class clsTenpo

        Private mobjCommDB As clsCommDB
        Public mintKAISYA As Integer

        Public Sub New(ByVal objCommDB As clsCommDB)
            mobjCommDB = objCommDB
        End Sub

        '会社の店舗をコード順にdtのCD・NMへ設定する
        Public Function fncSQL_DataTable_Index_Get(ByVal dt As DataTable) As Boolean
            For Each drw As DataRow In mobjCommDB.fncDB_Read().Tables("TENPO").Select("", "CD")
                If CInt(drw("KAISYA")) <> mintKAISYA Then Continue For
                Dim drwNew As DataRow = dt.NewRow()
                drwNew("CD") = drw("CD")
                drwNew("NM") = drw("NM")
                dt.Rows.Add(drwNew)
            Next
            Return dt.Rows.Count > 0
        End Function

    End Class

    '担当者マスタ
    Public Class clsTanto

        Private mobjCommDB As clsCommDB
        Public mintKAISYA As Integer
        Public mlngCD As Long
        Public mstrTANTO_Name As String = ""
        Public mintPassWord As Integer
        Public mintLevel As Integer

        Public Sub New(ByVal objCommDB As clsCommDB)
            mobjCommDB = objCommDB
        End Sub

        Public Function fncTANTO_Check() As Boolean
            For Each drw As DataRow In mobjCommDB.fncDB_Read().Tables("TANTO").Rows
                If CInt(drw("KAISYA")) = mintKAISYA AndAlso CLng(drw("CD")) = mlngCD Then
                    mstrTANTO_Name = CStr(drw("NM"))
                    mintPassWord = CInt(drw("PASS"))
                    mintLevel = CInt(drw("LVL"))
                    Return True
                End If
            Next
            Return False
        End Function

    End Class

    'システム
    Public Class clsSystm

        Public Structure udtSYSTM
            Dim mintKAISYA As Integer
            Dim mdecPRICE8 As Decimal           '発注日更新起動信号
        End Structure

        Private mobjCommDB As clsCommDB
        Public mudtSYSTM(0) As udtSYSTM
        Public mbln有効(60) As Boolean

        Public Sub New(ByVal objCommDB As clsCommDB)
            mobjCommDB = objCommDB
        End Sub

        Public Sub subシステム_Clear_All()
            mudtSYSTM(0) = New udtSYSTM
            Array.Clear(mbln有効, 0, mbln有効.Length)
        End Sub

        Public Function fncシステム_get() As Boolean
            Dim drw As DataRow = fncSYSTM_Row(mobjCommDB.fncDB_Read())
            If drw Is Nothing Then Return False
            mudtSYSTM(0).mdecPRICE8 = CDec(drw("PRICE8"))
            Return True
        End Function

        Public Function fncシステム_変更() As Boolean
            Dim dts As DataSet = mobjCommDB.fncDB_Read()
            Dim drw As DataRow = fncSYSTM_Row(dts)
            If drw Is Nothing Then Return False
            drw("PRICE8") = mudtSYSTM(0).mdecPRICE8
            mobjCommDB.subDB_Write(dts)
            Return True
        End Function

        Private Function fncSYSTM_Row(ByVal dts As DataSet) As DataRow
            For Each drw As DataRow In dts.Tables("SYSTM").Rows
                If CInt(drw("KAISYA")) = mudtSYSTM(0).mintKAISYA Then Return drw
            Next
            Return Nothing
        End Function

    End Class

End Namespace
