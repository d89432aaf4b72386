' Builds a one-day per-store summary of customer count, item count and amount, shows it in up to
' 45 rows of on-screen control arrays, and keeps it refreshed from two timers. FncGet_Exec is the
' hub. It seeds gdtbMain with the selected stores plus a 99999 total row, then runs the
' aggregation form gFrm集計合計 twice with different retrieval flags. Each result is folded into
' gdtbMain through subdtbData_To_dtbMain_Syori, subRowData_Syori, subMain_Insert and
' subMain_Update, which rely on the TENPO primary key set up in subMainDataTable_Set. The employee
' check in subTANTO_Get sets or clears mblnERR_On, and that flag decides whether F実行 in
' CntFP_cntFkey_Down may run the first aggregation. F実行 then sets blnSyoriGo, which is what lets
' Timer1 and Timer2 rerun it.
Option Strict Off
Option Explicit On

Partial Public Class mFrmMT2511
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies one parsed definition record into slot intKmk of gudt項目Data, one field per member in
    ''' a fixed order. A record with its fields shifted by one puts every value into the
    ''' neighbouring member. Under Option Strict Off, text that cannot be read as a number raises a
    ''' conversion error at the numeric member it lands in.
    ''' </summary>
    Private Sub sub各項目定義変換処理(ByVal strData() As String, ByVal intKmk As Integer)
        ' strData must hold at least 19 fields, and index 0 is not read. Numeric members take
        ' their values by implicit conversion from text.
        gudt項目Data(intKmk).mstrName = strData(1)
        gudt項目Data(intKmk).mintFlag = strData(2)
        gudt項目Data(intKmk).mintKey = strData(3)

        gudt項目Data(intKmk).mintPosX = strData(4)
        gudt項目Data(intKmk).mintPosY = strData(5)
        gudt項目Data(intKmk).mintIndex = strData(6)
        gudt項目Data(intKmk).mintTabStop = strData(7)
        gudt項目Data(intKmk).mintHome = strData(8)
        gudt項目Data(intKmk).mintOrder = strData(9)

        gudt項目Data(intKmk).mintNoteFlag = strData(10)
        gudt項目Data(intKmk).mstrNoteContents = strData(11)
        gudt項目Data(intKmk).mintToTxtFlag = strData(12)
        gudt項目Data(intKmk).mlngInitFrom = strData(13)
        gudt項目Data(intKmk).mlngInitTo = strData(14)
        gudt項目Data(intKmk).mintNnsMaxByte = strData(15)
        gudt項目Data(intKmk).mintCopyFlag = strData(16)
        gudt項目Data(intKmk).mstrMemo1 = strData(17)
        gudt項目Data(intKmk).mstrMemo2 = strData(18)
    End Sub

    ''' <summary>
    ''' Holding Shift switches the function-key panel to display mode 2, and FrmMT2511_KeyUp puts it
    ''' back to mode 1 on release.
    ''' </summary>
    Private Sub FrmMT2511_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = System.Windows.Forms.Keys.ShiftKey Then          'SHIFT
            CntFP.cntsubFP_Disp(2)
        Else
            If e.KeyCode >= System.Windows.Forms.Keys.F1 And e.KeyCode <= System.Windows.Forms.Keys.F24 Then     'F1キーが押された
                ' Maps the key code to a 1-based function-key number. For F5 this gives (F5 - F1)
                ' + 1 = 5, and F24 gives 24.
                CntFP.cntFkey_Down_Chk((e.KeyCode - System.Windows.Forms.Keys.F1) + 1)
            Else
                If e.KeyCode = System.Windows.Forms.Keys.Home Then      'ホームキーが押された
                    subタグ処理()
                End If
            End If
        End If
    End Sub

    Private Sub FrmMT2511_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = System.Windows.Forms.Keys.ShiftKey Then          'SHIFT
            CntFP.cntsubFP_Disp(1)
        End If
        ' Every key-up is marked handled, not only Shift.
        e.Handled = True
    End Sub

    Private Sub subSearch_Syori()
        '-----------------------------------------------------------------------------
        '　機能：指定処理（メイン処理）を行う
        '　引数：なし
        '　戻値：なし
        '-----------------------------------------------------------------------------
        If FncGet_Exec() = True Then            'データ取得 実行

            ' Runs only when FncGet_Exec returned True. On False the record count mdecRec_Cnt is
            ' reset to 0 instead. Timer1_Tick and Timer2_Tick repeat this same pattern.
            subChangeState(1)               '編集中のデータのみ表示

        Else

            '入力データなし
            '＃＃＃入力されたデータは存在しません。＃＃＃

            mdecRec_Cnt = 0
        End If

    End Sub

    ''' <summary>
    ''' Returns the status that gobjCommDB leaves after its file-save routine. The function also
    ''' puts the matching message on the function-key panel, so the F-key handler only needs to test
    ''' the result for 0.
    ''' </summary>
    Private Function subPDFFile_Out() As Integer
        '-----------------------------------------------------------------------------
        '　機能：印刷プレビュー処理（メイン処理）を行う
        '　引数：なし
        '　戻値：0      完了
        '　　　：1      対象データなし
        '　　　：-1     エラー
        '　備考：
        '-----------------------------------------------------------------------------

        gobjCommDB.mstrCSV_Write_Title = Replace(Replace(gHeaderTitle, ChrW(&H3000), ""), " ", "") + "ＰＤＦ書出し"
        ' Both the dialog title and the default file name are built from gHeaderTitle with
        ' full-width (U+3000) and half-width spaces removed. A header "売上 集計" gives the default
        ' name "売上集計_" + gstrPGMID + ".PDF".
        gobjCommDB.mstrCSV_Write_Path = gstrIniPDF_PATH
        gobjCommDB.mstrCSV_Write_Name = Replace(Replace(gHeaderTitle, ChrW(&H3000), ""), " ", "") + "_" + gstrPGMID + ".PDF"
        gobjCommDB.mstrCSV_Write_Filter = "PDFファイル(*.pdf)|*.PDF"
        gobjCommDB.mstrCSV_Write_Filter_Chk = ".PDF"

        ' The save routine reads the title, path, name and filter fields set just above, so those
        ' fields must be filled before this call.
        gobjCommDB.pfcCSV_Write_Main()
        subPDFFile_Out = gobjCommDB.mintCSV_Write_Status

        ' Message numbers by status: 0 gives 29, 1 gives 21, 2 gives 23, and any other value gives
        ' 20. Each message is shown only if FncGET_MSG finds it, but the panel is redrawn in every
        ' case.
        Select Case subPDFFile_Out
            Case 0
                With gobjCommDB
                    If .FncGET_MSG(29, 29) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)

            Case 1
                With gobjCommDB
                    If .FncGET_MSG(21, 21) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    CntFP.cntsubFP_Disp(5)
                End With

            Case 2
                With gobjCommDB
                    If .FncGET_MSG(23, 23) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    CntFP.cntsubFP_Disp(5)
                End With

            Case Else
                With gobjCommDB
                    If .FncGET_MSG(20, 20) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    CntFP.cntsubFP_Disp(5)
                End With
        End Select

    End Function
    ''' <summary>
    ''' Returns False when either aggregation pass is cancelled. Even then, the sort, progress and
    ''' timer-restart steps below still run. The progress bar has a maximum of 4 and advances 0, 1,
    ''' 2, 3, 4 as seeding, first pass, second pass and sorting finish.
    ''' </summary>
    Private Function FncGet_Exec() As Boolean
        '-----------------------------------------------------------------------------
        '　機能：指定処理（メイン処理）を行う
        '　引数：なし
        '　戻値：True  正常
        '　　　：False 失敗
        '　備考：汎用集計プログラムをコールしデータを切り取る
        '-----------------------------------------------------------------------------
        Dim drView As System.Data.DataRowView
        Dim dataView As System.Data.DataView
        Dim dtbTemp As System.Data.DataTable
        Dim intTEN_START As Integer
        Dim intTEN_END As Integer
        Dim intDate_Start As Integer
        Dim strSort As String

        intDate_Start = gintSTART_Date
        ' Starts optimistic. Only a cancelled dialog turns the result to False.
        FncGet_Exec = True
        strSort = " TENPO "

        '　自動料金集計止り
        Timer1.Enabled = False          '発注日用
        ' Both timers are off while the modal aggregation dialogs run, so a tick cannot start
        ' another FncGet_Exec in the middle of this one. They are switched back on at the end on
        ' every path.
        Timer2.Enabled = False          'その他用

        ' The slashes are stripped and the text is converted implicitly to an Integer, so
        ' yyyy/MM/dd becomes the number yyyyMMdd. The same value is used as both ends of the
        ' period, so each pass covers a single day.
        intDate_Start = Replace(Me.txt日付From.Text, "/", "")       '//日付を取得
        Me.txt時間From.Text = Format(Now, "HH:mm:ss")               '//時間を取得

        intTEN_START = Me.txt店舗From.Text
        ' Only when gintIni処理店舗 is 99999 does the To box give an open range. Otherwise the range
        ' is the single store typed in the From box.
        If gintIni処理店舗 = 99999 Then
            intTEN_END = Me.txt店舗To.Text
        Else
            intTEN_END = intTEN_START
        End If

        With gobjCommDB
            If .FncGET_MSG(37, 37) = True Then
                CntFP.mcntFPstrMsg = .mstrMsg_1
            End If
            CntFP.cntsubFP_Disp(5)
        End With
        CntFP.mcntFPintPbar(0) = 4
        CntFP.mcntFPintPbar(1) = 0
        CntFP.cntsubFP_Disp(6)

        ' Emptied before seeding, so rows from the previous run are not added to again.
        gdtbMain.Clear()                                            'データテーブルクリア

        With gFrm集計合計
            'Frm集計合計　共通データの定義
            .subPara_new()              ' 検索用パラメータテーブルのセット
            ' Seeds one zero-valued row per store in range plus the 99999 total row. Stores with
            ' no sales therefore still appear.
            subTenpo_to_Main(intTEN_START, intTEN_END)

            CntFP.mcntFPintPbar(1) = 1
            CntFP.cntsubFP_Disp(6)

            ' Each pass starts from a fresh subPara_new, so settings from an earlier run do not
            ' carry over.
            .subPara_new()

            .gintDataTableNo = 1                            ' 必須(0~)
            .gintBaraType = 0                               '可変タイプ(1=バラタイプ 0=自動)
            .gblnFrmDisp = False                            'キャンセル処理用(有効)
            .WindowState = FormWindowState.Minimized        '非表示

            .gPara基本(1).blnWhereFlag = True    '期間指定
            .gPara基本(1).lngFrom = intDate_Start
            .gPara基本(1).lngTo = intDate_Start
            ' The store filter is skipped only for the full range 0 to 99999. A range of 5 to 5
            ' sets filter 3 to 5..5.
            If intTEN_START = 0 And intTEN_END = 99999 Then
            Else
                .gPara基本(3).blnWhereFlag = True   '店舗指定
                .gPara基本(3).lngFrom = intTEN_START
                .gPara基本(3).lngTo = intTEN_END
            End If
            .gPara基本(3).intGroup = 0

            'Frm集計合計　個別データ項目の定義
            .gPara取得(1).blnGetFlag = True

            .gPara明細(1).blnGetFlag = True
            .gPara明細(2).blnGetFlag = True
            .gPara明細(5).blnGetFlag = True

            ' ShowDialog blocks until the aggregation form closes. Its result is then read from
            ' gudtOutTable_1, and gblnCancel tells whether it was cancelled.
            .ShowDialog()                                   ' 起動

            If .gblnCancel = False Then

                CntFP.mcntFPintPbar(1) = 2
                CntFP.cntsubFP_Disp(6)

                ' First pass merged as type 1, which adds the URI_KSUU, URI_KOSU and URI_URKEI
                ' columns.
                subdtbData_To_dtbMain_Syori(1)

                'Frm集計合計　共通データの定義
                .subPara_new()              ' 検索用パラメータテーブルのセット
                .gintDataTableNo = 1                            ' 必須(0~)
                .gintBaraType = 0                               '可変タイプ(1=バラタイプ 0=自動)
                .gblnFrmDisp = False                            'キャンセル処理用(有効)
                .WindowState = FormWindowState.Minimized        '非表示

                .gPara基本(1).blnWhereFlag = True    '期間指定
                .gPara基本(1).lngFrom = intDate_Start
                .gPara基本(1).lngTo = intDate_Start
                If intTEN_START = 0 And intTEN_END = 99999 Then
                Else
                    .gPara基本(3).blnWhereFlag = True   '店舗指定
                    .gPara基本(3).lngFrom = intTEN_START
                    .gPara基本(3).lngTo = intTEN_END
                End If
                .gPara基本(3).intGroup = 0

                'Frm集計合計　個別データ項目の定義
                .gPara取得(2).blnGetFlag = True
                ' The second pass differs from the first only in gPara取得(2). It is merged as type
                ' 2, which adds the URI_H_ columns to the same rows.
                .gPara明細(1).blnGetFlag = True
                .gPara明細(2).blnGetFlag = True
                .gPara明細(5).blnGetFlag = True

                .ShowDialog()                                   ' 起動

                If .gblnCancel = False Then

                    CntFP.mcntFPintPbar(1) = 3
                    CntFP.cntsubFP_Disp(6)

                    subdtbData_To_dtbMain_Syori(2)

                Else
                    FncGet_Exec = False
                End If
            Else
                ' Cancelling the first dialog skips the second pass entirely.
                FncGet_Exec = False
            End If
        End With

        '//Sortの実行
        dataView = gdtbMain.DefaultView ' テーブルに対するデータ ビューを取得する
        ' Rebuilds the table in TENPO order. Clone copies the schema, including the primary key,
        ' so Rows.Find still works on the replacement. The 99999 total row sorts last.
        dtbTemp = gdtbMain.Clone()
        dataView.Sort = strSort  'ソートを設定する
        For Each drView In dataView ' ソートを反映する
            dtbTemp.ImportRow(drView.Row)
        Next
        gdtbMain.Clear()
        ' The global now refers to the sorted copy, and the old table is left empty.
        gdtbMain = dtbTemp

        CntFP.mcntFPintPbar(1) = 4
        CntFP.cntsubFP_Disp(6)

        CntFP.mcntFPstrMsg = "自動集計中です。（最大６０秒毎）"
        CntFP.cntsubFP_Disp(5)

        ' The 45-row display is refreshed only on success with at least one row. Because seeding
        ' always adds the 99999 row, the count is at least 1 after a successful run.
        If FncGet_Exec = True Then
            If gdtbMain.Rows.Count > 0 Then
                '◇表示
                Call sub表示()                  '//画面表示

                blnFirstSyori = False

                '実行可能なメニュー(Fkey)を設定する
                Fkey(F印刷) = True
                ' Print, immediate print and PDF become available only after data has been shown
                ' once.
                Fkey(F即印刷) = True
                Fkey(FＰＤＦ) = True

                'Fキーメニューの活性化・非活性化
                subFkey_Function()

            Else
                '入力データなし
                '＃＃＃指定された条件のデータが存在しません。＃＃＃
                With gobjCommDB
                    If .FncGET_MSG(15, 15) = True Then
                        MsgBox(.mstrMsg_1)
                    End If
                End With

            End If
        Else
            '集計データの取得に失敗しました
            With gobjCommDB
                ' Message 3 is shown whenever either pass was cancelled.
                If .FncGET_MSG(3, 3) = True Then
                    MsgBox(.mstrMsg_1)
                End If
            End With

        End If

        '　自動料金集計起動
        Timer1.Enabled = True
        ' Restarted here on every path, including cancel, so automatic re-aggregation continues
        ' after a failure.
        Timer2.Enabled = True

    End Function
    ''' <summary>
    ''' Adds a row for every store in gdtbTenpo whose CD lies within the range, both ends inclusive.
    ''' With range 1 to 3 and store codes 1, 2 and 5, rows 1 and 2 are added.
    ''' </summary>
    Private Sub subTenpo_to_Main(ByVal inttenpo_s As Integer, ByVal inttenpo_e As Integer)
        Dim I As Integer
        Dim drw As System.Data.DataRow
        Dim drwINS As System.Data.DataRow
        Dim intTEN As Integer

        Dim intEnd As Integer
        intEnd = gdtbTenpo.Rows.Count - 1
        For I = 0 To intEnd
            drw = gdtbTenpo.Rows(I)
            intTEN = drw.Item("CD")
            If intTEN >= inttenpo_s And intTEN <= inttenpo_e Then
                drwINS = gdtbMain.NewRow()                                  '共通部分編集
                drwINS.Item("TENPO") = intTEN
                drwINS.Item("NAME") = CStr(drw.Item("NM"))
                gdtbMain.Rows.Add(drwINS)
            End If
        Next
        ' The total row is always added last under key 99999. subRowData_Syori then finds it and
        ' adds every source row into it.
        drwINS = gdtbMain.NewRow()                                  '共通部分編集
        drwINS.Item("TENPO") = 99999
        drwINS.Item("NAME") = "全店舗合計"
        gdtbMain.Rows.Add(drwINS)

    End Sub

    Private Sub subChangeState(ByVal mode As Integer)

    End Sub
    ''' <summary>
    ''' Validates the employee code typed in CntHP slot 8. Any path that does not reach subTANTO_OK
    ''' leaves mblnERR_On set, and F実行 then refuses to run.
    ''' </summary>
    Private Sub subTANTO_Get(ByVal blnCheck As Boolean)
        '-----------------------------------------------------------------------------
        '　機能：項目のチェック処理を行う（指定画面）
        '　引数：なし
        '　戻値：なし
        '-----------------------------------------------------------------------------
        Dim lngTANTO As Long
        Dim blnRet As Boolean                               '戻り値

        ' Set first so that a cancelled check also counts as an error.
        mblnERR_On = True 'ｴﾗｰﾌﾗｸﾞ = ON 

        ' mblnChk_Cancel is raised by the cancel-type function keys. It skips the lookup so
        ' leaving the field to cancel does not show a lookup error. The flag is reset at the end
        ' of this method either way.
        If mblnChk_Cancel = False Then                      'Cancel Fkey Dounn Buttonカチェック

            lngTANTO = CntHP.mcntHP_NAME(8)
            gobjtanto.mintKAISYA = gintIni会社
            gobjtanto.mlngCD = lngTANTO
            blnRet = gobjtanto.fncTANTO_Check()            '担当マスタのデータの取得

            If blnRet = True Then
                If blnCheck = False Then
                    subTANTO_OK(lngTANTO)
                Else
                    ' A stored password of 0 is accepted without asking. Otherwise the password
                    ' dialog is shown when blnCheck is True.
                    If gobjtanto.mintPassWord = 0 Then
                        subTANTO_OK(lngTANTO)
                    Else
                        gobjPassWord.ShowDialog()
                        If gobjtanto.mintPassWord = gobjPassWord.mintPassWord Then
                            subTANTO_OK(lngTANTO)
                        Else
                            With gobjCommDB
                                If .FncGET_MSG(31, 31) = True Then
                                    MsgBox(.mstrMsg_1)
                                End If
                            End With
                            mblnERR_On = True 'ｴﾗｰﾌﾗｸﾞ = ON 
                            ' After a wrong password, the name area is left as it was and focus
                            ' handling goes through subHome_Key_Down(0).
                            subHome_Key_Down(0)
                        End If
                    End If
                End If

            Else
                With gobjCommDB
                    If .FncGET_MSG(87, 87) = True Then                  'メッセージマスタのデータを取得
                        ' An unknown code puts message 87 into the name slot (9) in place of an
                        ' employee name.
                        CntHP.mcntHP_NAME(9) = .mstrMsg_1               'メッセージの設定
                    End If
                End With

                mblnERR_On = True 'ｴﾗｰﾌﾗｸﾞ = ON 
                subHome_Key_Down(0)

            End If

        End If

        CntHP.mcntHP_Disp()

        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Accepts the employee by writing the code and name back to the header, storing the employee
    ''' and level globals, and clearing the error flag. It then sets up the screen items.
    ''' </summary>
    Private Sub subTANTO_OK(ByVal lngTANTO As Long)
        ' "#0" writes the code back with no leading zeros, so 0042 shows as 42.
        CntHP.mcntHP_NAME(8) = Format$(lngTANTO, "#0")
        CntHP.mcntHP_NAME(9) = gobjtanto.mstrTANTO_Name
        glngIni担当者 = lngTANTO
        gintIni担当Level = gobjtanto.mintLevel
        mblnERR_On = False 'ｴﾗｰﾌﾗｸﾞ = OFF
        sub画面項目セット処理()
    End Sub


    Private Sub lblNAME_33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNAME_33.Click

    End Sub

    ''' <summary>
    ''' Fires only after F実行 has succeeded once (blnSyoriGo). It reads the system record for the
    ''' current company, and re-aggregates only when mdecPRICE8 is 1.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If blnSyoriGo = True Then
            With gobjSystm
                ' The system structure is cleared and the company key set before fncシステム_get, so
                ' the read uses this company only.
                .subシステム_Clear_All()                                        '構造体の初期化

                .mudtSYSTM(0).mintKAISYA = gintIni会社

                .fncシステム_get()

                If .mudtSYSTM(0).mdecPRICE8 = 1 Then        '発注日更新起動信号が入っていた場合
                    .mbln有効(C_発注日付) = True
                    ' The signal is reset to 0 and written back before re-aggregating, so the same
                    ' signal triggers one run only. Only the C_発注日付 item is marked for update.
                    .mudtSYSTM(0).mdecPRICE8 = 0
                    .fncシステム_変更()

                    If FncGet_Exec() = True Then                            'データ取得 実行

                        subChangeState(1)               '編集中のデータのみ表示

                    Else

                        '入力データなし
                        '＃＃＃入力されたデータは存在しません。＃＃＃

                        mdecRec_Cnt = 0
                    End If
                End If
            End With
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        '-----------------------------------------------------------------------------
        '　機能：自動料金集計の為の開始処理
        '-----------------------------------------------------------------------------

        If blnSyoriGo = True Then

            ' Unlike Timer1, this reruns the full aggregation on every tick once blnSyoriGo is
            ' set, with no signal check.
            If FncGet_Exec() = True Then            'データ取得 実行

                subChangeState(1)               '編集中のデータのみ表示

            Else

                '入力データなし
                '＃＃＃入力されたデータは存在しません。＃＃＃

                mdecRec_Cnt = 0
            End If

        End If

    End Sub

    ''' <summary>
    ''' Defines the gdtbMain schema. TENPO is the primary key that Rows.Find uses in
    ''' subRowData_Syori. Every column has a default, so a NewRow starts at 0 or "" rather than
    ''' DBNull, and the CDec additions in subMain_Update work on fresh rows.
    ''' </summary>
    Private Sub subMainDataTable_Set()                                      '//データテーブル項目セット //
        Dim aryPk(0) As DataColumn
        gdtbMain.Clear()                                                    '//データテーブルクリア //

        '//項目定義 /半角のみ (１ｂｙｔｅの)
        aryPk(0) = gdtbMain.Columns.Add("TENPO", System.Type.GetType("System.Int32"))      'ﾌﾟﾗｲﾏﾘｰｷｰ
        gdtbMain.Columns("TENPO").DefaultValue = 0
        ' With this key, adding a second row with the same TENPO raises a constraint error.
        ' Merging must therefore find an existing row before inserting a new one.
        gdtbMain.PrimaryKey = aryPk


        '//項目定義 /半角のみ (１ｂｙｔｅの)
        gdtbMain.Columns.Add("NAME", System.Type.GetType("System.String"))
        gdtbMain.Columns("NAME").DefaultValue = ""

        gdtbMain.Columns.Add("KYAKU", System.Type.GetType("System.Decimal"))
        gdtbMain.Columns("KYAKU").DefaultValue = 0
        gdtbMain.Columns.Add("KOSU", System.Type.GetType("System.Decimal"))
        gdtbMain.Columns("KOSU").DefaultValue = 0
        gdtbMain.Columns.Add("KINGAKU", System.Type.GetType("System.Decimal"))
        gdtbMain.Columns("KINGAKU").DefaultValue = 0

    End Sub
    ''' <summary>
    ''' Type chooses the key column and the value columns. Type 0 keys on TENPO and appends its own
    ''' 99999 "店舗合計" row. Types 1 and 2 key on GTENPO and add into the 99999 row per record.
    ''' FncGet_Exec passes 1 and then 2.
    ''' </summary>
    Private Sub subdtbData_To_dtbMain_Syori(ByVal Type As Integer)

        Dim Add_Row As DataRow
        Dim intCout As Integer
        Dim intpoint As Integer
        Dim drw As System.Data.DataRow

        With gFrm集計合計
            Select Case Type
                ' Rows merged with type 0 get a key and a name but no values, because
                ' subMain_Insert and subMain_Update add values only for types 1 and 2.
                Case 0
                    intCout = .gudtOutTable_1.Rows.Count

                    For intpoint = 0 To intCout - 1
                        Call subRowData_Syori(0, .gudtOutTable_1.Rows.Item(intpoint))   '//店舗ごとの編集
                    Next
                    Add_Row = gdtbMain.NewRow
                    Add_Row.Item("TENPO") = 99999
                    Add_Row.Item("NAME") = "店舗合計"
                    gdtbMain.Rows.Add(Add_Row)
                Case 1
                    intCout = .gudtOutTable_1.Rows.Count

                    For intpoint = 0 To intCout - 1
                        drw = .gudtOutTable_1.Rows.Item(intpoint)
                        Call subRowData_Syori(1, drw)   '//店舗ごとの編集
                    Next intpoint
                Case 2
                    intCout = .gudtOutTable_1.Rows.Count

                    For intpoint = 0 To intCout - 1
                        drw = .gudtOutTable_1.Rows.Item(intpoint)
                        Call subRowData_Syori(2, drw)   '//店舗ごとの編集
                    Next intpoint
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Adds one source row to its store row and, for types 1 and 2, to the 99999 total row as well.
    ''' It goes through the shared field mintTENPO, which subMain_Insert reads for the key and the
    ''' name, so mintTENPO must be set before each insert.
    ''' </summary>
    Private Sub subRowData_Syori(ByVal intTYpe As Integer, ByVal dROW As System.Data.DataRow)
        Dim findTbl(0) As Object
        Dim rowFind As System.Data.DataRow

        ' Type 0 reads the store from TENPO. All other types read it from GTENPO.
        If intTYpe = 0 Then
            mintTENPO = dROW.Item("TENPO")                                                                      '//店舗捕獲
        Else
            mintTENPO = dROW.Item("GTENPO")
        End If
        findTbl(0) = mintTENPO                                                                          '//店舗あるなしＣＨＥＫ
        ' Rows.Find works only because TENPO is the primary key. A store not seeded by
        ' subTenpo_to_Main is inserted here with its name from fncTenpo_Nm_Get.
        rowFind = gdtbMain.Rows.Find(findTbl)

        If rowFind Is Nothing Then
            '//表示テーブルに存在しない
            Call subMain_Insert(intTYpe, dROW)
        Else
            '//集計済み
            Call subMain_Update(intTYpe, rowFind, dROW)                                                         '//集計処理
        End If

        '  --------------店舗計の処理。店舗別の後に作成するため
        '//店舗計の集計
        If intTYpe > 0 Then
            ' The same source row is added a second time under 99999. For example, URI_KSUU 10 for
            ' store 3 adds 10 to store 3's KYAKU and 10 to the total's KYAKU.
            mintTENPO = 99999
            findTbl(0) = mintTENPO                                                                              '//店舗あるなしＣＨＥＫ
            rowFind = gdtbMain.Rows.Find(findTbl)

            If rowFind Is Nothing Then
                '//表示テーブルに存在しない
                Call subMain_Insert(intTYpe, dROW)
            Else
                '//集計済み
                Call subMain_Update(intTYpe, rowFind, dROW)                                                     '//集計処理
            End If
        End If

    End Sub

    ''' <summary>
    ''' Builds the new row completely, including its first values through subMain_Update, before
    ''' adding it. For type 1 a fresh row holds default 0 plus the source value.
    ''' </summary>
    Private Sub subMain_Insert(ByVal intType As Integer, ByVal dRow As System.Data.DataRow)
        Dim drwINS As System.Data.DataRow

        drwINS = gdtbMain.NewRow                                                       '共通部分編集
        drwINS.Item("TENPO") = mintTENPO
        drwINS.Item("NAME") = fncTenpo_Nm_Get(mintTENPO)
        If intType = 1 Or intType = 2 Then
            subMain_Update(intType, drwINS, dRow)
        End If

        ' Added after the values are filled in, so the key is checked only once, on the finished
        ' row.
        gdtbMain.Rows.Add(drwINS)

    End Sub
    ''' <summary>
    ''' Adds the source values to an existing or fresh row. Type 1 uses the URI_ columns and type 2
    ''' the URI_H_ columns. Any other type leaves the row as it is.
    ''' </summary>
    Private Sub subMain_Update(ByVal intType As Integer, ByVal rowFind As System.Data.DataRow, ByVal dRow As System.Data.DataRow)

        If intType = 1 Then
            ' Running sums: a KINGAKU of 1000 plus a URI_URKEI of 250 gives 1250. Repeated passes
            ' over the same data keep adding, which is why gdtbMain is cleared and reseeded first.
            rowFind.Item("KYAKU") = CDec(rowFind.Item("KYAKU")) + CDec(dRow.Item("URI_KSUU"))      '開設・移動済み
            rowFind.Item("KOSU") = CDec(rowFind.Item("KOSU")) + CDec(dRow.Item("URI_KOSU"))
            rowFind.Item("KINGAKU") = CDec(rowFind.Item("KINGAKU")) + CDec(dRow.Item("URI_URKEI"))
        ElseIf intType = 2 Then
            rowFind.Item("KYAKU") = CDec(rowFind.Item("KYAKU")) + CDec(dRow.Item("URI_H_KSUU"))    '仮開設・仮移動済み
            rowFind.Item("KOSU") = CDec(rowFind.Item("KOSU")) + CDec(dRow.Item("URI_H_KOSU"))
            rowFind.Item("KINGAKU") = CDec(rowFind.Item("KINGAKU")) + CDec(dRow.Item("URI_H_URKEI"))
        End If

    End Sub
    ''' <summary>
    ''' Writes gdtbMain into the 1-based control arrays. Row index 0 goes to controls 1, so at most
    ''' 45 rows (indices 0 to 44) can be shown.
    ''' </summary>
    Private Sub sub表示()

        Dim intCout As Integer
        Dim intpoint As Integer
        Dim intI As Integer
        Dim intKingaku As Integer
        Dim intKosu As Integer
        Dim intKyaku As Integer
        intCout = gdtbMain.Rows.Count - 1               '//インデックスにて行うため

        ' With 50 rows, intCout starts at 49. The message is shown and intCout drops to 44, so
        ' rows 45 to 49 are not displayed.
        If intCout > 44 Then
            MsgBox("表示店舗は最高４５店舗です。それ以上は表示できません。")
            intCout = 44
        End If

        For intpoint = 0 To intCout
            Dim drwRow As DataRow
            drwRow = gdtbMain.Rows.Item(intpoint)
            intI = intpoint + 1                                     '//１からなので

            ' Store code, name and visibility are rewritten only on the first display or when the
            ' row count differs from the last display. With 10 rows both times, intMainDTB_Count
            ' 10 equals intCout + 1, so only the numbers are refreshed.
            If blnFirstSyori = True Or Not (intMainDTB_Count = intCout + 1) Then

                mtxtTenpo(intI).Visible = True
                mtxtKOSU(intI).Visible = True
                mlblNAME(intI).Visible = True
                mtxtKyaku(intI).Visible = True
                mtxtKingaku(intI).Visible = True

                mtxtTenpo(intI).BackColor = Color.PaleTurquoise             '//枠線色

                mtxtTenpo(intI).Text = Format(CInt(drwRow.Item("TENPO")), "#0")        '//店舗
                mlblNAME(intI).Text = drwRow.Item("NAME")                        '//名称
            End If
            '//値取得
            intKosu = drwRow.Item("KOSU")                   '//個数
            ' Decimal columns are converted implicitly to Integer before formatting with thousands
            ' separators, so 12345 shows as 12,345.
            intKyaku = drwRow.Item("KYAKU")                 '//客数
            intKingaku = drwRow.Item("KINGAKU")             '//金額

            '//値表示
            mtxtKyaku(intI).Text = Format(intKyaku, "#,##0")                '//客数
            mtxtKOSU(intI).Text = Format(intKosu, "#,##0")                  '//個数
            mtxtKingaku(intI).Text = Format(intKingaku, "#,##0")            '//金額
        Next

        ' Stores the full row count, not the capped one, for the comparison on the next call.
        intMainDTB_Count = gdtbMain.Rows.Count          '//if文による比較のため
        blnFirstSyori = False
    End Sub

    '   画面項目
    Private Sub CntFP_cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer) Handles CntFP.cntFkey_Mouse
        '-----------------------------------------------------------------------------
        'マウスイベントでの処理
        '-----------------------------------------------------------------------------

        If e = False Then
            ' When e is False, the cancel and button flags are cleared and the exit check is
            ' turned back on for both store boxes.
            mblnChk_Cancel = False                              '//Cancel Fkey Dounn Buttonカチェック用
            mblnFButton_On = False                              '//F ﾎﾞｸﾝON フラグ
            Me.txt店舗From.NnsExitCheck = True
            Me.txt店舗To.NnsExitCheck = True
        Else
            ' These are the end, abort and employee keys. Before their key-down handling runs, the
            ' exit check is turned off on the active store box: Tag 5 for From, Tag 6 for To. This
            ' happens only when the range is editable (gintIni処理店舗 = 99999).
            If intI = F終了 Or intI = F中止 Or intI = F担当 Then           '//CancelボタンのF1 F3 F13か？
                If gintIni処理店舗 = 99999 Then
                    Select Case CInt(Me.ActiveControl.Tag)
                        Case 5
                            Me.txt店舗From.NnsExitCheck = False
                        Case 6
                            Me.txt店舗To.NnsExitCheck = False
                    End Select
                End If
                ' The cancel flag is raised only while an error is pending, so subTANTO_Get will
                ' skip its lookup.
                If mblnERR_On = True And mblnFButton_On = False Then
                    mblnChk_Cancel = True                       '//Cancel Fkey Dounn Buttonカチェック
                End If
            End If

        End If

    End Sub

    '   画面項目
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        '-----------------------------------------------------------------------------
        'Ｆキー処理
        '-----------------------------------------------------------------------------
        Dim frmPrint As mFrmRptPrint = New mFrmRptPrint              '//データバイディング用
        Dim frmConst As FrmMT2511_設定

        ' Shares this panel through the global gcntFP.
        gcntFP = CntFP                                              'Ｆキー

        '---------------------------------------------------------------------------
        '　Ｆキーダウン_イベント
        '---------------------------------------------------------------------------
        With CntFP
            ' Every key first resets the progress bar to 0 and clears the message, so output from
            ' the previous action does not linger.
            .mcntFPintPbar(1) = 0                                   ' ０：初期化中
            .cntsubFP_Disp(6)                                       ' ＦＰバー表示処理
            .mcntFPstrMsg = ""                                      ' メッセージクリア
            .cntsubFP_Disp(5)                                       ' ＦＰバー表示処理
        End With

        Select Case e
            Case F終了
                Me.Close()                                                  '//終了
            Case F中止                                                          '//初期化
                Call sub画面初期化()                                        '//変数等のセット
            Case F印刷                                                          '//ＰＲＶ
                Call subScreenImage_Get()                                   '画面メモリコピー
                ' gintPrintType tells the print form what to do: 1 is preview, 2 is immediate
                ' print, and 3 is PDF. Each of these first saves a screenshot through
                ' subScreenImage_Get.
                gintPrintType = 1                                           '//一覧表

                frmPrint.ShowDialog()                                       '//フォーム表示
                frmPrint.Dispose()
                frmPrint = Nothing
            Case F即印刷
                With gobjCommDB
                    If .FncGET_MSG(24, 24) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)                                      ' 処理中・・・
                CntFP.Refresh()

                Call subScreenImage_Get()                                   '画面メモリコピー
                gintPrintType = 2
                frmPrint.ShowDialog()                                       '//フォーム表示
                frmPrint.Dispose()
                frmPrint = Nothing

                With gobjCommDB
                    If .FncGET_MSG(25, 25) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)                                      ' 処理中・・・
                CntFP.Refresh()
            Case FＰＤＦ
                ' The PDF path goes through subPDFFile_Out first. The screenshot and print form
                ' run only when it returns 0, and any other status leaves its own message on the
                ' panel.
                If subPDFFile_Out() = 0 Then
                    With gobjCommDB
                        If .FncGET_MSG(28, 28) = True Then
                            CntFP.mcntFPstrMsg = .mstrMsg_1
                        End If
                    End With
                    CntFP.cntsubFP_Disp(5)                                      ' 処理中・・・
                    CntFP.Refresh()
                    Call subScreenImage_Get()                                   '画面メモリコピー
                    gintPrintType = 3
                    frmPrint.ShowDialog()                                       '//フォーム表示
                    frmPrint.Dispose()
                    frmPrint = Nothing

                    With gobjCommDB
                        If .FncGET_MSG(29, 29) = True Then
                            CntFP.mcntFPstrMsg = .mstrMsg_1
                        End If
                    End With
                End If

                CntFP.cntsubFP_Disp(5)                                      '//終更新
                CntFP.Refresh()
            Case F実行
                ' mblnERR_On is still set from a failed or skipped employee check, so the
                ' aggregation is refused with message 17.
                If mblnERR_On = True Then                                   '//エラーがある場合
                    ' ERROR!!処理中止                                       '//メッセージ出力
                    With gobjCommDB
                        If .FncGET_MSG(17, 17) = True Then
                            CntFP.mcntFPstrMsg = .mstrMsg_1
                        End If
                    End With
                    CntFP.cntsubFP_Disp(5)
                Else
                    '///////////////////////////////////////////////////////////////////////////////////////////////////
                    '  メインルーチン
                    '///////////////////////////////////////////////////////////////////////////////////////////////////
                    txt店舗From.ReadOnly = True
                    ' The store range is locked and its combo boxes hidden before the first run.
                    ' Later timer runs then use the same range.
                    txt店舗To.ReadOnly = True
                    Me.cbo店舗From.Visible = False
                    Me.cbo店舗To.Visible = False

                    subSearch_Syori()                                           '//指定処理（メイン処理）
                    ' Set even when the search finds nothing. From now on both timers
                    ' re-aggregate.
                    blnSyoriGo = True
                End If

            Case F担当
                mblnChk_Cancel = True                                       'Cancel Fkey Dounn Buttonカチェック
                ' The cancel flag is raised before subHome_Key_Down, so the employee check that
                ' follows skips its lookup.
                subHome_Key_Down(0)
            Case F設定
                ' The settings form is modal. The function-key panel is redrawn in mode 1 after it
                ' closes.
                frmConst = New FrmMT2511_設定

                frmConst.Enabled = True
                frmConst.ShowDialog()
                frmConst.Dispose()
                frmConst = Nothing

                CntFP.cntsubFP_Disp(1)                                      '//再表示
            Case Else

        End Select

        e = 0

    End Sub

    ''' <summary>
    ''' Sends Alt+PrintScreen to copy the active window to the clipboard, then saves the bitmap. The
    ''' file goes to ScreenImage.bmp in the working folder when gintSYS_TYPE is 0, or under
    ''' LOCALUSER\&lt;user id&gt;\ otherwise.
    ''' </summary>
    Private Sub subScreenImage_Get()
        '画面メモリコピー
        System.Windows.Forms.SendKeys.SendWait("%{PRTSC}")
        'クリップボード内の画像を取得する
        Dim ido As System.Windows.Forms.IDataObject = _
            System.Windows.Forms.Clipboard.GetDataObject()

        ' When the clipboard holds no bitmap, nothing is written, so any earlier ScreenImage.bmp
        ' stays in place.
        If ido IsNot Nothing AndAlso ido.GetDataPresent(System.Windows.Forms.DataFormats.Bitmap) Then
            Dim img As Bitmap = _
                CType(ido.GetData(System.Windows.Forms.DataFormats.Bitmap), Bitmap)
            'ファイルに保存
            If gobjCommDB.gintSYS_TYPE = 0 Then
                'ローカルの場合
                img.Save("ScreenImage.bmp", System.Drawing.Imaging.ImageFormat.Bmp)
            Else
                'サーバーの場合
                img.Save("LOCALUSER\" + gobjCommDB.gstrUSER_ID + "\ScreenImage.bmp", System.Drawing.Imaging.ImageFormat.Bmp)
            End If
            img.Dispose()
        End If

    End Sub
End Class
