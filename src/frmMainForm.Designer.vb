<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainForm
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
		Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
		Me.MenuModelCalCulating = New System.Windows.Forms.ToolStripMenuItem()
		Me.MenuGeneralSimulationOption = New System.Windows.Forms.ToolStripMenuItem()
		Me.MenuSchedules = New System.Windows.Forms.ToolStripMenuItem()
		Me.MenuStrVentFireWhatIf = New System.Windows.Forms.ToolStripMenuItem()
		Me.MenuStrShowPlugFlow = New System.Windows.Forms.ToolStripMenuItem()
		Me.MenuMoreOptions = New System.Windows.Forms.ToolStripMenuItem()
		Me.MenuConnectTocurrent = New System.Windows.Forms.ToolStripMenuItem()
		Me.MenuAddPhysicalRoom = New System.Windows.Forms.ToolStripMenuItem()
		Me.MenuEditing = New System.Windows.Forms.ToolStripMenuItem()
		Me.MenuEditingCopy = New System.Windows.Forms.ToolStripMenuItem()
		Me.MenuEditingPaste = New System.Windows.Forms.ToolStripMenuItem()
		Me.MenuViewInformation = New System.Windows.Forms.ToolStripMenuItem()
		Me.MenuEditWindow = New System.Windows.Forms.ToolStripMenuItem()
		Me.DockPanel1 = New WeifenLuo.WinFormsUI.Docking.DockPanel()
		Me.MenuStrip1.SuspendLayout()
		Me.SuspendLayout()
		'
		'MenuStrip1
		'
		Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuModelCalCulating, Me.MenuMoreOptions, Me.MenuEditing, Me.MenuViewInformation})
		Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.MenuStrip1.Name = "MenuStrip1"
		Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
		Me.MenuStrip1.TabIndex = 0
		'
		'MenuModelCalCulating
		'
		Me.MenuModelCalCulating.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuGeneralSimulationOption, Me.MenuSchedules, Me.MenuStrVentFireWhatIf, Me.MenuStrShowPlugFlow})
		Me.MenuModelCalCulating.Name = "MenuModelCalCulating"
		Me.MenuModelCalCulating.Text = "Model Calculating"
		'
		'MenuGeneralSimulationOption
		'
		Me.MenuGeneralSimulationOption.Name = "MenuGeneralSimulationOption"
		Me.MenuGeneralSimulationOption.Text = "General Simulation Option"
		'
		'MenuSchedules
		'
		Me.MenuSchedules.Name = "MenuSchedules"
		Me.MenuSchedules.Text = "Schedules"
		'
		'MenuStrVentFireWhatIf
		'
		Me.MenuStrVentFireWhatIf.Name = "MenuStrVentFireWhatIf"
		Me.MenuStrVentFireWhatIf.Text = "VentFire What If"
		'
		'MenuStrShowPlugFlow
		'
		Me.MenuStrShowPlugFlow.Name = "MenuStrShowPlugFlow"
		Me.MenuStrShowPlugFlow.Text = "Show Plug Flow"
		'
		'MenuMoreOptions
		'
		Me.MenuMoreOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuConnectTocurrent, Me.MenuAddPhysicalRoom})
		Me.MenuMoreOptions.Name = "MenuMoreOptions"
		Me.MenuMoreOptions.Text = "More Options"
		'
		'MenuConnectTocurrent
		'
		Me.MenuConnectTocurrent.Name = "MenuConnectTocurrent"
		Me.MenuConnectTocurrent.Text = "Connect To Current"
		'
		'MenuAddPhysicalRoom
		'
		Me.MenuAddPhysicalRoom.Name = "MenuAddPhysicalRoom"
		Me.MenuAddPhysicalRoom.Text = "Add Physical Room"
		'
		'MenuEditing
		'
		Me.MenuEditing.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuEditingCopy, Me.MenuEditingPaste})
		Me.MenuEditing.Name = "MenuEditing"
		Me.MenuEditing.Text = "Editing"
		'
		'MenuEditingCopy
		'
		Me.MenuEditingCopy.Name = "MenuEditingCopy"
		Me.MenuEditingCopy.Text = "Copy"
		'
		'MenuEditingPaste
		'
		Me.MenuEditingPaste.Name = "MenuEditingPaste"
		Me.MenuEditingPaste.Text = "Paste"
		'
		'MenuViewInformation
		'
		Me.MenuViewInformation.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuEditWindow})
		Me.MenuViewInformation.Name = "MenuViewInformation"
		Me.MenuViewInformation.Text = "View Information"
		'
		'MenuEditWindow
		'
		Me.MenuEditWindow.Name = "MenuEditWindow"
		Me.MenuEditWindow.Text = "Edit Window"
		'
		'DockPanel1
		'
		Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.DockPanel1.Location = New System.Drawing.Point(0, 24)
		Me.DockPanel1.Name = "DockPanel1"
		Me.DockPanel1.Size = New System.Drawing.Size(1024, 616)
		Me.DockPanel1.TabIndex = 1
		Me.DockPanel1.Theme = New PlainDockTheme()
		'
		'frmMainForm
		'
		Me.ClientSize = New System.Drawing.Size(1024, 640)
		Me.Controls.Add(Me.DockPanel1)
		Me.Controls.Add(Me.MenuStrip1)
		Me.MainMenuStrip = Me.MenuStrip1
		Me.Name = "frmMainForm"
		Me.Text = "Main Window"
		Me.MenuStrip1.ResumeLayout(False)
		Me.MenuStrip1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

	Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
	Friend WithEvents MenuModelCalCulating As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MenuGeneralSimulationOption As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MenuSchedules As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MenuStrVentFireWhatIf As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MenuStrShowPlugFlow As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MenuMoreOptions As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MenuConnectTocurrent As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MenuAddPhysicalRoom As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MenuEditing As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MenuEditingCopy As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MenuEditingPaste As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MenuViewInformation As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MenuEditWindow As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DockPanel1 As WeifenLuo.WinFormsUI.Docking.DockPanel
End Class
