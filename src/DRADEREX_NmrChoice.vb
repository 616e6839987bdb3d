Public Class DRADEREX_NmrChoice

    ' Shows the reading each time the form is shown, as the form that the next one opening hides.
    Private Sub DRADEREX_NmrChoice_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Not Visible Then Exit Sub
        DRADEREX_NmrMain.WhichIntrp = "DRADEREX_NmrChoice"
        DRADEREX_NmrChoice_Reading.Text = "Full name: " & DRADEREX_NmrMain.FULLNME & vbCrLf &
            "First name: " & DRADEREX_NmrMain.FRSTNME & vbCrLf &
            "Date of birth: " & DRADEREX_NmrMain.NmrDOB1.ToString("M/d/yyyy") & vbCrLf &
            "Names: " & DRADEREX_NmrMain.NmeCount & vbCrLf &
            "Last name: " & DRADEREX_NmrMain.LASTNME & vbCrLf &
            "Year of birth: " & DRADEREX_NmrMain.DOB1Yr & vbCrLf &
            "Days: " & DRADEREX_NmrMain.NmrDays
    End Sub

End Class
