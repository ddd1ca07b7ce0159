<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEngineDiagram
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEngineDiagram))
        Me.Picbx_EngineStations = New System.Windows.Forms.PictureBox()
        CType(Me.Picbx_EngineStations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Picbx_EngineStations
        '
        Me.Picbx_EngineStations.Image = My.Resources.Resources.Turbojet_Stations
        Me.Picbx_EngineStations.InitialImage = My.Resources.Resources.Turbojet_Stations
        Me.Picbx_EngineStations.Location = New System.Drawing.Point(12, 12)
        Me.Picbx_EngineStations.Name = "Picbx_EngineStations"
        Me.Picbx_EngineStations.Size = New System.Drawing.Size(650, 340)
        Me.Picbx_EngineStations.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picbx_EngineStations.TabIndex = 0
        Me.Picbx_EngineStations.TabStop = False
        '
        'frmEngineDiagram
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 367)
        Me.Controls.Add(Me.Picbx_EngineStations)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEngineDiagram"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Engine Stations"
        CType(Me.Picbx_EngineStations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Picbx_EngineStations As System.Windows.Forms.PictureBox
End Class
