' Stand-in for the company's control library: the function-key panel (not the original code).
' Twelve key buttons show keys 1-12 (row 1) or 13-24 (row 2); a message line sits under them.
Namespace cntFkeyPanel

    Public Class cntFkeyPanel
        Inherits UserControl

        Public mcntFPintF_FUNC(24) As Boolean
        Public mcntFPstrL_NAME(24) As String
        Public mcntFPstrB_NAME(24) As String
        Public mcntFPcolBColor(24) As Color
        Public mcntFPcolFColor(24) As Color
        Public mcntFPstrMsg As String = ""

        Public Event cntFkey_Down(ByVal e As Integer)
        Public Event cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer)

        Private ReadOnly mbtnKey(12) As Button
        Private ReadOnly mlblMsg As New Label
        Private mintRow As Integer = 1

        Public Sub New()
            For i As Integer = 1 To 12
                Dim btn As New Button With {.Tag = i, .TabStop = False, .Size = New Size(82, 50),
                                            .Location = New Point(4 + (i - 1) * 84, 4)}
                AddHandler btn.Click, Sub(s, e) PressKey(CInt(CType(s, Button).Tag))
                AddHandler btn.MouseEnter, Sub(s, e) RaiseEvent cntFkey_Mouse(True, KeyOf(CInt(CType(s, Button).Tag)))
                AddHandler btn.MouseLeave, Sub(s, e) RaiseEvent cntFkey_Mouse(False, KeyOf(CInt(CType(s, Button).Tag)))
                mbtnKey(i) = btn
                Controls.Add(btn)
            Next
            mlblMsg.SetBounds(4, 58, 1000, 24)
            Controls.Add(mlblMsg)
        End Sub

        Public Sub mcntFP_Init()
            For i As Integer = 0 To 24
                mcntFPintF_FUNC(i) = False
                mcntFPstrL_NAME(i) = ""
                mcntFPstrB_NAME(i) = ""
                mcntFPcolBColor(i) = SystemColors.Control
                mcntFPcolFColor(i) = SystemColors.ControlText
            Next
            mcntFPstrMsg = ""
        End Sub

        ' 1: keys 1-12 on the buttons, 2: keys 13-24, 5: the message line.
        Public Sub cntsubFP_Disp(ByVal intMode As Integer)
            If intMode = 5 Then
                mlblMsg.Text = mcntFPstrMsg
                Exit Sub
            End If
            mintRow = intMode
            For i As Integer = 1 To 12
                Dim intKey As Integer = KeyOf(i)
                With mbtnKey(i)
                    .Text = mcntFPstrL_NAME(intKey) & vbCrLf & mcntFPstrB_NAME(intKey)
                    .Enabled = mcntFPintF_FUNC(intKey)
                    .BackColor = If(.Enabled, mcntFPcolBColor(intKey), SystemColors.Control)
                    .ForeColor = If(.Enabled, mcntFPcolFColor(intKey), SystemColors.GrayText)
                End With
            Next
        End Sub

        ' intF is 1-12 for F1-F12; while row 2 is shown it stands for key intF + 12.
        Public Sub cntFkey_Down_Chk(ByVal intF As Integer)
            PressKey(intF)
        End Sub

        Public Sub cntsubFP_Focus(ByVal intKey As Integer)
            mbtnKey((intKey - 1) Mod 12 + 1).Focus()
        End Sub

        Private Function KeyOf(ByVal intButton As Integer) As Integer
            Return If(mintRow = 2, intButton + 12, intButton)
        End Function

        Private Sub PressKey(ByVal intButton As Integer)
            Dim intKey As Integer = KeyOf(intButton)
            If intKey <= 24 AndAlso mcntFPintF_FUNC(intKey) Then RaiseEvent cntFkey_Down(intKey)
        End Sub

    End Class

End Namespace

Namespace cntFkeyPanel86
    ' The other size of the panel, with the same members.
    Public Class cntFkeyPanel86
        Inherits cntFkeyPanel.cntFkeyPanel
    End Class
End Namespace
