' Sets up and checks input for the MT1208 supplier master maintenance form. The Shown handler
' fills the index arrays of boxes and labels and attaches the shared event handlers. It then sets
' up the header and F-key panels, loads the item definitions from an XML file into mudt項目Data, and
' asks for a staff member. Each time a box is left, sub入力制限 and then sub入力form run, keyed by that
' item's mintTag. GotFocus shows the item's memo from the loaded data. The F-key panel's mouse
' event sets mbln中止, and the next range check reads that flag and clears it.
Option Explicit On

Imports cntFkeyPanel                            'Fキーパネル関連
Imports cntFkeyPanel.cntFkeyPanel               'fキーパネル関連
Imports NnsTextBox                              'TBX関連
Imports NnsTextBox.NnsTextBox                   'TBX関連
Imports cntHaedPanel.cntHeadPanel               'HPパネル関連
Imports System.Xml.Serialization
Imports cntFkeyPanel86.cntFkeyPanel86
Imports System.IO
Imports clsCommDB.clsCommDB
Imports cntHaedPanel86.cntHeadPanel86
Imports clsTENPO.clsTENPO
Imports clsTANTO.clsTANTO
Imports clsSIIRE.clsSIIRE
Imports clsZIPMF.clsZIPMF
Imports cls共通処理.cls共通処理
Imports MT1208.ModMT1208_Main

Partial Public Class mFrmMT1208
    Inherits System.Windows.Forms.Form


#Region "定数定義"

    '処理区分

    'Ｆキー定数
#End Region

#Region "変数定義"
#End Region

#Region "コントロール"
#End Region

