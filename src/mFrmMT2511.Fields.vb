' Holds the form's constructor, its disposal of designer components, and fields shared across its
' partial files: per-row control arrays, a screen-definition XML path with an XmlSerializer for
' XmlData, a Shift_JIS encoding, key flags and record counters.
Imports System.Text

Partial Public Class mFrmMT2511
    Inherits System.Windows.Forms.Form

    '----------------------------------------------------------------------------------------

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is true, but the base Dispose call runs on
        ' every path.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。

#Region " Windows フォーム デザイナが生成したコード "

    ''' <summary>
    ''' A bound of 60 gives 61 flags, indices 0 to 60, the same upper bound as mintMax_項目.
    ''' </summary>
    Public mbln有効(60) As Boolean    'ADD 2012/02/20

    ''' <summary>
    ''' A bound of 45 gives each of these row arrays 46 slots, indices 0 to 45.
    ''' </summary>
    Private mtxtTenpo(45) As System.Windows.Forms.TextBox      ' テキストボックス コントロールの配列を宣言します。
    Private mtxtKOSU(45) As System.Windows.Forms.TextBox      ' テキストボックス コントロールの配列を宣言します。
    Private mlblNAME(45) As System.Windows.Forms.Label      ' ラベル コントロールの配列を宣言します。
    ' テキストボックス コントロールの配列を宣言します。
    Private mtxtKyaku(45) As System.Windows.Forms.TextBox

    ' テキストボックス コントロールの配列を宣言します。
    Private mtxtKingaku(45) As System.Windows.Forms.TextBox

    Private mintMax_項目 As Integer = 60
    Private mstr画面定義_File As String = "\INI\MT2511_リアル店別売上状況.xml"
    Private Shift_JIS As Encoding = Encoding.GetEncoding("Shift_JIS")
    Public mXml画面定義 As New XmlData

    'XmlSerializer オブジェクトを作成する
    Private serializer As New System.Xml.Serialization.XmlSerializer(GetType(XmlData))

    ''' <summary>
    ''' Fields initialize in declaration order, so mintMax_項目 is already 60 here and this array gets
    ''' 61 slots.
    ''' </summary>
    Dim cntTextBox(mintMax_項目) As System.Windows.Forms.TextBox ' テキストボックス コントロールの配列を宣言します。
    Dim Fkey(24) As Boolean

    Dim mconCONTROL As Control = New Control()  '20120801 呼出元を記録する

    Dim mdecRec_Cnt As Decimal = 0
    Dim mdecRec_Cnt_M As Decimal = 0
    Dim mdecRec_Cnt_T As Decimal = 0

    Dim mintHomeFlag As Integer = 0

#End Region

End Class
