<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStoredValues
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStoredValues))
        Me.btn_close_storedvalues = New System.Windows.Forms.Button()
        Me.btn_clearall_list = New System.Windows.Forms.Button()
        Me.btn_Copyall_Stored = New System.Windows.Forms.Button()
        Me.ListView_StoredThrust = New System.Windows.Forms.ListView()
        Me.Label = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Net_Thrust = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btn_Export_Stored = New System.Windows.Forms.Button()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.txt_File_stored = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btn_close_storedvalues
        '
        Me.btn_close_storedvalues.Location = New System.Drawing.Point(141, 438)
        Me.btn_close_storedvalues.Name = "btn_close_storedvalues"
        Me.btn_close_storedvalues.Size = New System.Drawing.Size(91, 24)
        Me.btn_close_storedvalues.TabIndex = 2
        Me.btn_close_storedvalues.Text = "Close"
        Me.btn_close_storedvalues.UseVisualStyleBackColor = True
        '
        'btn_clearall_list
        '
        Me.btn_clearall_list.Location = New System.Drawing.Point(27, 438)
        Me.btn_clearall_list.Name = "btn_clearall_list"
        Me.btn_clearall_list.Size = New System.Drawing.Size(92, 24)
        Me.btn_clearall_list.TabIndex = 3
        Me.btn_clearall_list.Text = "Clear All"
        Me.btn_clearall_list.UseVisualStyleBackColor = True
        '
        'btn_Copyall_Stored
        '
        Me.btn_Copyall_Stored.Location = New System.Drawing.Point(27, 356)
        Me.btn_Copyall_Stored.Name = "btn_Copyall_Stored"
        Me.btn_Copyall_Stored.Size = New System.Drawing.Size(92, 24)
        Me.btn_Copyall_Stored.TabIndex = 4
        Me.btn_Copyall_Stored.Text = "Copy All"
        Me.btn_Copyall_Stored.UseVisualStyleBackColor = True
        '
        'ListView_StoredThrust
        '
        Me.ListView_StoredThrust.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Label, Me.Net_Thrust})
        Me.ListView_StoredThrust.GridLines = True
        Me.ListView_StoredThrust.Location = New System.Drawing.Point(27, 34)
        Me.ListView_StoredThrust.Name = "ListView_StoredThrust"
        Me.ListView_StoredThrust.Size = New System.Drawing.Size(243, 316)
        Me.ListView_StoredThrust.TabIndex = 5
        Me.ListView_StoredThrust.UseCompatibleStateImageBehavior = False
        Me.ListView_StoredThrust.View = System.Windows.Forms.View.Details
        '
        'Label
        '
        Me.Label.Text = "Label"
        Me.Label.Width = 120
        '
        'Net_Thrust
        '
        Me.Net_Thrust.Text = "Net Thrust"
        Me.Net_Thrust.Width = 120
        '
        'btn_Export_Stored
        '
        Me.btn_Export_Stored.Location = New System.Drawing.Point(27, 386)
        Me.btn_Export_Stored.Name = "btn_Export_Stored"
        Me.btn_Export_Stored.Size = New System.Drawing.Size(92, 24)
        Me.btn_Export_Stored.TabIndex = 7
        Me.btn_Export_Stored.Text = "Export"
        Me.btn_Export_Stored.UseVisualStyleBackColor = True
        '
        'txt_File_stored
        '
        Me.txt_File_stored.Location = New System.Drawing.Point(158, 412)
        Me.txt_File_stored.Name = "txt_File_stored"
        Me.txt_File_stored.ReadOnly = True
        Me.txt_File_stored.Size = New System.Drawing.Size(144, 20)
        Me.txt_File_stored.TabIndex = 8
        Me.txt_File_stored.Visible = False
        '
        'frmStoredValues
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 474)
        Me.Controls.Add(Me.txt_File_stored)
        Me.Controls.Add(Me.btn_Export_Stored)
        Me.Controls.Add(Me.ListView_StoredThrust)
        Me.Controls.Add(Me.btn_Copyall_Stored)
        Me.Controls.Add(Me.btn_clearall_list)
        Me.Controls.Add(Me.btn_close_storedvalues)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStoredValues"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "StoredValues"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_close_storedvalues As System.Windows.Forms.Button
    Friend WithEvents btn_clearall_list As System.Windows.Forms.Button
    Friend WithEvents btn_Copyall_Stored As System.Windows.Forms.Button
    Friend WithEvents ListView_StoredThrust As System.Windows.Forms.ListView
    Friend WithEvents Label As System.Windows.Forms.ColumnHeader
    Friend WithEvents Net_Thrust As System.Windows.Forms.ColumnHeader
    Friend WithEvents btn_Export_Stored As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txt_File_stored As System.Windows.Forms.TextBox
End Class
