<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCaptureLabel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCaptureLabel))
        Me.Btn_Capture_OK = New System.Windows.Forms.Button()
        Me.Btn_Capture_Cancel = New System.Windows.Forms.Button()
        Me.Txt_Capture_Label = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmb_CaptureList = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Btn_Capture_OK
        '
        Me.Btn_Capture_OK.Location = New System.Drawing.Point(82, 168)
        Me.Btn_Capture_OK.Name = "Btn_Capture_OK"
        Me.Btn_Capture_OK.Size = New System.Drawing.Size(90, 27)
        Me.Btn_Capture_OK.TabIndex = 0
        Me.Btn_Capture_OK.Text = "OK"
        Me.Btn_Capture_OK.UseVisualStyleBackColor = True
        '
        'Btn_Capture_Cancel
        '
        Me.Btn_Capture_Cancel.Location = New System.Drawing.Point(187, 168)
        Me.Btn_Capture_Cancel.Name = "Btn_Capture_Cancel"
        Me.Btn_Capture_Cancel.Size = New System.Drawing.Size(90, 27)
        Me.Btn_Capture_Cancel.TabIndex = 1
        Me.Btn_Capture_Cancel.Text = "Cancel"
        Me.Btn_Capture_Cancel.UseVisualStyleBackColor = True
        '
        'Txt_Capture_Label
        '
        Me.Txt_Capture_Label.Location = New System.Drawing.Point(187, 72)
        Me.Txt_Capture_Label.Name = "Txt_Capture_Label"
        Me.Txt_Capture_Label.Size = New System.Drawing.Size(140, 20)
        Me.Txt_Capture_Label.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(154, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Enter a label for the thrust point"
        '
        'cmb_CaptureList
        '
        Me.cmb_CaptureList.FormattingEnabled = True
        Me.cmb_CaptureList.Location = New System.Drawing.Point(12, 71)
        Me.cmb_CaptureList.Name = "cmb_CaptureList"
        Me.cmb_CaptureList.Size = New System.Drawing.Size(140, 21)
        Me.cmb_CaptureList.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(187, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Label"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Use the following"
        '
        'frmCaptureLabel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(373, 207)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmb_CaptureList)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txt_Capture_Label)
        Me.Controls.Add(Me.Btn_Capture_Cancel)
        Me.Controls.Add(Me.Btn_Capture_OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCaptureLabel"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Capture Label"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btn_Capture_OK As System.Windows.Forms.Button
    Friend WithEvents Btn_Capture_Cancel As System.Windows.Forms.Button
    Friend WithEvents Txt_Capture_Label As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmb_CaptureList As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
