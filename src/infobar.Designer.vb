<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class infobar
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
        Me.metin = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'metin
        '
        Me.metin.BackColor = System.Drawing.SystemColors.Control
        Me.metin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.metin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.metin.Location = New System.Drawing.Point(8, 8)
        Me.metin.Name = "metin"
        Me.metin.ReadOnly = True
        Me.metin.Size = New System.Drawing.Size(378, 180)
        Me.metin.TabIndex = 0
        Me.metin.TabStop = False
        Me.metin.Text = ""
        '
        'infobar
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(394, 196)
        Me.Controls.Add(Me.metin)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "infobar"
        Me.Padding = New System.Windows.Forms.Padding(8)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents metin As System.Windows.Forms.RichTextBox
End Class
