<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formPrint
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formPrint))
        Me.mnuExit = New System.Windows.Forms.Label
        Me.mnuGo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MainMenuMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.ChooseCriteriaMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.ShowSRVMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DataGridViewMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGoBackTo = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnGoBackTo = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnMailTo = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnUseMailingAddress = New System.Windows.Forms.RadioButton
        Me.btnUsePropertyAddress = New System.Windows.Forms.RadioButton
        Me.btnUseOriginalTrustor = New System.Windows.Forms.RadioButton
        Me.btnUseCurrentOwner = New System.Windows.Forms.RadioButton
        Me.btnPrintMailing = New System.Windows.Forms.Button
        Me.mnuPrintMailing = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnUseSRVReport = New System.Windows.Forms.RadioButton
        Me.btnPrintReport = New System.Windows.Forms.Button
        Me.btnUseCustomReport = New System.Windows.Forms.RadioButton
        Me.mnuPrintReport = New System.Windows.Forms.Label
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lblChooseYourFields = New System.Windows.Forms.Label
        Me.btnUseMailingOptions = New System.Windows.Forms.RadioButton
        Me.btnAllSelectedData = New System.Windows.Forms.RadioButton
        Me.btnExportCSV = New System.Windows.Forms.Button
        Me.mnuExportCSV = New System.Windows.Forms.Label
        Me.btnCSVChooseFields = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.mnuGo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuExit
        '
        Me.mnuExit.AutoSize = True
        Me.mnuExit.Font = New System.Drawing.Font("Courier New", 14.0!, System.Drawing.FontStyle.Bold)
        Me.mnuExit.ForeColor = System.Drawing.Color.Indigo
        Me.mnuExit.Location = New System.Drawing.Point(42, 64)
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(54, 22)
        Me.mnuExit.TabIndex = 27
        Me.mnuExit.Text = "Exit"
        '
        'mnuGo
        '
        Me.mnuGo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainMenuMenuItem, Me.ToolStripMenuItem1, Me.ChooseCriteriaMenuItem, Me.ToolStripMenuItem2, Me.ShowSRVMenuItem, Me.DataGridViewMenuItem})
        Me.mnuGo.Name = "mnuGo"
        Me.mnuGo.ShowImageMargin = False
        Me.mnuGo.Size = New System.Drawing.Size(150, 126)
        Me.mnuGo.Text = "Go To:"
        '
        'MainMenuMenuItem
        '
        Me.MainMenuMenuItem.Name = "MainMenuMenuItem"
        Me.MainMenuMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.MainMenuMenuItem.Text = "Main Menu"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(146, 6)
        '
        'ChooseCriteriaMenuItem
        '
        Me.ChooseCriteriaMenuItem.Name = "ChooseCriteriaMenuItem"
        Me.ChooseCriteriaMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.ChooseCriteriaMenuItem.Text = "Choose Criteria"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(146, 6)
        '
        'ShowSRVMenuItem
        '
        Me.ShowSRVMenuItem.Name = "ShowSRVMenuItem"
        Me.ShowSRVMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.ShowSRVMenuItem.Text = "Single Record View"
        '
        'DataGridViewMenuItem
        '
        Me.DataGridViewMenuItem.Name = "DataGridViewMenuItem"
        Me.DataGridViewMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.DataGridViewMenuItem.Text = "View Data in Grid"
        '
        'mnuGoBackTo
        '
        Me.mnuGoBackTo.AutoSize = True
        Me.mnuGoBackTo.ContextMenuStrip = Me.mnuGo
        Me.mnuGoBackTo.Font = New System.Drawing.Font("Courier New", 14.0!, System.Drawing.FontStyle.Bold)
        Me.mnuGoBackTo.ForeColor = System.Drawing.Color.Indigo
        Me.mnuGoBackTo.Location = New System.Drawing.Point(42, 19)
        Me.mnuGoBackTo.Name = "mnuGoBackTo"
        Me.mnuGoBackTo.Size = New System.Drawing.Size(142, 22)
        Me.mnuGoBackTo.TabIndex = 24
        Me.mnuGoBackTo.Text = "Go Back To.."
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.btnExit)
        Me.GroupBox1.Controls.Add(Me.mnuExit)
        Me.GroupBox1.Controls.Add(Me.btnGoBackTo)
        Me.GroupBox1.Controls.Add(Me.mnuGoBackTo)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 408)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(276, 91)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        '
        'btnExit
        '
        Me.btnExit.FlatAppearance.BorderSize = 0
        Me.btnExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.Location = New System.Drawing.Point(6, 56)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(30, 30)
        Me.btnExit.TabIndex = 28
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnGoBackTo
        '
        Me.btnGoBackTo.ContextMenuStrip = Me.mnuGo
        Me.btnGoBackTo.FlatAppearance.BorderSize = 0
        Me.btnGoBackTo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnGoBackTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGoBackTo.Image = CType(resources.GetObject("btnGoBackTo.Image"), System.Drawing.Image)
        Me.btnGoBackTo.Location = New System.Drawing.Point(6, 11)
        Me.btnGoBackTo.Name = "btnGoBackTo"
        Me.btnGoBackTo.Size = New System.Drawing.Size(30, 30)
        Me.btnGoBackTo.TabIndex = 26
        Me.btnGoBackTo.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.btnMailTo)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.btnUseMailingAddress)
        Me.GroupBox2.Controls.Add(Me.btnUsePropertyAddress)
        Me.GroupBox2.Controls.Add(Me.btnUseOriginalTrustor)
        Me.GroupBox2.Controls.Add(Me.btnUseCurrentOwner)
        Me.GroupBox2.Controls.Add(Me.btnPrintMailing)
        Me.GroupBox2.Controls.Add(Me.mnuPrintMailing)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 218)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(276, 190)
        Me.GroupBox2.TabIndex = 35
        Me.GroupBox2.TabStop = False
        '
        'btnMailTo
        '
        Me.btnMailTo.AutoSize = True
        Me.btnMailTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.btnMailTo.Location = New System.Drawing.Point(45, 43)
        Me.btnMailTo.Name = "btnMailTo"
        Me.btnMailTo.Size = New System.Drawing.Size(207, 20)
        Me.btnMailTo.TabIndex = 47
        Me.btnMailTo.Text = "Use Records marked 'MailTo'"
        Me.btnMailTo.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label2.Location = New System.Drawing.Point(42, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(192, 17)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "_______________________"
        '
        'btnUseMailingAddress
        '
        Me.btnUseMailingAddress.AutoCheck = False
        Me.btnUseMailingAddress.AutoSize = True
        Me.btnUseMailingAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUseMailingAddress.Location = New System.Drawing.Point(46, 163)
        Me.btnUseMailingAddress.Name = "btnUseMailingAddress"
        Me.btnUseMailingAddress.Size = New System.Drawing.Size(151, 20)
        Me.btnUseMailingAddress.TabIndex = 43
        Me.btnUseMailingAddress.TabStop = True
        Me.btnUseMailingAddress.Text = "Use Mailing Address"
        Me.btnUseMailingAddress.UseVisualStyleBackColor = True
        '
        'btnUsePropertyAddress
        '
        Me.btnUsePropertyAddress.AutoCheck = False
        Me.btnUsePropertyAddress.AutoSize = True
        Me.btnUsePropertyAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUsePropertyAddress.Location = New System.Drawing.Point(46, 139)
        Me.btnUsePropertyAddress.Name = "btnUsePropertyAddress"
        Me.btnUsePropertyAddress.Size = New System.Drawing.Size(159, 20)
        Me.btnUsePropertyAddress.TabIndex = 42
        Me.btnUsePropertyAddress.TabStop = True
        Me.btnUsePropertyAddress.Text = "Use Property Address"
        Me.btnUsePropertyAddress.UseVisualStyleBackColor = True
        '
        'btnUseOriginalTrustor
        '
        Me.btnUseOriginalTrustor.AutoCheck = False
        Me.btnUseOriginalTrustor.AutoSize = True
        Me.btnUseOriginalTrustor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUseOriginalTrustor.Location = New System.Drawing.Point(46, 104)
        Me.btnUseOriginalTrustor.Name = "btnUseOriginalTrustor"
        Me.btnUseOriginalTrustor.Size = New System.Drawing.Size(195, 20)
        Me.btnUseOriginalTrustor.TabIndex = 41
        Me.btnUseOriginalTrustor.TabStop = True
        Me.btnUseOriginalTrustor.Text = "Use Original Trustor's Name"
        Me.btnUseOriginalTrustor.UseVisualStyleBackColor = True
        '
        'btnUseCurrentOwner
        '
        Me.btnUseCurrentOwner.AutoCheck = False
        Me.btnUseCurrentOwner.AutoSize = True
        Me.btnUseCurrentOwner.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUseCurrentOwner.Location = New System.Drawing.Point(46, 80)
        Me.btnUseCurrentOwner.Name = "btnUseCurrentOwner"
        Me.btnUseCurrentOwner.Size = New System.Drawing.Size(187, 20)
        Me.btnUseCurrentOwner.TabIndex = 40
        Me.btnUseCurrentOwner.TabStop = True
        Me.btnUseCurrentOwner.Text = "Use Current Owner's Name"
        Me.btnUseCurrentOwner.UseVisualStyleBackColor = True
        '
        'btnPrintMailing
        '
        Me.btnPrintMailing.FlatAppearance.BorderSize = 0
        Me.btnPrintMailing.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnPrintMailing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintMailing.Image = CType(resources.GetObject("btnPrintMailing.Image"), System.Drawing.Image)
        Me.btnPrintMailing.Location = New System.Drawing.Point(6, 10)
        Me.btnPrintMailing.Name = "btnPrintMailing"
        Me.btnPrintMailing.Size = New System.Drawing.Size(30, 30)
        Me.btnPrintMailing.TabIndex = 32
        Me.btnPrintMailing.UseVisualStyleBackColor = True
        '
        'mnuPrintMailing
        '
        Me.mnuPrintMailing.AutoSize = True
        Me.mnuPrintMailing.Font = New System.Drawing.Font("Courier New", 14.0!, System.Drawing.FontStyle.Bold)
        Me.mnuPrintMailing.ForeColor = System.Drawing.Color.DarkMagenta
        Me.mnuPrintMailing.Location = New System.Drawing.Point(42, 18)
        Me.mnuPrintMailing.Name = "mnuPrintMailing"
        Me.mnuPrintMailing.Size = New System.Drawing.Size(230, 22)
        Me.mnuPrintMailing.TabIndex = 31
        Me.mnuPrintMailing.Text = "Print Mailing Labels"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label1.Location = New System.Drawing.Point(44, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 17)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "_______________________"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.btnUseSRVReport)
        Me.GroupBox3.Controls.Add(Me.btnPrintReport)
        Me.GroupBox3.Controls.Add(Me.btnUseCustomReport)
        Me.GroupBox3.Controls.Add(Me.mnuPrintReport)
        Me.GroupBox3.Location = New System.Drawing.Point(15, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(276, 91)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        '
        'btnUseSRVReport
        '
        Me.btnUseSRVReport.AutoCheck = False
        Me.btnUseSRVReport.AutoSize = True
        Me.btnUseSRVReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUseSRVReport.Location = New System.Drawing.Point(47, 66)
        Me.btnUseSRVReport.Name = "btnUseSRVReport"
        Me.btnUseSRVReport.Size = New System.Drawing.Size(216, 20)
        Me.btnUseSRVReport.TabIndex = 49
        Me.btnUseSRVReport.TabStop = True
        Me.btnUseSRVReport.Text = "Use Single Record View Report"
        Me.btnUseSRVReport.UseVisualStyleBackColor = True
        '
        'btnPrintReport
        '
        Me.btnPrintReport.FlatAppearance.BorderSize = 0
        Me.btnPrintReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnPrintReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintReport.Image = CType(resources.GetObject("btnPrintReport.Image"), System.Drawing.Image)
        Me.btnPrintReport.Location = New System.Drawing.Point(6, 9)
        Me.btnPrintReport.Name = "btnPrintReport"
        Me.btnPrintReport.Size = New System.Drawing.Size(30, 30)
        Me.btnPrintReport.TabIndex = 27
        Me.btnPrintReport.UseVisualStyleBackColor = True
        '
        'btnUseCustomReport
        '
        Me.btnUseCustomReport.AutoCheck = False
        Me.btnUseCustomReport.AutoSize = True
        Me.btnUseCustomReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUseCustomReport.Location = New System.Drawing.Point(47, 42)
        Me.btnUseCustomReport.Name = "btnUseCustomReport"
        Me.btnUseCustomReport.Size = New System.Drawing.Size(168, 20)
        Me.btnUseCustomReport.TabIndex = 48
        Me.btnUseCustomReport.TabStop = True
        Me.btnUseCustomReport.Text = "Use Customized Report"
        Me.btnUseCustomReport.UseVisualStyleBackColor = True
        '
        'mnuPrintReport
        '
        Me.mnuPrintReport.AutoSize = True
        Me.mnuPrintReport.Font = New System.Drawing.Font("Courier New", 14.0!, System.Drawing.FontStyle.Bold)
        Me.mnuPrintReport.ForeColor = System.Drawing.Color.DarkMagenta
        Me.mnuPrintReport.Location = New System.Drawing.Point(42, 17)
        Me.mnuPrintReport.Name = "mnuPrintReport"
        Me.mnuPrintReport.Size = New System.Drawing.Size(131, 22)
        Me.mnuPrintReport.TabIndex = 26
        Me.mnuPrintReport.Text = "Make Report"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.lblChooseYourFields)
        Me.GroupBox4.Controls.Add(Me.btnUseMailingOptions)
        Me.GroupBox4.Controls.Add(Me.btnAllSelectedData)
        Me.GroupBox4.Controls.Add(Me.btnExportCSV)
        Me.GroupBox4.Controls.Add(Me.mnuExportCSV)
        Me.GroupBox4.Controls.Add(Me.btnCSVChooseFields)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Location = New System.Drawing.Point(15, 91)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(276, 127)
        Me.GroupBox4.TabIndex = 50
        Me.GroupBox4.TabStop = False
        '
        'lblChooseYourFields
        '
        Me.lblChooseYourFields.AutoSize = True
        Me.lblChooseYourFields.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lblChooseYourFields.ForeColor = System.Drawing.Color.SlateGray
        Me.lblChooseYourFields.Location = New System.Drawing.Point(62, 71)
        Me.lblChooseYourFields.Name = "lblChooseYourFields"
        Me.lblChooseYourFields.Size = New System.Drawing.Size(126, 16)
        Me.lblChooseYourFields.TabIndex = 54
        Me.lblChooseYourFields.Text = "Choose Your Fields"
        '
        'btnUseMailingOptions
        '
        Me.btnUseMailingOptions.AutoCheck = False
        Me.btnUseMailingOptions.AutoSize = True
        Me.btnUseMailingOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUseMailingOptions.Location = New System.Drawing.Point(47, 101)
        Me.btnUseMailingOptions.Name = "btnUseMailingOptions"
        Me.btnUseMailingOptions.Size = New System.Drawing.Size(186, 20)
        Me.btnUseMailingOptions.TabIndex = 51
        Me.btnUseMailingOptions.TabStop = True
        Me.btnUseMailingOptions.Text = "Use Mailing Options Below"
        Me.btnUseMailingOptions.UseVisualStyleBackColor = True
        '
        'btnAllSelectedData
        '
        Me.btnAllSelectedData.AutoCheck = False
        Me.btnAllSelectedData.AutoSize = True
        Me.btnAllSelectedData.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAllSelectedData.Location = New System.Drawing.Point(47, 46)
        Me.btnAllSelectedData.Name = "btnAllSelectedData"
        Me.btnAllSelectedData.Size = New System.Drawing.Size(130, 20)
        Me.btnAllSelectedData.TabIndex = 50
        Me.btnAllSelectedData.TabStop = True
        Me.btnAllSelectedData.Text = "All Selected Data"
        Me.btnAllSelectedData.UseVisualStyleBackColor = True
        '
        'btnExportCSV
        '
        Me.btnExportCSV.FlatAppearance.BorderSize = 0
        Me.btnExportCSV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnExportCSV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportCSV.Image = CType(resources.GetObject("btnExportCSV.Image"), System.Drawing.Image)
        Me.btnExportCSV.Location = New System.Drawing.Point(6, 13)
        Me.btnExportCSV.Name = "btnExportCSV"
        Me.btnExportCSV.Size = New System.Drawing.Size(30, 30)
        Me.btnExportCSV.TabIndex = 27
        Me.btnExportCSV.UseVisualStyleBackColor = True
        '
        'mnuExportCSV
        '
        Me.mnuExportCSV.AutoSize = True
        Me.mnuExportCSV.Font = New System.Drawing.Font("Courier New", 14.0!, System.Drawing.FontStyle.Bold)
        Me.mnuExportCSV.ForeColor = System.Drawing.Color.DarkMagenta
        Me.mnuExportCSV.Location = New System.Drawing.Point(42, 21)
        Me.mnuExportCSV.Name = "mnuExportCSV"
        Me.mnuExportCSV.Size = New System.Drawing.Size(208, 22)
        Me.mnuExportCSV.TabIndex = 26
        Me.mnuExportCSV.Text = "Export Data as CSV"
        '
        'btnCSVChooseFields
        '
        Me.btnCSVChooseFields.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCSVChooseFields.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.btnCSVChooseFields.Location = New System.Drawing.Point(47, 70)
        Me.btnCSVChooseFields.Name = "btnCSVChooseFields"
        Me.btnCSVChooseFields.Size = New System.Drawing.Size(145, 20)
        Me.btnCSVChooseFields.TabIndex = 52
        Me.btnCSVChooseFields.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label3.Location = New System.Drawing.Point(42, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(192, 17)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "_______________________"
        '
        'formPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(306, 506)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formPrint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Menu"
        Me.mnuGo.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents mnuExit As System.Windows.Forms.Label
    Friend WithEvents btnGoBackTo As System.Windows.Forms.Button
    Friend WithEvents mnuGoBackTo As System.Windows.Forms.Label
    Friend WithEvents mnuGo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MainMenuMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChooseCriteriaMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridViewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrintMailing As System.Windows.Forms.Button
    Friend WithEvents mnuPrintMailing As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrintReport As System.Windows.Forms.Button
    Friend WithEvents mnuPrintReport As System.Windows.Forms.Label
    Friend WithEvents btnUseMailingAddress As System.Windows.Forms.RadioButton
    Friend WithEvents btnUsePropertyAddress As System.Windows.Forms.RadioButton
    Friend WithEvents btnUseOriginalTrustor As System.Windows.Forms.RadioButton
    Friend WithEvents btnUseCurrentOwner As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ShowSRVMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMailTo As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnUseSRVReport As System.Windows.Forms.RadioButton
    Friend WithEvents btnUseCustomReport As System.Windows.Forms.RadioButton
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnExportCSV As System.Windows.Forms.Button
    Friend WithEvents mnuExportCSV As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnUseMailingOptions As System.Windows.Forms.RadioButton
    Friend WithEvents btnAllSelectedData As System.Windows.Forms.RadioButton
    Friend WithEvents btnCSVChooseFields As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblChooseYourFields As System.Windows.Forms.Label
End Class
