Option Strict On

Imports System.Data.OracleClient
Imports System.Windows.Forms.DialogResult
Imports cls共通処理.clsFngSyr
Imports UIParts

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mFrmMT2511
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These text boxes are declared WithEvents, so handlers with a Handles clause can attach to
    ''' them. Their numbers run 01 to 19 and 31 to 45, and no field here carries a number from 20 to
    ''' 30. Declaration order has no effect on layout or tab order.
    ''' </summary>
    Friend WithEvents TxtKINGAKU_19 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_18 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_17 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_16 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_45 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_44 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_43 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_42 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_41 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_40 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_39 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_38 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_37 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_36 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_35 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_34 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_33 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_32 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_31 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_15 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_14 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_13 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_12 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_11 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_10 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_09 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_08 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_07 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_06 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_05 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_04 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_03 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_02 As System.Windows.Forms.TextBox
    Friend WithEvents TxtKINGAKU_01 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Labels are declared in the order 7 to 10, then 3 to 6, then 2 and 1. Declaration order has
    ''' no effect on where they appear.
    ''' </summary>
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

#Region "変数宣言"

    ''' <summary>
    ''' These fields are Private but belong to the class, so every partial part of mFrmMT2511 shares
    ''' them. Until they are assigned, the strings are Nothing, the Booleans are False and the
    ''' Integers are 0.
    ''' </summary>
    Private mstrXml画面定義_File As String
    Private mblnChk_Cancel As Boolean
    Private mblnERR_On As Boolean
    Private mblnFButton_On As Boolean
    ''' <summary>
    ''' The query text is held in four separate strings. Concatenating a string that is still
    ''' Nothing adds no characters, but calling a member on it throws.
    ''' </summary>
    Private mstrSQL As String
    Private mstrSQL_Main As String
    Private mstrSQL_Where As String
    Private mstrSQL_Order As String
    Private mstrCd As String
    Private mstrNm As String
    Private mTxtBox As NnsTextBox.NnsTextBox
    Private mintTag As Integer
    Private mintTENPO As Integer

#End Region

