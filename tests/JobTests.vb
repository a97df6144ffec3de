''' <summary>One test for each job of the program, through the real program.</summary>
<Collection("screen")>
Public Class JobTests

    <Fact>
    Public Sub StartSignsInAndLaysOutTheScreen()
        Using s As New ProgramScreen
            ' Form properties are read through Run, which invokes on the program's UI thread; the
            ' Header, Text and Shown helpers do the same internally.
            Assert.Equal("MT1208 仕入先マスタ メンテナンス", s.Run(Function() s.Form.Text))
            Assert.Equal("仕入先マスタ メンテナンス", s.Header(0))
            Assert.Equal("東西ホールディングス株式会社", s.Header(1))
            Assert.Equal("Ver 1.0.0.0", s.Header(2))
            ' Header indexes follow the header panel's layout: 4 store value, 6 terminal value, 8
            ' staff code and 9 staff name. The odd indexes hold captions and are not checked here.
            Assert.Equal({"10", "3", "101", "山田 太郎"}, {s.Header(4), s.Header(6), s.Header(8), s.Header(9)})
            ' Placed where the screen definition puts them.
            Assert.Equal(New Point(161, 209), s.Run(Function() s.Box("txtSI6").Location))
            ' The label sits at x 8 and its box at x 161 on the same y of 209, so each label lines
            ' up with its box on one row.
            Assert.Equal(New Point(8, 209), s.Run(Function() s.Form.Controls("lblSI6").Location))
            Assert.Equal("発注方法:", s.Text("lblSI36"))
            ' With the staff from the unchanged settings file (code 101 above), this box is
            ' visible. FieldsAboveTheStaffLevelStayHidden shows the other case.
            Assert.True(s.Shown("txtSI65"))
            Assert.Equal("フリー", s.Mode())
        End Using
    End Sub

    <Fact>
    Public Sub LookUpShowsTheRecordInChangeMode()
        ' Supplier 1001 is expected to exist already in the test database;
        ' OutputWritesTheSupplierMaster reads the same row back from the export.
        Using s As New ProgramScreen
            ' Enter types into the box and then presses Enter, so the look-up runs on leaving the
            ' code box, not while typing.
            s.Enter("txtCD", "1001")
            Assert.Equal("東西商事", s.Text("txtNM"))
            Assert.Equal("100-0001", s.Text("txtSI6"))
            Assert.Equal("変更", s.Mode())
        End Using
    End Sub

    <Fact>
    Public Sub RegisterInsertsTheNewSupplier()
        ' NewEntry deletes 2001 first, so the code is absent and entering it gives the
        ' new-registration mode with the cursor in the name box.
        Using s As ProgramScreen = ProgramScreen.NewEntry(2001)
            Assert.Equal("新規登録", s.Mode())
            Assert.Equal({"2001", " 自仕入先　", "1"}, {s.Text("txtCYOUAICD"), s.Text("lblCYOUAINM"), s.Text("txtSI22")})
            s.Type("txtNM", "やまだ")
            s.Type("txtSI9", "03-5555-6666")
            ' A box emptied and not left is registered as 0.
            s.Type("txtSI59", "")
            ' Answer waits for the confirmation, clicks its button whose DialogResult is Yes, and
            ' returns the message text.
            s.Key(Keys.F12)
            Assert.Equal("新規登録します。よろしいですか？", s.Answer(DialogResult.Yes))
            ' PanelMessage reads the first Label of the key panel, which is the message line under
            ' the key buttons.
            Assert.Equal("仕入先番号 : 2001 を新規登録しました。", s.PanelMessage())
            Assert.Equal("", s.Text("txtNM"))
            Dim row As DataRow = ProgramScreen.Sql("SELECT * FROM siire WHERE kaisya = 1 AND cd = 2001").Rows(0)
            ' Every column is compared through ToString, so numeric columns match strings such as
            ' "1". The tanto and tnmtno values match the staff code 101 and terminal 3 shown in
            ' the header at start.
            Assert.Equal({"やまだ", "ﾔﾏﾀﾞ", "03-5555-6666", "2001", "1", "0", "101", "3", "MT1208"},
                         {row("nm"), row("kana"), row("tel"), row("cyouai"), row("saito_hi"), row("site2"), row("tanto"), row("tnmtno"), row("pgmid")}.Select(Function(o) o.ToString))
            ' It comes back when its code is typed again.
            s.Enter("txtCD", "2001")
            Assert.Equal({"変更", "やまだ", "03-5555-6666"}, {s.Mode(), s.Text("txtNM"), s.Text("txtSI9")})
        End Using
    End Sub

    <Fact>
    Public Sub ChangeWritesTheEditedFields()
        Using s As New ProgramScreen
            ' Supplier deletes any row with this code and inserts a fresh one, so the test starts
            ' from the same record on every run.
            ProgramScreen.Supplier(2002, "変更前商事")
            s.Enter("txtCD", "2002")
            s.Type("txtNM", "変更後商事")
            s.Type("txtSI9", "099-1")
            s.Key(Keys.F12)
            Assert.Equal("変更登録します。よろしいですか？", s.Answer(DialogResult.Yes))
            Assert.Equal("仕入先番号 : 2002 を変更登録しました。", s.PanelMessage())
            ' ItemArray holds nm then tel, in the order of the SELECT.
            Assert.Equal({"変更後商事", "099-1"}, ProgramScreen.Sql("SELECT nm, tel FROM siire WHERE kaisya = 1 AND cd = 2002").Rows(0).ItemArray)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSupplier()
        Using s As New ProgramScreen
            ProgramScreen.Supplier(2003, "削除商事")
            s.Key(Keys.F8)
            ' The mode key moves the focus to the form's first remembered field; the blank code box is refused.
            Assert.Equal("入力は 1-999999 です。", s.Answer())
            s.Enter("txtCD", "2003")
            Assert.Equal({"削除", "削除商事"}, {s.Mode(), s.Text("txtNM")})
            s.Key(Keys.F12)
            Assert.Equal("削除します。よろしいですか？", s.Answer(DialogResult.Yes))
            Assert.Equal("仕入先番号 : 2003 を削除しました。", s.PanelMessage())
            ' No row left for company 1 and code 2003 confirms the delete reached the database.
            Assert.Equal(0, ProgramScreen.Sql("SELECT * FROM siire WHERE kaisya = 1 AND cd = 2003").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ModeKeysSetTheModeAndF3AbandonsTheEntry()
        Using s As New ProgramScreen
            s.Enter("txtCD", "1001")
            ' F3 abandons the loaded record before the mode keys are cycled.
            s.Key(Keys.F3)
            ' Each tuple holds a key, the mode label it should give and the form's back colour,
            ' compared by Name. F5 comes last, so the loop ends in free mode, ready for the
            ' look-up below.
            For Each k In {(Keys.F6, "新規登録", ModMT1208_Main.gcolB新規), (Keys.F7, "変更", ModMT1208_Main.gcolB変更),
                           (Keys.F8, "削除", ModMT1208_Main.gcolB削除), (Keys.F5, "フリー", ModMT1208_Main.gcolBフリー)}
                s.Key(k.Item1)
                Assert.Equal({k.Item2, k.Item3.Name}, {s.Mode(), s.Run(Function() s.Form.BackColor.Name)})
            Next
            s.Enter("txtCD", "1001")
            Assert.Equal("変更", s.Mode())
            s.Key(Keys.F3)
            ' After F3 both the code and the fields are empty, and the code box is enabled again.
            Assert.Equal({"", "", "フリー"}, {s.Text("txtCD"), s.Text("txtSI9"), s.Mode()})
            Assert.True(s.Run(Function() s.Box("txtCD").Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub F1ClosesTheProgram()
        Using s As New ProgramScreen
            s.Key(Keys.F1)
            ' Ended is set on the UI thread after Sub Main returns. Reading it through Run orders
            ' the read after that work.
            Assert.True(s.Run(Function() s.Ended))
        End Using
    End Sub

    <Fact>
    Public Sub OutputWritesTheSupplierMaster()
        Using s As New ProgramScreen
            ' GetTempFileName creates an empty file. Its path is typed into the output dialog's
            ' txtPath before btnOut is clicked.
            Dim strPath As String = IO.Path.GetTempFileName()
            s.Key(Keys.F9)
            s.Answer(DialogResult.None, Sub(dlg)
                                            dlg.Controls("txtPath").Text = strPath
                                            CType(dlg.Controls("btnOut"), Button).PerformClick()
                                        End Sub)
            Assert.Contains(" 件を出力しました。", s.Answer())
            ' The export is read back as Shift_JIS.
            Dim strLines() As String = IO.File.ReadAllLines(strPath, Text.Encoding.GetEncoding("Shift_JIS"))
            Assert.StartsWith("仕入先コード,仕入先名,仕入先名カナ,代表者名,郵便番号,", strLines(0))
            ' The empty field after the kana is the representative name, matching the header's
            ' column order.
            Assert.Contains(strLines, Function(l) l.StartsWith("1001,東西商事,ﾄｳｻﾞｲｼｮｳｼﾞ,,100-0001,"))
        End Using
    End Sub

    <Fact>
    Public Sub SearchPutsThePickedCodeInAndLooksItUp()
        Using s As New ProgramScreen
            s.Key(Keys.F11)
            ' Pick selects the list row starting with "1001 ". The trailing space keeps it from
            ' matching a longer code such as 10010.
            s.Pick("1001")
            Assert.Equal({"1001", "東西商事", "変更"}, {s.Text("txtCD"), s.Text("txtNM"), s.Mode()})
            ' With 検索=1, Home on the code box opens the supplier pick list.
            s.Key(Keys.F3)
            ' The search setting is changed directly on the module between two actions, while the
            ' program waits in free mode with the focus in the code box.
            ModMT1208_Main.gintIni検索 = 1
            s.Key(Keys.Home)
            s.Pick("1001")
            Assert.Equal({"1001", "東西商事"}, {s.Text("txtCD"), s.Text("txtNM")})
        End Using
    End Sub

    <Fact>
    Public Sub ChangeOfStaffSignsInAfterThePassword()
        Using s As New ProgramScreen
            Assert.True(s.Shown("txtSI26"))
            ' With blnShift, Key raises ShiftKey down first, then F1 with the Shift modifier, then
            ' both key-ups.
            s.Key(Keys.F1, blnShift:=True)
            s.Pick("102")
            ' The password dialog is not a message box, so the returned text is its title.
            Assert.Equal("パスワード", s.AnswerWith("btnOK", "txtPassWord", "1234"))
            Assert.Equal({"102", "佐藤 花子"}, {s.Header(8), s.Header(9)})
            ' Laid out again for level 3: the bank items (level 2) are hidden.
            Assert.False(s.Shown("txtSI26"))
            ' Only the items above level 3 are hidden; the telephone box stays visible.
            Assert.True(s.Shown("txtSI9"))
        End Using
    End Sub

    <Fact>
    Public Sub SettingsOpenBehindTheSuperPassword()
        Using s As New ProgramScreen
            s.Key(Keys.F5, blnShift:=True)
            s.AnswerWith("btnOK", "txtPassWord", "9999")
            ' Dialog returns the last visible modal form other than the main form.
            Dim frmSettings As Form = s.Dialog()
            Assert.IsType(Of FrmMT1208_設定)(frmSettings)
            ' With a target form, only that form's OnKeyDown sees F1; the main form's focused
            ' control is not involved.
            s.Key(Keys.F1, target:=frmSettings)
            Assert.Null(s.Dialog())
        End Using
    End Sub

    <Fact>
    Public Sub PostalCodeFillsTheAddress()
        Using s As ProgramScreen = ProgramScreen.NewEntry(2004)
            ' Seven typed digits come back hyphenated as 100-0001, and both address boxes are
            ' filled.
            s.Enter("txtSI6", "1000001")
            Assert.Equal({"100-0001", "東京都千代田区", "千代田"}, {s.Text("txtSI6"), s.Text("txtSI7"), s.Text("txtSI8")})
            ' Home on the postal code opens the postal search.
            s.Type("txtSI7", "")
            s.Type("txtSI6", "")
            s.Key(Keys.Home)
            ' A picked postal code stays as the bare seven digits 5300001, unlike the typed one
            ' above.
            s.Pick("5300001")
            Assert.Equal({"5300001", "大阪府大阪市北区", "梅田"}, {s.Text("txtSI6"), s.Text("txtSI7"), s.Text("txtSI8")})
        End Using
    End Sub

    <Fact>
    Public Sub UnknownPostalCodeIsRegistered()
        Using s As New ProgramScreen
            ' With no name given, Supplier only deletes 2005, so entering the code starts a new
            ' registration.
            ProgramScreen.Supplier(2005)
            ' The typed 0600001 corresponds to code 600001 as an integer, which is removed here so
            ' that the look-up fails.
            ProgramScreen.Exec("DELETE FROM zipmf WHERE cd = 600001")
            s.Enter("txtCD", "2005")
            s.Enter("txtSI6", "0600001")
            Assert.Equal("郵便番号は未登録です。", s.Answer())
            ' Shift+F8 opens the postal registration dialog, whose two name boxes are filled
            ' before btnOK is pressed.
            s.Key(Keys.F8, blnShift:=True)
            s.AnswerWith("btnOK", "txtName1", "北海道札幌市中央区", "txtName2", "北一条西")
            Assert.Equal({"北海道札幌市中央区", "北一条西"}, {s.Text("txtSI7"), s.Text("txtSI8")})
            ' The new row in zipmf shows the registration reached the database, not only the
            ' screen.
            Assert.Equal("北海道札幌市中央区", ProgramScreen.Sql("SELECT nm1 FROM zipmf WHERE cd = 600001").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub SettlementPartner()
        Using s As ProgramScreen = ProgramScreen.NewEntry(2006)
            ProgramScreen.Supplier(2010, "南北物産")
            s.Enter("txtCYOUAICD", "0")
            Assert.Equal({"2006", " 自仕入先　"}, {s.Text("txtCYOUAICD"), s.Text("lblCYOUAINM")})
            s.Enter("txtCYOUAICD", "1001")
            Assert.Equal("東西商事", s.Text("lblCYOUAINM"))
            s.Type("txtCYOUAICD", "")
            ' Home on the emptied partner box opens the supplier pick list.
            s.Key(Keys.Home)
            s.Pick("2010")
            Assert.Equal({"2010", "南北物産"}, {s.Text("txtCYOUAICD"), s.Text("lblCYOUAINM")})
            Assert.True(s.Shown("lblCYOUAINM"))
        End Using
    End Sub

    <Fact>
    Public Sub TypingANameFillsItsReading()
        Using s As ProgramScreen = ProgramScreen.NewEntry(2007)
            s.Type("txtNM", "やまだ")
            ' The reading is derived from the name in half-width katakana.
            Assert.Equal("ﾔﾏﾀﾞ", s.Text("txtKANA"))
            s.Type("txtNM", "")
            ' Clearing the name clears the reading as well.
            Assert.Equal("", s.Text("txtKANA"))
            ' The reading may be typed into the kana box itself.
            s.Enter("txtKANA", "ﾔﾏﾀﾞ ﾀﾛｳ")
            Assert.Null(s.Dialog())
            Assert.Equal("ﾔﾏﾀﾞ ﾀﾛｳ", s.Text("txtKANA"))
            ' The account holder's reading is cut to 20 bytes.
            s.Type("txtSI31", "あいうえおかきくけこさしすせそたちつてとなにぬねの")
            ' The 25 hiragana give 25 half-width katakana, one byte each, cut to 20 bytes: ｱ
            ' through ﾄ, the 20th.
            Assert.Equal("ｱｲｳｴｵｶｷｸｹｺｻｼｽｾｿﾀﾁﾂﾃﾄ", s.Text("txtSI32"))
        End Using
    End Sub

    <Fact>
    Public Sub InputRulesRefuseAndFormat()
        Using s As ProgramScreen = ProgramScreen.NewEntry(2008)
            s.Enter("txtSI15", "32")
            ' 32 lies outside 1-31 and is not 99, so it is refused.
            Assert.Equal(" 入力は 1-31,と　99　です。", s.Answer())
            ' After the refusal, the focus stays in the box in error.
            Assert.Equal("txtSI15", s.Focused().Name)
            s.Enter("txtSI15", "31")
            s.Enter("txtSI13", "5")
            ' An entry of 5 is shown with two decimals as 5.00.
            Assert.Equal("5.00", s.Text("txtSI13"))
            s.Enter("txtSI14", "5")
            Assert.Equal("入力は 0, 1 です。", s.Answer())
            Assert.Equal("txtSI14", s.Focused().Name)
            ' F12 is refused: the form moves on, and the box in error says so again.
            s.Key(Keys.F12)
            Assert.Equal("入力は 0, 1 です。", s.Answer())
            ' No row for 2008 shows the refused F12 wrote nothing.
            Assert.Equal(0, ProgramScreen.Sql("SELECT * FROM siire WHERE kaisya = 1 AND cd = 2008").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub FieldsAboveTheStaffLevelStayHidden()
        ' TANTO=102 replaces that line of the settings file only while the program starts; the
        ' file is restored afterwards.
        Using s As New ProgramScreen("TANTO=102")
            Assert.Equal("佐藤 花子", s.Header(9))
            Assert.False(s.Shown("txtSI26"))
            ' Both the box and its label are hidden for this staff.
            Assert.False(s.Shown("lblSI26"))
            Assert.True(s.Shown("txtSI38"))
        End Using
    End Sub

    <Fact>
    Public Sub KeysMoveTheFocusAndShowTheSecondRow()
        Using s As ProgramScreen = ProgramScreen.NewEntry(2009)
            Assert.Equal("txtNM", s.Focused().Name)
            s.Key(Keys.Down)
            Assert.Equal("txtKANA", s.Focused().Name)
            s.Key(Keys.Up)
            Assert.Equal("txtNM", s.Focused().Name)
            s.Key(Keys.PageDown)
            ' PageDown jumps to txtSI65, and the memo label then shows the date format for that
            ' box.
            Assert.Equal("txtSI65", s.Focused().Name)
            Assert.Equal("日付 yyyy/mm/dd", s.Text("lblMemo1"))
            ' Enter on the last box moves the focus to the F12 button; Focused descends into the
            ' panel to find it.
            s.Key(Keys.Enter)
            ' The button text is the key's upper and lower names joined by vbCrLf.
            Assert.Equal("F12" & vbCrLf & "実行", s.Focused().Text)
            s.Key(Keys.PageUp)
            Assert.Equal("txtNM", s.Focused().Name)
            ' OnKeyDown is called on the form's own type with only Shift down and no key-up, so
            ' the panel keeps showing its second row, keys 13-24.
            s.Act(Sub() s.Form.GetType.GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(s.Form, {New KeyEventArgs(Keys.ShiftKey Or Keys.Shift)}))
            ' On the second row the F1 button shows the staff-change key.
            Assert.Contains("F1 " & vbCrLf & "担当者", s.Run(Function() s.Panel.Controls.OfType(Of Button).Select(Function(b) b.Text).ToList))
        End Using
    End Sub

End Class
