' Runs the store-code range input on this form. The parts are two text boxes with name labels, two
' combo boxes bound to the store table, and a lookup dialog opened by double-click or by a label
' click. subGetTenpoNM loads gdtbTenpo with CD as its primary key, and fncTenpo_Nm_Get and the
' combos read names from that table. A lookup result passes through mstrCd, mstrNm and
' mintHomeFlag to the LostFocus handlers, which copy it into the box; mblnChk_Cancel and
' mblnERR_On decide whether a LostFocus validates or skips. sub検索条件設定 turns the final range into
' the condition in gPara基本明細(3), and sub画面初期化 resets the range and the 45 result rows.
Option Strict Off
Option Explicit On

Partial Public Class mFrmMT2511
    Inherits System.Windows.Forms.Form


#Region " 変数定義 "
    '----- グローバルでなくても良い変数 -----

    '2015/10/20 No.0254(出力指示簿修正) INSERT START
    '2015/10/20 No.0254(出力指示簿修正) INSERT END

    '2015/10/16 No.0251(出力指示簿) INSERT START
#End Region

#Region "固定値"
    '==============================================================
    '   位置定数
    '==============================================================
#End Region
    '2015/10/16 No.0251(出力指示簿) INSERT END

#Region " コントロール "
#End Region

#Region " ヘルプメニュー呼び出し処理 "
    'ファンクション：ヘルプメニュー呼出し
    'ｴﾝﾄﾘｰ：intTag  : タグ番号
    Private Sub subHome_Key_Down(ByVal intTag As Integer)

        Dim intHome As Integer
        Dim intMustFlg As Integer
        ' mintHome is the lookup-master code for the item at intTag. Callers open this only when
        ' it is above zero, and the Select below reads the same code back from the dialog.
        intHome = gudt項目Data(intTag).mintHome                 ' 項目データの取得
        ' The result fields are cleared first, so a cancelled dialog leaves nothing stale for a
        ' LostFocus handler to copy into a store box.
        mstrCd = ""
        mstrNm = ""
        mintHomeFlag = 0
        ' intMustFlg decides whether the dialog opens at all. For masters 4, 10, 18, 20 and 28 it
        ' is set only when the store item is in use and one store is fixed: either there is a
        ' single text box, or From equals To. For example, From 12 and To 15 with master 4 opens
        ' nothing. Every other master code opens the dialog with condition 1 cleared.
        intMustFlg = 0

        '2015/10/16 No.0251(出力指示簿) INSERT START
        If intHome = 4 Or intHome = 10 Or intHome = 18 Or intHome = 20 Or intHome = 28 Then
            '2015/10/16 No.0251(出力指示簿) INSERT END
            If gudt項目Data(3).mintFlag = 1 Then '店舗コードFrom_Toが使用区分だっら
                If gudt項目Data(3).mintToTxtFlag = 1 Then '店舗コードFrom_Toが２テキストの時
                    If (txt店舗From.Text = txt店舗To.Text) Then
                        ' One store is passed as a From/To pair, so From = To = 12 gives the
                        ' condition 12..12. CLng raises an error on text that is not numeric.
                        gFrmMs_Get.mlngInCond1_From = CLng(txt店舗From.Text)
                        gFrmMs_Get.mlngInCond1_To = CLng(txt店舗To.Text)
                        intMustFlg = 1
                    End If
                Else '店舗コードFrom_Toが１テキストの時
                    ' With a single text box, the From value is used for both ends of the
                    ' condition.
                    gFrmMs_Get.mlngInCond1_From = CLng(txt店舗From.Text)
                    gFrmMs_Get.mlngInCond1_To = CLng(txt店舗From.Text)
                    intMustFlg = 1
                End If
            End If
        Else
            gFrmMs_Get.mblnInCond1_Flag = False     '抽出条件１入力項目名表示() キャンセル=False.入力項目名表示=True
            gFrmMs_Get.mstrInCond1_Name = ""       '抽出条件１入力項目名()
            gFrmMs_Get.mlngInCond1_From = 0       '抽出条件１入力FromCD
            gFrmMs_Get.mlngInCond1_To = 0          '抽出条件１入力ToCD
            intMustFlg = 1
        End If
        ' Condition 2 is always cleared before the dialog opens, whichever branch set condition 1.
        If intMustFlg = 1 Then
            gFrmMs_Get.mblnInCond2_Flag = False
            gFrmMs_Get.mstrInCond2_Name = ""
            gFrmMs_Get.mlngInCond2_From = 0
            gFrmMs_Get.mlngInCond2_To = 0
            ' The dialog is told which master list to show and which company to use. The Select
            ' after ShowDialog branches on this same mintInMaster value.
            gFrmMs_Get.mintInMaster = intHome                       ' マスターのHOMEキーの定義(CD=intHome)
            gFrmMs_Get.mintInKaisya = gintIni会社                 ' 会社コード
            ' Setting mblnChk_Cancel before the modal dialog appears makes the LostFocus raised as
            ' focus leaves a store box jump straight to CHECK, without validating.
            mblnChk_Cancel = True                   '2015/10/20 No.0254(出力指示簿修正) INSERT
            ' The dialog grows to 500 when condition 1 is shown and to 525 when condition 2 is
            ' shown as well. Otherwise its height is left as it was.
            If gFrmMs_Get.mblnInCond1_Flag = True Then
                gFrmMs_Get.Height = 500
                If gFrmMs_Get.mblnInCond2_Flag = True Then
                    gFrmMs_Get.Height = 525
                End If
            End If
            ' ShowDialog blocks until the dialog closes. mblnOutFlag True means a record was
            ' picked, and its code and name are in mlngOutCD and mstrOutNM.
            gFrmMs_Get.ShowDialog()
            If gFrmMs_Get.mblnOutFlag = True Then
                ' mintHomeFlag = 1 tells the next store-box LostFocus to take mstrCd and mstrNm as
                ' they are, instead of validating the typed text.
                mintHomeFlag = 1
                ' Each master gets its own format pattern. The trailing "0" makes a zero code show
                ' as "0", and extra digits are never cut off. For example, 123456 under "####0"
                ' still gives "123456", and 7 gives "7".
                Select Case gFrmMs_Get.mintInMaster
                    Case 3
                        mstrCd = Format(gFrmMs_Get.mlngOutCD, "####0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        ' Moving focus forward makes the current box lose focus, so its LostFocus
                        ' handler picks up the code and name just stored.
                        Call SelectNextControl(ActiveControl, True, True, True, True)
                    Case 4
                        mstrCd = Format(gFrmMs_Get.mlngOutCD, "###0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        Call SelectNextControl(ActiveControl, True, True, True, True)
                    Case 5
                        mstrCd = Format(gFrmMs_Get.mlngOutCD, "###0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        Call SelectNextControl(ActiveControl, True, True, True, True)
                    Case 6
                        mstrCd = Format(gFrmMs_Get.mlngOutCD, "###0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        Call SelectNextControl(ActiveControl, True, True, True, True)
                    Case 7
                        mstrCd = Format(gFrmMs_Get.mlngOutCD, "###0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        Call SelectNextControl(ActiveControl, True, True, True, True)
                    Case 8
                        mstrCd = Format(gFrmMs_Get.mlngOutCD, "#####0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        Call SelectNextControl(ActiveControl, True, True, True, True)
                    Case 9
                        mstrCd = Format(gFrmMs_Get.mlngOutCD, "########0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        Call SelectNextControl(ActiveControl, True, True, True, True)
                    Case 10
                        mstrCd = Format(gFrmMs_Get.mlngOutCD, "############0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        Call SelectNextControl(ActiveControl, True, True, True, True)
                    Case 14
                        mstrCd = Format(gFrmMs_Get.mlngOutCD, "####0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        Call SelectNextControl(ActiveControl, True, True, True, True)
                    Case 22
                        mstrCd = Format(gFrmMs_Get.mlngOutCD, "############0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        Call SelectNextControl(ActiveControl, True, True, True, True)
                    Case 23
                        mstrCd = Format(gFrmMs_Get.mlngOutCD, "###0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        Call SelectNextControl(ActiveControl, True, True, True, True)
                        '2015/10/16 No.0251(出力指示簿) INSERT START
                    Case 18
                        ' Masters 18, 20 and 28 use the shortest pattern, "##0". For example, code
                        ' 5 becomes "5".
                        mstrCd = Format(gFrmMs_Get.mlngOutCD, "##0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        Call SelectNextControl(ActiveControl, True, True, True, True)
                    Case 20
                        mstrCd = Format(gFrmMs_Get.mlngOutCD, "##0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        Call SelectNextControl(ActiveControl, True, True, True, True)
                    Case 28
                        mstrCd = Format(gFrmMs_Get.mlngOutCD, "##0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        Call SelectNextControl(ActiveControl, True, True, True, True)
                        '2015/10/16 No.0251(出力指示簿) INSERT END
                End Select
                ' Tag 0 is the start-up staff path, not a store box, so the rest of this block
                ' handles that case only.
                If intTag = 0 Then
                    ' The picked code is formatted "####0" and stored in slot 8 of
                    ' CntHP.mcntHP_NAME.
                    CntHP.mcntHP_NAME(8) = Format(gFrmMs_Get.mlngOutCD, "####0")
                    ' Under Mono no control has focus yet when Shown asks for the staff at start, so no
                    ' store box loses focus to clear these flags as on Windows: without this the check
                    ' is skipped, and a later LostFocus copies the staff into a store box.
                    mblnChk_Cancel = False
                    mintHomeFlag = 0
                    ' After the staff is fetched, focus moves on and the function keys are
                    ' refreshed. sub画面初期化 then resets the range and clears mblnChk_Cancel again.
                    Call subTANTO_Get(True)
                    Call SelectNextControl(ActiveControl, True, True, True, True)
                    Call subFkey_Function()
                    Call sub画面初期化()
                End If
            Else
                ' If the start-up pick is cancelled, only the function-key state is refreshed and
                ' the range is left untouched.
                If intTag = 0 Then
                    Call subFkey_Function()
                End If
            End If
        End If
    End Sub
#End Region

#Region " 店舗名称取得 "
    '-------------------------------------------------------------------------------
    '　機能：店舗マスター取得処理
    '　引数：なし
    '　戻値：なし
    '-------------------------------------------------------------------------------
    Private Sub subGetTenpoNM()
        ' Pri_Key holds the CD column as the table's primary key, which lets fncTenpo_Nm_Get use
        ' Rows.Find by store code. This must run only once on a table without CD and NM columns,
        ' because Columns.Add throws on a duplicate column name.
        Dim Pri_Key() As DataColumn
        Dim strTENPOMST As String = ""                  '店舗マスタ用SQL文
        ReDim Pri_Key(0)
        '-- 2014/01/29 多通貨対応 UPDATE START --
        Pri_Key(0) = gdtbTenpo.Columns.Add("CD", GetType(Int32))
        '-- 2014/01/29 多通貨対応 UPDATE END --
        '-- 2014/02/13 No.73 UPDATE START --
        gdtbTenpo.PrimaryKey = Pri_Key
        '-- 2014/02/13 No.73 UPDATE END --
        gdtbTenpo.Columns.Add("NM", Type.GetType("System.String"))

        ' The company code is set on gobjTenpo before gdtbTenpo is passed to it to be filled.
        With gobjTenpo                                'データセット
            .mintKAISYA = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbTenpo)
        End With

    End Sub

    '-------------------------------------------------------------------------------
    '　機能：コンボボックスにデータを設定する
    '　引数：なし
    '　戻値：なし
    '-------------------------------------------------------------------------------
    Public Sub subコンボボックスデータ設定()
        'コンボボックス
        cbo店舗From.DataSource = gdtbTenpo
        ' Both combos bind to the same DataTable under the form's BindingContext, so they share
        ' one currency manager, and moving the position in one also moves the other.
        cbo店舗From.DisplayMember = "NM"
        cbo店舗To.DataSource = gdtbTenpo
        cbo店舗To.DisplayMember = "NM"
    End Sub

    '=======================================================================================
    '   処理名  :   subタグ処理
    '   機能    :
    '   備考    :
    '=======================================================================================
    Public Sub subタグ処理()
        Dim intTagN As Integer              'タグ内処理用
        ' mintTag keeps the real tag of the active control, while intTagN may be remapped below.
        mintTag = 0
        'Tagの値をクリア
        intTagN = ActiveControl.Tag
        ' With Option Strict Off the Tag converts implicitly. A Tag of Nothing becomes 0, and a
        ' non-numeric Tag raises a conversion error.
        mintTag = ActiveControl.Tag
        ' Tags 5 and 6 are mapped to item 3, the store item, so those controls open the store
        ' item's lookup.
        Select Case intTagN
            Case 5, 6
                intTagN = 3
        End Select
        ' Items whose mintHome is 0 have no lookup master, so a double-click on them does nothing.
        If gudt項目Data(intTagN).mintHome > 0 Then
            Call subHome_Key_Down(intTagN)
        End If
    End Sub

    '-------------------------------------------------------------------------------
    '　機能：店舗名を返す
    '　引数：int -> [I],コード
    '　戻値：string,名称
    '-------------------------------------------------------------------------------
    Private Function fncTenpo_Nm_Get(ByVal intCd As Integer) As String

        Dim strNm As String                         '店舗名保存
        Dim dtwRow As DataRow                       'データロー用
        Dim objPKey(0) As Object                    '検索キー設定用

        strNm = ""
        objPKey(0) = intCd

        ' Find searches on the CD primary key. A code missing from the table, such as a top bound
        ' of 99999 with no matching row, returns Nothing, and the name becomes "".
        dtwRow = gdtbTenpo.Rows.Find(objPKey)

        If dtwRow Is Nothing Then
            '店舗が無ければNullを返す。
            strNm = ""
        Else
            '取得した値を戻り値に設定
            strNm = dtwRow("NM").ToString()
        End If

        Return strNm

    End Function

#End Region

#Region " txt店舗From _DoubleClick"
    '-------------------------------------------------------------------------------
    '　機能：txt店舗From_DoubleClickイベント
    '　引数：sender -> [I/O]
    '　　　：e      -> [I/O]
    '　備考：
    '-------------------------------------------------------------------------------
    Private Sub txt店舗From_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt店舗From.DoubleClick
        '訂正（１）（1999.11.07）
        Call subタグ処理()

    End Sub
#End Region

#Region " txt店舗From_LostFocus "
    '-------------------------------------------------------------------------------
    '　機能：txt店舗From_LostFocusイベント
    '　引数：sender -> [I/O]
    '　　　：e      -> [I/O]
    '　備考：
    '　　2007.12.11　対消費税工事　確認文字追加
    '-------------------------------------------------------------------------------
    Private Sub txt店舗From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt店舗From.LostFocus
        Dim intWork As Integer

        ' The error flag is reset on each LostFocus and set again only by the empty-text path
        ' below.
        mblnERR_On = False                      '2015/10/20 No.0254(出力指示簿修正) INSERT
        mconCONTROL = ActiveControl             '2015/10/20 No.0254(出力指示簿修正) INSERT

        ' A completed lookup fills the box and label directly and skips every check. The flag is
        ' cleared so that the next LostFocus validates normally.
        If mintHomeFlag = 1 Then
            txt店舗From.Text = mstrCd
            lbl店舗NmFrom.Text = mstrNm
            mintHomeFlag = 0
            GoTo CHECK
        End If

        ' While the flag is set, for example during the lookup dialog or after an error forced
        ' focus back, no validation runs.
        If mblnChk_Cancel = True Then                   'フォーカス場所移動時は処理をしない(countsubFp_Dispでくるため)
            GoTo CHECK
        End If

        If txt店舗From.NnsErrValue = True Then          '2015/10/20 No.0254(出力指示簿修正) INSERT
            GoTo CHECK
        End If                                          '2015/10/20 No.0254(出力指示簿修正) INSERT

        ' In VB an empty string also equals Nothing. Empty input is replaced by the item's default
        ' From value and focus is forced back as an error.
        If txt店舗From.Text = Nothing Then
            '2002.05.01 
            txt店舗From.Text = gudt項目Data(3).mlngInitFrom
            txt店舗From.Focus()
            mblnERR_On = True                           '2015/10/20 No.0254(出力指示簿修正) INSERT
            GoTo CHECK
        End If
        ' Only the first five characters are converted, so "12345678" looks up store 12345. CInt
        ' raises an error on text that is not numeric.
        intWork = CInt(Mid(txt店舗From.Text, 1, 5))
        lbl店舗NmFrom.Text = fncTenpo_Nm_Get(intWork)

        ' "0" is the open lower bound; sub検索条件設定 treats 0..99999 as no store filter, so no name is
        ' shown.
        If txt店舗From.Text = "0" Then
            lbl店舗NmFrom.Text = ""
        End If

' Every path ends here. mblnChk_Cancel stays True only after an error or when the box flags its
' own error, so the LostFocus caused by refocusing does not validate again.
CHECK:
        '2015/10/20 No.0254(出力指示簿修正) INSERT START
        mblnChk_Cancel = False

        If mblnERR_On Then
            mblnChk_Cancel = True
        End If

        If txt店舗From.NnsErrValue Then
            mblnChk_Cancel = True
        End If
        '2015/10/20 No.0254(出力指示簿修正) INSERT END

    End Sub
#End Region

#Region " txt店舗To _DoubleClick"
    '-------------------------------------------------------------------------------
    '　機能：txt店舗To_DoubleClickイベント
    '　引数：sender -> [I/O]
    '　　　：e      -> [I/O]
    '　備考：
    '-------------------------------------------------------------------------------
    Private Sub txt店舗To_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt店舗To.DoubleClick
        '訂正（１）（1999.11.07）
        Call subタグ処理()

    End Sub
#End Region

#Region " txt店舗To _LostFocus "
    '-------------------------------------------------------------------------------
    '　機能：txt店舗To_LostFocusイベント
    '　引数：sender -> [I/O]
    '　　　：e      -> [I/O]
    '　備考：
    '　　2007.07.26　店舗コード0追加
    '       2007.12.11　対消費税工事　確認文字追加
    '-------------------------------------------------------------------------------
    Private Sub txt店舗To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt店舗To.LostFocus
        Dim intWork As Integer

        mblnERR_On = False                      '2015/10/20 No.0254(出力指示簿修正) INSERT
        mconCONTROL = ActiveControl             '2015/10/20 No.0254(出力指示簿修正) INSERT

        If mintHomeFlag = 1 Then
            txt店舗To.Text = mstrCd
            lbl店舗NmTo.Text = mstrNm
            mintHomeFlag = 0
            GoTo CHECK
        End If

        If mblnChk_Cancel = True Then
            GoTo CHECK
        End If

        If txt店舗To.NnsErrValue = True Then            '2015/10/20 No.0254(出力指示簿修正) INSERT
            GoTo CHECK
        End If

        If txt店舗To.Text = Nothing Then
            '2002.05.01 
            txt店舗To.Text = gudt項目Data(3).mlngInitTo
            txt店舗To.Focus()
            mblnERR_On = True                           '2015/10/20 No.0254(出力指示簿修正) INSERT
            GoTo CHECK
        End If
        ' As for From, only the first five characters are looked up, and non-numeric text raises
        ' an error in CInt.
        intWork = CInt(Mid(txt店舗To.Text, 1, 5))
        lbl店舗NmTo.Text = fncTenpo_Nm_Get(intWork)

        ' "99999" is the open upper bound, so no name is shown.
        If txt店舗To.Text = "99999" Then
            lbl店舗NmTo.Text = ""
        End If

CHECK:
        ' The range check runs on every path, including after a lookup or a skip. For example,
        ' From 50 and To 10 shows message 16/16 in panel 5 and refocuses To. CLng raises an error
        ' if either box is empty or not numeric.
        If CLng(txt店舗From.Text) > CLng(txt店舗To.Text) Then
            With gobjCommDB
                If .FncGET_MSG(16, 16) = True Then
                    CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
            End With
            CntFP.cntsubFP_Disp(5)
            txt店舗To.Focus()
            mblnERR_On = True                           '2015/10/20 No.0254(出力指示簿修正) INSERT
        Else
            ' A valid range clears any earlier range message in panel 5.
            CntFP.mcntFPstrMsg = ""
            CntFP.cntsubFP_Disp(5)
        End If

        '2015/10/20 No.0254(出力指示簿修正) INSERT START
        mblnChk_Cancel = False

        If mblnERR_On Then
            mblnChk_Cancel = True
        End If

        If txt店舗To.NnsErrValue Then
            mblnChk_Cancel = True
        End If
    End Sub
#End Region

#Region " txt店舗From _KeyDown"
    '-------------------------------------------------------------------------------
    '　機能：From,バックコピー機能
    '　引数：
    '-------------------------------------------------------------------------------
    Private Sub txt店舗From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt店舗From.KeyDown
        ' With the copy flag on, Enter or Home copies From into To, so a single store can be keyed
        ' once. An empty From or "0", the open lower bound, leaves To unchanged.
        If gudt項目Data(3).mintCopyFlag = 1 Then
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Home Then
                If txt店舗From.Text = Nothing Then
                    Exit Sub
                ElseIf txt店舗From.Text = "0" Then
                    Exit Sub
                End If
                txt店舗To.Text = txt店舗From.Text
            End If
        End If
    End Sub
#End Region

#Region " lbl店舗_MouseClick "
    '-------------------------------------------------------------------------------
    '　機能：lbl店舗_MouseClickイベント
    '　引数：sender -> [I/O]
    '　　　：e      -> [I/O]
    '　　　：
    '　戻値：
    '　機能：
    '　備考：
    '-------------------------------------------------------------------------------
    Private Sub lbl店舗_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl店舗.MouseClick
        '2015/10/19 No.0254(出力指示簿修正) INSERT START
        If gudt項目Data(3).mintToTxtFlag <> 1 Then
            ' A label click opens the lookup only in single-text-box mode; with two text boxes it
            ' does nothing.
            Call subタグ処理()
        End If
        '2015/10/19 No.0254(出力指示簿修正) INSERT END
    End Sub
#End Region

#Region " cboFrom _DropDown "
    '-------------------------------------------------------------------------------
    '　機能：cboFrom_DropDownイベント
    '　引数：sender -> [I/O]
    '　　　：e      -> [I/O]
    '　　　：
    '　戻値：
    '　機能：
    '　備考：
    '-------------------------------------------------------------------------------
    Private Sub cbo店舗From_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗From.DropDown
        'ドロップダウンの時はテキストボックスの3倍程度ひろくする
        cbo店舗From.SetBounds(C_ComboBoxX_From, gudt項目Data(3).mintPosY + 6, C_ComboBoxWidth, C_ComboBoxHeight)
        'マックスドロップダウンアイテム数設定デフォルトは8項目まで
        cbo店舗From.MaxDropDownItems = 10


    End Sub
#End Region

#Region " cboTo _DropDown "
    '-------------------------------------------------------------------------------
    '　機能：cboTo_DropDownイベント
    '　引数：sender -> [I/O]
    '　　　：e      -> [I/O]
    '　　　：
    '　戻値：
    '　機能：
    '　備考：
    '-------------------------------------------------------------------------------
    Private Sub cbo店舗To_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗To.DropDown
        'ドロップダウンの時はテキストボックスの3倍程度ひろくする
        cbo店舗To.SetBounds(C_ComboBoxX_To, gudt項目Data(3).mintPosY + 6, C_ComboBoxWidth, C_ComboBoxHeight)
        'マックスドロップダウンアイテム数設定デフォルトは8項目まで
        cbo店舗To.MaxDropDownItems = 10


    End Sub
#End Region

#Region " cboFrom _DropDownClosed "
    '-------------------------------------------------------------------------------
    '　機能：cboFrom_DropDownClosedイベント
    '　引数：sender -> [I/O]
    '　　　：e      -> [I/O]
    '　　　：
    '　戻値：
    '　機能：
    '　備考：
    '-------------------------------------------------------------------------------
    Private Sub cbo店舗From_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗From.DropDownClosed

        ' The combo is shrunk back to its narrow bounds on the item's row, 6 pixels below
        ' mintPosY. Then focus goes to txt店舗To, from both the From and the To combo.
        cbo店舗From.SetBounds(C_ComboBoxX_From_Min, gudt項目Data(3).mintPosY + 6, C_ComboBoxWidth_Min, C_ComboBoxHeight)
        cbo店舗From.Refresh()
        txt店舗To.Focus()

    End Sub
#End Region

#Region " cboTo _DropDownClosed "
    '-------------------------------------------------------------------------------
    '　機能：cboTo_DropDownClosedイベント
    '　引数：sender -> [I/O]
    '　　　：e      -> [I/O]
    '　　　：
    '　戻値：
    '　機能：
    '　備考：
    '-------------------------------------------------------------------------------
    Private Sub cbo店舗To_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗To.DropDownClosed

        ' Same restore as the From combo, with the To column's narrow X position.
        cbo店舗To.SetBounds(C_ComboBoxX_To_Min, gudt項目Data(3).mintPosY + 6, C_ComboBoxWidth_Min, C_ComboBoxHeight)
        cbo店舗To.Refresh()
        txt店舗To.Focus()

    End Sub
#End Region


#Region " cbo店舗From _SelectedIndexChanged"
    '-------------------------------------------------------------------------------
    '　機能：cbo店舗_SelectedIndexChangedイベント
    '　引数：sender -> [I/O]
    '　　　：e      -> [I/O]
    '　戻値：
    '-------------------------------------------------------------------------------
    Private Sub cbo店舗From_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗From.SelectionChangeCommitted
        '　　2005.03.07　店舗コード追加
        Dim Row As DataRow

        ' SelectedIndex indexes gdtbTenpo.Rows directly, so this depends on the combo listing the
        ' table rows in table order. An index of -1 would raise an error.
        Row = gdtbTenpo.Rows(cbo店舗From.SelectedIndex)
        ' The code is written in the same "####0" form that the lookup dialog uses for store
        ' codes.
        txt店舗From.Text = Format(CInt(Row("CD")), "####0")
        lbl店舗NmFrom.Text = CStr(Row("NM"))
        txt店舗From.Focus()


    End Sub
#End Region

#Region " cbo店舗To _SelectedIndexChanged"
    '-------------------------------------------------------------------------------
    '　機能：cbo店舗_SelectedIndexChangedイベント
    '　引数：sender -> [I/O]
    '　　　：e      -> [I/O]
    '　戻値：
    '-------------------------------------------------------------------------------
    Private Sub cbo店舗To_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗To.SelectionChangeCommitted
        '　　2005.03.07　店舗コード追加
        Dim Row As DataRow

        ' Same direct row indexing as the From combo, so the two lists must stay in table order.
        Row = gdtbTenpo.Rows(cbo店舗To.SelectedIndex)
        txt店舗To.Text = Format(CInt(Row("CD")), "####0")
        lbl店舗NmTo.Text = CStr(Row("NM"))
        txt店舗To.Focus()

    End Sub
#End Region

#Region " 検索条件設定 "
    '-------------------------------------------------------------------------------
    '　機能：検索条件設定
    '　引数：なし
    '　戻値：なし
    '　機能：検索条件テキストボックスに入力された値を検索条件格納に設定する。
    '　備考：
    '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    '　＊その他
    '　　検索項目を「gPara基本明細」に設定します。
    '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    '-------------------------------------------------------------------------------
    Private Sub sub検索条件設定()
        ' Nothing is set when the store item is not in use, so gPara基本明細(3) keeps its earlier
        ' values.
        If gudt項目Data(3).mintFlag = 1 Then
            If gudt項目Data(3).mintToTxtFlag = 1 Then
                ' The full range 0..99999 means no store condition. For example, 0/99999 gives
                ' False, while 1/99999 or 0/500 gives True.
                If CLng(txt店舗From.Text) = 0 And CLng(txt店舗To.Text) = 99999 Then
                    gPara基本明細(3).blnWhereFlag = False
                Else
                    gPara基本明細(3).blnWhereFlag = True
                End If
                gPara基本明細(3).lngFrom = CLng(txt店舗From.Text)
                gPara基本明細(3).lngTo = CLng(txt店舗To.Text)
            Else
                ' In single-box mode a filter is always applied, with From used for both ends, for
                ' example 12..12.
                gPara基本明細(3).blnWhereFlag = True
                gPara基本明細(3).lngFrom = CLng(txt店舗From.Text)
                gPara基本明細(3).lngTo = CLng(txt店舗From.Text)
            End If
        End If
    End Sub
#End Region

#Region " 画面初期化 "
    '-------------------------------------------------------------------------------
    '　機能：画面項目の初期化を行う。
    '　引数：なし
    '　戻値：なし
    '　機能：起動時に画面項目の初期化を行う。
    '　備考：
    '-------------------------------------------------------------------------------
    Private Sub sub画面初期化()

        Dim intLOOP As Integer

        '開始
        If gintIni処理店舗 = 99999 Then
            txt店舗From.Text = gudt項目Data(3).mlngInitFrom
        Else
            txt店舗From.Text = gintIni処理店舗
        End If
        ' CInt raises an error if the default or the store value does not give numeric text.
        lbl店舗NmFrom.Text = fncTenpo_Nm_Get(CInt(txt店舗From.Text))

        '終了
        If gintIni処理店舗 = 99999 Then
            txt店舗To.Text = gudt項目Data(3).mlngInitTo
        Else
            txt店舗To.Text = gintIni処理店舗
        End If
        lbl店舗NmTo.Text = fncTenpo_Nm_Get(CInt(txt店舗To.Text))


        ' The row arrays are indexed 1 to 45, so each must have an upper bound of at least 45.
        ' Every row is hidden, locked and set to white, with a black name label.
        For intLOOP = 1 To 45
            'すべてのコントロールのバックグラウンドカラーを白に
            mtxtTenpo(intLOOP).Visible = False
            mtxtKOSU(intLOOP).Visible = False
            mlblNAME(intLOOP).Visible = False
            mtxtTenpo(intLOOP).ReadOnly = True
            mtxtKOSU(intLOOP).ReadOnly = True
            mtxtKyaku(intLOOP).ReadOnly = True    '顧客数用
            mtxtKingaku(intLOOP).ReadOnly = True  '客単価数用
            mtxtTenpo(intLOOP).BackColor = System.Drawing.Color.White
            mtxtKOSU(intLOOP).BackColor = System.Drawing.Color.White
            mtxtKyaku(intLOOP).BackColor = System.Drawing.Color.White
            mtxtKingaku(intLOOP).BackColor = System.Drawing.Color.White
            '店舗名称を黒に
            mlblNAME(intLOOP).ForeColor = System.Drawing.Color.Black
            mtxtKyaku(intLOOP).Visible = False      '顧客数用
            mtxtKingaku(intLOOP).Visible = False    '客単価用
        Next

        ' The range boxes are unlocked for input, while the result rows above stay read-only.
        txt店舗From.ReadOnly = False
        txt店舗To.ReadOnly = False

        cbo店舗From.Visible = True
        cbo店舗To.Visible = True

        txt時間From.Text = ""   '2002.3.7
        blnSyoriGo = False      '2002.3.11
        blnFirstSyori = True    '2002.3.11

        ' Exit, cancel, staff and settings stay enabled, and print, immediate print, PDF and CSV
        ' start disabled. subFkey_Function then applies these states.
        Fkey(F終了) = True   '項目の初期設定以外は使用可にする
        Fkey(F中止) = True
        Fkey(F印刷) = False
        Fkey(F即印刷) = False
        Fkey(FＰＤＦ) = False
        Fkey(FＣＳＶ) = False
        Fkey(F担当) = True
        Fkey(F設定) = True

        Call subFkey_Function()

        'キャンセルフラグの初期化
        mblnChk_Cancel = False                      '2015/10/20 No.0254(出力指示簿修正) INSERT

    End Sub
#End Region

End Class
