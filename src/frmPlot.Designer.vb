<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlot
    Inherits System.Windows.Forms.Form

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
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlot))
        Me.cht_Plot1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Btn_Close = New System.Windows.Forms.Button()
        Me.Dgv_ResultsTable = New System.Windows.Forms.DataGridView()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Tstrp_Xaxis = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.Tstrp_Yaxis = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.Tstrp_Xmax = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.Tstrp_Ymax = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.Tstr_Xaxis_Selector = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.Tstr_Yaxis_Selector = New System.Windows.Forms.ToolStripComboBox()
        Me.tstr_ExportData = New System.Windows.Forms.ToolStripButton()
        Me.tstr_ClearData = New System.Windows.Forms.ToolStripButton()
        Me.tstr_DelRow = New System.Windows.Forms.ToolStripButton()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.cht_Plot1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgv_ResultsTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cht_Plot1
        '
        Legend1.Name = "Legend1"
        Me.cht_Plot1.Legends.Add(Legend1)
        Me.cht_Plot1.Location = New System.Drawing.Point(335, 55)
        Me.cht_Plot1.Name = "cht_Plot1"
        Me.cht_Plot1.Size = New System.Drawing.Size(445, 378)
        Me.cht_Plot1.TabIndex = 0
        Me.cht_Plot1.Text = "Chart1"
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(372, 449)
        Me.Btn_Close.Name = "Btn_Close"
        Me.Btn_Close.Size = New System.Drawing.Size(57, 26)
        Me.Btn_Close.TabIndex = 1
        Me.Btn_Close.Text = "Close"
        Me.Btn_Close.UseVisualStyleBackColor = True
        '
        'Dgv_ResultsTable
        '
        Me.Dgv_ResultsTable.AllowUserToAddRows = False
        Me.Dgv_ResultsTable.AllowUserToDeleteRows = False
        Me.Dgv_ResultsTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_ResultsTable.Location = New System.Drawing.Point(12, 55)
        Me.Dgv_ResultsTable.Name = "Dgv_ResultsTable"
        Me.Dgv_ResultsTable.ReadOnly = True
        Me.Dgv_ResultsTable.Size = New System.Drawing.Size(300, 378)
        Me.Dgv_ResultsTable.TabIndex = 2
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.Tstrp_Xaxis, Me.ToolStripLabel2, Me.Tstrp_Yaxis, Me.ToolStripSeparator2, Me.ToolStripLabel3, Me.Tstrp_Xmax, Me.ToolStripLabel4, Me.Tstrp_Ymax})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(792, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripLabel1.Text = "Xaxis Int"
        '
        'Tstrp_Xaxis
        '
        Me.Tstrp_Xaxis.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Tstrp_Xaxis.Name = "Tstrp_Xaxis"
        Me.Tstrp_Xaxis.Size = New System.Drawing.Size(60, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(50, 22)
        Me.ToolStripLabel2.Text = "Yaxis Int"
        '
        'Tstrp_Yaxis
        '
        Me.Tstrp_Yaxis.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Tstrp_Yaxis.Name = "Tstrp_Yaxis"
        Me.Tstrp_Yaxis.Size = New System.Drawing.Size(60, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(37, 22)
        Me.ToolStripLabel3.Text = "Xmax"
        '
        'Tstrp_Xmax
        '
        Me.Tstrp_Xmax.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Tstrp_Xmax.Name = "Tstrp_Xmax"
        Me.Tstrp_Xmax.Size = New System.Drawing.Size(60, 25)
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripLabel4.Text = "Ymax"
        '
        'Tstrp_Ymax
        '
        Me.Tstrp_Ymax.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Tstrp_Ymax.Name = "Tstrp_Ymax"
        Me.Tstrp_Ymax.Size = New System.Drawing.Size(60, 25)
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel5, Me.Tstr_Xaxis_Selector, Me.ToolStripSeparator3, Me.ToolStripLabel6, Me.Tstr_Yaxis_Selector, Me.tstr_ExportData, Me.tstr_ClearData, Me.tstr_DelRow})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(792, 25)
        Me.ToolStrip2.TabIndex = 4
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(39, 22)
        Me.ToolStripLabel5.Text = "X Axis"
        '
        'Tstr_Xaxis_Selector
        '
        Me.Tstr_Xaxis_Selector.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.Tstr_Xaxis_Selector.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Tstr_Xaxis_Selector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tstr_Xaxis_Selector.MaxDropDownItems = 20
        Me.Tstr_Xaxis_Selector.Name = "Tstr_Xaxis_Selector"
        Me.Tstr_Xaxis_Selector.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(39, 22)
        Me.ToolStripLabel6.Text = "Y Axis"
        '
        'Tstr_Yaxis_Selector
        '
        Me.Tstr_Yaxis_Selector.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.Tstr_Yaxis_Selector.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Tstr_Yaxis_Selector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tstr_Yaxis_Selector.Name = "Tstr_Yaxis_Selector"
        Me.Tstr_Yaxis_Selector.Size = New System.Drawing.Size(121, 25)
        '
        'tstr_ExportData
        '
        Me.tstr_ExportData.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tstr_ExportData.ForeColor = System.Drawing.SystemColors.Control
        Me.tstr_ExportData.Image = CType(resources.GetObject("tstr_ExportData.Image"), System.Drawing.Image)
        Me.tstr_ExportData.ImageTransparentColor = System.Drawing.SystemColors.Control
        Me.tstr_ExportData.Name = "tstr_ExportData"
        Me.tstr_ExportData.Size = New System.Drawing.Size(23, 22)
        Me.tstr_ExportData.Text = "ToolStripButton1"
        Me.tstr_ExportData.ToolTipText = "Export to CSV"
        '
        'tstr_ClearData
        '
        Me.tstr_ClearData.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tstr_ClearData.ForeColor = System.Drawing.SystemColors.Control
        Me.tstr_ClearData.Image = CType(resources.GetObject("tstr_ClearData.Image"), System.Drawing.Image)
        Me.tstr_ClearData.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tstr_ClearData.Name = "tstr_ClearData"
        Me.tstr_ClearData.Size = New System.Drawing.Size(23, 22)
        Me.tstr_ClearData.Text = "ToolStripButton2"
        Me.tstr_ClearData.ToolTipText = "Delete Table Data"
        '
        'tstr_DelRow
        '
        Me.tstr_DelRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tstr_DelRow.Image = CType(resources.GetObject("tstr_DelRow.Image"), System.Drawing.Image)
        Me.tstr_DelRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tstr_DelRow.Name = "tstr_DelRow"
        Me.tstr_DelRow.Size = New System.Drawing.Size(23, 22)
        Me.tstr_DelRow.Text = "ToolStripButton1"
        Me.tstr_DelRow.ToolTipText = "Delete Row"
        '
        'frmPlot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 510)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Dgv_ResultsTable)
        Me.Controls.Add(Me.Btn_Close)
        Me.Controls.Add(Me.cht_Plot1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPlot"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Plot Values"
        CType(Me.cht_Plot1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv_ResultsTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cht_Plot1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Btn_Close As System.Windows.Forms.Button
    Friend WithEvents Dgv_ResultsTable As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tstrp_Yaxis As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Tstrp_Xaxis As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tstrp_Xmax As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Tstrp_Ymax As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents Tstr_Xaxis_Selector As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tstr_Yaxis_Selector As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstr_ExportData As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents tstr_ClearData As System.Windows.Forms.ToolStripButton
    Friend WithEvents tstr_DelRow As System.Windows.Forms.ToolStripButton
End Class
