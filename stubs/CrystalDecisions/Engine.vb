' Stand-in for the Crystal Reports engine: a report holds its data source and a layout of five sections.
Imports System.ComponentModel

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private definition As ReportDefinition

        Friend DataSource As DataSet

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                If definition Is Nothing Then definition = LoadDefinition()
                Return definition
            End Get
        End Property

        Protected Overridable Function LoadDefinition() As ReportDefinition
            Return New ReportDefinition()
        End Function

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            DataSource = dataSet
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName() As String

        ' The layout is the resource ResourceName in the report class's own assembly and namespace.
        Protected Overrides Function LoadDefinition() As ReportDefinition
            Dim name As String = Me.GetType().Namespace & "." & ResourceName
            Using layout = Me.GetType().Assembly.GetManifestResourceStream(name)
                If layout Is Nothing Then Throw New InvalidOperationException("The report layout " & name & " is not in " & Me.GetType().Assembly.GetName().Name & ".")
            End Using
            Return MyBase.LoadDefinition()
        End Function
    End Class

    ' The five standard sections: report header, page header, details, report footer, page footer.
    Public Class ReportDefinition
        Public ReadOnly Property Sections() As Section() = {New Section(), New Section(), New Section(), New Section(), New Section()}
    End Class

    Public Class Section
    End Class

End Namespace
