' Positions, labels and enables the date, time and store-range input controls from per-item layout
' rows in gudt項目Data, and declares a structure of string fields, one per possible screen item. Row
' 0 supplies the report header title, and rows 1 to 3 drive the three control groups. Each group
' is placed relative to its row's X and Y with fixed column offsets. The store group also depends
' on gintIni処理店舗: 99999 lets the user enter a range, and any other value locks the screen to that
' single store.
Partial Public Class mFrmMT2511
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' XMLファイルのレイアウトデータ
    ''' </summary>
    ''' <remarks></remarks>
    Public Structure XmlData
        Dim Xml名称 As String
        Dim Xmlタイトル As String
        Dim Xml日付 As String
        Dim Xml時間 As String
        Dim Xml店舗 As String
        Dim Xml大分類 As String
        Dim Xml分類 As String
        Dim Xml部門 As String
        Dim Xml仕入 As String
        Dim Xmlメーカー As String
        Dim Xmlクラス As String
        Dim Xml商品 As String
        Dim Xml担当 As String
        Dim Xml顧客 As String
        Dim Xml客層 As String
        Dim Xml酒級 As String
        Dim Xmlレジ番号 As String
        Dim Xml棚番号 As String
        Dim Xml端末番号 As String
        Dim Xml区分 As String
        Dim Xml振替区分 As String
        Dim Xml伝票番号 As String
        Dim Xml特売 As String
        Dim Xml委託 As String
        Dim Xml移動先店舗 As String
        Dim Xml年月 As String
        Dim Xml伝票日付 As String
        Dim Xml入荷日付 As String
        Dim Xml発注日付 As String
        Dim Xmlダミー1 As String
        Dim Xmlダミー2 As String
        Dim Xmlダミー3 As String
        Dim Xml帳票ヘッダー As String
        Dim Xmlラジオボタン1 As String
        Dim Xmlラジオボタン2 As String
        Dim Xmlプリンター As String
    End Structure


