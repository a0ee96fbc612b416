' スタブ: メーカーのライブラリ clsHINBAN（品番マスタ）の代わり (stand-in for the maker's clsHINBAN library).
Namespace clsHINBAN

    Public Class mclsHINBAN
        Public mintKAISYA As Integer
        Public mintMAKER As Integer
        Public mstrHINBAN As String
        Public mstrHINBAN_NM As String

        Private mobjCommDB As clsCommDB.mclsCommDB     '共通ＤＢ

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
            mobjCommDB = objCommDB
        End Sub

        'メーカー mintMAKER の品番 mstrHINBAN の名称を取得する。無ければ False
        Public Function Fnc品番_Check() As Boolean
            Dim objNm As Object = mobjCommDB.FncSQL_Value("SELECT nm FROM hinban WHERE kaisya = @p0 AND maker = @p1 AND cd = @p2", mintKAISYA, mintMAKER, mstrHINBAN)

            mstrHINBAN_NM = If(objNm Is Nothing, "", objNm.ToString)
            Return objNm IsNot Nothing
        End Function

        'メーカー指定無し：品番 mstrHINBAN をメーカーの若い順に探す。無ければ False
        Public Function Fnc品番_Check_2() As Boolean
            Dim objNm As Object = mobjCommDB.FncSQL_Value("SELECT nm FROM hinban WHERE kaisya = @p0 AND cd = @p1 ORDER BY maker LIMIT 1", mintKAISYA, mstrHINBAN)

            mstrHINBAN_NM = If(objNm Is Nothing, "", objNm.ToString)
            Return objNm IsNot Nothing
        End Function
    End Class

End Namespace
