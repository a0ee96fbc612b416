<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frmプリント範囲_Wait
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblメッセージ = New System.Windows.Forms.Label
        Me.tmr自動終了 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lblメッセージ
        '
        Me.lblメッセージ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblメッセージ.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメッセージ.ForeColor = System.Drawing.Color.Red
        Me.lblメッセージ.Location = New System.Drawing.Point(4, 4)
        Me.lblメッセージ.Name = "lblメッセージ"
        Me.lblメッセージ.Size = New System.Drawing.Size(492, 56)
        Me.lblメッセージ.TabIndex = 0
        Me.lblメッセージ.Text = "検索商品が多い場合は、１００件を表示します。"
        Me.lblメッセージ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmr自動終了
        '
        Me.tmr自動終了.Interval = 1500
        '
        'Frmプリント範囲_Wait
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(499, 68)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblメッセージ)
        Me.Name = "Frmプリント範囲_Wait"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblメッセージ As System.Windows.Forms.Label
    Friend WithEvents tmr自動終了 As System.Windows.Forms.Timer
End Class
