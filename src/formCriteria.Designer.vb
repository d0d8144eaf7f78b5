<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class formCriteria
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)

        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub


    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents btnSingleRecView As System.Windows.Forms.Button
    Public WithEvents btnDatagrid As System.Windows.Forms.Button
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents fldValueMin As System.Windows.Forms.TextBox
    Public WithEvents fldValueMax As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents frameValue As System.Windows.Forms.GroupBox
    Public WithEvents fldCities As System.Windows.Forms.ListBox
    Public WithEvents lblToggleCities As System.Windows.Forms.Label
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents fldZipCodes As System.Windows.Forms.ListBox
    Public WithEvents lblToggleZips As System.Windows.Forms.Label
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents frameConfigure As System.Windows.Forms.Panel
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formCriteria))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnDeleteSearch = New System.Windows.Forms.Button()
        Me.btnAddSearch = New System.Windows.Forms.Button()
        Me.btnClearAllMailTo = New System.Windows.Forms.Button()
        Me.btnClearInterested = New System.Windows.Forms.Button()
        Me.btnShowQuery = New System.Windows.Forms.Button()
        Me.btnClearForm = New System.Windows.Forms.Button()
        Me.btnSingleRecView = New System.Windows.Forms.Button()
        Me.btnDatagrid = New System.Windows.Forms.Button()
        Me.frameConfigure = New System.Windows.Forms.Panel()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.fldTrustees = New System.Windows.Forms.ComboBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.fldMinBldg = New System.Windows.Forms.TextBox()
        Me.fldMinLot = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.frameActionDate = New System.Windows.Forms.GroupBox()
        Me.btnUseActionDate = New System.Windows.Forms.CheckBox()
        Me.dtActionTo = New System.Windows.Forms.DateTimePicker()
        Me.dtActionFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.btnVacant = New System.Windows.Forms.CheckBox()
        Me.btnMobile = New System.Windows.Forms.CheckBox()
        Me.btnCondo = New System.Windows.Forms.CheckBox()
        Me.btnIndustrial = New System.Windows.Forms.CheckBox()
        Me.btnApartment = New System.Windows.Forms.CheckBox()
        Me.btnAgricultural = New System.Windows.Forms.CheckBox()
        Me.btn24Plex = New System.Windows.Forms.CheckBox()
        Me.btnResidential = New System.Windows.Forms.CheckBox()
        Me.btnCommercial = New System.Windows.Forms.CheckBox()
        Me.btnSFR = New System.Windows.Forms.CheckBox()
        Me.btnOther = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.fldEquityPercent = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.fldCounties = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.fldReports = New System.Windows.Forms.ComboBox()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me.fldCities = New System.Windows.Forms.ListBox()
        Me.lblToggleCities = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.dtSaleTo = New System.Windows.Forms.DateTimePicker()
        Me.dtSaleFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.fldZipCodes = New System.Windows.Forms.ListBox()
        Me.lblToggleZips = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.fldSavedSearches = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.btnMailTo = New System.Windows.Forms.CheckBox()
        Me.btnPool = New System.Windows.Forms.CheckBox()
        Me.btnMultiParcel = New System.Windows.Forms.CheckBox()
        Me.btnTrusteeOffice = New System.Windows.Forms.CheckBox()
        Me.btnActive = New System.Windows.Forms.CheckBox()
        Me.btnInterested = New System.Windows.Forms.CheckBox()
        Me.btnCourthouse = New System.Windows.Forms.CheckBox()
        Me.frameValue = New System.Windows.Forms.GroupBox()
        Me.fldValueMin = New System.Windows.Forms.TextBox()
        Me.fldValueMax = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnOtherSearches = New System.Windows.Forms.Button()
        Me.frameConfigure.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.frameActionDate.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.frameValue.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnDeleteSearch
        '
        Me.btnDeleteSearch.BackgroundImage = CType(resources.GetObject("btnDeleteSearch.BackgroundImage"), System.Drawing.Image)
        Me.btnDeleteSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnDeleteSearch.FlatAppearance.BorderSize = 0
        Me.btnDeleteSearch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDeleteSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteSearch.Location = New System.Drawing.Point(225, 22)
        Me.btnDeleteSearch.Name = "btnDeleteSearch"
        Me.btnDeleteSearch.Size = New System.Drawing.Size(19, 22)
        Me.btnDeleteSearch.TabIndex = 25
        Me.btnDeleteSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btnDeleteSearch, "Delete Saved Search")
        Me.btnDeleteSearch.UseVisualStyleBackColor = True
        '
        'btnAddSearch
        '
        Me.btnAddSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAddSearch.FlatAppearance.BorderSize = 0
        Me.btnAddSearch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAddSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddSearch.Image = CType(resources.GetObject("btnAddSearch.Image"), System.Drawing.Image)
        Me.btnAddSearch.Location = New System.Drawing.Point(207, 21)
        Me.btnAddSearch.Name = "btnAddSearch"
        Me.btnAddSearch.Size = New System.Drawing.Size(19, 22)
        Me.btnAddSearch.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.btnAddSearch, "Add Saved Search")
        Me.btnAddSearch.UseVisualStyleBackColor = True
        '
        'btnClearAllMailTo
        '
        Me.btnClearAllMailTo.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnClearAllMailTo.FlatAppearance.BorderSize = 0
        Me.btnClearAllMailTo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnClearAllMailTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearAllMailTo.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearAllMailTo.Image = CType(resources.GetObject("btnClearAllMailTo.Image"), System.Drawing.Image)
        Me.btnClearAllMailTo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClearAllMailTo.Location = New System.Drawing.Point(104, 59)
        Me.btnClearAllMailTo.Margin = New System.Windows.Forms.Padding(0)
        Me.btnClearAllMailTo.Name = "btnClearAllMailTo"
        Me.btnClearAllMailTo.Size = New System.Drawing.Size(70, 21)
        Me.btnClearAllMailTo.TabIndex = 7
        Me.btnClearAllMailTo.Text = "Clear"
        Me.btnClearAllMailTo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnClearAllMailTo, "Unmarks All Records Marked as 'Mail To'")
        Me.btnClearAllMailTo.UseVisualStyleBackColor = True
        '
        'btnClearInterested
        '
        Me.btnClearInterested.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnClearInterested.FlatAppearance.BorderSize = 0
        Me.btnClearInterested.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnClearInterested.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearInterested.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearInterested.Image = CType(resources.GetObject("btnClearInterested.Image"), System.Drawing.Image)
        Me.btnClearInterested.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClearInterested.Location = New System.Drawing.Point(104, 18)
        Me.btnClearInterested.Margin = New System.Windows.Forms.Padding(0)
        Me.btnClearInterested.Name = "btnClearInterested"
        Me.btnClearInterested.Size = New System.Drawing.Size(70, 21)
        Me.btnClearInterested.TabIndex = 13
        Me.btnClearInterested.Text = "Clear"
        Me.btnClearInterested.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnClearInterested, "Unmarks All Records Marked as 'Interested'")
        Me.btnClearInterested.UseVisualStyleBackColor = True
        '
        'btnShowQuery
        '
        Me.btnShowQuery.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnShowQuery.FlatAppearance.BorderSize = 0
        Me.btnShowQuery.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnShowQuery.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnShowQuery.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowQuery.Image = CType(resources.GetObject("btnShowQuery.Image"), System.Drawing.Image)
        Me.btnShowQuery.Location = New System.Drawing.Point(84, 575)
        Me.btnShowQuery.Name = "btnShowQuery"
        Me.btnShowQuery.Size = New System.Drawing.Size(17, 18)
        Me.btnShowQuery.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.btnShowQuery, "For Debugging, Shows Query Form Is Using")
        Me.btnShowQuery.UseVisualStyleBackColor = False
        '
        'btnClearForm
        '
        Me.btnClearForm.BackColor = System.Drawing.Color.Transparent
        Me.btnClearForm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnClearForm.FlatAppearance.BorderSize = 0
        Me.btnClearForm.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnClearForm.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnClearForm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearForm.Image = CType(resources.GetObject("btnClearForm.Image"), System.Drawing.Image)
        Me.btnClearForm.Location = New System.Drawing.Point(46, 567)
        Me.btnClearForm.Name = "btnClearForm"
        Me.btnClearForm.Size = New System.Drawing.Size(27, 30)
        Me.btnClearForm.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.btnClearForm, "Resets Form to Default Search Options")
        Me.btnClearForm.UseVisualStyleBackColor = False
        '
        'btnSingleRecView
        '
        Me.btnSingleRecView.BackColor = System.Drawing.SystemColors.Control
        Me.btnSingleRecView.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSingleRecView.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSingleRecView.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSingleRecView.Location = New System.Drawing.Point(276, 571)
        Me.btnSingleRecView.Name = "btnSingleRecView"
        Me.btnSingleRecView.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSingleRecView.Size = New System.Drawing.Size(113, 26)
        Me.btnSingleRecView.TabIndex = 23
        Me.btnSingleRecView.Text = "Single Record View"
        Me.btnSingleRecView.UseVisualStyleBackColor = False
        '
        'btnDatagrid
        '
        Me.btnDatagrid.BackColor = System.Drawing.SystemColors.Control
        Me.btnDatagrid.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDatagrid.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDatagrid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDatagrid.Location = New System.Drawing.Point(441, 571)
        Me.btnDatagrid.Name = "btnDatagrid"
        Me.btnDatagrid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDatagrid.Size = New System.Drawing.Size(113, 26)
        Me.btnDatagrid.TabIndex = 22
        Me.btnDatagrid.Text = "Show In Datagrid"
        Me.btnDatagrid.UseVisualStyleBackColor = False
        '
        'frameConfigure
        '
        Me.frameConfigure.BackColor = System.Drawing.Color.White
        Me.frameConfigure.Controls.Add(Me.GroupBox8)
        Me.frameConfigure.Controls.Add(Me.GroupBox7)
        Me.frameConfigure.Controls.Add(Me.frameActionDate)
        Me.frameConfigure.Controls.Add(Me.Frame3)
        Me.frameConfigure.Controls.Add(Me.GroupBox5)
        Me.frameConfigure.Controls.Add(Me.GroupBox4)
        Me.frameConfigure.Controls.Add(Me.GroupBox3)
        Me.frameConfigure.Controls.Add(Me.Frame5)
        Me.frameConfigure.Controls.Add(Me.GroupBox1)
        Me.frameConfigure.Controls.Add(Me.Frame4)
        Me.frameConfigure.Controls.Add(Me.GroupBox2)
        Me.frameConfigure.Controls.Add(Me.Label1)
        Me.frameConfigure.Controls.Add(Me.Label2)
        Me.frameConfigure.Controls.Add(Me.Frame1)
        Me.frameConfigure.Controls.Add(Me.frameValue)
        Me.frameConfigure.Cursor = System.Windows.Forms.Cursors.Default
        Me.frameConfigure.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameConfigure.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameConfigure.Location = New System.Drawing.Point(-1, -1)
        Me.frameConfigure.Name = "frameConfigure"
        Me.frameConfigure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameConfigure.Size = New System.Drawing.Size(609, 566)
        Me.frameConfigure.TabIndex = 0
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.White
        Me.GroupBox8.Controls.Add(Me.fldTrustees)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(12, 87)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox8.Size = New System.Drawing.Size(380, 52)
        Me.GroupBox8.TabIndex = 25
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = " Search by Trustee's Name "
        '
        'fldTrustees
        '
        Me.fldTrustees.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.fldTrustees.FormattingEnabled = True
        Me.fldTrustees.Location = New System.Drawing.Point(8, 21)
        Me.fldTrustees.Name = "fldTrustees"
        Me.fldTrustees.Size = New System.Drawing.Size(360, 24)
        Me.fldTrustees.Sorted = True
        Me.fldTrustees.TabIndex = 23
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.fldMinBldg)
        Me.GroupBox7.Controls.Add(Me.fldMinLot)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(402, 88)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(193, 51)
        Me.GroupBox7.TabIndex = 18
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Minimum Sq. Ft."
        '
        'fldMinBldg
        '
        Me.fldMinBldg.AcceptsReturn = True
        Me.fldMinBldg.BackColor = System.Drawing.SystemColors.Window
        Me.fldMinBldg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fldMinBldg.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.fldMinBldg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fldMinBldg.Location = New System.Drawing.Point(138, 22)
        Me.fldMinBldg.MaxLength = 0
        Me.fldMinBldg.Name = "fldMinBldg"
        Me.fldMinBldg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fldMinBldg.Size = New System.Drawing.Size(49, 22)
        Me.fldMinBldg.TabIndex = 20
        Me.fldMinBldg.Text = "0"
        '
        'fldMinLot
        '
        Me.fldMinLot.AcceptsReturn = True
        Me.fldMinLot.BackColor = System.Drawing.SystemColors.Window
        Me.fldMinLot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fldMinLot.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.fldMinLot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fldMinLot.Location = New System.Drawing.Point(29, 22)
        Me.fldMinLot.MaxLength = 0
        Me.fldMinLot.Name = "fldMinLot"
        Me.fldMinLot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fldMinLot.Size = New System.Drawing.Size(74, 22)
        Me.fldMinLot.TabIndex = 19
        Me.fldMinLot.Text = "0"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(105, 25)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(35, 17)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Bldg"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(4, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(26, 17)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Lot"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frameActionDate
        '
        Me.frameActionDate.BackColor = System.Drawing.Color.White
        Me.frameActionDate.Controls.Add(Me.btnUseActionDate)
        Me.frameActionDate.Controls.Add(Me.dtActionTo)
        Me.frameActionDate.Controls.Add(Me.dtActionFrom)
        Me.frameActionDate.Controls.Add(Me.Label8)
        Me.frameActionDate.Controls.Add(Me.Label9)
        Me.frameActionDate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameActionDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameActionDate.Location = New System.Drawing.Point(278, 330)
        Me.frameActionDate.Name = "frameActionDate"
        Me.frameActionDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameActionDate.Size = New System.Drawing.Size(114, 108)
        Me.frameActionDate.TabIndex = 19
        Me.frameActionDate.TabStop = False
        Me.frameActionDate.Text = "  "
        '
        'btnUseActionDate
        '
        Me.btnUseActionDate.AutoSize = True
        Me.btnUseActionDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUseActionDate.Location = New System.Drawing.Point(13, 0)
        Me.btnUseActionDate.Name = "btnUseActionDate"
        Me.btnUseActionDate.Size = New System.Drawing.Size(95, 20)
        Me.btnUseActionDate.TabIndex = 19
        Me.btnUseActionDate.Text = "Action Date"
        Me.btnUseActionDate.UseVisualStyleBackColor = True
        '
        'dtActionTo
        '
        Me.dtActionTo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtActionTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtActionTo.Location = New System.Drawing.Point(11, 78)
        Me.dtActionTo.Name = "dtActionTo"
        Me.dtActionTo.Size = New System.Drawing.Size(92, 22)
        Me.dtActionTo.TabIndex = 18
        '
        'dtActionFrom
        '
        Me.dtActionFrom.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtActionFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtActionFrom.Location = New System.Drawing.Point(11, 37)
        Me.dtActionFrom.Name = "dtActionFrom"
        Me.dtActionFrom.Size = New System.Drawing.Size(92, 22)
        Me.dtActionFrom.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(32, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(49, 17)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "FROM"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(33, 62)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(49, 17)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "TO"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.White
        Me.Frame3.Controls.Add(Me.btnVacant)
        Me.Frame3.Controls.Add(Me.btnMobile)
        Me.Frame3.Controls.Add(Me.btnCondo)
        Me.Frame3.Controls.Add(Me.btnIndustrial)
        Me.Frame3.Controls.Add(Me.btnApartment)
        Me.Frame3.Controls.Add(Me.btnAgricultural)
        Me.Frame3.Controls.Add(Me.btn24Plex)
        Me.Frame3.Controls.Add(Me.btnResidential)
        Me.Frame3.Controls.Add(Me.btnCommercial)
        Me.Frame3.Controls.Add(Me.btnSFR)
        Me.Frame3.Controls.Add(Me.btnOther)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(402, 144)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(193, 243)
        Me.Frame3.TabIndex = 1
        Me.Frame3.TabStop = False
        Me.Frame3.Text = " Property Type "
        '
        'btnVacant
        '
        Me.btnVacant.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnVacant.Location = New System.Drawing.Point(17, 195)
        Me.btnVacant.Name = "btnVacant"
        Me.btnVacant.Size = New System.Drawing.Size(157, 22)
        Me.btnVacant.TabIndex = 9
        Me.btnVacant.Text = "Vacant Land"
        Me.btnVacant.UseVisualStyleBackColor = True
        '
        'btnMobile
        '
        Me.btnMobile.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnMobile.Location = New System.Drawing.Point(17, 60)
        Me.btnMobile.Name = "btnMobile"
        Me.btnMobile.Size = New System.Drawing.Size(157, 22)
        Me.btnMobile.TabIndex = 7
        Me.btnMobile.Text = "Mobile/Manufactured"
        Me.btnMobile.UseVisualStyleBackColor = True
        '
        'btnCondo
        '
        Me.btnCondo.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnCondo.Location = New System.Drawing.Point(17, 41)
        Me.btnCondo.Name = "btnCondo"
        Me.btnCondo.Size = New System.Drawing.Size(138, 22)
        Me.btnCondo.TabIndex = 6
        Me.btnCondo.Text = "Condo/Townhouse"
        Me.btnCondo.UseVisualStyleBackColor = True
        '
        'btnIndustrial
        '
        Me.btnIndustrial.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnIndustrial.Location = New System.Drawing.Point(17, 176)
        Me.btnIndustrial.Name = "btnIndustrial"
        Me.btnIndustrial.Size = New System.Drawing.Size(158, 22)
        Me.btnIndustrial.TabIndex = 5
        Me.btnIndustrial.Text = "Commercial/Industrial"
        Me.btnIndustrial.UseVisualStyleBackColor = True
        '
        'btnApartment
        '
        Me.btnApartment.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnApartment.Location = New System.Drawing.Point(17, 157)
        Me.btnApartment.Name = "btnApartment"
        Me.btnApartment.Size = New System.Drawing.Size(99, 22)
        Me.btnApartment.TabIndex = 4
        Me.btnApartment.Text = "Apartment Building"
        Me.btnApartment.UseVisualStyleBackColor = True
        '
        'btnAgricultural
        '
        Me.btnAgricultural.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnAgricultural.Location = New System.Drawing.Point(17, 138)
        Me.btnAgricultural.Name = "btnAgricultural"
        Me.btnAgricultural.Size = New System.Drawing.Size(157, 22)
        Me.btnAgricultural.TabIndex = 3
        Me.btnAgricultural.Text = "Agricultural"
        Me.btnAgricultural.UseVisualStyleBackColor = True
        '
        'btn24Plex
        '
        Me.btn24Plex.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btn24Plex.Location = New System.Drawing.Point(17, 98)
        Me.btn24Plex.Name = "btn24Plex"
        Me.btn24Plex.Size = New System.Drawing.Size(157, 22)
        Me.btn24Plex.TabIndex = 2
        Me.btn24Plex.Text = "2-4 Plex"
        Me.btn24Plex.UseVisualStyleBackColor = True
        '
        'btnResidential
        '
        Me.btnResidential.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnResidential.Location = New System.Drawing.Point(6, 21)
        Me.btnResidential.Name = "btnResidential"
        Me.btnResidential.Size = New System.Drawing.Size(99, 22)
        Me.btnResidential.TabIndex = 1
        Me.btnResidential.Text = "Residential"
        Me.btnResidential.UseVisualStyleBackColor = True
        '
        'btnCommercial
        '
        Me.btnCommercial.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnCommercial.Location = New System.Drawing.Point(6, 120)
        Me.btnCommercial.Name = "btnCommercial"
        Me.btnCommercial.Size = New System.Drawing.Size(112, 20)
        Me.btnCommercial.TabIndex = 0
        Me.btnCommercial.Text = "Commercial"
        Me.btnCommercial.UseVisualStyleBackColor = True
        '
        'btnSFR
        '
        Me.btnSFR.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnSFR.Location = New System.Drawing.Point(17, 79)
        Me.btnSFR.Name = "btnSFR"
        Me.btnSFR.Size = New System.Drawing.Size(171, 22)
        Me.btnSFR.TabIndex = 10
        Me.btnSFR.Text = "Single Family Residence"
        Me.btnSFR.UseVisualStyleBackColor = True
        '
        'btnOther
        '
        Me.btnOther.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnOther.Location = New System.Drawing.Point(17, 214)
        Me.btnOther.Name = "btnOther"
        Me.btnOther.Size = New System.Drawing.Size(157, 22)
        Me.btnOther.TabIndex = 8
        Me.btnOther.Text = "Other Use"
        Me.btnOther.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.fldEquityPercent)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(278, 144)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(114, 51)
        Me.GroupBox5.TabIndex = 17
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Est. Equity"
        '
        'fldEquityPercent
        '
        Me.fldEquityPercent.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.fldEquityPercent.FormattingEnabled = True
        Me.fldEquityPercent.Location = New System.Drawing.Point(55, 22)
        Me.fldEquityPercent.MaxDropDownItems = 11
        Me.fldEquityPercent.MaxLength = 3
        Me.fldEquityPercent.Name = "fldEquityPercent"
        Me.fldEquityPercent.Size = New System.Drawing.Size(47, 23)
        Me.fldEquityPercent.TabIndex = 17
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(10, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(26, 17)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "%"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.fldCounties)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(275, 31)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(191, 51)
        Me.GroupBox4.TabIndex = 24
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " Counties "
        '
        'fldCounties
        '
        Me.fldCounties.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.fldCounties.FormattingEnabled = True
        Me.fldCounties.Location = New System.Drawing.Point(12, 21)
        Me.fldCounties.Name = "fldCounties"
        Me.fldCounties.Size = New System.Drawing.Size(168, 24)
        Me.fldCounties.TabIndex = 22
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.fldReports)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(479, 31)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(116, 51)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Reports"
        '
        'fldReports
        '
        Me.fldReports.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.fldReports.FormattingEnabled = True
        Me.fldReports.Location = New System.Drawing.Point(10, 21)
        Me.fldReports.Name = "fldReports"
        Me.fldReports.Size = New System.Drawing.Size(100, 24)
        Me.fldReports.TabIndex = 26
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.Color.White
        Me.Frame5.Controls.Add(Me.fldCities)
        Me.Frame5.Controls.Add(Me.lblToggleCities)
        Me.Frame5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(123, 144)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(145, 371)
        Me.Frame5.TabIndex = 8
        Me.Frame5.TabStop = False
        Me.Frame5.Text = " Cities "
        '
        'fldCities
        '
        Me.fldCities.BackColor = System.Drawing.SystemColors.Window
        Me.fldCities.Cursor = System.Windows.Forms.Cursors.Default
        Me.fldCities.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldCities.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fldCities.ItemHeight = 16
        Me.fldCities.Location = New System.Drawing.Point(6, 28)
        Me.fldCities.Name = "fldCities"
        Me.fldCities.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fldCities.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.fldCities.Size = New System.Drawing.Size(129, 308)
        Me.fldCities.Sorted = True
        Me.fldCities.TabIndex = 9
        '
        'lblToggleCities
        '
        Me.lblToggleCities.BackColor = System.Drawing.Color.Transparent
        Me.lblToggleCities.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblToggleCities.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToggleCities.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblToggleCities.Location = New System.Drawing.Point(6, 342)
        Me.lblToggleCities.Name = "lblToggleCities"
        Me.lblToggleCities.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblToggleCities.Size = New System.Drawing.Size(129, 25)
        Me.lblToggleCities.TabIndex = 10
        Me.lblToggleCities.Text = "Select All"
        Me.lblToggleCities.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.dtSaleTo)
        Me.GroupBox1.Controls.Add(Me.dtSaleFrom)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(278, 207)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(114, 108)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Sale Date "
        '
        'dtSaleTo
        '
        Me.dtSaleTo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtSaleTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtSaleTo.Location = New System.Drawing.Point(11, 78)
        Me.dtSaleTo.Name = "dtSaleTo"
        Me.dtSaleTo.Size = New System.Drawing.Size(92, 22)
        Me.dtSaleTo.TabIndex = 18
        '
        'dtSaleFrom
        '
        Me.dtSaleFrom.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtSaleFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtSaleFrom.Location = New System.Drawing.Point(11, 37)
        Me.dtSaleFrom.Name = "dtSaleFrom"
        Me.dtSaleFrom.Size = New System.Drawing.Size(92, 22)
        Me.dtSaleFrom.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(32, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(49, 17)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "FROM"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(33, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(49, 17)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "TO"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.White
        Me.Frame4.Controls.Add(Me.fldZipCodes)
        Me.Frame4.Controls.Add(Me.lblToggleZips)
        Me.Frame4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(12, 144)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(105, 371)
        Me.Frame4.TabIndex = 5
        Me.Frame4.TabStop = False
        Me.Frame4.Text = " Zip Codes "
        '
        'fldZipCodes
        '
        Me.fldZipCodes.BackColor = System.Drawing.SystemColors.Window
        Me.fldZipCodes.Cursor = System.Windows.Forms.Cursors.Default
        Me.fldZipCodes.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldZipCodes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fldZipCodes.ItemHeight = 16
        Me.fldZipCodes.Location = New System.Drawing.Point(8, 28)
        Me.fldZipCodes.Name = "fldZipCodes"
        Me.fldZipCodes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fldZipCodes.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.fldZipCodes.Size = New System.Drawing.Size(89, 308)
        Me.fldZipCodes.Sorted = True
        Me.fldZipCodes.TabIndex = 6
        '
        'lblToggleZips
        '
        Me.lblToggleZips.BackColor = System.Drawing.Color.Transparent
        Me.lblToggleZips.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblToggleZips.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToggleZips.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblToggleZips.Location = New System.Drawing.Point(0, 342)
        Me.lblToggleZips.Name = "lblToggleZips"
        Me.lblToggleZips.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblToggleZips.Size = New System.Drawing.Size(105, 25)
        Me.lblToggleZips.TabIndex = 7
        Me.lblToggleZips.Text = "Select All"
        Me.lblToggleZips.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.btnDeleteSearch)
        Me.GroupBox2.Controls.Add(Me.fldSavedSearches)
        Me.GroupBox2.Controls.Add(Me.btnAddSearch)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(12, 30)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(250, 52)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Saved Searches "
        '
        'fldSavedSearches
        '
        Me.fldSavedSearches.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.fldSavedSearches.FormattingEnabled = True
        Me.fldSavedSearches.Location = New System.Drawing.Point(12, 21)
        Me.fldSavedSearches.MaxLength = 255
        Me.fldSavedSearches.Name = "fldSavedSearches"
        Me.fldSavedSearches.Size = New System.Drawing.Size(191, 24)
        Me.fldSavedSearches.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(12, 524)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(247, 37)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Hold <Cntrl> to Select Multiple Items (Shift for ranges)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.AliceBlue
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(592, 19)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Select Which Records to Use Based on the Following Criteria:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.Controls.Add(Me.btnClearInterested)
        Me.Frame1.Controls.Add(Me.btnMailTo)
        Me.Frame1.Controls.Add(Me.btnPool)
        Me.Frame1.Controls.Add(Me.btnMultiParcel)
        Me.Frame1.Controls.Add(Me.btnTrusteeOffice)
        Me.Frame1.Controls.Add(Me.btnActive)
        Me.Frame1.Controls.Add(Me.btnInterested)
        Me.Frame1.Controls.Add(Me.btnCourthouse)
        Me.Frame1.Controls.Add(Me.btnClearAllMailTo)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(402, 392)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(193, 164)
        Me.Frame1.TabIndex = 17
        Me.Frame1.TabStop = False
        Me.Frame1.Text = " Selections "
        '
        'btnMailTo
        '
        Me.btnMailTo.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnMailTo.Location = New System.Drawing.Point(17, 61)
        Me.btnMailTo.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.btnMailTo.Name = "btnMailTo"
        Me.btnMailTo.Size = New System.Drawing.Size(88, 18)
        Me.btnMailTo.TabIndex = 4
        Me.btnMailTo.Text = "Mail To"
        Me.btnMailTo.UseVisualStyleBackColor = True
        '
        'btnPool
        '
        Me.btnPool.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnPool.Location = New System.Drawing.Point(17, 140)
        Me.btnPool.Name = "btnPool"
        Me.btnPool.Size = New System.Drawing.Size(124, 20)
        Me.btnPool.TabIndex = 12
        Me.btnPool.Text = "Has a Pool"
        Me.btnPool.UseVisualStyleBackColor = True
        '
        'btnMultiParcel
        '
        Me.btnMultiParcel.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnMultiParcel.Location = New System.Drawing.Point(17, 120)
        Me.btnMultiParcel.Name = "btnMultiParcel"
        Me.btnMultiParcel.Size = New System.Drawing.Size(124, 20)
        Me.btnMultiParcel.TabIndex = 11
        Me.btnMultiParcel.Text = "Multiple Parcels"
        Me.btnMultiParcel.UseVisualStyleBackColor = True
        '
        'btnTrusteeOffice
        '
        Me.btnTrusteeOffice.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnTrusteeOffice.Location = New System.Drawing.Point(17, 99)
        Me.btnTrusteeOffice.Name = "btnTrusteeOffice"
        Me.btnTrusteeOffice.Size = New System.Drawing.Size(117, 21)
        Me.btnTrusteeOffice.TabIndex = 6
        Me.btnTrusteeOffice.Text = "Trustee's Office"
        Me.btnTrusteeOffice.UseVisualStyleBackColor = True
        '
        'btnActive
        '
        Me.btnActive.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnActive.Location = New System.Drawing.Point(17, 40)
        Me.btnActive.Name = "btnActive"
        Me.btnActive.Size = New System.Drawing.Size(170, 20)
        Me.btnActive.TabIndex = 3
        Me.btnActive.Text = "Active / Cancelled"
        Me.btnActive.UseVisualStyleBackColor = True
        '
        'btnInterested
        '
        Me.btnInterested.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnInterested.Location = New System.Drawing.Point(17, 20)
        Me.btnInterested.Name = "btnInterested"
        Me.btnInterested.Size = New System.Drawing.Size(95, 20)
        Me.btnInterested.TabIndex = 2
        Me.btnInterested.Text = "Interested"
        Me.btnInterested.UseVisualStyleBackColor = True
        '
        'btnCourthouse
        '
        Me.btnCourthouse.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnCourthouse.Location = New System.Drawing.Point(17, 80)
        Me.btnCourthouse.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.btnCourthouse.Name = "btnCourthouse"
        Me.btnCourthouse.Size = New System.Drawing.Size(157, 18)
        Me.btnCourthouse.TabIndex = 5
        Me.btnCourthouse.Text = "Courthouse"
        Me.btnCourthouse.UseVisualStyleBackColor = True
        '
        'frameValue
        '
        Me.frameValue.BackColor = System.Drawing.Color.White
        Me.frameValue.Controls.Add(Me.fldValueMin)
        Me.frameValue.Controls.Add(Me.fldValueMax)
        Me.frameValue.Controls.Add(Me.Label4)
        Me.frameValue.Controls.Add(Me.Label6)
        Me.frameValue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameValue.Location = New System.Drawing.Point(278, 449)
        Me.frameValue.Name = "frameValue"
        Me.frameValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameValue.Size = New System.Drawing.Size(114, 107)
        Me.frameValue.TabIndex = 11
        Me.frameValue.TabStop = False
        Me.frameValue.Text = "Value "
        '
        'fldValueMin
        '
        Me.fldValueMin.AcceptsReturn = True
        Me.fldValueMin.BackColor = System.Drawing.SystemColors.Window
        Me.fldValueMin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fldValueMin.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.fldValueMin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fldValueMin.Location = New System.Drawing.Point(8, 40)
        Me.fldValueMin.MaxLength = 0
        Me.fldValueMin.Name = "fldValueMin"
        Me.fldValueMin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fldValueMin.Size = New System.Drawing.Size(98, 22)
        Me.fldValueMin.TabIndex = 13
        Me.fldValueMin.Text = "0"
        '
        'fldValueMax
        '
        Me.fldValueMax.AcceptsReturn = True
        Me.fldValueMax.BackColor = System.Drawing.SystemColors.Window
        Me.fldValueMax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fldValueMax.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.fldValueMax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fldValueMax.Location = New System.Drawing.Point(8, 79)
        Me.fldValueMax.MaxLength = 0
        Me.fldValueMax.Name = "fldValueMax"
        Me.fldValueMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fldValueMax.Size = New System.Drawing.Size(98, 22)
        Me.fldValueMax.TabIndex = 12
        Me.fldValueMax.Text = "100000000"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(32, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(49, 17)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "FROM"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(33, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(49, 17)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "TO"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnOtherSearches
        '
        Me.btnOtherSearches.BackColor = System.Drawing.SystemColors.Control
        Me.btnOtherSearches.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnOtherSearches.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOtherSearches.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnOtherSearches.Location = New System.Drawing.Point(111, 571)
        Me.btnOtherSearches.Name = "btnOtherSearches"
        Me.btnOtherSearches.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnOtherSearches.Size = New System.Drawing.Size(113, 26)
        Me.btnOtherSearches.TabIndex = 24
        Me.btnOtherSearches.Text = "Other Searches"
        Me.btnOtherSearches.UseVisualStyleBackColor = False
        '
        'formCriteria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(607, 602)
        Me.Controls.Add(Me.btnClearForm)
        Me.Controls.Add(Me.btnShowQuery)
        Me.Controls.Add(Me.btnOtherSearches)
        Me.Controls.Add(Me.btnSingleRecView)
        Me.Controls.Add(Me.btnDatagrid)
        Me.Controls.Add(Me.frameConfigure)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(184, 250)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formCriteria"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Criteria"
        Me.frameConfigure.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.frameActionDate.ResumeLayout(False)
        Me.frameActionDate.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.frameValue.ResumeLayout(False)
        Me.frameValue.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnResidential As System.Windows.Forms.CheckBox
    Friend WithEvents btnCommercial As System.Windows.Forms.CheckBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents fldCounties As System.Windows.Forms.ComboBox
    Friend WithEvents btnActive As System.Windows.Forms.CheckBox
    Friend WithEvents btnInterested As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dtSaleTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtSaleFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnMailTo As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents fldSavedSearches As System.Windows.Forms.ComboBox
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnDeleteSearch As System.Windows.Forms.Button
    Friend WithEvents btnAddSearch As System.Windows.Forms.Button
    Friend WithEvents fldReports As System.Windows.Forms.ComboBox
    Friend WithEvents btnTrusteeOffice As System.Windows.Forms.CheckBox
    Friend WithEvents btnCourthouse As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents fldEquityPercent As System.Windows.Forms.ComboBox
    Friend WithEvents btnMobile As System.Windows.Forms.CheckBox
    Friend WithEvents btnCondo As System.Windows.Forms.CheckBox
    Friend WithEvents btnIndustrial As System.Windows.Forms.CheckBox
    Friend WithEvents btnApartment As System.Windows.Forms.CheckBox
    Friend WithEvents btnAgricultural As System.Windows.Forms.CheckBox
    Friend WithEvents btn24Plex As System.Windows.Forms.CheckBox
    Friend WithEvents btnVacant As System.Windows.Forms.CheckBox
    Friend WithEvents btnOther As System.Windows.Forms.CheckBox
    Friend WithEvents btnSFR As System.Windows.Forms.CheckBox
    Friend WithEvents btnClearAllMailTo As System.Windows.Forms.Button
    Public WithEvents frameActionDate As System.Windows.Forms.GroupBox
    Friend WithEvents dtActionTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtActionFrom As System.Windows.Forms.DateTimePicker
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnMultiParcel As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents fldTrustees As System.Windows.Forms.ComboBox
    Friend WithEvents btnPool As System.Windows.Forms.CheckBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents fldMinBldg As System.Windows.Forms.TextBox
    Public WithEvents fldMinLot As System.Windows.Forms.TextBox
    Public WithEvents btnOtherSearches As System.Windows.Forms.Button
    Friend WithEvents btnClearInterested As System.Windows.Forms.Button
    Friend WithEvents btnShowQuery As System.Windows.Forms.Button
    Friend WithEvents btnUseActionDate As System.Windows.Forms.CheckBox
    Friend WithEvents btnClearForm As System.Windows.Forms.Button

End Class
