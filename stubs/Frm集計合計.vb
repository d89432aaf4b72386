'**************************************************************************************
' スタブ: 汎用集計プログラム（Frm集計合計）の代替。
' 売上テーブル（URIAGE）を条件（gPara基本）で絞り込み、店舗（GTENPO）と指定された明細項目
' （gPara明細 1:日付 2:時間 5:分類）毎に、取得項目（gPara取得 1:確定売上 2:仮売上）を集計して
' gudtOutTable_1へ出力する。ShowDialogの度に集計し、自ら閉じる。
'**************************************************************************************
Namespace Frm集計合計

    '集計パラメータ
    Public Structure udtPara
        Dim blnWhereFlag As Boolean     '条件指定
        Dim lngFrom As Long
        Dim lngTo As Long
        Dim intGroup As Integer
        Dim blnGetFlag As Boolean       '取得指定
    End Structure

    Public Class Frm集計合計
        Inherits FrmModal

        Public gPara基本(30) As udtPara      '1:日付 3:店舗
        Public gPara取得(30) As udtPara      '1:確定売上 2:仮売上
        Public gPara明細(30) As udtPara      '1:日付 2:時間 5:分類
        Public gintDataTableNo As Integer
        Public gintBaraType As Integer
        Public gblnFrmDisp As Boolean
        Public gblnCancel As Boolean
        Public gudtOutTable_1 As New DataTable

        Private mobjCommDB As clsCommDB.clsCommDB

        Public Sub New(ByVal objCommDB As clsCommDB.clsCommDB)
            mobjCommDB = objCommDB
            Text = "汎用集計プログラム"
            ShowInTaskbar = False
            ClientSize = New Size(300, 60)
        End Sub

        Public Sub subPara_new()
            ReDim gPara基本(30)
            ReDim gPara取得(30)
            ReDim gPara明細(30)
            gblnCancel = False
            gudtOutTable_1 = New DataTable
        End Sub

        '表示の度に集計して閉じる
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible Then BeginInvoke(New MethodInvoker(AddressOf subExec))
        End Sub

        Private Sub subExec()
            Try
                If gintDataTableNo = 1 Then gudtOutTable_1 = fncAggregate(mobjCommDB.fncDB_Read().Tables("URIAGE"))
                gblnCancel = False
            Catch ex As Exception
                gblnCancel = True
            End Try
            '他のモーダル画面（プレビュー等）の表示中も閉じるよう、CloseではなくDialogResultで閉じる
            DialogResult = DialogResult.OK
        End Sub

        Private Function fncAggregate(ByVal dtbURIAGE As DataTable) As DataTable
            Dim strGroup() As String = {"HIZUKE", "JIKAN", "", "", "BUNRUI"}      '明細1～5の項目
            Dim strSum() As String = {"KSUU", "KOSU", "URKEI"}
            Dim dtbOut As New DataTable
            Dim aryKey As New List(Of DataColumn)
            aryKey.Add(dtbOut.Columns.Add("GTENPO", GetType(Integer)))
            For i As Integer = 1 To 5
                If gPara明細(i).blnGetFlag AndAlso strGroup(i - 1) <> "" Then
                    aryKey.Add(dtbOut.Columns.Add("G" & strGroup(i - 1), GetType(Integer)))
                End If
            Next
            dtbOut.PrimaryKey = aryKey.ToArray()
            For Each strCol As String In strSum
                dtbOut.Columns.Add("URI_" & strCol, GetType(Decimal)).DefaultValue = 0D
                dtbOut.Columns.Add("URI_H_" & strCol, GetType(Decimal)).DefaultValue = 0D
            Next

            For Each drw As DataRow In dtbURIAGE.Rows
                If Not fncWhere_Chk(gPara基本(1), CLng(drw("HIZUKE"))) Then Continue For
                If Not fncWhere_Chk(gPara基本(3), CLng(drw("TENPO"))) Then Continue For
                Dim intKBN As Integer = CInt(drw("KBN"))           '1:確定 2:仮
                If intKBN < 1 OrElse intKBN > 2 OrElse Not gPara取得(intKBN).blnGetFlag Then Continue For

                Dim objKey As New List(Of Object)
                objKey.Add(CInt(drw("TENPO")))
                For Each dcl As DataColumn In aryKey.Skip(1)
                    objKey.Add(If(dcl.ColumnName = "GJIKAN", CInt(drw("JIKAN")) \ 10000, CInt(drw(dcl.ColumnName.Substring(1)))))
                Next
                Dim drwOut As DataRow = dtbOut.Rows.Find(objKey.ToArray())
                If drwOut Is Nothing Then
                    drwOut = dtbOut.NewRow()
                    For i As Integer = 0 To aryKey.Count - 1
                        drwOut(aryKey(i)) = objKey(i)
                    Next
                    dtbOut.Rows.Add(drwOut)
                End If
                Dim strPrefix As String = If(intKBN = 1, "URI_", "URI_H_")
                For Each strCol As String In strSum
                    drwOut(strPrefix & strCol) = CDec(drwOut(strPrefix & strCol)) + CDec(drw(strCol))
                Next
            Next
            Return dtbOut
        End Function

        Private Function fncWhere_Chk(ByVal udtWhere As udtPara, ByVal lngValue As Long) As Boolean
            Return Not udtWhere.blnWhereFlag OrElse (lngValue >= udtWhere.lngFrom AndAlso lngValue <= udtWhere.lngTo)
        End Function

    End Class

End Namespace
