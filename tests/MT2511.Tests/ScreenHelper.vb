Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'**************************************************************************************
'機能      :画面を動かすテストの補助（試験用の設定・データ、キー操作、モーダル画面への応答）
'**************************************************************************************
Public Module ScreenHelper

    ''' <summary>
    ''' Set by subSetup to a new temporary folder on each call, and fncDB_File and the tests build
    ''' their paths from it, so subSetup must run before either is used.
    ''' </summary>
    Public mstrAplPath As String
    ''' <summary>
    ''' The timer tick fills this and subSetup clears it, so tests can check it with Assert.Contains
    ''' against the messages of their own run only.
    ''' </summary>
    Public mlstMsg As New List(Of String)                   '表示されたMsgBoxのテキスト
    ''' <summary>
    ''' Answers are used first in, first out, one per tick that finds a modal form which is not a
    ''' message box; any left over stay queued until the next subSetup clears them.
    ''' </summary>
    Private mqueAnswer As New Queue(Of Action(Of Form))     '次に開くモーダル画面への応答
    ''' <summary>
    ''' The module keeps this across setups, and its ticks run on the UI thread only while messages
    ''' are pumped, for example inside subPump or a modal loop.
    ''' </summary>
    Private WithEvents mtmrAnswer As Timer

    '設定ファイルとデータの試験用コピーを作り、プログラムの起動処理で共通変数を設定する
    Public Sub subSetup(Optional ByVal strTanto As String = "1", Optional ByVal strShori As String = "99999")
        ' The master copies of the INI, screen definition and DB files are read from the test
        ' output folder.
        Dim strBase As String = AppDomain.CurrentDomain.BaseDirectory
        ' A GUID without hyphens gives each setup its own folder, so tests never share or
        ' overwrite each other's copied files.
        mstrAplPath = Path.Combine(Path.GetTempPath(), "MT2511Test_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(mstrAplPath, "INI"))
        Directory.CreateDirectory(Path.Combine(mstrAplPath, "DB"))
        File.Copy(Path.Combine(strBase, "INI", "MT2511_リアル店別売上状況.xml"), Path.Combine(mstrAplPath, "INI", "MT2511_リアル店別売上状況.xml"))
        File.Copy(Path.Combine(strBase, "DB", "MT2511DB.xml"), fncDB_File())
        Dim strIni As New List(Of String)
        For Each strLine As String In File.ReadAllLines(Path.Combine(strBase, "INI", "MT2511.ini"))
            ' Lines are matched by prefix and every other line is copied unchanged; with the
            ' defaults the lines become "担当者=1" and "処理店舗=99999", and if a prefix is absent no
            ' line is added.
            If strLine.StartsWith("担当者=") Then strLine = "担当者=" & strTanto
            If strLine.StartsWith("処理店舗=") Then strLine = "処理店舗=" & strShori
            strIni.Add(strLine)
        Next
        File.WriteAllLines(Path.Combine(mstrAplPath, "INI", "MT2511.ini"), strIni)
        mlstMsg.Clear()
        mqueAnswer.Clear()
        ' The Nothing check means only one timer is ever started, however many times setup runs.
        If mtmrAnswer Is Nothing Then
            mtmrAnswer = New Timer With {.Interval = 100}
            mtmrAnswer.Start()
        End If
        ' Called last, so the copied and rewritten files already exist in the folder passed to it.
        subSystem_Init(mstrAplPath)
    End Sub

    Public Function fncDB_File() As String
        Return Path.Combine(mstrAplPath, "DB", "MT2511DB.xml")
    End Function

    '画面を開き、起動処理（Shown）が終わるまで待つ
    Public Function fncOpen() As mFrmMT2511
        Dim frm As New mFrmMT2511
        frm.Show()
        ' Pumping for 800 ms lets the Shown handling run, and the timer can answer any message box
        ' raised during startup within that time.
        subPump(800)
        Return frm
    End Function

    Public Sub subPump(ByVal intMs As Integer)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        ' The wait ends on elapsed time, not when the work is done, with a 10 ms sleep between
        ' each round of DoEvents.
        Do While sw.ElapsedMilliseconds < intMs
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Public Sub subAnswer(ByVal act As Action(Of Form))
        mqueAnswer.Enqueue(act)
    End Sub

    'MsgBoxはテキストを記録して閉じ、その他のモーダル画面には登録順に応答する
    Private Sub mtmrAnswer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mtmrAnswer.Tick
        Dim frmTop As Form = Nothing
        ' The loop keeps the last visible modal form in OpenForms and treats it as the one to
        ' answer.
        For Each frm As Form In Application.OpenForms
            If frm.Visible AndAlso frm.Modal Then frmTop = frm
        Next
        If frmTop Is Nothing Then Exit Sub
        If frmTop.GetType().Name = "MessageBoxForm" Then
            ' The text is read from the non-public instance field "msgbox_text" and the box is
            ' then closed, so message boxes never use up queued answers.
            mlstMsg.Add(CStr(frmTop.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frmTop)))
            frmTop.Close()
        ElseIf mqueAnswer.Count > 0 Then
            mqueAnswer.Dequeue()(frmTop)
        End If
    End Sub

    Public Function fncFind(Of T As Control)(ByVal ctl As Control, ByVal strName As String) As T
        ' Searches all nested controls and takes the first match; no match throws an index error,
        ' and a control of the wrong type throws InvalidCastException.
        Return CType(ctl.Controls.Find(strName, True)(0), T)
    End Function

    '非公開のメソッドを呼ぶ（キーイベント・タイマーの処理）
    Public Sub subCall(ByVal obj As Object, ByVal strMethod As String, ByVal ParamArray objArgs() As Object)
        Dim typ As Type = obj.GetType()
        Dim mth As MethodInfo = Nothing
        ' Walks up the base types because GetMethod with these flags does not return private
        ' methods declared on a base class; if no type has the method, typ becomes Nothing and the
        ' next lookup throws.
        Do While mth Is Nothing
            mth = typ.GetMethod(strMethod, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
            typ = typ.BaseType
        Loop
        mth.Invoke(obj, objArgs)
    End Sub

    'ファンクションキーを押す
    Public Sub subFkey(ByVal frm As Form, ByVal intKey As Integer)
        ' Sends the key number to the key panel named "CntFP", then pumps for 200 ms so the
        ' resulting work and any dialogs can run.
        fncFind(Of cntFkeyPanel.cntFkeyPanel)(frm, "CntFP").cntFkey_Down_Chk(intKey)
        subPump(200)
    End Sub

    'キー表示（lblKey1～12）のテキストと有効
    Public Function fncKey(ByVal frm As Form, ByVal intI As Integer) As Label
        ' intI 1 to 12 maps to lblKey1 to lblKey12.
        Return fncFind(Of Label)(frm, "lblKey" & intI)
    End Function

    Public Function fncPanelMsg(ByVal frm As Form) As String
        Return fncFind(Of Label)(frm, "lblMsg").Text
    End Function

    Public Function fncHeader(ByVal frm As Form, ByVal intI As Integer) As String
        Return fncFind(Of Label)(frm, "lblHP" & intI).Text
    End Function

    'マスター検索画面で指定コードを選んでOK
    Public Function fncPick(ByVal lngCD As Long) As Action(Of Form)
        Return Sub(frm As Form)
                   Dim lvw As ListView = fncFind(Of ListView)(frm, "lvwList")
                   For Each itm As ListViewItem In lvw.Items
                       ' Selects only the items whose text equals the code as a decimal string,
                       ' for example 12 matches "12", and deselects all others.
                       itm.Selected = (itm.Text = lngCD.ToString())
                   Next
                   ' OK is pressed even when no item matched.
                   fncFind(Of Button)(frm, "btnOK").PerformClick()
               End Sub
    End Function

    'パスワード画面に入力してOK
    Public Function fncPassWord(ByVal strPass As String) As Action(Of Form)
        Return Sub(frm As Form)
                   ' The text is set directly, so no key events are raised.
                   fncFind(Of TextBox)(frm, "txtPassWord").Text = strPass
                   fncFind(Of Button)(frm, "btnOK").PerformClick()
               End Sub
    End Function

End Module
