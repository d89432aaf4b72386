'**************************************************************************************
'機能      :MT2511 リアル店別売上状況　起動処理・共通変数
'**************************************************************************************
Public Module MT2511Main

#Region "構造体定義"
    '画面項目定義
    Public Structure udt項目Data
        ''' <summary>
        ''' sub各項目定義変換処理 fills these members in this order from strData(1) to strData(18), so adding
        ''' or moving a member means changing that routine too.
        ''' </summary>
        Dim mstrName As String
        Dim mintFlag As Integer
        Dim mintKey As Integer
        Dim mintPosX As Integer
        Dim mintPosY As Integer
        Dim mintIndex As Integer
        Dim mintTabStop As Integer
        Dim mintHome As Integer
        Dim mintOrder As Integer
        Dim mintNoteFlag As Integer
        Dim mstrNoteContents As String
        Dim mintToTxtFlag As Integer
        Dim mlngInitFrom As Long
        Dim mlngInitTo As Long
        Dim mintNnsMaxByte As Integer
        Dim mintCopyFlag As Integer
        Dim mstrMemo1 As String
        Dim mstrMemo2 As String
    End Structure

    '帳票ヘッダー項目定義
    Public Structure udt帳票ヘッダー項目Data
        Dim mstrHeaderNm1 As String
        Dim mstrHeaderNm2 As String
        Dim mstrHeaderNm3 As String
        Dim mstrHeaderNm4 As String
        Dim mstrHeaderNm5 As String
        Dim mstrHeaderNm6 As String
        Dim mstrHeaderNm7 As String
        Dim mstrHeaderNm8 As String
        Dim mstrHeaderNm9 As String
        Dim mstrHeaderNm10 As String
        Dim mstrHeaderNm11 As String
        Dim mstrHeaderNm12 As String
        Dim mstrHeaderNm13 As String
        Dim mstrHeaderNm14 As String
        Dim mstrHeaderNm15 As String
        Dim mstrHeaderNm16 As String
        Dim mstrHeaderNm17 As String
        Dim mstrHeaderNm18 As String
        Dim mstrHeaderNm19 As String
        Dim mstrHeaderNm20 As String
        Dim mstrHeaderNm21 As String
        Dim mstrHeaderNm22 As String
        Dim mstrHeaderNm23 As String
        Dim mstrHeaderNm24 As String
        Dim mstrHeaderNm25 As String
        Dim mstrHeaderNm26 As String
        Dim mstrHeaderNm27 As String
        Dim mstrHeaderNm28 As String
        Dim mstrHeaderNm29 As String
        Dim mstrHeaderNm30 As String
    End Structure

    'ラジオボタン項目定義
    Public Structure udtラジオボタン項目Data
        Dim mintFlag As Integer
        Dim mstrGbxNm As String
        Dim mintRbnFlag1 As Integer
        Dim mstrSumNm1 As String
        Dim mstrRbnNm1 As String
        Dim mintRbnFlag2 As Integer
        Dim mstrSumNm2 As String
        Dim mstrRbnNm2 As String
        Dim mintRbnFlag3 As Integer
        Dim mstrSumNm3 As String
        Dim mstrRbnNm3 As String
        Dim mintRbnFlag4 As Integer
        Dim mstrSumNm4 As String
        Dim mstrRbnNm4 As String
        Dim mintLocationX As Integer
        Dim mintLocationY As Integer
        Dim mintSizeWidth As Integer
        Dim mintSizeHeight As Integer
    End Structure
#End Region

#Region "共通変数"
    Public gstrVER As String
    Public gstrPGMID As String
    Public gHeaderTitle As String
    Public gstrName As String                       '会社名
    Public gstrAPL_PATH As String                   'プログラムのフォルダ
    Public gstrIniPDF_PATH As String
    Public gstrPrinterNm As String

    Public gintIni会社 As Integer
    Public gintIni店舗 As Integer
    Public gintIni端末 As Integer
    ''' <summary>
    ''' When this is 99999, FncGet_Exec reads the store To field and the mouse handler may switch
    ''' off the store fields' exit checks; any other value limits every query to the From store
    ''' alone.
    ''' </summary>
    Public gintIni処理店舗 As Integer                '99999:全店舗
    Public gintIni担当Level As Integer
    Public gintIniSuperPassWord As Integer
    ''' <summary>
    ''' Only the startup default. FncGet_Exec replaces its local copy with the date typed in
    ''' txt日付From before querying.
    ''' </summary>
    Public gintSTART_Date As Integer                'yyyyMMdd
    ''' <summary>
    ''' Set by the F-key handler just before the print form opens, so that form can tell which
    ''' output was asked for.
    ''' </summary>
    Public gintPrintType As Integer                 '1:表示 2:即印字 3:ＰＤＦ
    Public glngIni担当者 As Long

    'Ｆキー色
    Public gcolB表示 As Color
    Public gcolF表示 As Color
    Public gcolB即印字 As Color
    Public gcolF即印字 As Color
    Public gcolBＰＤＦ As Color
    Public gcolFＰＤＦ As Color
    Public gcolBＣＳＶ As Color
    Public gcolFＣＳＶ As Color

    ''' <summary>
    ''' FncGet_Exec clears this table and then points the variable at a freshly sorted copy, so a
    ''' reference kept from before a run ends up holding an empty table.
    ''' </summary>
    Public gdtbMain As New DataTable
    Public gdtbTenpo As New DataTable
    Public blnFirstSyori As Boolean
    ''' <summary>
    ''' Both timer handlers do nothing until F12 has passed its error check and run the first
    ''' search, which sets this True.
    ''' </summary>
    Public blnSyoriGo As Boolean
    ''' <summary>
    ''' Row count from the last display. sub表示 compares against it to decide whether codes and names
    ''' must be rewritten.
    ''' </summary>
    Public intMainDTB_Count As Integer
    Public gcntFP As cntFkeyPanel.cntFkeyPanel

    ''' <summary>
    ''' Declared with upper bound 60, so it holds 61 entries, 0 to 60, indexed by intKmk.
    ''' </summary>
    Public gudt項目Data(60) As udt項目Data
    Public gudt帳票ヘッダー項目Data(1) As udt帳票ヘッダー項目Data
    Public gudtラジオボタン項目Data(2) As udtラジオボタン項目Data
    Public gPara基本明細(30) As Frm集計合計.udtPara

    Public gobjCommDB As clsCommDB.clsCommDB
    Public gobjTenpo As clsCommDB.clsTenpo
    Public gobjtanto As clsCommDB.clsTanto
    Public gobjSystm As clsCommDB.clsSystm
    Public gobjPassWord As FrmPassWord.FrmPassWord
    Public gFrmMs_Get As FrmMs_Get.FrmMs_Get
    Public gFrm集計合計 As Frm集計合計.Frm集計合計
