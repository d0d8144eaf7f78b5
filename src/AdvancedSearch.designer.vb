<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdvancedSearch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AdvancedSearch))
        Me.frameConfigure = New System.Windows.Forms.Panel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.fldBeneficiary = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.fldPropAddress = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.fldOwnerLast = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.fldTrustorLast = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.fldMap = New System.Windows.Forms.TextBox
        Me.fldBook = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.fldFileNum = New System.Windows.Forms.TextBox
        Me.btnBasicSearch = New System.Windows.Forms.Button
        Me.btnSingleRecView = New System.Windows.Forms.Button
        Me.btnDatagrid = New System.Windows.Forms.Button
        Me.fldSubdivisions = New System.Windows.Forms.TextBox
        Me.frameConfigure.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'frameConfigure
        '
        Me.frameConfigure.BackColor = System.Drawing.Color.White
        Me.frameConfigure.Controls.Add(Me.GroupBox6)
        Me.frameConfigure.Controls.Add(Me.GroupBox5)
        Me.frameConfigure.Controls.Add(Me.GroupBox4)
        Me.frameConfigure.Controls.Add(Me.GroupBox3)
        Me.frameConfigure.Controls.Add(Me.GroupBox2)
        Me.frameConfigure.Controls.Add(Me.GroupBox1)
        Me.frameConfigure.Controls.Add(Me.Label2)
        Me.frameConfigure.Controls.Add(Me.Frame1)
        Me.frameConfigure.Cursor = System.Windows.Forms.Cursors.Default
        Me.frameConfigure.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameConfigure.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameConfigure.Location = New System.Drawing.Point(-3, -1)
        Me.frameConfigure.Name = "frameConfigure"
        Me.frameConfigure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameConfigure.Size = New System.Drawing.Size(505, 338)
        Me.frameConfigure.TabIndex = 1
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.fldBeneficiary)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox6.Location = New System.Drawing.Point(23, 212)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(222, 51)
        Me.GroupBox6.TabIndex = 21
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Beneficiary Search "
        '
        'fldBeneficiary
        '
        Me.fldBeneficiary.AcceptsReturn = True
        Me.fldBeneficiary.BackColor = System.Drawing.SystemColors.Window
        Me.fldBeneficiary.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fldBeneficiary.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.fldBeneficiary.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fldBeneficiary.Location = New System.Drawing.Point(7, 23)
        Me.fldBeneficiary.MaxLength = 0
        Me.fldBeneficiary.Name = "fldBeneficiary"
        Me.fldBeneficiary.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fldBeneficiary.Size = New System.Drawing.Size(209, 22)
        Me.fldBeneficiary.TabIndex = 6
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.fldPropAddress)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(23, 270)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(457, 51)
        Me.GroupBox5.TabIndex = 23
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = " Search by Property Address "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(344, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 15)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "123 Example St"
        '
        'fldPropAddress
        '
        Me.fldPropAddress.AcceptsReturn = True
        Me.fldPropAddress.BackColor = System.Drawing.SystemColors.Window
        Me.fldPropAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fldPropAddress.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.fldPropAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fldPropAddress.Location = New System.Drawing.Point(7, 23)
        Me.fldPropAddress.MaxLength = 0
        Me.fldPropAddress.Name = "fldPropAddress"
        Me.fldPropAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fldPropAddress.Size = New System.Drawing.Size(331, 22)
        Me.fldPropAddress.TabIndex = 5
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.fldOwnerLast)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(258, 155)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(222, 51)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Owner's Last Search"
        '
        'fldOwnerLast
        '
        Me.fldOwnerLast.AcceptsReturn = True
        Me.fldOwnerLast.BackColor = System.Drawing.SystemColors.Window
        Me.fldOwnerLast.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fldOwnerLast.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.fldOwnerLast.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fldOwnerLast.Location = New System.Drawing.Point(6, 23)
        Me.fldOwnerLast.MaxLength = 0
        Me.fldOwnerLast.Name = "fldOwnerLast"
        Me.fldOwnerLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fldOwnerLast.Size = New System.Drawing.Size(209, 22)
        Me.fldOwnerLast.TabIndex = 7
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.fldTrustorLast)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(23, 155)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(222, 51)
        Me.GroupBox3.TabIndex = 20
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Trustor's Last Search "
        '
        'fldTrustorLast
        '
        Me.fldTrustorLast.AcceptsReturn = True
        Me.fldTrustorLast.BackColor = System.Drawing.SystemColors.Window
        Me.fldTrustorLast.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fldTrustorLast.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.fldTrustorLast.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fldTrustorLast.Location = New System.Drawing.Point(7, 23)
        Me.fldTrustorLast.MaxLength = 0
        Me.fldTrustorLast.Name = "fldTrustorLast"
        Me.fldTrustorLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fldTrustorLast.Size = New System.Drawing.Size(209, 22)
        Me.fldTrustorLast.TabIndex = 6
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.fldSubdivisions)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(23, 98)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(456, 51)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Search by Subdivision "
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.fldMap)
        Me.GroupBox1.Controls.Add(Me.fldBook)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(258, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(221, 51)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Book && Map Search "
        '
        'fldMap
        '
        Me.fldMap.AcceptsReturn = True
        Me.fldMap.BackColor = System.Drawing.SystemColors.Window
        Me.fldMap.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fldMap.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.fldMap.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fldMap.Location = New System.Drawing.Point(74, 23)
        Me.fldMap.MaxLength = 2
        Me.fldMap.Name = "fldMap"
        Me.fldMap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fldMap.Size = New System.Drawing.Size(45, 22)
        Me.fldMap.TabIndex = 3
        '
        'fldBook
        '
        Me.fldBook.AcceptsReturn = True
        Me.fldBook.BackColor = System.Drawing.SystemColors.Window
        Me.fldBook.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fldBook.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.fldBook.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fldBook.Location = New System.Drawing.Point(6, 23)
        Me.fldBook.MaxLength = 3
        Me.fldBook.Name = "fldBook"
        Me.fldBook.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fldBook.Size = New System.Drawing.Size(62, 22)
        Me.fldBook.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(166, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 15)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "209, 05"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Lavender
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(15, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(477, 19)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Select Which Records to Use Based on the Following Criteria:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.fldFileNum)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(24, 41)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(221, 51)
        Me.Frame1.TabIndex = 17
        Me.Frame1.TabStop = False
        Me.Frame1.Text = " File Number Search "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(131, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 15)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "20080014777"
        '
        'fldFileNum
        '
        Me.fldFileNum.AcceptsReturn = True
        Me.fldFileNum.BackColor = System.Drawing.SystemColors.Window
        Me.fldFileNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fldFileNum.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.fldFileNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fldFileNum.Location = New System.Drawing.Point(6, 23)
        Me.fldFileNum.MaxLength = 12
        Me.fldFileNum.Name = "fldFileNum"
        Me.fldFileNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fldFileNum.Size = New System.Drawing.Size(120, 22)
        Me.fldFileNum.TabIndex = 1
        '
        'btnBasicSearch
        '
        Me.btnBasicSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnBasicSearch.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnBasicSearch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBasicSearch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnBasicSearch.Location = New System.Drawing.Point(27, 343)
        Me.btnBasicSearch.Name = "btnBasicSearch"
        Me.btnBasicSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnBasicSearch.Size = New System.Drawing.Size(113, 26)
        Me.btnBasicSearch.TabIndex = 8
        Me.btnBasicSearch.Text = "Basic Search"
        Me.btnBasicSearch.UseVisualStyleBackColor = False
        '
        'btnSingleRecView
        '
        Me.btnSingleRecView.BackColor = System.Drawing.SystemColors.Control
        Me.btnSingleRecView.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSingleRecView.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSingleRecView.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSingleRecView.Location = New System.Drawing.Point(197, 343)
        Me.btnSingleRecView.Name = "btnSingleRecView"
        Me.btnSingleRecView.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSingleRecView.Size = New System.Drawing.Size(113, 26)
        Me.btnSingleRecView.TabIndex = 9
        Me.btnSingleRecView.Text = "Single Record View"
        Me.btnSingleRecView.UseVisualStyleBackColor = False
        '
        'btnDatagrid
        '
        Me.btnDatagrid.BackColor = System.Drawing.SystemColors.Control
        Me.btnDatagrid.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDatagrid.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDatagrid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDatagrid.Location = New System.Drawing.Point(367, 343)
        Me.btnDatagrid.Name = "btnDatagrid"
        Me.btnDatagrid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDatagrid.Size = New System.Drawing.Size(102, 26)
        Me.btnDatagrid.TabIndex = 10
        Me.btnDatagrid.Text = "Show In Datagrid"
        Me.btnDatagrid.UseVisualStyleBackColor = False
        '
        'fldSubdivisions
        '
        Me.fldSubdivisions.AcceptsReturn = True
        Me.fldSubdivisions.BackColor = System.Drawing.SystemColors.Window
        Me.fldSubdivisions.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fldSubdivisions.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.fldSubdivisions.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fldSubdivisions.Location = New System.Drawing.Point(7, 23)
        Me.fldSubdivisions.MaxLength = 0
        Me.fldSubdivisions.Name = "fldSubdivisions"
        Me.fldSubdivisions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fldSubdivisions.Size = New System.Drawing.Size(443, 22)
        Me.fldSubdivisions.TabIndex = 8
        '
        'AdvancedSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(501, 376)
        Me.Controls.Add(Me.btnBasicSearch)
        Me.Controls.Add(Me.btnSingleRecView)
        Me.Controls.Add(Me.btnDatagrid)
        Me.Controls.Add(Me.frameConfigure)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AdvancedSearch"
        Me.Text = "Other Searches"
        Me.frameConfigure.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents frameConfigure As System.Windows.Forms.Panel
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents btnBasicSearch As System.Windows.Forms.Button
    Public WithEvents btnSingleRecView As System.Windows.Forms.Button
    Public WithEvents btnDatagrid As System.Windows.Forms.Button
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents fldFileNum As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents fldMap As System.Windows.Forms.TextBox
    Public WithEvents fldBook As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents fldPropAddress As System.Windows.Forms.TextBox
    Public WithEvents fldOwnerLast As System.Windows.Forms.TextBox
    Public WithEvents fldTrustorLast As System.Windows.Forms.TextBox
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents fldBeneficiary As System.Windows.Forms.TextBox
    Public WithEvents fldSubdivisions As System.Windows.Forms.TextBox
End Class
