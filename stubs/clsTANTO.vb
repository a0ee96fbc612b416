' スタブ: メーカーのライブラリ clsTANTO（担当者マスタ）の代わり (stand-in for the maker's clsTANTO library).
Namespace clsTANTO

    Public Class mclsTANTO
        Public mintKAISYA As Integer
        Public mlngCD As Long
        Public mstrTANTO_Name As String
        Public mintPassWord As Integer

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
        End Sub

        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        End Function

        Public Function fncTANTO_Check() As Boolean
        End Function
    End Class

End Namespace
