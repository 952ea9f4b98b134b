<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSentenseDisp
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.dgvSentenseDisp = New System.Windows.Forms.DataGridView
        Me.sspSentenseDisp = New System.Windows.Forms.StatusStrip
        Me.tsslNowRow = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsslSentenseCount = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.dgvSentenseDisp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sspSentenseDisp.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvSentenseDisp
        '
        Me.dgvSentenseDisp.AllowUserToAddRows = False
        Me.dgvSentenseDisp.AllowUserToDeleteRows = False
        Me.dgvSentenseDisp.AllowUserToOrderColumns = True
        Me.dgvSentenseDisp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSentenseDisp.ColumnHeadersVisible = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSentenseDisp.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgvSentenseDisp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSentenseDisp.Location = New System.Drawing.Point(0, 0)
        Me.dgvSentenseDisp.Name = "dgvSentenseDisp"
        Me.dgvSentenseDisp.ReadOnly = True
        Me.dgvSentenseDisp.RowHeadersWidth = 4
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvSentenseDisp.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvSentenseDisp.RowTemplate.Height = 21
        Me.dgvSentenseDisp.Size = New System.Drawing.Size(687, 334)
        Me.dgvSentenseDisp.TabIndex = 0
        '
        'sspSentenseDisp
        '
        Me.sspSentenseDisp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsslNowRow, Me.ToolStripStatusLabel1, Me.tsslSentenseCount})
        Me.sspSentenseDisp.Location = New System.Drawing.Point(0, 312)
        Me.sspSentenseDisp.Name = "sspSentenseDisp"
        Me.sspSentenseDisp.Size = New System.Drawing.Size(687, 22)
        Me.sspSentenseDisp.TabIndex = 1
        Me.sspSentenseDisp.Text = "StatusStrip1"
        '
        'tsslNowRow
        '
        Me.tsslNowRow.Name = "tsslNowRow"
        Me.tsslNowRow.Size = New System.Drawing.Size(117, 17)
        Me.tsslNowRow.Text = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(11, 17)
        Me.ToolStripStatusLabel1.Text = "/"
        '
        'tsslSentenseCount
        '
        Me.tsslSentenseCount.Name = "tsslSentenseCount"
        Me.tsslSentenseCount.Size = New System.Drawing.Size(117, 17)
        Me.tsslSentenseCount.Text = "ToolStripStatusLabel1"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(590, 312)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmSentenseDisp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(687, 334)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.sspSentenseDisp)
        Me.Controls.Add(Me.dgvSentenseDisp)
        Me.Name = "frmSentenseDisp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSentenseDisp"
        Me.TopMost = True
        CType(Me.dgvSentenseDisp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sspSentenseDisp.ResumeLayout(False)
        Me.sspSentenseDisp.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvSentenseDisp As System.Windows.Forms.DataGridView
    Friend WithEvents sspSentenseDisp As System.Windows.Forms.StatusStrip
    Friend WithEvents tsslSentenseCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslNowRow As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
