' Registers, changes or deletes one supplier record from this form, and fills kana boxes from
' furigana events. sub実行処理 is the entry point: it pads blank numeric boxes with "0", asks for
' confirmation when gblnIni実行chk is set, then loads the record for mintSIIRE through the shared
' gobjSiire object. It then branches on mint処理区分 to fnc新規登録処理, fnc変更処理 or fnc削除処理.
' gobjSiire.mudtSIIRE(0) is the single record buffer those calls share, so the key fields must be
' in it before each call. The screen is reset after every attempt that gets past the confirmation.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports MT1208.ModMT1208_Main
Imports MT1060.ModMT1060_Main
Partial Public Class mFrmMT1208
	Inherits System.Windows.Forms.Form


    '定数

    Private Sub Txt漢字_NnsFurigana(ByVal strFurigana As String) Handles txtNM.NnsFurigana, txtSI31.NnsFurigana
        '----------------------------------------------------------------------------
        ' 機能      : フリガナを各TextBoxに設定
        '           : Dataの突合せ行う項目は不要
        ' 返り値    : nothing
        '----------------------------------------------------------------------------
        '2byteだけをセットされる予定

        Select Case CInt(Me.ActiveControl.Tag)
            ' The target box is chosen by the Tag of whichever control has focus, not by the box
            ' that raised the event. Any Tag other than 3 or 31 leaves both kana boxes unchanged.
            Case 3
                ' Each event's furigana is appended to what is already there, so the kana builds
                ' up as the name is typed. The result is then narrowed and cut to fit the byte
                ' limit.
                If strFurigana <> "" Then
                    Me.txtKANA.Text = Me.txtKANA.Text & strFurigana
                    Me.txtKANA.Text = fnc文字修正(Me.txtKANA.Text, 40)
                Else
                    ' An empty furigana clears the kana box instead of appending, which restarts
                    ' the kana.
                    Me.txtKANA.Text = ""
                End If

            ' Tag 31 sends the furigana to txtSI32 rather than txtKANA.
            Case 31
                If strFurigana <> "" Then
                    Me.txtSI32.Text = Me.txtSI32.Text & strFurigana
                    ' The holder name's kana is limited to 20 bytes, the supplier name's to 40.
                    Me.txtSI32.Text = fnc文字修正(Me.txtSI32.Text, 20)
                Else
                    Me.txtSI32.Text = ""
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Returns strWord in half-width form, trimmed from the end until its Shift_JIS byte count is
    ''' at most intByte. Half-width kana and ASCII count one byte each, and other characters such as
    ''' kanji count two.
    ''' </summary>
    Private Function fnc文字修正(ByVal strWord As String, ByVal intByte As Integer) As String
        '--------------------------------------------------------------
        '
        '機能：半角に変換し、指定バイト数以内に切り詰める
        '
        '引数：strWord-対象文字列
        '   　：intByte-最大バイト数
        '返値：修正後の文字列
        '
        '備考：
        '
        '--------------------------------------------------------------
        Dim intBytesize As Integer

        ' Narrowing comes before the character cap because it can lengthen the string: a voiced
        ' full-width kana becomes a half-width kana plus a separate sound mark. The character cap
        ' of intByte is a first cut, since each character takes at least one byte.
        strWord = Mid(StrConv(strWord, VbStrConv.Narrow), 1, intByte)

        ' For example, with intByte 20, twelve kanji pass the 20-character cap but measure 24
        ' bytes, so the loop below runs.
        intBytesize = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(strWord)

        ' Drops one character at a time until the text fits: in the twelve-kanji example two
        ' characters go, leaving 10 kanji and 20 bytes. An empty string measures 0 bytes and never
        ' enters the loop.
        Do Until intBytesize <= intByte

            strWord = Mid(strWord, 1, Len(strWord) - 1)

            intBytesize = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(strWord)

        Loop


        fnc文字修正 = strWord
    End Function

    ''' <summary>
    ''' Runs one register, change or delete for the supplier code in mintSIIRE, with the mode taken
    ''' from mint処理区分. It shows the outcome through CntFP on success, or through a message box on
    ''' failure.
    ''' </summary>
    Private Sub sub実行処理()
        '----------------------------------------------------------------------------
        ' 機能      : 実行処理
        '----------------------------------------------------------------------------

        Dim blnExist仕入先 As Boolean									'取引先情報存在FLG
        Dim blnResult As Boolean
        Dim strMSG As String =  ""
        Dim i As Short


        '数字未入力時に０をセットする
        For i = 3 To mintMax_項目

            Select Case i
                ' Text fields are left as they are. Every other index from 3 to mintMax_項目
                ' becomes "0", so the CInt/CDec conversions at registration do not fail on an empty
                ' box.
                Case 3, 4, 5, 6, 7, 8, 9, 10, 11, 25, 27, 31, 32
                    '文字項目 空白処理
                    If Me.cntTextBox(i).Text = "" Then Me.cntTextBox(i).Text = ""

                ' The padding writes "0" into the box itself, so it stays visible on screen until
                ' the reset at the end.
                Case Else

                    If Me.cntTextBox(i).Text = "" Then Me.cntTextBox(i).Text = "0"

            End Select

        Next i

        ' When confirmation is off, control jumps straight to CheckOK and no message is read.
        If gblnIni実行chk = False Then
            '実行の確認なしの会社
            GoTo CheckOK
        End If


        ' Each mode reads its own confirmation text: 11 for new, 12 for change, 13 for delete. If
        ' FncGET_MSG returns False, strMSG stays empty and the Yes/No box is still shown with no
        ' text.
        If mint処理区分 = 新規 Then

            If gobjCommDB.FncGET_MSG(11, 11) Then

                strMSG = gobjCommDB.mstrMsg_1

            End If

        ElseIf mint処理区分 = 変更 Then

            If gobjCommDB.FncGET_MSG(12, 12) Then

                strMSG = gobjCommDB.mstrMsg_1

            End If

        ElseIf mint処理区分 = 削除 Then

            If gobjCommDB.FncGET_MSG(13, 13) Then

                strMSG = gobjCommDB.mstrMsg_1

            End If

        End If


        If MessageBox.Show(strMSG, "確認", _
             MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.No Then
            ' Choosing No leaves without calling sub画面初期化, so everything typed stays on the form.
            Exit Sub
        End If

CheckOK:

        ' The company and supplier code go into record 0 before fnc仕入先_get is called, so the
        ' existence check runs with the current key.
        With gobjSiire

            '会社コード　セット
            .mudtSIIRE(0).mintKAISYA = gintIni会社

            '仕入先コード セット
            .mudtSIIRE(0).mintCD = mintSIIRE

            '仕入先テーブル存在チェック
            blnExist仕入先 = gobjSiire.fnc仕入先_get()

            ' A new code must not already exist, and a change or delete needs an existing record.
            ' A clash or a missing record only shows a warning and sets blnResult to False.
            If mint処理区分 = 新規 Then

                '1.仕入先が重複した場合
                If blnExist仕入先 = True Then
                    ' The warning text is the supplier code followed by message part 1, a blank
                    ' line, and then part 2.
                    If gobjCommDB.FncGET_MSG(85, 41) Then
                        MsgBox(mintSIIRE & gobjCommDB.mstrMsg_1 & vbCrLf & vbCrLf & _
                                gobjCommDB.mstrMsg_2, MsgBoxStyle.OKOnly, "警告")
                    End If
                    blnResult = False
                Else
                    blnResult = fnc新規登録処理()
                End If

            Else

                '1.仕入先が存在しない場合
                If blnExist仕入先 = False Then
                    If gobjCommDB.FncGET_MSG(86, 42) Then
                        MsgBox(mintSIIRE & gobjCommDB.mstrMsg_1 & vbCrLf & vbCrLf & _
                                gobjCommDB.mstrMsg_2, MsgBoxStyle.OKOnly, "警告")
                    End If
                    blnResult = False
                Else
                    ' Any mode other than new or change falls through to delete once the record is
                    ' found.
                    If mint処理区分 = 変更 Then
                        blnResult = fnc変更処理()
                    Else                            '削除の場合
                        blnResult = fnc削除処理()
                    End If
                End If

            End If  '分岐終

            ' blnResult is also False after a duplicate or missing-record warning, so the failure
            ' box follows those warnings as well.
            If blnResult = True Then

                If mint処理区分 = 新規 Then

                    CntFP.mcntFPstrMsg = "仕入先番号 : " & CStr(mintSIIRE) _
                         & " を新規登録しました。"

                ElseIf mint処理区分 = 変更 Then

                    CntFP.mcntFPstrMsg = "仕入先番号 : " & CStr(mintSIIRE) _
                         & " を変更登録しました。"

                ElseIf mint処理区分 = 削除 Then

                    CntFP.mcntFPstrMsg = "仕入先番号 : " & CStr(mintSIIRE) _
                        & " を削除しました。"

                End If

                ' The success text is set in mcntFPstrMsg first, so cntsubFP_Disp(5) has it when
                ' it shows the done state.
                CntFP.cntsubFP_Disp(5)			'実行済みの表示

            Else

                MsgBox("仕入先番号 : " & CStr(mintSIIRE) & " の" & _
                        "登録(削除)に失敗しました。")

            End If

        End With
        ' The reset runs on both success and failure, so input is lost after a failed attempt too.
        Call sub画面初期化()		'画面クリア

    End Sub

    ''' <summary>
    ''' Builds a fresh record 0 from the enabled boxes and returns the result of
    ''' gobjSiire.fnc仕入先_新規. An item is copied only where mbln有効 is True for its index; otherwise it
    ''' keeps the value left by sub_Clear_All.
    ''' </summary>
    Private Function fnc新規登録処理() As Boolean

        With gobjSiire

            ' Clearing first makes sure no values from the fnc仕入先_get lookup carry into the new
            ' record. It also wipes the key, which is why company and code are set again below.
            .sub_Clear_All()

            ' The logged-in staff code is stored with the record on every insert, whatever the
            ' enabled flags are.
            .mlngTANTO = glngIni担当者	'登録担当者

            '会社コード　セット
            .mudtSIIRE(0).mintKAISYA = gintIni会社

            '仕入先コード セット
            .mudtSIIRE(0).mintCD = mintSIIRE

            '名称補正フラグ
                If mbln有効(3) Then '3:仕入先名
                    .mudtSIIRE(0).mstrNM = Me.txtNM.Text.Trim
                End If

                If mbln有効(4) Then '3:仕入先名(ｶﾅ)
                    .mudtSIIRE(0).mstrKANA = Me.txtKANA.Text.Trim
                End If

                If mbln有効(5) Then '4:仕入先代表者
                    .mudtSIIRE(0).mstrDAIHY = Me.txtSI5.Text.Trim
                End If

                If mbln有効(6) Then '5:郵便番号
                    .mudtSIIRE(0).mstrZIPCD = Me.txtSI6.Text.Trim
                End If

                If mbln有効(7) Then	'6:住所1
                    .mudtSIIRE(0).mstrADDR1 = Me.txtSI7.Text.Trim
                End If

                If mbln有効(8) Then	'7:住所2
                    .mudtSIIRE(0).mstrADDR2 = Me.txtSI8.Text.Trim
                End If

                If mbln有効(9) Then	'8:電話
                    .mudtSIIRE(0).mstrTEL = Me.txtSI9.Text.Trim
                End If

                If mbln有効(10) Then '9:FAX
                    .mudtSIIRE(0).mstrFAX = Me.txtSI10.Text.Trim
                End If

                If mbln有効(11) Then	'有効チェック 10:e-mailｱﾄﾞﾚｽ
                    .mudtSIIRE(0).mstrMAIL = Me.txtSI11.Text.Trim
                End If

                If mbln有効(12) Then	'儲け率
                    ' CInt throws on text that is not a number. Blank boxes do not reach here as
                    ' blank, because of the "0" padding in sub実行処理.
                    .mudtSIIRE(0).mintCHIKU = CInt(Me.txtSI12.Text.Trim)
                End If

                If mbln有効(13) Then	'負担率
                    ' A trailing percent sign is removed before conversion, so "12.5%" is stored
                    ' as the decimal 12.5.
                    .mudtSIIRE(0).mdecBUBIK = CDec(Replace(Me.txtSI13.Text.Trim, "%", ""))
                End If

                If mbln有効(14) Then	'総額表示単位
                    .mudtSIIRE(0).mintSOUGAKU = CInt(Me.txtSI14.Text.Trim)
                End If

                If mbln有効(15) Then	'締日１
                    .mudtSIIRE(0).mintSIME1 = CInt(Me.txtSI15.Text.Trim)
                End If

                If mbln有効(16) Then	'締日２
                    .mudtSIIRE(0).mintSIME2 = CInt(Me.txtSI16.Text.Trim)
                End If

                If mbln有効(17) Then	'締日３
                    .mudtSIIRE(0).mintSIME3 = CInt(Me.txtSI17.Text.Trim)
                End If

                If mbln有効(18) Then	'締日４
                    .mudtSIIRE(0).mintSIME4 = CInt(Me.txtSI18.Text.Trim)
                End If

                If mbln有効(19) Then	'締日５
                    .mudtSIIRE(0).mintSIME5 = CInt(Me.txtSI19.Text.Trim)
                End If

                If mbln有効(20) Then	'締日６
                    .mudtSIIRE(0).mintSIME6 = CInt(Me.txtSI20.Text.Trim)
                End If

                If mbln有効(21) Then	'最終支払月
                    .mudtSIIRE(0).mintSAITO_TUKI = CInt(Me.txtSI21.Text.Trim)
                End If

                If mbln有効(22) Then	'最終支払日
                    .mudtSIIRE(0).mintSAITO_HI = CInt(Me.txtSI22.Text.Trim)
                End If

                If mbln有効(23) Then	'消費税区分
                    .mudtSIIRE(0).mintTAXKUBN = CInt(Me.txtSI23.Text.Trim)
                End If

                If mbln有効(24) Then	'消費税の処理方法
                    .mudtSIIRE(0).mintTAXCOMP = CInt(Me.txtSI24.Text.Trim)
                End If

                If mbln有効(25) Then	'振込銀行名
                    .mudtSIIRE(0).mstrFBANK = Me.txtSI25.Text.Trim
                End If

                If mbln有効(26) Then	'電送先銀行コード
                    .mudtSIIRE(0).mintFBANKCD = CInt(Me.txtSI26.Text.Trim)
                End If


                If mbln有効(27) Then	'振込銀行支店名
                    .mudtSIIRE(0).mstrFSTEN = Me.txtSI27.Text.Trim
                End If

                If mbln有効(28) Then	'電送先支店コード
                    .mudtSIIRE(0).mintFSTENCD = CInt(Me.txtSI28.Text.Trim)
                End If


                If mbln有効(29) Then	'仕入先口座区分
                    .mudtSIIRE(0).mintKKUBN = CInt(Me.txtSI29.Text.Trim)
                End If

                If mbln有効(30) Then	'仕入先口座番号
                    ' An empty account-number box stores 0. Any other text is trimmed and
                    ' converted with CLng into the Long field.
                    If Me.txtSI30.Text = "" Then
                        .mudtSIIRE(0).mlngFKOZA = 0
                    Else
                        .mudtSIIRE(0).mlngFKOZA = CLng(Me.txtSI30.Text.Trim)
                    End If
                End If

                If mbln有効(31) Then	'仕入先口座名
                    .mudtSIIRE(0).mstrFNAME = Me.txtSI31.Text.Trim
                End If


                If mbln有効(32) Then	'仕入先口座名(ｶﾅ)
                    .mudtSIIRE(0).mstrFNAMEKANA = Me.txtSI32.Text.Trim
                End If


                If mbln有効(33) Then	'手数料１
                    .mudtSIIRE(0).mintTESU1 = CInt(Me.txtSI33.Text.Trim)
                End If

                If mbln有効(34) Then	'手数料２
                    .mudtSIIRE(0).mintTESU2 = CInt(Me.txtSI34.Text.Trim)
                End If

                If mbln有効(35) Then	'端数処理区分
                    .mudtSIIRE(0).mintHAKUBN = CInt(Me.txtSI35.Text.Trim)
                End If

                If mbln有効(36) Then	'端数処理方法
                    .mudtSIIRE(0).mintHAHOU = CInt(Me.txtSI36.Text.Trim)
                End If

                If mbln有効(37) Then	'EOS手数料1
                    .mudtSIIRE(0).mintEOSTESU1 = CInt(Me.txtSI37.Text.Trim)
                End If

                If mbln有効(38) Then	'EOS手数料
                    .mudtSIIRE(0).mdecEOSTESU2 = CDec(Me.txtSI38.Text.Trim)
                End If

                If mbln有効(39) Then	'追加処理区分
                    .mudtSIIRE(0).mintOHKBN = CInt(Me.txtSI39.Text.Trim)
                End If

                If mbln有効(40) Then	'割引区分
                    .mudtSIIRE(0).mintWAREK = CInt(Me.txtSI40.Text.Trim)
                End If

                If mbln有効(41) Then	'辞典区分
                    .mudtSIIRE(0).mintJDOKUBN = CInt(Me.txtSI41.Text.Trim)
                End If

                If mbln有効(42) Then	'通常商品発注サイクル1
                    .mudtSIIRE(0).mintCYCLE1 = CInt(Me.txtSI42.Text.Trim)
                End If

                If mbln有効(43) Then	'通常商品発注サイクル2
                    .mudtSIIRE(0).mintCYCLE2 = CInt(Me.txtSI43.Text.Trim)
                End If

                If mbln有効(44) Then	'通常商品発注サイクル3
                    .mudtSIIRE(0).mintCYCLE3 = CInt(Me.txtSI44.Text.Trim)
                End If

                If mbln有効(45) Then	'通常商品発注サイクル4
                    .mudtSIIRE(0).mintCYCLE4 = CInt(Me.txtSI45.Text.Trim)
                End If

                If mbln有効(46) Then	'通常商品発注サイクル5
                    .mudtSIIRE(0).mintCYCLE5 = CInt(Me.txtSI46.Text.Trim)
                End If

                If mbln有効(47) Then	'通常商品発注サイクル6
                    .mudtSIIRE(0).mintCYCLE6 = CInt(Me.txtSI47.Text.Trim)
                End If

                If mbln有効(48) Then	'通常商品発注サイクル7
                    .mudtSIIRE(0).mintCYCLE7 = CInt(Me.txtSI48.Text.Trim)
                End If

                If mbln有効(49) Then	'日付指定発注サイクル1
                    .mudtSIIRE(0).mintNCYCLE1 = CInt(Me.txtSI49.Text.Trim)
                End If

                If mbln有効(50) Then	'日付指定発注サイクル2
                    .mudtSIIRE(0).mintNCYCLE2 = CInt(Me.txtSI50.Text.Trim)
                End If

                If mbln有効(51) Then	'日付指定発注サイクル3
                    .mudtSIIRE(0).mintNCYCLE3 = CInt(Me.txtSI51.Text.Trim)
                End If

                If mbln有効(52) Then	'日付指定発注サイクル4
                    .mudtSIIRE(0).mintNCYCLE4 = CInt(Me.txtSI52.Text.Trim)
                End If

                If mbln有効(53) Then	'日付指定発注サイクル5
                    .mudtSIIRE(0).mintNCYCLE5 = CInt(Me.txtSI53.Text.Trim)
                End If

                If mbln有効(54) Then	'日付指定発注サイクル6
                    .mudtSIIRE(0).mintNCYCLE6 = CInt(Me.txtSI54.Text.Trim)
                End If

                If mbln有効(55) Then	'日付指定発注サイクル7
                    .mudtSIIRE(0).mintNCYCLE7 = CInt(Me.txtSI55.Text.Trim)
                End If

                If mbln有効(56) Then	'支払ライン
                    .mudtSIIRE(0).mintHYUDENLINE = CInt(Me.txtSI56.Text.Trim)
                End If

                If mbln有効(57) Then	'調整コード
                    .mudtSIIRE(0).mintCYOUAI = CInt(Me.txtCYOUAICD.Text.Trim)
                End If

                If mbln有効(58) Then	'銘柄非対象1
                    .mudtSIIRE(0).mintSITE1 = CInt(Me.txtSI58.Text.Trim)
                End If

                If mbln有効(59) Then	'銘柄非対象2
                    .mudtSIIRE(0).mintSITE2 = CInt(Me.txtSI59.Text.Trim)
                End If

                If mbln有効(60) Then	'銘柄非対象3
                    .mudtSIIRE(0).mintSITE3 = CInt(Me.txtSI60.Text.Trim)
                End If

                If mbln有効(61) Then	'銘柄非対象4
                    .mudtSIIRE(0).mintSITE4 = CInt(Me.txtSI61.Text.Trim)
                End If

                If mbln有効(62) Then	'銘柄非対象5
                    .mudtSIIRE(0).mintSITE5 = CInt(Me.txtSI62.Text.Trim)
                End If

                If mbln有効(63) Then	'銘柄非対象6
                    .mudtSIIRE(0).mintSITE6 = CInt(Me.txtSI63.Text.Trim)
                End If

                If mbln有効(64) Then	'納品範囲指定開始
                    ' Slashes are removed before conversion, so "12/31" is stored as 1231.
                    .mudtSIIRE(0).mintNDATES = CInt(Replace(Me.txtSI64.Text.Trim, "/", ""))
                End If

                If mbln有効(65) Then	'納品範囲指定終了
                    .mudtSIIRE(0).mintNDATEE = CInt(Replace(Me.txtSI65.Text.Trim, "/", ""))
                End If

            ' The terminal and program ID are always written, whatever the enabled flags, so every
            ' insert records where it came from.
            .mudtSIIRE(0).mintTNMTNO = gintIni端末	    '（登録する端末）
            .mudtSIIRE(0).mstrPGMID = gstrPGMID         'ﾌﾟﾛｸﾞﾗﾑID

            ' The function returns the insert's own True/False, and sub実行処理 uses it to choose
            ' between the success display and the failure box.
            fnc新規登録処理 = gobjSiire.fnc仕入先_新規()

        End With

    End Function


End Class
