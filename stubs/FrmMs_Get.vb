'**************************************************************************************
' スタブ: 共通マスター検索画面（FrmMs_Get）の代替。
' mintInMaster 3:店舗マスタ 14:担当者マスタ のコードと名称を一覧し、選択結果を返す。
'**************************************************************************************
Namespace FrmMs_Get

    Public Class FrmMs_Get
        Inherits FrmModal

        Public mintInMaster As Integer
        Public mintInKaisya As Integer
        Public mblnInCond1_Flag As Boolean
        Public mstrInCond1_Name As String = ""
        Public mlngInCond1_From As Long
        Public mlngInCond1_To As Long
        Public mblnInCond2_Flag As Boolean
        Public mstrInCond2_Name As String = ""
        Public mlngInCond2_From As Long
        Public mlngInCond2_To As Long

        Public mblnOutFlag As Boolean
        Public mlngOutCD As Long
        Public mstrOutNM As String = ""

        Private mobjCommDB As clsCommDB.clsCommDB
        Private lblCond As New Label With {.Name = "lblCond", .Dock = DockStyle.Top}
        Private WithEvents lvwList As New ListView With {.Name = "lvwList", .View = View.Details, .FullRowSelect = True,
                                                         .MultiSelect = False, .HideSelection = False, .Dock = DockStyle.Fill}
        Private WithEvents btnOK As New Button With {.Name = "btnOK", .Text = "OK", .Dock = DockStyle.Right}
        Private WithEvents btnCancel As New Button With {.Name = "btnCancel", .Text = "キャンセル", .Dock = DockStyle.Right}

        Public Sub New(ByVal objCommDB As clsCommDB.clsCommDB)
            mobjCommDB = objCommDB
            Text = "マスター検索"
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(360, 440)
            KeyPreview = True
            lvwList.Columns.Add("コード", 80, HorizontalAlignment.Right)
            lvwList.Columns.Add("名称", 240)
            Dim pnlButton As New Panel With {.Dock = DockStyle.Bottom, .Height = 30}
            pnlButton.Controls.Add(btnOK)
            pnlButton.Controls.Add(btnCancel)
            Controls.Add(lvwList)
            Controls.Add(lblCond)
            Controls.Add(pnlButton)
        End Sub

        '表示の度にマスターを読み込む
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Not Visible Then Exit Sub
            mblnOutFlag = False
            lblCond.Visible = mblnInCond1_Flag
            lblCond.Text = mstrInCond1_Name & If(mblnInCond2_Flag, "  " & mstrInCond2_Name, "")
            Dim strTable As String = If(mintInMaster = 14, "TANTO", "TENPO")
            lvwList.Items.Clear()
            For Each drw As DataRow In mobjCommDB.fncDB_Read().Tables(strTable).Select("", "CD")
                Dim lngCD As Long = CLng(drw("CD"))
                If CInt(drw("KAISYA")) <> mintInKaisya Then Continue For
                If Not fncCond_Chk(lngCD, mlngInCond1_From, mlngInCond1_To) Then Continue For
                If Not fncCond_Chk(lngCD, mlngInCond2_From, mlngInCond2_To) Then Continue For
                lvwList.Items.Add(New ListViewItem(New String() {lngCD.ToString(), CStr(drw("NM"))}))
            Next
            If lvwList.Items.Count > 0 Then
                lvwList.Items(0).Selected = True
                lvwList.Items(0).Focused = True
            End If
            lvwList.Focus()
        End Sub

        'From～Toが0～0以外なら範囲内のコードのみ
        Private Function fncCond_Chk(ByVal lngCD As Long, ByVal lngFrom As Long, ByVal lngTo As Long) As Boolean
            Return (lngFrom = 0 AndAlso lngTo = 0) OrElse (lngCD >= lngFrom AndAlso lngCD <= lngTo)
        End Function

        Private Sub subPick()
            If lvwList.SelectedItems.Count = 0 Then Exit Sub
            mlngOutCD = CLng(lvwList.SelectedItems(0).SubItems(0).Text)
            mstrOutNM = lvwList.SelectedItems(0).SubItems(1).Text
            mblnOutFlag = True
            DialogResult = DialogResult.OK
        End Sub

        Private Sub FrmMs_Get_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
            If e.KeyCode = Keys.Enter Then
                e.Handled = True
                subPick()
            ElseIf e.KeyCode = Keys.Escape Then
                mblnOutFlag = False
                DialogResult = DialogResult.Cancel
            End If
        End Sub

        Private Sub lvwList_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lvwList.DoubleClick
            subPick()
        End Sub

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
            subPick()
        End Sub

        Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
            mblnOutFlag = False
            DialogResult = DialogResult.Cancel
        End Sub

    End Class

End Namespace
