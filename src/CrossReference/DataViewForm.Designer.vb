Namespace CrossReference
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataViewForm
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.dbpath = New System.Windows.Forms.TextBox
        Me.ExcelButton = New System.Windows.Forms.Button
        Me.HyperLinkButton = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.Location = New System.Drawing.Point(12, 40)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(616, 390)
        Me.DataGridView1.TabIndex = 2
        '
        'dbpath
        '
        Me.dbpath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dbpath.Location = New System.Drawing.Point(12, 12)
        Me.dbpath.Name = "dbpath"
        Me.dbpath.ReadOnly = True
        Me.dbpath.Size = New System.Drawing.Size(376, 19)
        Me.dbpath.TabIndex = 0
        '
        'ExcelButton
        '
        Me.ExcelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExcelButton.Location = New System.Drawing.Point(518, 10)
        Me.ExcelButton.Name = "ExcelButton"
        Me.ExcelButton.Size = New System.Drawing.Size(110, 23)
        Me.ExcelButton.TabIndex = 1
        Me.ExcelButton.Text = "Excel出力"
        Me.ExcelButton.UseVisualStyleBackColor = True
        '
        'HyperLinkButton
        '
        Me.HyperLinkButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HyperLinkButton.Location = New System.Drawing.Point(398, 10)
        Me.HyperLinkButton.Name = "HyperLinkButton"
        Me.HyperLinkButton.Size = New System.Drawing.Size(110, 23)
        Me.HyperLinkButton.TabIndex = 3
        Me.HyperLinkButton.Text = "ハイパーリンク修正"
        Me.HyperLinkButton.UseVisualStyleBackColor = True
        '
        'DataViewForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 442)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.dbpath)
        Me.Controls.Add(Me.ExcelButton)
        Me.Controls.Add(Me.HyperLinkButton)
        Me.Name = "DataViewForm"
        Me.Text = "DataViewForm"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents dbpath As System.Windows.Forms.TextBox
    Friend WithEvents ExcelButton As System.Windows.Forms.Button
    Friend WithEvents HyperLinkButton As System.Windows.Forms.Button

End Class
End Namespace
