Partial Module modGlobal

   Public Structure UniqueReportParamater
      Dim Name As String
      Dim Value As String
   End Structure


   Public Structure ReportSettings
      Dim ReportID As String
      Dim ReportHeaderLine As String
      Dim ReportDateLine As String
      Dim UniqueReportParameters As Collection

      Dim SourceForm As Form

      Dim SourceDataset As DataSet
      Dim SourceDataTable As DataTable
      Dim ReportDataSourceName As String

      Dim ReportRelatedDataTable As DataTable
      Dim ReportRelatedDataSourceName As String

      Dim ReportFilter As String
      Dim ReportSort As String
      Dim ReportEmbeddedRdlc As String

      Dim StatusLabel As ToolStripLabel
      Dim ProgressBar As ToolStripProgressBar
   End Structure


   ''' <summary>
   ''' Each call builds a new clsReport and a new frmReports, so every report opens in its own
   ''' window. The report is pointed at that form's ReportViewer1 and fills it during Run.
   ''' SourceForm in ReportSettings is not read here.
   ''' </summary>
   Public Sub RenderReport(ByVal rptSettings As ReportSettings)
      Try
         Dim theReport As New clsReport
         'we pass the reportViewer from a form
         Dim frmRpt As New frmReports
         'Fill the reportviewer with the report
         theReport.ApplicationTitle = ApplicationTitle
         theReport.ReportViewer = frmRpt.ReportViewer1
         theReport.StatusProcess = rptSettings.StatusLabel
         theReport.StatusProgress = rptSettings.ProgressBar
         theReport.ReportEmbeddedResource = rptSettings.ReportEmbeddedRdlc

         theReport.Dataset = rptSettings.SourceDataset
         theReport.DataTable() = rptSettings.SourceDataTable
         theReport.ReportDataSourceName = rptSettings.ReportDataSourceName
         'handle related datasources
         If Len(rptSettings.ReportRelatedDataSourceName) > 0 Then
            theReport.RelatedDataTable = rptSettings.ReportRelatedDataTable
            theReport.ReportRelatedDataSourceName = rptSettings.ReportRelatedDataSourceName
         End If

         theReport.ReportHeaderName = rptSettings.ReportHeaderLine
         theReport.ReportHeaderDate = rptSettings.ReportDateLine

         theReport.FilterString = rptSettings.ReportFilter
         theReport.SortString = rptSettings.ReportSort

         theReport.RegionalLanguageTag = "en-US"

         ' A Nothing collection leaves the clsReport's own UniqueReportParameters value in place.
         If Not rptSettings.UniqueReportParameters Is Nothing Then theReport.UniqueReportParameters = rptSettings.UniqueReportParameters
         ' Debug and DisplayReport are fixed to True for every caller, whatever ReportSettings
         ' holds.
         theReport.Debug = True
         theReport.DisplayReport = True 'set false for just renderstream

         ' Run must come before Show so the viewer already holds the report. If any step throws,
         ' the error goes to a message box and the form is never shown.
         theReport.Run()
         'Show the form with the Report
         frmRpt.Show()

      Catch ex As Exception
         MsgBox("Open Report Error Caused By: " & ex.Message, MsgBoxStyle.Critical, ApplicationTitle)
      End Try
   End Sub


   ''' <summary>
   ''' The four listed reports cover a year and get "For the Year Ended ", and any other name gets
   ''' "As At ". Only with FullLine is the year-end date of the current year added. In 2026,
   ''' ("Income Statement", True) gives "For the Year Ended December 31, 2026", while False gives
   ''' just the prefix.
   ''' </summary>
   Public Function DefaultReportDateLine(ByVal ReportName As String,
                                         Optional ByVal FullLine As Boolean = False) As String
      Dim TheDate As String = Now.ToLongDateString
      Try
         'always a year end date
         Dim AsAtDate As String = "December 31, " & Now.Year.ToString

         Select Case ReportName
            Case "General Journal", "General Ledger Summary", _
                 "General Ledger Running Balance",
                 "Income Statement"
               TheDate = "For the Year Ended "
            Case Else
               TheDate = "As At "
         End Select
         If FullLine Then
            TheDate &= AsAtDate
         End If
         Return TheDate
      Catch ex As Exception
         Return TheDate
      End Try
   End Function

End Module
