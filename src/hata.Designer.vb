<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class hata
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
        Me.detay = New System.Windows.Forms.TextBox
        Me.rapor = New System.Windows.Forms.Button
        Me.kapat = New System.Windows.Forms.Button
        Me.devam = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'detay
        '
        Me.detay.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.detay.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.detay.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.detay.Location = New System.Drawing.Point(12, 12)
        Me.detay.Multiline = True
        Me.detay.Name = "detay"
        Me.detay.ReadOnly = True
        Me.detay.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.detay.Size = New System.Drawing.Size(560, 161)
        Me.detay.TabIndex = 212
        Me.detay.TabStop = False
        '
        'rapor
        '
        Me.rapor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rapor.Location = New System.Drawing.Point(12, 179)
        Me.rapor.Name = "rapor"
        Me.rapor.Size = New System.Drawing.Size(99, 23)
        Me.rapor.TabIndex = 216
        Me.rapor.Text = "Send Report"
        Me.rapor.UseVisualStyleBackColor = True
        '
        'kapat
        '
        Me.kapat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kapat.Location = New System.Drawing.Point(368, 179)
        Me.kapat.Name = "kapat"
        Me.kapat.Size = New System.Drawing.Size(99, 23)
        Me.kapat.TabIndex = 217
        Me.kapat.Text = "Close BlackBox"
        Me.kapat.UseVisualStyleBackColor = True
        '
        'devam
        '
        Me.devam.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.devam.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.devam.Location = New System.Drawing.Point(473, 179)
        Me.devam.Name = "devam"
        Me.devam.Size = New System.Drawing.Size(99, 23)
        Me.devam.TabIndex = 218
        Me.devam.Text = "Continue"
        Me.devam.UseVisualStyleBackColor = True
        '
        'hata
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CancelButton = Me.devam
        Me.ClientSize = New System.Drawing.Size(584, 214)
        Me.Controls.Add(Me.devam)
        Me.Controls.Add(Me.kapat)
        Me.Controls.Add(Me.rapor)
        Me.Controls.Add(Me.detay)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "hata"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Application Error"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents detay As System.Windows.Forms.TextBox
    Friend WithEvents rapor As System.Windows.Forms.Button
    Friend WithEvents kapat As System.Windows.Forms.Button
    Friend WithEvents devam As System.Windows.Forms.Button
End Class
