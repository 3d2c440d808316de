<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tx_show
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(tx_show))
        Me.tx_title = New System.Windows.Forms.TextBox
        Me.tx_ce = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'tx_title
        '
        Me.tx_title.Location = New System.Drawing.Point(3, 1)
        Me.tx_title.Name = "tx_title"
        Me.tx_title.Size = New System.Drawing.Size(496, 21)
        Me.tx_title.TabIndex = 0
        '
        'tx_ce
        '
        Me.tx_ce.Location = New System.Drawing.Point(3, 28)
        Me.tx_ce.Multiline = True
        Me.tx_ce.Name = "tx_ce"
        Me.tx_ce.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tx_ce.Size = New System.Drawing.Size(496, 363)
        Me.tx_ce.TabIndex = 1
        '
        'tx_show
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 394)
        Me.Controls.Add(Me.tx_ce)
        Me.Controls.Add(Me.tx_title)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "tx_show"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "提醒显示"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tx_title As System.Windows.Forms.TextBox
    Friend WithEvents tx_ce As System.Windows.Forms.TextBox
End Class
