' スタブ: メーカーのライブラリ clsCommDB（共通ＤＢ）の代わり (stand-in for the maker's clsCommDB library).
' Oracle の代わりに PostgreSQL へ Npgsql でつなぐ。接続先は環境変数 MATE_DB で指定する。

Namespace clsCommDB

    Public Class mclsCommDB
        Public mcnnMate As NpgsqlConnection             '共通接続（ホストが New で開く）
        Public mstrMsg_1 As String                      'FncGET_MSG で取得したメッセージ
        Public mbln起動終了No_Log As Boolean

        Private Const C_接続既定 As String = "Host=localhost;Username=mate;Password=mate;Database=mate"

        '接続を開く（接続先は MATE_DB、未設定時はこのマシンの mate）
        Public Sub New()
            Dim strConnect As String = Environment.GetEnvironmentVariable("MATE_DB")

            If String.IsNullOrEmpty(strConnect) Then
                strConnect = C_接続既定
            End If
            mcnnMate = New NpgsqlConnection(strConnect)
            mcnnMate.Open()
        End Sub

        'メッセージマスタから区分・番号のメッセージを mstrMsg_1 に取得する
        Public Function FncGET_MSG(ByVal intKbn As Integer, ByVal intNo As Integer) As Boolean
            Dim objMsg As Object = FncSQL_Value("SELECT msg FROM msg WHERE kbn = @p0 AND no = @p1", intKbn, intNo)

            If objMsg Is Nothing Then
                Return False
            End If
            mstrMsg_1 = objMsg.ToString
            Return True
        End Function

        '各マスタクラス共通：SQL（パラメータ @p0, @p1 …）の結果を表に加える
        Friend Function FncSQL_Fill(ByVal dtbTable As DataTable, ByVal strSQL As String, ByVal ParamArray objPrm() As Object) As Integer
            Using cmd As New NpgsqlCommand(strSQL, mcnnMate)
                For i As Integer = 0 To objPrm.Length - 1
                    cmd.Parameters.AddWithValue("p" & i, objPrm(i))
                Next
                Using adp As New NpgsqlDataAdapter(cmd)
                    Return adp.Fill(dtbTable)
                End Using
            End Using
        End Function

        '各マスタクラス共通：SQL の１行目・１列目の値（行が無ければ Nothing）
        Friend Function FncSQL_Value(ByVal strSQL As String, ByVal ParamArray objPrm() As Object) As Object
            Dim dtbWork As New DataTable

            FncSQL_Fill(dtbWork, strSQL, objPrm)
            If dtbWork.Rows.Count = 0 Then
                Return Nothing
            End If
            Return dtbWork.Rows(0)(0)
        End Function
    End Class

End Namespace
