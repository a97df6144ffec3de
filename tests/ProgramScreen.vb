Imports System.Reflection
Imports System.Threading

''' <summary>
''' Starts the program through Sub Main and plays its user: the program runs on a UI thread of
''' its own, and the test thread types, moves the focus, presses keys through the form's own key
''' handling and answers the modal dialogs, reading what the screen shows.
''' </summary>
Public Class ProgramScreen
    Implements IDisposable

    Private Shared mctlUI As Control
    Private Shared mintPending As Integer
    Private Shared mexcUI As Exception
    Private Shared mintIdle As Integer
    Private Shared mintIdleAtAction As Integer
    ' Every dialog seen, disposed at the end: Mono's forms must not be left to the finalizer.
    Private Shared ReadOnly mfrmSeen As New HashSet(Of Form)

    Public ReadOnly Form As mFrmMT1208
    ''' <summary>Sub Main has returned: the program has ended.</summary>
    Public Ended As Boolean

    Shared Sub New()
        ' The UI thread touches no shared field of this class while its initializer runs.
        Dim evtReady As New ManualResetEvent(False)
        Dim ctlUI As Control = Nothing
        Dim thrUI As New Thread(Sub()
                                    ctlUI = New Control
                                    ctlUI.CreateControl()
                                    AddHandler Application.ThreadException, Sub(o, e) mexcUI = e.Exception
                                    AddHandler Application.Idle, Sub() Interlocked.Increment(mintIdle)
                                    evtReady.Set()
                                    ' The loop ends with each run of Sub Main's: it starts again.
                                    Do
                                        Application.Run()
                                    Loop
                                End Sub) With {.IsBackground = True}
        thrUI.SetApartmentState(ApartmentState.STA)
        thrUI.Start()
        evtReady.WaitOne()
        mctlUI = ctlUI
    End Sub

    ''' <summary>A fresh start of the program through Sub Main, with one line of its settings file
    ''' replaced by <paramref name="strSetting"/> (KEY=value) while it starts.</summary>
    Public Sub New(Optional ByVal strSetting As String = Nothing)
        Dim strIni As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(ModMT1208_Main).Assembly.Location), "INI", "MT1208.ini")
        Dim bytIni() As Byte = IO.File.ReadAllBytes(strIni)
        If strSetting IsNot Nothing Then
            Dim strKey As String = strSetting.Split("="c)(0) & "="
            IO.File.WriteAllLines(strIni, IO.File.ReadAllLines(strIni).Select(Function(l) If(l.StartsWith(strKey), strSetting, l)))
        End If
        Try
            Act(Sub()
                    ' What a new process starts with.
                    ModMT1208_Main.gintLastNns = 0
                    NnsTextBox.NnsTextBox.NnsErrValueSh = False
                    ModMT1208_Main.gstrName = Nothing
                    ModMT1208_Main.gobjTanto = Nothing
                    mctlUI.BeginInvoke(Sub()
                                           ModMT1208_Main.Main()
                                           Ended = True
                                       End Sub)
                End Sub)
            Form = Run(Function() Application.OpenForms.OfType(Of mFrmMT1208).Last)
        Finally
            IO.File.WriteAllBytes(strIni, bytIni)
        End Try
    End Sub

    Public Shared Function Run(Of T)(ByVal f As Func(Of T)) As T
        Return CType(mctlUI.Invoke(f), T)
    End Function

    ''' <summary>Does what the user does, then waits until it is done or a dialog waits for an answer.</summary>
    Public Sub Act(ByVal a As Action)
        Interlocked.Increment(mintPending)
        mctlUI.BeginInvoke(Sub()
                               Try
                                   mintIdleAtAction = mintIdle
                                   a()
                               Finally
                                   Interlocked.Decrement(mintPending)
                               End Try
                           End Sub)
        Settle()
    End Sub

    Private Sub Settle()
        Dim dtmEnd As Date = Now.AddSeconds(30)
        Do While Now < dtmEnd
            If mexcUI IsNot Nothing Then
                Dim exc As Exception = mexcUI
                mexcUI = Nothing
                Throw New Exception("the program failed", exc)
            End If
            If mintPending = 0 Then
                Run(Function() Application.OpenForms.Count)
                Exit Sub
            End If
            ' Waiting in a dialog opened after the action began (twice seen, so not one closing).
            If mintIdle > mintIdleAtAction AndAlso Dialog() IsNot Nothing Then
                Thread.Sleep(100)
                If mintPending > 0 AndAlso Dialog() IsNot Nothing Then Exit Sub
            End If
            Thread.Sleep(50)
        Loop
        Throw New TimeoutException("the screen did not settle")
    End Sub

    ''' <summary>The modal dialog open over the program, or Nothing.</summary>
    Public Function Dialog() As Form
        Return Run(Function()
                       mfrmSeen.UnionWith(Application.OpenForms.Cast(Of Form))
                       Return Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f IsNot Form AndAlso f.Visible AndAlso f.Modal)
                   End Function)
    End Function

    ''' <summary>Waits for the next dialog, reads its text, answers it and returns the text.</summary>
    Public Function Answer(Optional ByVal result As DialogResult = DialogResult.OK, Optional ByVal fill As Action(Of Form) = Nothing) As String
        Dim dtmEnd As Date = Now.AddSeconds(20)
        Dim dlg As Form = Dialog()
        Do While dlg Is Nothing
            If Now > dtmEnd Then Throw New TimeoutException("no dialog opened")
            Thread.Sleep(50)
            dlg = Dialog()
        Loop
        Run(Function() Application.OpenForms.Count) ' lets the dialog finish opening (Shown)
        Dim strText As String = Run(Function() DialogText(dlg))
        Act(Sub()
                If fill IsNot Nothing Then fill(dlg)
                Dim btn As Button = AllControls(dlg).OfType(Of Button).FirstOrDefault(Function(b) b.DialogResult = result)
                If btn Is Nothing Then dlg.DialogResult = result Else btn.PerformClick()
            End Sub)
        Return strText
    End Function

    ''' <summary>Answers a dialog of the stand-ins: fills its boxes by name, then presses its button.</summary>
    Public Function AnswerWith(ByVal strButton As String, ByVal ParamArray strBoxValues() As String) As String
        Return Answer(DialogResult.None, Sub(dlg)
                                             For i As Integer = 0 To strBoxValues.Length - 1 Step 2
                                                 dlg.Controls.Find(strBoxValues(i), True)(0).Text = strBoxValues(i + 1)
                                             Next
                                             CType(dlg.Controls.Find(strButton, True)(0), Button).PerformClick()
                                         End Sub)
    End Function

    ''' <summary>A message box's text is its message; another dialog's is its title.</summary>
    Private Shared Function DialogText(ByVal dlg As Form) As String
        Dim fld As FieldInfo = dlg.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(fld Is Nothing, dlg.Text, CStr(fld.GetValue(dlg)))
    End Function

    Private Shared Iterator Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        For Each ctl As Control In parent.Controls
            Yield ctl
            For Each child As Control In AllControls(ctl)
                Yield child
            Next
        Next
    End Function

    Public Function Box(ByVal strName As String) As NnsTextBox.NnsTextBox
        Return CType(Run(Function() Form.Controls(strName)), NnsTextBox.NnsTextBox)
    End Function

    Public Function Text(ByVal strName As String) As String
        Return Run(Function() Form.Controls(strName).Text)
    End Function

    Public Function Shown(ByVal strName As String) As Boolean
        Return Run(Function() Form.Controls(strName).Visible)
    End Function

    ''' <summary>The focused control (a key button of the panel counts as itself).</summary>
    Public Function Focused() As Control
        Return Run(Function()
                       Dim ctl As Control = Form.ActiveControl
                       Do While TypeOf ctl Is ContainerControl AndAlso CType(ctl, ContainerControl).ActiveControl IsNot Nothing
                           ctl = CType(ctl, ContainerControl).ActiveControl
                       Loop
                       Return ctl
                   End Function)
    End Function

    ''' <summary>Clicks into the box and types over what it holds; with <paramref name="blnKeys"/>,
    ''' character by character through the box's key handling, as on the keyboard.</summary>
    Public Sub Type(ByVal strName As String, ByVal strText As String, Optional ByVal blnKeys As Boolean = False)
        Dim txt As TextBox = Box(strName)
        Act(Sub()
                txt.Focus()
                txt.SelectAll()
                If Not blnKeys Then txt.SelectedText = strText : Exit Sub
                For Each c As Char In strText
                    Dim e As New KeyPressEventArgs(c)
                    Raise(txt, "OnKeyPress", e)
                    If Not e.Handled Then txt.SelectedText = c
                Next
            End Sub)
    End Sub

    ''' <summary>Types into the box, then presses Enter to leave it.</summary>
    Public Sub Enter(ByVal strName As String, ByVal strText As String)
        Type(strName, strText)
        Key(Keys.Enter)
    End Sub

    ''' <summary>Presses a key as the keyboard does: the form sees it first (KeyPreview), then the focused control.</summary>
    Public Sub Key(ByVal k As Keys, Optional ByVal blnShift As Boolean = False, Optional ByVal target As Form = Nothing)
        Dim frm As Form = If(target, Form)
        Act(Sub()
                If blnShift Then Raise(frm, "OnKeyDown", New KeyEventArgs(Keys.ShiftKey Or Keys.Shift))
                Dim e As New KeyEventArgs(k Or If(blnShift, Keys.Shift, Keys.None))
                Raise(frm, "OnKeyDown", e)
                Dim ctl As Control = If(frm Is Form, Focused(), Nothing)
                If Not e.Handled AndAlso ctl IsNot Nothing Then
                    If TypeOf ctl Is Button AndAlso k = Keys.Enter Then CType(ctl, Button).PerformClick() Else Raise(ctl, "OnKeyDown", e)
                End If
                Raise(frm, "OnKeyUp", New KeyEventArgs(k))
                If blnShift Then Raise(frm, "OnKeyUp", New KeyEventArgs(Keys.ShiftKey))
            End Sub)
    End Sub

    ''' <summary>Picks the row of a search dialog whose code is strCode.</summary>
    Public Function Pick(ByVal strCode As String) As String
        Return Answer(DialogResult.None, Sub(dlg)
                                             Dim lst As ListBox = CType(dlg.Controls.Find("lstRows", True)(0), ListBox)
                                             lst.SelectedIndex = lst.FindString(strCode & " ")
                                             CType(dlg.Controls.Find("btnOK", True)(0), Button).PerformClick()
                                         End Sub)
    End Function

    Private Shared Sub Raise(ByVal ctl As Control, ByVal strMethod As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(strMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {e})
    End Sub

    Public ReadOnly Property Panel As cntFkeyPanel.cntFkeyPanel
        Get
            Return CType(Run(Function() Form.Controls("CntFP")), cntFkeyPanel.cntFkeyPanel)
        End Get
    End Property

    ''' <summary>The header's strings (0 title … 9 staff name).</summary>
    Public Function Header(ByVal i As Integer) As String
        Return Run(Function() CType(Form.Controls("CntHP"), cntHaedPanel.cntHeadPanel).mcntHP_NAME(i))
    End Function

    ''' <summary>The panel's message line.</summary>
    Public Function PanelMessage() As String
        Return Run(Function() Panel.Controls.OfType(Of Label).First.Text)
    End Function

    Public Function Mode() As String
        Return Text("lbl処理区分")
    End Function

    Public Shared Function Sql(ByVal strSQL As String, ByVal ParamArray objValues() As Object) As DataTable
        Return clsCommDB.clsCommDB.Query(strSQL, objValues)
    End Function

    ''' <summary>Supplier intCode of company 1 as this test needs it: named strName, or absent.</summary>
    Public Shared Sub Supplier(ByVal intCode As Integer, Optional ByVal strName As String = Nothing)
        Exec("DELETE FROM siire WHERE kaisya = 1 AND cd = @p0", intCode)
        If strName IsNot Nothing Then Exec("INSERT INTO siire (kaisya, cd, nm, cyouai) VALUES (1, @p0, @p1, @p0)", intCode, strName)
    End Sub

    ''' <summary>A fresh start, then a new registration of intCode, with the cursor in the name box.</summary>
    Public Shared Function NewEntry(ByVal intCode As Integer) As ProgramScreen
        Dim s As New ProgramScreen
        Supplier(intCode)
        s.Enter("txtCD", CStr(intCode))
        Return s
    End Function

    Public Shared Sub Exec(ByVal strSQL As String, ByVal ParamArray objValues() As Object)
        clsCommDB.clsCommDB.Execute(strSQL, objValues)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Messages left open are dismissed first, so that the form closes in Sub Main's own loop and
        ' ends it. Closing moves the focus, and the form's rules may answer with a message: dismiss
        ' them all.
        Dim dtmEnd As Date = Now.AddSeconds(20)
        For Each blnClose As Boolean In {False, True}
            If blnClose Then
                Interlocked.Increment(mintPending)
                mctlUI.BeginInvoke(Sub()
                                       Try
                                           Form.Dispose()
                                       Finally
                                           Interlocked.Decrement(mintPending)
                                       End Try
                                   End Sub)
            End If
            Do While mintPending > 0 AndAlso Now < dtmEnd
                Run(Function()
                        For Each dlg As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList
                            dlg.DialogResult = DialogResult.Cancel
                        Next
                        Return True
                    End Function)
                Thread.Sleep(50)
            Loop
        Next
        mexcUI = Nothing
        Run(Function()
                mfrmSeen.UnionWith({ModMT1208_Main.gobjPassWord, ModMT1208_Main.gFrmMs_Get, ModMT1208_Main.gobjFrm郵便})
                For Each frm As Form In mfrmSeen
                    frm.Dispose()
                Next
                mfrmSeen.Clear()
                clsCommDB.clsCommDB.mcnDB.Close()
                Return True
            End Function)
    End Sub

End Class
