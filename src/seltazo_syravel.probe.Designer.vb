<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class probe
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
        Me.components = New System.ComponentModel.Container
        Me.image_bos = New System.Windows.Forms.ImageList(Me.components)
        Me.zaman = New System.Windows.Forms.Timer(Me.components)
        Me.liste = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.SuspendLayout()
        '
        'image_bos
        '
        Me.image_bos.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.image_bos.ImageSize = New System.Drawing.Size(1, 16)
        Me.image_bos.TransparentColor = System.Drawing.Color.Transparent
        '
        'zaman
        '
        Me.zaman.Interval = 5000
        '
        'liste
        '
        Me.liste.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.liste.Dock = System.Windows.Forms.DockStyle.Fill
        Me.liste.FullRowSelect = True
        Me.liste.GridLines = True
        Me.liste.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.liste.Location = New System.Drawing.Point(0, 0)
        Me.liste.Name = "liste"
        Me.liste.Size = New System.Drawing.Size(608, 600)
        Me.liste.SmallImageList = Me.image_bos
        Me.liste.TabIndex = 130
        Me.liste.UseCompatibleStateImageBehavior = False
        Me.liste.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 250
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Width = 120
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Width = 120
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Width = 85
        '
        'probe
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(608, 600)
        Me.Controls.Add(Me.liste)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "probe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Probe [Beta]"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents image_bos As System.Windows.Forms.ImageList
    Friend WithEvents zaman As System.Windows.Forms.Timer
    Friend WithEvents liste As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
End Class
