' スタブ: メーカーのライブラリ cntHaedPanel（ヘッダーパネル）の代わり (stand-in for the maker's cntHaedPanel library).
' mcntHP_NAME の 1～9 をラベルで出す：1 画面名（大）、7 バージョン（右上）、
' 下の行（フォームの会社名称・処理区分の右）に 2 会社コード、3 店舗コード、4 名称、5 端末コード、6 端末名、8 担当者コード、9 担当者名。
Namespace cntHaedPanel

    Public Class cntHeadPanel
        Inherits UserControl

        Public mcntHP_NAME(9) As String

        Private mlblNAME(9) As Label

        Public Sub New()
            Dim rct位置() As Rectangle = {Rectangle.Empty,
                New Rectangle(8, 4, 640, 40),
                New Rectangle(270, 56, 40, 24), New Rectangle(314, 56, 50, 24), New Rectangle(368, 56, 150, 24),
                New Rectangle(522, 56, 40, 24), New Rectangle(566, 56, 90, 24),
                New Rectangle(660, 4, 340, 24),
                New Rectangle(660, 56, 60, 24), New Rectangle(724, 56, 276, 24)}
            Dim intNo As Integer

            For intNo = 1 To 9
                mlblNAME(intNo) = New Label
                mlblNAME(intNo).Bounds = rct位置(intNo)
                Controls.Add(mlblNAME(intNo))
            Next
            mlblNAME(1).Font = New Font(Font.FontFamily, 20, FontStyle.Bold)
            mlblNAME(7).TextAlign = ContentAlignment.TopRight
        End Sub

        '表示：mcntHP_NAME(1～9) をラベルに出す
        Public Sub mcntHP_Disp()
            Dim intNo As Integer

            For intNo = 1 To 9
                mlblNAME(intNo).Text = mcntHP_NAME(intNo)
            Next
        End Sub
    End Class

End Namespace
