' Wires up the form's numbered row controls and function keys, and loads the screen-definition XML
' that configures the form. subTxt_Lbl_Set copies 45 designer controls per column into 1-based
' arrays so other code can reach a row by its number. subXml_画面定義_Read deserializes the definition
' file into mXml画面定義 and hands it to subXml_to_項目Data. That routine splits each comma-separated
' property and routes the pieces into gudt項目Data, gudt帳票ヘッダー項目Data and gudtラジオボタン項目Data. Any
' exception in that chain, including a split array that is too short, shows a message and closes
' the form.
Imports clsCommDB.clsCommDB

Partial Public Class mFrmMT2511
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Binds the designer's individually named controls to the arrays mtxtTenpo, mtxtKOSU,
    ''' mlblNAME, mtxtKyaku and mtxtKingaku, so code elsewhere can loop over rows by index instead
    ''' of naming each control. This must run before any code that reads those arrays, or their
    ''' elements are still Nothing.
    ''' </summary>
    Private Sub subTxt_Lbl_Set()

        ' Rows are numbered 1 to 45 and element 0 is never assigned. Each array therefore needs an
        ' upper bound of at least 45, or the assignment for row 45 throws
        ' IndexOutOfRangeException.
        mtxtTenpo(1) = txtTENPO_01
        mtxtTenpo(2) = txtTENPO_02
        mtxtTenpo(3) = txtTENPO_03
        mtxtTenpo(4) = txtTENPO_04
        mtxtTenpo(5) = txtTENPO_05
        mtxtTenpo(6) = txtTENPO_06
        mtxtTenpo(7) = txtTENPO_07
        mtxtTenpo(8) = txtTENPO_08
        mtxtTenpo(9) = txtTENPO_09
        mtxtTenpo(10) = txtTENPO_10
        mtxtTenpo(11) = txtTENPO_11
        mtxtTenpo(12) = txtTENPO_12
        mtxtTenpo(13) = txtTENPO_13
        mtxtTenpo(14) = txtTENPO_14
        mtxtTenpo(15) = txtTENPO_15
        mtxtTenpo(16) = txtTENPO_16
        mtxtTenpo(17) = txtTENPO_17
        mtxtTenpo(18) = txtTENPO_18
        mtxtTenpo(19) = txtTENPO_19
        mtxtTenpo(20) = txtTENPO_20
        mtxtTenpo(21) = txtTENPO_21
        mtxtTenpo(22) = txtTENPO_22
        mtxtTenpo(23) = txtTENPO_23
        mtxtTenpo(24) = txtTENPO_24
        mtxtTenpo(25) = txtTENPO_25
        mtxtTenpo(26) = txtTENPO_26
        mtxtTenpo(27) = txtTENPO_27
        mtxtTenpo(28) = txtTENPO_28
        mtxtTenpo(29) = txtTENPO_29
        mtxtTenpo(30) = txtTENPO_30
        mtxtTenpo(31) = txtTENPO_31
        mtxtTenpo(32) = txtTENPO_32
        mtxtTenpo(33) = txtTENPO_33
        mtxtTenpo(34) = txtTENPO_34
        mtxtTenpo(35) = txtTENPO_35
        mtxtTenpo(36) = txtTENPO_36
        mtxtTenpo(37) = txtTENPO_37
        mtxtTenpo(38) = txtTENPO_38
        mtxtTenpo(39) = txtTENPO_39
        mtxtTenpo(40) = txtTENPO_40
        mtxtTenpo(41) = txtTENPO_41
        mtxtTenpo(42) = txtTENPO_42
        mtxtTenpo(43) = txtTENPO_43
        mtxtTenpo(44) = txtTENPO_44
        mtxtTenpo(45) = txtTENPO_45


        ' Uses the same numbering as the first array, so row n in every column array sits at index
        ' n and code can pair them by a shared index.
        mtxtKOSU(1) = txtKOSU_01
        mtxtKOSU(2) = txtKOSU_02
        mtxtKOSU(3) = txtKOSU_03
        mtxtKOSU(4) = txtKOSU_04
        mtxtKOSU(5) = txtKOSU_05
        mtxtKOSU(6) = txtKOSU_06
        mtxtKOSU(7) = txtKOSU_07
        mtxtKOSU(8) = txtKOSU_08
        mtxtKOSU(9) = txtKOSU_09
        mtxtKOSU(10) = txtKOSU_10
        mtxtKOSU(11) = txtKOSU_11
        mtxtKOSU(12) = txtKOSU_12
        mtxtKOSU(13) = txtKOSU_13
        mtxtKOSU(14) = txtKOSU_14
        mtxtKOSU(15) = txtKOSU_15
        mtxtKOSU(16) = txtKOSU_16
        mtxtKOSU(17) = txtKOSU_17
        mtxtKOSU(18) = txtKOSU_18
        mtxtKOSU(19) = txtKOSU_19
        mtxtKOSU(20) = txtKOSU_20
        mtxtKOSU(21) = txtKOSU_21
        mtxtKOSU(22) = txtKOSU_22
        mtxtKOSU(23) = txtKOSU_23
        mtxtKOSU(24) = txtKOSU_24
        mtxtKOSU(25) = txtKOSU_25
        mtxtKOSU(26) = txtKOSU_26
        mtxtKOSU(27) = txtKOSU_27
        mtxtKOSU(28) = txtKOSU_28
        mtxtKOSU(29) = txtKOSU_29
        mtxtKOSU(30) = txtKOSU_30
        mtxtKOSU(31) = txtKOSU_31
        mtxtKOSU(32) = txtKOSU_32
        mtxtKOSU(33) = txtKOSU_33
        mtxtKOSU(34) = txtKOSU_34
        mtxtKOSU(35) = txtKOSU_35
        mtxtKOSU(36) = txtKOSU_36
        mtxtKOSU(37) = txtKOSU_37
        mtxtKOSU(38) = txtKOSU_38
        mtxtKOSU(39) = txtKOSU_39
        mtxtKOSU(40) = txtKOSU_40
        mtxtKOSU(41) = txtKOSU_41
        mtxtKOSU(42) = txtKOSU_42
        mtxtKOSU(43) = txtKOSU_43
        mtxtKOSU(44) = txtKOSU_44
        mtxtKOSU(45) = txtKOSU_45


        ' Labels join the text-box columns under the same 1 to 45 index, so a row's label and its
        ' input boxes share one subscript.
        mlblNAME(1) = lblNAME_01
        mlblNAME(2) = lblNAME_02
        mlblNAME(3) = lblNAME_03
        mlblNAME(4) = lblNAME_04
        mlblNAME(5) = lblNAME_05
        mlblNAME(6) = lblNAME_06
        mlblNAME(7) = lblNAME_07
        mlblNAME(8) = lblNAME_08
        mlblNAME(9) = lblNAME_09
        mlblNAME(10) = lblNAME_10
        mlblNAME(11) = lblNAME_11
        mlblNAME(12) = lblNAME_12
        mlblNAME(13) = lblNAME_13
        mlblNAME(14) = lblNAME_14
        mlblNAME(15) = lblNAME_15
        mlblNAME(16) = lblNAME_16
        mlblNAME(17) = lblNAME_17
        mlblNAME(18) = lblNAME_18
        mlblNAME(19) = lblNAME_19
        mlblNAME(20) = lblNAME_20
        mlblNAME(21) = lblNAME_21
        mlblNAME(22) = lblNAME_22
        mlblNAME(23) = lblNAME_23
        mlblNAME(24) = lblNAME_24
        mlblNAME(25) = lblNAME_25
        mlblNAME(26) = lblNAME_26
        mlblNAME(27) = lblNAME_27
        mlblNAME(28) = lblNAME_28
        mlblNAME(29) = lblNAME_29
        mlblNAME(30) = lblNAME_30
        mlblNAME(31) = lblNAME_31
        mlblNAME(32) = lblNAME_32
        mlblNAME(33) = lblNAME_33
        mlblNAME(34) = lblNAME_34
        mlblNAME(35) = lblNAME_35
        mlblNAME(36) = lblNAME_36
        mlblNAME(37) = lblNAME_37
        mlblNAME(38) = lblNAME_38
        mlblNAME(39) = lblNAME_39
        mlblNAME(40) = lblNAME_40
        mlblNAME(41) = lblNAME_41
        mlblNAME(42) = lblNAME_42
        mlblNAME(43) = lblNAME_43
        mlblNAME(44) = lblNAME_44
        mlblNAME(45) = lblNAME_45



        ' VB identifiers are case-insensitive, so the TxtKYAKU_ and TxtKINGAKU_ spellings refer to
        ' the designer controls whatever their declared casing.
        mtxtKyaku(1) = TxtKYAKU_01
        mtxtKyaku(2) = TxtKYAKU_02
        mtxtKyaku(3) = TxtKYAKU_03
        mtxtKyaku(4) = TxtKYAKU_04
        mtxtKyaku(5) = TxtKYAKU_05
        mtxtKyaku(6) = TxtKYAKU_06
        mtxtKyaku(7) = TxtKYAKU_07
        mtxtKyaku(8) = TxtKYAKU_08
        mtxtKyaku(9) = TxtKYAKU_09
        mtxtKyaku(10) = TxtKYAKU_10
        mtxtKyaku(11) = TxtKYAKU_11
        mtxtKyaku(12) = TxtKYAKU_12
        mtxtKyaku(13) = TxtKYAKU_13
        mtxtKyaku(14) = TxtKYAKU_14
        mtxtKyaku(15) = TxtKYAKU_15
        mtxtKyaku(16) = TxtKYAKU_16
        mtxtKyaku(17) = TxtKYAKU_17
        mtxtKyaku(18) = TxtKYAKU_18
        mtxtKyaku(19) = TxtKYAKU_19
        mtxtKyaku(20) = TxtKYAKU_20
        mtxtKyaku(21) = TxtKYAKU_21
        mtxtKyaku(22) = TxtKYAKU_22
        mtxtKyaku(23) = TxtKYAKU_23
        mtxtKyaku(24) = TxtKYAKU_24
        mtxtKyaku(25) = TxtKYAKU_25
        mtxtKyaku(26) = TxtKYAKU_26
        mtxtKyaku(27) = TxtKYAKU_27
        mtxtKyaku(28) = TxtKYAKU_28
        mtxtKyaku(29) = TxtKYAKU_29
        mtxtKyaku(30) = TxtKYAKU_30
        mtxtKyaku(31) = TxtKYAKU_31
        mtxtKyaku(32) = TxtKYAKU_32
        mtxtKyaku(33) = TxtKYAKU_33
        mtxtKyaku(34) = TxtKYAKU_34
        mtxtKyaku(35) = TxtKYAKU_35
        mtxtKyaku(36) = TxtKYAKU_36
        mtxtKyaku(37) = TxtKYAKU_37
        mtxtKyaku(38) = TxtKYAKU_38
        mtxtKyaku(39) = TxtKYAKU_39
        mtxtKyaku(40) = TxtKYAKU_40
        mtxtKyaku(41) = TxtKYAKU_41
        mtxtKyaku(42) = TxtKYAKU_42
        mtxtKyaku(43) = TxtKYAKU_43
        mtxtKyaku(44) = TxtKYAKU_44
        mtxtKyaku(45) = TxtKYAKU_45


        mtxtKingaku(1) = TxtKINGAKU_01
        mtxtKingaku(2) = TxtKINGAKU_02
        mtxtKingaku(3) = TxtKINGAKU_03
        mtxtKingaku(4) = TxtKINGAKU_04
        mtxtKingaku(5) = TxtKINGAKU_05
        mtxtKingaku(6) = TxtKINGAKU_06
        mtxtKingaku(7) = TxtKINGAKU_07
        mtxtKingaku(8) = TxtKINGAKU_08
        mtxtKingaku(9) = TxtKINGAKU_09
        mtxtKingaku(10) = TxtKINGAKU_10
        mtxtKingaku(11) = TxtKINGAKU_11
        mtxtKingaku(12) = TxtKINGAKU_12
        mtxtKingaku(13) = TxtKINGAKU_13
        mtxtKingaku(14) = TxtKINGAKU_14
        mtxtKingaku(15) = TxtKINGAKU_15
        mtxtKingaku(16) = TxtKINGAKU_16
        mtxtKingaku(17) = TxtKINGAKU_17
        mtxtKingaku(18) = TxtKINGAKU_18
        mtxtKingaku(19) = TxtKINGAKU_19
        mtxtKingaku(20) = TxtKINGAKU_20
        mtxtKingaku(21) = TxtKINGAKU_21
        mtxtKingaku(22) = TxtKINGAKU_22
        mtxtKingaku(23) = TxtKINGAKU_23
        mtxtKingaku(24) = TxtKINGAKU_24
        mtxtKingaku(25) = TxtKINGAKU_25
        mtxtKingaku(26) = TxtKINGAKU_26
        mtxtKingaku(27) = TxtKINGAKU_27
        mtxtKingaku(28) = TxtKINGAKU_28
        mtxtKingaku(29) = TxtKINGAKU_29
        mtxtKingaku(30) = TxtKINGAKU_30
        mtxtKingaku(31) = TxtKINGAKU_31
        mtxtKingaku(32) = TxtKINGAKU_32
        mtxtKingaku(33) = TxtKINGAKU_33
        mtxtKingaku(34) = TxtKINGAKU_34
        mtxtKingaku(35) = TxtKINGAKU_35
        mtxtKingaku(36) = TxtKINGAKU_36
        mtxtKingaku(37) = TxtKINGAKU_37
        mtxtKingaku(38) = TxtKINGAKU_38
        mtxtKingaku(39) = TxtKINGAKU_39
        mtxtKingaku(40) = TxtKINGAKU_40
        mtxtKingaku(41) = TxtKINGAKU_41
        mtxtKingaku(42) = TxtKINGAKU_42
        mtxtKingaku(43) = TxtKINGAKU_43
        mtxtKingaku(44) = TxtKINGAKU_44
        mtxtKingaku(45) = TxtKINGAKU_45

    End Sub

    ''' <summary>
    ''' Pushes the form's function-key settings into CntFP and then asks it to redraw.
    ''' </summary>
    Private Sub subFkey_Function()
        Dim intCnt1 As Integer
        ' Copies entries 1 through 24 one to one, so Fkey must accept every index in that range
        ' and CntFP.mcntFPintF_FUNC must have an upper bound of at least 24.
        For intCnt1 = 1 To 24
            CntFP.mcntFPintF_FUNC(intCnt1) = Fkey(intCnt1)
        Next
        ' Runs only after the loop finishes, so the display call sees the whole set of 24 entries
        ' rather than a partly updated one.
        CntFP.cntsubFP_Disp(1)
    End Sub

    Private Sub subTextBox_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim intCnt As Integer = CType(CType(sender, TextBox).Tag, Integer)

    End Sub

    ''' <summary>
    ''' Stores whatever control the form reports as active at the moment a text box raises Leave.
    ''' Other code can read mconCONTROL to learn where focus stood.
    ''' </summary>
    Private Sub subTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mconCONTROL = Me.ActiveControl
    End Sub

    '**************************************************************************************
    '機能      :画面項目定義ファイルを読み込む為のデータに書き込む
    '引数      :なし
    '戻り値    :なし
    '機能説明  :なし
    '備考      :なし
    '**************************************************************************************
    Private Sub subXml_画面定義_Read()
        '画面項目定義
        mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
        ' Declared outside the Try and set to Nothing so the Catch block can test it and close the
        ' reader if the open succeeded before a later step failed.
        Dim sr As System.IO.StreamReader = Nothing
        Try
            ' The path is a plain concatenation, so no separator is inserted. gstrAPL_PATH must
            ' end with one, or the file name must begin with one, for the path to resolve. The
            ' file is decoded as Shift_JIS, so a file saved in another encoding can garble
            ' non-ASCII item text.
            sr = New System.IO.StreamReader(mstrXml画面定義_File, Shift_JIS)
            ' The deserialized object replaces mXml画面定義 as a whole, and every later step reads its
            ' properties from this one object.
            mXml画面定義 = serializer.Deserialize(sr)
            sr.Close()
            ' Sits inside the Try, so an exception raised while converting the definition also
            ' reaches the Catch. A malformed entry ends in the same message and form close as a
            ' missing file.
            subXml_to_項目Data()
        Catch ex As Exception
            With gobjCommDB
                ' The message is shown only when FncGET_MSG returns True, but the reader is closed
                ' and the form is closed either way.
                If .FncGET_MSG(90, 90) = True Then
                    Call MsgBox(.mstrMsg_1)
                End If
            End With
            ' On the failure path the reader may already have been closed in the Try. Closing a
            ' StreamReader a second time has no effect.
            If sr IsNot Nothing Then sr.Close()
            ' Close returns normally, so the caller keeps running after this method. Code that
            ' follows the call must not assume the definition was loaded.
            Me.Close()
        End Try
    End Sub
    '**************************************************************************************
    '機能      :画面項目定義の読み込み
    '引数      :なし
    '戻り値    :なし
    '機能説明  :なし
    '備考      :なし
    '**************************************************************************************
    Private Sub subXml_to_項目Data()
        ' mintHome of slot 0 gets the fixed value 14 here, before slot 0 is converted below; the
        ' file does not supply it at this point.
        gudt項目Data(0).mintHome = 14
        ' Microsoft.VisualBasic Split returns a one-element array holding an empty string when the
        ' input is Nothing or empty. A property missing from the XML therefore does not fail at
        ' the split; any failure happens only where a converter reads past index 0.
        Dim strData() As String
        'タイトル
        strData = Split(mXml画面定義.Xmlタイトル, ",")
        ' The second argument picks the gudt項目Data slot. Literal numbers and C_ constants are
        ' mixed, so check the constants' values before adding an item, to avoid sending two items
        ' to one slot.
        Call sub各項目定義変換処理(strData, 0)
        '日付
        strData = Split(mXml画面定義.Xml日付, ",")
        Call sub各項目定義変換処理(strData, 1)
        '時間
        strData = Split(mXml画面定義.Xml時間, ",")
        Call sub各項目定義変換処理(strData, 2)
        '店舗
        strData = Split(mXml画面定義.Xml店舗, ",")
        Call sub各項目定義変換処理(strData, 3)

        '大分類
        strData = Split(mXml画面定義.Xml大分類, ",")
        Call sub各項目定義変換処理(strData, 4)

        '分類
        strData = Split(mXml画面定義.Xml分類, ",")
        Call sub各項目定義変換処理(strData, 5)

        '部門
        strData = Split(mXml画面定義.Xml部門, ",")
        Call sub各項目定義変換処理(strData, 6)

        '仕入
        strData = Split(mXml画面定義.Xml仕入, ",")
        Call sub各項目定義変換処理(strData, 7)
        'メーカー
        strData = Split(mXml画面定義.Xmlメーカー, ",")
        Call sub各項目定義変換処理(strData, 8)
        'クラス
        strData = Split(mXml画面定義.Xmlクラス, ",")
        Call sub各項目定義変換処理(strData, 9)

        '商品
        strData = Split(mXml画面定義.Xml商品, ",")
        Call sub各項目定義変換処理(strData, C_商品)
        '担当
        strData = Split(mXml画面定義.Xml担当, ",")
        Call sub各項目定義変換処理(strData, C_担当)

        '顧客
        strData = Split(mXml画面定義.Xml顧客, ",")
        Call sub各項目定義変換処理(strData, 12)


        '客層
        strData = Split(mXml画面定義.Xml客層, ",")
        Call sub各項目定義変換処理(strData, 13)

        '酒級
        strData = Split(mXml画面定義.Xml酒級, ",")
        Call sub各項目定義変換処理(strData, C_酒級)

        'レジ
        strData = Split(mXml画面定義.Xmlレジ番号, ",")
        Call sub各項目定義変換処理(strData, C_レジ番号)


        '棚番号
        strData = Split(mXml画面定義.Xml棚番号, ",")
        Call sub各項目定義変換処理(strData, 16)

        '端末番号
        strData = Split(mXml画面定義.Xml端末番号, ",")
        Call sub各項目定義変換処理(strData, 17)

        '区分
        strData = Split(mXml画面定義.Xml区分, ",")
        Call sub各項目定義変換処理(strData, C_区分)

        '振替区分
        strData = Split(mXml画面定義.Xml振替区分, ",")
        Call sub各項目定義変換処理(strData, C_振替区分)

        '伝票番号
        strData = Split(mXml画面定義.Xml伝票番号, ",")
        Call sub各項目定義変換処理(strData, 20)

        '特売
        strData = Split(mXml画面定義.Xml特売, ",")
        Call sub各項目定義変換処理(strData, C_特売)

        '委託
        strData = Split(mXml画面定義.Xml委託, ",")
        Call sub各項目定義変換処理(strData, C_委託)

        '移動先店舗
        strData = Split(mXml画面定義.Xml移動先店舗, ",")
        Call sub各項目定義変換処理(strData, C_移動先店舗)

        '年月
        strData = Split(mXml画面定義.Xml年月, ",")
        Call sub各項目定義変換処理(strData, C_年月)

        '伝票日付
        strData = Split(mXml画面定義.Xml伝票日付, ",")
        Call sub各項目定義変換処理(strData, C_伝票日付)
        '入荷日付
        strData = Split(mXml画面定義.Xml入荷日付, ",")
        Call sub各項目定義変換処理(strData, C_入荷日付)
        '発注日付
        strData = Split(mXml画面定義.Xml発注日付, ",")
        Call sub各項目定義変換処理(strData, C_発注日付)

        'ダミー1
        strData = Split(mXml画面定義.Xmlダミー1, ",")
        Call sub各項目定義変換処理(strData, C_ダミー1)

        'ダミー2
        strData = Split(mXml画面定義.Xmlダミー2, ",")
        Call sub各項目定義変換処理(strData, C_ダミー2)

        'ダミー3
        strData = Split(mXml画面定義.Xmlダミー3, ",")
        Call sub各項目定義変換処理(strData, C_ダミー3)

        ' Splits the header property into one array that the header routine reads by fixed
        ' positions. The array therefore needs at least 31 parts.
        Dim strHeaderData() As String = Split(mXml画面定義.Xml帳票ヘッダー, ",")

        '帳票ヘッダー項目名
        Call sub帳票ヘッダー項目定義変換処理(strHeaderData)

        'ラジオボタン１
        Dim strRadio() As String = Split(mXml画面定義.Xmlラジオボタン1, ",")
        ' The two radio definitions go to slots 1 and 2 of gudtラジオボタン項目Data. Slot 0 is not written
        ' by this method.
        Call subラジオボタン定義変換処理(strRadio, 1)

        'ラジオボタン２
        strRadio = Split(mXml画面定義.Xmlラジオボタン2, ",")
        Call subラジオボタン定義変換処理(strRadio, 2)

        ' The printer name is copied whole from the XML with no splitting, so commas in it are
        ' kept as they are.
        gstrPrinterNm = mXml画面定義.Xmlプリンター

    End Sub
    '**************************************************************************************
    '機能      :帳票ヘッダー項目の読み込み
    '引数      :なし
    '戻り値    :なし
    '機能説明  :なし
    '備考      :なし
    '**************************************************************************************
    Private Sub sub帳票ヘッダー項目定義変換処理(ByVal strData() As String)
        ' intI is fixed at 1, so only slot 1 of gudt帳票ヘッダー項目Data is filled. Element 0 is skipped:
        ' for the text "x,A,B", strData(1) is "A" and goes to mstrHeaderNm1, while "x" is never
        ' read. The property needs at least 30 commas (31 parts), or reading strData(30) throws
        ' IndexOutOfRangeException, which the read routine catches before closing the form. Parts
        ' after the 31st are ignored.
        Dim intI As Integer = 1
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm1 = strData(1)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm2 = strData(2)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm3 = strData(3)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm4 = strData(4)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm5 = strData(5)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm6 = strData(6)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm7 = strData(7)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm8 = strData(8)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm9 = strData(9)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm10 = strData(10)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm11 = strData(11)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm12 = strData(12)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm13 = strData(13)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm14 = strData(14)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm15 = strData(15)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm16 = strData(16)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm17 = strData(17)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm18 = strData(18)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm19 = strData(19)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm20 = strData(20)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm21 = strData(21)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm22 = strData(22)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm23 = strData(23)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm24 = strData(24)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm25 = strData(25)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm26 = strData(26)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm27 = strData(27)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm28 = strData(28)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm29 = strData(29)
        gudt帳票ヘッダー項目Data(intI).mstrHeaderNm30 = strData(30)


    End Sub
    '**************************************************************************************
    '機能      :ラジオボタン項目の読み込み
    '引数      :なし
    '戻り値    :なし
    '機能説明  :なし
    '備考      :なし
    '**************************************************************************************
    Private Sub subラジオボタン定義変換処理(ByVal strData() As String, ByVal intI As Integer)

        ' Reads parts 1 through 18 by position and skips element 0. The property needs at least 18
        ' commas; with fewer, IndexOutOfRangeException is caught by the read routine and the form
        ' closes. Positions repeat in groups of three, a flag, a sum name and a button name, for
        ' buttons 1 to 4 at positions 3 to 14. Positions 15 to 18 give location and size. Each
        ' string is assigned directly to its field, so a numeric field needs numeric text, or the
        ' implicit conversion throws InvalidCastException, which also ends in the read routine's
        ' Catch.
        gudtラジオボタン項目Data(intI).mintFlag = strData(1)
        gudtラジオボタン項目Data(intI).mstrGbxNm = strData(2)
        gudtラジオボタン項目Data(intI).mintRbnFlag1 = strData(3)
        gudtラジオボタン項目Data(intI).mstrSumNm1 = strData(4)
        gudtラジオボタン項目Data(intI).mstrRbnNm1 = strData(5)
        gudtラジオボタン項目Data(intI).mintRbnFlag2 = strData(6)
        gudtラジオボタン項目Data(intI).mstrSumNm2 = strData(7)
        gudtラジオボタン項目Data(intI).mstrRbnNm2 = strData(8)
        gudtラジオボタン項目Data(intI).mintRbnFlag3 = strData(9)
        gudtラジオボタン項目Data(intI).mstrSumNm3 = strData(10)
        gudtラジオボタン項目Data(intI).mstrRbnNm3 = strData(11)
        gudtラジオボタン項目Data(intI).mintRbnFlag4 = strData(12)
        gudtラジオボタン項目Data(intI).mstrSumNm4 = strData(13)
        gudtラジオボタン項目Data(intI).mstrRbnNm4 = strData(14)
        gudtラジオボタン項目Data(intI).mintLocationX = strData(15)
        gudtラジオボタン項目Data(intI).mintLocationY = strData(16)
        gudtラジオボタン項目Data(intI).mintSizeWidth = strData(17)
        gudtラジオボタン項目Data(intI).mintSizeHeight = strData(18)

    End Sub

End Class
