<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class roomReportForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.roomsCrystalReportViewer = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.Rooms1 = New Ch4_Cottages_Two_Tables.Rooms
        Me.SuspendLayout()
        '
        'roomsCrystalReportViewer
        '
        Me.roomsCrystalReportViewer.ActiveViewIndex = -1
        Me.roomsCrystalReportViewer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.roomsCrystalReportViewer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.roomsCrystalReportViewer.Location = New System.Drawing.Point(-1, 1)
        Me.roomsCrystalReportViewer.Name = "roomsCrystalReportViewer"
        Me.roomsCrystalReportViewer.Size = New System.Drawing.Size(150, 150)
        Me.roomsCrystalReportViewer.TabIndex = 0
        '
        'roomReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.roomsCrystalReportViewer)
        Me.Name = "roomReportForm"
        Me.Text = "Rooms Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents roomsCrystalReportViewer As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents Rooms1 As Ch4_Cottages_Two_Tables.Rooms
End Class
