Namespace CrossReference
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LinkRestoreButton = New System.Windows.Forms.Button
        Me.CrossReferenceButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LinkRestoreButton
        '
        Me.LinkRestoreButton.Location = New System.Drawing.Point(24, 24)
        Me.LinkRestoreButton.Name = "LinkRestoreButton"
        Me.LinkRestoreButton.Size = New System.Drawing.Size(160, 40)
        Me.LinkRestoreButton.TabIndex = 0
        Me.LinkRestoreButton.Text = "リンク復元"
        Me.LinkRestoreButton.UseVisualStyleBackColor = True
        '
        'CrossReferenceButton
        '
        Me.CrossReferenceButton.Location = New System.Drawing.Point(24, 80)
        Me.CrossReferenceButton.Name = "CrossReferenceButton"
        Me.CrossReferenceButton.Size = New System.Drawing.Size(160, 40)
        Me.CrossReferenceButton.TabIndex = 1
        Me.CrossReferenceButton.Text = "相互参照"
        Me.CrossReferenceButton.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(208, 144)
        Me.Controls.Add(Me.LinkRestoreButton)
        Me.Controls.Add(Me.CrossReferenceButton)
        Me.Name = "MainForm"
        Me.Text = "CrossReference"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LinkRestoreButton As System.Windows.Forms.Button
    Friend WithEvents CrossReferenceButton As System.Windows.Forms.Button

End Class
End Namespace