#End Region

    ''' <summary>
    ''' Initialisation must finish before the form is created, because the form and its dialogs use
    ''' the shared objects set there.
    ''' </summary>
    Public Sub Main()
        Call subSystem_Init(Application.StartupPath)
        Application.Run(New mFrmMT2511)
    End Sub

    '**************************************************************************************
    '機能      :INIファイル（key=value）を読み込み、共通変数と共通オブジェクトを設定する
    '引数      :strAplPath  プログラムのフォルダ（INI\MT2511.iniを持つ）
    '**************************************************************************************
    Public Sub subSystem_Init(ByVal strAplPath As String)
        Dim dicIni As New Dictionary(Of String, String)

        gstrAPL_PATH = strAplPath
        gdtbMain = New DataTable
        gdtbTenpo = New DataTable
        ' Each line is split at its first "=", and both sides are trimmed, so "会社 = 1" stores key
        ' "会社" with value "1". Lines with no "=" or starting with "=" are skipped, and a repeated
        ' key keeps its last value. A missing INI file throws here.
        For Each strLine As String In System.IO.File.ReadAllLines(gstrAPL_PATH & "\INI\MT2511.ini")
            Dim intPos As Integer = strLine.IndexOf("="c)
            If intPos > 0 Then dicIni(strLine.Substring(0, intPos).Trim()) = strLine.Substring(intPos + 1).Trim()
        Next

        ' A missing key throws KeyNotFoundException, and a non-numeric value throws
        ' InvalidCastException, which stops startup.
        gintIni会社 = CInt(dicIni("会社"))
        gintIni店舗 = CInt(dicIni("店舗"))
        gintIni端末 = CInt(dicIni("端末"))
        glngIni担当者 = CLng(dicIni("担当者"))
        gintIni処理店舗 = CInt(dicIni("処理店舗"))
        gstrName = dicIni("会社名")
        ' Path.Combine returns the INI value unchanged when it is already absolute.
        ' CreateDirectory makes the folder if needed and does nothing if it exists.
        gstrIniPDF_PATH = System.IO.Path.Combine(gstrAPL_PATH, dicIni("PDF"))
        System.IO.Directory.CreateDirectory(gstrIniPDF_PATH)
        gintIniSuperPassWord = CInt(dicIni("パスワード"))

        gstrPGMID = "MT2511"
        ' Converted to an eight-digit integer in the same yyyyMMdd form the search uses for its
        ' date range.
        gintSTART_Date = CInt(Format(Now, "yyyyMMdd"))

        gcolB表示 = Color.LightSkyBlue
        gcolF表示 = Color.Black
        gcolB即印字 = Color.LightGreen
        gcolF即印字 = Color.Black
        gcolBＰＤＦ = Color.Khaki
        gcolFＰＤＦ = Color.Black
        gcolBＣＳＶ = Color.Plum
        gcolFＣＳＶ = Color.Black

        gobjCommDB = New clsCommDB.clsCommDB
        ' The file path is set on the shared connection object before any dependent object or form
        ' is built.
        gobjCommDB.mstrDB_File = System.IO.Path.Combine(gstrAPL_PATH, dicIni("DB"))
        ' Every helper and dialog below receives the same gobjCommDB, so they all share one
        ' database setting and message source.
        gobjTenpo = New clsCommDB.clsTenpo(gobjCommDB)
        gobjtanto = New clsCommDB.clsTanto(gobjCommDB)
        gobjSystm = New clsCommDB.clsSystm(gobjCommDB)
        gobjPassWord = New FrmPassWord.FrmPassWord
        gFrmMs_Get = New FrmMs_Get.FrmMs_Get(gobjCommDB)
        gFrm集計合計 = New Frm集計合計.Frm集計合計(gobjCommDB)
    End Sub

End Module
