<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BSC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BSC))
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.tabERA = New System.Windows.Forms.TabPage()
        Me.lblERA = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.boxERA = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtERA = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnCalculateERA = New System.Windows.Forms.Button()
        Me.txtInningsPitched = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtRunsAllowed = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tabAVG = New System.Windows.Forms.TabPage()
        Me.boxAVG = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAVG = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnCalculateAVG = New System.Windows.Forms.Button()
        Me.txtOfficialatBats = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtTotalHits = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tabSLG = New System.Windows.Forms.TabPage()
        Me.boxSLG = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtSLG = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnCalculateSLG = New System.Windows.Forms.Button()
        Me.txtOfficialatBats2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtTotalBases = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tabTB = New System.Windows.Forms.TabPage()
        Me.txtHomeRuns = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtTriple = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.boxTB = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtTB = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnCalculateTB = New System.Windows.Forms.Button()
        Me.txtDouble = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtSingle = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tabPCT = New System.Windows.Forms.TabPage()
        Me.boxPCT = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtPCT = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnCalculatePCT = New System.Windows.Forms.Button()
        Me.txtLost = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtWon = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.status = New System.Windows.Forms.StatusStrip()
        Me.statusCopyright = New System.Windows.Forms.ToolStripStatusLabel()
        Me.status1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.status2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.status3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.status4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.status5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblBSC = New System.Windows.Forms.Label()
        Me.tabMain.SuspendLayout()
        Me.tabERA.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.boxERA.SuspendLayout()
        Me.tabAVG.SuspendLayout()
        Me.boxAVG.SuspendLayout()
        Me.tabSLG.SuspendLayout()
        Me.boxSLG.SuspendLayout()
        Me.tabTB.SuspendLayout()
        Me.boxTB.SuspendLayout()
        Me.tabPCT.SuspendLayout()
        Me.boxPCT.SuspendLayout()
        Me.status.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabERA)
        Me.tabMain.Controls.Add(Me.tabAVG)
        Me.tabMain.Controls.Add(Me.tabSLG)
        Me.tabMain.Controls.Add(Me.tabTB)
        Me.tabMain.Controls.Add(Me.tabPCT)
        resources.ApplyResources(Me.tabMain, "tabMain")
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        '
        'tabERA
        '
        Me.tabERA.Controls.Add(Me.lblERA)
        Me.tabERA.Controls.Add(Me.GroupBox6)
        Me.tabERA.Controls.Add(Me.boxERA)
        Me.tabERA.Controls.Add(Me.txtERA)
        Me.tabERA.Controls.Add(Me.Label4)
        Me.tabERA.Controls.Add(Me.btnCalculateERA)
        Me.tabERA.Controls.Add(Me.txtInningsPitched)
        Me.tabERA.Controls.Add(Me.Label3)
        Me.tabERA.Controls.Add(Me.txtRunsAllowed)
        Me.tabERA.Controls.Add(Me.Label2)
        resources.ApplyResources(Me.tabERA, "tabERA")
        Me.tabERA.Name = "tabERA"
        Me.tabERA.UseVisualStyleBackColor = True
        '
        'lblERA
        '
        resources.ApplyResources(Me.lblERA, "lblERA")
        Me.lblERA.Name = "lblERA"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label23)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'boxERA
        '
        Me.boxERA.Controls.Add(Me.Label5)
        resources.ApplyResources(Me.boxERA, "boxERA")
        Me.boxERA.Name = "boxERA"
        Me.boxERA.TabStop = False
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'txtERA
        '
        resources.ApplyResources(Me.txtERA, "txtERA")
        Me.txtERA.Name = "txtERA"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'btnCalculateERA
        '
        resources.ApplyResources(Me.btnCalculateERA, "btnCalculateERA")
        Me.btnCalculateERA.Name = "btnCalculateERA"
        Me.btnCalculateERA.UseVisualStyleBackColor = True
        '
        'txtInningsPitched
        '
        resources.ApplyResources(Me.txtInningsPitched, "txtInningsPitched")
        Me.txtInningsPitched.Name = "txtInningsPitched"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'txtRunsAllowed
        '
        resources.ApplyResources(Me.txtRunsAllowed, "txtRunsAllowed")
        Me.txtRunsAllowed.Name = "txtRunsAllowed"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'tabAVG
        '
        Me.tabAVG.Controls.Add(Me.boxAVG)
        Me.tabAVG.Controls.Add(Me.txtAVG)
        Me.tabAVG.Controls.Add(Me.Label7)
        Me.tabAVG.Controls.Add(Me.btnCalculateAVG)
        Me.tabAVG.Controls.Add(Me.txtOfficialatBats)
        Me.tabAVG.Controls.Add(Me.Label8)
        Me.tabAVG.Controls.Add(Me.txtTotalHits)
        Me.tabAVG.Controls.Add(Me.Label9)
        resources.ApplyResources(Me.tabAVG, "tabAVG")
        Me.tabAVG.Name = "tabAVG"
        Me.tabAVG.UseVisualStyleBackColor = True
        '
        'boxAVG
        '
        Me.boxAVG.Controls.Add(Me.Label6)
        resources.ApplyResources(Me.boxAVG, "boxAVG")
        Me.boxAVG.Name = "boxAVG"
        Me.boxAVG.TabStop = False
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'txtAVG
        '
        resources.ApplyResources(Me.txtAVG, "txtAVG")
        Me.txtAVG.Name = "txtAVG"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'btnCalculateAVG
        '
        Me.btnCalculateAVG.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnCalculateAVG, "btnCalculateAVG")
        Me.btnCalculateAVG.Name = "btnCalculateAVG"
        Me.btnCalculateAVG.UseVisualStyleBackColor = True
        '
        'txtOfficialatBats
        '
        resources.ApplyResources(Me.txtOfficialatBats, "txtOfficialatBats")
        Me.txtOfficialatBats.Name = "txtOfficialatBats"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'txtTotalHits
        '
        resources.ApplyResources(Me.txtTotalHits, "txtTotalHits")
        Me.txtTotalHits.Name = "txtTotalHits"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'tabSLG
        '
        Me.tabSLG.Controls.Add(Me.boxSLG)
        Me.tabSLG.Controls.Add(Me.txtSLG)
        Me.tabSLG.Controls.Add(Me.Label11)
        Me.tabSLG.Controls.Add(Me.btnCalculateSLG)
        Me.tabSLG.Controls.Add(Me.txtOfficialatBats2)
        Me.tabSLG.Controls.Add(Me.Label12)
        Me.tabSLG.Controls.Add(Me.txtTotalBases)
        Me.tabSLG.Controls.Add(Me.Label13)
        resources.ApplyResources(Me.tabSLG, "tabSLG")
        Me.tabSLG.Name = "tabSLG"
        Me.tabSLG.UseVisualStyleBackColor = True
        '
        'boxSLG
        '
        Me.boxSLG.Controls.Add(Me.Label10)
        resources.ApplyResources(Me.boxSLG, "boxSLG")
        Me.boxSLG.Name = "boxSLG"
        Me.boxSLG.TabStop = False
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'txtSLG
        '
        resources.ApplyResources(Me.txtSLG, "txtSLG")
        Me.txtSLG.Name = "txtSLG"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'btnCalculateSLG
        '
        resources.ApplyResources(Me.btnCalculateSLG, "btnCalculateSLG")
        Me.btnCalculateSLG.Name = "btnCalculateSLG"
        Me.btnCalculateSLG.UseVisualStyleBackColor = True
        '
        'txtOfficialatBats2
        '
        resources.ApplyResources(Me.txtOfficialatBats2, "txtOfficialatBats2")
        Me.txtOfficialatBats2.Name = "txtOfficialatBats2"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'txtTotalBases
        '
        resources.ApplyResources(Me.txtTotalBases, "txtTotalBases")
        Me.txtTotalBases.Name = "txtTotalBases"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'tabTB
        '
        Me.tabTB.Controls.Add(Me.txtHomeRuns)
        Me.tabTB.Controls.Add(Me.Label29)
        Me.tabTB.Controls.Add(Me.txtTriple)
        Me.tabTB.Controls.Add(Me.Label22)
        Me.tabTB.Controls.Add(Me.boxTB)
        Me.tabTB.Controls.Add(Me.txtTB)
        Me.tabTB.Controls.Add(Me.Label15)
        Me.tabTB.Controls.Add(Me.btnCalculateTB)
        Me.tabTB.Controls.Add(Me.txtDouble)
        Me.tabTB.Controls.Add(Me.Label16)
        Me.tabTB.Controls.Add(Me.txtSingle)
        Me.tabTB.Controls.Add(Me.Label17)
        resources.ApplyResources(Me.tabTB, "tabTB")
        Me.tabTB.Name = "tabTB"
        Me.tabTB.UseVisualStyleBackColor = True
        '
        'txtHomeRuns
        '
        resources.ApplyResources(Me.txtHomeRuns, "txtHomeRuns")
        Me.txtHomeRuns.Name = "txtHomeRuns"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'txtTriple
        '
        resources.ApplyResources(Me.txtTriple, "txtTriple")
        Me.txtTriple.Name = "txtTriple"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'boxTB
        '
        Me.boxTB.Controls.Add(Me.Label14)
        resources.ApplyResources(Me.boxTB, "boxTB")
        Me.boxTB.Name = "boxTB"
        Me.boxTB.TabStop = False
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'txtTB
        '
        resources.ApplyResources(Me.txtTB, "txtTB")
        Me.txtTB.Name = "txtTB"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'btnCalculateTB
        '
        resources.ApplyResources(Me.btnCalculateTB, "btnCalculateTB")
        Me.btnCalculateTB.Name = "btnCalculateTB"
        Me.btnCalculateTB.UseVisualStyleBackColor = True
        '
        'txtDouble
        '
        resources.ApplyResources(Me.txtDouble, "txtDouble")
        Me.txtDouble.Name = "txtDouble"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'txtSingle
        '
        resources.ApplyResources(Me.txtSingle, "txtSingle")
        Me.txtSingle.Name = "txtSingle"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'tabPCT
        '
        Me.tabPCT.Controls.Add(Me.boxPCT)
        Me.tabPCT.Controls.Add(Me.txtPCT)
        Me.tabPCT.Controls.Add(Me.Label19)
        Me.tabPCT.Controls.Add(Me.btnCalculatePCT)
        Me.tabPCT.Controls.Add(Me.txtLost)
        Me.tabPCT.Controls.Add(Me.Label20)
        Me.tabPCT.Controls.Add(Me.txtWon)
        Me.tabPCT.Controls.Add(Me.Label21)
        resources.ApplyResources(Me.tabPCT, "tabPCT")
        Me.tabPCT.Name = "tabPCT"
        Me.tabPCT.UseVisualStyleBackColor = True
        '
        'boxPCT
        '
        Me.boxPCT.Controls.Add(Me.Label18)
        resources.ApplyResources(Me.boxPCT, "boxPCT")
        Me.boxPCT.Name = "boxPCT"
        Me.boxPCT.TabStop = False
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'txtPCT
        '
        resources.ApplyResources(Me.txtPCT, "txtPCT")
        Me.txtPCT.Name = "txtPCT"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'btnCalculatePCT
        '
        resources.ApplyResources(Me.btnCalculatePCT, "btnCalculatePCT")
        Me.btnCalculatePCT.Name = "btnCalculatePCT"
        Me.btnCalculatePCT.UseVisualStyleBackColor = True
        '
        'txtLost
        '
        resources.ApplyResources(Me.txtLost, "txtLost")
        Me.txtLost.Name = "txtLost"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'txtWon
        '
        resources.ApplyResources(Me.txtWon, "txtWon")
        Me.txtWon.Name = "txtWon"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'status
        '
        Me.status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statusCopyright, Me.status1, Me.status2, Me.status3, Me.status4, Me.status5})
        resources.ApplyResources(Me.status, "status")
        Me.status.Name = "status"
        '
        'statusCopyright
        '
        resources.ApplyResources(Me.statusCopyright, "statusCopyright")
        Me.statusCopyright.Name = "statusCopyright"
        '
        'status1
        '
        Me.status1.AutoToolTip = True
        Me.status1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.status1.Name = "status1"
        resources.ApplyResources(Me.status1, "status1")
        '
        'status2
        '
        Me.status2.AutoToolTip = True
        Me.status2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.status2.Name = "status2"
        resources.ApplyResources(Me.status2, "status2")
        '
        'status3
        '
        Me.status3.AutoToolTip = True
        Me.status3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.status3.Name = "status3"
        resources.ApplyResources(Me.status3, "status3")
        '
        'status4
        '
        Me.status4.AutoToolTip = True
        Me.status4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.status4.Name = "status4"
        resources.ApplyResources(Me.status4, "status4")
        '
        'status5
        '
        Me.status5.AutoToolTip = True
        Me.status5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.status5.Name = "status5"
        resources.ApplyResources(Me.status5, "status5")
        '
        'lblBSC
        '
        resources.ApplyResources(Me.lblBSC, "lblBSC")
        Me.lblBSC.Name = "lblBSC"
        '
        'BSC
        '
        Me.AllowDrop = True
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblBSC)
        Me.Controls.Add(Me.status)
        Me.Controls.Add(Me.tabMain)
        Me.Name = "BSC"
        Me.tabMain.ResumeLayout(False)
        Me.tabERA.ResumeLayout(False)
        Me.tabERA.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.boxERA.ResumeLayout(False)
        Me.tabAVG.ResumeLayout(False)
        Me.tabAVG.PerformLayout()
        Me.boxAVG.ResumeLayout(False)
        Me.tabSLG.ResumeLayout(False)
        Me.tabSLG.PerformLayout()
        Me.boxSLG.ResumeLayout(False)
        Me.tabTB.ResumeLayout(False)
        Me.tabTB.PerformLayout()
        Me.boxTB.ResumeLayout(False)
        Me.tabPCT.ResumeLayout(False)
        Me.tabPCT.PerformLayout()
        Me.boxPCT.ResumeLayout(False)
        Me.status.ResumeLayout(False)
        Me.status.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabERA As System.Windows.Forms.TabPage
    Friend WithEvents tabAVG As System.Windows.Forms.TabPage
    Friend WithEvents status As System.Windows.Forms.StatusStrip
    Friend WithEvents statusCopyright As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tabSLG As System.Windows.Forms.TabPage
    Friend WithEvents tabTB As System.Windows.Forms.TabPage
    Friend WithEvents tabPCT As System.Windows.Forms.TabPage
    Friend WithEvents lblBSC As System.Windows.Forms.Label
    Friend WithEvents boxERA As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtERA As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnCalculateERA As System.Windows.Forms.Button
    Friend WithEvents txtInningsPitched As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtRunsAllowed As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents boxAVG As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAVG As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnCalculateAVG As System.Windows.Forms.Button
    Friend WithEvents txtOfficialatBats As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtTotalHits As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents boxSLG As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtSLG As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnCalculateSLG As System.Windows.Forms.Button
    Friend WithEvents txtOfficialatBats2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtTotalBases As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents boxTB As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtTB As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnCalculateTB As System.Windows.Forms.Button
    Friend WithEvents txtDouble As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtSingle As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents boxPCT As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtPCT As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents btnCalculatePCT As System.Windows.Forms.Button
    Friend WithEvents txtLost As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtWon As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtTriple As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtHomeRuns As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblERA As System.Windows.Forms.Label
    Friend WithEvents status1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents status2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents status3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents status4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents status5 As System.Windows.Forms.ToolStripStatusLabel

End Class
