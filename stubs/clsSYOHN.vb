' スタブ: メーカーのライブラリ clsSYOHN（商品マスタ）の代わり (stand-in for the maker's clsSYOHN library).
Namespace clsSYOHN

    Public Structure SYOHN
        Public mintKAISYA As Integer
        Public mintTENPO As Integer
        Public mlngCD As Long
        Public mstrNM As String
    End Structure

    Public Class mclsSYOHN
        Public mintKaisya As Integer
        Public mintTenpo As Integer
        Public mlngCd As Long
        Public mstrSyohn_Name As String
        Public mudtSYOHN() As SYOHN

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
        End Sub

        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        End Function

        Public Function FncSQL_DataTable_Get_条件_100(ByVal dtbTable As DataTable, ByVal intTenpo As Integer, ByVal intBunri_S As Integer, ByVal intBunri_E As Integer, ByVal intBumon_S As Integer, ByVal intBumon_E As Integer) As Boolean
        End Function

        Public Function fncSyohn_Check() As Boolean
        End Function

        Public Sub sub商品_Clear_All()
        End Sub

        Public Function fnc商品_get() As Boolean
        End Function
    End Class

End Namespace
