' Stand-in for the company's control library: the input box NnsTextBox (not the original code).
' Only the members the forms use.

Namespace NnsTextBox

    Public Class NnsTextBox
        Inherits TextBox

        Public Enum USE_MODE
            NUMBER
            FLOAT
            DACY
            EisuKana
            STRING_ONLY
            DecimalTwoPlace
            Zero_OR_One
            自然数
            小数整数指定
        End Enum

        Public Enum CHAR_MODE
            EisuKana
        End Enum

        Public Property NnsMode As USE_MODE = USE_MODE.EisuKana
        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsMinValue As Decimal
        Public Property NnsMaxValue As Decimal
        Public Property NnsMsg As String = ""
        Public Property NnsFormat As String = ""
        Public Property NnsMaxByte As Integer
        ' False leaves only the box's next exit unchecked; the box's error stands through that exit
        ' (the form's LostFocus handlers skip a box in error), then is cleared.
        Public Property NnsExitCheck As Boolean
            Get
                Return mblnExitCheck
            End Get
            Set(ByVal value As Boolean)
                mblnExitCheck = value
                If Not value Then NnsErrValueSh = False
            End Set
        End Property
        Public Property NnsNextFocus As Boolean = True
        Public Property NnsSelAll As Boolean
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String = ""
        Public Property NnsOnlyChar As String = ""
        Public Property Nnsﾏｲﾅｽ As Boolean
        Public Property NnsErrValue As Boolean
        Public Shared Property NnsErrValueSh As Boolean

        ' Stands for the reading that a Japanese input method hands the original box.
        Public Event NnsFurigana(ByVal strFurigana As String)

        Private Shared ReadOnly SJIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        Private mstrBefore As String = ""
        Private mblnLeft As Boolean
        Private mblnExitCheck As Boolean = True
        ' The refused box that takes the focus back, and the box whose exit (Leave, check, LostFocus)
        ' is under way: a box passed through meanwhile gets no Leave, no check and no LostFocus.
        Private Shared mtxtReturning As NnsTextBox
        Private Shared mtxtExiting As NnsTextBox

        Private ReadOnly Property PassedThrough As Boolean
            Get
                Return (mtxtReturning IsNot Nothing AndAlso mtxtReturning IsNot Me) OrElse
                       (mtxtExiting IsNot Nothing AndAlso mtxtExiting IsNot Me)
            End Get
        End Property

        Private ReadOnly Property IsText As Boolean
            Get
                Return NnsMode = USE_MODE.EisuKana OrElse NnsMode = USE_MODE.STRING_ONLY
            End Get
        End Property

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not Char.IsControl(e.KeyChar) Then
                Dim blnRefuse As Boolean =
                    (NnsOnlyChar <> "" AndAlso NnsOnlyChar.IndexOf(e.KeyChar) < 0) OrElse
                    (e.KeyChar = "-"c AndAlso Not IsText AndAlso Not Nnsﾏｲﾅｽ) OrElse
                    (Not IsText AndAlso Not (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) AndAlso e.KeyChar <> "."c AndAlso
                     e.KeyChar <> "-"c AndAlso Not (NnsMode = USE_MODE.DACY AndAlso e.KeyChar = "/"c)) OrElse
                    (NnsMaxByte > 0 AndAlso SJIS.GetByteCount(Text) - SJIS.GetByteCount(SelectedText) + SJIS.GetByteCount(e.KeyChar.ToString) > NnsMaxByte)
                If blnRefuse Then e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter AndAlso NnsNextFocus AndAlso Not e.Handled Then
                e.Handled = True
                FindForm().SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            If NnsSelAll Then SelectAll()
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Dim strBefore As String = mstrBefore
            mstrBefore = Text
            If Not Focused Then Exit Sub
            ' The text typed in is what stands between the parts of the old text that stayed.
            Dim intHead As Integer = 0
            Do While intHead < Math.Min(Text.Length, strBefore.Length) AndAlso Text(intHead) = strBefore(intHead)
                intHead += 1
            Loop
            Dim intTail As Integer = 0
            Do While intTail < Math.Min(Text.Length, strBefore.Length) - intHead AndAlso
                     Text(Text.Length - 1 - intTail) = strBefore(strBefore.Length - 1 - intTail)
                intTail += 1
            Loop
            If Text = "" Then
                RaiseEvent NnsFurigana("")
            ElseIf Text.Length > intHead + intTail Then
                RaiseEvent NnsFurigana(StrConv(Text.Substring(intHead, Text.Length - intHead - intTail), VbStrConv.Katakana))
            End If
        End Sub

        ' Mono raises Leave before the next control is active, and the form's Leave handlers read
        ' ActiveControl as the control that takes the focus, as on Windows: the Leave event is held
        ' until LostFocus, when it is. The check follows the form's Leave handlers and precedes its
        ' LostFocus handlers.
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If PassedThrough Then Exit Sub
            mblnLeft = True
            ' A box that already gave the real focus to a message box gets it back on Windows, then is
            ' left; Mono gives it no LostFocus, so it is left here once the move is over.
            If Not Focused AndAlso IsHandleCreated Then BeginInvoke(New MethodInvoker(Sub() OnLostFocus(e)))
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            If PassedThrough Then
                mblnLeft = False
                Exit Sub
            End If
            Dim txtOuter As NnsTextBox = mtxtExiting
            mtxtExiting = Me
            Try
                Dim blnUnchecked As Boolean = False
                If mblnLeft AndAlso Not Focused Then
                    mblnLeft = False
                    MyBase.OnLeave(e)
                    If mblnExitCheck Then subExitCheck() Else blnUnchecked = True
                End If
                MyBase.OnLostFocus(e)
                If blnUnchecked Then mblnExitCheck = True : NnsErrValue = False
            Finally
                mtxtExiting = txtOuter
            End Try
        End Sub

        Private Sub subExitCheck()
            If Text.Trim = "" Then Text = NnsDefault
            If IsText Then Exit Sub

            Dim strValue As String = Text.Trim.Replace(",", "").Replace("/", "").Replace("%", "").Trim
            Dim strSign As String = ""
            If strValue.StartsWith("-") Then strSign = "-" : strValue = strValue.Substring(1)
            Dim decValue As Decimal
            If Decimal.TryParse(strSign & strValue.Replace("-", ""), Globalization.NumberStyles.Number,
                                Globalization.CultureInfo.InvariantCulture, decValue) AndAlso
               decValue >= NnsMinValue AndAlso decValue <= NnsMaxValue Then
                NnsErrValue = False
                NnsErrValueSh = False
                If NnsFormat <> "" Then Text = Format(decValue, NnsFormat)
            Else
                NnsErrValue = True
                NnsErrValueSh = True
                MsgBox(NnsMsg)
                ' The box keeps the focus once the move under way is over.
                If IsHandleCreated Then
                    mtxtReturning = Me
                    BeginInvoke(New MethodInvoker(Sub()
                                                      Focus()
                                                      BeginInvoke(New MethodInvoker(Sub() mtxtReturning = Nothing))
                                                  End Sub))
                End If
            End If
        End Sub

    End Class

End Namespace
