Public Class roomReportForm

    Private Sub roomReportForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'set objects
        Dim roomAdapter As New Ch4_Cottages_Two_Tables.CottagesDataSetTableAdapters.RoomsTableAdapter
        Dim guestAdapter As New Ch4_Cottages_Two_Tables.CottagesDataSetTableAdapters.GuestsTableAdapter
        Dim dsCottages As New CottagesDataSet
        Dim rptRooms As New Rooms

        'fill the dataset
        roomAdapter.Fill(dsCottages.Rooms)
        ' Guests goes into the same dataset as Rooms, so the one SetDataSource call gives the
        ' report both tables.
        guestAdapter.Fill(dsCottages.Guests)

        'dispose of the report from the last time the form was shown
        If roomsCrystalReportViewer.ReportSource IsNot Nothing Then roomsCrystalReportViewer.ReportSource.Dispose()

        'set the datasource for the report & viewer
        rptRooms.SetDataSource(dsCottages)
        ' This is bound after SetDataSource, so the viewer gets a report that already holds its
        ' data.
        roomsCrystalReportViewer.ReportSource = rptRooms


    End Sub
End Class
