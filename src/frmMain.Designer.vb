<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'フォームがクラスをオーバーライドしてクリーンアップ処理を実行します。ウィンドウの Dispose() メソッドをオーバーライドして、クリーンアップ処理を実装します。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CounterControl1 = New UnitS03CNE1BZ.CounterControl()
        Me.CounterControl2 = New UnitS03CNE1BZ.CounterControl()
        Me.CounterControl3 = New UnitS03CNE1BZ.CounterControl()
        Me.SuspendLayout()
        '
        'CounterControl1
        '
        Me.CounterControl1.Location = New System.Drawing.Point(12, 12)
        Me.CounterControl1.Name = "CounterControl1"
        Me.CounterControl1.Size = New System.Drawing.Size(268, 617)
        Me.CounterControl1.TabIndex = 0
        '
        'CounterControl2
        '
        Me.CounterControl2.Location = New System.Drawing.Point(304, 12)
        Me.CounterControl2.Name = "CounterControl2"
        Me.CounterControl2.Size = New System.Drawing.Size(268, 617)
        Me.CounterControl2.TabIndex = 1
        '
        'CounterControl3
        '
        Me.CounterControl3.Location = New System.Drawing.Point(596, 12)
        Me.CounterControl3.Name = "CounterControl3"
        Me.CounterControl3.Size = New System.Drawing.Size(268, 617)
        Me.CounterControl3.TabIndex = 2
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(877, 640)
        Me.Controls.Add(Me.CounterControl3)
        Me.Controls.Add(Me.CounterControl2)
        Me.Controls.Add(Me.CounterControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CounterControl1 As UnitS03CNE1BZ.CounterControl
    Friend WithEvents CounterControl2 As UnitS03CNE1BZ.CounterControl
    Friend WithEvents CounterControl3 As UnitS03CNE1BZ.CounterControl
End Class
