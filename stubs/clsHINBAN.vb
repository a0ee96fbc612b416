' スタブ: メーカーのライブラリ clsHINBAN（品番マスタ）の代わり (stand-in for the maker's clsHINBAN library).
Namespace clsHINBAN

    Public Class mclsHINBAN
        Public mintKAISYA As Integer
        Public mintMAKER As Integer
        Public mstrHINBAN As String
        Public mstrHINBAN_NM As String

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
        End Sub

        Public Function Fnc品番_Check() As Boolean
        End Function

        Public Function Fnc品番_Check_2() As Boolean
        End Function
    End Class

End Namespace
