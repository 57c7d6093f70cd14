' Stand-in for the report renderer (Microsoft.Reporting.WinForms ReportViewer), which no registry
' here serves. It renders no .rdlc layout: RefreshReport shows the rows of its first data source,
' as they are then, in a read-only grid.
Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _localReport As New LocalReport()
        Friend ReadOnly Tablica As New DataGridView()

        Public Sub New()
            Tablica.Dock = DockStyle.Fill
            Tablica.ReadOnly = True
            Tablica.AllowUserToAddRows = False
            Controls.Add(Tablica)
        End Sub

        Public ReadOnly Property LocalReport() As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        Public Sub RefreshReport()
            Tablica.DataSource = Nothing
            If _localReport.DataSources.Count > 0 Then
                Dim izvor As Object = _localReport.DataSources(0).Value
                If TypeOf izvor Is BindingSource Then CType(izvor, BindingSource).ResetBindings(False)
                Tablica.DataSource = izvor
            End If
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class
End Namespace
