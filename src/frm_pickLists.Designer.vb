<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_pickLists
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_pickLists))
        Me.btn_close_picklist = New System.Windows.Forms.Button
        Me.cmb_picklist = New System.Windows.Forms.ComboBox
        Me.txt_PickL_Lwr = New System.Windows.Forms.MaskedTextBox
        Me.txt_PickL_Step = New System.Windows.Forms.MaskedTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_PickL_Upper = New System.Windows.Forms.MaskedTextBox
        Me.btn_PickL_Generate = New System.Windows.Forms.Button
        Me.btn_Picklst_Apply = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lst_Picklist = New System.Windows.Forms.ListView
        Me.Picklist = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Btn_Clear = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_close_picklist
        '
        Me.btn_close_picklist.Location = New System.Drawing.Point(190, 448)
        Me.btn_close_picklist.Name = "btn_close_picklist"
        Me.btn_close_picklist.Size = New System.Drawing.Size(62, 29)
        Me.btn_close_picklist.TabIndex = 0
        Me.btn_close_picklist.Text = "Close"
        Me.btn_close_picklist.UseVisualStyleBackColor = True
        '
        'cmb_picklist
        '
        Me.cmb_picklist.FormattingEnabled = True
        Me.cmb_picklist.Location = New System.Drawing.Point(18, 41)
        Me.cmb_picklist.MaxDropDownItems = 16
        Me.cmb_picklist.Name = "cmb_picklist"
        Me.cmb_picklist.Size = New System.Drawing.Size(214, 21)
        Me.cmb_picklist.TabIndex = 1
        '
        'txt_PickL_Lwr
        '
        Me.txt_PickL_Lwr.Location = New System.Drawing.Point(87, 41)
        Me.txt_PickL_Lwr.Name = "txt_PickL_Lwr"
        Me.txt_PickL_Lwr.Size = New System.Drawing.Size(70, 20)
        Me.txt_PickL_Lwr.TabIndex = 3
        '
        'txt_PickL_Step
        '
        Me.txt_PickL_Step.Location = New System.Drawing.Point(87, 80)
        Me.txt_PickL_Step.Name = "txt_PickL_Step"
        Me.txt_PickL_Step.Size = New System.Drawing.Size(70, 20)
        Me.txt_PickL_Step.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(42, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Lower"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(42, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Step"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(42, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Upper"
        '
        'txt_PickL_Upper
        '
        Me.txt_PickL_Upper.Location = New System.Drawing.Point(87, 118)
        Me.txt_PickL_Upper.Name = "txt_PickL_Upper"
        Me.txt_PickL_Upper.Size = New System.Drawing.Size(70, 20)
        Me.txt_PickL_Upper.TabIndex = 7
        '
        'btn_PickL_Generate
        '
        Me.btn_PickL_Generate.Location = New System.Drawing.Point(87, 160)
        Me.btn_PickL_Generate.Name = "btn_PickL_Generate"
        Me.btn_PickL_Generate.Size = New System.Drawing.Size(66, 26)
        Me.btn_PickL_Generate.TabIndex = 9
        Me.btn_PickL_Generate.Text = "Generate"
        Me.btn_PickL_Generate.UseVisualStyleBackColor = True
        '
        'btn_Picklst_Apply
        '
        Me.btn_Picklst_Apply.Location = New System.Drawing.Point(271, 37)
        Me.btn_Picklst_Apply.Name = "btn_Picklst_Apply"
        Me.btn_Picklst_Apply.Size = New System.Drawing.Size(66, 26)
        Me.btn_Picklst_Apply.TabIndex = 10
        Me.btn_Picklst_Apply.Text = "Apply"
        Me.btn_Picklst_Apply.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(337, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Create number sets to populate drop down entries within combo boxes"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Entry location"
        '
        'lst_Picklist
        '
        Me.lst_Picklist.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Picklist})
        Me.lst_Picklist.GridLines = True
        Me.lst_Picklist.HideSelection = False
        Me.lst_Picklist.Location = New System.Drawing.Point(214, 22)
        Me.lst_Picklist.Name = "lst_Picklist"
        Me.lst_Picklist.Size = New System.Drawing.Size(124, 254)
        Me.lst_Picklist.TabIndex = 13
        Me.lst_Picklist.UseCompatibleStateImageBehavior = False
        Me.lst_Picklist.View = System.Windows.Forms.View.Details
        '
        'Picklist
        '
        Me.Picklist.Text = "Picklist"
        Me.Picklist.Width = 120
        '
        'Btn_Clear
        '
        Me.Btn_Clear.Location = New System.Drawing.Point(87, 202)
        Me.Btn_Clear.Name = "Btn_Clear"
        Me.Btn_Clear.Size = New System.Drawing.Size(66, 26)
        Me.Btn_Clear.TabIndex = 14
        Me.Btn_Clear.Text = "Clear"
        Me.Btn_Clear.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Btn_Clear)
        Me.GroupBox1.Controls.Add(Me.lst_Picklist)
        Me.GroupBox1.Controls.Add(Me.btn_PickL_Generate)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txt_PickL_Upper)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txt_PickL_Step)
        Me.GroupBox1.Controls.Add(Me.txt_PickL_Lwr)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(387, 293)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Generate List"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.btn_Picklst_Apply)
        Me.GroupBox2.Controls.Add(Me.cmb_picklist)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 339)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(387, 90)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Apply List"
        '
        'frm_pickLists
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(432, 489)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btn_close_picklist)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_pickLists"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pick Lists"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_close_picklist As System.Windows.Forms.Button
    Friend WithEvents cmb_picklist As System.Windows.Forms.ComboBox
    Friend WithEvents txt_PickL_Lwr As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_PickL_Step As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_PickL_Upper As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btn_PickL_Generate As System.Windows.Forms.Button
    Friend WithEvents btn_Picklst_Apply As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lst_Picklist As System.Windows.Forms.ListView
    Friend WithEvents Picklist As System.Windows.Forms.ColumnHeader
    Friend WithEvents Btn_Clear As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
