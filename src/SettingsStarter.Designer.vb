<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsStarter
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
        Me.setlog = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'setlog
        '
        Me.setlog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.setlog.Multiline = True
        Me.setlog.Name = "setlog"
        Me.setlog.ReadOnly = True
        Me.setlog.ScrollBars = System.Windows.Forms.ScrollBars.Both
        '
        'SettingsStarter
        '
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.setlog)
        Me.Name = "SettingsStarter"
        Me.Text = "SettingsStarter"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents setlog As System.Windows.Forms.TextBox
End Class
