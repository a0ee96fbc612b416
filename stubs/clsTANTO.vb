' スタブ: メーカーのライブラリ clsTANTO（担当者マスタ）の代わり (stand-in for the maker's clsTANTO library).
Namespace clsTANTO

    Public Class mclsTANTO
        Public mintKAISYA As Integer
        Public mlngCD As Long
        Public mstrTANTO_Name As String
        Public mintPassWord As Integer

        Private mobjCommDB As clsCommDB.mclsCommDB     '共通ＤＢ

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
            mobjCommDB = objCommDB
        End Sub

        '会社の担当者（CD, NM）をコード順に表へ取得する
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
            mobjCommDB.FncSQL_Fill(dtbTable, "SELECT cd AS ""CD"", nm AS ""NM"" FROM tanto WHERE kaisya = @p0 ORDER BY cd", mintKAISYA)
            Return True
        End Function

        '担当者 mlngCD の名称とパスワード（0 = 無し）を取得する。無ければ False
        Public Function fncTANTO_Check() As Boolean
            Dim dtbWork As New DataTable

            mstrTANTO_Name = ""
            mintPassWord = 0
            mobjCommDB.FncSQL_Fill(dtbWork, "SELECT nm, password FROM tanto WHERE kaisya = @p0 AND cd = @p1", mintKAISYA, mlngCD)
            If dtbWork.Rows.Count = 0 Then
                Return False
            End If
            mstrTANTO_Name = dtbWork.Rows(0)("nm").ToString
            mintPassWord = CInt(dtbWork.Rows(0)("password"))
            Return True
        End Function
    End Class

End Namespace
