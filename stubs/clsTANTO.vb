' Stand-in for the company's data library: clsTANTO, the staff master (not the original code).
Namespace clsTANTO

    Public Class clsTANTO

        Public mintKAISYA As Integer
        Public mlngCD As Long
        Public mlngTANTO As Long
        Public mstrTANTO_Name As String = ""
        Public mintPassWord As Integer
        Public mintLevel As Integer

        ' Looks up staff mlngCD of company mintKAISYA; when found sets name, password and level.
        Public Function fncTANTO_Check() As Boolean
            Dim dt As DataTable = clsCommDB.clsCommDB.Query(
                "SELECT nm, password, level FROM tanto WHERE kaisya = @p0 AND cd = @p1", mintKAISYA, mlngCD)
            If dt.Rows.Count = 0 Then Return False
            mstrTANTO_Name = CStr(dt.Rows(0)(0))
            mintPassWord = CInt(dt.Rows(0)(1))
            mintLevel = CInt(dt.Rows(0)(2))
            Return True
        End Function

    End Class

End Namespace
