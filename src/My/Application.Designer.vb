Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Ch4_Cottages_Two_Tables.guestRoomForm
        End Sub
    End Class

End Namespace
