' Stand-ins for the company's dialog library (not the original code): the password dialog, the
' master search, the postal registration and the supplier output. Rows come from the database
' through the data stand-ins.
Imports System.IO
Imports System.Linq

Namespace frmPassWord

    ' Password dialog: a masked box; Enter or OK puts the number typed into mintPassWord.
    Public Class mFrmPassWord
        Inherits Form

        Public mintPassWord As Integer

        Private ReadOnly txtPassWord As New TextBox With {.Name = "txtPassWord", .UseSystemPasswordChar = True, .Location = New Point(12, 12)}
        Private ReadOnly btnOK As New Button With {.Name = "btnOK", .Text = "OK", .Location = New Point(130, 10)}

        Public Sub New()
            Text = "パスワード"
            ClientSize = New Size(220, 44)
            StartPosition = FormStartPosition.CenterScreen
            Controls.AddRange({txtPassWord, btnOK})
            AcceptButton = btnOK
            AddHandler btnOK.Click, Sub()
                                        mintPassWord = CInt(Val(txtPassWord.Text))
                                        Close()
                                    End Sub
        End Sub

        Protected Overrides Sub OnShown(ByVal e As EventArgs)
            mintPassWord = 0
            txtPassWord.Text = ""
            txtPassWord.Focus()
            MyBase.OnShown(e)
        End Sub

    End Class

End Namespace

Namespace frmMs_Get

    ' Master search: code and name of the rows of master mintInMaster (8 and 81 suppliers,
    ' 14 staff, 24 postal codes) of company mintInKaisya; up to two conditions narrow the codes.
    Public Class mFrmMs_Get
        Inherits Form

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
        Public mstrOutNM2 As String = ""

        Private ReadOnly lstRows As New ListBox With {.Name = "lstRows", .Dock = DockStyle.Fill}
        Private ReadOnly pnlCond As New Panel With {.Dock = DockStyle.Top, .Height = 56}
        Private ReadOnly lblCond(1) As Label
        Private ReadOnly txtCond(1) As TextBox
        Private ReadOnly btnOK As New Button With {.Name = "btnOK", .Text = "OK", .Dock = DockStyle.Bottom}
        Private mdtRows As DataTable
        Private mctlOpener As Control

        Public Sub New()
            Text = "検索"
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(480, 400)
            KeyPreview = True
            For i As Integer = 0 To 1
                lblCond(i) = New Label With {.Location = New Point(8, 6 + i * 26), .AutoSize = True}
                txtCond(i) = New TextBox With {.Name = "txtCond" & (i + 1), .Location = New Point(120, 4 + i * 26)}
                AddHandler txtCond(i).TextChanged, Sub() subFill()
                pnlCond.Controls.AddRange({lblCond(i), txtCond(i)})
            Next
            Controls.AddRange({lstRows, pnlCond, btnOK})
            AddHandler btnOK.Click, Sub() subPick()
            AddHandler lstRows.DoubleClick, Sub() subPick()
        End Sub

        ' As a modal dialog on Windows, gives the focus back to the control of the form that opened
        ' it before ShowDialog returns (the form moves on from there).
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            Dim frmOpener As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f IsNot Me AndAlso f.Visible)
            mctlOpener = If(frmOpener Is Nothing, Nothing, frmOpener.ActiveControl)
            MyBase.OnLoad(e)
        End Sub

        Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
            MyBase.OnFormClosed(e)
            If mctlOpener IsNot Nothing Then mctlOpener.Focus()
        End Sub

        Protected Overrides Sub OnShown(ByVal e As EventArgs)
            mblnOutFlag = False
            Dim blnFlag() As Boolean = {mblnInCond1_Flag, mblnInCond2_Flag}
            Dim strName() As String = {mstrInCond1_Name, mstrInCond2_Name}
            For i As Integer = 0 To 1
                lblCond(i).Text = strName(i)
                lblCond(i).Visible = blnFlag(i)
                txtCond(i).Visible = blnFlag(i)
                txtCond(i).Text = ""
            Next
            pnlCond.Visible = mblnInCond1_Flag OrElse mblnInCond2_Flag
            Select Case mintInMaster
                Case 14
                    mdtRows = clsCommDB.clsCommDB.Query("SELECT cd, nm, '' FROM tanto WHERE kaisya = @p0 ORDER BY cd", mintInKaisya)
                Case 24
                    mdtRows = clsCommDB.clsCommDB.Query("SELECT cd, nm1, nm2 FROM zipmf ORDER BY cd")
                Case Else
                    mdtRows = clsCommDB.clsCommDB.Query("SELECT cd, nm, '' FROM siire WHERE kaisya = @p0 ORDER BY cd", mintInKaisya)
            End Select
            subFill()
            lstRows.Focus()
            MyBase.OnShown(e)
        End Sub

        ' Lists the rows whose code is within each set condition's range (where one is given) and
        ' begins with its text.
        Private Sub subFill()
            If mdtRows Is Nothing Then Exit Sub
            Dim blnFlag() As Boolean = {mblnInCond1_Flag, mblnInCond2_Flag}
            Dim lngFrom() As Long = {mlngInCond1_From, mlngInCond2_From}
            Dim lngTo() As Long = {mlngInCond1_To, mlngInCond2_To}
            lstRows.Items.Clear()
            For Each row As DataRow In mdtRows.Rows
                Dim lngCD As Long = CLng(row(0))
                Dim blnShow As Boolean = True
                For i As Integer = 0 To 1
                    If blnFlag(i) AndAlso (lngTo(i) > 0 AndAlso (lngCD < lngFrom(i) OrElse lngCD > lngTo(i)) OrElse
                                           Not CStr(lngCD).StartsWith(txtCond(i).Text.Trim)) Then blnShow = False
                Next
                If blnShow Then lstRows.Items.Add(New ListRow(row))
            Next
            If lstRows.Items.Count > 0 Then lstRows.SelectedIndex = 0
        End Sub

        Private Sub subPick()
            Dim row As ListRow = TryCast(lstRows.SelectedItem, ListRow)
            If row Is Nothing Then Exit Sub
            mblnOutFlag = True
            mlngOutCD = CLng(row.Row(0))
            mstrOutNM = CStr(row.Row(1))
            mstrOutNM2 = CStr(row.Row(2))
            Close()
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter Then subPick()
            If e.KeyCode = Keys.Escape Then Close()
        End Sub

        Private Class ListRow
            Public ReadOnly Row As DataRow
            Public Sub New(ByVal r As DataRow)
                Row = r
            End Sub
            Public Overrides Function ToString() As String
                Return Row(0).ToString & "  " & Row(1).ToString & " " & Row(2).ToString
            End Function
        End Class

    End Class

