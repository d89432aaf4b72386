' Sets up the form in two stages: Load reads the screen definition, fetches the store name, fills
' screen items and fills combo box data, then Shown builds the window title, fills and displays
' the header and function-key panels, prepares the data table and labels, initialises the screen
' and asks for a staff number. Shown reads global values such as gHeaderTitle, gstrName and the
' Ini store, terminal and staff numbers. It redraws the header at the end so that slot 8 shows the
' staff number obtained during Shown.
Option Strict Off
Option Explicit On

Imports System.Data.OracleClient

Partial Public Class mFrmMT2511
    Inherits System.Windows.Forms.Form

#Region "デザイナーコントロール宣言部"

    Private WithEvents txtTENPO_15 As System.Windows.Forms.TextBox

#End Region

#Region "構造体定義"

#End Region

#Region "メンバー定数宣言"

#End Region

#Region "スプレッド列挙型"

#End Region

#Region "スプレッド・コンボボックス"

#End Region

#Region "イベントセル等定数列挙型"

#End Region

#Region "専用Enum定義"

#End Region

#Region "メンバー変数宣言"

#End Region


#Region "ＬＯＡＤ"
    Private Sub mFrmMT2511_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' gstrVER is built here in Load so that Shown can place it in header slot 2.
        gstrVER = "Ver " & ProductVersion

        Call subXml_画面定義_Read()
        Call subGetTenpoNM()
        Call sub画面項目セット処理()
        Call subコンボボックスデータ設定()

    End Sub

#End Region 'ＬＯＡＤ

