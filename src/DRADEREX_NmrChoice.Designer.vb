<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_NmrChoice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DRADEREX_NmrChoice_Reading = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'DRADEREX_NmrChoice_Reading
        '
        Me.DRADEREX_NmrChoice_Reading.AutoSize = True
        Me.DRADEREX_NmrChoice_Reading.Location = New System.Drawing.Point(12, 12)
        Me.DRADEREX_NmrChoice_Reading.Name = "DRADEREX_NmrChoice_Reading"
        '
        'DRADEREX_NmrChoice
        '
        Me.ClientSize = New System.Drawing.Size(300, 120)
        Me.Controls.Add(Me.DRADEREX_NmrChoice_Reading)
        Me.Name = "DRADEREX_NmrChoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reading"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DRADEREX_NmrChoice_Reading As System.Windows.Forms.Label
End Class
