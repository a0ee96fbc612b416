Imports VB = Microsoft.VisualBasic
Public Class Frmプリント範囲_Wait

    Private Sub Frmプリント範囲_Wait_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Label1.Focus()
        ' The timer interval is 1500 ms, so the notice closes itself after 1.5 seconds.
        Timer1.Enabled = True

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Stop first so the tick does not fire again.
        Timer1.Enabled = False

        Me.Close()

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

        ' A click closes early. Stopping the timer keeps a later tick from closing again.
        Timer1.Enabled = False

        Me.Close()

    End Sub
End Class
