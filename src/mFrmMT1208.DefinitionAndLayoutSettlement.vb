' Places the entry controls for single purchase master items using a table of item definitions,
' and declares the two record structures the form uses. Each layout routine reads entry i of
' mudt項目Data (caption, row, column positions, tab order, entry tag, tab-stop flag) and applies it
' to that item's label and text box. It then sets fixed length limits on the text box and copies
' the item's names into gudtItmNM and mudtItemNM at the same index. mudt項目Data must be filled
' before any layout routine runs. The postal routine passes the postal code and address fields to
' a shared postal dialog and writes the address back when it closes.
Imports System.Data.oledb
Imports System.Data.odbc
Imports System.Data.OracleClient
Imports System.Security.Cryptography

Partial Public Class mFrmMT1208
    Inherits System.Windows.Forms.Form

    '項目グループ構造体
    Structure 項目
        Dim mstrName As String      ' 項目名
        Dim mintLevel As Integer    ' 項目レベル
        ''' <summary>
        ''' Copied unchanged into each text box's Tag.
        ''' </summary>
        Dim mintTag As Integer      ' Entry時 処理種別
        Dim mintLine As Integer     ' 行No
        Dim mintPos1 As Integer     ' 列No 項目名
        Dim mintPos2 As Integer     ' 列No 入力項目
        ''' <summary>
        ''' Left edge of a second label on the same row, such as lblCYOUAINM or lbl2SI58.
        ''' </summary>
        Dim mintPos3 As Integer     ' 列No Entry用項目
        Dim mintPos4 As Integer     ' 列No 補助項目
        Dim mintIndex As Integer    ' タブ順
        ''' <summary>
        ''' An Integer assigned to the Boolean TabStop, so 0 turns tab stop off and any other value
        ''' turns it on.
        ''' </summary>
        Dim mintTabStop As Integer  ' Tab Enable/Disable
        Dim mintHome As Integer     ' Home キーで開く検索のマスター
        Dim mstrNewSet As String    ' 新規登録時の初期値
        Dim mstrMemo1 As String     ' 入力時の説明 (lblMemo1)
        ''' <summary>
        ''' Goes into mudtItemNM, while mstrName goes into gudtItmNM.
        ''' </summary>
        Dim mstrMemo2 As String     ' 項目名（検証用）
    End Structure

    ''' <summary>
    ''' Every field is a String. The numeric suffixes match the SI control numbers below: Xml支払58 to
    ''' 63 go with txtSI58 to 63, and Xml値引期間64/65 go with txtSI64/65. Xml帳合先 sits between 56 and
    ''' 58.
    ''' </summary>
    Structure XmlData
        Dim Xml名称 As String
        Dim Xml店舗 As String
        Dim XmlCD As String
        Dim XmlNM As String
        Dim XmlKANA As String
        Dim Xml仕入5 As String
        Dim Xml仕入6 As String
        Dim Xml仕入7 As String
        Dim Xml仕入8 As String
        Dim Xml仕入9 As String
        Dim Xml仕入10 As String
        Dim Xml仕入11 As String
        Dim Xml仕入12 As String
        Dim Xml仕入13 As String
        Dim Xml仕入14 As String
        Dim Xml仕入15 As String
        Dim Xml仕入16 As String
        Dim Xml仕入17 As String
        Dim Xml仕入18 As String
        Dim Xml仕入19 As String
        Dim Xml仕入20 As String
        Dim Xml仕入21 As String
        Dim Xml仕入22 As String
        Dim Xml仕入23 As String
        Dim Xml仕入24 As String
        Dim Xml仕入25 As String
        Dim Xml仕入26 As String
        Dim Xml仕入27 As String
        Dim Xml仕入28 As String
        Dim Xml仕入29 As String
        Dim Xml仕入30 As String
        Dim Xml仕入31 As String
        Dim Xml仕入32 As String
        Dim Xml仕入33 As String
        Dim Xml仕入34 As String
        Dim Xml仕入35 As String
        Dim Xml仕入36 As String
        Dim Xml仕入37 As String
        Dim Xml仕入38 As String
        Dim Xml仕入39 As String
        Dim Xml仕入40 As String
        Dim Xml仕入41 As String
        Dim Xml仕入42 As String
        Dim Xml仕入43 As String
        Dim Xml仕入44 As String
        Dim Xml仕入45 As String
        Dim Xml仕入46 As String
        Dim Xml仕入47 As String
        Dim Xml仕入48 As String
        Dim Xml仕入49 As String
        Dim Xml仕入50 As String
        Dim Xml仕入51 As String
        Dim Xml仕入52 As String
        Dim Xml仕入53 As String
        Dim Xml仕入54 As String
        Dim Xml仕入55 As String
        Dim Xml仕入56 As String
        Dim Xml帳合先 As String
        Dim Xml支払58 As String
        Dim Xml支払59 As String
        Dim Xml支払60 As String
        Dim Xml支払61 As String
        Dim Xml支払62 As String
        Dim Xml支払63 As String
        Dim Xml値引期間64 As String
        Dim Xml値引期間65 As String
    End Structure

    Private Sub sub発注伝票行数(i As Integer)
        ' The argument is overwritten here, so whatever index the caller passes, entry 56 of
        ' mudt項目Data and of both name arrays is the one used.
        i = 56
        With lblSI56
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With txtSI56
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            ' Limits the code to 3 characters. MaxLength and NnsMaxByte get the same value in
            ' every routine in this file.
            .MaxLength = 3
            .NnsMaxByte = 3
        End With

        '仕入マスター項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName

        '仕入マスター項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

    ''' <summary>
    ''' Besides the 6-character code box, this places lblCYOUAINM on the same row at mintPos3. The
    ''' code box and the name label therefore share one entry's row.
    ''' </summary>
    Private Sub sub帳合先(i As Integer)
        ' 帳合先
        With lblCYOUAI
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With txtCYOUAICD
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .MaxLength = 6
            .NnsMaxByte = 6
        End With
        With lblCYOUAINM
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos3
        End With

        '仕入マスター項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName

        '仕入マスター項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

    ''' <summary>
    ''' Only this first payment routine shows the caption label lblSI58 and the second label
    ''' lbl2SI58. Routines 2 to 6 place only their text boxes, so all six boxes rely on this one
    ''' caption.
    ''' </summary>
    Private Sub sub支払予定1(i As Integer)
        lblSI58.Visible = True
        lblSI58.Text = mudt項目Data(i).mstrName
        lblSI58.Top = mudt項目Data(i).mintLine
        lblSI58.Left = mudt項目Data(i).mintPos1

        lbl2SI58.Visible = True
        lbl2SI58.Top = mudt項目Data(i).mintLine
        lbl2SI58.Left = mudt項目Data(i).mintPos3

        With txtSI58
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .MaxLength = 3
            .NnsMaxByte = 3
            ' The 0-999 message matches the 3-character limit.
            .NnsMsg = "入力は 0-999 です。"
        End With

        '仕入マスター項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName

        '仕入マスター項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

    Private Sub sub支払予定2(i As Integer)
        ' The row and column come from the caller's entry i, so the index passed decides where
        ' txtSI59 is placed.
        With txtSI59
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .MaxLength = 3
            .NnsMaxByte = 3
            .NnsMsg = "入力は 0-999 です。"
        End With

        '仕入マスター項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName

        '仕入マスター項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

    Private Sub sub支払予定3(i As Integer)
        ' Same settings as txtSI59, driven by this call's entry i.
        With txtSI60
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .MaxLength = 3
            .NnsMaxByte = 3
            .NnsMsg = "入力は 0-999 です。"
        End With

        '仕入マスター項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName

        '仕入マスター項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

    Private Sub sub支払予定4(i As Integer)
        ' Same settings as txtSI59, driven by this call's entry i.
        With txtSI61
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .MaxLength = 3
            .NnsMaxByte = 3
            .NnsMsg = "入力は 0-999 です。"
        End With

        '仕入マスター項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName

        '仕入マスター項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

    Private Sub sub支払予定5(i As Integer)
        ' Same settings as txtSI59, driven by this call's entry i.
        With txtSI62
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .MaxLength = 3
            .NnsMaxByte = 3
            .NnsMsg = "入力は 0-999 です。"
        End With

        '仕入マスター項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName

        '仕入マスター項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

    Private Sub sub支払予定6(i As Integer)
        ' Same settings as txtSI59, driven by this call's entry i.
        With txtSI63
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .MaxLength = 3
            .NnsMaxByte = 3
            .NnsMsg = "入力は 0-999 です。"
        End With

        '仕入マスター項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName

        '仕入マスター項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

    ''' <summary>
    ''' The text box is in Number mode with limits 0 to 99999999, which is at most eight digits,
    ''' while the length limits allow 10 characters.
    ''' </summary>
    Private Sub sub値引期間_S(i As Integer)
        ' 値引期間_S
        With lblSI64
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With txtSI64
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .MaxLength = 10
            .NnsMaxByte = 10
            .NnsMaxValue = 99999999
            .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
            .NnsMsg = "入力は 日付 です。"
            .NnsMinValue = 0
        End With

        '仕入マスター項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName

        '仕入マスター項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

    ''' <summary>
    ''' Mirrors sub値引期間_S for txtSI65 and lblSI65, with the same limits, mode and message.
    ''' </summary>
    Private Sub sub値引期間_E(i As Integer)
        ' 値引期間_E
        With lblSI65
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With txtSI65
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .MaxLength = 10
            .NnsMaxByte = 10
            .NnsMaxValue = 99999999
            .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
            .NnsMsg = "入力は 日付 です。"
            .NnsMinValue = 0
        End With

        '仕入マスター項目名
        gudtItmNM(i) = mudt項目Data(i).mstrName

        '仕入マスター項目名
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

    ''' <summary>
    ''' Opens the shared postal dialog in mode 1.
    ''' </summary>
    Private Sub sub郵便番号新規()
        With gobjFrm郵便
            .intMODE = 1
            ' Hyphens are removed before the code is passed, e.g. "123-4567" becomes "1234567".
            .intZip_CD = Replace(txtSI6.Text, "-", "")
            .strZip_Name_1 = txtSI7.Text
            .strZip_Name_2 = txtSI8.Text
            ' ShowDialog blocks until the dialog closes. Only then do the lines below overwrite
            ' txtSI7 and txtSI8 with whatever the dialog's two name properties hold.
            .ShowDialog()

            txtSI7.Text = .strZip_Name_1
            txtSI8.Text = .strZip_Name_2
        End With
    End Sub
End Class
