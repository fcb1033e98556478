<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class proxy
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
        Me.port = New System.Windows.Forms.NumericUpDown()
        Me.port_l = New System.Windows.Forms.Label()
        Me.sunucu_l = New System.Windows.Forms.Label()
        Me.sunucu = New System.Windows.Forms.TextBox()
        Me.local = New System.Windows.Forms.CheckBox()
        Me.kaydet = New System.Windows.Forms.Button()
        Me.kapat = New System.Windows.Forms.Button()
        Me.login_l = New System.Windows.Forms.Label()
        Me.ad = New System.Windows.Forms.TextBox()
        Me.parola = New System.Windows.Forms.TextBox()
        CType(Me.port, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'port
        '
        Me.port.Location = New System.Drawing.Point(101, 41)
        Me.port.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.port.Name = "port"
        Me.port.Size = New System.Drawing.Size(52, 23)
        Me.port.TabIndex = 19
        Me.port.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'port_l
        '
        Me.port_l.AutoSize = True
        Me.port_l.Location = New System.Drawing.Point(12, 43)
        Me.port_l.Name = "port_l"
        Me.port_l.Size = New System.Drawing.Size(12, 15)
        Me.port_l.TabIndex = 21
        Me.port_l.Text = "-"
        '
        'sunucu_l
        '
        Me.sunucu_l.AutoSize = True
        Me.sunucu_l.Location = New System.Drawing.Point(12, 15)
        Me.sunucu_l.Name = "sunucu_l"
        Me.sunucu_l.Size = New System.Drawing.Size(12, 15)
        Me.sunucu_l.TabIndex = 20
        Me.sunucu_l.Text = "-"
        '
        'sunucu
        '
        Me.sunucu.Location = New System.Drawing.Point(101, 12)
        Me.sunucu.Name = "sunucu"
        Me.sunucu.Size = New System.Drawing.Size(231, 23)
        Me.sunucu.TabIndex = 18
        '
        'local
        '
        Me.local.AutoSize = True
        Me.local.Location = New System.Drawing.Point(159, 42)
        Me.local.Name = "local"
        Me.local.Size = New System.Drawing.Size(31, 19)
        Me.local.TabIndex = 22
        Me.local.Text = "-"
        Me.local.UseVisualStyleBackColor = True
        '
        'kaydet
        '
        Me.kaydet.Location = New System.Drawing.Point(196, 105)
        Me.kaydet.Name = "kaydet"
        Me.kaydet.Size = New System.Drawing.Size(65, 23)
        Me.kaydet.TabIndex = 23
        Me.kaydet.Text = "-"
        Me.kaydet.UseVisualStyleBackColor = True
        '
        'kapat
        '
        Me.kapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.kapat.Location = New System.Drawing.Point(267, 105)
        Me.kapat.Name = "kapat"
        Me.kapat.Size = New System.Drawing.Size(65, 23)
        Me.kapat.TabIndex = 24
        Me.kapat.Text = "-"
        Me.kapat.UseVisualStyleBackColor = True
        '
        'login_l
        '
        Me.login_l.AutoSize = True
        Me.login_l.Location = New System.Drawing.Point(12, 73)
        Me.login_l.Name = "login_l"
        Me.login_l.Size = New System.Drawing.Size(12, 15)
        Me.login_l.TabIndex = 26
        Me.login_l.Text = "-"
        '
        'ad
        '
        Me.ad.Location = New System.Drawing.Point(101, 70)
        Me.ad.Name = "ad"
        Me.ad.Size = New System.Drawing.Size(113, 23)
        Me.ad.TabIndex = 25
        '
        'parola
        '
        Me.parola.Location = New System.Drawing.Point(219, 70)
        Me.parola.Name = "parola"
        Me.parola.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.parola.Size = New System.Drawing.Size(113, 23)
        Me.parola.TabIndex = 28
        '
        'proxy
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CancelButton = Me.kapat
        Me.ClientSize = New System.Drawing.Size(344, 140)
        Me.Controls.Add(Me.parola)
        Me.Controls.Add(Me.login_l)
        Me.Controls.Add(Me.ad)
        Me.Controls.Add(Me.kaydet)
        Me.Controls.Add(Me.kapat)
        Me.Controls.Add(Me.local)
        Me.Controls.Add(Me.port)
        Me.Controls.Add(Me.port_l)
        Me.Controls.Add(Me.sunucu_l)
        Me.Controls.Add(Me.sunucu)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "proxy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.port, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents port As System.Windows.Forms.NumericUpDown
    Friend WithEvents port_l As System.Windows.Forms.Label
    Friend WithEvents sunucu_l As System.Windows.Forms.Label
    Friend WithEvents sunucu As System.Windows.Forms.TextBox
    Friend WithEvents local As System.Windows.Forms.CheckBox
    Friend WithEvents kaydet As System.Windows.Forms.Button
    Friend WithEvents kapat As System.Windows.Forms.Button
    Friend WithEvents login_l As System.Windows.Forms.Label
    Friend WithEvents ad As System.Windows.Forms.TextBox
    Friend WithEvents parola As System.Windows.Forms.TextBox
End Class