#Region "Form_Load"
    Private Sub Frm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown '2014/12/26
        'VERの表示
        gstrVER = "Ver " & Me.ProductVersion

        '項目テキストの割付
        Me.cntTextBox(2) = Me.txtCD
        ' The slot numbers are the indices that subTextBox_Leave reaches through mintTag. Slots 15
        ' to 20 are therefore the boxes that get the 0–31/99 check, and slot 57 holds txtCYOUAICD,
        ' which breaks the txtSI naming pattern.
        Me.cntTextBox(3) = Me.txtNM
        Me.cntTextBox(4) = Me.txtKANA
        Me.cntTextBox(5) = Me.txtSI5
        Me.cntTextBox(6) = Me.txtSI6
        Me.cntTextBox(7) = Me.txtSI7
        Me.cntTextBox(8) = Me.txtSI8
        Me.cntTextBox(9) = Me.txtSI9
        Me.cntTextBox(10) = Me.txtSI10
        Me.cntTextBox(11) = Me.txtSI11
        Me.cntTextBox(12) = Me.txtSI12
        Me.cntTextBox(13) = Me.txtSI13
        Me.cntTextBox(14) = Me.txtSI14
        Me.cntTextBox(15) = Me.txtSI15
        Me.cntTextBox(16) = Me.txtSI16
        Me.cntTextBox(17) = Me.txtSI17
        Me.cntTextBox(18) = Me.txtSI18
        Me.cntTextBox(19) = Me.txtSI19
        Me.cntTextBox(20) = Me.txtSI20
        Me.cntTextBox(21) = Me.txtSI21
        Me.cntTextBox(22) = Me.txtSI22
        Me.cntTextBox(23) = Me.txtSI23
        Me.cntTextBox(24) = Me.txtSI24
        Me.cntTextBox(25) = Me.txtSI25
        Me.cntTextBox(26) = Me.txtSI26
        Me.cntTextBox(27) = Me.txtSI27
        Me.cntTextBox(28) = Me.txtSI28
        Me.cntTextBox(29) = Me.txtSI29
        Me.cntTextBox(30) = Me.txtSI30
        Me.cntTextBox(31) = Me.txtSI31
        Me.cntTextBox(32) = Me.txtSI32
        Me.cntTextBox(33) = Me.txtSI33
        Me.cntTextBox(34) = Me.txtSI34
        Me.cntTextBox(35) = Me.txtSI35
        Me.cntTextBox(36) = Me.txtSI36
        Me.cntTextBox(37) = Me.txtSI37
        Me.cntTextBox(38) = Me.txtSI38
        Me.cntTextBox(39) = Me.txtSI39
        Me.cntTextBox(40) = Me.txtSI40
        Me.cntTextBox(41) = Me.txtSI41
        Me.cntTextBox(42) = Me.txtSI42
        Me.cntTextBox(43) = Me.txtSI43
        Me.cntTextBox(44) = Me.txtSI44
        Me.cntTextBox(45) = Me.txtSI45
        Me.cntTextBox(46) = Me.txtSI46
        Me.cntTextBox(47) = Me.txtSI47
        Me.cntTextBox(48) = Me.txtSI48
        Me.cntTextBox(49) = Me.txtSI49
        Me.cntTextBox(50) = Me.txtSI50
        Me.cntTextBox(51) = Me.txtSI51
        Me.cntTextBox(52) = Me.txtSI52
        Me.cntTextBox(53) = Me.txtSI53
        Me.cntTextBox(54) = Me.txtSI54
        Me.cntTextBox(55) = Me.txtSI55
        Me.cntTextBox(56) = Me.txtSI56
        Me.cntTextBox(57) = Me.txtCYOUAICD
        Me.cntTextBox(58) = Me.txtSI58
        Me.cntTextBox(59) = Me.txtSI59
        Me.cntTextBox(60) = Me.txtSI60
        Me.cntTextBox(61) = Me.txtSI61
        Me.cntTextBox(62) = Me.txtSI62
        Me.cntTextBox(63) = Me.txtSI63
        Me.cntTextBox(64) = Me.txtSI64
        Me.cntTextBox(65) = Me.txtSI65

        '項目ラベルの割付
        Me.cntlbl(2) = lblCD
        ' Slots set to Nothing have no label control for that item.
        Me.cntlbl(3) = lblNM
        Me.cntlbl(4) = lblKANA
        Me.cntlbl(5) = lblSI5
        Me.cntlbl(6) = lblSI6
        Me.cntlbl(7) = lblSI7
        Me.cntlbl(8) = lblSI8
        Me.cntlbl(9) = lblSI9
        Me.cntlbl(10) = lblSI10
        Me.cntlbl(11) = lblSI11
        Me.cntlbl(12) = lblSI12
        Me.cntlbl(13) = lblSI13
        Me.cntlbl(14) = lblSI14
        Me.cntlbl(15) = lblSI15
        Me.cntlbl(16) = Nothing
        Me.cntlbl(17) = Nothing
        Me.cntlbl(18) = Nothing
        Me.cntlbl(19) = Nothing
        Me.cntlbl(20) = Nothing
        Me.cntlbl(21) = lblSI21
        Me.cntlbl(22) = lblSI22
        Me.cntlbl(23) = lblSI23
        Me.cntlbl(24) = lblSI24
        Me.cntlbl(25) = Nothing
        Me.cntlbl(26) = lblSI26
        Me.cntlbl(27) = Nothing
        Me.cntlbl(28) = lblSI28
        Me.cntlbl(29) = lblSI29
        Me.cntlbl(30) = lblSI30
        Me.cntlbl(31) = lblSI31
        Me.cntlbl(32) = lblSI32
        Me.cntlbl(33) = lblSI33
        Me.cntlbl(34) = lblSI34
        Me.cntlbl(35) = lblSI35
        Me.cntlbl(36) = lblSI36
        Me.cntlbl(37) = lblSI37
        Me.cntlbl(38) = lblSI38
        Me.cntlbl(39) = lblSI39
        Me.cntlbl(40) = lblSI40
        Me.cntlbl(41) = lblSI41
        Me.cntlbl(42) = lblSI42
        Me.cntlbl(43) = Nothing
        Me.cntlbl(44) = Nothing
        Me.cntlbl(45) = Nothing
        Me.cntlbl(46) = Nothing
        Me.cntlbl(47) = Nothing
        Me.cntlbl(48) = Nothing
        Me.cntlbl(49) = lblSI49
        Me.cntlbl(50) = Nothing
        Me.cntlbl(51) = Nothing
        Me.cntlbl(52) = Nothing
        Me.cntlbl(53) = Nothing
        Me.cntlbl(54) = Nothing
        Me.cntlbl(55) = Nothing
        Me.cntlbl(56) = lblSI56
        Me.cntlbl(57) = lblCYOUAI
        Me.cntlbl(58) = lblSI58
        Me.cntlbl(59) = Nothing
        Me.cntlbl(60) = Nothing
        Me.cntlbl(61) = Nothing
        Me.cntlbl(62) = Nothing
        Me.cntlbl(63) = Nothing
        Me.cntlbl(64) = Nothing
        Me.cntlbl(65) = Nothing

        '項目裏ラベルの割付
        Me.cntlbl2(2) = lbl2CD
        ' Only the listed slots are assigned, and not in index order; every other index of cntlbl2
        ' is left as it was.
        Me.cntlbl2(3) = Nothing
        Me.cntlbl2(4) = Nothing
        Me.cntlbl2(5) = Nothing
        Me.cntlbl2(6) = Nothing
        Me.cntlbl2(7) = Nothing
        Me.cntlbl2(29) = lbl2SI29
        Me.cntlbl2(14) = lbl2SI14
        Me.cntlbl2(23) = lbl2SI23
        Me.cntlbl2(24) = lbl2SI24
        Me.cntlbl2(15) = lbl2SI15
        Me.cntlbl2(35) = lbl2SI35
        Me.cntlbl2(36) = lbl2SI36
        Me.cntlbl2(40) = lbl2SI40
        Me.cntlbl2(41) = lbl2SI41

        ' Index 2 to mintMax_項目 each get all three handlers, so each of those slots must already
        ' hold a box here, or AddHandler fails on Nothing.
        For intcnt As Integer = 2 To mintMax_項目
            AddHandler Me.cntTextBox(intcnt).Leave, AddressOf subTextBox_Leave
            AddHandler Me.cntTextBox(intcnt).GotFocus, AddressOf subTextBox_GotFocus
            AddHandler Me.cntTextBox(intcnt).MouseClick, AddressOf subTextBox_MouseClick
        Next

        'ヘッダー情報の初期化
        Me.CntHP.mcntHP_Init()
        Me.CntFP.mcntFP_Init()

        Me.Text = "MT1208 仕入先マスタ メンテナンス"

        With Me.CntHP
            .mcntHP_NAME(0) = "仕入先マスタ メンテナンス"
            .mcntHP_NAME(1) = gstrName
            ' gstrVER was set at the top of this handler, so the header shows the form's
            ' ProductVersion.
            .mcntHP_NAME(2) = gstrVER
            .mcntHP_NAME(3) = "店舗番号:"
            .mcntHP_NAME(4) = gintIni店舗
            .mcntHP_NAME(5) = "端末番号:"
            .mcntHP_NAME(6) = gintIni端末
            .mcntHP_NAME(7) = "担当者:"
            .mcntHP_NAME(8) = glngIni担当者
            .mcntHP_Disp()
        End With

        'Fキーパネルの初期化
        With Me.CntFP
            ' Stop (F中止), search, execute and postal entry start disabled. All the other keys
            ' listed here start enabled.
            .mcntFPintF_FUNC(0) = True

            .mcntFPintF_FUNC(F終了) = True
            .mcntFPstrL_NAME(F終了) = "F1"
            .mcntFPstrB_NAME(F終了) = "終了"
            .mcntFPcolBColor(F終了) = System.Drawing.Color.LightCoral
            .mcntFPcolFColor(F終了) = System.Drawing.Color.Black

            .mcntFPintF_FUNC(F中止) = False
            .mcntFPstrL_NAME(F中止) = "F3"
            .mcntFPstrB_NAME(F中止) = "中止"
            .mcntFPcolBColor(F中止) = System.Drawing.Color.LightPink
            .mcntFPcolFColor(F中止) = System.Drawing.Color.Red

            .mcntFPintF_FUNC(Fフリー) = True
            .mcntFPstrL_NAME(Fフリー) = "F5"
            .mcntFPstrB_NAME(Fフリー) = "フリー"
            .mcntFPcolBColor(Fフリー) = gcolBフリー
            .mcntFPcolFColor(Fフリー) = gcolFフリー

            .mcntFPintF_FUNC(F新規) = True
            .mcntFPstrL_NAME(F新規) = "F6"
            .mcntFPstrB_NAME(F新規) = "新規"
            .mcntFPcolBColor(F新規) = gcolB新規
            .mcntFPcolFColor(F新規) = gcolF新規

            .mcntFPintF_FUNC(F変更) = True
            .mcntFPstrL_NAME(F変更) = "F7"
            .mcntFPstrB_NAME(F変更) = "変更"
            .mcntFPcolBColor(F変更) = gcolB変更
            .mcntFPcolFColor(F変更) = gcolF変更

            .mcntFPintF_FUNC(F削除) = True
            .mcntFPstrL_NAME(F削除) = "F8"
            .mcntFPstrB_NAME(F削除) = "削除"
            .mcntFPcolBColor(F削除) = gcolB削除
            .mcntFPcolFColor(F削除) = gcolF削除

            .mcntFPintF_FUNC(F出力) = True  '印字
            .mcntFPstrL_NAME(F出力) = "F9"
            .mcntFPstrB_NAME(F出力) = "出力"
            .mcntFPcolBColor(F出力) = gcolB印字
            .mcntFPcolFColor(F出力) = gcolF印字

            .mcntFPintF_FUNC(F検索) = False
            .mcntFPstrL_NAME(F検索) = "F11"
            .mcntFPstrB_NAME(F検索) = "検索"
            .mcntFPcolBColor(F検索) = System.Drawing.Color.LightGray
            .mcntFPcolFColor(F検索) = System.Drawing.Color.Black

            .mcntFPintF_FUNC(F実行) = False
            .mcntFPstrL_NAME(F実行) = "F12"
            .mcntFPstrB_NAME(F実行) = "実行"
            .mcntFPcolBColor(F実行) = System.Drawing.Color.WhiteSmoke
            .mcntFPcolFColor(F実行) = System.Drawing.Color.DarkGreen

            .mcntFPintF_FUNC(F担当) = True
            ' The label carries a trailing space, so it differs from the F1 end key's label. The
            ' same holds for "F5 " below.
            .mcntFPstrL_NAME(F担当) = "F1 "
            .mcntFPstrB_NAME(F担当) = "担当者"
            .mcntFPcolBColor(F担当) = System.Drawing.Color.LightGray
            .mcntFPcolFColor(F担当) = System.Drawing.Color.Black

            .mcntFPintF_FUNC(F設定) = True
            .mcntFPstrL_NAME(F設定) = "F5 "
            .mcntFPstrB_NAME(F設定) = "設定"
            .mcntFPcolBColor(F設定) = System.Drawing.Color.LightGray
            .mcntFPcolFColor(F設定) = System.Drawing.Color.Black

            .mcntFPintF_FUNC(F郵便) = False
            .mcntFPstrL_NAME(F郵便) = "F8"
            .mcntFPstrB_NAME(F郵便) = "郵便登録"
            .mcntFPcolBColor(F郵便) = gcolB削除
            .mcntFPcolFColor(F郵便) = gcolF削除
        End With

        ' Fkey keeps the enable flags as set here, and subFkey_Function writes them back to the
        ' panel.
        Fkey = Me.CntFP.mcntFPintF_FUNC

        Me.CntFP.cntsubFP_Disp(1)
        ' Until the first Leave replaces it, mconCONTROL refers to txtSI55.
        Me.mconCONTROL = Me.txtSI55

        mint処理区分 = フリー

        '画面のクリア
        Call sub処理区分画面設定()

        ' mudt項目Data is filled here, before txtCD gets focus below. subTextBox_GotFocus reads that
        ' array as soon as a box is entered.
        Call subXml_画面定義_Read()

        '画面項目の初期設定
        Call sub画面初期化()

        mblnChk_Cancel = False

        ' Header slot 8 is loaded from glngIni担当者 after the first subTANTO_Get call. The loop
        ' repeats the call while that slot holds zero or less.
        Call subTANTO_Get(False)
        Me.CntHP.mcntHP_NAME(8) = glngIni担当者
        Do While CLng(Me.CntHP.mcntHP_NAME(8)) <= 0
            Call subTANTO_Get(False)
        Loop

        Me.CntHP.mcntHP_Disp()
        Me.txtCD.Focus()
        Me.txtCD.Enabled = True
    End Sub
