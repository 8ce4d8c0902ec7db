Public Class guestRoomForm

    Private Sub guestRoomForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.GuestsTableAdapter.Fill(Me.CottagesDataSet.Guests)
        ' The guest grid shows only the selected room's guests, through the Guests_FK00 relation.
        Me.RoomsTableAdapter.Fill(Me.CottagesDataSet.Rooms)

    End Sub

    Private Sub roomReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles roomReportButton.Click
        ' Modal: this form waits until the report closes.
        roomReportForm.ShowDialog()
    End Sub
End Class
