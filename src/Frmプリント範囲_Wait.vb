' Shows a wait message, then closes itself on the first tick of its timer or when the message
' label is clicked.
Imports VB = Microsoft.VisualBasic
Public Class Frmプリント範囲_Wait

    Private Sub Frmプリント範囲_Wait_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        lblメッセージ.Focus()
        tmr自動終了.Enabled = True

    End Sub

    Private Sub tmr自動終了_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr自動終了.Tick

        ' The timer is stopped before Close so that a later tick cannot call Close a second time.
        tmr自動終了.Enabled = False

        Me.Close()

    End Sub

    Private Sub lblメッセージ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblメッセージ.Click

        tmr自動終了.Enabled = False

        Me.Close()

    End Sub
End Class