#Region "ＳＨＯＷＮ"
    Private Sub FrmMT2511_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Mono raises Shown even when Load has already closed the form (screen definition error).
        If Me.IsDisposed Then Exit Sub

        '起動時設定
        Me.Text = gstrPGMID & Replace(Replace(gHeaderTitle, "　", ""), " ", "")

        'ヘッダー部の出力文字の設定
        CntHP.mcntHP_Init()
        CntFP.mcntFP_Init()

        CntHP.mcntHP_NAME(0) = gHeaderTitle
        CntHP.mcntHP_NAME(1) = gstrName
        CntHP.mcntHP_NAME(2) = gstrVER

        CntHP.mcntHP_NAME(3) = "店舗番号:"
        ' The format "####0" prints the number with no padding, so 7 becomes "7" and 0 becomes
        ' "0".
        CntHP.mcntHP_NAME(4) = Format(gintIni店舗, "####0")
        CntHP.mcntHP_NAME(5) = "端末番号:"
        CntHP.mcntHP_NAME(6) = Format(gintIni端末, "####0")
        CntHP.mcntHP_NAME(7) = "担当者:"
        CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "####0")

        CntHP.mcntHP_Disp()

        'ファンクションキー名称定義・表示
        CntFP.mcntFPintF_FUNC(0) = True

        ' Each key slot gets an enabled flag, a key label, a button caption and back and fore
        ' colours; at this point the F印刷, F即印刷, FＰＤＦ, FＣＳＶ, F担当 and F設定 slots get captions but are
        ' flagged False.
        CntFP.mcntFPintF_FUNC(F終了) = True
        CntFP.mcntFPstrL_NAME(F終了) = "F1"
        CntFP.mcntFPstrB_NAME(F終了) = "終了"
        CntFP.mcntFPcolBColor(F終了) = Color.LightCoral
        CntFP.mcntFPcolFColor(F終了) = Color.Black


        CntFP.mcntFPintF_FUNC(F中止) = True
        CntFP.mcntFPstrL_NAME(F中止) = "F3"
        CntFP.mcntFPstrB_NAME(F中止) = "中止"
        CntFP.mcntFPcolBColor(F中止) = Color.LightPink
        CntFP.mcntFPcolFColor(F中止) = Color.Red


        CntFP.mcntFPintF_FUNC(F印刷) = False
        CntFP.mcntFPstrL_NAME(F印刷) = "F5"
        CntFP.mcntFPstrB_NAME(F印刷) = "表示"
        CntFP.mcntFPcolBColor(F印刷) = gcolB表示
        CntFP.mcntFPcolFColor(F印刷) = gcolF表示

        CntFP.mcntFPintF_FUNC(F即印刷) = False
        CntFP.mcntFPstrL_NAME(F即印刷) = "F6"
        CntFP.mcntFPstrB_NAME(F即印刷) = "即印字"
        CntFP.mcntFPcolBColor(F即印刷) = gcolB即印字
        CntFP.mcntFPcolFColor(F即印刷) = gcolF即印字

        CntFP.mcntFPintF_FUNC(FＰＤＦ) = False
        CntFP.mcntFPstrL_NAME(FＰＤＦ) = "F7"
        CntFP.mcntFPstrB_NAME(FＰＤＦ) = "ＰＤＦ"
        CntFP.mcntFPcolBColor(FＰＤＦ) = gcolBＰＤＦ
        CntFP.mcntFPcolFColor(FＰＤＦ) = gcolFＰＤＦ

        CntFP.mcntFPintF_FUNC(FＣＳＶ) = False
        CntFP.mcntFPstrL_NAME(FＣＳＶ) = "F8"
        CntFP.mcntFPstrB_NAME(FＣＳＶ) = "ＣＳＶ"
        CntFP.mcntFPcolBColor(FＣＳＶ) = gcolBＣＳＶ
        CntFP.mcntFPcolFColor(FＣＳＶ) = gcolFＣＳＶ

        CntFP.mcntFPintF_FUNC(F実行) = True
        CntFP.mcntFPstrL_NAME(F実行) = "F12"
        CntFP.mcntFPstrB_NAME(F実行) = "実行"
        CntFP.mcntFPcolBColor(F実行) = Color.White
        CntFP.mcntFPcolFColor(F実行) = Color.Black

        CntFP.mcntFPintF_FUNC(F担当) = False
        ' F担当 and F設定 use the labels "F1 " and "F5 " with a trailing space, while F終了 and F印刷 hold
        ' "F1" and "F5".
        CntFP.mcntFPstrL_NAME(F担当) = "F1 "
        CntFP.mcntFPstrB_NAME(F担当) = "担当者"
        CntFP.mcntFPcolBColor(F担当) = Color.LightGray
        CntFP.mcntFPcolFColor(F担当) = Color.Black

        CntFP.mcntFPintF_FUNC(F設定) = False
        CntFP.mcntFPstrL_NAME(F設定) = "F5 "
        CntFP.mcntFPstrB_NAME(F設定) = "設定"
        CntFP.mcntFPcolBColor(F設定) = Color.LightGray
        CntFP.mcntFPcolFColor(F設定) = Color.Black

        ' Copies enable flags 1 through 24 into Fkey. It must run after every mcntFPintF_FUNC
        ' assignment above, or Fkey misses later changes.
        For i = 1 To 24
            Fkey(i) = CntFP.mcntFPintF_FUNC(i)
        Next

        'フォームに表示
        CntFP.cntsubFP_Disp(1)

        'データテーブルの設定
        Call subMainDataTable_Set()

        'タイトル・ラベル設定
        Call subTxt_Lbl_Set()

        '画面初期化

        Call sub画面初期化()

        'Cancelフラグクリア
        mblnChk_Cancel = False

        '担当者指定有の場合は
        Call subTANTO_Get(False)
        ' Slot 8 is rewritten with the format "#0" after subTANTO_Get, so the loop below starts
        ' from the staff number that call left in glngIni担当者; a value of 0 gives "0", and the loop
        ' is entered.
        CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "#0")


        '担当者が入力されるまでは終了しない
        Do While CLng(CntHP.mcntHP_NAME(8)) <= 0
            ' The loop ends only when slot 8 converts to a number above zero; CLng raises an error
            ' if the slot text is not numeric.
            Call subTANTO_Get(False)
        Loop


        '担当者、終了ボタンの表示非表示判定
        blnFirstSyori = True

        'ヘッダー再表示
        CntHP.mcntHP_Disp()

    End Sub

#End Region 'ＳＨＯＷＮ

End Class
