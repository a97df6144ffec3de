' Handles focus-loss checks on a supplier master maintenance form. When the code box loses focus,
' the number entered is looked up through gobjSiire for company gintIni会社. Whether a record is
' found, together with the processing mode in mint処理区分, decides the outcome: load the record for
' change or delete, fill default values for a new entry, or reject the code. Both accepting paths
' put the form into its editing state by setting the mode, enabling Fkey flags and applying them
' with subFkey_Function, locking txtCD, focusing txtNM and storing the code in mintSIIRE. The
' postal-code box separately normalises its input and fills the two address boxes from gobjZIPMF.
Option Explicit On 

Imports System.Data.OracleClient

Partial Public Class mFrmMT1208
    Inherits System.Windows.Forms.Form

    '*** コードタイプ LostFocus *****************************************************************
    Private Sub txt仕入先_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCD.LostFocus
        Dim blnRtn As Boolean

        ' Records Me.ActiveControl into mconCONTROL before any of the focus changes made further
        ' down.
        mconCONTROL = Me.ActiveControl
        ' The empty branch skips the lookup when a cancel is pending or the control has flagged
        ' its own error; only the flag reset at the end runs.
        If mblnChk_Cancel = True Or txtCD.NnsErrValue = True Then
        ElseIf Me.txtCD.Text = Nothing Then
            ' An empty code is not accepted: focus is sent back to txtCD and mblnERR_On marks the
            ' error.
            Me.txtCD.Focus()
            mblnERR_On = True
        Else
            ' CInt converts the text, so txtCD is expected to hold a numeric code by this point.
            Dim intSIIRE As Integer = CInt(Me.txtCD.Text)
            ' The query array is replaced with a single new element so that only company and code
            ' are set as keys. fnc仕入先_get reads element 0, and its Boolean result picks the found
            ' or not-found path.
            gobjSiire.mudtSIIRE = New clsSIIRE.mclsSIIRE.Data(0) {}
            With gobjSiire
                .mudtSIIRE(0).mintKAISYA = gintIni会社
                .mudtSIIRE(0).mintCD = intSIIRE
                blnRtn = gobjSiire.fnc仕入先_get()
                If blnRtn Then
                    Call sub判定_Get(intSIIRE)
                Else
                    Call sub判定_Noget(intSIIRE)
                End If
            End With
        End If
        mblnChk_Cancel = False
    End Sub
    '仕入先がある時の判定
    Private Sub sub判定_Get(ByVal intSIIRE As Integer)
        ' An existing record is accepted only in free, change or delete mode. In new mode, finding
        ' it means the code is a duplicate, so it goes to the Else branch.
        If mint処理区分 = フリー Or mint処理区分 = 変更 Or mint処理区分 = 削除 Then

            Call sub仕入先内容表示()
            'データの引き取り
            Me.lbl2CD.Text = ""
            ' Free mode becomes change mode once an existing record is found; change and delete
            ' keep their mode.
            If mint処理区分 = フリー Then
                mint処理区分 = 変更
            End If
            Call sub処理区分画面設定()
            ' With a record loaded, only 中止, 変更, 削除 and 実行 are enabled. The flags take effect only
            ' when subFkey_Function is called.
            Fkey(F中止) = True
            Fkey(F変更) = True
            Fkey(F削除) = True
            Fkey(F実行) = True
            Fkey(F終了) = False
            Fkey(Fフリー) = False
            Fkey(F新規) = False
            Fkey(F出力) = False
            Fkey(F検索) = False
            Fkey(F担当) = False
            Fkey(F設定) = False
            subFkey_Function()
            mblnERR_On = False
            Me.txtNM.Focus()
            ' The code box is locked so the key cannot change while its record is being edited.
            Me.txtCD.Enabled = False
            CntFP.mcntFPstrMsg = ""
            CntFP.cntsubFP_Disp(5)
            mintSIIRE = intSIIRE
        Else
            ' Rejection path: shows the code as already registered, clears the box and returns
            ' focus with the error flag set.
            Me.lbl2CD.Text = intSIIRE & " は登録済みです。"
            MsgBox("すでに仕入先登録済みです。", , "注意")
            mblnERR_On = True
            Me.txtCD.Text = ""
            Me.txtCD.Focus()
        End If

    End Sub
    '仕入先がない時の判定
    Private Sub sub判定_Noget(ByVal intSIIRE As Integer)
        ' A missing record is accepted only in free or new mode; change and delete need an
        ' existing supplier.
        If mint処理区分 = フリー Or mint処理区分 = 新規 Then
            Me.lbl2CD.Text = ""
            mint処理区分 = 新規

            ' Defaults come from mudt項目Data(n).mstrNewSet, where n matches the number in the box
            ' name. Each value goes through CInt and Format "0", so a stored "3" shows as "3" and
            ' every default must be numeric text.
            Me.txtSI33.Text = Format(CInt(mudt項目Data(33).mstrNewSet), "0")
            Me.txtSI34.Text = Format(CInt(mudt項目Data(34).mstrNewSet), "0")
            Me.txtSI14.Text = Format(CInt(mudt項目Data(14).mstrNewSet), "0")
            Me.txtSI23.Text = Format(CInt(mudt項目Data(23).mstrNewSet), "0")
            Me.txtSI24.Text = Format(CInt(mudt項目Data(24).mstrNewSet), "0")
            Me.txtSI21.Text = Format(CInt(mudt項目Data(21).mstrNewSet), "0")
            Me.txtSI22.Text = Format(CInt(mudt項目Data(22).mstrNewSet), "0")
            Me.txtSI35.Text = Format(CInt(mudt項目Data(35).mstrNewSet), "0")
            Me.txtSI36.Text = Format(CInt(mudt項目Data(36).mstrNewSet), "0")
            Me.txtSI39.Text = Format(CInt(mudt項目Data(39).mstrNewSet), "0")
            Me.txtSI40.Text = Format(CInt(mudt項目Data(40).mstrNewSet), "0")
            Me.txtSI41.Text = Format(CInt(mudt項目Data(41).mstrNewSet), "0")
            Me.txtSI13.Text = Format(CInt(mudt項目Data(13).mstrNewSet), "0")
            Me.txtSI37.Text = Format(CInt(mudt項目Data(37).mstrNewSet), "0")
            Me.txtSI38.Text = Format(CInt(mudt項目Data(38).mstrNewSet), "0")
            Me.txtSI56.Text = Format(CInt(mudt項目Data(56).mstrNewSet), "0")
            Me.txtSI15.Text = Format(CInt(mudt項目Data(15).mstrNewSet), "0")
            Me.txtSI16.Text = Format(CInt(mudt項目Data(16).mstrNewSet), "0")
            Me.txtSI17.Text = Format(CInt(mudt項目Data(17).mstrNewSet), "0")
            Me.txtSI18.Text = Format(CInt(mudt項目Data(18).mstrNewSet), "0")
            Me.txtSI19.Text = Format(CInt(mudt項目Data(19).mstrNewSet), "0")
            Me.txtSI20.Text = Format(CInt(mudt項目Data(20).mstrNewSet), "0")
            Me.txtSI42.Text = Format(CInt(mudt項目Data(42).mstrNewSet), "0")
            Me.txtSI43.Text = Format(CInt(mudt項目Data(43).mstrNewSet), "0")
            Me.txtSI44.Text = Format(CInt(mudt項目Data(44).mstrNewSet), "0")
            Me.txtSI45.Text = Format(CInt(mudt項目Data(45).mstrNewSet), "0")
            Me.txtSI46.Text = Format(CInt(mudt項目Data(46).mstrNewSet), "0")
            Me.txtSI47.Text = Format(CInt(mudt項目Data(47).mstrNewSet), "0")
            Me.txtSI48.Text = Format(CInt(mudt項目Data(48).mstrNewSet), "0")
            Me.txtSI49.Text = Format(CInt(mudt項目Data(49).mstrNewSet), "0")
            Me.txtSI50.Text = Format(CInt(mudt項目Data(50).mstrNewSet), "0")
            Me.txtSI51.Text = Format(CInt(mudt項目Data(51).mstrNewSet), "0")
            Me.txtSI52.Text = Format(CInt(mudt項目Data(52).mstrNewSet), "0")
            Me.txtSI53.Text = Format(CInt(mudt項目Data(53).mstrNewSet), "0")
            Me.txtSI54.Text = Format(CInt(mudt項目Data(54).mstrNewSet), "0")
            Me.txtSI55.Text = Format(CInt(mudt項目Data(55).mstrNewSet), "0")
            ' A new supplier's txtCYOUAICD defaults to its own code, and the label marks it as
            ' itself, matching the self case in sub仕入先内容表示.
            Me.txtCYOUAICD.Text = Me.txtCD.Text
            Me.lblCYOUAINM.Text = " 自仕入先　"
            Me.txtSI58.Text = Format(CInt(mudt項目Data(58).mstrNewSet), "0")
            Me.txtSI59.Text = Format(CInt(mudt項目Data(59).mstrNewSet), "0")
            Me.txtSI60.Text = Format(CInt(mudt項目Data(60).mstrNewSet), "0")
            Me.txtSI61.Text = Format(CInt(mudt項目Data(61).mstrNewSet), "0")
            Me.txtSI62.Text = Format(CInt(mudt項目Data(62).mstrNewSet), "0")
            Me.txtSI63.Text = Format(CInt(mudt項目Data(63).mstrNewSet), "0")
            Me.txtSI64.Text = Format(CInt(mudt項目Data(64).mstrNewSet), "0")
            Me.txtSI65.Text = Format(CInt(mudt項目Data(65).mstrNewSet), "0")

            Call sub処理区分画面設定()
            ' Unlike the found path, only 中止 and 実行 are enabled, because a record that does not
            ' yet exist cannot be changed or deleted.
            Fkey(F中止) = True
            Fkey(F実行) = True
            Fkey(F終了) = False
            Fkey(Fフリー) = False
            Fkey(F新規) = False
            Fkey(F変更) = False
            Fkey(F削除) = False
            Fkey(F出力) = False
            Fkey(F検索) = False
            Fkey(F担当) = False
            Fkey(F設定) = False
            mblnERR_On = False
            Me.txtCD.Enabled = False
            subFkey_Function()
            Me.txtNM.Focus()
            CntFP.mcntFPstrMsg = ""
            CntFP.cntsubFP_Disp(5)
            mintSIIRE = intSIIRE
        Else
            ' Rejection path for change or delete mode when the code does not exist.
            Me.lbl2CD.Text = intSIIRE & " は未登録です。"
            MsgBox("仕入先は未登録です。", , "注意")
            mblnERR_On = True
            Me.txtCD.Text = ""
            Me.txtCD.Focus()
        End If

    End Sub
    '*** コードタイプLostfocus*******************************************************************
    '*** 数値タイプ LostFocus *****************************************************************
    Private Sub txtSI6_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSI6.LostFocus
        Dim intSI6 As Integer
        If mblnChk_Cancel = True Then
        ElseIf txtSI6.Text.TrimEnd.Length > 0 Then
            ' Hyphens are stripped before conversion, so "123-4567" becomes 1234567. Anything
            ' below 100000, such as 12345, is refused as too short.
            intSI6 = CInt(Replace(txtSI6.Text, "-", ""))
            If intSI6 < 100000 Then
                MsgBox("郵便番号は６桁以上です。", , "注意")
                txtSI6.Focus()
                txtSI6.SelectAll()
            Else
                ' The accepted number is re-shown as "000-0000", so 1234567 becomes "123-4567" and
                ' 123456 is padded to "012-3456".
                txtSI6.Text = Format(intSI6, "000-0000")
                Call sub住所_Get()
            End If
        End If

        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Splits the digits again into three plus the rest, looks the number up in gobjZIPMF and fills
    ''' the address when the lookup succeeds.
    ''' </summary>
    Private Sub sub住所_Get()
        Dim booSQL_Err As Boolean
        Dim blnRtn As Boolean
        Dim strSI6 As String

        booSQL_Err = True  '初期値
        strSI6 = Me.txtSI6.Text.Replace("-", "")

        ' Mid takes the first three characters, then up to seven from position 4, so "0123456"
        ' becomes "012-3456".
        Me.txtSI6.Text = Mid(strSI6, 1, 3) + "-" + Mid(strSI6, 4, 7)

        If Me.txtSI6.Text = "" Then Me.txtSI6.Text = "0"
        gobjZIPMF.mudtZIPMF = New clsZIPMF.mclsZIPMF.Data(0) {}
        With gobjZIPMF
            ' The key is the digit string converted to an integer, so a leading zero is dropped:
            ' "0123456" is looked up as 123456.
            .mudtZIPMF(0).mintCD = CInt(strSI6)

            blnRtn = gobjZIPMF.fnc郵便番号_get()
            If blnRtn Then
                ' The address is filled only when both address boxes are empty, so text the user
                ' has already typed is never overwritten. The looked-up names are trimmed.
                If Me.txtSI7.Text = "" And Me.txtSI8.Text = "" Then
                    Me.txtSI7.Text = .mudtZIPMF(0).mstrNM1.Trim
                    Me.txtSI8.Text = .mudtZIPMF(0).mstrNM2.Trim
                End If
            ElseIf booSQL_Err Then
                ' A failed lookup shows a not-registered message and enables the F郵便 key, applied
                ' immediately by subFkey_Function.
                MsgBox("郵便番号は未登録です。", , "エラー")
                Fkey(F郵便) = True
                subFkey_Function()

            Else
                If gobjCommDB.FncGET_MSG(124, 86) Then
                    MsgBox(gobjCommDB.mstrMsg_1 & gobjCommDB.mstrMsg_2)
                    MyBase.SelectNextControl(Me.ActiveControl, False, True, True, True)
                End If
                Me.txtSI7.Text = ""
                Me.txtSI8.Text = ""
            End If
        End With
    End Sub
    '*** 数値タイプLostFocus*******************************************************************
    Private Sub sub仕入先内容表示()
        ' Copies element 0 of gobjSiire, as filled by fnc仕入先_get in the code handler, into the
        ' boxes. Numeric fields are zero-padded to their box width; for example, mintCHIKU 7 under
        ' "00" shows as "07".
        With gobjSiire
            Me.txtNM.Text = .mudtSIIRE(0).mstrNM
            Me.txtKANA.Text = .mudtSIIRE(0).mstrKANA
            Me.txtSI5.Text = .mudtSIIRE(0).mstrDAIHY
            Me.txtSI6.Text = .mudtSIIRE(0).mstrZIPCD
            Me.txtSI7.Text = .mudtSIIRE(0).mstrADDR1
            Me.txtSI8.Text = .mudtSIIRE(0).mstrADDR2
            Me.txtSI9.Text = .mudtSIIRE(0).mstrTEL
            Me.txtSI10.Text = .mudtSIIRE(0).mstrFAX
            Me.txtSI11.Text = .mudtSIIRE(0).mstrMAIL
            Me.txtSI12.Text = Format(.mudtSIIRE(0).mintCHIKU, "00")
            Me.txtSI13.Text = Format(.mudtSIIRE(0).mdecBUBIK, "#0.#0")
            Me.txtSI14.Text = Format(.mudtSIIRE(0).mintSOUGAKU, "0")
            Me.txtSI15.Text = Format(.mudtSIIRE(0).mintSIME1, "00")
            Me.txtSI16.Text = Format(.mudtSIIRE(0).mintSIME2, "00")
            Me.txtSI17.Text = Format(.mudtSIIRE(0).mintSIME3, "00")
            Me.txtSI18.Text = Format(.mudtSIIRE(0).mintSIME4, "00")
            Me.txtSI19.Text = Format(.mudtSIIRE(0).mintSIME5, "00")
            Me.txtSI20.Text = Format(.mudtSIIRE(0).mintSIME6, "00")
            Me.txtSI21.Text = Format(.mudtSIIRE(0).mintSAITO_TUKI, "00")
            Me.txtSI22.Text = Format(.mudtSIIRE(0).mintSAITO_HI, "00")
            Me.txtSI23.Text = Format(.mudtSIIRE(0).mintTAXKUBN, "0")
            Me.txtSI24.Text = Format(.mudtSIIRE(0).mintTAXCOMP, "0")
            Me.txtSI25.Text = .mudtSIIRE(0).mstrFBANK
            Me.txtSI26.Text = Format(.mudtSIIRE(0).mintFBANKCD, "00000")
            Me.txtSI27.Text = .mudtSIIRE(0).mstrFSTEN
            Me.txtSI28.Text = Format(.mudtSIIRE(0).mintFSTENCD, "00000")
            Me.txtSI29.Text = Format(.mudtSIIRE(0).mintKKUBN, "0")
            ' The account number is padded to ten digits, so 12345 shows as "0000012345".
            Me.txtSI30.Text = Format(.mudtSIIRE(0).mlngFKOZA, "0000000000")
            Me.txtSI31.Text = .mudtSIIRE(0).mstrFNAME
            Me.txtSI32.Text = .mudtSIIRE(0).mstrFNAMEKANA
            ' Under "###,###", 1500 shows as "1,500" and a zero amount shows as an empty box,
            ' since the pattern has no required digit.
            Me.txtSI33.Text = Format(.mudtSIIRE(0).mintTESU1, "###,###")
            Me.txtSI34.Text = Format(.mudtSIIRE(0).mintTESU2, "###,###")
            Me.txtSI35.Text = Format(.mudtSIIRE(0).mintHAKUBN, "0")
            Me.txtSI36.Text = Format(.mudtSIIRE(0).mintHAHOU, "0")
            Me.txtSI37.Text = Format(.mudtSIIRE(0).mintEOSTESU1, "##,###,###")
            Me.txtSI38.Text = Format(.mudtSIIRE(0).mdecEOSTESU2, "#,##0.#0")
            Me.txtSI39.Text = Format(.mudtSIIRE(0).mintOHKBN, "00")
            Me.txtSI40.Text = Format(.mudtSIIRE(0).mintWAREK, "0")
            Me.txtSI41.Text = Format(.mudtSIIRE(0).mintJDOKUBN, "0")
            Me.txtSI42.Text = Format(.mudtSIIRE(0).mintCYCLE1, "0")
            Me.txtSI43.Text = Format(.mudtSIIRE(0).mintCYCLE2, "0")
            Me.txtSI44.Text = Format(.mudtSIIRE(0).mintCYCLE3, "0")
            Me.txtSI45.Text = Format(.mudtSIIRE(0).mintCYCLE4, "0")
            Me.txtSI46.Text = Format(.mudtSIIRE(0).mintCYCLE5, "0")
            Me.txtSI47.Text = Format(.mudtSIIRE(0).mintCYCLE6, "0")
            Me.txtSI48.Text = Format(.mudtSIIRE(0).mintCYCLE7, "0")
            Me.txtSI49.Text = Format(.mudtSIIRE(0).mintNCYCLE1, "0")
            Me.txtSI50.Text = Format(.mudtSIIRE(0).mintNCYCLE2, "0")
            Me.txtSI51.Text = Format(.mudtSIIRE(0).mintNCYCLE3, "0")
            Me.txtSI52.Text = Format(.mudtSIIRE(0).mintNCYCLE4, "0")
            Me.txtSI53.Text = Format(.mudtSIIRE(0).mintNCYCLE5, "0")
            Me.txtSI54.Text = Format(.mudtSIIRE(0).mintNCYCLE6, "0")
            Me.txtSI55.Text = Format(.mudtSIIRE(0).mintNCYCLE7, "0")
            Me.txtSI56.Text = Format(.mudtSIIRE(0).mintHYUDENLINE, "000")

            Me.txtCYOUAICD.Text = Format(.mudtSIIRE(0).mintCYOUAI, "0")
            ' When the 帳合 code equals the supplier's own code, the label shows the self text.
            ' Otherwise a second lookup uses the scalar mintKAISYA and mintCD fields rather than
            ' the array. If that lookup fails, the label keeps whatever text it already had.
            If .mudtSIIRE(0).mintCYOUAI = CInt(Me.txtCD.Text) Then
                Me.lblCYOUAINM.Text = " 自仕入先　"
            Else
                gobjSiire.mintKAISYA = gintIni会社
                gobjSiire.mintCD = .mudtSIIRE(0).mintCYOUAI
                If gobjSiire.fncSIIRE_Check = True Then
                    Me.lblCYOUAINM.Text = gobjSiire.mstrSIIRE_Name
                End If
            End If
            Me.txtSI58.Text = Format(.mudtSIIRE(0).mintSITE1, "0")
            Me.txtSI59.Text = Format(.mudtSIIRE(0).mintSITE2, "0")
            Me.txtSI60.Text = Format(.mudtSIIRE(0).mintSITE3, "0")
            Me.txtSI61.Text = Format(.mudtSIIRE(0).mintSITE4, "0")
            Me.txtSI62.Text = Format(.mudtSIIRE(0).mintSITE5, "0")
            Me.txtSI63.Text = Format(.mudtSIIRE(0).mintSITE6, "0")
            ' Both values are numbers laid out as "0000/00/00", so an eight-digit value such as
            ' 12345678 displays as "1234/56/78".
            Me.txtSI64.Text = Format(.mudtSIIRE(0).mintNDATES, "0000/00/00")
            Me.txtSI65.Text = Format(.mudtSIIRE(0).mintNDATEE, "0000/00/00")
        End With
    End Sub
End Class