#End Region

#Region "Fキー制御"
    ''' <summary>
    ''' Puts back the enable flags saved in Fkey during Shown and redraws the panel.
    ''' </summary>
    Private Sub subFkey_Function()

        Me.CntFP.mcntFPintF_FUNC = Fkey
        Me.CntFP.cntsubFP_Disp(1)

    End Sub
#End Region

#Region "テキストGotFocus"
    ''' <summary>
    ''' The box's Tag must be a number that indexes mudt項目Data. The memo shown is that item's
    ''' mstrMemo1.
    ''' </summary>
    Private Sub subTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim intIndex As Integer

        intIndex = CType(sender, NnsTextBox.NnsTextBox).Tag

        lblMemo1.Text = mudt項目Data(intIndex).mstrMemo1

    End Sub
#End Region

#Region "Fキーパネルのマウス"
    ''' <summary>
    ''' e is False when the panel reports a cancel. That clears both the cancel flag and the
    ''' F-button flag.
    ''' </summary>
    Private Sub CntFP_cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer) Handles CntFP.cntFkey_Mouse
        Dim intIndex As Integer

        intIndex = ActiveControl.Tag

        '↓キャンセル押したときの、ブランクExitに入らないコード
        If e = False Then
            mblnChk_Cancel = False
            mblnFButton_On = False
            '↓中止押したときの場合分け
        Else
            ' Of the three keys tested, only F中止 changes state. It sets mbln中止, which makes the
            ' next sub入力制限 call skip its checks.
            If intI = F終了 Or intI = F中止 Or intI = F担当 Then
                If intI = F中止 Then
                    mbln中止 = True
                End If
            End If
        End If

    End Sub
#End Region

#Region "テキストLeave"
    Private Sub subTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim NnsTxt As NnsTextBox.NnsTextBox
        Dim intIndex As Integer
        Dim intIndex2 As Integer

        ' mconCONTROL is overwritten on every Leave.
        mconCONTROL = Me.ActiveControl                      'Nnstextboxで作られた、activecontrolでfocusの動作が清書で、省略できない理由（一旦勝手に代入している）
        NnsTxt = CType(sender, NnsTextBox.NnsTextBox)
        intIndex = NnsTxt.Tag        'ターゲットで開いているトリプルキーのタグを拾ってくる・どんな種類でもタグは数値で割り当てている
        ' The checks below use intIndex2, not the Tag, so an item whose mintTag differs from its
        ' own index is checked and formatted as the item mintTag names.
        intIndex2 = mudt項目Data(intIndex).mintTag      '基本的に「mintTag」は初期化のとき全てのインデックスと同じだが、実際に入力可能かを判定しているのは「mintTag」　集約項目の関連から分かる

        '入力制限
        Call sub入力制限(NnsTxt, intIndex2)

        '入力form
        Call sub入力form(NnsTxt, intIndex2)

        ' mintLastControl records the mintTag index of the box that was left, not its Tag.
        mintLastControl = intIndex2

        ' When the box being left has the TabIndex stored in gintLastNns, focus goes to the F12
        ' execute key. NnsNextFocus is false only while that move runs.
        If gintLastNns = NnsTxt.TabIndex Then
            cntTextBox(intIndex2).NnsNextFocus = False
            subFocus実行()
            cntTextBox(intIndex2).NnsNextFocus = True
        End If

    End Sub
#End Region

#Region "入力制限"
    Private Sub sub入力制限(ByVal NnsTxt As NnsTextBox.NnsTextBox, ByVal intNo As Integer)

        ' This runs for every box and before the stop check. A blank box therefore ends up holding
        ' "0" even when the checks are skipped.
        If NnsTxt.Text.Trim = "" Then NnsTxt.Text = "0"

        ' The flag is used up by one Leave, so the Leave after it is checked normally.
        If mbln中止 = True Then
            mbln中止 = False
            Exit Sub
        End If

        Select Case intNo

            ' intNo is the mintTag index, so these cases cover the payment-day items 15 to 20.
            Case 15, 16, 17, 18, 19, 20 '支払日
                ' Any value from 0 to 31 passes, as does 99: 31 and 99 pass, 32 and -1 fail, and 0
                ' (a blank box) also passes. CInt rounds, so "31.6" becomes 32 and fails, and
                ' non-numeric text throws.
                If (CInt(NnsTxt.Text) >= 0 And CInt(NnsTxt.Text) < 32) Or CInt(NnsTxt.Text) = 99 Then
                    mblnMsgErrFlag = False
                Else
                    MsgBox(" 入力は 1-31,と　99　です。")
                    mblnMsgErrFlag = True
                    ' On failure, focus goes back to the failing box and its exit check is turned
                    ' off. mblnMsgErrFlag stays True for other code to see.
                    Me.cntTextBox(intNo).Focus()
                    Me.cntTextBox(intNo).NnsExitCheck = False
                End If

        End Select
    End Sub
#End Region

#Region "フォームによる入力制限"
    Private Sub sub入力form(ByVal NnsTxt As NnsTextBox.NnsTextBox, ByVal intNo As Integer)

        Select Case intNo

            ' Each case below first turns an empty box into "0", because the conversions would
            ' throw on empty text.
            Case 13
                If txtSI13.Text = "" Then txtSI13.Text = "0"
                ' The format gives at least two decimals, so 5 becomes "5.00" and 1.5 becomes
                ' "1.50".
                txtSI13.Text = Format(CDec(txtSI13.Text), "#0.#0")

            Case 26
                If txtSI26.Text = "" Then txtSI26.Text = "0"
                ' The value is padded to at least five digits, so 42 becomes "00042", while 123456
                ' stays "123456". CInt rounds any decimal part first.
                txtSI26.Text = Format(CInt(txtSI26.Text), "00000")

            Case 28
                If txtSI28.Text = "" Then txtSI28.Text = "0"
                txtSI28.Text = Format(CInt(txtSI28.Text), "00000")

            Case 30
                If txtSI30.Text = "" Then txtSI30.Text = "0"
                ' The value is padded to ten digits, so 123 becomes "0000000123". CLng takes every
                ' ten-digit value.
                txtSI30.Text = Format(CLng(txtSI30.Text), "0000000000")

            Case 38
                If txtSI38.Text = "" Then txtSI38.Text = "0"
                ' The value gets thousands separators and two decimals, so 1234.5 becomes
                ' "1,234.50".
                txtSI38.Text = Format(CDec(txtSI38.Text), "#,##0.#0")

        End Select

        ' Refresh redraws the form so the new formatted text shows at once.
        Me.Refresh()


    End Sub
#End Region

#Region "実行へのフォーカス移動処理"
    Private Sub subFocus実行()

        ' Focus moves to the execute key on the F-key panel rather than to another box.
        Call CntFP.cntsubFP_Focus(F実行)

    End Sub
#End Region

#Region "XMLデータ読込み"
    Private Sub subXml_画面定義_Read()

        '入力用項目データ読込み
        mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
        ' The file path is gstrAPL_PATH followed by mstr画面定義_File, and the file is read with the
        ' Shift_JIS encoding.
        Dim sr As New System.IO.StreamReader(mstrXml画面定義_File, Shift_JIS)

        Try
            mXml画面定義 = CType(serializer.Deserialize(sr), XmlData)
            sr.Close()

            ' subXml_to_項目Data runs only after deserialisation succeeds.
            Call subXml_to_項目Data()

        Catch ex As Exception
            ' The reader is closed on the error path too. A message is shown only when
            ' FncGET_MSG(90, 90) returns True, and the form keeps loading either way.
            sr.Close()
            If gobjCommDB.FncGET_MSG(90, 90) = True Then
                MsgBox(gobjCommDB.mstrMsg_1)
            End If
        End Try

    End Sub
#End Region

End Class
