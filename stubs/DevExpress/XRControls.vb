' Stand-in for DevExpress XtraReports (DevExpress.XtraReports.UI): the report controls, with the
' properties that the designer file sets, and their data bindings. Each control can write itself
' as text for XtraReport.ExportToText.
Namespace Global.DevExpress.XtraReports.UI

    Public Class StylePriority
        Public Property UseBorders As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBorderWidth As Boolean = True
    End Class

    Public Class XRControl
        Public Property Name As String
        Public Property Text As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property Padding As PaddingInfo
        Public Property Borders As BorderSide
        Public Property BorderWidth As Single
        Public Property BorderColor As Color
        Public Property Font As Font
        Public Property TextAlignment As TextAlignment
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        ' A control that holds controls writes those; any other writes its text, where it has one.
        Friend Overridable Sub WriteText(ByVal lines As List(Of String), ByVal row As DataRow)
            Dim text = TextFor(row)
            If Controls.Count > 0 Then
                Controls.ForEach(Sub(c) c.WriteText(lines, row))
            ElseIf text <> "" Then
                lines.Add(text)
            End If
        End Sub

        ' The text, or the value that a binding of the Text property takes from the printed row.
        Friend Function TextFor(ByVal row As DataRow) As String
            Dim binding = DataBindings.FirstOrDefault(Function(b) b.PropertyName = "Text")
            Return If(binding Is Nothing, Text, binding.ValueFor(row))
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRPictureBox
        Inherits XRControl
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Friend Overrides Sub WriteText(ByVal lines As List(Of String), ByVal row As DataRow)
            Rows.ForEach(Sub(r) r.WriteText(lines, row))
        End Sub
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)

        ' One line of the cells' texts; a cell that holds controls writes those instead.
        Friend Overrides Sub WriteText(ByVal lines As List(Of String), ByVal row As DataRow)
            Dim texts As New List(Of String)
            For Each cell In Cells
                If cell.Controls.Count > 0 Then
                    cell.WriteText(lines, row)
                Else
                    texts.Add(cell.TextFor(row))
                End If
            Next
            If texts.Count > 0 Then lines.Add(String.Join(" | ", texts))
        End Sub
    End Class

    Public Class XRBinding
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String
        Public ReadOnly Property FormatString As String

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub

        ' DataMember is "Table.Column" in the DataSet. A path that names no such table or column,
        ' or a table other than the printed row's, gives an empty text.
        Friend Function ValueFor(ByVal row As DataRow) As String
            Dim data = TryCast(DataSource, DataSet)
            Dim dot = DataMember.LastIndexOf("."c)
            If row Is Nothing OrElse data Is Nothing OrElse dot < 0 Then Return ""
            Dim column = DataMember.Substring(dot + 1)
            If data.Tables(DataMember.Substring(0, dot)) IsNot row.Table OrElse Not row.Table.Columns.Contains(column) Then Return ""
            If FormatString = "" Then Return Convert.ToString(row(column))
            Return String.Format(FormatString, row(column))
        End Function
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Add(propertyName, dataSource, dataMember, "")
        End Sub

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Add(New XRBinding(propertyName, dataSource, dataMember, formatString))
        End Sub
    End Class

End Namespace
