<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RPS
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RPS))
        Me.PScissor = New System.Windows.Forms.RadioButton
        Me.PRock = New System.Windows.Forms.RadioButton
        Me.PPaper = New System.Windows.Forms.RadioButton
        Me.GUrHand = New System.Windows.Forms.GroupBox
        Me.GCompHand = New System.Windows.Forms.GroupBox
        Me.CScissor = New System.Windows.Forms.RadioButton
        Me.CRock = New System.Windows.Forms.RadioButton
        Me.CPaper = New System.Windows.Forms.RadioButton
        Me.BtnPlay = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.Button1 = New System.Windows.Forms.Button
        Me.GUrHand.SuspendLayout()
        Me.GCompHand.SuspendLayout()
        Me.SuspendLayout()
        '
        'PScissor
        '
        Me.PScissor.Location = New System.Drawing.Point(16, 24)
        Me.PScissor.Name = "PScissor"
        Me.PScissor.Size = New System.Drawing.Size(104, 24)
        Me.PScissor.TabIndex = 0
        Me.PScissor.Text = "Scissor"
        '
        'PRock
        '
        Me.PRock.Location = New System.Drawing.Point(16, 56)
        Me.PRock.Name = "PRock"
        Me.PRock.Size = New System.Drawing.Size(104, 24)
        Me.PRock.TabIndex = 1
        Me.PRock.Text = "Rock"
        '
        'PPaper
        '
        Me.PPaper.Location = New System.Drawing.Point(16, 88)
        Me.PPaper.Name = "PPaper"
        Me.PPaper.Size = New System.Drawing.Size(104, 24)
        Me.PPaper.TabIndex = 2
        Me.PPaper.Text = "Paper"
        '
        'GUrHand
        '
        Me.GUrHand.Controls.Add(Me.PScissor)
        Me.GUrHand.Controls.Add(Me.PRock)
        Me.GUrHand.Controls.Add(Me.PPaper)
        Me.GUrHand.Location = New System.Drawing.Point(10, 9)
        Me.GUrHand.Name = "GUrHand"
        Me.GUrHand.Size = New System.Drawing.Size(128, 120)
        Me.GUrHand.TabIndex = 3
        Me.GUrHand.TabStop = False
        Me.GUrHand.Text = "Your Choice"
        '
        'GCompHand
        '
        Me.GCompHand.Controls.Add(Me.CScissor)
        Me.GCompHand.Controls.Add(Me.CRock)
        Me.GCompHand.Controls.Add(Me.CPaper)
        Me.GCompHand.Location = New System.Drawing.Point(169, 9)
        Me.GCompHand.Name = "GCompHand"
        Me.GCompHand.Size = New System.Drawing.Size(128, 120)
        Me.GCompHand.TabIndex = 4
        Me.GCompHand.TabStop = False
        Me.GCompHand.Text = "Computer Choice"
        '
        'CScissor
        '
        Me.CScissor.Location = New System.Drawing.Point(16, 24)
        Me.CScissor.Name = "CScissor"
        Me.CScissor.Size = New System.Drawing.Size(104, 24)
        Me.CScissor.TabIndex = 0
        Me.CScissor.Text = "Scissor"
        '
        'CRock
        '
        Me.CRock.Location = New System.Drawing.Point(16, 56)
        Me.CRock.Name = "CRock"
        Me.CRock.Size = New System.Drawing.Size(104, 24)
        Me.CRock.TabIndex = 1
        Me.CRock.Text = "Rock"
        '
        'CPaper
        '
        Me.CPaper.Location = New System.Drawing.Point(16, 88)
        Me.CPaper.Name = "CPaper"
        Me.CPaper.Size = New System.Drawing.Size(104, 24)
        Me.CPaper.TabIndex = 2
        Me.CPaper.Text = "Paper"
        '
        'BtnPlay
        '
        Me.BtnPlay.Location = New System.Drawing.Point(117, 142)
        Me.BtnPlay.Name = "BtnPlay"
        Me.BtnPlay.Size = New System.Drawing.Size(75, 23)
        Me.BtnPlay.TabIndex = 5
        Me.BtnPlay.Text = "Play"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(0, 376)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(8, 24)
        Me.CheckBox1.TabIndex = 6
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(27, 196)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(72, 14)
        Me.TextBox1.TabIndex = 7
        Me.TextBox1.Text = "0"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(115, 196)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(72, 14)
        Me.TextBox2.TabIndex = 8
        Me.TextBox2.Text = "0"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Location = New System.Drawing.Point(203, 196)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(72, 14)
        Me.TextBox3.TabIndex = 9
        Me.TextBox3.Text = "0"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(28, 175)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 23)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Win"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(116, 175)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 23)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Lose"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(204, 175)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 23)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Tie"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2})
        Me.MenuItem1.Text = "&Game"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "&Clear Scores"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(222, 216)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RPS
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(307, 247)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.BtnPlay)
        Me.Controls.Add(Me.GCompHand)
        Me.Controls.Add(Me.GUrHand)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "RPS"
        Me.Text = "Rock Paper Scissor"
        Me.GUrHand.ResumeLayout(False)
        Me.GCompHand.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PScissor As System.Windows.Forms.RadioButton
    Friend WithEvents PRock As System.Windows.Forms.RadioButton
    Friend WithEvents PPaper As System.Windows.Forms.RadioButton
    Friend WithEvents GUrHand As System.Windows.Forms.GroupBox
    Friend WithEvents GCompHand As System.Windows.Forms.GroupBox
    Friend WithEvents CScissor As System.Windows.Forms.RadioButton
    Friend WithEvents CRock As System.Windows.Forms.RadioButton
    Friend WithEvents CPaper As System.Windows.Forms.RadioButton
    Friend WithEvents BtnPlay As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
End Class
