' Stand-in for DevExpress XtraReports (DevExpress.XtraReports.UI): the report and its bands. Its
' one real piece of work is ExportToText, so that a filled report can be read.
Namespace Global.DevExpress.XtraReports.UI

    Public Class Band
        Inherits XRControl

        Public Property Height As Integer
        Public Property Level As Integer

        Friend Shared Sub WriteBands(Of T As Band)(ByVal bands As List(Of Band), ByVal lines As List(Of String), ByVal row As DataRow)
            For Each band In bands.OfType(Of T)().OrderBy(Function(b) b.Level)
                band.WriteText(lines, row)
            Next
        End Sub
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class DetailReportBand
        Inherits Band

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property DataSource As Object
        Public Property DataMember As String

        ' The group header, the detail band once for every row of the DataMember table, then the
        ' group footer.
        Friend Overrides Sub WriteText(ByVal lines As List(Of String), ByVal row As DataRow)
            WriteBands(Of GroupHeaderBand)(Bands, lines, row)
            Dim data = TryCast(DataSource, DataSet)
            Dim table = If(data Is Nothing, Nothing, data.Tables(DataMember))
            If table IsNot Nothing Then
                For Each detailRow As DataRow In table.Rows
                    WriteBands(Of DetailBand)(Bands, lines, detailRow)
                Next
            End If
            WriteBands(Of GroupFooterBand)(Bands, lines, row)
        End Sub
    End Class

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property PageWidth As Integer
        Public Property PaperKind As Printing.PaperKind
        Public Property Version As String
        Public Property Visible As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Writes the report as text, a line for each label and table row: report header, page
        ' header, detail, the detail report bands, report footer, page footer.
        Public Sub ExportToText(ByVal path As String)
            Dim lines As New List(Of String)
            Band.WriteBands(Of ReportHeaderBand)(Bands, lines, Nothing)
            Band.WriteBands(Of PageHeaderBand)(Bands, lines, Nothing)
            Band.WriteBands(Of DetailBand)(Bands, lines, Nothing)
            Band.WriteBands(Of DetailReportBand)(Bands, lines, Nothing)
            Band.WriteBands(Of ReportFooterBand)(Bands, lines, Nothing)
            Band.WriteBands(Of PageFooterBand)(Bands, lines, Nothing)
            File.WriteAllLines(path, lines)
        End Sub
    End Class

End Namespace
