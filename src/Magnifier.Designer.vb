Partial Class Magnifier
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents stbMagnifier As System.Windows.Forms.StatusBar
    Friend WithEvents vsbMagnifier As System.Windows.Forms.VScrollBar
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents itmNormal As System.Windows.Forms.MenuItem
    Friend WithEvents itmGrayScale As System.Windows.Forms.MenuItem
    Friend WithEvents itmInvertColors As System.Windows.Forms.MenuItem
    Friend WithEvents itmExit As System.Windows.Forms.MenuItem
    Friend WithEvents tmrUpdate As System.Windows.Forms.Timer
    Friend WithEvents tmrRepaint As System.Windows.Forms.Timer
    Friend WithEvents mnuMagnifier As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Magnifier))
        Me.stbMagnifier = New System.Windows.Forms.StatusBar()
        Me.vsbMagnifier = New System.Windows.Forms.VScrollBar()
        Me.tmrRepaint = New System.Windows.Forms.Timer(Me.components)
        Me.mnuMagnifier = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.itmNormal = New System.Windows.Forms.MenuItem()
        Me.itmGrayScale = New System.Windows.Forms.MenuItem()
        Me.itmInvertColors = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.itmExit = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.tmrUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'stbMagnifier
        '
        Me.stbMagnifier.Location = New System.Drawing.Point(0, 236)
        Me.stbMagnifier.Name = "stbMagnifier"
        Me.stbMagnifier.Size = New System.Drawing.Size(292, 22)
        Me.stbMagnifier.TabIndex = 0
        '
        'vsbMagnifier
        '
        Me.vsbMagnifier.Dock = System.Windows.Forms.DockStyle.Right
        Me.vsbMagnifier.LargeChange = 1
        Me.vsbMagnifier.Location = New System.Drawing.Point(276, 0)
        Me.vsbMagnifier.Minimum = 1
        Me.vsbMagnifier.Name = "vsbMagnifier"
        Me.vsbMagnifier.Size = New System.Drawing.Size(16, 236)
        Me.vsbMagnifier.TabIndex = 1
        Me.vsbMagnifier.Value = 50
        '
        'tmrRepaint
        '
        Me.tmrRepaint.Enabled = True
        '
        'mnuMagnifier
        '
        Me.mnuMagnifier.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.itmNormal, Me.itmGrayScale, Me.itmInvertColors, Me.MenuItem4, Me.itmExit})
        Me.MenuItem1.Text = "&Settings"
        '
        'itmNormal
        '
        Me.itmNormal.Checked = True
        Me.itmNormal.Index = 0
        Me.itmNormal.Text = "&Normal"
        '
        'itmGrayScale
        '
        Me.itmGrayScale.Index = 1
        Me.itmGrayScale.Text = "&Grayscale"
        '
        'itmInvertColors
        '
        Me.itmInvertColors.Index = 2
        Me.itmInvertColors.Text = "&Invert Colors"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Text = "-"
        '
        'itmExit
        '
        Me.itmExit.Index = 4
        Me.itmExit.Text = "E&xit"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3})
        Me.MenuItem2.Text = "Use the Scrollbar to Control Zoom Level"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        Me.MenuItem3.Text = "AIM: melnefen"
        '
        'Magnifier
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 258)
        Me.Controls.Add(Me.vsbMagnifier)
        Me.Controls.Add(Me.stbMagnifier)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.mnuMagnifier
        Me.MinimizeBox = False
        Me.Name = "Magnifier"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Magnifier"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

End Class
