Public Class guestRoomForm

    Private Sub guestRoomForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each box As CheckBox In New CheckBox() {Me.JacuzziCheckBox, Me.Private_AccessCheckBox, Me.FireplaceCheckBox}
            AddHandler box.DataBindings("CheckState").Format, AddressOf FormatCheckState
        Next
        Me.GuestsTableAdapter.Fill(Me.CottagesDataSet.Guests)
        ' The guest grid shows only the selected room's guests, through the Guests_FK00 relation.
        Me.RoomsTableAdapter.Fill(Me.CottagesDataSet.Rooms)
        ' Mono drops this data member while the designer initialises the binding sources, and its grid keeps
        ' the columns of the list that it found then: set the member again, then bind the grid again. Mono's
        ' grid also fails on a room with no guests while it shows a row for new entries, so it shows none.
        Me.GuestsBindingSource.DataMember = "Guests_FK00"
        Me.GuestsDataGridView.AllowUserToAddRows = False
        Me.GuestsDataGridView.DataSource = Nothing
        Me.GuestsDataGridView.DataSource = Me.GuestsBindingSource

    End Sub

    ' Mono's Binding cannot turn the Boolean columns into a CheckState by itself.
    Private Sub FormatCheckState(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is Boolean Then
            e.Value = If(CBool(e.Value), CheckState.Checked, CheckState.Unchecked)
        End If
    End Sub

    Private Sub roomReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles roomReportButton.Click
        ' Modal: this form waits until the report closes.
        roomReportForm.ShowDialog()
    End Sub
End Class
