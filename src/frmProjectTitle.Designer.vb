<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProjectTitle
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProjectTitle))
        Me.txt_ProjectTitle = New System.Windows.Forms.TextBox()
        Me.btn_saveProjTitle = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txt_ProjectTitle
        '
        Me.txt_ProjectTitle.Location = New System.Drawing.Point(40, 49)
        Me.txt_ProjectTitle.Name = "txt_ProjectTitle"
        Me.txt_ProjectTitle.Size = New System.Drawing.Size(309, 20)
        Me.txt_ProjectTitle.TabIndex = 0
        '
        'btn_saveProjTitle
        '
        Me.btn_saveProjTitle.Location = New System.Drawing.Point(158, 123)
        Me.btn_saveProjTitle.Name = "btn_saveProjTitle"
        Me.btn_saveProjTitle.Size = New System.Drawing.Size(70, 27)
        Me.btn_saveProjTitle.TabIndex = 1
        Me.btn_saveProjTitle.Text = "Save"
        Me.btn_saveProjTitle.UseVisualStyleBackColor = True
        '
        'frmProjectTitle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(389, 201)
        Me.Controls.Add(Me.btn_saveProjTitle)
        Me.Controls.Add(Me.txt_ProjectTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmProjectTitle"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ProjectTitle"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txt_ProjectTitle As System.Windows.Forms.TextBox
    Friend WithEvents btn_saveProjTitle As System.Windows.Forms.Button
End Class
