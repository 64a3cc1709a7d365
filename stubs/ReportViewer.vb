' Stand-in for Microsoft.Reporting.WinForms.ReportViewer (Microsoft Report Viewer), which no package
' registry serves. It is not a renderer. RefreshReport reads the embedded report definition (RDLC) from
' the assembly that named it and, as the real control does, shows an error in its window instead of
' the report when the definition is missing, when a data set that it declares has no data source, when
' a parameter is set that it does not declare, or when a declared parameter gets no value. Otherwise it
' shows the parameter values and, for each data set, the fields of every row of its data source.
Imports System.Data
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Xml

Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly mDisplay As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False,
                                                       .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}

        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property ServerReport As New ServerReport

        Public Sub New()
            Controls.Add(mDisplay)
        End Sub

        ''' <summary>
        ''' This runs synchronously and fills the text box before returning, unlike the public
        ''' control, which processes the report in the background and raises RenderingComplete.
        ''' </summary>
        Public Sub RefreshReport()
            mDisplay.Text = LocalReport.Process()
        End Sub

    End Class

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New(ByVal name As String, ByVal dataSourceValue As Object)
            Me.Name = name
            Me.Value = dataSourceValue
        End Sub
    End Class

    Public Class ReportParameter
        Public Property Name As String
        ''' <summary>
        ''' Holds a single string, unlike the public ReportParameter, which keeps its values in a
        ''' Values string collection.
        ''' </summary>
        Public Property Value As String

        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class LocalReport

        Private mResource As String
        Private mAssembly As Assembly
        Private ReadOnly mParameters As New List(Of ReportParameter)

        Public ReadOnly Property DataSources As New List(Of ReportDataSource)

        Public Property ReportEmbeddedResource As String
            Get
                Return mResource
            End Get
            <MethodImpl(MethodImplOptions.NoInlining)>
            Set(ByVal value As String)
                mResource = value
                mAssembly = Assembly.GetCallingAssembly()
            End Set
        End Property

        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            For Each parameter In parameters
                mParameters.RemoveAll(Function(p) p.Name = parameter.Name)
                mParameters.Add(parameter)
            Next
        End Sub

        Friend Function Process() As String
            Dim definition As New XmlDocument
            Using stream = If(mAssembly Is Nothing OrElse mResource Is Nothing, Nothing, mAssembly.GetManifestResourceStream(mResource))
                If stream Is Nothing Then Return ReportError("The report definition for report '" & mResource & "' has not been specified.")
                definition.Load(stream)
            End Using

            Dim declared As New List(Of String)
            For Each node As XmlElement In definition.SelectNodes("//*[local-name()='ReportParameter']")
                declared.Add(node.GetAttribute("Name"))
            Next
            For Each parameter In mParameters
                If Not declared.Contains(parameter.Name) Then Return ReportError("An attempt was made to set a report parameter '" & parameter.Name & "' that is not defined in this report.")
            Next
            For Each name In declared
                If Not mParameters.Exists(Function(p) p.Name = name AndAlso p.Value IsNot Nothing) Then Return ReportError("The '" & name & "' parameter is missing a value.")
            Next

            Dim output As New Text.StringBuilder
            For Each parameter In mParameters
                output.AppendLine(parameter.Name & ": " & parameter.Value)
            Next
            For Each dataSet As XmlElement In definition.SelectNodes("//*[local-name()='DataSet']")
                Dim name = dataSet.GetAttribute("Name")
                Dim source = DataSources.Find(Function(s) s.Name = name)
                If source Is Nothing Then Return ReportError("A data source instance has not been supplied for the data source '" & name & "'.")
                Dim view As DataView = If(TypeOf source.Value Is DataTable, DirectCast(source.Value, DataTable).DefaultView, TryCast(source.Value, DataView))
                ' Only a DataTable or a DataView is accepted here, unlike the public control,
                ' which also takes sources such as a BindingSource or any IEnumerable of objects.
                If view Is Nothing Then Return ReportError("The data source '" & name & "' is not a table.")
                Dim fields As New List(Of String)
                For Each field As XmlElement In dataSet.SelectNodes("*[local-name()='Fields']/*[local-name()='Field']/*[local-name()='DataField']")
                    If Not view.Table.Columns.Contains(field.InnerText) Then Return ReportError("The data set '" & name & "' refers to the field '" & field.InnerText & "', which is not in its data source.")
                    fields.Add(field.InnerText)
                Next
                output.AppendLine()
                output.AppendLine(name & " (" & view.Count & " rows)")
                output.AppendLine(String.Join(vbTab, fields))
                For Each row As DataRowView In view
                    output.AppendLine(String.Join(vbTab, fields.ConvertAll(Function(f) Convert.ToString(row(f)))))
                Next
            Next
            Return output.ToString()
        End Function

        Private Shared Function ReportError(ByVal message As String) As String
            Return "An error occurred during local report processing." & vbCrLf & message
        End Function

    End Class

End Namespace
