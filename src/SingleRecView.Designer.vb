Partial Class SingleRecView
     Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SingleRecView))
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.fldBeneficiaryZip = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.fldBeneficiaryState = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.fldBeneficiaryCity = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.fldBeneficiaryAddress = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.fldTrusteePlus4 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.fldTrusteePhone = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.fldBeneficiary = New System.Windows.Forms.TextBox()
        Me.fldTrusteeZip = New System.Windows.Forms.TextBox()
        Me.fldTrusteeSaleNumber = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.fldTrusteeState = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.fldTrusteeCity = New System.Windows.Forms.TextBox()
        Me.fldTrustee = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.fldTrusteeAddress = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.fldMCRNum = New System.Windows.Forms.TextBox()
        Me.fldLot = New System.Windows.Forms.TextBox()
        Me.fldSubdivision = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.fldTrustorLast = New System.Windows.Forms.TextBox()
        Me.fldTrustorFirst = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.fldStatus = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.fldFileNumber = New System.Windows.Forms.TextBox()
        Me.fldPropertyType = New System.Windows.Forms.TextBox()
        Me.fldSalePlace = New System.Windows.Forms.TextBox()
        Me.fldParcel = New System.Windows.Forms.TextBox()
        Me.fldCounty = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.fldMailingPlus4 = New System.Windows.Forms.TextBox()
        Me.fldPropertyPlus4 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.fldMailingZip = New System.Windows.Forms.TextBox()
        Me.fldPropertyZip = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.fldMailingAddress = New System.Windows.Forms.TextBox()
        Me.fldPropertyState = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.fldPropertyCity = New System.Windows.Forms.TextBox()
        Me.fldMailingCity = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.fldPropertyAddress = New System.Windows.Forms.TextBox()
        Me.fldMailingState = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.fldCurrentOwnerLast = New System.Windows.Forms.TextBox()
        Me.fldCurrentOwnerFirst = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btnParcel = New System.Windows.Forms.Button()
        Me.fldPType = New System.Windows.Forms.TextBox()
        Me.fldPool = New System.Windows.Forms.TextBox()
        Me.fldBldgSquareFeet = New System.Windows.Forms.TextBox()
        Me.fldLotSquareFeet = New System.Windows.Forms.TextBox()
        Me.fldLotAcres = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.fldYearBuilt = New System.Windows.Forms.TextBox()
        Me.fldPropertyUseCode = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnPrintForm = New System.Windows.Forms.Button()
        Me.btnPostponed = New System.Windows.Forms.Button()
        Me.btnRecorder = New System.Windows.Forms.Button()
        Me.btnMailTo = New System.Windows.Forms.CheckBox()
        Me.dtSaleTime = New System.Windows.Forms.DateTimePicker()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnInterested = New System.Windows.Forms.CheckBox()
        Me.fldComments = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.tabContainer = New System.Windows.Forms.TabControl()
        Me.tabPropInfo = New System.Windows.Forms.TabPage()
        Me.frameEquity = New System.Windows.Forms.GroupBox()
        Me.fldEquityPercent = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.fldEstEquity = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.fldMultiParcels = New System.Windows.Forms.ComboBox()
        Me.btnRecMtgFile = New System.Windows.Forms.Button()
        Me.btnRecDeedFile = New System.Windows.Forms.Button()
        Me.btnRecCancel = New System.Windows.Forms.Button()
        Me.fldTaxYear = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.fldParcelCount = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.fldFhaVa = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.fldDeedFileNumber = New System.Windows.Forms.TextBox()
        Me.fldAssessorFCV = New System.Windows.Forms.TextBox()
        Me.fldCancelFileNumber = New System.Windows.Forms.TextBox()
        Me.fldMortgageFileNumber = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.fldCompValue = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.fldMortgageAmt = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.fldDeedSalePrice = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.tabMap = New System.Windows.Forms.TabPage()
        Me.myBrowser = New System.Windows.Forms.WebBrowser()
        Me.btnBigMap = New System.Windows.Forms.LinkLabel()
        Me.btnAssessorMap = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.dtMortgageDate = New ObviZa.ProjectMentor.Windows.Controls.NullableDateTimePicker()
        Me.dtDeedDate = New ObviZa.ProjectMentor.Windows.Controls.NullableDateTimePicker()
        Me.dtCancelDate = New ObviZa.ProjectMentor.Windows.Controls.NullableDateTimePicker()
        Me.dtActionDate = New ObviZa.ProjectMentor.Windows.Controls.NullableDateTimePicker()
        Me.dtSaleDate = New ObviZa.ProjectMentor.Windows.Controls.NullableDateTimePicker()
        Me.dtFileDate = New ObviZa.ProjectMentor.Windows.Controls.NullableDateTimePicker()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.tabContainer.SuspendLayout()
        Me.tabPropInfo.SuspendLayout()
        Me.frameEquity.SuspendLayout()
        Me.tabMap.SuspendLayout()
        Me.SuspendLayout()
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.btnDelete, Me.ToolStripSeparator4, Me.btnSave, Me.ToolStripSeparator1})
        Me.BindingNavigator1.Location = New System.Drawing.Point(3, 295)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator1.Size = New System.Drawing.Size(344, 25)
        Me.BindingNavigator1.Stretch = True
        Me.BindingNavigator1.TabIndex = 31
        Me.BindingNavigator1.Text = "BindingNavigator2"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Total number of items"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "Move previous"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = "Move last"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'btnDelete
        '
        Me.btnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeftAutoMirrorImage = True
        Me.btnDelete.Size = New System.Drawing.Size(23, 22)
        Me.btnDelete.Text = "Delete"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'btnSave
        '
        Me.btnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(23, 22)
        Me.btnSave.Text = "&Save"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.SkyBlue
        Me.GroupBox9.Controls.Add(Me.TextBox7)
        Me.GroupBox9.Controls.Add(Me.TextBox2)
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.Controls.Add(Me.fldBeneficiaryZip)
        Me.GroupBox9.Controls.Add(Me.Label16)
        Me.GroupBox9.Controls.Add(Me.fldBeneficiaryState)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.fldBeneficiaryCity)
        Me.GroupBox9.Controls.Add(Me.Label31)
        Me.GroupBox9.Controls.Add(Me.fldBeneficiaryAddress)
        Me.GroupBox9.Controls.Add(Me.Label32)
        Me.GroupBox9.Controls.Add(Me.fldTrusteePlus4)
        Me.GroupBox9.Controls.Add(Me.Label49)
        Me.GroupBox9.Controls.Add(Me.fldTrusteePhone)
        Me.GroupBox9.Controls.Add(Me.Label18)
        Me.GroupBox9.Controls.Add(Me.fldBeneficiary)
        Me.GroupBox9.Controls.Add(Me.fldTrusteeZip)
        Me.GroupBox9.Controls.Add(Me.fldTrusteeSaleNumber)
        Me.GroupBox9.Controls.Add(Me.Label19)
        Me.GroupBox9.Controls.Add(Me.fldTrusteeState)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Controls.Add(Me.fldTrusteeCity)
        Me.GroupBox9.Controls.Add(Me.fldTrustee)
        Me.GroupBox9.Controls.Add(Me.Label28)
        Me.GroupBox9.Controls.Add(Me.Label51)
        Me.GroupBox9.Controls.Add(Me.fldTrusteeAddress)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.Label52)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(361, 170)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(525, 213)
        Me.GroupBox9.TabIndex = 150
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = " Trustees && Trustor Info "
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(397, 127)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(118, 22)
        Me.TextBox7.TabIndex = 52
        Me.TextBox7.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(468, 181)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(47, 22)
        Me.TextBox2.TabIndex = 57
        Me.TextBox2.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(10, 157)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 16)
        Me.Label15.TabIndex = 204
        Me.Label15.Text = "Address"
        '
        'fldBeneficiaryZip
        '
        Me.fldBeneficiaryZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldBeneficiaryZip.Location = New System.Drawing.Point(350, 180)
        Me.fldBeneficiaryZip.Name = "fldBeneficiaryZip"
        Me.fldBeneficiaryZip.Size = New System.Drawing.Size(68, 22)
        Me.fldBeneficiaryZip.TabIndex = 56
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(419, 184)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 16)
        Me.Label16.TabIndex = 208
        Me.Label16.Text = "Plus4"
        Me.Label16.Visible = False
        '
        'fldBeneficiaryState
        '
        Me.fldBeneficiaryState.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldBeneficiaryState.Location = New System.Drawing.Point(290, 181)
        Me.fldBeneficiaryState.Name = "fldBeneficiaryState"
        Me.fldBeneficiaryState.Size = New System.Drawing.Size(27, 22)
        Me.fldBeneficiaryState.TabIndex = 55
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(248, 184)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(39, 16)
        Me.Label30.TabIndex = 206
        Me.Label30.Text = "State"
        '
        'fldBeneficiaryCity
        '
        Me.fldBeneficiaryCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldBeneficiaryCity.Location = New System.Drawing.Point(98, 181)
        Me.fldBeneficiaryCity.Name = "fldBeneficiaryCity"
        Me.fldBeneficiaryCity.Size = New System.Drawing.Size(149, 22)
        Me.fldBeneficiaryCity.TabIndex = 54
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(10, 184)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(30, 16)
        Me.Label31.TabIndex = 205
        Me.Label31.Text = "City"
        '
        'fldBeneficiaryAddress
        '
        Me.fldBeneficiaryAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldBeneficiaryAddress.Location = New System.Drawing.Point(98, 154)
        Me.fldBeneficiaryAddress.Name = "fldBeneficiaryAddress"
        Me.fldBeneficiaryAddress.Size = New System.Drawing.Size(417, 22)
        Me.fldBeneficiaryAddress.TabIndex = 53
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(320, 184)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(27, 16)
        Me.Label32.TabIndex = 207
        Me.Label32.Text = "Zip"
        '
        'fldTrusteePlus4
        '
        Me.fldTrusteePlus4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldTrusteePlus4.Location = New System.Drawing.Point(468, 74)
        Me.fldTrusteePlus4.Name = "fldTrusteePlus4"
        Me.fldTrusteePlus4.Size = New System.Drawing.Size(47, 22)
        Me.fldTrusteePlus4.TabIndex = 49
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(9, 130)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(75, 16)
        Me.Label49.TabIndex = 148
        Me.Label49.Text = "Beneficiary"
        '
        'fldTrusteePhone
        '
        Me.fldTrusteePhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldTrusteePhone.Location = New System.Drawing.Point(397, 21)
        Me.fldTrusteePhone.Name = "fldTrusteePhone"
        Me.fldTrusteePhone.Size = New System.Drawing.Size(118, 22)
        Me.fldTrusteePhone.TabIndex = 44
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(10, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(59, 16)
        Me.Label18.TabIndex = 117
        Me.Label18.Text = "Address"
        '
        'fldBeneficiary
        '
        Me.fldBeneficiary.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldBeneficiary.Location = New System.Drawing.Point(98, 127)
        Me.fldBeneficiary.Name = "fldBeneficiary"
        Me.fldBeneficiary.Size = New System.Drawing.Size(293, 22)
        Me.fldBeneficiary.TabIndex = 51
        '
        'fldTrusteeZip
        '
        Me.fldTrusteeZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldTrusteeZip.Location = New System.Drawing.Point(350, 74)
        Me.fldTrusteeZip.Name = "fldTrusteeZip"
        Me.fldTrusteeZip.Size = New System.Drawing.Size(68, 22)
        Me.fldTrusteeZip.TabIndex = 48
        '
        'fldTrusteeSaleNumber
        '
        Me.fldTrusteeSaleNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldTrusteeSaleNumber.Location = New System.Drawing.Point(98, 101)
        Me.fldTrusteeSaleNumber.Name = "fldTrusteeSaleNumber"
        Me.fldTrusteeSaleNumber.Size = New System.Drawing.Size(317, 22)
        Me.fldTrusteeSaleNumber.TabIndex = 50
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(419, 77)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 16)
        Me.Label19.TabIndex = 121
        Me.Label19.Text = "Plus4"
        '
        'fldTrusteeState
        '
        Me.fldTrusteeState.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldTrusteeState.Location = New System.Drawing.Point(290, 74)
        Me.fldTrusteeState.Name = "fldTrusteeState"
        Me.fldTrusteeState.Size = New System.Drawing.Size(27, 22)
        Me.fldTrusteeState.TabIndex = 47
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(248, 77)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(39, 16)
        Me.Label20.TabIndex = 119
        Me.Label20.Text = "State"
        '
        'fldTrusteeCity
        '
        Me.fldTrusteeCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldTrusteeCity.Location = New System.Drawing.Point(98, 74)
        Me.fldTrusteeCity.Name = "fldTrusteeCity"
        Me.fldTrusteeCity.Size = New System.Drawing.Size(149, 22)
        Me.fldTrusteeCity.TabIndex = 46
        '
        'fldTrustee
        '
        Me.fldTrustee.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldTrustee.Location = New System.Drawing.Point(98, 21)
        Me.fldTrustee.Name = "fldTrustee"
        Me.fldTrustee.Size = New System.Drawing.Size(293, 22)
        Me.fldTrustee.TabIndex = 43
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(10, 77)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 16)
        Me.Label28.TabIndex = 118
        Me.Label28.Text = "City"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(10, 104)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(67, 16)
        Me.Label51.TabIndex = 149
        Me.Label51.Text = "TS Sale #"
        '
        'fldTrusteeAddress
        '
        Me.fldTrusteeAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldTrusteeAddress.Location = New System.Drawing.Point(98, 47)
        Me.fldTrusteeAddress.Name = "fldTrusteeAddress"
        Me.fldTrusteeAddress.Size = New System.Drawing.Size(417, 22)
        Me.fldTrusteeAddress.TabIndex = 45
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(320, 77)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(27, 16)
        Me.Label29.TabIndex = 120
        Me.Label29.Text = "Zip"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(9, 24)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(54, 16)
        Me.Label52.TabIndex = 150
        Me.Label52.Text = "Trustee"
        '
        'fldMCRNum
        '
        Me.fldMCRNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldMCRNum.Location = New System.Drawing.Point(240, 290)
        Me.fldMCRNum.Name = "fldMCRNum"
        Me.fldMCRNum.Size = New System.Drawing.Size(101, 22)
        Me.fldMCRNum.TabIndex = 17
        Me.fldMCRNum.Tag = ""
        '
        'fldLot
        '
        Me.fldLot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldLot.Location = New System.Drawing.Point(81, 290)
        Me.fldLot.Name = "fldLot"
        Me.fldLot.Size = New System.Drawing.Size(78, 22)
        Me.fldLot.TabIndex = 16
        Me.fldLot.Tag = ""
        '
        'fldSubdivision
        '
        Me.fldSubdivision.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldSubdivision.Location = New System.Drawing.Point(5, 262)
        Me.fldSubdivision.Name = "fldSubdivision"
        Me.fldSubdivision.Size = New System.Drawing.Size(336, 22)
        Me.fldSubdivision.TabIndex = 15
        Me.fldSubdivision.Tag = ""
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(165, 293)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(66, 16)
        Me.Label69.TabIndex = 189
        Me.Label69.Text = "MCRNum"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(6, 294)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(26, 16)
        Me.Label59.TabIndex = 188
        Me.Label59.Text = "Lot"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(6, 247)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(78, 16)
        Me.Label60.TabIndex = 187
        Me.Label60.Text = "Subdivision"
        '
        'fldTrustorLast
        '
        Me.fldTrustorLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldTrustorLast.Location = New System.Drawing.Point(5, 58)
        Me.fldTrustorLast.Name = "fldTrustorLast"
        Me.fldTrustorLast.Size = New System.Drawing.Size(173, 22)
        Me.fldTrustorLast.TabIndex = 3
        '
        'fldTrustorFirst
        '
        Me.fldTrustorFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldTrustorFirst.Location = New System.Drawing.Point(180, 58)
        Me.fldTrustorFirst.Name = "fldTrustorFirst"
        Me.fldTrustorFirst.Size = New System.Drawing.Size(161, 22)
        Me.fldTrustorFirst.TabIndex = 4
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(2, 42)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(50, 16)
        Me.Label27.TabIndex = 204
        Me.Label27.Text = "Trustor"
        '
        'fldStatus
        '
        Me.fldStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldStatus.Location = New System.Drawing.Point(228, 91)
        Me.fldStatus.Name = "fldStatus"
        Me.fldStatus.Size = New System.Drawing.Size(113, 22)
        Me.fldStatus.TabIndex = 27
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 15)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 16)
        Me.Label13.TabIndex = 182
        Me.Label13.Text = "Filed"
        '
        'fldFileNumber
        '
        Me.fldFileNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldFileNumber.Location = New System.Drawing.Point(228, 12)
        Me.fldFileNumber.Name = "fldFileNumber"
        Me.fldFileNumber.Size = New System.Drawing.Size(113, 22)
        Me.fldFileNumber.TabIndex = 20
        '
        'fldPropertyType
        '
        Me.fldPropertyType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldPropertyType.Location = New System.Drawing.Point(185, 126)
        Me.fldPropertyType.Name = "fldPropertyType"
        Me.fldPropertyType.Size = New System.Drawing.Size(330, 22)
        Me.fldPropertyType.TabIndex = 42
        '
        'fldSalePlace
        '
        Me.fldSalePlace.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldSalePlace.Location = New System.Drawing.Point(228, 65)
        Me.fldSalePlace.Name = "fldSalePlace"
        Me.fldSalePlace.Size = New System.Drawing.Size(113, 22)
        Me.fldSalePlace.TabIndex = 24
        '
        'fldParcel
        '
        Me.fldParcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldParcel.Location = New System.Drawing.Point(136, 47)
        Me.fldParcel.Name = "fldParcel"
        Me.fldParcel.Size = New System.Drawing.Size(117, 22)
        Me.fldParcel.TabIndex = 35
        '
        'fldCounty
        '
        Me.fldCounty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldCounty.Location = New System.Drawing.Point(136, 21)
        Me.fldCounty.Name = "fldCounty"
        Me.fldCounty.Size = New System.Drawing.Size(142, 22)
        Me.fldCounty.TabIndex = 32
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(9, 129)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(116, 16)
        Me.Label23.TabIndex = 185
        Me.Label23.Text = "Use Code && Desc"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(9, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 16)
        Me.Label22.TabIndex = 184
        Me.Label22.Text = "Parcel ID"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(9, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(49, 16)
        Me.Label14.TabIndex = 181
        Me.Label14.Text = "County"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.SkyBlue
        Me.GroupBox6.Controls.Add(Me.fldMCRNum)
        Me.GroupBox6.Controls.Add(Me.fldMailingPlus4)
        Me.GroupBox6.Controls.Add(Me.fldLot)
        Me.GroupBox6.Controls.Add(Me.fldPropertyPlus4)
        Me.GroupBox6.Controls.Add(Me.fldSubdivision)
        Me.GroupBox6.Controls.Add(Me.Label69)
        Me.GroupBox6.Controls.Add(Me.Label59)
        Me.GroupBox6.Controls.Add(Me.Label60)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.fldMailingZip)
        Me.GroupBox6.Controls.Add(Me.fldPropertyZip)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.fldMailingAddress)
        Me.GroupBox6.Controls.Add(Me.fldPropertyState)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.fldPropertyCity)
        Me.GroupBox6.Controls.Add(Me.fldMailingCity)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.fldPropertyAddress)
        Me.GroupBox6.Controls.Add(Me.fldMailingState)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.fldTrustorLast)
        Me.GroupBox6.Controls.Add(Me.fldCurrentOwnerLast)
        Me.GroupBox6.Controls.Add(Me.fldTrustorFirst)
        Me.GroupBox6.Controls.Add(Me.fldCurrentOwnerFirst)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(5, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(350, 322)
        Me.GroupBox6.TabIndex = 147
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = " Current Owner (Last/First) "
        '
        'fldMailingPlus4
        '
        Me.fldMailingPlus4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldMailingPlus4.Location = New System.Drawing.Point(290, 140)
        Me.fldMailingPlus4.Name = "fldMailingPlus4"
        Me.fldMailingPlus4.Size = New System.Drawing.Size(51, 22)
        Me.fldMailingPlus4.TabIndex = 9
        '
        'fldPropertyPlus4
        '
        Me.fldPropertyPlus4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldPropertyPlus4.Location = New System.Drawing.Point(290, 222)
        Me.fldPropertyPlus4.Name = "fldPropertyPlus4"
        Me.fldPropertyPlus4.Size = New System.Drawing.Size(51, 22)
        Me.fldPropertyPlus4.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(2, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 16)
        Me.Label3.TabIndex = 97
        Me.Label3.Text = "Mailing Address"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 165)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 16)
        Me.Label2.TabIndex = 207
        Me.Label2.Text = "Property Address"
        '
        'fldMailingZip
        '
        Me.fldMailingZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldMailingZip.Location = New System.Drawing.Point(217, 140)
        Me.fldMailingZip.Name = "fldMailingZip"
        Me.fldMailingZip.Size = New System.Drawing.Size(67, 22)
        Me.fldMailingZip.TabIndex = 8
        '
        'fldPropertyZip
        '
        Me.fldPropertyZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldPropertyZip.Location = New System.Drawing.Point(217, 222)
        Me.fldPropertyZip.Name = "fldPropertyZip"
        Me.fldPropertyZip.Size = New System.Drawing.Size(67, 22)
        Me.fldPropertyZip.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(214, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 16)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "Zip"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(287, 206)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 16)
        Me.Label8.TabIndex = 211
        Me.Label8.Text = "Plus4"
        '
        'fldMailingAddress
        '
        Me.fldMailingAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldMailingAddress.Location = New System.Drawing.Point(5, 99)
        Me.fldMailingAddress.Name = "fldMailingAddress"
        Me.fldMailingAddress.Size = New System.Drawing.Size(336, 22)
        Me.fldMailingAddress.TabIndex = 5
        '
        'fldPropertyState
        '
        Me.fldPropertyState.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldPropertyState.Location = New System.Drawing.Point(167, 222)
        Me.fldPropertyState.Name = "fldPropertyState"
        Me.fldPropertyState.Size = New System.Drawing.Size(44, 22)
        Me.fldPropertyState.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(2, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 16)
        Me.Label6.TabIndex = 98
        Me.Label6.Text = "City"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(164, 206)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 16)
        Me.Label9.TabIndex = 209
        Me.Label9.Text = "State"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(287, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 16)
        Me.Label4.TabIndex = 101
        Me.Label4.Text = "Plus4"
        '
        'fldPropertyCity
        '
        Me.fldPropertyCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldPropertyCity.Location = New System.Drawing.Point(5, 222)
        Me.fldPropertyCity.Name = "fldPropertyCity"
        Me.fldPropertyCity.Size = New System.Drawing.Size(156, 22)
        Me.fldPropertyCity.TabIndex = 11
        '
        'fldMailingCity
        '
        Me.fldMailingCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldMailingCity.Location = New System.Drawing.Point(5, 140)
        Me.fldMailingCity.Name = "fldMailingCity"
        Me.fldMailingCity.Size = New System.Drawing.Size(156, 22)
        Me.fldMailingCity.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(2, 206)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 16)
        Me.Label10.TabIndex = 208
        Me.Label10.Text = "City"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(164, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 16)
        Me.Label5.TabIndex = 99
        Me.Label5.Text = "State"
        '
        'fldPropertyAddress
        '
        Me.fldPropertyAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldPropertyAddress.Location = New System.Drawing.Point(5, 181)
        Me.fldPropertyAddress.Name = "fldPropertyAddress"
        Me.fldPropertyAddress.Size = New System.Drawing.Size(336, 22)
        Me.fldPropertyAddress.TabIndex = 10
        '
        'fldMailingState
        '
        Me.fldMailingState.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldMailingState.Location = New System.Drawing.Point(167, 140)
        Me.fldMailingState.Name = "fldMailingState"
        Me.fldMailingState.Size = New System.Drawing.Size(44, 22)
        Me.fldMailingState.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(214, 206)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 16)
        Me.Label11.TabIndex = 210
        Me.Label11.Text = "Zip"
        '
        'fldCurrentOwnerLast
        '
        Me.fldCurrentOwnerLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldCurrentOwnerLast.Location = New System.Drawing.Point(5, 18)
        Me.fldCurrentOwnerLast.Name = "fldCurrentOwnerLast"
        Me.fldCurrentOwnerLast.Size = New System.Drawing.Size(173, 22)
        Me.fldCurrentOwnerLast.TabIndex = 1
        '
        'fldCurrentOwnerFirst
        '
        Me.fldCurrentOwnerFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldCurrentOwnerFirst.Location = New System.Drawing.Point(180, 18)
        Me.fldCurrentOwnerFirst.Name = "fldCurrentOwnerFirst"
        Me.fldCurrentOwnerFirst.Size = New System.Drawing.Size(161, 22)
        Me.fldCurrentOwnerFirst.TabIndex = 2
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.SkyBlue
        Me.GroupBox5.Controls.Add(Me.btnParcel)
        Me.GroupBox5.Controls.Add(Me.fldPType)
        Me.GroupBox5.Controls.Add(Me.fldPool)
        Me.GroupBox5.Controls.Add(Me.fldPropertyType)
        Me.GroupBox5.Controls.Add(Me.fldBldgSquareFeet)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.fldLotSquareFeet)
        Me.GroupBox5.Controls.Add(Me.fldLotAcres)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.fldYearBuilt)
        Me.GroupBox5.Controls.Add(Me.fldPropertyUseCode)
        Me.GroupBox5.Controls.Add(Me.Label72)
        Me.GroupBox5.Controls.Add(Me.Label54)
        Me.GroupBox5.Controls.Add(Me.fldParcel)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.fldCounty)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(361, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(525, 157)
        Me.GroupBox5.TabIndex = 149
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Property Detail"
        '
        'btnParcel
        '
        Me.btnParcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnParcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnParcel.FlatAppearance.BorderSize = 0
        Me.btnParcel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnParcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnParcel.Image = CType(resources.GetObject("btnParcel.Image"), System.Drawing.Image)
        Me.btnParcel.Location = New System.Drawing.Point(103, 46)
        Me.btnParcel.Name = "btnParcel"
        Me.btnParcel.Size = New System.Drawing.Size(27, 24)
        Me.btnParcel.TabIndex = 34
        Me.btnParcel.UseVisualStyleBackColor = True
        '
        'fldPType
        '
        Me.fldPType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldPType.Location = New System.Drawing.Point(136, 73)
        Me.fldPType.Name = "fldPType"
        Me.fldPType.Size = New System.Drawing.Size(117, 22)
        Me.fldPType.TabIndex = 37
        Me.fldPType.Tag = ""
        '
        'fldPool
        '
        Me.fldPool.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldPool.Location = New System.Drawing.Point(438, 98)
        Me.fldPool.Name = "fldPool"
        Me.fldPool.Size = New System.Drawing.Size(77, 22)
        Me.fldPool.TabIndex = 40
        Me.fldPool.Tag = ""
        '
        'fldBldgSquareFeet
        '
        Me.fldBldgSquareFeet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldBldgSquareFeet.Location = New System.Drawing.Point(438, 45)
        Me.fldBldgSquareFeet.Name = "fldBldgSquareFeet"
        Me.fldBldgSquareFeet.Size = New System.Drawing.Size(77, 22)
        Me.fldBldgSquareFeet.TabIndex = 36
        Me.fldBldgSquareFeet.Tag = ""
        '
        'fldLotSquareFeet
        '
        Me.fldLotSquareFeet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldLotSquareFeet.Location = New System.Drawing.Point(438, 71)
        Me.fldLotSquareFeet.Name = "fldLotSquareFeet"
        Me.fldLotSquareFeet.Size = New System.Drawing.Size(77, 22)
        Me.fldLotSquareFeet.TabIndex = 38
        Me.fldLotSquareFeet.Tag = ""
        '
        'fldLotAcres
        '
        Me.fldLotAcres.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldLotAcres.Location = New System.Drawing.Point(438, 19)
        Me.fldLotAcres.Name = "fldLotAcres"
        Me.fldLotAcres.Size = New System.Drawing.Size(77, 22)
        Me.fldLotAcres.TabIndex = 33
        Me.fldLotAcres.Tag = ""
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(312, 21)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(64, 16)
        Me.Label34.TabIndex = 253
        Me.Label34.Text = "Lot Acres"
        '
        'fldYearBuilt
        '
        Me.fldYearBuilt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldYearBuilt.Location = New System.Drawing.Point(136, 99)
        Me.fldYearBuilt.Name = "fldYearBuilt"
        Me.fldYearBuilt.Size = New System.Drawing.Size(77, 22)
        Me.fldYearBuilt.TabIndex = 39
        Me.fldYearBuilt.Tag = ""
        '
        'fldPropertyUseCode
        '
        Me.fldPropertyUseCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldPropertyUseCode.Location = New System.Drawing.Point(136, 126)
        Me.fldPropertyUseCode.Name = "fldPropertyUseCode"
        Me.fldPropertyUseCode.Size = New System.Drawing.Size(45, 22)
        Me.fldPropertyUseCode.TabIndex = 41
        Me.fldPropertyUseCode.Tag = ""
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(9, 74)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(94, 16)
        Me.Label72.TabIndex = 203
        Me.Label72.Text = "Property Type"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(312, 102)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(36, 16)
        Me.Label54.TabIndex = 202
        Me.Label54.Text = "Pool"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(311, 50)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(86, 16)
        Me.Label53.TabIndex = 201
        Me.Label53.Text = "Bldg Sq Feet"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(311, 76)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(76, 16)
        Me.Label46.TabIndex = 197
        Me.Label46.Text = "Lot Sq Feet"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(10, 101)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(65, 16)
        Me.Label45.TabIndex = 196
        Me.Label45.Text = "Year Built"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.SkyBlue
        Me.GroupBox3.Controls.Add(Me.btnPrintForm)
        Me.GroupBox3.Controls.Add(Me.dtActionDate)
        Me.GroupBox3.Controls.Add(Me.dtSaleDate)
        Me.GroupBox3.Controls.Add(Me.dtFileDate)
        Me.GroupBox3.Controls.Add(Me.btnPostponed)
        Me.GroupBox3.Controls.Add(Me.btnRecorder)
        Me.GroupBox3.Controls.Add(Me.btnMailTo)
        Me.GroupBox3.Controls.Add(Me.dtSaleTime)
        Me.GroupBox3.Controls.Add(Me.fldSalePlace)
        Me.GroupBox3.Controls.Add(Me.Label68)
        Me.GroupBox3.Controls.Add(Me.BindingNavigator1)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.fldStatus)
        Me.GroupBox3.Controls.Add(Me.btnInterested)
        Me.GroupBox3.Controls.Add(Me.fldFileNumber)
        Me.GroupBox3.Controls.Add(Me.fldComments)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(5, 335)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(350, 323)
        Me.GroupBox3.TabIndex = 148
        Me.GroupBox3.TabStop = False
        '
        'btnPrintForm
        '
        Me.btnPrintForm.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnPrintForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintForm.Location = New System.Drawing.Point(101, 119)
        Me.btnPrintForm.Name = "btnPrintForm"
        Me.btnPrintForm.Size = New System.Drawing.Size(113, 22)
        Me.btnPrintForm.TabIndex = 28
        Me.btnPrintForm.Text = "Print Page"
        Me.btnPrintForm.UseVisualStyleBackColor = True
        '
        'btnPostponed
        '
        Me.btnPostponed.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnPostponed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPostponed.Location = New System.Drawing.Point(228, 119)
        Me.btnPostponed.Name = "btnPostponed"
        Me.btnPostponed.Size = New System.Drawing.Size(113, 22)
        Me.btnPostponed.TabIndex = 29
        Me.btnPostponed.Text = "Postponed?"
        Me.btnPostponed.UseVisualStyleBackColor = True
        '
        'btnRecorder
        '
        Me.btnRecorder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnRecorder.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnRecorder.FlatAppearance.BorderSize = 0
        Me.btnRecorder.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnRecorder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecorder.Image = CType(resources.GetObject("btnRecorder.Image"), System.Drawing.Image)
        Me.btnRecorder.Location = New System.Drawing.Point(195, 12)
        Me.btnRecorder.Name = "btnRecorder"
        Me.btnRecorder.Size = New System.Drawing.Size(27, 24)
        Me.btnRecorder.TabIndex = 19
        Me.btnRecorder.UseVisualStyleBackColor = True
        '
        'btnMailTo
        '
        Me.btnMailTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMailTo.Location = New System.Drawing.Point(9, 93)
        Me.btnMailTo.Name = "btnMailTo"
        Me.btnMailTo.Size = New System.Drawing.Size(81, 22)
        Me.btnMailTo.TabIndex = 25
        Me.btnMailTo.Text = "Mail To"
        Me.btnMailTo.UseVisualStyleBackColor = True
        '
        'dtSaleTime
        '
        Me.dtSaleTime.CustomFormat = ""
        Me.dtSaleTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtSaleTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtSaleTime.Location = New System.Drawing.Point(228, 39)
        Me.dtSaleTime.Name = "dtSaleTime"
        Me.dtSaleTime.ShowUpDown = True
        Me.dtSaleTime.Size = New System.Drawing.Size(113, 22)
        Me.dtSaleTime.TabIndex = 22
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(7, 42)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(65, 16)
        Me.Label68.TabIndex = 212
        Me.Label68.Text = "SaleDate"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(7, 125)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 16)
        Me.Label17.TabIndex = 192
        Me.Label17.Text = "Comments"
        '
        'btnInterested
        '
        Me.btnInterested.AutoSize = True
        Me.btnInterested.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInterested.Location = New System.Drawing.Point(101, 94)
        Me.btnInterested.Name = "btnInterested"
        Me.btnInterested.Size = New System.Drawing.Size(86, 20)
        Me.btnInterested.TabIndex = 26
        Me.btnInterested.Text = "Interested"
        Me.btnInterested.UseVisualStyleBackColor = True
        '
        'fldComments
        '
        Me.fldComments.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldComments.Location = New System.Drawing.Point(9, 147)
        Me.fldComments.Multiline = True
        Me.fldComments.Name = "fldComments"
        Me.fldComments.Size = New System.Drawing.Size(332, 141)
        Me.fldComments.TabIndex = 30
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 16)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Action Date"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(150, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 16)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "Action Date"
        '
        'tabContainer
        '
        Me.tabContainer.Controls.Add(Me.tabPropInfo)
        Me.tabContainer.Controls.Add(Me.tabMap)
        Me.tabContainer.Location = New System.Drawing.Point(361, 389)
        Me.tabContainer.Name = "tabContainer"
        Me.tabContainer.SelectedIndex = 0
        Me.tabContainer.Size = New System.Drawing.Size(526, 270)
        Me.tabContainer.TabIndex = 58
        '
        'tabPropInfo
        '
        Me.tabPropInfo.BackColor = System.Drawing.Color.SkyBlue
        Me.tabPropInfo.Controls.Add(Me.frameEquity)
        Me.tabPropInfo.Controls.Add(Me.Label73)
        Me.tabPropInfo.Controls.Add(Me.fldMultiParcels)
        Me.tabPropInfo.Controls.Add(Me.dtMortgageDate)
        Me.tabPropInfo.Controls.Add(Me.dtDeedDate)
        Me.tabPropInfo.Controls.Add(Me.dtCancelDate)
        Me.tabPropInfo.Controls.Add(Me.btnRecMtgFile)
        Me.tabPropInfo.Controls.Add(Me.btnRecDeedFile)
        Me.tabPropInfo.Controls.Add(Me.btnRecCancel)
        Me.tabPropInfo.Controls.Add(Me.fldTaxYear)
        Me.tabPropInfo.Controls.Add(Me.Label35)
        Me.tabPropInfo.Controls.Add(Me.fldParcelCount)
        Me.tabPropInfo.Controls.Add(Me.Label33)
        Me.tabPropInfo.Controls.Add(Me.Label26)
        Me.tabPropInfo.Controls.Add(Me.fldFhaVa)
        Me.tabPropInfo.Controls.Add(Me.Label70)
        Me.tabPropInfo.Controls.Add(Me.fldDeedFileNumber)
        Me.tabPropInfo.Controls.Add(Me.fldAssessorFCV)
        Me.tabPropInfo.Controls.Add(Me.fldCancelFileNumber)
        Me.tabPropInfo.Controls.Add(Me.fldMortgageFileNumber)
        Me.tabPropInfo.Controls.Add(Me.Label12)
        Me.tabPropInfo.Controls.Add(Me.fldCompValue)
        Me.tabPropInfo.Controls.Add(Me.Label71)
        Me.tabPropInfo.Controls.Add(Me.Label47)
        Me.tabPropInfo.Controls.Add(Me.Label50)
        Me.tabPropInfo.Controls.Add(Me.fldMortgageAmt)
        Me.tabPropInfo.Controls.Add(Me.Label44)
        Me.tabPropInfo.Controls.Add(Me.fldDeedSalePrice)
        Me.tabPropInfo.Controls.Add(Me.Label25)
        Me.tabPropInfo.Controls.Add(Me.Label42)
        Me.tabPropInfo.Controls.Add(Me.Label24)
        Me.tabPropInfo.Controls.Add(Me.Label43)
        Me.tabPropInfo.Location = New System.Drawing.Point(4, 22)
        Me.tabPropInfo.Name = "tabPropInfo"
        Me.tabPropInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPropInfo.Size = New System.Drawing.Size(518, 244)
        Me.tabPropInfo.TabIndex = 0
        Me.tabPropInfo.Text = "Property Info"
        '
        'frameEquity
        '
        Me.frameEquity.BackColor = System.Drawing.Color.SkyBlue
        Me.frameEquity.Controls.Add(Me.fldEquityPercent)
        Me.frameEquity.Controls.Add(Me.Label36)
        Me.frameEquity.Controls.Add(Me.fldEstEquity)
        Me.frameEquity.Controls.Add(Me.Label48)
        Me.frameEquity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.frameEquity.Location = New System.Drawing.Point(3, 138)
        Me.frameEquity.Name = "frameEquity"
        Me.frameEquity.Size = New System.Drawing.Size(244, 68)
        Me.frameEquity.TabIndex = 269
        Me.frameEquity.TabStop = False
        '
        'fldEquityPercent
        '
        Me.fldEquityPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldEquityPercent.Location = New System.Drawing.Point(129, 39)
        Me.fldEquityPercent.Name = "fldEquityPercent"
        Me.fldEquityPercent.Size = New System.Drawing.Size(110, 22)
        Me.fldEquityPercent.TabIndex = 75
        Me.fldEquityPercent.Tag = ""
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(4, 42)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(94, 16)
        Me.Label36.TabIndex = 257
        Me.Label36.Text = "Equity Percent"
        '
        'fldEstEquity
        '
        Me.fldEstEquity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldEstEquity.Location = New System.Drawing.Point(129, 13)
        Me.fldEstEquity.Name = "fldEstEquity"
        Me.fldEstEquity.Size = New System.Drawing.Size(110, 22)
        Me.fldEstEquity.TabIndex = 73
        Me.fldEstEquity.Tag = ""
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(4, 16)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(108, 16)
        Me.Label48.TabIndex = 243
        Me.Label48.Text = "Assess - MtgAmt"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(292, 219)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(108, 16)
        Me.Label73.TabIndex = 268
        Me.Label73.Text = "Included Parcels"
        '
        'fldMultiParcels
        '
        Me.fldMultiParcels.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldMultiParcels.FormattingEnabled = True
        Me.fldMultiParcels.Location = New System.Drawing.Point(401, 215)
        Me.fldMultiParcels.Name = "fldMultiParcels"
        Me.fldMultiParcels.Size = New System.Drawing.Size(110, 24)
        Me.fldMultiParcels.Sorted = True
        Me.fldMultiParcels.TabIndex = 78
        '
        'btnRecMtgFile
        '
        Me.btnRecMtgFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnRecMtgFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnRecMtgFile.FlatAppearance.BorderSize = 0
        Me.btnRecMtgFile.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnRecMtgFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecMtgFile.Image = CType(resources.GetObject("btnRecMtgFile.Image"), System.Drawing.Image)
        Me.btnRecMtgFile.Location = New System.Drawing.Point(99, 57)
        Me.btnRecMtgFile.Name = "btnRecMtgFile"
        Me.btnRecMtgFile.Size = New System.Drawing.Size(27, 24)
        Me.btnRecMtgFile.TabIndex = 65
        Me.btnRecMtgFile.UseVisualStyleBackColor = True
        '
        'btnRecDeedFile
        '
        Me.btnRecDeedFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnRecDeedFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnRecDeedFile.FlatAppearance.BorderSize = 0
        Me.btnRecDeedFile.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnRecDeedFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecDeedFile.Image = CType(resources.GetObject("btnRecDeedFile.Image"), System.Drawing.Image)
        Me.btnRecDeedFile.Location = New System.Drawing.Point(259, 58)
        Me.btnRecDeedFile.Name = "btnRecDeedFile"
        Me.btnRecDeedFile.Size = New System.Drawing.Size(27, 24)
        Me.btnRecDeedFile.TabIndex = 67
        Me.btnRecDeedFile.UseVisualStyleBackColor = True
        '
        'btnRecCancel
        '
        Me.btnRecCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnRecCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnRecCancel.FlatAppearance.BorderSize = 0
        Me.btnRecCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnRecCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecCancel.Image = CType(resources.GetObject("btnRecCancel.Image"), System.Drawing.Image)
        Me.btnRecCancel.Location = New System.Drawing.Point(259, 162)
        Me.btnRecCancel.Name = "btnRecCancel"
        Me.btnRecCancel.Size = New System.Drawing.Size(27, 24)
        Me.btnRecCancel.TabIndex = 259
        Me.btnRecCancel.UseVisualStyleBackColor = True
        '
        'fldTaxYear
        '
        Me.fldTaxYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldTaxYear.Location = New System.Drawing.Point(401, 85)
        Me.fldTaxYear.Name = "fldTaxYear"
        Me.fldTaxYear.Size = New System.Drawing.Size(110, 22)
        Me.fldTaxYear.TabIndex = 70
        Me.fldTaxYear.Tag = ""
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(292, 88)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(101, 16)
        Me.Label35.TabIndex = 255
        Me.Label35.Text = "Assessed Year"
        '
        'fldParcelCount
        '
        Me.fldParcelCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldParcelCount.Location = New System.Drawing.Point(401, 188)
        Me.fldParcelCount.Name = "fldParcelCount"
        Me.fldParcelCount.Size = New System.Drawing.Size(55, 22)
        Me.fldParcelCount.TabIndex = 77
        Me.fldParcelCount.Tag = ""
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(292, 194)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(84, 16)
        Me.Label33.TabIndex = 251
        Me.Label33.Text = "Parcel Count"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(292, 114)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 16)
        Me.Label26.TabIndex = 229
        Me.Label26.Text = "FHA / VA"
        '
        'fldFhaVa
        '
        Me.fldFhaVa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldFhaVa.Location = New System.Drawing.Point(401, 111)
        Me.fldFhaVa.Name = "fldFhaVa"
        Me.fldFhaVa.Size = New System.Drawing.Size(110, 22)
        Me.fldFhaVa.TabIndex = 72
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(292, 167)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(60, 16)
        Me.Label70.TabIndex = 233
        Me.Label70.Text = "Cancel #"
        '
        'fldDeedFileNumber
        '
        Me.fldDeedFileNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldDeedFileNumber.Location = New System.Drawing.Point(401, 59)
        Me.fldDeedFileNumber.Name = "fldDeedFileNumber"
        Me.fldDeedFileNumber.Size = New System.Drawing.Size(110, 22)
        Me.fldDeedFileNumber.TabIndex = 68
        '
        'fldAssessorFCV
        '
        Me.fldAssessorFCV.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldAssessorFCV.Location = New System.Drawing.Point(132, 85)
        Me.fldAssessorFCV.Name = "fldAssessorFCV"
        Me.fldAssessorFCV.Size = New System.Drawing.Size(110, 22)
        Me.fldAssessorFCV.TabIndex = 69
        Me.fldAssessorFCV.Tag = ""
        '
        'fldCancelFileNumber
        '
        Me.fldCancelFileNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldCancelFileNumber.Location = New System.Drawing.Point(401, 162)
        Me.fldCancelFileNumber.Name = "fldCancelFileNumber"
        Me.fldCancelFileNumber.Size = New System.Drawing.Size(110, 22)
        Me.fldCancelFileNumber.TabIndex = 76
        '
        'fldMortgageFileNumber
        '
        Me.fldMortgageFileNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldMortgageFileNumber.Location = New System.Drawing.Point(132, 59)
        Me.fldMortgageFileNumber.Name = "fldMortgageFileNumber"
        Me.fldMortgageFileNumber.Size = New System.Drawing.Size(110, 22)
        Me.fldMortgageFileNumber.TabIndex = 66
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 62)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 16)
        Me.Label12.TabIndex = 248
        Me.Label12.Text = "Mtg File #"
        '
        'fldCompValue
        '
        Me.fldCompValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldCompValue.Location = New System.Drawing.Point(132, 111)
        Me.fldCompValue.Name = "fldCompValue"
        Me.fldCompValue.Size = New System.Drawing.Size(110, 22)
        Me.fldCompValue.TabIndex = 71
        Me.fldCompValue.Tag = ""
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(292, 140)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(69, 16)
        Me.Label71.TabIndex = 234
        Me.Label71.Text = "Cancelled"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(6, 114)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(79, 16)
        Me.Label47.TabIndex = 242
        Me.Label47.Text = "CompValue"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(7, 88)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(69, 16)
        Me.Label50.TabIndex = 244
        Me.Label50.Text = "Assessed"
        '
        'fldMortgageAmt
        '
        Me.fldMortgageAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldMortgageAmt.Location = New System.Drawing.Point(132, 33)
        Me.fldMortgageAmt.Name = "fldMortgageAmt"
        Me.fldMortgageAmt.Size = New System.Drawing.Size(110, 22)
        Me.fldMortgageAmt.TabIndex = 63
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(292, 35)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(94, 16)
        Me.Label44.TabIndex = 232
        Me.Label44.Text = "Deed Price ($)"
        '
        'fldDeedSalePrice
        '
        Me.fldDeedSalePrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fldDeedSalePrice.Location = New System.Drawing.Point(401, 33)
        Me.fldDeedSalePrice.Name = "fldDeedSalePrice"
        Me.fldDeedSalePrice.Size = New System.Drawing.Size(110, 22)
        Me.fldDeedSalePrice.TabIndex = 64
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 36)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(78, 16)
        Me.Label25.TabIndex = 228
        Me.Label25.Text = "Mtg Amount"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(292, 9)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(74, 16)
        Me.Label42.TabIndex = 230
        Me.Label42.Text = "Deed Date"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 9)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(62, 16)
        Me.Label24.TabIndex = 227
        Me.Label24.Text = "Mtg Date"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(292, 61)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(77, 16)
        Me.Label43.TabIndex = 231
        Me.Label43.Text = "Deed File #"
        '
        'tabMap
        '
        Me.tabMap.Controls.Add(Me.myBrowser)
        Me.tabMap.Location = New System.Drawing.Point(4, 22)
        Me.tabMap.Name = "tabMap"
        Me.tabMap.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMap.Size = New System.Drawing.Size(518, 244)
        Me.tabMap.TabIndex = 1
        Me.tabMap.Text = "See Map"
        Me.tabMap.UseVisualStyleBackColor = True
        '
        'myBrowser
        '
        Me.myBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myBrowser.Location = New System.Drawing.Point(3, 3)
        Me.myBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.myBrowser.Name = "myBrowser"
        Me.myBrowser.Size = New System.Drawing.Size(512, 238)
        Me.myBrowser.TabIndex = 1
        '
        'btnBigMap
        '
        Me.btnBigMap.AutoSize = True
        Me.btnBigMap.Location = New System.Drawing.Point(503, 394)
        Me.btnBigMap.Name = "btnBigMap"
        Me.btnBigMap.Size = New System.Drawing.Size(91, 13)
        Me.btnBigMap.TabIndex = 59
        Me.btnBigMap.TabStop = True
        Me.btnBigMap.Text = "Show Bigger Map"
        '
        'btnAssessorMap
        '
        Me.btnAssessorMap.AutoSize = True
        Me.btnAssessorMap.Location = New System.Drawing.Point(603, 394)
        Me.btnAssessorMap.Name = "btnAssessorMap"
        Me.btnAssessorMap.Size = New System.Drawing.Size(103, 13)
        Me.btnAssessorMap.TabIndex = 60
        Me.btnAssessorMap.TabStop = True
        Me.btnAssessorMap.Text = "Show Assessor Map"
        '
        'Button1
        '
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(222, 58)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(27, 24)
        Me.Button1.TabIndex = 261
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(267, 58)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(27, 24)
        Me.Button2.TabIndex = 260
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(267, 136)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(27, 24)
        Me.Button3.TabIndex = 259
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(108, 186)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(110, 22)
        Me.TextBox1.TabIndex = 258
        Me.TextBox1.Tag = ""
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(7, 189)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(94, 16)
        Me.Label37.TabIndex = 257
        Me.Label37.Text = "Equity Percent"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(401, 163)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(110, 22)
        Me.TextBox3.TabIndex = 256
        Me.TextBox3.Tag = ""
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(300, 166)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(101, 16)
        Me.Label38.TabIndex = 255
        Me.Label38.Text = "Assessed Year"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(108, 212)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(110, 22)
        Me.TextBox4.TabIndex = 252
        Me.TextBox4.Tag = ""
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(6, 215)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(84, 16)
        Me.Label39.TabIndex = 251
        Me.Label39.Text = "Parcel Count"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "MM/dd/yyyy"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(401, 7)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(110, 22)
        Me.DateTimePicker1.TabIndex = 250
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(300, 88)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(63, 16)
        Me.Label40.TabIndex = 229
        Me.Label40.Text = "FHA / VA"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(401, 85)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(110, 22)
        Me.TextBox5.TabIndex = 238
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = "MM/dd/yyyy"
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(401, 111)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(110, 22)
        Me.DateTimePicker2.TabIndex = 240
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(300, 142)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(60, 16)
        Me.Label41.TabIndex = 233
        Me.Label41.Text = "Cancel #"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(401, 59)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(110, 22)
        Me.TextBox6.TabIndex = 235
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(108, 85)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(110, 22)
        Me.TextBox8.TabIndex = 247
        Me.TextBox8.Tag = ""
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(401, 137)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(110, 22)
        Me.TextBox9.TabIndex = 237
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(108, 137)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(110, 22)
        Me.TextBox10.TabIndex = 246
        Me.TextBox10.Tag = ""
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(108, 59)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(110, 22)
        Me.TextBox11.TabIndex = 249
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(7, 140)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(102, 16)
        Me.Label55.TabIndex = 243
        Me.Label55.Text = "Assess/MtgAmt"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(6, 62)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(65, 16)
        Me.Label56.TabIndex = 248
        Me.Label56.Text = "Mtg File #"
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(108, 111)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(110, 22)
        Me.TextBox12.TabIndex = 245
        Me.TextBox12.Tag = ""
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(300, 115)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(69, 16)
        Me.Label57.TabIndex = 234
        Me.Label57.Text = "Cancelled"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(6, 114)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(79, 16)
        Me.Label58.TabIndex = 242
        Me.Label58.Text = "CompValue"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CustomFormat = "MM/dd/yyyy"
        Me.DateTimePicker3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Location = New System.Drawing.Point(108, 7)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(110, 22)
        Me.DateTimePicker3.TabIndex = 241
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(7, 88)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(69, 16)
        Me.Label61.TabIndex = 244
        Me.Label61.Text = "Assessed"
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(108, 33)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(110, 22)
        Me.TextBox13.TabIndex = 239
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(300, 35)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(76, 16)
        Me.Label62.TabIndex = 232
        Me.Label62.Text = "Deed Price"
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(401, 33)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(110, 22)
        Me.TextBox14.TabIndex = 236
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(6, 36)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(78, 16)
        Me.Label63.TabIndex = 228
        Me.Label63.Text = "Mtg Amount"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(300, 9)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(74, 16)
        Me.Label64.TabIndex = 230
        Me.Label64.Text = "Deed Date"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(6, 9)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(62, 16)
        Me.Label65.TabIndex = 227
        Me.Label65.Text = "Mtg Date"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(300, 61)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(77, 16)
        Me.Label66.TabIndex = 231
        Me.Label66.Text = "Deed File #"
        '
        'dtMortgageDate
        '
        Me.dtMortgageDate.CustomFormat = "MM/dd/yyyy"
        Me.dtMortgageDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.dtMortgageDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtMortgageDate.Location = New System.Drawing.Point(132, 7)
        Me.dtMortgageDate.Name = "dtMortgageDate"
        Me.dtMortgageDate.Size = New System.Drawing.Size(110, 22)
        Me.dtMortgageDate.TabIndex = 61
        Me.dtMortgageDate.Value = New Date(2008, 5, 8, 13, 55, 19, 40)
        '
        'dtDeedDate
        '
        Me.dtDeedDate.CustomFormat = "MM/dd/yyyy"
        Me.dtDeedDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.dtDeedDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtDeedDate.Location = New System.Drawing.Point(401, 7)
        Me.dtDeedDate.Name = "dtDeedDate"
        Me.dtDeedDate.Size = New System.Drawing.Size(110, 22)
        Me.dtDeedDate.TabIndex = 62
        Me.dtDeedDate.Value = New Date(2008, 5, 8, 13, 55, 19, 40)
        '
        'dtCancelDate
        '
        Me.dtCancelDate.CustomFormat = "MM/dd/yyyy"
        Me.dtCancelDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.dtCancelDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtCancelDate.Location = New System.Drawing.Point(401, 136)
        Me.dtCancelDate.Name = "dtCancelDate"
        Me.dtCancelDate.Size = New System.Drawing.Size(110, 22)
        Me.dtCancelDate.TabIndex = 74
        Me.dtCancelDate.Value = New Date(2008, 5, 8, 13, 55, 19, 40)
        '
        'dtActionDate
        '
        Me.dtActionDate.CustomFormat = "MM/dd/yyyy"
        Me.dtActionDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.dtActionDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtActionDate.Location = New System.Drawing.Point(101, 65)
        Me.dtActionDate.Name = "dtActionDate"
        Me.dtActionDate.Size = New System.Drawing.Size(113, 22)
        Me.dtActionDate.TabIndex = 23
        Me.dtActionDate.Value = New Date(2008, 5, 8, 13, 55, 19, 40)
        '
        'dtSaleDate
        '
        Me.dtSaleDate.CustomFormat = "MM/dd/yyyy"
        Me.dtSaleDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.dtSaleDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtSaleDate.Location = New System.Drawing.Point(101, 39)
        Me.dtSaleDate.Name = "dtSaleDate"
        Me.dtSaleDate.Size = New System.Drawing.Size(113, 22)
        Me.dtSaleDate.TabIndex = 21
        Me.dtSaleDate.Value = New Date(2008, 5, 8, 13, 55, 19, 40)
        '
        'dtFileDate
        '
        Me.dtFileDate.CustomFormat = "MM/dd/yyyy"
        Me.dtFileDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.dtFileDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtFileDate.Location = New System.Drawing.Point(101, 12)
        Me.dtFileDate.Name = "dtFileDate"
        Me.dtFileDate.Size = New System.Drawing.Size(91, 22)
        Me.dtFileDate.TabIndex = 18
        Me.dtFileDate.Value = New Date(2008, 5, 8, 13, 55, 19, 40)
        '
        'SingleRecView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(891, 664)
        Me.Controls.Add(Me.btnAssessorMap)
        Me.Controls.Add(Me.btnBigMap)
        Me.Controls.Add(Me.tabContainer)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SingleRecView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Single Record View"
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.tabContainer.ResumeLayout(False)
        Me.tabPropInfo.ResumeLayout(False)
        Me.tabPropInfo.PerformLayout()
        Me.frameEquity.ResumeLayout(False)
        Me.frameEquity.PerformLayout()
        Me.tabMap.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
