' Handles the keyboard, the function keys, the processing mode and the master lookups for this
' maintenance form, and loads the per-item definition table mudt項目Data from the screen-definition
' strings. Function-key presses arrive through the CntFP control's cntFkey_Down event and are
' dispatched to mode changes, output, search, run and operator login. The Home key and the search
' keys read the focused control's Tag as an index into mudt項目Data, whose mintHome value chooses
' which master the lookup dialog shows. The shared flag mblnChk_Cancel is set before each dialog
' opens, and subTANTO_Get checks operator codes only while it is False; subTANTO_Get resets it
' afterwards. mblnERR_On stays True from the start of an operator check until subTANTO_OK clears
' it.
Partial Public Class mFrmMT1208
    Inherits System.Windows.Forms.Form

    '画面表示のファンクションキー定義


    Private Sub subXml_to_項目Data()
        ' Slot 0 has no definition string, so only its Home value is set here;
        ' subHome_Key_Down(0), used by the F担当 key and by failed operator checks, therefore opens
        ' the lookup with mintInMaster 14, the branch that reloads the operator.
        mudt項目Data(0).mintHome = 14

        Dim strItem() As String
        ' Each definition is one comma-separated record, and the second argument is the mudt項目Data
        ' slot it fills; slots 1 to 56 are always parsed.
        strItem = Split(mXml画面定義.Xml店舗, ",")
        sub各項目定義変換処理(strItem, 1)

        strItem = Split(mXml画面定義.XmlCD, ",")
        sub各項目定義変換処理(strItem, 2)

        strItem = Split(mXml画面定義.XmlNM, ",")
        sub各項目定義変換処理(strItem, 3)

        strItem = Split(mXml画面定義.XmlKANA, ",")
        sub各項目定義変換処理(strItem, 4)

        strItem = Split(mXml画面定義.Xml仕入5, ",")
        sub各項目定義変換処理(strItem, 5)

        strItem = Split(mXml画面定義.Xml仕入6, ",")
        sub各項目定義変換処理(strItem, 6)
        strItem = Split(mXml画面定義.Xml仕入7, ",")
        sub各項目定義変換処理(strItem, 7)
        strItem = Split(mXml画面定義.Xml仕入8, ",")
        sub各項目定義変換処理(strItem, 8)
        strItem = Split(mXml画面定義.Xml仕入9, ",")
        sub各項目定義変換処理(strItem, 9)

        strItem = Split(mXml画面定義.Xml仕入10, ",")
        sub各項目定義変換処理(strItem, 10)

        strItem = Split(mXml画面定義.Xml仕入11, ",")
        sub各項目定義変換処理(strItem, 11)

        strItem = Split(mXml画面定義.Xml仕入12, ",")
        sub各項目定義変換処理(strItem, 12)

        strItem = Split(mXml画面定義.Xml仕入13, ",")
        sub各項目定義変換処理(strItem, 13)

        strItem = Split(mXml画面定義.Xml仕入14, ",")
        sub各項目定義変換処理(strItem, 14)
        strItem = Split(mXml画面定義.Xml仕入15, ",")
        sub各項目定義変換処理(strItem, 15)
        strItem = Split(mXml画面定義.Xml仕入16, ",")
        sub各項目定義変換処理(strItem, 16)

        strItem = Split(mXml画面定義.Xml仕入17, ",")
        sub各項目定義変換処理(strItem, 17)

        strItem = Split(mXml画面定義.Xml仕入18, ",")
        sub各項目定義変換処理(strItem, 18)

        strItem = Split(mXml画面定義.Xml仕入19, ",")
        sub各項目定義変換処理(strItem, 19)
        strItem = Split(mXml画面定義.Xml仕入20, ",")
        sub各項目定義変換処理(strItem, 20)
        strItem = Split(mXml画面定義.Xml仕入21, ",")
        sub各項目定義変換処理(strItem, 21)
        strItem = Split(mXml画面定義.Xml仕入22, ",")
        sub各項目定義変換処理(strItem, 22)
        strItem = Split(mXml画面定義.Xml仕入22, ",")
        sub各項目定義変換処理(strItem, 22)
        strItem = Split(mXml画面定義.Xml仕入23, ",")
        sub各項目定義変換処理(strItem, 23)
        strItem = Split(mXml画面定義.Xml仕入24, ",")
        sub各項目定義変換処理(strItem, 24)
        strItem = Split(mXml画面定義.Xml仕入25, ",")
        sub各項目定義変換処理(strItem, 25)
        strItem = Split(mXml画面定義.Xml仕入26, ",")
        sub各項目定義変換処理(strItem, 26)
        strItem = Split(mXml画面定義.Xml仕入27, ",")
        sub各項目定義変換処理(strItem, 27)
        strItem = Split(mXml画面定義.Xml仕入28, ",")
        sub各項目定義変換処理(strItem, 28)
        strItem = Split(mXml画面定義.Xml仕入29, ",")
        sub各項目定義変換処理(strItem, 29)
        strItem = Split(mXml画面定義.Xml仕入30, ",")
        sub各項目定義変換処理(strItem, 30)
        strItem = Split(mXml画面定義.Xml仕入31, ",")
        sub各項目定義変換処理(strItem, 31)
        strItem = Split(mXml画面定義.Xml仕入32, ",")
        sub各項目定義変換処理(strItem, 32)
        strItem = Split(mXml画面定義.Xml仕入33, ",")
        sub各項目定義変換処理(strItem, 33)
        strItem = Split(mXml画面定義.Xml仕入34, ",")
        sub各項目定義変換処理(strItem, 34)
        strItem = Split(mXml画面定義.Xml仕入35, ",")
        sub各項目定義変換処理(strItem, 35)
        strItem = Split(mXml画面定義.Xml仕入36, ",")
        sub各項目定義変換処理(strItem, 36)
        strItem = Split(mXml画面定義.Xml仕入37, ",")
        sub各項目定義変換処理(strItem, 37)
        strItem = Split(mXml画面定義.Xml仕入38, ",")
        sub各項目定義変換処理(strItem, 38)
        strItem = Split(mXml画面定義.Xml仕入39, ",")
        sub各項目定義変換処理(strItem, 39)
        strItem = Split(mXml画面定義.Xml仕入40, ",")
        sub各項目定義変換処理(strItem, 40)
        strItem = Split(mXml画面定義.Xml仕入41, ",")
        sub各項目定義変換処理(strItem, 41)
        strItem = Split(mXml画面定義.Xml仕入42, ",")
        sub各項目定義変換処理(strItem, 42)
        strItem = Split(mXml画面定義.Xml仕入43, ",")
        sub各項目定義変換処理(strItem, 43)
        strItem = Split(mXml画面定義.Xml仕入44, ",")
        sub各項目定義変換処理(strItem, 44)
        strItem = Split(mXml画面定義.Xml仕入45, ",")
        sub各項目定義変換処理(strItem, 45)
        strItem = Split(mXml画面定義.Xml仕入46, ",")
        sub各項目定義変換処理(strItem, 46)
        strItem = Split(mXml画面定義.Xml仕入47, ",")
        sub各項目定義変換処理(strItem, 47)
        strItem = Split(mXml画面定義.Xml仕入48, ",")
        sub各項目定義変換処理(strItem, 48)
        strItem = Split(mXml画面定義.Xml仕入49, ",")
        sub各項目定義変換処理(strItem, 49)
        strItem = Split(mXml画面定義.Xml仕入50, ",")
        sub各項目定義変換処理(strItem, 50)
        strItem = Split(mXml画面定義.Xml仕入51, ",")
        sub各項目定義変換処理(strItem, 51)
        strItem = Split(mXml画面定義.Xml仕入52, ",")
        sub各項目定義変換処理(strItem, 52)
        strItem = Split(mXml画面定義.Xml仕入53, ",")
        sub各項目定義変換処理(strItem, 53)
        strItem = Split(mXml画面定義.Xml仕入54, ",")
        sub各項目定義変換処理(strItem, 54)
        strItem = Split(mXml画面定義.Xml仕入55, ",")
        sub各項目定義変換処理(strItem, 55)
        strItem = Split(mXml画面定義.Xml仕入56, ",")
        sub各項目定義変換処理(strItem, 56)

        ' Slots 57 to 65 are optional: VB's String = Nothing comparison is also True for an empty
        ' string, so a missing or empty definition leaves that slot at its previous contents.
        If mXml画面定義.Xml帳合先 = Nothing Then
        Else
            strItem = Split(mXml画面定義.Xml帳合先, ",")
            sub各項目定義変換処理(strItem, 57)
        End If
        If mXml画面定義.Xml支払58 = Nothing Then
        Else
            strItem = Split(mXml画面定義.Xml支払58, ",")
            sub各項目定義変換処理(strItem, 58)
        End If
        If mXml画面定義.Xml支払59 = Nothing Then
        Else
            strItem = Split(mXml画面定義.Xml支払59, ",")
            sub各項目定義変換処理(strItem, 59)
        End If
        If mXml画面定義.Xml支払60 = Nothing Then
        Else
            strItem = Split(mXml画面定義.Xml支払60, ",")
            sub各項目定義変換処理(strItem, 60)
        End If
        If mXml画面定義.Xml支払61 = Nothing Then
        Else
            strItem = Split(mXml画面定義.Xml支払61, ",")
            sub各項目定義変換処理(strItem, 61)
        End If
        If mXml画面定義.Xml支払62 = Nothing Then
        Else
            strItem = Split(mXml画面定義.Xml支払62, ",")
            sub各項目定義変換処理(strItem, 62)
        End If
        If mXml画面定義.Xml支払63 = Nothing Then
        Else
            strItem = Split(mXml画面定義.Xml支払63, ",")
            sub各項目定義変換処理(strItem, 63)
        End If
        If mXml画面定義.Xml値引期間64 = Nothing Then
        Else
            strItem = Split(mXml画面定義.Xml値引期間64, ",")
            sub各項目定義変換処理(strItem, 64)
        End If
        If mXml画面定義.Xml値引期間65 = Nothing Then
        Else
            strItem = Split(mXml画面定義.Xml値引期間65, ",")
            sub各項目定義変換処理(strItem, 65)
        End If


    End Sub

    ''' <summary>
    ''' Copies fields by position, so each record needs at least 14 fields (indexes 0 to 13) or an
    ''' IndexOutOfRangeException is raised; where a target field is numeric, the text is converted
    ''' implicitly and non-numeric text fails at run time.
    ''' </summary>
    Private Sub sub各項目定義変換処理(ByVal strData() As String, ByVal intN As Integer)
        mudt項目Data(intN).mstrName = strData(0)
        mudt項目Data(intN).mintLevel = strData(1)
        mudt項目Data(intN).mintTag = strData(2)
        mudt項目Data(intN).mintLine = strData(3)
        mudt項目Data(intN).mintPos1 = strData(4)
        mudt項目Data(intN).mintPos2 = strData(5)
        mudt項目Data(intN).mintPos3 = strData(6)
        mudt項目Data(intN).mintPos4 = strData(7)
        mudt項目Data(intN).mintIndex = strData(8)
        mudt項目Data(intN).mintTabStop = strData(9)
        mudt項目Data(intN).mintHome = strData(10)
        mudt項目Data(intN).mstrNewSet = strData(11)
        mudt項目Data(intN).mstrMemo1 = strData(12)
        mudt項目Data(intN).mstrMemo2 = strData(13)
    End Sub

    ''' <summary>
    ''' Single entry point for reapplying item properties; subTANTO_OK calls it after a successful
    ''' operator login.
    ''' </summary>
    Private Sub sub画面項目セット処理()
        subTextProp() '項目セット処理
    End Sub

    ''' <summary>
    ''' Brings the form back to its start state and is also called by the F中止 key; it finishes by
    ''' focusing txtCD and zeroing mintSIIRE.
    ''' </summary>
    Private Sub sub画面初期化()
        Dim i As Integer

        '条件指定
        For i = 2 To mintMax_項目
            ' The loop starts at index 2, so cntTextBox(1) keeps its text across a reset.
            cntTextBox(i).Text = ""
        Next
        lblCYOUAINM.Text = ""

        'ファンクションキー

        Fkey(F終了) = True
        Fkey(F中止) = True
        Fkey(Fフリー) = True
        Fkey(F新規) = True
        Fkey(F変更) = True
        Fkey(F削除) = True
        Fkey(F出力) = True
        Fkey(F検索) = True
        ' 実行 and 郵便 start disabled, and the F郵便 handler disables 郵便 again after it runs.
        Fkey(F実行) = False
        Fkey(F担当) = True
        Fkey(F設定) = True

        Fkey(F郵便) = False

        ' Changes to the Fkey table take effect on the key panel only after subFkey_Function
        ' applies them.
        Call subFkey_Function()

        mblnChk_Cancel = False

        ' The start mode is taken from the ini value only when it is below 3; for example, a value
        ' of 3 keeps the previous mint処理区分 and does not repaint the mode colours.
        If gintIniメンテMode < 3 Then
            mint処理区分 = gintIniメンテMode
            '処理区分の表示色を設定
            Call sub処理区分画面設定()
        End If


        lbl2CD.Text = ""

        txtCD.Enabled = True
        txtCD.Focus()
        mintSIIRE = 0

    End Sub

    ''' <summary>
    ''' Holding Shift switches the key panel to display 2, and Frm_KeyUp switches it back to 1.
    ''' </summary>
    Private Sub Frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            Case System.Windows.Forms.Keys.ShiftKey
                CntFP.cntsubFP_Disp(2)

            Case System.Windows.Forms.Keys.F1 To System.Windows.Forms.Keys.F24 '「F1」～「F24」キー
                ' Maps the key to a 1-based function number; for example, F5 gives Keys.F5 -
                ' Keys.F1 + 1 = 5.
                CntFP.cntFkey_Down_Chk(e.KeyCode - System.Windows.Forms.Keys.F1 + 1)

            Case System.Windows.Forms.Keys.Home
                ' The control's Tag must hold a number: a Nothing Tag gives CInt 0, which is slot
                ' 0 with Home value 14 (the operator lookup), and non-numeric text throws
                ' InvalidCastException.
                Dim intD As Integer = CInt(Me.ActiveControl.Tag)

                If mudt項目Data(intD).mintHome > 0 Then
                    '「HOME」キーが定義されているコントロール
                    Call subHome_Key_Down(intD)
                End If

            Case System.Windows.Forms.Keys.Up
                ' Moving backward out of txtCD sets the shared cancel flag before focus leaves it.
                If Me.ActiveControl.Name = "txtCD" Then
                    mblnChk_Cancel = True
                End If

                Me.SelectNextControl(Me.ActiveControl, False, True, True, True)

            Case System.Windows.Forms.Keys.Down
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

            Case System.Windows.Forms.Keys.PageUp


                ' PageUp goes to txtCD, or to the next control after it in tab order when txtCD is
                ' disabled; PageDown goes to the control before txtCD, wrapping around.
                If txtCD.Enabled = True Then
                    txtCD.Focus()


                Else

                    Me.SelectNextControl(Me.txtCD, True, True, True, True)

                End If

            Case System.Windows.Forms.Keys.PageDown

                Me.SelectNextControl(Me.txtCD, False, True, True, True)


        End Select

    End Sub

    Private Sub Frm_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode

            Case System.Windows.Forms.Keys.ShiftKey
                CntFP.cntsubFP_Disp(1)

        End Select

    End Sub

    ''' <summary>
    ''' Receives the 1-based function number that Frm_KeyDown passed to cntFkey_Down_Chk and
    ''' compares it with the F constants.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down

        Select Case e
            Case F終了

                Call subResetErr()
                Me.Close()

            Case F中止
                ' mbln中止 is set before the error reset and the reinitialisation run.
                mbln中止 = True
                Call subResetErr()
                Call sub画面初期化()

            Case Fフリー
                ' The mode keys only change mint処理区分 and repaint through sub処理区分画面設定; the fields
                ' are not cleared.
                mint処理区分 = フリー
                Call sub処理区分画面設定()

            Case F新規
                mint処理区分 = 新規
                Call sub処理区分画面設定()
            Case F変更
                mint処理区分 = 変更
                Call sub処理区分画面設定()
            Case F削除
                mint処理区分 = 削除
                Call sub処理区分画面設定()

            Case F出力
                Call subOUT()

            Case F検索
                ' Search uses slot 2's Home value, the slot filled from the XmlCD definition.
                Call subHome_Key_Down(2)

            Case F実行

                ' Runs sub実行処理 only when there is no input error and no parent-child check error;
                ' otherwise it moves focus, from mintLastControl in the second case, so the
                ' failing field is checked again.
                If NnsTextBox.NnsTextBox.NnsErrValueSh = True Then
                    '入力エラーがある場合終了
                    '他の項目をCHECKする必要あり 2003/06/11
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                ElseIf mblnMsgErrFlag = True Then
                    '親子チェックでエラーの場合
                    Me.SelectNextControl(cntTextBox(mintLastControl), True, True, True, True)

                Else
                    Call sub実行処理()
                End If


            Case F担当

                ' The cancel flag is set before the operator lookup opens.
                mblnChk_Cancel = True  '【ｶﾞｲﾄﾞ】 2006/07/10
                Call subHome_Key_Down(0)
            Case F設定
                '         サーバー設定

                Dim FrmMT1208_設定 As New FrmMT1208_設定

                FrmMT1208_設定.ShowDialog()
                FrmMT1208_設定 = Nothing


                ' After the modal settings dialog closes, the key panel is put back to display 1.
                CntFP.cntsubFP_Disp(1)

            Case F郵便

                Call sub郵便番号新規()

                Fkey(F郵便) = False
                Call subFkey_Function()

                CntFP.cntsubFP_Disp(1)

        End Select

        e = 0


    End Sub

    ''' <summary>
    ''' Opens the output form in mode 1 for master 8, with every item from 1 to mintMax_項目 enabled
    ''' and this form's item names passed in.
    ''' </summary>
    Private Sub subOUT()

        Dim frmWork As New frmSIIRE_Out.mFrmSIIRE_OUT
        Dim i As Integer

        With frmWork
            .mintInMode = 1
            .mintInMaster = 8
            .mintInKaisya = gintIni会社
            mblnChk_Cancel = True

            For i = 1 To mintMax_項目
                .mblnIn有効(i) = True
            Next

            .mudtItemNM = mudtItemNM
            .ShowDialog()
            ' A With block evaluates its object once, so the following .mintInMode = 0 still
            ' reaches the form after frmWork is set to Nothing.
            frmWork = Nothing

            .mintInMode = 0

        End With



    End Sub


    Private Sub subResetErr()

        'チェックエラーがある場合リセットする
        If mintLastControl <> 0 Then
            ' Does nothing when mintLastControl is 0; otherwise it clears the last control's
            ' exit-check state and the error flag.
            If cntTextBox(mintLastControl).NnsExitCheck = True Then
                '最後のコントロールをエラー前の状態にする                
                cntTextBox(mintLastControl).NnsExitCheck = False
            End If
            If mblnERR_On = True Then
                mblnERR_On = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets the form back colour, the label colour and the label text for the current mode; a value
    ''' matching none of the cases leaves them unchanged, but focus still moves to mconCONTROL.
    ''' </summary>
    Private Sub sub処理区分画面設定()
        '処理区分の表示色を設定
        Select Case mint処理区分
            Case フリー
                '「0」：フリー参照
                Me.BackColor = gcolBフリー
                lbl処理区分.ForeColor = gcolFフリー
                lbl処理区分.Text = gstrフリー処理
            Case 新規
                '「1」：新規登録
                Me.BackColor = gcolB新規
                lbl処理区分.ForeColor = gcolF新規
                lbl処理区分.Text = gstr新規処理
            Case 変更
                '「2」：変更
                Me.BackColor = gcolB変更
                lbl処理区分.ForeColor = gcolF変更
                lbl処理区分.Text = gstr変更処理
            Case 削除
                '「3」：削除
                Me.BackColor = gcolB削除
                lbl処理区分.ForeColor = gcolF削除
                lbl処理区分.Text = gstr削除処理
            Case 出力
                '印字
                Me.BackColor = gcolB印字
                lbl処理区分.ForeColor = gcolF印字
                lbl処理区分.Text = gstr印字処理
        End Select

        mconCONTROL.Focus()

    End Sub

    ''' <summary>
    ''' intTag is a mudt項目Data index; that slot's mintHome is the master number the lookup shows.
    ''' </summary>
    Private Sub subHome_Key_Down(ByVal intTag As Integer)

        Dim i As Integer

        i = mudt項目Data(intTag).mintHome

        '選択画面チェック
        If i = 8 And gintIni検索 = 1 Then
            Dim frmWork As New frmSIIRE_Out.mFrmSIIRE_OUT

            '仕入先 以下のコードを引数に入れてください
            With frmWork
                .mblnInCond1_Flag = True
                .mstrInCond1_Name = "仕入先:"

                .mintInMode = 0
                .mintInMaster = i

                .mintInKaisya = gintIni会社

                mblnChk_Cancel = True

                ' Passes the mbln有効 array to the selection form.
                .mblnIn有効 = mbln有効
                .mbln選択 = True
                .ShowDialog()
                frmWork = Nothing

                .mbln選択 = False
                If .mblnOutFlag = True Then
                    txtCD.Text = CStr(.mlngOutCD)
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If

            End With

        Else

            ' gFrmMs_Get is a shared instance reused by every lookup, so both input conditions are
            ' cleared here; without this, a range set for master 24 would carry over into the next
            ' search.
            With gFrmMs_Get
                '入力条件セット
                .mblnInCond1_Flag = False
                .mstrInCond1_Name = ""
                .mlngInCond1_From = 0
                .mlngInCond1_To = 0
                .mblnInCond2_Flag = False
                .mstrInCond2_Name = ""
                .mlngInCond2_From = 0
                .mlngInCond2_To = 0

                '対象マスター
                .mintInMaster = i

                '会社コード
                .mintInKaisya = gintIni会社
                'Label再セット用
                mblnChk_Cancel = True
                ' Master 24 is the only case here that adds a search range, 0 to 9999999.
                If .mintInMaster = 24 Then
                    .mblnInCond1_Flag = True
                    .mstrInCond1_Name = "郵便番号:"
                    .mlngInCond1_From = 0
                    .mlngInCond1_To = 9999999
                End If

                'パネル位置設定
                If .mblnInCond1_Flag = True Then
                    ' The dialog is 500 tall with one condition and 525 with two.
                    .Height = 500
                    If .mblnInCond2_Flag = True Then
                        .Height = 525
                    End If
                End If

                gFrmMs_Get.ShowDialog()

                '検索表示

                If .mblnOutFlag = True Then

                    ' Each master writes its result to its own place: 14 goes to the operator
                    ' header, 8 to txtCD, 24 to three text boxes without moving focus, and 81 to
                    ' txtCYOUAICD.
                    Select Case .mintInMaster

                        Case 14
                            CntHP.mcntHP_NAME(8) = Format(.mlngOutCD, "0")

                            '担当者 入力名称は全角２０文字です
                            mblnChk_Cancel = False
                            Call subTANTO_Get(True)
                            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Call subFkey_Function()

                            Call subTextProp()

                            txtCD.Focus()

                        Case 8

                            txtCD.Text = CStr(.mlngOutCD)
                            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)


                        Case 24
                            txtSI6.Text = CStr(.mlngOutCD)
                            txtSI7.Text = .mstrOutNM.Trim
                            txtSI8.Text = .mstrOutNM2.Trim

                        Case 81     '2006/06/27 帳合先が入らなかった
                            txtCYOUAICD.Text = CStr(.mlngOutCD)
                            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    End Select


                ElseIf intTag = 0 Then
                    Call subFkey_Function()

                End If
            End With

        End If

    End Sub

    ''' <summary>
    ''' Checks the operator code held in CntHP.mcntHP_NAME(8); blnCheck True adds the password step.
    ''' </summary>
    Private Sub subTANTO_Get(ByVal blnCheck As Boolean)

        Dim lngTANTO As Long
        Dim blnOK As Boolean

        ' The error flag is raised first and is cleared only in subTANTO_OK, so a cancelled or
        ' failed check leaves it True.
        mblnERR_On = True

        '処理中止時はエラーをかえす
        If mblnChk_Cancel = False Then
            ' Skipped entirely while the cancel flag is True; the header is still redrawn and the
            ' flag is reset at the end.
            lngTANTO = CntHP.mcntHP_NAME(8)

            '担当者15 パラメータのセット
            gobjTanto.mintKAISYA = gintIni会社
            gobjTanto.mlngCD = lngTANTO
            blnOK = gobjTanto.fncTANTO_Check

            If blnOK = True Then
                If blnCheck = False Then
                    Call subTANTO_OK(lngTANTO)
                Else
                    'パスワードチェック
                    If gobjTanto.mintPassWord = 0 Then
                        'パスがない場合はフリー入力
                        Call subTANTO_OK(lngTANTO)
                    Else
                        ' A password dialog is shown only when the operator has a nonzero
                        ' password, and the entered value must equal it.
                        gobjPassWord.ShowDialog()

                        If gobjTanto.mintPassWord = gobjPassWord.mintPassWord Then
                            Call subTANTO_OK(lngTANTO)
                        Else
                            MsgBox("パスワードが違います。担当者入力できません")
                            mblnERR_On = True
                            ' On a wrong password or an unknown operator, the operator lookup
                            ' reopens; a new choice there calls this routine again, so the loop
                            ' ends only on a valid operator or when the lookup is closed.
                            Call subHome_Key_Down(0)
                        End If
                    End If
                End If
            Else
                CntHP.mcntHP_NAME(9) = "担当者未登録"
                mblnERR_On = True
                Call subHome_Key_Down(0)
            End If

        End If

        CntHP.mcntHP_Disp()
        mblnChk_Cancel = False

    End Sub

    ''' <summary>
    ''' Records the operator in the header slots 8 and 9 and in the global operator code and level,
    ''' then clears the error flag.
    ''' </summary>
    Private Sub subTANTO_OK(ByVal lngTANTO As Long)
        CntHP.mcntHP_NAME(8) = lngTANTO
        CntHP.mcntHP_NAME(9) = gobjTanto.mstrTANTO_Name
        glngIni担当者 = lngTANTO
        gintIni担当Level = gobjTanto.mintLevel
        mblnERR_On = False

        ' Focus goes to txtCD, or to the control after it when txtCD is disabled, before the item
        ' properties are reapplied.
        If txtCD.Enabled = True Then
            txtCD.Focus()
        Else
            Me.SelectNextControl(Me.txtCD, True, True, True, True)
        End If

        Call sub画面項目セット処理()

    End Sub

End Class
