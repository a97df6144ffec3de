' Stand-in for the company's control library: the header panel (not the original code).
' mcntHP_NAME: 0 title, 1 company name, 2 version, 3/4 store caption and value,
' 5/6 terminal caption and value, 7/8 staff caption and code, 9 staff name.
Namespace cntHaedPanel

    Public Class cntHeadPanel
        Inherits UserControl

        Public mcntHP_NAME(9) As String

        Private ReadOnly mlblTitle As New Label With {.AutoSize = True, .Location = New Point(8, 6), .Font = New Font(FontFamily.GenericSansSerif, 14)}
        Private ReadOnly mlblName As New Label With {.AutoSize = True, .Location = New Point(8, 40)}
        Private ReadOnly mlblInfo As New Label With {.AutoSize = True, .Location = New Point(300, 40)}

        Public Sub New()
            Controls.AddRange({mlblTitle, mlblName, mlblInfo})
            mcntHP_Init()
        End Sub

        Public Sub mcntHP_Init()
            For i As Integer = 0 To 9
                mcntHP_NAME(i) = ""
            Next
        End Sub

        Public Sub mcntHP_Disp()
            mlblTitle.Text = mcntHP_NAME(0)
            mlblName.Text = mcntHP_NAME(1) & "  " & mcntHP_NAME(2)
            mlblInfo.Text = mcntHP_NAME(3) & mcntHP_NAME(4) & "  " & mcntHP_NAME(5) & mcntHP_NAME(6) &
                            "  " & mcntHP_NAME(7) & mcntHP_NAME(8) & " " & mcntHP_NAME(9)
        End Sub

    End Class

End Namespace

Namespace cntHaedPanel86
    ' The other size of the panel, with the same members.
    Public Class cntHeadPanel86
        Inherits cntHaedPanel.cntHeadPanel
    End Class
End Namespace
