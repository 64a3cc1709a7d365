Imports Microsoft.Reporting.WinForms

''' <summary>
''' Fills a ReportViewer with an embedded report definition: DataTable, filtered and sorted, is the main
''' data source, RelatedDataTable an optional second one, and the report parameters come from
''' UniqueReportParameters when given, else from the header, filter and sort properties.
''' </summary>
Public Class clsReport

    ''' <summary>
    ''' In Run it is used only as the caption of the error message box.
    ''' </summary>
    Public Property ApplicationTitle As String
    ''' <summary>
    ''' Must be set before Run; if it is Nothing, its first use throws and Run reports the error in
    ''' a message box.
    ''' </summary>
    Public Property ReportViewer As ReportViewer
    Public Property StatusProcess As ToolStripLabel
    Public Property StatusProgress As ToolStripProgressBar
    Public Property ReportEmbeddedResource As String
    Public Property Dataset As DataSet
    Public Property DataTable As DataTable
    Public Property ReportDataSourceName As String
    Public Property RelatedDataTable As DataTable
    Public Property ReportRelatedDataSourceName As String
    Public Property ReportHeaderName As String
    Public Property ReportHeaderDate As String
    Public Property FilterString As String
    Public Property SortString As String
    Public Property RegionalLanguageTag As String
    ''' <summary>
    ''' When set, its items alone become the parameters and the five header, filter and sort
    ''' parameters are not sent; every item must be a UniqueReportParamater.
    ''' </summary>
    Public Property UniqueReportParameters As Collection
    Public Property Debug As Boolean
    ''' <summary>
    ''' When False, Run binds the data and parameters but never calls RefreshReport.
    ''' </summary>
    Public Property DisplayReport As Boolean

    Public Sub Run()
        Try
            SetStatus("Preparing report ...", 0)
            ReportViewer.LocalReport.ReportEmbeddedResource = ReportEmbeddedResource
            ' Clearing first keeps data sources from an earlier Run on the same viewer from piling
            ' up.
            ReportViewer.LocalReport.DataSources.Clear()
            ' The report gets a DataView, not the table: FilterString and SortString become its
            ' row filter and sort order, and CurrentRows leaves out deleted rows.
            ReportViewer.LocalReport.DataSources.Add(New ReportDataSource(ReportDataSourceName, New DataView(DataTable, FilterString, SortString, DataViewRowState.CurrentRows)))
            ' Len of Nothing is 0, so an unset name skips the second source, and the related table
            ' goes in unfiltered.
            If Len(ReportRelatedDataSourceName) > 0 Then
                ReportViewer.LocalReport.DataSources.Add(New ReportDataSource(ReportRelatedDataSourceName, RelatedDataTable))
            End If
            SetStatus("Setting report parameters ...", 50)

            Dim Parameters As New List(Of ReportParameter)
            If UniqueReportParameters IsNot Nothing Then
                For Each Parameter As UniqueReportParamater In UniqueReportParameters
                    Parameters.Add(New ReportParameter(Parameter.Name, Parameter.Value))
                Next
            Else
                Parameters.Add(New ReportParameter("HeaderName", ReportHeaderName))
                Parameters.Add(New ReportParameter("HeaderDate", ReportHeaderDate))
                Parameters.Add(New ReportParameter("Filter", FilterString))
                Parameters.Add(New ReportParameter("Sort", SortString))
                Parameters.Add(New ReportParameter("RegionalLanguageTag", RegionalLanguageTag))
            End If
            ReportViewer.LocalReport.SetParameters(Parameters)

            If DisplayReport Then
                SetStatus("Displaying report ...", 75)
                ReportViewer.RefreshReport()
            End If
            ' Ready is set only on success; after an error the status keeps the last step reached.
            SetStatus("Ready", 100)
        Catch ex As Exception
            MsgBox("Run Report Error Caused By: " & If(Debug, ex.ToString, ex.Message), MsgBoxStyle.Critical, ApplicationTitle)
        End Try
    End Sub

    ''' <summary>
    ''' Either status control may be left Nothing, and DoEvents repaints them before the next step.
    ''' </summary>
    Private Sub SetStatus(ByVal Process As String, ByVal Progress As Integer)
        If StatusProcess IsNot Nothing Then StatusProcess.Text = Process
        If StatusProgress IsNot Nothing Then StatusProgress.Value = Progress
        Application.DoEvents()
    End Sub

End Class
