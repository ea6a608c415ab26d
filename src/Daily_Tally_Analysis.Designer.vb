<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Daily_Tally_Analysis
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.Particulars = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Opening = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Receipt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sales = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Closing = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DipStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Variation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label1.Size = New System.Drawing.Size(900, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "DAILY REPORT"
        Me.Label1.Name = "Label1"
        '
        'DGV
        '
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Particulars, Me.Opening, Me.Receipt, Me.Sales, Me.Closing, Me.DipStock, Me.Variation})
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.ReadOnly = True
        Me.DGV.RowHeadersVisible = False
        Me.DGV.BackgroundColor = System.Drawing.Color.White
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.Location = New System.Drawing.Point(0, 30)
        Me.DGV.Size = New System.Drawing.Size(900, 520)
        Me.DGV.TabIndex = 1
        Me.DGV.Name = "DGV"
        '
        'Particulars
        '
        Me.Particulars.HeaderText = "Particulars"
        Me.Particulars.FillWeight = 34
        Me.Particulars.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Particulars.Name = "Particulars"
        '
        'Opening
        '
        Me.Opening.HeaderText = "Opening"
        Me.Opening.FillWeight = 11
        Me.Opening.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Opening.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.Opening.Name = "Opening"
        '
        'Receipt
        '
        Me.Receipt.HeaderText = "Receipt"
        Me.Receipt.FillWeight = 11
        Me.Receipt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Receipt.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.Receipt.Name = "Receipt"
        '
        'Sales
        '
        Me.Sales.HeaderText = "Sales"
        Me.Sales.FillWeight = 11
        Me.Sales.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Sales.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.Sales.Name = "Sales"
        '
        'Closing
        '
        Me.Closing.HeaderText = "Closing"
        Me.Closing.FillWeight = 11
        Me.Closing.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Closing.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.Closing.Name = "Closing"
        '
        'DipStock
        '
        Me.DipStock.HeaderText = "Dip Stock"
        Me.DipStock.FillWeight = 11
        Me.DipStock.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DipStock.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DipStock.Name = "DipStock"
        '
        'Variation
        '
        Me.Variation.HeaderText = "Variation / Amount"
        Me.Variation.FillWeight = 11
        Me.Variation.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Variation.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.Variation.Name = "Variation"
        '
        'Daily_Tally_Analysis
        '
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BackColor = System.Drawing.Color.White
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 550)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Daily_Tally_Analysis"
        Me.Text = "Daily_Tally_Analysis"
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Particulars As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Opening As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Receipt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Closing As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DipStock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Variation As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
