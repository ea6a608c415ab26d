<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStockAnalysis_IV
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.BTNRefresh = New System.Windows.Forms.Button()
        Me.Reportname = New DevExpress.XtraEditors.LabelControl()
        Me.BTNPreview = New System.Windows.Forms.Button()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.fieldGroupname1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldWeightWise1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPurity1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldLocation1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldType1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldTagName1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldName1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldSection1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldSize1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldStyle1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldWeight1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPcs1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldNA1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldhuid1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDiamondWt1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldStoneWt1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldNetweight1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.TorlarelStocksummary1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Torlarel_Stock_DataSet = New SelnoNix.Torlarel_Stock_DataSet()
        Me.Torlarel_Stocksummary1TableAdapter = New SelnoNix.Torlarel_Stock_DataSetTableAdapters.Torlarel_Stocksummary1TableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TorlarelStocksummary1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Torlarel_Stock_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.BTNRefresh)
        Me.PanelControl1.Controls.Add(Me.Reportname)
        Me.PanelControl1.Controls.Add(Me.BTNPreview)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1031, 26)
        Me.PanelControl1.TabIndex = 0
        '
        'BTNRefresh
        '
        Me.BTNRefresh.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNRefresh.Location = New System.Drawing.Point(851, 0)
        Me.BTNRefresh.Name = "BTNRefresh"
        Me.BTNRefresh.Size = New System.Drawing.Size(90, 26)
        Me.BTNRefresh.TabIndex = 2
        Me.BTNRefresh.Text = "Refresh"
        Me.BTNRefresh.UseVisualStyleBackColor = True
        '
        'Reportname
        '
        Me.Reportname.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reportname.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Reportname.Dock = System.Windows.Forms.DockStyle.Left
        Me.Reportname.Location = New System.Drawing.Point(0, 0)
        Me.Reportname.Name = "Reportname"
        Me.Reportname.Size = New System.Drawing.Size(277, 26)
        Me.Reportname.TabIndex = 1
        Me.Reportname.Text = "Stock Analysis"
        '
        'BTNPreview
        '
        Me.BTNPreview.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTNPreview.Location = New System.Drawing.Point(941, 0)
        Me.BTNPreview.Name = "BTNPreview"
        Me.BTNPreview.Size = New System.Drawing.Size(90, 26)
        Me.BTNPreview.TabIndex = 0
        Me.BTNPreview.Text = "Preview"
        Me.BTNPreview.UseVisualStyleBackColor = True
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.PivotGridControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 26)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1031, 398)
        Me.PanelControl2.TabIndex = 1
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.DataSource = Me.TorlarelStocksummary1BindingSource
        Me.PivotGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldGroupname1, Me.fieldWeightWise1, Me.fieldPurity1, Me.fieldLocation1, Me.fieldType1, Me.fieldTagName1, Me.fieldName1, Me.fieldSection1, Me.fieldSize1, Me.fieldStyle1, Me.fieldWeight1, Me.fieldPcs1, Me.fieldNA1, Me.fieldhuid1, Me.fieldDiamondWt1, Me.fieldStoneWt1, Me.fieldNetweight1})
        Me.PivotGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.Size = New System.Drawing.Size(1031, 398)
        Me.PivotGridControl1.TabIndex = 0
        '
        'fieldGroupname1
        '
        Me.fieldGroupname1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGroupname1.AreaIndex = 0
        Me.fieldGroupname1.FieldName = "Groupname"
        Me.fieldGroupname1.Name = "fieldGroupname1"
        Me.fieldGroupname1.Width = 170
        '
        'fieldWeightWise1
        '
        Me.fieldWeightWise1.AreaIndex = 0
        Me.fieldWeightWise1.FieldName = "WeightWise"
        Me.fieldWeightWise1.Name = "fieldWeightWise1"
        '
        'fieldPurity1
        '
        Me.fieldPurity1.AreaIndex = 1
        Me.fieldPurity1.FieldName = "Purity"
        Me.fieldPurity1.Name = "fieldPurity1"
        '
        'fieldLocation1
        '
        Me.fieldLocation1.AreaIndex = 2
        Me.fieldLocation1.FieldName = "Location"
        Me.fieldLocation1.Name = "fieldLocation1"
        '
        'fieldType1
        '
        Me.fieldType1.AreaIndex = 3
        Me.fieldType1.FieldName = "Type"
        Me.fieldType1.Name = "fieldType1"
        '
        'fieldTagName1
        '
        Me.fieldTagName1.AreaIndex = 4
        Me.fieldTagName1.FieldName = "TagName"
        Me.fieldTagName1.Name = "fieldTagName1"
        '
        'fieldName1
        '
        Me.fieldName1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldName1.AreaIndex = 1
        Me.fieldName1.FieldName = "Name"
        Me.fieldName1.Name = "fieldName1"
        Me.fieldName1.Width = 160
        '
        'fieldSection1
        '
        Me.fieldSection1.AreaIndex = 5
        Me.fieldSection1.FieldName = "Section"
        Me.fieldSection1.Name = "fieldSection1"
        '
        'fieldSize1
        '
        Me.fieldSize1.AreaIndex = 6
        Me.fieldSize1.FieldName = "Size"
        Me.fieldSize1.Name = "fieldSize1"
        '
        'fieldStyle1
        '
        Me.fieldStyle1.AreaIndex = 7
        Me.fieldStyle1.FieldName = "Style"
        Me.fieldStyle1.Name = "fieldStyle1"
        '
        'fieldWeight1
        '
        Me.fieldWeight1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldWeight1.AreaIndex = 1
        Me.fieldWeight1.CellFormat.FormatString = "{0:N2}"
        Me.fieldWeight1.FieldName = "Weight"
        Me.fieldWeight1.Name = "fieldWeight1"
        '
        'fieldPcs1
        '
        Me.fieldPcs1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldPcs1.AreaIndex = 0
        Me.fieldPcs1.CellFormat.FormatString = "{0:N2}"
        Me.fieldPcs1.FieldName = "Pcs"
        Me.fieldPcs1.Name = "fieldPcs1"
        '
        'fieldNA1
        '
        Me.fieldNA1.AreaIndex = 8
        Me.fieldNA1.FieldName = "NA"
        Me.fieldNA1.Name = "fieldNA1"
        '
        'fieldhuid1
        '
        Me.fieldhuid1.AreaIndex = 9
        Me.fieldhuid1.FieldName = "huid"
        Me.fieldhuid1.Name = "fieldhuid1"
        '
        'fieldDiamondWt1
        '
        Me.fieldDiamondWt1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldDiamondWt1.AreaIndex = 3
        Me.fieldDiamondWt1.CellFormat.FormatString = "{0:N2}"
        Me.fieldDiamondWt1.FieldName = "DiamondWt"
        Me.fieldDiamondWt1.Name = "fieldDiamondWt1"
        '
        'fieldStoneWt1
        '
        Me.fieldStoneWt1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldStoneWt1.AreaIndex = 2
        Me.fieldStoneWt1.CellFormat.FormatString = "{0:N2}"
        Me.fieldStoneWt1.FieldName = "StoneWt"
        Me.fieldStoneWt1.Name = "fieldStoneWt1"
        '
        'fieldNetweight1
        '
        Me.fieldNetweight1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldNetweight1.AreaIndex = 4
        Me.fieldNetweight1.CellFormat.FormatString = "{0:N2}"
        Me.fieldNetweight1.FieldName = "Netweight"
        Me.fieldNetweight1.Name = "fieldNetweight1"
        '
        'TorlarelStocksummary1BindingSource
        '
        Me.TorlarelStocksummary1BindingSource.DataMember = "Torlarel_Stocksummary1"
        Me.TorlarelStocksummary1BindingSource.DataSource = Me.Torlarel_Stock_DataSet
        '
        'Torlarel_Stock_DataSet
        '
        Me.Torlarel_Stock_DataSet.DataSetName = "Torlarel_Stock_DataSet"
        Me.Torlarel_Stock_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Torlarel_Stocksummary1TableAdapter
        '
        Me.Torlarel_Stocksummary1TableAdapter.ClearBeforeFill = True
        '
        'frmStockAnalysis_IV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1031, 424)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "frmStockAnalysis_IV"
        Me.Text = "frmStockAnalysis"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TorlarelStocksummary1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Torlarel_Stock_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PivotGridControl1 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents BTNPreview As System.Windows.Forms.Button
    Friend WithEvents Reportname As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BTNRefresh As System.Windows.Forms.Button
    Friend WithEvents Torlarel_Stock_DataSet As SelnoNix.Torlarel_Stock_DataSet
    Friend WithEvents TorlarelStocksummary1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Torlarel_Stocksummary1TableAdapter As SelnoNix.Torlarel_Stock_DataSetTableAdapters.Torlarel_Stocksummary1TableAdapter
    Friend WithEvents fieldGroupname1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldWeightWise1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPurity1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldLocation1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldType1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTagName1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldName1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldSection1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldSize1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldStyle1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldWeight1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldPcs1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldNA1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldhuid1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDiamondWt1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldStoneWt1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldNetweight1 As DevExpress.XtraPivotGrid.PivotGridField
End Class
