' Lays out the payment-terms and bank-transfer rows of the form from per-item layout records held
' in mudt項目Data. Each routine takes an index i and makes its row's caption label and text box
' visible. It places them on the record's line at the record's column positions, copies the
' record's tab order, tag and tab-stop flag, and applies fixed input limits that the record does
' not hold. Every routine also writes the record's name into gudtItmNM(i) and its mstrMemo2 into
' mudtItemNM(i), so those arrays stay aligned with mudt項目Data by index. No routine picks its own
' index, so the caller must pass the record meant for that control, and an index outside any of
' the three arrays fails.
Imports MT1208.ModMT1208_Main

Partial Public Class mFrmMT1208
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows and places the FAX number row. Caption lblSI10 goes at mintPos1 and input txtSI10 at
    ''' mintPos2, and both take Top from mintLine so they sit on one row. Tab order, Tag and TabStop
    ''' come from the record, so navigation is changed through the record, not here.
    ''' </summary>
    Private Sub subFAX番号(ByVal i As Integer)
        Me.lblSI10.Visible = True
        Me.lblSI10.Text = mudt項目Data(i).mstrName
        Me.lblSI10.Top = mudt項目Data(i).mintLine
        Me.lblSI10.Left = mudt項目Data(i).mintPos1

        Me.txtSI10.Visible = True
        Me.txtSI10.Top = mudt項目Data(i).mintLine
        Me.txtSI10.Left = mudt項目Data(i).mintPos2
        Me.txtSI10.TabIndex = mudt項目Data(i).mintIndex
        Me.txtSI10.Tag = mudt項目Data(i).mintTag
        Me.txtSI10.TabStop = mudt項目Data(i).mintTabStop
        ' Every routine here sets MaxLength and NnsMaxByte to the same value, 15 for this row.
        ' Changing one without the other leaves the two limits out of step.
        Me.txtSI10.MaxLength = 15
        Me.txtSI10.NnsMaxByte = 15

        ' These two copies are the only writes to gudtItmNM and mudtItemNM in this code, and each
        ' routine repeats them. Every item laid out here therefore has its name and memo recorded
        ' at its own index.
        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

    ''' <summary>
    ''' Mail address row. It uses the same layout steps as the FAX row, with a 50-character limit.
    ''' </summary>
    Private Sub subメールアドレス(ByVal i As Integer)
        Me.lblSI11.Visible = True
        Me.lblSI11.Text = mudt項目Data(i).mstrName
        Me.lblSI11.Top = mudt項目Data(i).mintLine
        Me.lblSI11.Left = mudt項目Data(i).mintPos1

        Me.txtSI11.Visible = True
        Me.txtSI11.Top = mudt項目Data(i).mintLine
        Me.txtSI11.Left = mudt項目Data(i).mintPos2
        Me.txtSI11.TabIndex = mudt項目Data(i).mintIndex
        Me.txtSI11.Tag = mudt項目Data(i).mintTag
        Me.txtSI11.TabStop = mudt項目Data(i).mintTabStop
        Me.txtSI11.MaxLength = 50
        Me.txtSI11.NnsMaxByte = 50

        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

    ''' <summary>
    ''' Area code row. The input is limited to two characters, and no value range or numeric mode is
    ''' set.
    ''' </summary>
    Private Sub sub地区コード(ByVal i As Integer)
        Me.lblSI12.Visible = True
        Me.lblSI12.Text = mudt項目Data(i).mstrName
        Me.lblSI12.Top = mudt項目Data(i).mintLine
        Me.lblSI12.Left = mudt項目Data(i).mintPos1

        Me.txtSI12.Visible = True
        Me.txtSI12.Top = mudt項目Data(i).mintLine
        Me.txtSI12.Left = mudt項目Data(i).mintPos2
        Me.txtSI12.TabIndex = mudt項目Data(i).mintIndex
        Me.txtSI12.Tag = mudt項目Data(i).mintTag
        Me.txtSI12.TabStop = mudt項目Data(i).mintTabStop
        Me.txtSI12.MaxLength = 2
        Me.txtSI12.NnsMaxByte = 2

        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

    ''' <summary>
    ''' Cost-rate row. Unlike the plain text rows, the input box is switched to a two-decimal
    ''' numeric mode with an upper bound.
    ''' </summary>
    Private Sub sub原価率(ByVal i As Integer)
        Me.lblSI13.Visible = True
        Me.lblSI13.Text = mudt項目Data(i).mstrName
        Me.lblSI13.Top = mudt項目Data(i).mintLine
        Me.lblSI13.Left = mudt項目Data(i).mintPos1

        With txtSI13
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.DecimalTwoPlace
            ' The message tells the user that the largest accepted input is 99.99.
            .NnsMsg = "入力最大は 99.99　です。"
            ' The five-character limit matches the widest allowed value: 99.99 is exactly five
            ' characters including the decimal point.
            .MaxLength = 5
            .NnsMaxByte = 5
            .NnsMaxValue = 99.99D
            .NnsFormat = "#0.#0"
        End With

        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

    ''' <summary>
    ''' This row has three controls: the caption at mintPos1, the input at mintPos2, and a second
    ''' label lbl2SI14 at mintPos3 to the right. This routine sets no text on lbl2SI14, so that
    ''' label keeps whatever text it already has.
    ''' </summary>
    Private Sub sub総額仕入先(ByVal i As Integer)
        Me.lblSI14.Visible = True
        Me.lblSI14.Text = mudt項目Data(i).mstrName
        Me.lblSI14.Top = mudt項目Data(i).mintLine
        Me.lblSI14.Left = mudt項目Data(i).mintPos1

        Me.lbl2SI14.Visible = True
        Me.lbl2SI14.Top = mudt項目Data(i).mintLine
        Me.lbl2SI14.Left = mudt項目Data(i).mintPos3

        Me.txtSI14.Visible = True
        Me.txtSI14.Top = mudt項目Data(i).mintLine
        Me.txtSI14.Left = mudt項目Data(i).mintPos2
        Me.txtSI14.TabIndex = mudt項目Data(i).mintIndex
        Me.txtSI14.Tag = mudt項目Data(i).mintTag
        Me.txtSI14.TabStop = mudt項目Data(i).mintTabStop
        Me.txtSI14.MaxLength = 1
        Me.txtSI14.NnsMaxByte = 1

        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2

        ' The one-character input is restricted to 0 or 1 by the Zero_OR_One mode and the 0 to 1
        ' range. The message tells the user the allowed inputs are 0 and 1.
        With Me.txtSI14
            .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Zero_OR_One
            .NnsMaxValue = 1
            .NnsMinValue = 0
            .NnsMsg = "入力は 0, 1 です。"
        End With
    End Sub

    ''' <summary>
    ''' First closing-day row. Of the six closing-day routines, it is the only one that shows a
    ''' caption and a second label; the other five show only their text boxes.
    ''' </summary>
    Private Sub sub締日1(ByVal i As Integer)
        With Me

            .lblSI15.Visible = True
            .lblSI15.Text = mudt項目Data(i).mstrName
            .lblSI15.Top = mudt項目Data(i).mintLine
            .lblSI15.Left = mudt項目Data(i).mintPos1

            .lbl2SI15.Visible = True
            .lbl2SI15.Top = mudt項目Data(i).mintLine
            .lbl2SI15.Left = mudt項目Data(i).mintPos3

            .txtSI15.Visible = True
            .txtSI15.Top = mudt項目Data(i).mintLine
            ' The box sits 6 pixels right of the record's mintPos2; for example, mintPos2 = 120
            ' gives Left = 126. All six closing-day boxes use the same offset, so they stay
            ' aligned with each other.
            .txtSI15.Left = mudt項目Data(i).mintPos2 + 6
            .txtSI15.TabIndex = mudt項目Data(i).mintIndex
            .txtSI15.Tag = mudt項目Data(i).mintTag
            .txtSI15.TabStop = mudt項目Data(i).mintTabStop
            .txtSI15.MaxLength = 2
            .txtSI15.NnsMaxByte = 2

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2

        End With
    End Sub

    ''' <summary>
    ''' Second closing-day box. It shows no label, and its position, tab order and two-character
    ''' limit follow the same rules as 締日1.
    ''' </summary>
    Private Sub sub締日2(ByVal i As Integer)
        With Me

            .txtSI16.Visible = True
            .txtSI16.Top = mudt項目Data(i).mintLine
            .txtSI16.Left = mudt項目Data(i).mintPos2 + 6
            .txtSI16.TabIndex = mudt項目Data(i).mintIndex
            .txtSI16.Tag = mudt項目Data(i).mintTag
            .txtSI16.TabStop = mudt項目Data(i).mintTabStop
            .txtSI16.MaxLength = 2
            .txtSI16.NnsMaxByte = 2

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub

    ''' <summary>
    ''' Third closing-day box, txtSI17, laid out the same way as 締日2.
    ''' </summary>
    Private Sub sub締日3(ByVal i As Integer)
        With Me

            .txtSI17.Visible = True
            .txtSI17.Top = mudt項目Data(i).mintLine
            .txtSI17.Left = mudt項目Data(i).mintPos2 + 6
            .txtSI17.TabIndex = mudt項目Data(i).mintIndex
            .txtSI17.Tag = mudt項目Data(i).mintTag
            .txtSI17.TabStop = mudt項目Data(i).mintTabStop
            .txtSI17.MaxLength = 2
            .txtSI17.NnsMaxByte = 2

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub

    ''' <summary>
    ''' Fourth closing-day box, txtSI18, with the same 6-pixel offset and two-character limit.
    ''' </summary>
    Private Sub sub締日4(ByVal i As Integer)
        With Me

            .txtSI18.Visible = True
            .txtSI18.Top = mudt項目Data(i).mintLine
            .txtSI18.Left = mudt項目Data(i).mintPos2 + 6
            .txtSI18.TabIndex = mudt項目Data(i).mintIndex
            .txtSI18.Tag = mudt項目Data(i).mintTag
            .txtSI18.TabStop = mudt項目Data(i).mintTabStop
            .txtSI18.MaxLength = 2
            .txtSI18.NnsMaxByte = 2

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub

    ''' <summary>
    ''' Fifth closing-day box, txtSI19, set up like the other label-less closing-day boxes.
    ''' </summary>
    Private Sub sub締日5(ByVal i As Integer)
        With Me

            .txtSI19.Visible = True
            .txtSI19.Top = mudt項目Data(i).mintLine
            .txtSI19.Left = mudt項目Data(i).mintPos2 + 6
            .txtSI19.TabIndex = mudt項目Data(i).mintIndex
            .txtSI19.Tag = mudt項目Data(i).mintTag
            .txtSI19.TabStop = mudt項目Data(i).mintTabStop
            .txtSI19.MaxLength = 2
            .txtSI19.NnsMaxByte = 2

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2

        End With
    End Sub

    ''' <summary>
    ''' Sixth and last closing-day box, txtSI20, set up like the other label-less closing-day boxes.
    ''' </summary>
    Private Sub sub締日6(ByVal i As Integer)

        With Me

            .txtSI20.Visible = True
            .txtSI20.Top = mudt項目Data(i).mintLine
            .txtSI20.Left = mudt項目Data(i).mintPos2 + 6
            .txtSI20.TabIndex = mudt項目Data(i).mintIndex
            .txtSI20.Tag = mudt項目Data(i).mintTag
            .txtSI20.TabStop = mudt項目Data(i).mintTabStop
            .txtSI20.MaxLength = 2
            .txtSI20.NnsMaxByte = 2

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub

    ''' <summary>
    ''' Payment-site delay-month row. No NnsMode is set here, so the box keeps the mode it already
    ''' has.
    ''' </summary>
    Private Sub sub支払サイト遅れ月(ByVal i As Integer)
        With Me

            .lblSI21.Visible = True
            .lblSI21.Text = mudt項目Data(i).mstrName
            .lblSI21.Top = mudt項目Data(i).mintLine
            .lblSI21.Left = mudt項目Data(i).mintPos1

            .txtSI21.Visible = True
            .txtSI21.Top = mudt項目Data(i).mintLine
            .txtSI21.Left = mudt項目Data(i).mintPos2
            .txtSI21.TabIndex = mudt項目Data(i).mintIndex
            .txtSI21.Tag = mudt項目Data(i).mintTag
            .txtSI21.TabStop = mudt項目Data(i).mintTabStop
            .txtSI21.MaxLength = 2
            .txtSI21.NnsMaxByte = 2
            ' The minimum is set to -1, and the two-character limit leaves room for the text "-1".
            .txtSI21.NnsMinValue = -1

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub

    ''' <summary>
    ''' Payment-day row: a caption plus a two-character input. No value range or mode is set here.
    ''' </summary>
    Private Sub sub支払サイト払い日(ByVal i As Integer)
        With Me

            .lblSI22.Visible = True
            .lblSI22.Text = mudt項目Data(i).mstrName
            .lblSI22.Top = mudt項目Data(i).mintLine
            .lblSI22.Left = mudt項目Data(i).mintPos1

            .txtSI22.Visible = True
            .txtSI22.Top = mudt項目Data(i).mintLine
            .txtSI22.Left = mudt項目Data(i).mintPos2
            .txtSI22.TabIndex = mudt項目Data(i).mintIndex
            .txtSI22.Tag = mudt項目Data(i).mintTag
            .txtSI22.TabStop = mudt項目Data(i).mintTabStop
            .txtSI22.MaxLength = 2
            .txtSI22.NnsMaxByte = 2

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub

    ''' <summary>
    ''' Tax-category row. It has a caption, a one-character input, and a second label at mintPos3
    ''' whose text is not set here.
    ''' </summary>
    Private Sub sub消費税区分(ByVal i As Integer)
        With Me

            .lblSI23.Visible = True
            .lblSI23.Text = mudt項目Data(i).mstrName
            .lblSI23.Top = mudt項目Data(i).mintLine
            .lblSI23.Left = mudt項目Data(i).mintPos1

            .lbl2SI23.Visible = True
            .lbl2SI23.Top = mudt項目Data(i).mintLine
            .lbl2SI23.Left = mudt項目Data(i).mintPos3

            .txtSI23.Visible = True
            .txtSI23.Top = mudt項目Data(i).mintLine
            .txtSI23.Left = mudt項目Data(i).mintPos2
            .txtSI23.TabIndex = mudt項目Data(i).mintIndex
            .txtSI23.Tag = mudt項目Data(i).mintTag
            .txtSI23.TabStop = mudt項目Data(i).mintTabStop
            .txtSI23.MaxLength = 1
            .txtSI23.NnsMaxByte = 1

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2

            ' The inner With targets txtSI23 only, and the outer With Me resumes after it closes.
            ' Here the range is 0 to 2, and the message lists 0, 1 and 2 as the allowed inputs.
            With Me.txtSI23
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Zero_OR_One
                .NnsMaxValue = 2
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1, 2 です。"
            End With
        End With
    End Sub

    ''' <summary>
    ''' Tax-calculation row. It is laid out like the tax-category row, with the same 0 to 2 range
    ''' and message on txtSI24.
    ''' </summary>
    Private Sub sub消費税計算(ByVal i As Integer)
        With Me
            .lblSI24.Visible = True
            .lblSI24.Text = mudt項目Data(i).mstrName
            .lblSI24.Top = mudt項目Data(i).mintLine
            .lblSI24.Left = mudt項目Data(i).mintPos1

            .lbl2SI24.Visible = True
            .lbl2SI24.Top = mudt項目Data(i).mintLine
            .lbl2SI24.Left = mudt項目Data(i).mintPos3

            .txtSI24.Visible = True
            .txtSI24.Top = mudt項目Data(i).mintLine
            .txtSI24.Left = mudt項目Data(i).mintPos2
            .txtSI24.TabIndex = mudt項目Data(i).mintIndex
            .txtSI24.Tag = mudt項目Data(i).mintTag
            .txtSI24.TabStop = mudt項目Data(i).mintTabStop
            .txtSI24.MaxLength = 1
            .txtSI24.NnsMaxByte = 1

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2

            With Me.txtSI24
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Zero_OR_One
                .NnsMaxValue = 2
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1, 2 です。"
            End With
        End With

    End Sub

    ''' <summary>
    ''' Transfer bank name box. This routine shows no caption label for it, and the box accepts up
    ''' to 30 characters.
    ''' </summary>
    Private Sub sub振込先銀行(ByVal i As Integer)
        With Me

            .txtSI25.Visible = True
            .txtSI25.Top = mudt項目Data(i).mintLine
            .txtSI25.Left = mudt項目Data(i).mintPos2
            .txtSI25.TabIndex = mudt項目Data(i).mintIndex
            .txtSI25.Tag = mudt項目Data(i).mintTag
            .txtSI25.TabStop = mudt項目Data(i).mintTabStop
            .txtSI25.MaxLength = 30
            .txtSI25.NnsMaxByte = 30
            ' Setting ImeMode to Hiragana makes the Japanese input method start in hiragana when
            ' this box has focus, so names can be typed without switching modes by hand.
            .txtSI25.ImeMode = System.Windows.Forms.ImeMode.Hiragana

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub

    ''' <summary>
    ''' Bank code row: a caption and a five-character code input, with no numeric mode set.
    ''' </summary>
    Private Sub sub振込先銀行コード(ByVal i As Integer)
        With Me

            .lblSI26.Visible = True
            .lblSI26.Text = mudt項目Data(i).mstrName
            .lblSI26.Top = mudt項目Data(i).mintLine
            .lblSI26.Left = mudt項目Data(i).mintPos1

            .txtSI26.Visible = True
            .txtSI26.Top = mudt項目Data(i).mintLine
            .txtSI26.Left = mudt項目Data(i).mintPos2
            .txtSI26.TabIndex = mudt項目Data(i).mintIndex
            .txtSI26.Tag = mudt項目Data(i).mintTag
            .txtSI26.TabStop = mudt項目Data(i).mintTabStop
            .txtSI26.MaxLength = 5
            .txtSI26.NnsMaxByte = 5

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub

    ''' <summary>
    ''' Branch name box, set up like the bank name box: no caption, 30 characters, and hiragana
    ''' input.
    ''' </summary>
    Private Sub sub振込先支店(ByVal i As Integer)
        With Me

            .txtSI27.Visible = True
            .txtSI27.Top = mudt項目Data(i).mintLine
            .txtSI27.Left = mudt項目Data(i).mintPos2
            .txtSI27.TabIndex = mudt項目Data(i).mintIndex
            .txtSI27.Tag = mudt項目Data(i).mintTag
            .txtSI27.TabStop = mudt項目Data(i).mintTabStop
            .txtSI27.MaxLength = 30
            .txtSI27.NnsMaxByte = 30
            .txtSI27.ImeMode = System.Windows.Forms.ImeMode.Hiragana

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub

    ''' <summary>
    ''' Branch code row. It mirrors the bank code row with a caption and a five-character input.
    ''' </summary>
    Private Sub sub振込先支店コード(ByVal i As Integer)
        With Me

            .lblSI28.Visible = True
            .lblSI28.Text = mudt項目Data(i).mstrName
            .lblSI28.Top = mudt項目Data(i).mintLine
            .lblSI28.Left = mudt項目Data(i).mintPos1

            .txtSI28.Visible = True
            .txtSI28.Top = mudt項目Data(i).mintLine
            .txtSI28.Left = mudt項目Data(i).mintPos2
            .txtSI28.TabIndex = mudt項目Data(i).mintIndex
            .txtSI28.Tag = mudt項目Data(i).mintTag
            .txtSI28.TabStop = mudt項目Data(i).mintTabStop
            .txtSI28.MaxLength = 5
            .txtSI28.NnsMaxByte = 5

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub

    ''' <summary>
    ''' Account type row. It has a caption, a one-character input, and a second label at mintPos3.
    ''' </summary>
    Private Sub sub口座区分(ByVal i As Integer)
        With Me

            .lblSI29.Visible = True
            .lblSI29.Text = mudt項目Data(i).mstrName
            .lblSI29.Top = mudt項目Data(i).mintLine
            .lblSI29.Left = mudt項目Data(i).mintPos1

            .lbl2SI29.Visible = True
            .lbl2SI29.Top = mudt項目Data(i).mintLine
            .lbl2SI29.Left = mudt項目Data(i).mintPos3

            .txtSI29.Visible = True
            .txtSI29.Top = mudt項目Data(i).mintLine
            .txtSI29.Left = mudt項目Data(i).mintPos2
            .txtSI29.TabIndex = mudt項目Data(i).mintIndex
            .txtSI29.Tag = mudt項目Data(i).mintTag
            .txtSI29.TabStop = mudt項目Data(i).mintTabStop
            .txtSI29.MaxLength = 1
            .txtSI29.NnsMaxByte = 1

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2

            ' Applies the same 0 or 1 restriction and message as the 総額仕入先 row.
            With Me.txtSI29
                .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Zero_OR_One
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With
        End With
    End Sub

    ''' <summary>
    ''' Account number row. It accepts up to 10 characters, and no numeric mode or range is set
    ''' here.
    ''' </summary>
    Private Sub sub口座番号(ByVal i As Integer)
        With Me

            .lblSI30.Visible = True
            .lblSI30.Text = mudt項目Data(i).mstrName
            .lblSI30.Top = mudt項目Data(i).mintLine
            .lblSI30.Left = mudt項目Data(i).mintPos1

            .txtSI30.Visible = True
            .txtSI30.Top = mudt項目Data(i).mintLine
            .txtSI30.Left = mudt項目Data(i).mintPos2
            .txtSI30.TabIndex = mudt項目Data(i).mintIndex
            .txtSI30.Tag = mudt項目Data(i).mintTag
            .txtSI30.TabStop = mudt項目Data(i).mintTabStop
            .txtSI30.MaxLength = 10
            .txtSI30.NnsMaxByte = 10

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub

    ''' <summary>
    ''' Account holder name row. It allows 30 characters with hiragana input, matching the bank and
    ''' branch name boxes.
    ''' </summary>
    Private Sub sub口座名義人氏名(ByVal i As Integer)
        With Me

            .lblSI31.Visible = True
            .lblSI31.Text = mudt項目Data(i).mstrName
            .lblSI31.Top = mudt項目Data(i).mintLine
            .lblSI31.Left = mudt項目Data(i).mintPos1

            .txtSI31.Visible = True
            .txtSI31.Top = mudt項目Data(i).mintLine
            .txtSI31.Left = mudt項目Data(i).mintPos2
            .txtSI31.TabIndex = mudt項目Data(i).mintIndex
            .txtSI31.Tag = mudt項目Data(i).mintTag
            .txtSI31.TabStop = mudt項目Data(i).mintTabStop
            .txtSI31.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            .txtSI31.MaxLength = 30
            .txtSI31.NnsMaxByte = 30

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub

    ''' <summary>
    ''' Account holder kana row. Its limit is 20 characters instead of the 30 used by the name row.
    ''' </summary>
    Private Sub sub口座名義人氏名ｶﾅ(ByVal i As Integer)
        With Me

            .lblSI32.Visible = True
            .lblSI32.Text = mudt項目Data(i).mstrName
            .lblSI32.Top = mudt項目Data(i).mintLine
            .lblSI32.Left = mudt項目Data(i).mintPos1

            .txtSI32.Visible = True
            .txtSI32.Top = mudt項目Data(i).mintLine
            .txtSI32.Left = mudt項目Data(i).mintPos2
            .txtSI32.TabIndex = mudt項目Data(i).mintIndex
            .txtSI32.Tag = mudt項目Data(i).mintTag
            .txtSI32.TabStop = mudt項目Data(i).mintTabStop
            .txtSI32.MaxLength = 20
            .txtSI32.NnsMaxByte = 20
            ' KatakanaHalf starts the input method in half-width katakana, so text typed here
            ' comes in as half-width katakana by default.
            .txtSI32.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub

    ''' <summary>
    ''' Fee row for the 30,000-and-over case, with a six-character input.
    ''' </summary>
    Private Sub sub手数料3万以上(ByVal i As Integer)
        With Me

            .lblSI33.Visible = True
            .lblSI33.Text = mudt項目Data(i).mstrName
            .lblSI33.Top = mudt項目Data(i).mintLine
            .lblSI33.Left = mudt項目Data(i).mintPos1

            .txtSI33.Visible = True
            .txtSI33.Top = mudt項目Data(i).mintLine
            .txtSI33.Left = mudt項目Data(i).mintPos2
            .txtSI33.TabIndex = mudt項目Data(i).mintIndex
            .txtSI33.Tag = mudt項目Data(i).mintTag
            .txtSI33.TabStop = mudt項目Data(i).mintTabStop
            .txtSI33.MaxLength = 6
            .txtSI33.NnsMaxByte = 6
            ' In .NET numeric formatting, "#,##0" groups thousands; for example, 1500 becomes
            ' 1,500 and 0 stays 0.
            .txtSI33.NnsFormat = "#,##0"

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub

    ''' <summary>
    ''' Fee row for the under-30,000 case. It matches the 30,000-and-over row in layout, limit and
    ''' format; only the controls, lblSI34 and txtSI34, differ.
    ''' </summary>
    Private Sub sub手数料3万未満(ByVal i As Integer)
        With Me

            .lblSI34.Visible = True
            .lblSI34.Text = mudt項目Data(i).mstrName
            .lblSI34.Top = mudt項目Data(i).mintLine
            .lblSI34.Left = mudt項目Data(i).mintPos1

            .txtSI34.Visible = True
            .txtSI34.Top = mudt項目Data(i).mintLine
            .txtSI34.Left = mudt項目Data(i).mintPos2
            .txtSI34.TabIndex = mudt項目Data(i).mintIndex
            .txtSI34.Tag = mudt項目Data(i).mintTag
            .txtSI34.TabStop = mudt項目Data(i).mintTabStop
            .txtSI34.MaxLength = 6
            .txtSI34.NnsMaxByte = 6
            .txtSI34.NnsFormat = "#,##0"

            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub

End Class
