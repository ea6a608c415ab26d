<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSEARCHDIALOG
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.BTN_OK = New DevExpress.XtraEditors.LabelControl()
        Me.Searchpanel = New System.Windows.Forms.Panel()
        Me.DGV = New SelnoNix.MyDataGridView()
        Me.PSearch = New System.Windows.Forms.Panel()
        Me.SEARCHTXT = New System.Windows.Forms.TextBox()
        Me.Searchpanel.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PSearch.SuspendLayout()
        Me.SuspendLayout()
        '
        'BTN_OK
        '
        Me.BTN_OK.Appearance.BackColor = System.Drawing.Color.Green
        Me.BTN_OK.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.BTN_OK.Appearance.ForeColor = System.Drawing.Color.White
        Me.BTN_OK.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BTN_OK.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.BTN_OK.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_OK.Location = New System.Drawing.Point(693, 0)
        Me.BTN_OK.Name = "BTN_OK"
        Me.BTN_OK.Size = New System.Drawing.Size(44, 30)
        Me.BTN_OK.TabIndex = 3
        Me.BTN_OK.Text = "OK"
        '
        'Searchpanel
        '
        Me.Searchpanel.BackColor = System.Drawing.Color.White
        Me.Searchpanel.Controls.Add(Me.DGV)
        Me.Searchpanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Searchpanel.Location = New System.Drawing.Point(12, 50)
        Me.Searchpanel.Name = "Searchpanel"
        Me.Searchpanel.Size = New System.Drawing.Size(737, 413)
        Me.Searchpanel.TabIndex = 52
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGV.BackgroundColor = System.Drawing.Color.Beige
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV.ColumnHeadersHeight = 25
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.GridColor = System.Drawing.Color.SteelBlue
        Me.DGV.Location = New System.Drawing.Point(0, 0)
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Brown
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV.RowHeadersVisible = False
        Me.DGV.RowHeadersWidth = 45
        Me.DGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV.RowTemplate.Height = 25
        Me.DGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(737, 413)
        Me.DGV.TabIndex = 3
        '
        'PSearch
        '
        Me.PSearch.BackColor = System.Drawing.Color.AliceBlue
        Me.PSearch.Controls.Add(Me.SEARCHTXT)
        Me.PSearch.Controls.Add(Me.BTN_OK)
        Me.PSearch.Location = New System.Drawing.Point(12, 9)
        Me.PSearch.Name = "PSearch"
        Me.PSearch.Size = New System.Drawing.Size(737, 30)
        Me.PSearch.TabIndex = 4
        '
        'SEARCHTXT
        '
        Me.SEARCHTXT.BackColor = System.Drawing.Color.AliceBlue
        Me.SEARCHTXT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SEARCHTXT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SEARCHTXT.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SEARCHTXT.Location = New System.Drawing.Point(0, 0)
        Me.SEARCHTXT.Name = "SEARCHTXT"
        Me.SEARCHTXT.Size = New System.Drawing.Size(693, 25)
        Me.SEARCHTXT.TabIndex = 14
        Me.SEARCHTXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmSEARCHDIALOG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(761, 473)
        Me.Controls.Add(Me.PSearch)
        Me.Controls.Add(Me.Searchpanel)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSEARCHDIALOG"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TopMost = True
        Me.Searchpanel.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PSearch.ResumeLayout(False)
        Me.PSearch.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents BTN_OK As DevExpress.XtraEditors.LabelControl
    Public WithEvents DGV As SelnoNix.MyDataGridView
    Friend WithEvents Searchpanel As System.Windows.Forms.Panel
    Friend WithEvents PSearch As System.Windows.Forms.Panel
    Public WithEvents SEARCHTXT As System.Windows.Forms.TextBox
End Class
