' Saves and deletes the supplier record shown on this form, and lays out the form's item fields
' from a per-item table. Changing copies every text box, trimmed, into the first element of
' gobjSiire's record array and then calls its change routine. Deleting clears that object and sets
' only the company and supplier code before calling its delete routine. subTextProp reads
' mudt項目Data to place each label and text box, hides items the current terminal or staff level may
' not see, and records which items are active in both gobjSiire.mbln有効 and mbln有効. Option Strict
' Off lets screen text be assigned straight to numeric members, converted at run time.
Option Strict Off
Option Explicit On

Partial Public Class mFrmMT1208
    Inherits System.Windows.Forms.Form
    '-------------------------------------------------------------------------------
    '　処理概要　：変更処理
    '　引数　　　：
    '　戻り値　　：
    '　備考　　　：
    '-------------------------------------------------------------------------------
    Private Function fnc変更処理() As Boolean

        '更新者セット
        gobjTanto.mlngTANTO = glngIni担当者

        '処理
        With gobjSiire
            ' Only element 0 of mudtSIIRE carries the record. Company gintIni会社 and the form's
            ' mintSIIRE identify which supplier fnc仕入先_変更 updates, and every other member is
            ' overwritten from its text box, trimmed, with no clear beforehand.
            With .mudtSIIRE(0)
                .mintKAISYA = gintIni会社
                .mintCD = mintSIIRE
                .mstrNM = Trim(txtNM.Text)
                .mstrKANA = Trim(txtKANA.Text)
                .mstrDAIHY = Trim(txtSI5.Text)
                .mstrZIPCD = Trim(txtSI6.Text)
                .mstrADDR1 = Trim(txtSI7.Text)
                .mstrADDR2 = Trim(txtSI8.Text)
                .mstrTEL = Trim(txtSI9.Text)
                .mstrFAX = Trim(txtSI10.Text)
                .mstrMAIL = Trim(txtSI11.Text)
                ' From here on, many members are numeric but receive trimmed text directly. Under
                ' Option Strict Off the conversion happens at assignment, so each such box must
                ' hold numeric text by this point, or a cast exception stops the save before the
                ' update call.
                .mintCHIKU = Trim(txtSI12.Text)
                ' Any percent sign is stripped before the decimal conversion, so an entry of
                ' "12.5%" is stored as 12.5.
                .mdecBUBIK = Replace(Trim(txtSI13.Text), "%", "")
                .mintSOUGAKU = Trim(txtSI14.Text)
                .mintSIME1 = Trim(txtSI15.Text)
                .mintSIME2 = Trim(txtSI16.Text)
                .mintSIME3 = Trim(txtSI17.Text)
                .mintSIME4 = Trim(txtSI18.Text)
                .mintSIME5 = Trim(txtSI19.Text)
                .mintSIME6 = Trim(txtSI20.Text)
                .mintSAITO_TUKI = Trim(txtSI21.Text)
                .mintSAITO_HI = Trim(txtSI22.Text)
                .mintTAXKUBN = Trim(txtSI23.Text)
                .mintTAXCOMP = Trim(txtSI24.Text)
                .mstrFBANK = Trim(txtSI25.Text)
                .mintFBANKCD = Trim(txtSI26.Text)
                .mstrFSTEN = Trim(txtSI27.Text)
                .mintFSTENCD = Trim(txtSI28.Text)
                .mintKKUBN = Trim(txtSI29.Text)
                .mlngFKOZA = Trim(txtSI30.Text)
                .mstrFNAME = Trim(txtSI31.Text)
                .mstrFNAMEKANA = Trim(txtSI32.Text)
                .mintTESU1 = Trim(txtSI33.Text)
                .mintTESU2 = Trim(txtSI34.Text)
                .mintHAKUBN = Trim(txtSI35.Text)
                .mintHAHOU = Trim(txtSI36.Text)
                .mintEOSTESU1 = Trim(txtSI37.Text)
                .mdecEOSTESU2 = Trim(txtSI38.Text)
                .mintOHKBN = Trim(txtSI39.Text)
                .mintWAREK = Trim(txtSI40.Text)
                .mintJDOKUBN = Trim(txtSI41.Text)
                .mintCYCLE1 = Trim(txtSI42.Text)
                .mintCYCLE2 = Trim(txtSI43.Text)
                .mintCYCLE3 = Trim(txtSI44.Text)
                .mintCYCLE4 = Trim(txtSI45.Text)
                .mintCYCLE5 = Trim(txtSI46.Text)
                .mintCYCLE6 = Trim(txtSI47.Text)
                .mintCYCLE7 = Trim(txtSI48.Text)
                .mintNCYCLE1 = Trim(txtSI49.Text)
                .mintNCYCLE2 = Trim(txtSI50.Text)
                .mintNCYCLE3 = Trim(txtSI51.Text)
                .mintNCYCLE4 = Trim(txtSI52.Text)
                .mintNCYCLE5 = Trim(txtSI53.Text)
                .mintNCYCLE6 = Trim(txtSI54.Text)
                .mintNCYCLE7 = Trim(txtSI55.Text)
                .mintHYUDENLINE = Trim(txtSI56.Text)
                ' This field is read from txtCYOUAICD rather than a numbered box.
                ' txtCYOUAICD_LostFocus rewrites that box with the form's own supplier code when
                ' it is left blank or zero.
                .mintCYOUAI = Trim(txtCYOUAICD.Text)
                .mintSITE1 = Trim(txtSI58.Text)
                .mintSITE2 = Trim(txtSI59.Text)
                .mintSITE3 = Trim(txtSI60.Text)
                .mintSITE4 = Trim(txtSI61.Text)
                .mintSITE5 = Trim(txtSI62.Text)
                .mintSITE6 = Trim(txtSI63.Text)
                ' Every slash is removed before the integer conversion, so a slash-separated date
                ' becomes a single run of digits. The end value on the next line is handled the
                ' same way.
                .mintNDATES = Replace(Trim(txtSI64.Text), "/", "")
                .mintNDATEE = Replace(Trim(txtSI65.Text), "/", "")
                ' The terminal number and program ID come from globals, not the screen, so each
                ' change is stamped with where it was made.
                .mintTNMTNO = gintIni端末
                .mstrPGMID = gstrPGMID
            End With
        End With

        'マスター更新
        Call gobjSiire.fnc仕入先_変更()

        ' True is returned without inspecting the result of fnc仕入先_変更. The only way a caller sees
        ' a problem is an exception propagating out of the fill or the update.
        Return True
    End Function
    '-------------------------------------------------------------------------------
    '　処理概要　：削除処理
    '　引数　　　：
    '　戻り値　　：
    '　備考　　　：
    '-------------------------------------------------------------------------------
    Private Function fnc削除処理() As Boolean

        '更新者セット
        gobjTanto.mlngTANTO = glngIni担当者

        'データクリア
        gobjSiire.sub_Clear_All()

        '処理
        With gobjSiire
            ' sub_Clear_All has already run, so every member except the key set here reaches
            ' fnc仕入先_削除 in its cleared state. Company plus supplier code alone identify the record
            ' to delete.
            With .mudtSIIRE(0)
                .mintKAISYA = gintIni会社
                .mintCD = mintSIIRE
            End With
        End With

        'マスター更新
        Call gobjSiire.fnc仕入先_削除()

        ' As in the change routine, the delete call's own result is not checked before returning
        ' True.
        Return True
    End Function
    ''' <summary>
    ''' Validates the 帳合 code when its box loses focus. With txtCD holding "000123": a blank or 0
    ''' entry is rewritten to "123" and labelled as the own supplier, and typing 123 gives the same
    ''' label. Any other code, say 456, is looked up, showing either its name or a message that
    ''' returns focus to the box.
    ''' </summary>
    Private Sub txtCYOUAICD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCYOUAICD.LostFocus
        '自場所なら仕入先名を表示

        ' F3 has cleared the screen: there is no supplier to compare with.
        If Trim(txtCD.Text) = "" Then Exit Sub
        ' A blank entry is treated as zero, so the integer conversion below has a number to read
        ' and the own-supplier branch is taken.
        If Trim(txtCYOUAICD.Text) = "" Then txtCYOUAICD.Text = "0"

        Dim nCYOUAICD As Integer
        ' Implicit conversion under Option Strict Off; non-numeric text in the box raises a cast
        ' exception here.
        nCYOUAICD = Trim(txtCYOUAICD.Text)

        ' The label is cleared before branching, so a failed lookup leaves no stale name from an
        ' earlier code.
        lblCYOUAINM.Text = ""

        If nCYOUAICD = 0 Then
            ' Format with "0" drops leading zeros, so a supplier code typed as "000123" is written
            ' back as "123".
            txtCYOUAICD.Text = Format(CInt(Trim(txtCD.Text)), "0")
            lblCYOUAINM.Text = " 自仕入先　"
        ElseIf nCYOUAICD = CInt(Trim(txtCD.Text)) Then
            lblCYOUAINM.Text = " 自仕入先　"
        Else
            ' The lookup key is set on gobjSiire's top-level mintKAISYA and mintCD, which are
            ' separate members from those of mudtSIIRE(0).
            gobjSiire.mintKAISYA = gintIni会社
            gobjSiire.mintCD = nCYOUAICD
            If gobjSiire.fncSIIRE帳合_Check = True Then
                lblCYOUAINM.Text = gobjSiire.mstrSIIRE_Name
            Else
                Call MsgBox("この帳合先は、登録されていません。")
                ' Focus is pulled back so an unregistered code must be corrected. The typed value
                ' is left in the box and the name label stays blank.
                txtCYOUAICD.Focus()
            End If
        End If
    End Sub

    Private Sub CntFP_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CntFP.MouseEnter
    End Sub
    '-------------------------------------------------------------------------------
    '   処理概要　    : テキストボックスマウスクリック処理
    '   引数　　　    : sender(type Object)
    '                 : e(type EventArgs)
    '   戻り値　　    : 
    '   備考　　      : 
    '-------------------------------------------------------------------------------
    Private Sub subTextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Selecting the whole text on click lets the next keystroke replace the value. The cast
        ' requires the sender to be a TextBox, and with no Handles clause this runs only where it
        ' has been attached.
        CType(sender, TextBox).SelectAll()
    End Sub

    ''' <summary>
    ''' Builds the screen layout: item 2, the supplier code, is always shown, while items 3 to
    ''' mintMax_項目 are shown only when their level permits. Each shown item is positioned by its own
    ''' routine and flagged active.
    ''' </summary>
    Private Sub subTextProp()

        With lblCD
            .Visible = True             '仕入先CD
        End With

        Dim cur As Integer
        With lblCD
            ' Index 2 of mudt項目Data describes the supplier code; its caption, row and two column
            ' positions come from that table entry.
            cur = 2
            .Visible = True
            .Text = mudt項目Data(cur).mstrName
            .Top = mudt項目Data(cur).mintLine
            .Left = mudt項目Data(cur).mintPos1
        End With

        With txtCD
            .Visible = True
            .Top = mudt項目Data(cur).mintLine
            .Left = mudt項目Data(cur).mintPos2
            .TabIndex = mudt項目Data(cur).mintIndex
            .Tag = mudt項目Data(cur).mintTag
            .TabStop = mudt項目Data(cur).mintTabStop
            ' The supplier code is capped at 6 by both MaxLength and NnsMaxByte.
            .MaxLength = 6
            .NnsMaxByte = 6

        End With


        ' Unlike items 3 upward, item 2 is registered in the name arrays and flagged active in
        ' both flag arrays with no level check.
        gudtItmNM(2) = mudt項目Data(cur).mstrName
        mudtItemNM(2) = mudt項目Data(cur).mstrMemo2
        gobjSiire.mbln有効(2) = True
        mbln有効(2) = True

        ' The 帳合 name label starts hidden on every layout pass.
        lblCYOUAINM.Visible = False
        ' Each item is first hidden and flagged inactive, so a repeated call starts from a clean
        ' state and items failing the level test stay hidden.
        For cur = 3 To mintMax_項目
            gobjSiire.mbln有効(cur) = False
            mbln有効(cur) = False

            ' Each control array is checked for Nothing because an index may have no text box or
            ' label.
            If cntTextBox(cur) IsNot Nothing Then
                cntTextBox(cur).Visible = False
            End If

            If cntlbl(cur) IsNot Nothing Then
                cntlbl(cur).Visible = False
            End If
            If cntlbl2(cur) IsNot Nothing Then
                cntlbl2(cur).Visible = False
            End If
            ' A level of zero or below keeps the item hidden. Otherwise either comparison passing
            ' is enough: level 3 with terminal level 2 and staff level 5 passes through the
            ' terminal check.
            If mudt項目Data(cur).mintLevel > 0 Then
                If mudt項目Data(cur).mintLevel >= gintIni端末Level Or mudt項目Data(cur).mintLevel >= gintIni担当Level Then

                    ' Cases run from 3 to 65. An index with no matching Case is still flagged
                    ' active below, even though none of its controls were laid out.
                    Select Case cur

                        Case 3      '仕入先名
                            Call sub仕入先名(cur)
                        Case 4      'カナ名
                            Call subカナ名(cur)
                        Case 5      '代表者名
                            Call sub代表者名(cur)
                        Case 6      '郵便番号
                            Call sub郵便番号(cur)
                        Case 7      '住所･･･(1)
                            Call sub住所１(cur)
                        Case 8      '住所･･･(2)
                            Call sub住所2(cur)
                        Case 9      '電話番号
                            Call sub電話番号(cur)
                        Case 10      'FAX番号
                            Call subFAX番号(cur)
                        Case 11      'メールＡＤ
                            Call subメールアドレス(cur)
                        Case 12     '地区ｺｰﾄﾞ
                            Call sub地区コード(cur)
                        Case 13    '原価率
                            Call sub原価率(cur)
                        Case 14    '総額仕入先
                            Call sub総額仕入先(cur)
                        Case 15     '締日1
                            Call sub締日1(cur)
                        Case 16     '締日2
                            Call sub締日2(cur)
                        Case 17     '締日3
                            Call sub締日3(cur)
                        Case 18     '締日4
                            Call sub締日4(cur)
                        Case 19     '締日5
                            Call sub締日5(cur)
                        Case 20     '締日6
                            Call sub締日6(cur)
                        Case 21     '支払サイト遅れ(月)
                            Call sub支払サイト遅れ月(cur)
                        Case 22     '支払サイト払い(日)
                            Call sub支払サイト払い日(cur)
                        Case 23     '消費税区分
                            Call sub消費税区分(cur)
                        Case 24     '消費税計算
                            Call sub消費税計算(cur)
                        Case 25     '振込先銀行
                            Call sub振込先銀行(cur)
                        Case 26     '振込先銀行コード
                            Call sub振込先銀行コード(cur)
                        Case 27     '振込先支店
                            Call sub振込先支店(cur)
                        Case 28     '振込先支店コード
                            Call sub振込先支店コード(cur)
                        Case 29     '口座区分
                            Call sub口座区分(cur)
                        Case 30     '口座番号
                            Call sub口座番号(cur)
                        Case 31     '口座名義人氏名
                            Call sub口座名義人氏名(cur)
                        Case 32     '口座名義人氏名ｶﾅ
                            Call sub口座名義人氏名ｶﾅ(cur)
                        Case 33     '手数料3万以上
                            Call sub手数料3万以上(cur)
                        Case 34     '手数料3万未満
                            Call sub手数料3万未満(cur)
                        Case 35     '発注区分
                            Call sub発注区分(cur)
                        Case 36     '発注方法
                            Call sub発注方法(cur)
                        Case 37     'ＥＯＳ基本料
                            Call subＥＯＳ基本料(cur)
                        Case 38     'ＥＯＳ行処理料
                            Call subＥＯＳ行処理料(cur)
                        Case 39     '発注明細書
                            Call sub発注明細書(cur)
                        Case 40     '和暦区分
                            Call sub和暦区分(cur)
                        Case 41     '自動発注
                            Call sub自動発注(cur)
                        Case 42     '発注サイクル1
                            Call sub発注サイクル1(cur)
                        Case 43     '発注サイクル2
                            Call sub発注サイクル2(cur)
                        Case 44     '発注サイクル3
                            Call sub発注サイクル3(cur)
                        Case 45     '発注サイクル4
                            Call sub発注サイクル4(cur)
                        Case 46     '発注サイクル5
                            Call sub発注サイクル5(cur)
                        Case 47     '発注サイクル6
                            Call sub発注サイクル6(cur)
                        Case 48     '発注サイクル7
                            Call sub発注サイクル7(cur)
                        Case 49     '納品サイクル1
                            Call sub納品サイクル1(cur)
                        Case 50     '納品サイクル2
                            Call sub納品サイクル2(cur)
                        Case 51     '納品サイクル3
                            Call sub納品サイクル3(cur)
                        Case 52     '納品サイクル4
                            Call sub納品サイクル4(cur)
                        Case 53     '納品サイクル5
                            Call sub納品サイクル5(cur)
                        Case 54     '納品サイクル6
                            Call sub納品サイクル6(cur)
                        Case 55     '納品サイクル7
                            Call sub納品サイクル7(cur)
                        Case 56     '発注伝票行数
                            Call sub発注伝票行数(cur)
                        Case 57     '帳合先
                            Call sub帳合先(cur)
                        Case 58     '支払予定1
                            Call sub支払予定1(cur)
                        Case 59     '支払予定2
                            Call sub支払予定2(cur)
                        Case 60     '支払予定3
                            Call sub支払予定3(cur)
                        Case 61     '支払予定4
                            Call sub支払予定4(cur)
                        Case 62     '支払予定5
                            Call sub支払予定5(cur)
                        Case 63     '支払予定6
                            Call sub支払予定6(cur)
                        Case 64     '値引期間_S
                            Call sub値引期間_S(cur)
                        Case 65     '値引期間_E
                            Call sub値引期間_E(cur)
                    End Select

                    ' Both flag arrays are kept in step, so gobjSiire and the form agree on which
                    ' items are in use.
                    gobjSiire.mbln有効(cur) = True
                    mbln有効(cur) = True

                    ' gintLastNns ends up holding the highest TabIndex among active items. It is
                    ' only ever raised here, never lowered, so the value carries over between
                    ' calls.
                    If mudt項目Data(cur).mintIndex > gintLastNns Then
                        gintLastNns = mudt項目Data(cur).mintIndex
                    End If
                End If
            End If

        Next

    End Sub

    ''' <summary>
    ''' Every per-item routine follows this pattern. The label gets the caption, both controls share
    ''' row mintLine, the label sits at mintPos1 and the box at mintPos2. Tab order, Tag and TabStop
    ''' come from the same table entry.
    ''' </summary>
    Private Sub sub仕入先名(ByVal i As Integer)
        '仕入先名
        With lblNM
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With txtNM
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            ' Name input is capped at 40 by both MaxLength and NnsMaxByte.
            .MaxLength = 40
            .NnsMaxByte = 40
            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub
    Private Sub subカナ名(ByVal i As Integer)
        'カナ名
        With lblKANA
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With txtKANA
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop

            ' Half-width katakana IME mode is set for the reading field, with the same cap of 40.
            .ImeMode = Windows.Forms.ImeMode.KatakanaHalf
            .MaxLength = 40
            .NnsMaxByte = 40
            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub
    Private Sub sub代表者名(ByVal i As Integer)
        '代表者名
        With lblSI5
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With txtSI5
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .MaxLength = 30
            .NnsMaxByte = 30
            ' Hiragana IME mode switches on Japanese input for the representative's name, which is
            ' capped at 30.
            .ImeMode = Windows.Forms.ImeMode.Hiragana
        End With
        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub
    Private Sub sub郵便番号(ByVal i As Integer)
        '郵便番号
        With lblSI6
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        ' No MaxLength, NnsMaxByte or IME mode is set for the postal code, so the box keeps
        ' whatever limits it already has.
        With txtSI6
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
        End With

        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2

    End Sub
    Private Sub sub住所１(ByVal i As Integer)
        '住所･･･(1)
        With lblSI7
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With txtSI7
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .ImeMode = Windows.Forms.ImeMode.Hiragana
            ' Address lines are capped at 50 and use hiragana IME mode; the second address line is
            ' set up the same way.
            .MaxLength = 50
            .NnsMaxByte = 50
            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub
    Private Sub sub住所2(ByVal i As Integer)
        '住所･･･(2)
        With lblSI8
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With txtSI8
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .ImeMode = Windows.Forms.ImeMode.Hiragana
            .MaxLength = 50
            .NnsMaxByte = 50
            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub
    Private Sub sub電話番号(ByVal i As Integer)
        '電話番号
        With lblSI9
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With txtSI9
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            ' The phone number is capped at 15, and no IME mode is set.
            .MaxLength = 15
            .NnsMaxByte = 15
        End With

        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

End Class