#Region "定数宣言"
    ' CntFPのファンクションキー用定数
    Private Const F終了 As Integer = 1
    ''' <summary>
    ''' The key numbers have gaps at 2, 4, 9 to 11 and 14 to 16. No constant names those keys, so
    ''' code here cannot refer to them by name.
    ''' </summary>
    Private Const F中止 As Integer = 3
    ''' <summary>
    ''' Keys 5 to 8 are consecutive. FＰＤＦ and FＣＳＶ use full-width letters, so any reference must be
    ''' typed with the same full-width characters, because ASCII FPDF is a different identifier.
    ''' </summary>
    Private Const F印刷 As Integer = 5
    Private Const F即印刷 As Integer = 6
    Private Const FＰＤＦ As Integer = 7
    Private Const FＣＳＶ As Integer = 8
    ''' <summary>
    ''' F実行 and F担当 are adjacent at 12 and 13. F設定 at 17 is the highest key number named here.
    ''' </summary>
    Private Const F実行 As Integer = 12
    Private Const F担当 As Integer = 13
    Private Const F設定 As Integer = 17

    '2008/11/20 ツールチップ用 
    Private Const C_Left_A As Integer = 152 '列"A"の左端座標
    ''' <summary>
    ''' Pixel X positions, not in letter order: A 152, E 335, B 355, C 387, F 570, D 695. Do not
    ''' rely on the letter to give left-to-right order.
    ''' </summary>
    Private Const C_Left_B As Integer = 355 '列"B"の左端座標
    ''' <summary>
    ''' C_Left_C at 387 sits 32 pixels right of C_Left_B at 355.
    ''' </summary>
    Private Const C_Left_C As Integer = 387 '列"B"の左端座標
    ''' <summary>
    ''' At 695, C_Left_D is the largest of the six left positions.
    ''' </summary>
    Private Const C_Left_D As Integer = 695 '列"最後"の左端座標
    ''' <summary>
    ''' C_Left_E at 335 is 20 pixels left of C_Left_B.
    ''' </summary>
    Private Const C_Left_E As Integer = 335 '列"A"の左端座標
    Private Const C_Left_F As Integer = 570 '列"B"の左端座標

    ''' <summary>
    ''' Pixel Y positions: B at 6 is 28 pixels above A at 34.
    ''' </summary>
    Private Const C_Top_A As Integer = 34 '行"2"の上端座標
    Private Const C_Top_B As Integer = 6 '行"2"の上端座標

    '2008/11/20 データグリッドビューのカラム位置
    Private Const C_日付 As Integer = 1
    ''' <summary>
    ''' The grid column positions run 1 to 30 and each is one more than the last, so no constant
    ''' here takes 0. Inserting a column between two of them means shifting every later value by
    ''' one.
    ''' </summary>
    Private Const C_時間 As Integer = 2
    Private Const C_店舗 As Integer = 3
    Private Const C_大分 As Integer = 4
    Private Const C_分類 As Integer = 5
    Private Const C_部門 As Integer = 6
    Private Const C_仕入 As Integer = 7
    Private Const C_メーカー As Integer = 8
    Private Const C_クラス As Integer = 9
    Private Const C_商品 As Integer = 10
    Private Const C_担当 As Integer = 11
    Private Const C_顧客 As Integer = 12
    Private Const C_客層 As Integer = 13
    Private Const C_酒級 As Integer = 14
    Private Const C_レジ番号 As Integer = 15
    Private Const C_棚番号 As Integer = 16
    Private Const C_端末番号 As Integer = 17
    Private Const C_区分 As Integer = 18
    Private Const C_振替区分 As Integer = 19
    Private Const C_伝票番号 As Integer = 20
    Private Const C_特売 As Integer = 21
    Private Const C_委託 As Integer = 22
    Private Const C_移動先店舗 As Integer = 23
    Private Const C_年月 As Integer = 24
    Private Const C_伝票日付 As Integer = 25
    Private Const C_入荷日付 As Integer = 26
    Private Const C_発注日付 As Integer = 27
    ''' <summary>
    ''' C_ダミー1 to C_ダミー3 close the range at 28 to 30. Their names are kept as they stand.
    ''' </summary>
    Private Const C_ダミー1 As Integer = 28
    Private Const C_ダミー2 As Integer = 29
    Private Const C_ダミー3 As Integer = 30

    '2008/11/20 総数列位置（列の数*計算区分で表される）
    Private Const C_基本 As Integer = 0
    ''' <summary>
    ''' When these are used as multipliers, C_基本 = 0 makes any product 0, and C_バラ = 1 leaves the
    ''' other factor unchanged.
    ''' </summary>
    Private Const C_バラ As Integer = 1

    ''' <summary>
    ''' These totals positions are not in name order: 発注 33, 売上 34, 仕入 36, 移動 38, 棚卸 39. Nothing
    ''' here uses 35 or 37. All sit past 30, the last grid column position above, so they never
    ''' collide with C_日付 to C_ダミー3.
    ''' </summary>
    Private Const C_仕入_T As Integer = 36
    Private Const C_売上_T As Integer = 34
    Private Const C_移動_T As Integer = 38
    Private Const C_発注_T As Integer = 33
    ''' <summary>
    ''' At 39, C_棚卸_T is the largest position among all constants in this class.
    ''' </summary>
    Private Const C_棚卸_T As Integer = 39

    '2008/11/20 カレンダー座標 
    Private Const C_CalendarX_From As Integer = 275 'From日付CalendarのX座標
    ''' <summary>
    ''' With a width of 136, the From calendar spans X 275 to 411 and the To calendar spans 808 to
    ''' 944, so the two never overlap horizontally.
    ''' </summary>
    Private Const C_CalendarX_To As Integer = 808 'To日付CalendarのX座標
    Private Const C_CalendarWidth As Integer = 136 '日付カレンダーの横幅
    ''' <summary>
    ''' Both calendars share this one width and height. Changing either value resizes both calendars
    ''' together.
    ''' </summary>
    Private Const C_CalendarHeight As Integer = 145 '日付カレンダーの縦幅

    '2010.09/17 名称マスタ2005対応
    Private Const C_ComboBoxX_From As Integer = 173 'From名称コンボのX座標
    ''' <summary>
    ''' With a width of 200, the From combo spans X 173 to 373 and the To combo spans 408 to 608,
    ''' leaving a 35 pixel gap between them.
    ''' </summary>
    Private Const C_ComboBoxX_To As Integer = 408 'To名称コンボのX座標
    ''' <summary>
    ''' The narrow combos span 355 to 375 and 590 to 610. Each ends 2 pixels right of the matching
    ''' wide combo, and each pair keeps the same To minus From distance of 235.
    ''' </summary>
    Private Const C_ComboBoxX_From_Min As Integer = 355 'From名称コンボのX座標
    Private Const C_ComboBoxX_To_Min As Integer = 590 'To名称コンボのX座標
    Private Const C_ComboBoxWidth As Integer = 200 '名称コンボの横幅
    Private Const C_ComboBoxWidth_Min As Integer = 20 '名称コンボの横幅
    ''' <summary>
    ''' This single height of 20 serves both the wide and the narrow combos, since there is no _Min
    ''' height.
    ''' </summary>
    Private Const C_ComboBoxHeight As Integer = 20 '名称コンボの縦幅

#End Region

End Class
