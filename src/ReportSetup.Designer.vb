<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportSetup))
        Me.fldAllFields = New System.Windows.Forms.ListBox
        Me.fldSelectedFields = New System.Windows.Forms.ListBox
        Me.lblInstructions = New System.Windows.Forms.Label
        Me.btnClearList = New System.Windows.Forms.Button
        Me.btnSelectAll = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.fldReportConfigs = New System.Windows.Forms.ComboBox
        Me.framePreconfiguredReports = New System.Windows.Forms.GroupBox
        Me.btnAddSearch = New System.Windows.Forms.Button
        Me.btnDeleteSearch = New System.Windows.Forms.Button
        Me.fldCombined = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblFieldsInReport = New System.Windows.Forms.Label
        Me.btnAlphabetical = New System.Windows.Forms.CheckBox
        Me.btnMoveDown = New System.Windows.Forms.Button
        Me.btnMoveUp = New System.Windows.Forms.Button
        Me.framePreconfiguredReports.SuspendLayout()
        Me.SuspendLayout()
        '
        'fldAllFields
        '
        Me.fldAllFields.FormattingEnabled = True
        Me.fldAllFields.Location = New System.Drawing.Point(12, 101)
        Me.fldAllFields.Name = "fldAllFields"
        Me.fldAllFields.Size = New System.Drawing.Size(132, 225)
        Me.fldAllFields.Sorted = True
        Me.fldAllFields.TabIndex = 0
        '
        'fldSelectedFields
        '
        Me.fldSelectedFields.FormattingEnabled = True
        Me.fldSelectedFields.Location = New System.Drawing.Point(150, 101)
        Me.fldSelectedFields.Name = "fldSelectedFields"
        Me.fldSelectedFields.Size = New System.Drawing.Size(132, 316)
        Me.fldSelectedFields.Sorted = True
        Me.fldSelectedFields.TabIndex = 1
        '
        'lblInstructions
        '
        Me.lblInstructions.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblInstructions.Location = New System.Drawing.Point(7, 57)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(273, 35)
        Me.lblInstructions.TabIndex = 2
        Me.lblInstructions.Text = "Select each of the fields you would like to show in your report by double-clickin" & _
            "g them on the list on the left."
        '
        'btnClearList
        '
        Me.btnClearList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClearList.Location = New System.Drawing.Point(294, 100)
        Me.btnClearList.Name = "btnClearList"
        Me.btnClearList.Size = New System.Drawing.Size(79, 21)
        Me.btnClearList.TabIndex = 4
        Me.btnClearList.Text = "Clear List"
        Me.btnClearList.UseVisualStyleBackColor = True
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSelectAll.Location = New System.Drawing.Point(294, 127)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(79, 21)
        Me.btnSelectAll.TabIndex = 5
        Me.btnSelectAll.Text = "Select All"
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCancel.Location = New System.Drawing.Point(294, 368)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(79, 21)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnOk.Location = New System.Drawing.Point(294, 395)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(79, 21)
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'fldReportConfigs
        '
        Me.fldReportConfigs.FormattingEnabled = True
        Me.fldReportConfigs.Location = New System.Drawing.Point(6, 18)
        Me.fldReportConfigs.Name = "fldReportConfigs"
        Me.fldReportConfigs.Size = New System.Drawing.Size(305, 21)
        Me.fldReportConfigs.TabIndex = 6
        '
        'framePreconfiguredReports
        '
        Me.framePreconfiguredReports.Controls.Add(Me.btnAddSearch)
        Me.framePreconfiguredReports.Controls.Add(Me.btnDeleteSearch)
        Me.framePreconfiguredReports.Controls.Add(Me.fldReportConfigs)
        Me.framePreconfiguredReports.Location = New System.Drawing.Point(6, 4)
        Me.framePreconfiguredReports.Name = "framePreconfiguredReports"
        Me.framePreconfiguredReports.Size = New System.Drawing.Size(376, 47)
        Me.framePreconfiguredReports.TabIndex = 7
        Me.framePreconfiguredReports.TabStop = False
        Me.framePreconfiguredReports.Text = "Preconfigured Reports"
        '
        'btnAddSearch
        '
        Me.btnAddSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAddSearch.FlatAppearance.BorderSize = 0
        Me.btnAddSearch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAddSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddSearch.Image = CType(resources.GetObject("btnAddSearch.Image"), System.Drawing.Image)
        Me.btnAddSearch.Location = New System.Drawing.Point(344, 13)
        Me.btnAddSearch.Name = "btnAddSearch"
        Me.btnAddSearch.Size = New System.Drawing.Size(26, 28)
        Me.btnAddSearch.TabIndex = 24
        Me.btnAddSearch.UseVisualStyleBackColor = True
        '
        'btnDeleteSearch
        '
        Me.btnDeleteSearch.BackgroundImage = CType(resources.GetObject("btnDeleteSearch.BackgroundImage"), System.Drawing.Image)
        Me.btnDeleteSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnDeleteSearch.FlatAppearance.BorderSize = 0
        Me.btnDeleteSearch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDeleteSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteSearch.Location = New System.Drawing.Point(316, 14)
        Me.btnDeleteSearch.Name = "btnDeleteSearch"
        Me.btnDeleteSearch.Size = New System.Drawing.Size(28, 28)
        Me.btnDeleteSearch.TabIndex = 25
        Me.btnDeleteSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDeleteSearch.UseVisualStyleBackColor = True
        '
        'fldCombined
        '
        Me.fldCombined.FormattingEnabled = True
        Me.fldCombined.Location = New System.Drawing.Point(12, 345)
        Me.fldCombined.Name = "fldCombined"
        Me.fldCombined.Size = New System.Drawing.Size(132, 95)
        Me.fldCombined.Sorted = True
        Me.fldCombined.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 326)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 18)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Combined Fields"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 18)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "All Fields"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblFieldsInReport
        '
        Me.lblFieldsInReport.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblFieldsInReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldsInReport.Location = New System.Drawing.Point(148, 82)
        Me.lblFieldsInReport.Name = "lblFieldsInReport"
        Me.lblFieldsInReport.Size = New System.Drawing.Size(132, 18)
        Me.lblFieldsInReport.TabIndex = 11
        Me.lblFieldsInReport.Text = "Fields In Report"
        Me.lblFieldsInReport.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnAlphabetical
        '
        Me.btnAlphabetical.AutoSize = True
        Me.btnAlphabetical.Location = New System.Drawing.Point(175, 421)
        Me.btnAlphabetical.Name = "btnAlphabetical"
        Me.btnAlphabetical.Size = New System.Drawing.Size(84, 17)
        Me.btnAlphabetical.TabIndex = 12
        Me.btnAlphabetical.Text = "Alphabetical"
        Me.btnAlphabetical.UseVisualStyleBackColor = True
        '
        'btnMoveDown
        '
        Me.btnMoveDown.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnMoveDown.Location = New System.Drawing.Point(294, 261)
        Me.btnMoveDown.Name = "btnMoveDown"
        Me.btnMoveDown.Size = New System.Drawing.Size(79, 21)
        Me.btnMoveDown.TabIndex = 14
        Me.btnMoveDown.Text = "Move Down"
        Me.btnMoveDown.UseVisualStyleBackColor = True
        '
        'btnMoveUp
        '
        Me.btnMoveUp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnMoveUp.Location = New System.Drawing.Point(294, 234)
        Me.btnMoveUp.Name = "btnMoveUp"
        Me.btnMoveUp.Size = New System.Drawing.Size(79, 21)
        Me.btnMoveUp.TabIndex = 13
        Me.btnMoveUp.Text = "Move Up"
        Me.btnMoveUp.UseVisualStyleBackColor = True
        '
        'ReportSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(388, 446)
        Me.Controls.Add(Me.btnMoveDown)
        Me.Controls.Add(Me.btnMoveUp)
        Me.Controls.Add(Me.fldCombined)
        Me.Controls.Add(Me.fldAllFields)
        Me.Controls.Add(Me.fldSelectedFields)
        Me.Controls.Add(Me.btnAlphabetical)
        Me.Controls.Add(Me.lblFieldsInReport)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.framePreconfiguredReports)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnClearList)
        Me.Controls.Add(Me.lblInstructions)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ReportSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Create Report"
        Me.framePreconfiguredReports.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents fldAllFields As System.Windows.Forms.ListBox
    Friend WithEvents fldSelectedFields As System.Windows.Forms.ListBox
    Friend WithEvents lblInstructions As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents btnClearList As System.Windows.Forms.Button
    Friend WithEvents fldReportConfigs As System.Windows.Forms.ComboBox
    Friend WithEvents framePreconfiguredReports As System.Windows.Forms.GroupBox
    Friend WithEvents fldCombined As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblFieldsInReport As System.Windows.Forms.Label
    Friend WithEvents btnAlphabetical As System.Windows.Forms.CheckBox
    Friend WithEvents btnAddSearch As System.Windows.Forms.Button
    Friend WithEvents btnDeleteSearch As System.Windows.Forms.Button
    Friend WithEvents btnMoveDown As System.Windows.Forms.Button
    Friend WithEvents btnMoveUp As System.Windows.Forms.Button
End Class
