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

        Private mobjCommDB As clsCommDB.mclsCommDB     '共通ＤＢ

        Public Sub New(ByVal objCommDB As clsCommDB.mclsCommDB)
            mobjCommDB = objCommDB
        End Sub

        '会社の本部商品（店舗 0）の（CD, NM）をコード順に表へ取得する
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
            mobjCommDB.FncSQL_Fill(dtbTable, "SELECT cd AS ""CD"", nm AS ""NM"" FROM syohn WHERE kaisya = @p0 AND tenpo = 0 ORDER BY cd", mintKaisya)
            Return True
        End Function

        '店舗の商品を分類・部門の範囲で絞り、コード順に先頭 100 件を取得する
        Public Function FncSQL_DataTable_Get_条件_100(ByVal dtbTable As DataTable, ByVal intTenpo As Integer, ByVal intBunri_S As Integer, ByVal intBunri_E As Integer, ByVal intBumon_S As Integer, ByVal intBumon_E As Integer) As Boolean
            mobjCommDB.FncSQL_Fill(dtbTable, "SELECT cd AS ""CD"", nm AS ""NM"" FROM syohn WHERE kaisya = @p0 AND tenpo = @p1 AND bunri BETWEEN @p2 AND @p3 AND bumon BETWEEN @p4 AND @p5 ORDER BY cd LIMIT 100", mintKaisya, intTenpo, intBunri_S, intBunri_E, intBumon_S, intBumon_E)
            Return True
        End Function

        '店舗 mintTenpo の商品 mlngCd の名称を mstrSyohn_Name に取得する。無ければ False
        Public Function fncSyohn_Check() As Boolean
            Dim objNm As Object = mobjCommDB.FncSQL_Value("SELECT nm FROM syohn WHERE kaisya = @p0 AND tenpo = @p1 AND cd = @p2", mintKaisya, mintTenpo, mlngCd)

            mstrSyohn_Name = If(objNm Is Nothing, "", objNm.ToString)
            Return objNm IsNot Nothing
        End Function

        '商品構造体を空の１件（添字 0）に戻す
        Public Sub sub商品_Clear_All()
            ReDim mudtSYOHN(0)
        End Sub

        'mudtSYOHN(0) の会社・店舗・コードの商品名称を mstrNM に取得する。無ければ False
        Public Function fnc商品_get() As Boolean
            Dim objNm As Object

            With mudtSYOHN(0)
                objNm = mobjCommDB.FncSQL_Value("SELECT nm FROM syohn WHERE kaisya = @p0 AND tenpo = @p1 AND cd = @p2", .mintKAISYA, .mintTENPO, .mlngCD)
                .mstrNM = If(objNm Is Nothing, "", objNm.ToString)
            End With
            Return objNm IsNot Nothing
        End Function
    End Class

End Namespace
