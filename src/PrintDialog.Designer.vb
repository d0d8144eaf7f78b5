<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintDialog))
        Me.lblPrinting = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.lblToggleWeb = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.myWebBrowser = New AxSHDocVw.AxWebBrowser()
        Me.Panel1.SuspendLayout()
        CType(Me.myWebBrowser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPrinting
        '
        Me.lblPrinting.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.lblPrinting.Location = New System.Drawing.Point(7, 9)
        Me.lblPrinting.Name = "lblPrinting"
        Me.lblPrinting.Size = New System.Drawing.Size(384, 25)
        Me.lblPrinting.TabIndex = 3
        Me.lblPrinting.Text = "Printing.."
        Me.lblPrinting.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.btnCancel.Location = New System.Drawing.Point(293, 55)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 25)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'lblToggleWeb
        '
        Me.lblToggleWeb.AutoSize = True
        Me.lblToggleWeb.Location = New System.Drawing.Point(9, 67)
        Me.lblToggleWeb.Name = "lblToggleWeb"
        Me.lblToggleWeb.Size = New System.Drawing.Size(16, 13)
        Me.lblToggleWeb.TabIndex = 10
        Me.lblToggleWeb.Text = "..."
        Me.lblToggleWeb.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.myWebBrowser)
        Me.Panel1.Location = New System.Drawing.Point(12, 99)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(688, 477)
        Me.Panel1.TabIndex = 12
        '
        'myWebBrowser
        '
        Me.myWebBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myWebBrowser.Enabled = True
        Me.myWebBrowser.Location = New System.Drawing.Point(0, 0)
        Me.myWebBrowser.OcxState = CType(resources.GetObject("myWebBrowser.OcxState"), System.Windows.Forms.AxHost.State)
        Me.myWebBrowser.Size = New System.Drawing.Size(688, 477)
        Me.myWebBrowser.TabIndex = 12
        '
        'PrintDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(398, 94)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblToggleWeb)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblPrinting)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrintDialog"
        Me.ShowIcon = False
        Me.Text = "Print Dialog"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        CType(Me.myWebBrowser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPrinting As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents lblToggleWeb As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents myWebBrowser As AxSHDocVw.AxWebBrowser
End Class
