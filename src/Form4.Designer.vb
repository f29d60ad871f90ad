<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BrainDataSet = New BrainPower.BrainDataSet()
        Me.ExtractBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExtractTableAdapter = New BrainPower.BrainDataSetTableAdapters.extractTableAdapter()
        Me.ExtractDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.BrainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExtractBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExtractDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ExtractBindingSource
        '
        Me.ExtractBindingSource.DataMember = "extract"
        Me.ExtractBindingSource.DataSource = Me.BrainDataSet
        '
        'ExtractTableAdapter
        '
        Me.ExtractTableAdapter.ClearBeforeFill = True
        '
        'ExtractDataGridView
        '
        Me.ExtractDataGridView.AllowUserToAddRows = False
        Me.ExtractDataGridView.AutoGenerateColumns = False
        Me.ExtractDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ExtractDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ExtractDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.ExtractDataGridView.DataSource = Me.ExtractBindingSource
        Me.ExtractDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ExtractDataGridView.Name = "ExtractDataGridView"
        Me.ExtractDataGridView.RowTemplate.Height = 23
        Me.ExtractDataGridView.Size = New System.Drawing.Size(547, 350)
        Me.ExtractDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "title"
        Me.DataGridViewTextBoxColumn2.HeaderText = "标题"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "content"
        Me.DataGridViewTextBoxColumn3.HeaderText = "内容"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(379, 356)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 32)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "保 存"
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderSize = 2
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(460, 356)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 32)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "返 回"
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(547, 395)
        Me.Controls.Add(Me.ExtractDataGridView)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form4"
        Me.Opacity = 0.8R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "管理大脑"
        CType(Me.BrainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExtractBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExtractDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BrainDataSet As BrainPower.BrainDataSet
    Friend WithEvents ExtractBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExtractTableAdapter As BrainPower.BrainDataSetTableAdapters.extractTableAdapter
    Friend WithEvents ExtractDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
