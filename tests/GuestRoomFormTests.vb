''' <summary>
''' Tests the guest-room form: first by running the built program under mono for five seconds, then
''' by driving its room combo box, then by opening the room report. The first test passes only if
''' the process is still running when killed and neither output stream mentions an exception.
''' Choosing a room must update the bed code, the three check boxes and the guest grid, which stays
''' empty for a room without guests. Because the report button shows a modal dialog that blocks the
''' click, a timer started beforehand records the dialog's text and closes it so the click can
''' return.
''' </summary>
Public Class GuestRoomFormTests

    Public Sub New()
        ProgramSettings.Load()
    End Sub

    <Fact>
    Public Sub TheProgramStartsAndKeepsRunningWithoutAnError()
        Dim start As New ProcessStartInfo("mono", """" & GetType(guestRoomForm).Assembly.Location & """") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using program As Process = Process.Start(start)
            Dim exited As Boolean = program.WaitForExit(5000)
            If Not exited Then program.Kill()
            Assert.DoesNotContain("Exception", program.StandardOutput.ReadToEnd() & program.StandardError.ReadToEnd())
            Assert.False(exited)
        End Using
    End Sub

    <Fact>
    Public Sub PickingARoomShowsItsValuesAndOnlyItsGuests()
        Using form As New guestRoomForm()
            form.Show()
            Dim checkStates = Function() {form.JacuzziCheckBox.CheckState, form.Private_AccessCheckBox.CheckState, form.FireplaceCheckBox.CheckState}
            Assert.Equal({"Bayview", "Garden", "Loft"}, form.RoomComboBox.Items.Cast(Of DataRowView)().Select(Function(room) room("Room")))
            Assert.Equal({CheckState.Checked, CheckState.Checked, CheckState.Unchecked}, checkStates())

            form.RoomComboBox.SelectedIndex = 1
            Assert.Equal("Q", form.BedCodeTextBox.Text)
            Assert.Equal({CheckState.Unchecked, CheckState.Checked, CheckState.Checked}, checkStates())
            Assert.Equal(1, form.GuestsDataGridView.Rows.Count)
            Assert.Equal({"Chen", "Lily", "WA", "lily@example.com", "Garden"}, form.GuestsDataGridView.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(cell) cell.Value))

            form.RoomComboBox.SelectedIndex = 2
            Assert.Equal(0, form.GuestsDataGridView.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub RoomReportButtonShowsEveryRoomAndGuestUntilTheReportCloses()
        Using form As New guestRoomForm()
            form.Show()
            Dim report As String = Nothing
            Dim closer As New Timer() With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        closer.Stop()
                                        For Each dialog In Application.OpenForms.OfType(Of roomReportForm)().ToList()
                                            report = If(dialog.Modal, dialog.roomsCrystalReportViewer.Text, "not modal")
                                            dialog.Close()
                                        Next
                                    End Sub
            closer.Start()
            form.roomReportButton.PerformClick()

            For Each value In {"Bayview", "Garden", "Loft", "Alvarez", "Brown", "Chen"}
                Assert.Contains(value, report)
            Next
            Assert.Empty(Application.OpenForms.OfType(Of roomReportForm)())
            Assert.True(form.Visible)
        End Using
    End Sub
End Class
