<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_NmrMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DRADEREX_NmrMain_FileData = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'DRADEREX_NmrMain_FileData
        '
        Me.DRADEREX_NmrMain_FileData.Location = New System.Drawing.Point(12, 12)
        Me.DRADEREX_NmrMain_FileData.Name = "DRADEREX_NmrMain_FileData"
        Me.DRADEREX_NmrMain_FileData.Size = New System.Drawing.Size(200, 23)
        Me.DRADEREX_NmrMain_FileData.TabIndex = 0
        Me.DRADEREX_NmrMain_FileData.Text = "Choose name from file"
        '
        'DRADEREX_NmrMain
        '
        Me.ClientSize = New System.Drawing.Size(224, 47)
        Me.Controls.Add(Me.DRADEREX_NmrMain_FileData)
        Me.Name = "DRADEREX_NmrMain"
        Me.Text = "LanriRex"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DRADEREX_NmrMain_FileData As System.Windows.Forms.Button
End Class
