' A modal date picker whose result the caller reads from public fields after the form closes.
' Enter, or a mouse pick that raises DateSelected, sets mblnOutFlag True and copies the calendar's
' SelectionEnd into mdtmOutDate. Escape, F3 and Cancel set mblnOutFlag False and leave mdtmOutDate
' unchanged. The arrow and page keys move SelectionEnd, and backward moves are clamped at
' 1900/01/01.
Imports VB = Microsoft.VisualBasic
Partial Public Class mFrmMCalender

    Public mstrInType As String
    Public mblnOutFlag As Boolean
    Public mdtmOutDate As Date

    Private Sub mFrmMCalender_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

    End Sub
    Private Sub mFrmMCalender_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub mFrmMCalender_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Dim dtmMinDate As Date
        ' This floor applies only to Up, PageUp and Left. For example, Left from 1900/01/01 would
        ' give 1899/12/31, so the selection stays at 1900/01/01 instead.
        dtmMinDate = CDate("1900/01/01")

        With e

            Select Case .KeyCode
                Case Keys.Escape
                    Me.mblnOutFlag = False
                    Me.Close()

                Case Keys.F3
                    Me.mblnOutFlag = False
                    Me.Close()
                Case Keys.Up
                    ' Up moves back one week. From 1900/01/05, minus 7 days lands before the
                    ' floor, so the selection is set to the floor itself.
                    If mclMCalender1.SelectionEnd.AddDays(-7) < dtmMinDate Then
                        mclMCalender1.SelectionEnd = dtmMinDate
                    Else
                        mclMCalender1.SelectionEnd = mclMCalender1.SelectionEnd.AddDays(-7)
                    End If
                Case Keys.Down
                    mclMCalender1.SelectionEnd = mclMCalender1.SelectionEnd.AddDays(7)
                Case Keys.PageUp
                    ' AddMonths clamps to the last valid day, so PageUp from 2024/03/31 gives
                    ' 2024/02/29.
                    If mclMCalender1.SelectionEnd.AddMonths(-1) < dtmMinDate Then
                        mclMCalender1.SelectionEnd = dtmMinDate
                    Else
                        mclMCalender1.SelectionEnd = mclMCalender1.SelectionEnd.AddMonths(-1)
                    End If
                Case Keys.PageDown
                    mclMCalender1.SelectionEnd = mclMCalender1.SelectionEnd.AddMonths(1)
                Case Keys.Right
                    mclMCalender1.SelectionEnd = mclMCalender1.SelectionEnd.AddDays(1)
                Case Keys.Left
                    If mclMCalender1.SelectionEnd.AddDays(-1) < dtmMinDate Then
                        mclMCalender1.SelectionEnd = dtmMinDate
                    Else
                        mclMCalender1.SelectionEnd = mclMCalender1.SelectionEnd.AddDays(-1)
                    End If
                Case Keys.Enter
                    Me.mblnOutFlag = True
                    Me.mdtmOutDate = mclMCalender1.SelectionEnd

                    Me.Close()

            End Select

            ' Every key reaching this handler is marked handled, including keys with no matching
            ' Case.
            .Handled = True

        End With

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.mblnOutFlag = False
        Me.Close()

    End Sub

    ''' <summary>
    ''' A mouse selection returns the same result as pressing Enter.
    ''' </summary>
    Private Sub mclMCalender_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles mclMCalender1.DateSelected

        Me.mblnOutFlag = True
        Me.mdtmOutDate = mclMCalender1.SelectionEnd

        Me.Close()

    End Sub

    Private Sub mFrmMCalender_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        mclMCalender1.Focus()

    End Sub
End Class
