' Stand-in for the company's data library: clsSIIRE, the supplier master (not the original code).
' The fields of mclsSIIRE.Data are the columns of table siire, in the same order, each named as
' the field without its four-letter type prefix (mstrNM is nm); item i of the screen is column i - 1.
Imports System.Reflection

Namespace clsSIIRE

    Public Class mclsSIIRE
        Public Structure Data
            Public mintKAISYA As Integer
            Public mintCD As Integer
            Public mstrNM As String
            Public mstrKANA As String
            Public mstrDAIHY As String
            Public mstrZIPCD As String
            Public mstrADDR1 As String
            Public mstrADDR2 As String
            Public mstrTEL As String
            Public mstrFAX As String
            Public mstrMAIL As String
            Public mintCHIKU As Integer
            Public mdecBUBIK As Decimal
            Public mintSOUGAKU As Integer
            Public mintSIME1 As Integer
            Public mintSIME2 As Integer
            Public mintSIME3 As Integer
            Public mintSIME4 As Integer
            Public mintSIME5 As Integer
            Public mintSIME6 As Integer
            Public mintSAITO_TUKI As Integer
            Public mintSAITO_HI As Integer
            Public mintTAXKUBN As Integer
            Public mintTAXCOMP As Integer
            Public mstrFBANK As String
            Public mintFBANKCD As Integer
            Public mstrFSTEN As String
            Public mintFSTENCD As Integer
            Public mintKKUBN As Integer
            Public mlngFKOZA As Long
            Public mstrFNAME As String
            Public mstrFNAMEKANA As String
            Public mintTESU1 As Integer
            Public mintTESU2 As Integer
            Public mintHAKUBN As Integer
            Public mintHAHOU As Integer
            Public mintEOSTESU1 As Integer
            Public mdecEOSTESU2 As Decimal
            Public mintOHKBN As Integer
            Public mintWAREK As Integer
            Public mintJDOKUBN As Integer
            Public mintCYCLE1 As Integer
            Public mintCYCLE2 As Integer
            Public mintCYCLE3 As Integer
            Public mintCYCLE4 As Integer
            Public mintCYCLE5 As Integer
            Public mintCYCLE6 As Integer
            Public mintCYCLE7 As Integer
            Public mintNCYCLE1 As Integer
            Public mintNCYCLE2 As Integer
            Public mintNCYCLE3 As Integer
            Public mintNCYCLE4 As Integer
            Public mintNCYCLE5 As Integer
            Public mintNCYCLE6 As Integer
            Public mintNCYCLE7 As Integer
            Public mintHYUDENLINE As Integer
            Public mintCYOUAI As Integer
            Public mintSITE1 As Integer
            Public mintSITE2 As Integer
            Public mintSITE3 As Integer
            Public mintSITE4 As Integer
            Public mintSITE5 As Integer
            Public mintSITE6 As Integer
            Public mintNDATES As Integer
            Public mintNDATEE As Integer
            Public mintTNMTNO As Integer
            Public mstrPGMID As String
        End Structure
    End Class

    Public Class clsSIIRE

        Public mudtSIIRE() As mclsSIIRE.Data = New mclsSIIRE.Data(0) {}
        Public mbln有効(65) As Boolean
        Public mlngTANTO As Long
        Public mintKAISYA As Integer
        Public mintCD As Integer
        Public mstrSIIRE_Name As String = ""

        Private Shared ReadOnly Fields() As FieldInfo = GetType(mclsSIIRE.Data).GetFields()

        Private Shared Function Column(ByVal f As FieldInfo) As String
            Return f.Name.Substring(4).ToLower()
        End Function

        Private Function Values() As List(Of Object)
            Dim objValues As New List(Of Object)
            For Each f As FieldInfo In Fields
                objValues.Add(If(f.GetValue(mudtSIIRE(0)), ""))
            Next
            Return objValues
        End Function

        ' Loads the supplier keyed by mudtSIIRE(0)'s company and code into mudtSIIRE(0).
        Public Function fnc仕入先_get() As Boolean
            Dim dt As DataTable = clsCommDB.clsCommDB.Query("SELECT * FROM siire WHERE kaisya = @p0 AND cd = @p1",
                                                            mudtSIIRE(0).mintKAISYA, mudtSIIRE(0).mintCD)
            If dt.Rows.Count = 0 Then Return False
            Dim objRecord As ValueType = mudtSIIRE(0) ' not Object: VB would copy the boxed record on each call
            For Each f As FieldInfo In Fields
                f.SetValue(objRecord, Convert.ChangeType(dt.Rows(0)(Column(f)), f.FieldType))
            Next
            mudtSIIRE(0) = CType(objRecord, mclsSIIRE.Data)
            Return True
        End Function

        ' Inserts mudtSIIRE(0), with mlngTANTO as the registering staff.
        Public Function fnc仕入先_新規() As Boolean
            Dim strColumns As New List(Of String)
            Dim strParams As New List(Of String)
            For i As Integer = 0 To Fields.Length - 1
                strColumns.Add(Column(Fields(i)))
                strParams.Add("@p" & i)
            Next
            Dim objValues As List(Of Object) = Values()
            objValues.Add(mlngTANTO)
            Return clsCommDB.clsCommDB.Execute("INSERT INTO siire (" & String.Join(", ", strColumns) & ", tanto) VALUES (" &
                                               String.Join(", ", strParams) & ", @p" & Fields.Length & ")", objValues.ToArray())
        End Function

        ' Updates the stored supplier with mudtSIIRE(0).
        Public Function fnc仕入先_変更() As Boolean
            Dim strSets As New List(Of String)
            For i As Integer = 2 To Fields.Length - 1
                strSets.Add(Column(Fields(i)) & " = @p" & i)
            Next
            Return clsCommDB.clsCommDB.Execute("UPDATE siire SET " & String.Join(", ", strSets) &
                                               " WHERE kaisya = @p0 AND cd = @p1", Values().ToArray())
        End Function

        Public Function fnc仕入先_削除() As Boolean
            Return clsCommDB.clsCommDB.Execute("DELETE FROM siire WHERE kaisya = @p0 AND cd = @p1",
                                               mudtSIIRE(0).mintKAISYA, mudtSIIRE(0).mintCD)
        End Function

        Public Sub sub_Clear_All()
            mudtSIIRE = New mclsSIIRE.Data(0) {}
        End Sub

        ' Look up supplier mintCD of company mintKAISYA and set mstrSIIRE_Name when it exists.
        Public Function fncSIIRE_Check() As Boolean
            Dim dt As DataTable = clsCommDB.clsCommDB.Query("SELECT nm FROM siire WHERE kaisya = @p0 AND cd = @p1", mintKAISYA, mintCD)
            If dt.Rows.Count = 0 Then Return False
            mstrSIIRE_Name = CStr(dt.Rows(0)(0))
            Return True
        End Function

        Public Function fncSIIRE帳合_Check() As Boolean
            Return fncSIIRE_Check()
        End Function

    End Class

End Namespace