End Namespace

Namespace frm郵便

    ' Postal registration: registers intZip_CD with the two address lines typed.
    Public Class mFrm郵便
        Inherits Form

        Public intMODE As Integer
        Public intZip_CD As Integer
        Public strZip_Name_1 As String = ""
        Public strZip_Name_2 As String = ""

        Private ReadOnly lblZip As New Label With {.Name = "lblZip", .Location = New Point(8, 8), .AutoSize = True}
        Private ReadOnly txtName1 As New TextBox With {.Name = "txtName1", .Location = New Point(8, 34), .Width = 300}
        Private ReadOnly txtName2 As New TextBox With {.Name = "txtName2", .Location = New Point(8, 60), .Width = 300}
        Private ReadOnly btnOK As New Button With {.Name = "btnOK", .Text = "登録", .Location = New Point(8, 90)}
        Private ReadOnly btnCancel As New Button With {.Name = "btnCancel", .Text = "取消", .Location = New Point(100, 90)}

        Public Sub New()
            Text = "郵便番号登録"
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(320, 124)
            Controls.AddRange({lblZip, txtName1, txtName2, btnOK, btnCancel})
            CancelButton = btnCancel
            AddHandler btnCancel.Click, Sub() Close()
            AddHandler btnOK.Click, Sub() subRegister()
        End Sub

        Protected Overrides Sub OnShown(ByVal e As EventArgs)
            lblZip.Text = "郵便番号: " & Format(intZip_CD, "000-0000")
            txtName1.Text = strZip_Name_1
            txtName2.Text = strZip_Name_2
            MyBase.OnShown(e)
        End Sub

        Private Sub subRegister()
            If intMODE = 1 Then
                Dim objZIP As New clsZIPMF.clsZIPMF
                objZIP.mudtZIPMF(0).mintCD = intZip_CD
                objZIP.mudtZIPMF(0).mstrNM1 = txtName1.Text.Trim
                objZIP.mudtZIPMF(0).mstrNM2 = txtName2.Text.Trim
                If Not objZIP.fnc郵便番号_新規() Then
                    MsgBox("郵便番号を登録できませんでした。")
                    Exit Sub
                End If
            End If
            strZip_Name_1 = txtName1.Text.Trim
            strZip_Name_2 = txtName2.Text.Trim
            Close()
        End Sub

    End Class

End Namespace

Namespace frmSIIRE_Out

    ' Supplier output. Mode 0 with mbln選択: the supplier pick list (the master search on
    ' suppliers). Mode 1: the supplier master of company mintInKaisya written to a CSV file.
    Public Class mFrmSIIRE_OUT
        Inherits frmMs_Get.mFrmMs_Get

        Public mintInMode As Integer
        Public mbln選択 As Boolean
        Public mblnIn有効(65) As Boolean
        Public mudtItemNM(65) As String

        Private ReadOnly txtPath As New TextBox With {.Name = "txtPath", .Location = New Point(8, 8), .Width = 460}
        Private ReadOnly btnOut As New Button With {.Name = "btnOut", .Text = "出力", .Location = New Point(8, 36)}

        Protected Overrides Sub OnShown(ByVal e As EventArgs)
            If mintInMode <> 1 Then
                MyBase.OnShown(e)
                Exit Sub
            End If
            Text = "仕入先マスタ 出力"
            Controls.Clear()
            Controls.AddRange({txtPath, btnOut})
            txtPath.Text = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SIIRE_" & mintInKaisya & ".csv")
            AddHandler btnOut.Click, Sub() subOutput()
        End Sub

        ' A header of the item names, then a row per supplier, for each item from 2 that is on and
        ' named; item i is column i - 1 of table siire.
        Private Sub subOutput()
            Dim dt As DataTable = clsCommDB.clsCommDB.Query("SELECT * FROM siire WHERE kaisya = @p0 ORDER BY cd", mintInKaisya)
            Dim intItems As New List(Of Integer)
            For i As Integer = 2 To 65
                If mblnIn有効(i) AndAlso Not String.IsNullOrEmpty(mudtItemNM(i)) Then intItems.Add(i)
            Next
            Using sw As New StreamWriter(txtPath.Text, False, System.Text.Encoding.GetEncoding("Shift_JIS"))
                sw.WriteLine(String.Join(",", intItems.ConvertAll(Function(i) mudtItemNM(i))))
                For Each row As DataRow In dt.Rows
                    sw.WriteLine(String.Join(",", intItems.ConvertAll(Function(i) row(i - 1).ToString)))
                Next
            End Using
            MsgBox(dt.Rows.Count & " 件を出力しました。" & vbCrLf & txtPath.Text)
            Close()
        End Sub

    End Class

End Namespace
