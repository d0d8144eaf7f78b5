Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic.FileIO

''' <summary>
''' Mailing label preview. Load fills MailingLabels, and each LoadReport call builds a new
''' ReportViewer bound to that data.
''' </summary>
Public Class formReportViewer
    Public myAppsNameSpace As String = "ObviZa"
    Public myDataSetName As String = "UIForeclosuresDataSet"       ' Used for setting up the report data source name

    Public loadedReport As String
    Public gNumRecordsInReport As Long        ' Number of records in the report.
    '   Filled when filling the table.
    Friend WithEvents myReportViewer As ReportViewer

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        MDIForm.MakeFormFit(Me)
    End Sub

    Private Sub formReportViewer_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' formPrint is reopened only when this form is closed on its own, not while the MDI form
        ' closes all forms or navigates from the main menu.
        If Not MDIForm.flagClosingForms And Not MDIForm.flagMainMenuNav Then
            ' This will happen when you click on a row in the datagrid
            If Not formPrint.Visible Then
                MDIForm.OpenNewForm(formPrint)
            End If
        End If

        ' After this the binding source and dataset are Nothing, so a closed instance cannot be
        ' shown again. There is no viewer when LoadReport made none.
        If myReportViewer IsNot Nothing Then
            myReportViewer.LocalReport.Dispose()            ' 11/18/2014
            myReportViewer.Dispose()            ' Added 04/01/2012
        End If
        myBindingSource.Dispose()
        myBindingSource = Nothing
        myDataSet.Dispose()
        myDataSet = Nothing
    End Sub

    Private Sub formReportViewer_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Fill this table with the information to be used to make reports - generic report fields.
        myDataSet = New UIForeclosuresDataSet

        myDataSet.Clear()
        ' With constraints on, Fill raises an error on rows that break the typed dataset's keys or
        ' columns.
        myDataSet.EnforceConstraints = True

        Dim myAdapter As New UIForeclosuresDataSetTableAdapters.MailingLabelsTableAdapter

        ' Points the adapter at the current database before Fill.
        myAdapter.Connection.ConnectionString() = mydb.gMyConnectionString
        myAdapter.ClearBeforeFill = True
        myAdapter.Fill(myDataSet.Tables("MailingLabels"))
        myAdapter.Dispose()
        myAdapter = Nothing

        ' LoadReport binds to this source, so it must run after Load.
        myBindingSource = New BindingSource
        myBindingSource.DataSource = myDataSet
        myBindingSource.DataMember = "MailingLabels"

    End Sub

    Public Sub LoadReport(ByVal rdlcRepName As String)
        ' We call it CreateReportViewer - it really just SETS UP the reportviewer for
        ' the particular report we are showing. This process involves removing the 
        ' existing report viewer from the form, and recreating it with the datasource
        ' this time being based on the clicked row, and NOT the current date.

        If InStr(rdlcRepName, "Mailing") > 0 Then
            Me.Text = "Mailing Labels"
            CreateReportViewer("MailingLabels", rdlcRepName, myBindingSource)
        End If
    End Sub

    Private Sub CreateReportViewer(ByVal strDataTable As String, ByVal strReportName As String, ByRef mySource As BindingSource)
        Dim newDataSource As ReportDataSource

        loadedReport = strReportName            '  Save it in case we have to export it

        ' Check to see if we already have a report viewer on the form and if so 
        ' remove it and dispose of it.
        If Me.Controls.Contains(myReportViewer) Then
            Me.Controls.Remove(myReportViewer)
            myReportViewer.LocalReport.Dispose()
            myReportViewer.Dispose()
            myReportViewer = Nothing
        End If

        ' Set up a datasource for the report to use (reportdatasource is just a
        ' datasource dataset). We use table name with report.rdlc (the report name)
        ' as the datasource - so we can load different tables into the same report, in 
        ' this case from the querydataset table for each row - and we won't confuse them.
        newDataSource = New ReportDataSource()
        ' The name must match the dataset name inside the rdlc, e.g.
        ' "UIForeclosuresDataSet_MailingLabels".
        newDataSource.Name = myDataSetName & "_" & strDataTable            'The name of the table just loaded with records
        newDataSource.Value = mySource

        ' Layout a new reportviewer on the form we are populating with the
        ' report selected from the list on the top of the form we are in. If 
        ' a report has been selected then show the report viewer with it in
        ' preview mode and add the data to the reportviewer with the binding
        ' and datamember of the selected row (see the bindingsource).
        myReportViewer = New ReportViewer
        myReportViewer.LocalReport.DataSources.Add(newDataSource)
        ' Report "Labels.rdlc" is looked up as the embedded resource "ObviZa.Labels.rdlc".
        myReportViewer.LocalReport.ReportEmbeddedResource = myAppsNameSpace & "." & strReportName
        myReportViewer.Location = New System.Drawing.Point(0, 0)
        myReportViewer.Dock = System.Windows.Forms.DockStyle.Fill
        myReportViewer.Name = "ReportViewer1"
        myReportViewer.ShowDocumentMapButton = False
        myReportViewer.ShowExportButton = False
        myReportViewer.ShowZoomControl = False
        myReportViewer.Width = Me.Width - 10
        myReportViewer.Height = Me.Height - 29
        myReportViewer.Visible = True           ' Make it visible

        ' The viewer is on the form before RefreshReport renders it.
        Me.Controls.Add(myReportViewer)         ' Then add it to the form
        Me.Refresh()                            ' And Refresh the form
        myReportViewer.SetDisplayMode(DisplayMode.Normal)
        myReportViewer.RefreshReport()          ' Then regenerate the report
    End Sub

    ''' <summary>
    ''' Call only after LoadReport has created the viewer. The report must declare parm_NumRecords,
    ''' and the Long count is passed as text.
    ''' </summary>
    Public Sub SetReportParameters()
        Dim reportParameters As New List(Of ReportParameter)
        reportParameters.Add(New ReportParameter("parm_NumRecords", gNumRecordsInReport, True))

        With myReportViewer
            .LocalReport.SetParameters(reportParameters)
        End With

    End Sub


End Class
