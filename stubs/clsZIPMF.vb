' Stand-in for the company's data library: clsZIPMF, the postal-code master (not the original code).
Namespace clsZIPMF

    Public Class mclsZIPMF
        Public Structure Data
            Public mintCD As Integer
            Public mstrNM1 As String
            Public mstrNM2 As String
        End Structure
    End Class

    Public Class clsZIPMF

        Public mudtZIPMF() As mclsZIPMF.Data = New mclsZIPMF.Data(0) {}

        ' Fills mudtZIPMF(0) for its code; says whether the code exists.
        Public Function fnc郵便番号_get() As Boolean
            Dim dt As DataTable = clsCommDB.clsCommDB.Query("SELECT nm1, nm2 FROM zipmf WHERE cd = @p0", mudtZIPMF(0).mintCD)
            If dt.Rows.Count = 0 Then Return False
            mudtZIPMF(0).mstrNM1 = CStr(dt.Rows(0)(0))
            mudtZIPMF(0).mstrNM2 = CStr(dt.Rows(0)(1))
            Return True
        End Function

        ' Registers mudtZIPMF(0); says whether it succeeded.
        Public Function fnc郵便番号_新規() As Boolean
            With mudtZIPMF(0)
                Return clsCommDB.clsCommDB.Execute("INSERT INTO zipmf (cd, nm1, nm2) VALUES (@p0, @p1, @p2)",
                                                   .mintCD, If(.mstrNM1, ""), If(.mstrNM2, ""))
            End With
        End Function

    End Class

End Namespace
