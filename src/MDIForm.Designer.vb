<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIForm))
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.mnuLblMain = New System.Windows.Forms.ToolStripLabel()
        Me.mnuSepMain2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuBtnMain = New System.Windows.Forms.ToolStripButton()
        Me.mnuImportFile = New System.Windows.Forms.ToolStripButton()
        Me.mnuPreferences = New System.Windows.Forms.ToolStripButton()
        Me.mnuSepMain = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuChooseCriteria = New System.Windows.Forms.ToolStripButton()
        Me.mnuSingleRecView = New System.Windows.Forms.ToolStripButton()
        Me.mnuDatagrid = New System.Windows.Forms.ToolStripButton()
        Me.mnuSepPrint = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPrint = New System.Windows.Forms.ToolStripButton()
        Me.mnuUtilities = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolStrip.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip
        '
        Me.ToolStrip.AutoSize = False
        Me.ToolStrip.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLblMain, Me.mnuSepMain2, Me.mnuBtnMain, Me.mnuImportFile, Me.mnuPreferences, Me.mnuSepMain, Me.mnuChooseCriteria, Me.mnuSingleRecView, Me.mnuDatagrid, Me.mnuSepPrint, Me.mnuPrint, Me.mnuUtilities})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(75, 559)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'mnuLblMain
        '
        Me.mnuLblMain.Name = "mnuLblMain"
        Me.mnuLblMain.Size = New System.Drawing.Size(73, 15)
        Me.mnuLblMain.Text = "Main Menu"
        '
        'mnuSepMain2
        '
        Me.mnuSepMain2.Name = "mnuSepMain2"
        Me.mnuSepMain2.Size = New System.Drawing.Size(73, 6)
        '
        'mnuBtnMain
        '
        Me.mnuBtnMain.Image = CType(resources.GetObject("mnuBtnMain.Image"), System.Drawing.Image)
        Me.mnuBtnMain.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuBtnMain.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuBtnMain.Name = "mnuBtnMain"
        Me.mnuBtnMain.Size = New System.Drawing.Size(73, 51)
        Me.mnuBtnMain.Text = "Home"
        Me.mnuBtnMain.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'mnuImportFile
        '
        Me.mnuImportFile.Image = CType(resources.GetObject("mnuImportFile.Image"), System.Drawing.Image)
        Me.mnuImportFile.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuImportFile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuImportFile.Name = "mnuImportFile"
        Me.mnuImportFile.Size = New System.Drawing.Size(73, 51)
        Me.mnuImportFile.Text = "Import"
        Me.mnuImportFile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'mnuPreferences
        '
        Me.mnuPreferences.Image = CType(resources.GetObject("mnuPreferences.Image"), System.Drawing.Image)
        Me.mnuPreferences.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuPreferences.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPreferences.Name = "mnuPreferences"
        Me.mnuPreferences.Size = New System.Drawing.Size(73, 51)
        Me.mnuPreferences.Text = "Prefs"
        Me.mnuPreferences.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.mnuPreferences.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'mnuSepMain
        '
        Me.mnuSepMain.Name = "mnuSepMain"
        Me.mnuSepMain.Size = New System.Drawing.Size(73, 6)
        '
        'mnuChooseCriteria
        '
        Me.mnuChooseCriteria.Image = CType(resources.GetObject("mnuChooseCriteria.Image"), System.Drawing.Image)
        Me.mnuChooseCriteria.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuChooseCriteria.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuChooseCriteria.Name = "mnuChooseCriteria"
        Me.mnuChooseCriteria.Size = New System.Drawing.Size(73, 51)
        Me.mnuChooseCriteria.Text = "Criteria"
        Me.mnuChooseCriteria.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'mnuSingleRecView
        '
        Me.mnuSingleRecView.Image = CType(resources.GetObject("mnuSingleRecView.Image"), System.Drawing.Image)
        Me.mnuSingleRecView.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuSingleRecView.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.mnuSingleRecView.Name = "mnuSingleRecView"
        Me.mnuSingleRecView.Size = New System.Drawing.Size(73, 51)
        Me.mnuSingleRecView.Text = "Rec. View"
        Me.mnuSingleRecView.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.mnuSingleRecView.ToolTipText = "Single Record View"
        '
        'mnuDatagrid
        '
        Me.mnuDatagrid.Image = CType(resources.GetObject("mnuDatagrid.Image"), System.Drawing.Image)
        Me.mnuDatagrid.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuDatagrid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuDatagrid.Name = "mnuDatagrid"
        Me.mnuDatagrid.Size = New System.Drawing.Size(73, 51)
        Me.mnuDatagrid.Text = "Datagrid"
        Me.mnuDatagrid.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'mnuSepPrint
        '
        Me.mnuSepPrint.Name = "mnuSepPrint"
        Me.mnuSepPrint.Size = New System.Drawing.Size(73, 6)
        '
        'mnuPrint
        '
        Me.mnuPrint.Image = CType(resources.GetObject("mnuPrint.Image"), System.Drawing.Image)
        Me.mnuPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(73, 51)
        Me.mnuPrint.Text = "Print Menu"
        Me.mnuPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'mnuUtilities
        '
        Me.mnuUtilities.Image = CType(resources.GetObject("mnuUtilities.Image"), System.Drawing.Image)
        Me.mnuUtilities.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuUtilities.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuUtilities.Name = "mnuUtilities"
        Me.mnuUtilities.Size = New System.Drawing.Size(73, 51)
        Me.mnuUtilities.Text = "Utilities"
        Me.mnuUtilities.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ToolStrip)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.SplitContainer1.Size = New System.Drawing.Size(755, 559)
        Me.SplitContainer1.SplitterDistance = 72
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 0
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MDIForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(755, 559)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MDIForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Foreclosure Update Pro"
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents mnuPreferences As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuImportFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents mnuUtilities As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents mnuSepMain As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuBtnMain As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuLblMain As System.Windows.Forms.ToolStripLabel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents mnuSingleRecView As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuDatagrid As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuSepMain2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSepPrint As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuChooseCriteria As System.Windows.Forms.ToolStripButton

End Class
