<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDisplayIterations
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDisplayIterations))
        Me.btn_clearall_list = New System.Windows.Forms.Button()
        Me.Copyall = New System.Windows.Forms.Button()
        Me.ListView_DisplayIterations = New System.Windows.Forms.ListView()
        Me.Iteration = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Gamma = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btn_close_displayiter = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btn_clearall_list
        '
        Me.btn_clearall_list.Location = New System.Drawing.Point(27, 386)
        Me.btn_clearall_list.Name = "btn_clearall_list"
        Me.btn_clearall_list.Size = New System.Drawing.Size(92, 24)
        Me.btn_clearall_list.TabIndex = 3
        Me.btn_clearall_list.Text = "Clear All"
        Me.btn_clearall_list.UseVisualStyleBackColor = True
        '
        'Copyall
        '
        Me.Copyall.Location = New System.Drawing.Point(27, 356)
        Me.Copyall.Name = "Copyall"
        Me.Copyall.Size = New System.Drawing.Size(92, 24)
        Me.Copyall.TabIndex = 4
        Me.Copyall.Text = "Copy All"
        Me.Copyall.UseVisualStyleBackColor = True
        '
        'ListView_DisplayIterations
        '
        Me.ListView_DisplayIterations.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Iteration, Me.Gamma})
        Me.ListView_DisplayIterations.Location = New System.Drawing.Point(27, 34)
        Me.ListView_DisplayIterations.Name = "ListView_DisplayIterations"
        Me.ListView_DisplayIterations.Size = New System.Drawing.Size(243, 316)
        Me.ListView_DisplayIterations.TabIndex = 5
        Me.ListView_DisplayIterations.UseCompatibleStateImageBehavior = False
        Me.ListView_DisplayIterations.View = System.Windows.Forms.View.Details
        '
        'Iteration
        '
        Me.Iteration.Text = "Iteration"
        Me.Iteration.Width = 97
        '
        'Gamma
        '
        Me.Gamma.Text = "Gamma"
        Me.Gamma.Width = 103
        '
        'btn_close_displayiter
        '
        Me.btn_close_displayiter.Location = New System.Drawing.Point(31, 417)
        Me.btn_close_displayiter.Name = "btn_close_displayiter"
        Me.btn_close_displayiter.Size = New System.Drawing.Size(87, 24)
        Me.btn_close_displayiter.TabIndex = 6
        Me.btn_close_displayiter.Text = "Close"
        Me.btn_close_displayiter.UseVisualStyleBackColor = True
        '
        'frmDisplayIterations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 474)
        Me.Controls.Add(Me.btn_close_displayiter)
        Me.Controls.Add(Me.ListView_DisplayIterations)
        Me.Controls.Add(Me.Copyall)
        Me.Controls.Add(Me.btn_clearall_list)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDisplayIterations"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Display Iterations"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_clearall_list As System.Windows.Forms.Button
    Friend WithEvents Copyall As System.Windows.Forms.Button
    Friend WithEvents ListView_DisplayIterations As System.Windows.Forms.ListView
    Friend WithEvents Iteration As System.Windows.Forms.ColumnHeader
    Friend WithEvents Gamma As System.Windows.Forms.ColumnHeader
    Friend WithEvents btn_close_displayiter As System.Windows.Forms.Button
End Class