#Region " 画面項目ｾｯﾄ処理 "
    '********************************************************************
    '処理概要  : 画面項目のセット処理
    '戻り説明  :
    '*********************************************************************
    Private Sub sub画面項目セット処理()
        Dim j As Integer

        ' Row 0 holds no control layout; its first memo field, right-trimmed, becomes the global
        ' report header title.
        gHeaderTitle = RTrim(gudt項目Data(0).mstrMemo1)

        ' "/" yields a Double, and the limit is rounded to Integer with banker's rounding: 6 gives
        ' 3, 5 (2.5) gives 2, 7 (3.5) gives 4.
        For j = 1 To (mintMax_項目 / 2)
            ' Rows above 3 fall through with no layout.
            Select Case j
                ' Row 1 is the date. The label sits at the row's X and the textbox C_Left_A to its
                ' right; both Tops get +6 from the row's Y, as in every group here.
                Case 1
                    If gudt項目Data(j).mintFlag = 1 Then

                        Me.lbl日付.Left = gudt項目Data(j).mintPosX
                        Me.txt日付From.Left = gudt項目Data(j).mintPosX + C_Left_A
                        Me.lbl日付.Top = gudt項目Data(j).mintPosY + 6
                        Me.txt日付From.Top = gudt項目Data(j).mintPosY + 6
                        Me.txt日付From.TabIndex = gudt項目Data(j).mintIndex
                        Me.txt日付From.TabStop = gudt項目Data(j).mintTabStop
                        Me.lbl日付.Text = gudt項目Data(j).mstrName

                        Me.lbl日付.Visible = True
                        Me.txt日付From.Visible = True
                        Me.lbl日付.Enabled = True
                        Me.txt日付From.Enabled = True
                        Me.txt日付From.ReadOnly = False
                        ' Pre-fills the start date as an eight-digit number split by slashes, so
                        ' 12345678 shows as 1234/56/78.
                        Me.txt日付From.Text = Format(gintSTART_Date, "0000/00/00")

                    End If

                ' Row 2 is the time. It is laid out like the date, but the box is read-only and
                ' starts empty, so the user cannot type a time here.
                Case 2
                    If gudt項目Data(j).mintFlag = 1 Then

                        Me.lbl時間.Left = gudt項目Data(j).mintPosX
                        Me.txt時間From.Left = gudt項目Data(j).mintPosX + C_Left_A
                        Me.lbl時間.Top = gudt項目Data(j).mintPosY + 6
                        Me.txt時間From.Top = gudt項目Data(j).mintPosY + 6
                        Me.txt時間From.TabIndex = gudt項目Data(j).mintIndex
                        Me.txt時間From.TabStop = gudt項目Data(j).mintTabStop
                        Me.lbl時間.Text = gudt項目Data(j).mstrName

                        Me.lbl時間.Visible = True
                        Me.txt時間From.Visible = True
                        Me.lbl時間.Enabled = True
                        Me.txt時間From.Enabled = True
                        Me.txt時間From.ReadOnly = True
                        Me.txt時間From.Text = ""

                    End If

                Case 3
                    If gudt項目Data(j).mintFlag = 1 Then                             '項目使用ﾌﾗｸﾞ=ON

                        Me.lbl店舗.Left = gudt項目Data(j).mintPosX                          '始点X座標
                        Me.txt店舗From.Left = gudt項目Data(j).mintPosX + C_Left_A                      '始点X座標
                        Me.lbl店舗から.Left = gudt項目Data(j).mintPosX + C_Left_B  '始点X座標
                        Me.txt店舗To.Left = gudt項目Data(j).mintPosX + C_Left_C                      '終点X座標

                        Me.lbl店舗.Top = gudt項目Data(j).mintPosY + 6
                        Me.txt店舗From.Top = gudt項目Data(j).mintPosY + 6
                        Me.lbl店舗から.Top = gudt項目Data(j).mintPosY + 6
                        Me.txt店舗To.Top = gudt項目Data(j).mintPosY + 6
                        lbl店舗NmFrom.Left = gudt項目Data(j).mintPosX + C_Left_A
                        lbl店舗NmTo.Left = gudt項目Data(j).mintPosX + C_Left_C
                        lbl店舗Note.Left = gudt項目Data(j).mintPosX + C_Left_A
                        lbl店舗NmFrom.Top = gudt項目Data(j).mintPosY + 34
                        lbl店舗NmTo.Top = gudt項目Data(j).mintPosY + 34
                        lbl店舗Note.Top = gudt項目Data(j).mintPosY + 34

                        Me.cbo店舗From.Top = gudt項目Data(j).mintPosY + 6
                        Me.cbo店舗To.Top = gudt項目Data(j).mintPosY + 6
                        cbo店舗From.Left = gudt項目Data(j).mintPosX + C_Left_E
                        cbo店舗To.Left = gudt項目Data(j).mintPosX + C_Left_F

                        ' mTxtBox gets the From box only when the row's tab index matches the
                        ' value expected for the mode: 1 when every store may be chosen (99999), 3
                        ' when a single store is fixed. Otherwise it is left unchanged.
                        If gintIni処理店舗 = 99999 Then
                            If gudt項目Data(j).mintIndex = 1 Then                          'INIﾌｧｲﾙに設定されている初期ｲﾝﾃﾞｯｸｽ値

                                mTxtBox = txt店舗From
                            End If
                        Else
                            If gudt項目Data(j).mintIndex = 3 Then                          'INIﾌｧｲﾙに設定されている初期ｲﾝﾃﾞｯｸｽ値
                                mTxtBox = txt店舗From
                            End If
                        End If

                        Me.txt店舗From.TabIndex = gudt項目Data(j).mintIndex                          'INIﾌｧｲﾙに設定されているﾀﾌﾞｲﾝﾃﾞｯｸｽ値
                        Me.txt店舗From.TabStop = gudt項目Data(j).mintTabStop
                        ' The To box takes the next tab index, so tabbing moves from From to To;
                        ' with index 3 the To box gets 4.
                        Me.txt店舗To.TabIndex = gudt項目Data(j).mintIndex + 1            'INIﾌｧｲﾙに設定されているﾀﾌﾞｲﾝﾃﾞｯｸｽ値
                        Me.txt店舗To.TabStop = gudt項目Data(j).mintTabStop

                        Me.lbl店舗.Text = gudt項目Data(j).mstrName
                        Me.lbl店舗.Visible = True
                        Me.lbl店舗NmFrom.Visible = True
                        Me.txt店舗From.Visible = True
                        Me.cbo店舗From.Visible = True
                        Me.lbl店舗.Enabled = True
                        Me.lbl店舗NmFrom.Enabled = True
                        Me.txt店舗From.Enabled = True
                        Me.cbo店舗From.Enabled = True
                        ' Only the From side is enabled unconditionally, and the To side appears
                        ' only when the To flag is set. Nothing in this method hides a control
                        ' when a flag is 0.
                        If gudt項目Data(j).mintToTxtFlag = 1 Then                       'ToTxtﾌﾗｸﾞ=ON

                            Me.lbl店舗NmTo.Visible = True
                            Me.lbl店舗から.Visible = True
                            Me.txt店舗To.Visible = True
                            Me.cbo店舗To.Visible = True
                            Me.lbl店舗NmTo.Enabled = True
                            Me.lbl店舗から.Enabled = True
                            Me.txt店舗To.Enabled = True
                            Me.cbo店舗To.Enabled = True

                        End If
                        ' When a note is configured, the note text replaces both store-name
                        ' labels, and it sits on the same line below the boxes.
                        If gudt項目Data(j).mintNoteFlag = 1 Then                        '注釈ﾌﾗｸﾞ=ON

                            Me.lbl店舗Note.Visible = True
                            Me.lbl店舗Note.Enabled = True

                            Me.lbl店舗Note.Text = gudt項目Data(j).mstrNoteContents

                            Me.lbl店舗NmFrom.Visible = False
                            Me.lbl店舗NmFrom.Enabled = False

                            Me.lbl店舗NmTo.Visible = False
                            Me.lbl店舗NmTo.Enabled = False
                        End If
                        ' Runs after the flag blocks, so a fixed store overrides them: the To box,
                        ' the combos and the から label are hidden even when the To flag showed
                        ' them.
                        If gintIni処理店舗 = 99999 Then
                            ' The initial range comes from the row's configured From and To
                            ' values.
                            Me.txt店舗From.Text = gudt項目Data(j).mlngInitFrom                          'INIﾌｧｲﾙに設定されている初期値
                            Me.txt店舗To.Text = gudt項目Data(j).mlngInitTo                              'INIﾌｧｲﾙに設定されている初期値
                        Else
                            ' In fixed-store mode both boxes hold the same store code and the From
                            ' box is disabled. Its name is looked up once here, since the user
                            ' cannot change it.
                            Me.txt店舗From.Enabled = False
                            Me.cbo店舗From.Visible = False
                            Me.txt店舗To.Visible = False
                            Me.cbo店舗To.Visible = False
                            Me.lbl店舗NmTo.Visible = False
                            Me.lbl店舗から.Visible = False
                            Me.txt店舗From.Text = gintIni処理店舗                          'INIﾌｧｲﾙに設定されている初期値
                            Me.txt店舗To.Text = gintIni処理店舗                              'INIﾌｧｲﾙに設定されている初期値

                            lbl店舗NmFrom.Text = fncTenpo_Nm_Get(txt店舗From.Text)
                        End If

                        ' Both boxes get the same byte limit and character limit from the row, so
                        ' a limit of 5 caps each box at 5 characters.
                        Me.txt店舗From.NnsMaxByte = gudt項目Data(j).mintNnsMaxByte
                        Me.txt店舗To.NnsMaxByte = gudt項目Data(j).mintNnsMaxByte

                        Me.txt店舗From.MaxLength = gudt項目Data(j).mintNnsMaxByte
                        Me.txt店舗To.MaxLength = gudt項目Data(j).mintNnsMaxByte

                    End If

            End Select
        Next
    End Sub
#End Region

End Class
