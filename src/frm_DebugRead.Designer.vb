<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_DebugRead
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_DebugRead))
        Me.Btn_Close = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Lst_DebugRead = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(262, 549)
        Me.Btn_Close.Name = "Btn_Close"
        Me.Btn_Close.Size = New System.Drawing.Size(66, 27)
        Me.Btn_Close.TabIndex = 1
        Me.Btn_Close.Text = "Close"
        Me.Btn_Close.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(132, 546)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(55, 29)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Lst_DebugRead
        '
        Me.Lst_DebugRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lst_DebugRead.FormattingEnabled = True
        Me.Lst_DebugRead.ItemHeight = 16
        Me.Lst_DebugRead.Location = New System.Drawing.Point(18, 17)
        Me.Lst_DebugRead.Name = "Lst_DebugRead"
        Me.Lst_DebugRead.Size = New System.Drawing.Size(345, 500)
        Me.Lst_DebugRead.TabIndex = 4
        '
        'frm_DebugRead
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(382, 606)
        Me.Controls.Add(Me.Lst_DebugRead)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Btn_Close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_DebugRead"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Read File"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Btn_Close As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Lst_DebugRead As System.Windows.Forms.ListBox
End Class
