Public Class EnterHours

    ''' <summary>
    ''' Fills both time lists with the same 48 entries, 1:00 through 12:45 in quarter hours; AM or
    ''' PM comes from the separate lists.
    ''' </summary>
    Public Sub DisplayTime()
        For nHours As Integer = 1 To 12

            For nMinutes As Integer = 0 To 45 Step 15

                '  Populate combo boxes with hour and minutes in a 12-hr format.
                If nMinutes = 0 Then
                    ' Zero minutes are written as ":00" because CStr(0) gives a single "0". The
                    ' trailing space separates the time from the AM/PM text added on submit.
                    cboStartTime.Items.Add(CStr(nHours) & ":00 ")
                    cboEndTime.Items.Add(CStr(nHours) & ":00 ")
                Else
                    cboStartTime.Items.Add(CStr(nHours) & ":" & CStr(nMinutes) & " ")
                    cboEndTime.Items.Add(CStr(nHours) & ":" & CStr(nMinutes) & " ")
                End If

            Next

        Next
    End Sub

    Private Sub EnterHours_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '  Display work time
        DisplayTime()
        PopulateActivity()
        PopulateSites()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click

        '  Build the time object that will carry a unit time data.
        TELSALIXTimeSheet.WorkDate = dtpDate.Value.ToShortDateString
        ' Each time list's text is read, so a typed time is kept and a list left empty gives ""; "9:30
        ' " plus "PM" gives "9:30 PM".
        TELSALIXTimeSheet.StartTime = cboStartTime.Text & cboAMPM_StartTime.Text
        TELSALIXTimeSheet.EndTime = cboEndTime.Text & cboAMPM_EndTime.Text
        TELSALIXTimeSheet.Activity = cboActivity.GetItemText(cboActivity.SelectedItem)
        TELSALIXTimeSheet.Site = cboSite.GetItemText(cboSite.SelectedItem)

        '  Save this record to the database.
        Call EnterTime()

    End Sub

End Class
