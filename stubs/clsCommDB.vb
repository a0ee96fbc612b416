' スタブ: メーカーのライブラリ clsCommDB の代わり (stand-in for the maker's clsCommDB library).
' Oracle の代わりに PostgreSQL へ Npgsql でつなぐ。接続先は設定 MATE_DB。
Namespace clsCommDB

    Public Class mclsCommDB
        Public mcnnMate As Npgsql.NpgsqlConnection      '共通接続
        Public mstrMsg_1 As String                      'FncGET_MSG で取得したメッセージ
        Public mbln起動終了No_Log As Boolean

        Public Function FncGET_MSG(ByVal intKbn As Integer, ByVal intNo As Integer) As Boolean
        End Function
    End Class

End Namespace
