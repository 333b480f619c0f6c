<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAvmGrid
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAvmGrid))
        Me.dgv5_avm = New System.Windows.Forms.DataGridView()
        Me.AVM1234 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AVMname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AVMnick = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AVMtime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AVMseq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AVMtel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AVMflag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AVMvalue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.button1 = New System.Windows.Forms.Button()
        Me.button2 = New System.Windows.Forms.Button()
        Me.button3 = New System.Windows.Forms.Button()
        Me.printPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.printDocument1 = New System.Drawing.Printing.PrintDocument()
        CType(Me.dgv5_avm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgv5_avm
        '
        Me.dgv5_avm.AllowUserToAddRows = False
        Me.dgv5_avm.AllowUserToDeleteRows = False
        Me.dgv5_avm.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv5_avm.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv5_avm.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AVM1234, Me.AVMname, Me.AVMnick, Me.AVMtime, Me.AVMseq, Me.AVMtel, Me.AVMflag, Me.AVMvalue})
        Me.dgv5_avm.Location = New System.Drawing.Point(2, 29)
        Me.dgv5_avm.Name = "dgv5_avm"
        Me.dgv5_avm.ReadOnly = True
        Me.dgv5_avm.RowHeadersWidth = 20
        Me.dgv5_avm.RowTemplate.Height = 21
        Me.dgv5_avm.Size = New System.Drawing.Size(297, 451)
        Me.dgv5_avm.TabIndex = 0
        '
        'AVM1234
        '
        Me.AVM1234.DataPropertyName = "AVM1234"
        Me.AVM1234.HeaderText = "＃"
        Me.AVM1234.Name = "AVM1234"
        Me.AVM1234.ReadOnly = True
        Me.AVM1234.Width = 30
        '
        'AVMname
        '
        Me.AVMname.DataPropertyName = "AVMname"
        Me.AVMname.HeaderText = "車両"
        Me.AVMname.Name = "AVMname"
        Me.AVMname.ReadOnly = True
        Me.AVMname.Width = 70
        '
        'AVMnick
        '
        Me.AVMnick.DataPropertyName = "AVMnick"
        Me.AVMnick.HeaderText = "処理内容"
        Me.AVMnick.Name = "AVMnick"
        Me.AVMnick.ReadOnly = True
        '
        'AVMtime
        '
        Me.AVMtime.DataPropertyName = "AVMtime"
        DataGridViewCellStyle2.Format = "T"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.AVMtime.DefaultCellStyle = DataGridViewCellStyle2
        Me.AVMtime.HeaderText = "時間"
        Me.AVMtime.Name = "AVMtime"
        Me.AVMtime.ReadOnly = True
        '
        'AVMseq
        '
        Me.AVMseq.DataPropertyName = "AVMseq"
        Me.AVMseq.HeaderText = "順"
        Me.AVMseq.Name = "AVMseq"
        Me.AVMseq.ReadOnly = True
        '
        'AVMtel
        '
        Me.AVMtel.DataPropertyName = "AVMtel"
        Me.AVMtel.HeaderText = "SIM"
        Me.AVMtel.Name = "AVMtel"
        Me.AVMtel.ReadOnly = True
        '
        'AVMflag
        '
        Me.AVMflag.DataPropertyName = "AVMflag"
        Me.AVMflag.HeaderText = "二進"
        Me.AVMflag.Name = "AVMflag"
        Me.AVMflag.ReadOnly = True
        '
        'AVMvalue
        '
        Me.AVMvalue.DataPropertyName = "AVMvalue"
        Me.AVMvalue.HeaderText = "十進"
        Me.AVMvalue.Name = "AVMvalue"
        Me.AVMvalue.ReadOnly = True
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(225, 2)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(57, 24)
        Me.button1.TabIndex = 1
        Me.button1.Text = "縮小"
        Me.button1.UseVisualStyleBackColor = True
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(1, 3)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(51, 22)
        Me.button2.TabIndex = 2
        Me.button2.Text = "拡大"
        Me.button2.UseVisualStyleBackColor = True
        Me.button2.Visible = False
        '
        'button3
        '
        Me.button3.Location = New System.Drawing.Point(52, 2)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(49, 23)
        Me.button3.TabIndex = 3
        Me.button3.Text = "印刷"
        Me.button3.UseVisualStyleBackColor = True
        '
        'printPreviewDialog1
        '
        Me.printPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.printPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.printPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.printPreviewDialog1.Enabled = True
        Me.printPreviewDialog1.Name = "printPreviewDialog1"
        Me.printPreviewDialog1.Visible = False
        '
        'printDocument1
        '
        '
        'frmAvmGrid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(300, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.button3)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.dgv5_avm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.Name = "frmAvmGrid"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "状態履歴"
        Me.TopMost = True
        CType(Me.dgv5_avm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents AVM1234 As DataGridViewTextBoxColumn
    Friend WithEvents AVMflag As DataGridViewTextBoxColumn
    Friend WithEvents AVMname As DataGridViewTextBoxColumn
    Friend WithEvents AVMnick As DataGridViewTextBoxColumn
    Friend WithEvents AVMseq As DataGridViewTextBoxColumn
    Friend WithEvents AVMtel As DataGridViewTextBoxColumn
    Friend WithEvents AVMtime As DataGridViewTextBoxColumn
    Friend WithEvents AVMvalue As DataGridViewTextBoxColumn
    Friend WithEvents button1 As Button
    Friend WithEvents button2 As Button
    Friend WithEvents button3 As Button
    Friend WithEvents components As System.ComponentModel.IContainer
    Friend WithEvents dgv5_avm As DataGridView
    Friend WithEvents printDocument1 As Printing.PrintDocument
    Friend WithEvents printPreviewDialog1 As PrintPreviewDialog
End Class
