' Lays out and configures the order-related input row controls of mFrmMT1208 from per-item layout
' records, one private routine per item. Each routine takes an index i, reads entry i of
' mudt項目Data, shows the item's caption label, optional second label and text box on a single row
' at that entry's line and column positions, and copies the tab index, tag and tab-stop flag onto
' the box. It also writes the item's name into gudtItmNM(i) and its mstrMemo2 value into
' mudtItemNM(i), so these three collections share the same index. The order-cycle and
' delivery-cycle items are split into seven routines each, one per text box, with the row's
' caption and extra labels placed only by the first routine of each group.
Imports System.Data.OracleClient
Partial Public Class mFrmMT1208
    Inherits System.Windows.Forms.Form

    '発注区分
    Private Sub sub発注区分(ByVal i As Integer)

        ' i must be a valid index into mudt項目Data, gudtItmNM and mudtItemNM alike, since the same
        ' i is used for all three; every control on the row shares .mintLine as its Top, so label
        ' and box line up vertically.
        With mudt項目Data(i)

            Me.lblSI35.Visible = True
            Me.lblSI35.Text = .mstrName
            Me.lblSI35.Top = .mintLine
            Me.lblSI35.Left = .mintPos1

            ' The second label goes to the third column position, mintPos3, to the right of the
            ' box at mintPos2; its Text is not set here, so whatever text it already has is kept.
            Me.lbl2SI35.Visible = True
            Me.lbl2SI35.Top = .mintLine
            Me.lbl2SI35.Left = .mintPos3

            ' Tab order and the Tag follow the layout record rather than designer values, so
            ' reordering or renumbering items in mudt項目Data changes keyboard navigation on the
            ' form.
            Me.txtSI35.Visible = True
            Me.txtSI35.Top = .mintLine
            Me.txtSI35.Left = .mintPos2
            Me.txtSI35.TabIndex = .mintIndex
            Me.txtSI35.Tag = .mintTag
            Me.txtSI35.TabStop = .mintTabStop
            ' MaxLength and NnsMaxByte are both 1 so the box holds exactly one character, which is
            ' enough for the single-digit values 0 or 1 allowed below.
            Me.txtSI35.MaxLength = 1
            Me.txtSI35.NnsMaxByte = 1

            ' Both name tables are filled at slot i, keeping them aligned with mudt項目Data for any
            ' code that later looks up an item by the same index.
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            With Me.txtSI35
                ' The box is set to the 自然数 mode with bounds 0 to 1, and NnsMsg carries the
                ' message text stating that the input is 0 or 1.
                .NnsMode = txtSI35.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub

    '発注方法
    Private Sub sub発注方法(ByVal i As Integer)

        ' Same row layout as sub発注区分, differing only in the controls used and the allowed range.
        With mudt項目Data(i)

            Me.lblSI36.Visible = True
            Me.lblSI36.Text = .mstrName
            Me.lblSI36.Top = .mintLine
            Me.lblSI36.Left = .mintPos1

            Me.lbl2SI36.Visible = True
            Me.lbl2SI36.Top = .mintLine
            Me.lbl2SI36.Left = .mintPos3

            Me.txtSI36.Visible = True
            Me.txtSI36.Top = .mintLine
            Me.txtSI36.Left = .mintPos2
            Me.txtSI36.TabIndex = .mintIndex
            Me.txtSI36.Tag = .mintTag
            Me.txtSI36.TabStop = .mintTabStop
            Me.txtSI36.MaxLength = 1
            Me.txtSI36.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            With Me.txtSI36
                .NnsMode = txtSI36.USE_MODE.自然数
                ' Here the upper bound is 2, so the accepted values are 0, 1 and 2, matching the
                ' message text; a single character still covers the whole range.
                .NnsMaxValue = 2
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1, 2 です。"
            End With

        End With

    End Sub

    'ＥＯＳ基本料
    Private Sub subＥＯＳ基本料(ByVal i As Integer)

        ' No second label is shown on this row and no mode, range or message is set on the box,
        ' only its length and display format.
        With mudt項目Data(i)

            Me.lblSI37.Visible = True
            Me.lblSI37.Text = .mstrName
            Me.lblSI37.Top = .mintLine
            Me.lblSI37.Left = .mintPos1

            Me.txtSI37.Visible = True
            Me.txtSI37.Top = .mintLine
            Me.txtSI37.Left = .mintPos2
            Me.txtSI37.TabIndex = .mintIndex
            Me.txtSI37.Tag = .mintTag
            Me.txtSI37.TabStop = .mintTabStop
            ' Six characters allow values up to 999999 when typed without separators.
            Me.txtSI37.MaxLength = 6
            Me.txtSI37.NnsMaxByte = 6
            ' A .NET custom numeric pattern with thousands grouping and no decimals: the value
            ' 1234 rendered with it reads 1,234.
            Me.txtSI37.NnsFormat = "#,##0"

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

        End With

    End Sub

    'ＥＯＳ行処理料
    Private Sub subＥＯＳ行処理料(ByVal i As Integer)

        ' Unlike the other routines, this one uses With on each control and reads mudt項目Data(i)
        ' field by field; the resulting placement is the same, label at mintPos1 and box at
        ' mintPos2 on mintLine.
        With lblSI38
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        ' No second label is placed for this row.
        With txtSI38
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            ' Seven characters is exactly the length of 9999.99 typed without a thousands
            ' separator.
            .MaxLength = 7
            .NnsMaxByte = 7
            ' The box uses the 小数整数指定 mode with a range of 0 to 9999.99, and the message states
            ' that maximum.
            .NnsMaxValue = 9999.99
            .NnsMode = .USE_MODE.小数整数指定
            ' The pattern groups thousands and keeps two decimal places: 1234.5 rendered with it
            ' reads 1,234.50.
            .NnsFormat = "#,##0.#0"
            .NnsMsg = "入力最大は 9999.99　です。"
            .NnsMinValue = 0

            ' These assignments sit inside the With txtSI38 block but refer to mudt項目Data(i)
            ' explicitly, so they fill the same name tables as the other routines.
            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With

    End Sub

    '発注明細書
    Private Sub sub発注明細書(ByVal i As Integer)

        ' Two characters of input with no mode, range, message or second label set.
        With mudt項目Data(i)

            Me.lblSI39.Visible = True
            Me.lblSI39.Text = .mstrName
            Me.lblSI39.Top = .mintLine
            Me.lblSI39.Left = .mintPos1

            Me.txtSI39.Visible = True
            Me.txtSI39.Top = .mintLine
            Me.txtSI39.Left = .mintPos2
            Me.txtSI39.TabIndex = .mintIndex
            Me.txtSI39.Tag = .mintTag
            Me.txtSI39.TabStop = .mintTabStop
            Me.txtSI39.MaxLength = 2
            Me.txtSI39.NnsMaxByte = 2

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

        End With

    End Sub

    '和暦区分
    Private Sub sub和暦区分(ByVal i As Integer)

        ' Same one-character 0 or 1 field as sub発注区分, on its own controls.
        With mudt項目Data(i)

            Me.lblSI40.Visible = True
            Me.lblSI40.Text = .mstrName
            Me.lblSI40.Top = .mintLine
            Me.lblSI40.Left = .mintPos1

            ' The second label sits at mintPos3 beside the box, with its text left as is.
            Me.lbl2SI40.Visible = True
            Me.lbl2SI40.Top = .mintLine
            Me.lbl2SI40.Left = .mintPos3

            Me.txtSI40.Visible = True
            Me.txtSI40.Top = .mintLine
            Me.txtSI40.Left = .mintPos2
            Me.txtSI40.TabIndex = .mintIndex
            Me.txtSI40.Tag = .mintTag
            Me.txtSI40.TabStop = .mintTabStop
            Me.txtSI40.MaxLength = 1
            Me.txtSI40.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            ' Accepted range is 0 to 1, matching the message text.
            With Me.txtSI40
                .NnsMode = txtSI40.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub

    '自動発注
    Private Sub sub自動発注(ByVal i As Integer)

        ' Another one-character 0 or 1 field with a second label, identical in shape to sub和暦区分.
        With mudt項目Data(i)

            Me.lblSI41.Visible = True
            Me.lblSI41.Text = .mstrName
            Me.lblSI41.Top = .mintLine
            Me.lblSI41.Left = .mintPos1

            Me.lbl2SI41.Visible = True
            Me.lbl2SI41.Top = .mintLine
            Me.lbl2SI41.Left = .mintPos3

            Me.txtSI41.Visible = True
            Me.txtSI41.Top = .mintLine
            Me.txtSI41.Left = .mintPos2
            Me.txtSI41.TabIndex = .mintIndex
            Me.txtSI41.Tag = .mintTag
            Me.txtSI41.TabStop = .mintTabStop
            Me.txtSI41.MaxLength = 1
            Me.txtSI41.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            ' Accepted range is 0 to 1, matching the message text.
            With Me.txtSI41
                .NnsMode = txtSI41.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub

    '発注サイクル
    Private Sub sub発注サイクル1(ByVal i As Integer)

        ' First of seven order-cycle routines; it alone shows the row caption lblSI42 and the
        ' extra label lblSｻｲｸﾙ, while routines 2 to 7 only place their boxes and header labels.
        With mudt項目Data(i)

            Me.lblSI42.Visible = True
            Me.lblSI42.Text = .mstrName
            Me.lblSI42.Top = .mintLine
            Me.lblSI42.Left = .mintPos1

            Me.txtSI42.Visible = True
            Me.txtSI42.Top = .mintLine
            Me.txtSI42.Left = .mintPos2
            Me.txtSI42.TabIndex = .mintIndex
            Me.txtSI42.Tag = .mintTag
            Me.txtSI42.TabStop = .mintTabStop
            Me.txtSI42.MaxLength = 1
            Me.txtSI42.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            ' lblSｻｲｸﾙ is aligned with this box's left edge and placed 22 below its top; with
            ' mintLine 200 it lands at 222.
            lblSｻｲｸﾙ.Visible = True
            lblSｻｲｸﾙ.Left = .mintPos2
            lblSｻｲｸﾙ.Top = .mintLine + 22

            ' lblT1 is placed 22 above the box at the same left edge; with mintLine 200 it lands
            ' at 178, so the header, box and lower label stack in a column.
            lblT1.Visible = True
            lblT1.Left = .mintPos2
            lblT1.Top = .mintLine - 22


            ' Each order-cycle box holds one character in the 自然数 mode with range 0 to 1.
            With Me.txtSI42
                .NnsMode = txtSI42.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub
    ''' <summary>
    ''' Sets no caption label; the row's caption comes only from sub発注サイクル1, so this box relies on
    ''' its own mintLine and mintPos2 from the record for placement.
    ''' </summary>
    Private Sub sub発注サイクル2(ByVal i As Integer)

        With mudt項目Data(i)

            Me.txtSI43.Visible = True
            Me.txtSI43.Top = .mintLine
            Me.txtSI43.Left = .mintPos2
            Me.txtSI43.TabIndex = .mintIndex
            Me.txtSI43.Tag = .mintTag
            Me.txtSI43.TabStop = .mintTabStop
            Me.txtSI43.MaxLength = 1
            Me.txtSI43.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            ' The header lblT2 sits 22 above this box at its own left edge, so each cycle box
            ' carries its own header.
            lblT2.Visible = True
            lblT2.Left = .mintPos2
            lblT2.Top = .mintLine - 22

            With Me.txtSI43
                .NnsMode = txtSI43.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub
    ''' <summary>
    ''' Third order-cycle box, laid out like the second, with header lblT3 above it.
    ''' </summary>
    Private Sub sub発注サイクル3(ByVal i As Integer)

        With mudt項目Data(i)

            Me.txtSI44.Visible = True
            Me.txtSI44.Top = .mintLine
            Me.txtSI44.Left = .mintPos2
            Me.txtSI44.TabIndex = .mintIndex
            Me.txtSI44.Tag = .mintTag
            Me.txtSI44.TabStop = .mintTabStop
            Me.txtSI44.MaxLength = 1
            Me.txtSI44.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            ' Header placed 22 above the box at the box's left edge.
            lblT3.Visible = True
            lblT3.Left = .mintPos2
            lblT3.Top = .mintLine - 22

            With Me.txtSI44
                .NnsMode = txtSI44.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub
    ''' <summary>
    ''' Fourth order-cycle box, same shape as the others in the group.
    ''' </summary>
    Private Sub sub発注サイクル4(ByVal i As Integer)

        With mudt項目Data(i)

            Me.txtSI45.Visible = True
            Me.txtSI45.Top = .mintLine
            Me.txtSI45.Left = .mintPos2
            Me.txtSI45.TabIndex = .mintIndex
            Me.txtSI45.Tag = .mintTag
            Me.txtSI45.TabStop = .mintTabStop
            Me.txtSI45.MaxLength = 1
            Me.txtSI45.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            ' lblT4 goes 22 above this box, at its left edge.
            lblT4.Visible = True
            lblT4.Left = .mintPos2
            lblT4.Top = .mintLine - 22


            With Me.txtSI45
                .NnsMode = txtSI45.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub
    ''' <summary>
    ''' Fifth order-cycle box, same one-character 0 or 1 field.
    ''' </summary>
    Private Sub sub発注サイクル5(ByVal i As Integer)

        With mudt項目Data(i)

            Me.txtSI46.Visible = True
            Me.txtSI46.Top = .mintLine
            Me.txtSI46.Left = .mintPos2
            Me.txtSI46.TabIndex = .mintIndex
            Me.txtSI46.Tag = .mintTag
            Me.txtSI46.TabStop = .mintTabStop
            Me.txtSI46.MaxLength = 1
            Me.txtSI46.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            ' lblT5 goes 22 above this box, at its left edge.
            lblT5.Visible = True
            lblT5.Left = .mintPos2
            lblT5.Top = .mintLine - 22

            With Me.txtSI46
                .NnsMode = txtSI46.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub
    ''' <summary>
    ''' Sixth order-cycle box; here the header is placed after the input settings instead of before,
    ''' which has no effect on the result since the two touch different controls.
    ''' </summary>
    Private Sub sub発注サイクル6(ByVal i As Integer)

        With mudt項目Data(i)

            Me.txtSI47.Visible = True
            Me.txtSI47.Top = .mintLine
            Me.txtSI47.Left = .mintPos2
            Me.txtSI47.TabIndex = .mintIndex
            Me.txtSI47.Tag = .mintTag
            Me.txtSI47.TabStop = .mintTabStop
            Me.txtSI47.MaxLength = 1
            Me.txtSI47.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            With Me.txtSI47
                .NnsMode = txtSI47.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

            ' lblT6 goes 22 above this box, at its left edge.
            lblT6.Visible = True
            lblT6.Left = .mintPos2
            lblT6.Top = .mintLine - 22

        End With

    End Sub
    ''' <summary>
    ''' Seventh and last order-cycle box, laid out like the sixth.
    ''' </summary>
    Private Sub sub発注サイクル7(ByVal i As Integer)

        With mudt項目Data(i)

            Me.txtSI48.Visible = True
            Me.txtSI48.Top = .mintLine
            Me.txtSI48.Left = .mintPos2
            Me.txtSI48.TabIndex = .mintIndex
            Me.txtSI48.Tag = .mintTag
            Me.txtSI48.TabStop = .mintTabStop
            Me.txtSI48.MaxLength = 1
            Me.txtSI48.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            With Me.txtSI48
                .NnsMode = txtSI48.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

            ' lblT7 goes 22 above this box, at its left edge.
            lblT7.Visible = True
            lblT7.Left = .mintPos2
            lblT7.Top = .mintLine - 22

        End With

    End Sub

    ''' <summary>
    ''' First of seven delivery-cycle routines; it alone shows the caption lblSI49 and the lower
    ''' label lblＮｻｲｸﾙ, and unlike the order-cycle group no header label is placed above any
    ''' delivery box.
    ''' </summary>
    Private Sub sub納品サイクル1(ByVal i As Integer)

        With mudt項目Data(i)

            Me.lblSI49.Visible = True
            Me.lblSI49.Text = .mstrName
            Me.lblSI49.Top = .mintLine
            Me.lblSI49.Left = .mintPos1

            Me.txtSI49.Visible = True
            Me.txtSI49.Top = .mintLine
            Me.txtSI49.Left = .mintPos2
            Me.txtSI49.TabIndex = .mintIndex
            Me.txtSI49.Tag = .mintTag
            Me.txtSI49.TabStop = .mintTabStop
            Me.txtSI49.MaxLength = 1
            Me.txtSI49.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            ' lblＮｻｲｸﾙ is aligned with this box and set 22 below it; with mintLine 300 it lands at
            ' 322.
            lblＮｻｲｸﾙ.Visible = True
            lblＮｻｲｸﾙ.Left = .mintPos2
            lblＮｻｲｸﾙ.Top = .mintLine + 22


            ' Delivery-cycle boxes take one character in the 自然数 mode with range 0 to 1, like the
            ' order-cycle boxes.
            With Me.txtSI49
                .NnsMode = txtSI49.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub
    ''' <summary>
    ''' Places only the text box and fills the name tables; no label of any kind is set for this
    ''' item.
    ''' </summary>
    Private Sub sub納品サイクル2(ByVal i As Integer)

        With mudt項目Data(i)

            Me.txtSI50.Visible = True
            Me.txtSI50.Top = .mintLine
            Me.txtSI50.Left = .mintPos2
            Me.txtSI50.TabIndex = .mintIndex
            Me.txtSI50.Tag = .mintTag
            Me.txtSI50.TabStop = .mintTabStop
            Me.txtSI50.MaxLength = 1
            Me.txtSI50.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            With Me.txtSI50
                .NnsMode = txtSI50.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub
    ''' <summary>
    ''' Third delivery-cycle box, same one-character 0 or 1 field with no labels.
    ''' </summary>
    Private Sub sub納品サイクル3(ByVal i As Integer)

        With mudt項目Data(i)

            Me.txtSI51.Visible = True
            Me.txtSI51.Top = .mintLine
            Me.txtSI51.Left = .mintPos2
            Me.txtSI51.TabIndex = .mintIndex
            Me.txtSI51.Tag = .mintTag
            Me.txtSI51.TabStop = .mintTabStop
            Me.txtSI51.MaxLength = 1
            Me.txtSI51.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            With Me.txtSI51
                .NnsMode = txtSI51.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub
    ''' <summary>
    ''' Fourth delivery-cycle box, same one-character 0 or 1 field.
    ''' </summary>
    Private Sub sub納品サイクル4(ByVal i As Integer)

        With mudt項目Data(i)

            Me.txtSI52.Visible = True
            Me.txtSI52.Top = .mintLine
            Me.txtSI52.Left = .mintPos2
            Me.txtSI52.TabIndex = .mintIndex
            Me.txtSI52.Tag = .mintTag
            Me.txtSI52.TabStop = .mintTabStop
            Me.txtSI52.MaxLength = 1
            Me.txtSI52.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            With Me.txtSI52
                .NnsMode = txtSI52.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub
    ''' <summary>
    ''' Fifth delivery-cycle box; its position comes entirely from entry i of mudt項目Data.
    ''' </summary>
    Private Sub sub納品サイクル5(ByVal i As Integer)

        With mudt項目Data(i)

            Me.txtSI53.Visible = True
            Me.txtSI53.Top = .mintLine
            Me.txtSI53.Left = .mintPos2
            Me.txtSI53.TabIndex = .mintIndex
            Me.txtSI53.Tag = .mintTag
            Me.txtSI53.TabStop = .mintTabStop
            Me.txtSI53.MaxLength = 1
            Me.txtSI53.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            With Me.txtSI53
                .NnsMode = txtSI53.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub
    ''' <summary>
    ''' Sixth delivery-cycle box, same shape as the rest of the group.
    ''' </summary>
    Private Sub sub納品サイクル6(ByVal i As Integer)

        With mudt項目Data(i)

            Me.txtSI54.Visible = True
            Me.txtSI54.Top = .mintLine
            Me.txtSI54.Left = .mintPos2
            Me.txtSI54.TabIndex = .mintIndex
            Me.txtSI54.Tag = .mintTag
            Me.txtSI54.TabStop = .mintTabStop
            Me.txtSI54.MaxLength = 1
            Me.txtSI54.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            With Me.txtSI54
                .NnsMode = txtSI54.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub
    ''' <summary>
    ''' Seventh and last delivery-cycle box; as in every routine here, the tab index and tab-stop
    ''' flag come from the layout record.
    ''' </summary>
    Private Sub sub納品サイクル7(ByVal i As Integer)

        With mudt項目Data(i)

            Me.txtSI55.Visible = True
            Me.txtSI55.Top = .mintLine
            Me.txtSI55.Left = .mintPos2
            Me.txtSI55.TabIndex = .mintIndex
            Me.txtSI55.Tag = .mintTag
            Me.txtSI55.TabStop = .mintTabStop
            Me.txtSI55.MaxLength = 1
            Me.txtSI55.NnsMaxByte = 1

            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            With Me.txtSI55
                .NnsMode = txtSI55.USE_MODE.自然数
                .NnsMaxValue = 1
                .NnsMinValue = 0

                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub

End Class
