''' <summary>The rules and error paths that the jobs rest on, through the real program.</summary>
<Collection("screen")>
Public Class RuleTests

    ''' <summary>
    ''' Starting with staff code 999 leaves header slot 9 showing the unregistered marker. Picking
    ''' 101 from the search that opens then fills slot 8 with the code and slot 9 with the staff
    ''' name.
    ''' </summary>
    <Fact>
    Public Sub UnknownStaffAtStartIsAskedFor()
        Using s As New ProgramScreen("TANTO=999")
            Assert.Equal("担当者未登録", s.Header(9))
            s.Pick("101")
            Assert.Equal({"101", "山田 太郎"}, {s.Header(8), s.Header(9)})
        End Using
    End Sub

    <Fact>
    Public Sub PaymentDaysTakeDigitsUpTo31And99()
        Using s As New ProgramScreen
            ' Inserting supplier 2020 first means the code entry on the next line finds an
            ' existing row to edit.
            ProgramScreen.Supplier(2020, "締日商事")
            s.Enter("txtCD", "2020")
            ' The keys are sent one by one, and the letter is dropped, leaving only "1": the box
            ' takes digits alone.
            s.Type("txtSI15", "1a", blnKeys:=True)
            Assert.Equal("1", s.Text("txtSI15"))
            ' A refused day stays refused: F12 says so again and writes nothing.
            s.Enter("txtSI15", "32")
            Assert.Equal(" 入力は 1-31,と　99　です。", s.Answer())
            ' F12 after a refused day only repeats the range message. The query after it reads
            ' sime1 as 0, showing the save did not run.
            s.Key(Keys.F12)
            Assert.Equal(" 入力は 1-31,と　99　です。", s.Answer())
            Assert.Equal(0, ProgramScreen.Sql("SELECT sime1 FROM siire WHERE kaisya = 1 AND cd = 2020").Rows(0)(0))
            ' The days 31, 31 and 99 all pass, so no dialog is left open and focus moves on to
            ' txtSI18.
            s.Enter("txtSI15", "31")
            s.Enter("txtSI16", "31")
            s.Enter("txtSI17", "99")
            Assert.Null(s.Dialog())
            Assert.Equal("txtSI18", s.Focused().Name)
        End Using
    End Sub

    <Fact>
    Public Sub LeftBoxesAreFormatted()
        Using s As ProgramScreen = ProgramScreen.NewEntry(2021)
            ' The first two codes are zero-padded to five digits and the third to ten. The amount
            ' gains a thousands separator and two decimals, so 1234.5 becomes 1,234.50.
            s.Enter("txtSI26", "42")
            s.Enter("txtSI28", "7")
            s.Enter("txtSI30", "123")
            s.Enter("txtSI38", "1234.5")
            Assert.Equal({"00042", "00007", "0000000123", "1,234.50"},
                         {s.Text("txtSI26"), s.Text("txtSI28"), s.Text("txtSI30"), s.Text("txtSI38")})
            ' An account number may take all ten digits.
            s.Enter("txtSI30", "9999999999")
            Assert.Equal("9999999999", s.Text("txtSI30"))
        End Using
    End Sub

    <Fact>
    Public Sub F3ReadiesTheScreenForTheNextEntry()
        Using s As New ProgramScreen
            ' Enter on the empty code box gives the range message without changing mode.
            s.Key(Keys.Enter)
            Assert.Equal("入力は 1-999999 です。", s.Answer())
            ' F3 resets the screen so another code can be entered; 1001 then opens in the edit
            ' mode with its stored name.
            s.Key(Keys.F3)
            s.Enter("txtCD", "1001")
            Assert.Equal({"変更", "東西商事"}, {s.Mode(), s.Text("txtNM")})
            ' The name box, left holding 0, is typed over: the reading is that of the new name.
            s.Key(Keys.F3)
            ProgramScreen.Supplier(2025)
            s.Enter("txtCD", "2025")
            ' The typed name drives txtKANA, which shows the half-width reading of the new name
            ' rather than the earlier one.
            s.Type("txtNM", "なんぼく")
            Assert.Equal("ﾅﾝﾎﾞｸ", s.Text("txtKANA"))
        End Using
    End Sub

    <Fact>
    Public Sub CodesAreRefusedWhereTheModeForbidsThem()
        Using s As New ProgramScreen
            s.Enter("txtCD", "1001")
            s.Key(Keys.F3)
            ' F6 switches to new-entry mode, where the existing 1001 is refused. The code box is
            ' cleared, and the label reports the code as already registered.
            s.Key(Keys.F6)
            s.Enter("txtCD", "1001")
            Assert.Equal("すでに仕入先登録済みです。", s.Answer())
            Assert.Equal({"1001 は登録済みです。", "", "新規登録"}, {s.Text("lbl2CD"), s.Text("txtCD"), s.Mode()})
            ' Calling Supplier with no name leaves 9999 unregistered, as the refusals below show.
            ProgramScreen.Supplier(9999)
            ' The F7 and F8 modes both require an existing code, so each refuses 9999 in the same
            ' way.
            For Each k As Keys In {Keys.F7, Keys.F8}
                ' The mode key refocuses the form's remembered field, leaving the blank code box.
                s.Key(k)
                Assert.Equal("入力は 1-999999 です。", s.Answer())
                s.Enter("txtCD", "9999")
                Assert.Equal("仕入先は未登録です。", s.Answer())
                Assert.Equal("9999 は未登録です。", s.Text("lbl2CD"))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub F12WarnsOfACodeRegisteredOrDeletedMeanwhile()
        Using s As ProgramScreen = ProgramScreen.NewEntry(2022)
            ' Another writer registers 2022 after the new entry began and before F12, so the
            ' confirmed save is refused. The row keeps the other writer's name.
            ProgramScreen.Supplier(2022, "先に登録")
            s.Key(Keys.F12)
            s.Answer(DialogResult.Yes)
            Assert.Equal("2022 は既に登録されています。" & vbCrLf & vbCrLf & "別の仕入先番号を入力してください。", s.Answer())
            Assert.Equal("仕入先番号 : 2022 の登録(削除)に失敗しました。", s.Answer())
            Assert.Equal("先に登録", ProgramScreen.Sql("SELECT nm FROM siire WHERE kaisya = 1 AND cd = 2022").Rows(0)(0))

            s.Enter("txtCD", "2022")
            ' The code is entered as existing, then its row is removed before F12, so the save
            ' reports it missing.
            ProgramScreen.Supplier(2022)
            s.Key(Keys.F12)
            s.Answer(DialogResult.Yes)
            Assert.Equal("2022 は登録されていません。" & vbCrLf & vbCrLf & "仕入先番号を確認してください。", s.Answer())
            Assert.Equal("仕入先番号 : 2022 の登録(削除)に失敗しました。", s.Answer())
        End Using
    End Sub

    <Fact>
    Public Sub PostalCodeOfFewerThanSixDigitsIsRefused()
        Using s As ProgramScreen = ProgramScreen.NewEntry(2023)
            ' Five digits are refused. Focus stays on txtSI6, and txtSI7 is not filled.
            s.Enter("txtSI6", "12345")
            Assert.Equal("郵便番号は６桁以上です。", s.Answer())
            Assert.Equal({"txtSI6", ""}, {s.Focused().Name, s.Text("txtSI7")})
        End Using
    End Sub

    <Fact>
    Public Sub UnknownSettlementPartnerIsRefused()
        Using s As ProgramScreen = ProgramScreen.NewEntry(2024)
            ' 9998 is unregistered, so it is refused as a settlement partner and no partner name
            ' is shown.
            ProgramScreen.Supplier(9998)
            s.Enter("txtCYOUAICD", "9998")
            Assert.Equal("この帳合先は、登録されていません。", s.Answer())
            Assert.Equal({"txtCYOUAICD", ""}, {s.Focused().Name, s.Text("lblCYOUAINM")})
            ' F3 then clears the code and returns to the フリー mode, and the form stays open.
            s.Key(Keys.F3)
            Assert.Equal({"", "フリー"}, {s.Text("txtCD"), s.Mode()})
            Assert.True(s.Run(Function() s.Form.Visible))
        End Using
    End Sub

    <Fact>
    Public Sub WrongStaffPasswordIsRefused()
        Using s As New ProgramScreen
            ' Shift+F1 opens the staff search; picking 102 then asks for a password.
            s.Key(Keys.F1, blnShift:=True)
            s.Pick("102")
            s.AnswerWith("btnOK", "txtPassWord", "1111")
            Assert.Equal("パスワードが違います。担当者入力できません", s.Answer())
            ' The staff search opens again; leaving it keeps the staff signed in.
            s.Answer(DialogResult.Cancel)
            Assert.Equal("山田 太郎", s.Header(9))
            Assert.True(s.Shown("txtSI26"))
        End Using
    End Sub

    <Fact>
    Public Sub WrongSuperPasswordClosesTheSettings()
        Using s As New ProgramScreen
            ' Shift+F5 asks for a password. A wrong one ends with a message, and no dialog remains
            ' open.
            s.Key(Keys.F5, blnShift:=True)
            s.AnswerWith("btnOK", "txtPassWord", "1")
            Assert.Equal("パスワードが違います。処理を終了します。", s.Answer())
            Assert.Null(s.Dialog())
        End Using
    End Sub

End Class
