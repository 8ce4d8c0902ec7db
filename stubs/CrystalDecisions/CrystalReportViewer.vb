' Stand-in for the Crystal Reports viewer: it shows each table of the report's data source,
' its column names and its rows, as plain text.
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits TextBox

        Private source As Object

        Public Sub New()
            Me.Multiline = True
            Me.ReadOnly = True
            Me.WordWrap = False
            Me.ScrollBars = Global.System.Windows.Forms.ScrollBars.Both
        End Sub

        Public Property ActiveViewIndex() As Integer

        Public Property ReportSource() As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                Dim report = TryCast(value, ReportDocument)
                ' Showing a report reads its layout first.
                If report Is Nothing OrElse report.ReportDefinition Is Nothing OrElse report.DataSource Is Nothing Then Return
                Dim lines As New List(Of String)
                For Each table As DataTable In report.DataSource.Tables
                    lines.Add(table.TableName)
                    lines.Add(String.Join(vbTab, table.Columns.Cast(Of DataColumn)().Select(Function(column) column.ColumnName)))
                    For Each row As DataRow In table.Rows
                        lines.Add(String.Join(vbTab, row.ItemArray))
                    Next
                Next
                Text = String.Join(Environment.NewLine, lines)
            End Set
        End Property
    End Class

End Namespace
