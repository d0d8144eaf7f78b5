<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Preferences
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
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Preferences))
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnRemoveReport = New System.Windows.Forms.Button
        Me.btnSwapDB = New System.Windows.Forms.Button
        Me.btnBackupDB = New System.Windows.Forms.Button
        Me.btnExportCSV = New System.Windows.Forms.Button
        Me.btnRemoveAllData = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.fldReports = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnImportResidential = New System.Windows.Forms.CheckBox
        Me.btnImportCommercial = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnAutoActionDate = New System.Windows.Forms.CheckBox
        Me.fldDaysBeforeSale = New System.Windows.Forms.NumericUpDown
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnCompactNow = New System.Windows.Forms.Button
        Me.btnAutoCompact = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnDebugging = New System.Windows.Forms.CheckBox
        Me.btnUseDefaultSettings = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnRemoveOldRecs = New System.Windows.Forms.CheckBox
        Me.fldDaysAfterSale = New System.Windows.Forms.NumericUpDown
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.myTabs = New System.Windows.Forms.TabControl
        Me.tabDatabase = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.btnShowPrintDialog = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.btnMapRegular = New System.Windows.Forms.RadioButton
        Me.btnMapSatellite = New System.Windows.Forms.RadioButton
        Me.btnMapHybrid = New System.Windows.Forms.RadioButton
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.fldDaysBeforeSale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.fldDaysAfterSale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.myTabs.SuspendLayout()
        Me.tabDatabase.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnRemoveReport
        '
        Me.btnRemoveReport.Location = New System.Drawing.Point(8, 238)
        Me.btnRemoveReport.Name = "btnRemoveReport"
        Me.btnRemoveReport.Size = New System.Drawing.Size(114, 24)
        Me.btnRemoveReport.TabIndex = 4
        Me.btnRemoveReport.Text = "Remove Report"
        Me.ToolTip.SetToolTip(Me.btnRemoveReport, "Unload a report you've previously imported in.")
        Me.btnRemoveReport.UseVisualStyleBackColor = True
        '
        'btnSwapDB
        '
        Me.btnSwapDB.Location = New System.Drawing.Point(20, 24)
        Me.btnSwapDB.Name = "btnSwapDB"
        Me.btnSwapDB.Size = New System.Drawing.Size(91, 25)
        Me.btnSwapDB.TabIndex = 1
        Me.btnSwapDB.Text = "Load DB"
        Me.ToolTip.SetToolTip(Me.btnSwapDB, "Load a previously backed-up database into your program.")
        Me.btnSwapDB.UseVisualStyleBackColor = True
        '
        'btnBackupDB
        '
        Me.btnBackupDB.Location = New System.Drawing.Point(20, 55)
        Me.btnBackupDB.Name = "btnBackupDB"
        Me.btnBackupDB.Size = New System.Drawing.Size(91, 25)
        Me.btnBackupDB.TabIndex = 0
        Me.btnBackupDB.Text = "Backup DB"
        Me.ToolTip.SetToolTip(Me.btnBackupDB, "Create a backup of your current DB state.")
        Me.btnBackupDB.UseVisualStyleBackColor = True
        '
        'btnExportCSV
        '
        Me.btnExportCSV.Location = New System.Drawing.Point(212, 245)
        Me.btnExportCSV.Name = "btnExportCSV"
        Me.btnExportCSV.Size = New System.Drawing.Size(114, 24)
        Me.btnExportCSV.TabIndex = 5
        Me.btnExportCSV.Text = "Export as ION"
        Me.ToolTip.SetToolTip(Me.btnExportCSV, "Useful when upgrading your program, you can load your old data into your new data" & _
                " once you've installed.")
        Me.btnExportCSV.UseVisualStyleBackColor = True
        '
        'btnRemoveAllData
        '
        Me.btnRemoveAllData.Location = New System.Drawing.Point(342, 245)
        Me.btnRemoveAllData.Name = "btnRemoveAllData"
        Me.btnRemoveAllData.Size = New System.Drawing.Size(114, 24)
        Me.btnRemoveAllData.TabIndex = 6
        Me.btnRemoveAllData.Text = "Remove All Data"
        Me.ToolTip.SetToolTip(Me.btnRemoveAllData, "Unload a report you've previously imported in.")
        Me.btnRemoveAllData.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(471, 333)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(82, 24)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(380, 333)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(82, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnRemoveReport)
        Me.GroupBox2.Controls.Add(Me.btnSwapDB)
        Me.GroupBox2.Controls.Add(Me.fldReports)
        Me.GroupBox2.Controls.Add(Me.btnBackupDB)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(132, 271)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Database Tasks "
        '
        'fldReports
        '
        Me.fldReports.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldReports.FormattingEnabled = True
        Me.fldReports.Location = New System.Drawing.Point(16, 103)
        Me.fldReports.Name = "fldReports"
        Me.fldReports.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.fldReports.Size = New System.Drawing.Size(98, 121)
        Me.fldReports.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Reports Loaded"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(70, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Days Before Sale"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnImportResidential)
        Me.GroupBox1.Controls.Add(Me.btnImportCommercial)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.btnAutoActionDate)
        Me.GroupBox1.Controls.Add(Me.fldDaysBeforeSale)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(144, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(384, 98)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " When Importing.. "
        '
        'btnImportResidential
        '
        Me.btnImportResidential.AutoSize = True
        Me.btnImportResidential.Location = New System.Drawing.Point(14, 70)
        Me.btnImportResidential.Name = "btnImportResidential"
        Me.btnImportResidential.Size = New System.Drawing.Size(175, 19)
        Me.btnImportResidential.TabIndex = 4
        Me.btnImportResidential.Text = "Get All Residential Records"
        Me.btnImportResidential.UseVisualStyleBackColor = True
        '
        'btnImportCommercial
        '
        Me.btnImportCommercial.AutoSize = True
        Me.btnImportCommercial.Location = New System.Drawing.Point(14, 47)
        Me.btnImportCommercial.Name = "btnImportCommercial"
        Me.btnImportCommercial.Size = New System.Drawing.Size(180, 19)
        Me.btnImportCommercial.TabIndex = 3
        Me.btnImportCommercial.Text = "Get All Commercial Records"
        Me.btnImportCommercial.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(264, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Days Before Sale"
        '
        'btnAutoActionDate
        '
        Me.btnAutoActionDate.AutoSize = True
        Me.btnAutoActionDate.Location = New System.Drawing.Point(14, 24)
        Me.btnAutoActionDate.Name = "btnAutoActionDate"
        Me.btnAutoActionDate.Size = New System.Drawing.Size(184, 19)
        Me.btnAutoActionDate.TabIndex = 0
        Me.btnAutoActionDate.Text = "Automatically Set Action Date"
        Me.btnAutoActionDate.UseVisualStyleBackColor = True
        '
        'fldDaysBeforeSale
        '
        Me.fldDaysBeforeSale.Location = New System.Drawing.Point(213, 20)
        Me.fldDaysBeforeSale.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.fldDaysBeforeSale.Name = "fldDaysBeforeSale"
        Me.fldDaysBeforeSale.Size = New System.Drawing.Size(45, 21)
        Me.fldDaysBeforeSale.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnCompactNow)
        Me.GroupBox4.Controls.Add(Me.btnAutoCompact)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(144, 165)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(384, 49)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " When Closing.. "
        '
        'btnCompactNow
        '
        Me.btnCompactNow.Location = New System.Drawing.Point(267, 17)
        Me.btnCompactNow.Name = "btnCompactNow"
        Me.btnCompactNow.Size = New System.Drawing.Size(95, 24)
        Me.btnCompactNow.TabIndex = 2
        Me.btnCompactNow.Text = "Compact Now"
        Me.btnCompactNow.UseVisualStyleBackColor = True
        '
        'btnAutoCompact
        '
        Me.btnAutoCompact.AutoSize = True
        Me.btnAutoCompact.Location = New System.Drawing.Point(14, 23)
        Me.btnAutoCompact.Name = "btnAutoCompact"
        Me.btnAutoCompact.Size = New System.Drawing.Size(170, 19)
        Me.btnAutoCompact.TabIndex = 0
        Me.btnAutoCompact.Text = "Automatically Compact DB"
        Me.btnAutoCompact.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnDebugging)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(21, 28)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(243, 47)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Debugging Mode  "
        '
        'btnDebugging
        '
        Me.btnDebugging.AutoSize = True
        Me.btnDebugging.Location = New System.Drawing.Point(14, 20)
        Me.btnDebugging.Name = "btnDebugging"
        Me.btnDebugging.Size = New System.Drawing.Size(169, 19)
        Me.btnDebugging.TabIndex = 0
        Me.btnDebugging.Text = "Turn On Debugging Mode"
        Me.btnDebugging.UseVisualStyleBackColor = True
        '
        'btnUseDefaultSettings
        '
        Me.btnUseDefaultSettings.Location = New System.Drawing.Point(11, 333)
        Me.btnUseDefaultSettings.Name = "btnUseDefaultSettings"
        Me.btnUseDefaultSettings.Size = New System.Drawing.Size(132, 24)
        Me.btnUseDefaultSettings.TabIndex = 8
        Me.btnUseDefaultSettings.Text = "Use Default Settings"
        Me.btnUseDefaultSettings.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.btnRemoveOldRecs)
        Me.GroupBox5.Controls.Add(Me.fldDaysAfterSale)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(144, 109)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(384, 50)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = " When Cleaning.. "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(264, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Days After Sale"
        '
        'btnRemoveOldRecs
        '
        Me.btnRemoveOldRecs.AutoSize = True
        Me.btnRemoveOldRecs.Location = New System.Drawing.Point(14, 24)
        Me.btnRemoveOldRecs.Name = "btnRemoveOldRecs"
        Me.btnRemoveOldRecs.Size = New System.Drawing.Size(154, 19)
        Me.btnRemoveOldRecs.TabIndex = 0
        Me.btnRemoveOldRecs.Text = "Remove Older Records"
        Me.btnRemoveOldRecs.UseVisualStyleBackColor = True
        '
        'fldDaysAfterSale
        '
        Me.fldDaysAfterSale.Location = New System.Drawing.Point(213, 19)
        Me.fldDaysAfterSale.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.fldDaysAfterSale.Name = "fldDaysAfterSale"
        Me.fldDaysAfterSale.Size = New System.Drawing.Size(45, 21)
        Me.fldDaysAfterSale.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.myTabs)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(542, 309)
        Me.Panel1.TabIndex = 9
        '
        'myTabs
        '
        Me.myTabs.Controls.Add(Me.tabDatabase)
        Me.myTabs.Controls.Add(Me.TabPage2)
        Me.myTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myTabs.Location = New System.Drawing.Point(0, 0)
        Me.myTabs.Name = "myTabs"
        Me.myTabs.SelectedIndex = 0
        Me.myTabs.Size = New System.Drawing.Size(542, 309)
        Me.myTabs.TabIndex = 0
        '
        'tabDatabase
        '
        Me.tabDatabase.Controls.Add(Me.GroupBox2)
        Me.tabDatabase.Controls.Add(Me.btnRemoveAllData)
        Me.tabDatabase.Controls.Add(Me.GroupBox1)
        Me.tabDatabase.Controls.Add(Me.GroupBox4)
        Me.tabDatabase.Controls.Add(Me.GroupBox5)
        Me.tabDatabase.Controls.Add(Me.btnExportCSV)
        Me.tabDatabase.Location = New System.Drawing.Point(4, 22)
        Me.tabDatabase.Name = "tabDatabase"
        Me.tabDatabase.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDatabase.Size = New System.Drawing.Size(534, 283)
        Me.tabDatabase.TabIndex = 0
        Me.tabDatabase.Text = "Database"
        Me.tabDatabase.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(534, 283)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "General"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnShowPrintDialog)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(270, 28)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(243, 47)
        Me.GroupBox7.TabIndex = 7
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = " When Printing .. "
        '
        'btnShowPrintDialog
        '
        Me.btnShowPrintDialog.AutoSize = True
        Me.btnShowPrintDialog.Location = New System.Drawing.Point(14, 20)
        Me.btnShowPrintDialog.Name = "btnShowPrintDialog"
        Me.btnShowPrintDialog.Size = New System.Drawing.Size(167, 19)
        Me.btnShowPrintDialog.TabIndex = 0
        Me.btnShowPrintDialog.Text = "Show Print Dialog Prompt"
        Me.btnShowPrintDialog.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.btnMapRegular)
        Me.GroupBox6.Controls.Add(Me.btnMapSatellite)
        Me.GroupBox6.Controls.Add(Me.btnMapHybrid)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(21, 98)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(492, 50)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = " Display Maps Using This View "
        '
        'btnMapRegular
        '
        Me.btnMapRegular.AutoSize = True
        Me.btnMapRegular.Location = New System.Drawing.Point(87, 20)
        Me.btnMapRegular.Name = "btnMapRegular"
        Me.btnMapRegular.Size = New System.Drawing.Size(69, 19)
        Me.btnMapRegular.TabIndex = 0
        Me.btnMapRegular.TabStop = True
        Me.btnMapRegular.Text = "Regular"
        Me.btnMapRegular.UseVisualStyleBackColor = True
        '
        'btnMapSatellite
        '
        Me.btnMapSatellite.AutoSize = True
        Me.btnMapSatellite.Location = New System.Drawing.Point(334, 20)
        Me.btnMapSatellite.Name = "btnMapSatellite"
        Me.btnMapSatellite.Size = New System.Drawing.Size(69, 19)
        Me.btnMapSatellite.TabIndex = 1
        Me.btnMapSatellite.TabStop = True
        Me.btnMapSatellite.Text = "Satellite"
        Me.btnMapSatellite.UseVisualStyleBackColor = True
        '
        'btnMapHybrid
        '
        Me.btnMapHybrid.AutoSize = True
        Me.btnMapHybrid.Location = New System.Drawing.Point(215, 20)
        Me.btnMapHybrid.Name = "btnMapHybrid"
        Me.btnMapHybrid.Size = New System.Drawing.Size(60, 19)
        Me.btnMapHybrid.TabIndex = 2
        Me.btnMapHybrid.TabStop = True
        Me.btnMapHybrid.Text = "Hybrid"
        Me.btnMapHybrid.UseVisualStyleBackColor = True
        '
        'Preferences
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(566, 370)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnUseDefaultSettings)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Preferences"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Preferences"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.fldDaysBeforeSale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.fldDaysAfterSale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.myTabs.ResumeLayout(False)
        Me.tabDatabase.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSwapDB As System.Windows.Forms.Button
    Friend WithEvents btnBackupDB As System.Windows.Forms.Button
    Friend WithEvents btnRemoveReport As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents fldReports As System.Windows.Forms.ListBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnExportCSV As System.Windows.Forms.Button
    Friend WithEvents btnRemoveAllData As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents fldDaysBeforeSale As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnAutoActionDate As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCompactNow As System.Windows.Forms.Button
    Friend WithEvents btnAutoCompact As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnDebugging As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnUseDefaultSettings As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnRemoveOldRecs As System.Windows.Forms.CheckBox
    Friend WithEvents fldDaysAfterSale As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents myTabs As System.Windows.Forms.TabControl
    Friend WithEvents tabDatabase As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents btnMapHybrid As System.Windows.Forms.RadioButton
    Friend WithEvents btnMapRegular As System.Windows.Forms.RadioButton
    Friend WithEvents btnMapSatellite As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnShowPrintDialog As System.Windows.Forms.CheckBox
    Friend WithEvents btnImportCommercial As System.Windows.Forms.CheckBox
    Friend WithEvents btnImportResidential As System.Windows.Forms.CheckBox
End Class
