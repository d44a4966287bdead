Imports Mono.Data.Sqlite

''' <summary>
''' The three jobs, through the program's own default form, My.Forms.EnterHours, which Module1
''' fills. Module1 keeps its DataSet for the whole process and the database in the output folder
''' keeps earlier runs' rows, so each test holds in any order and on every run.
''' </summary>
Public Class EnterHoursTests

    <Fact>
    Public Sub StartFillsTheTimeListsAndReadsActivitiesAndSites()
        Dim form As EnterHours = My.Forms.EnterHours
        form.Show()

        ' Expected lists: 48 time entries are 12 hours times four quarter-hour steps, from 1:00 to
        ' 12:45. Each entry has a trailing space, and the AM/PM text is appended after it.
        Assert.Equal(48, form.cboStartTime.Items.Count)
        Assert.Equal({"1:00 ", "1:15 "}, form.cboStartTime.Items.Cast(Of String).Take(2))
        Assert.Equal("12:45 ", form.cboStartTime.Items(47))
        Assert.Equal(form.cboStartTime.Items.Cast(Of String), form.cboEndTime.Items.Cast(Of String))
        Assert.Equal({"Installation", "Maintenance", "Repair", "Training"}, Listed(form.cboActivity))
        Assert.Equal({"Head Office", "North Plant", "Warehouse"}, Listed(form.cboSite))
    End Sub

    <Fact>
    Public Sub SubmitAddsTheChosenRecordToTblHours()
        Dim form As EnterHours = My.Forms.EnterHours
        form.Show()
        form.dtpDate.Value = New Date(2006, 3, 7)
        form.cboStartTime.SelectedItem = "9:30 "
        form.cboAMPM_StartTime.SelectedItem = "AM"
        form.cboEndTime.SelectedItem = "5:45 "
        form.cboAMPM_EndTime.SelectedItem = "PM"
        form.cboActivity.SelectedIndex = form.cboActivity.FindStringExact("Repair")
        form.cboSite.SelectedIndex = form.cboSite.FindStringExact("North Plant")
        ' Rows are counted before and after the click because the database keeps rows from earlier
        ' runs.
        Dim before As List(Of String()) = HoursRows()

        form.btnSubmit.PerformClick()

        Dim after As List(Of String()) = HoursRows()
        Assert.Equal(before.Count + 1, after.Count)
        Assert.Equal({New Date(2006, 3, 7).ToShortDateString, "9:30 AM", "5:45 PM", "Repair", "North Plant"}, after.Last())

        ' A date outside 2006, a typed time and a log-out AM/PM left empty.
        form.dtpDate.Value = New Date(2026, 12, 15)
        form.cboStartTime.Text = "8:10"
        form.cboAMPM_EndTime.SelectedIndex = -1
        form.btnSubmit.PerformClick()

        ' The stored time is the combo text joined to the AM/PM text. So typed "8:10" with AM
        ' gives "8:10AM", and the cleared end AM/PM leaves "5:45 " with its trailing space.
        Assert.Equal({New Date(2026, 12, 15).ToShortDateString, "8:10AM", "5:45 ", "Repair", "North Plant"}, HoursRows().Last())
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Dim form As EnterHours = My.Forms.EnterHours
        form.Show()

        form.btnExit.PerformClick()

        ' Exit disposes the form. The next My.Forms.EnterHours access creates a fresh instance, so
        ' the other tests still get a usable form.
        Assert.True(form.IsDisposed)
    End Sub

    Private Shared Function Listed(list As ComboBox) As IEnumerable(Of String)
        ' Compares displayed text. Distinct makes repeated entries in a list count once.
        Return list.Items.Cast(Of Object).Select(Function(item) list.GetItemText(item)).Distinct()
    End Function

    Private Shared Function HoursRows() As List(Of String())
        Dim rows As New List(Of String())
        ' Reads TSDB.mdb from the program's folder over its own connection, so it sees what Submit
        ' wrote to the file.
        Using conn As New SqliteConnection("Data Source=" & IO.Path.Combine(Application.StartupPath, "TSDB.mdb"))
            conn.Open()
            ' Ordering by rowid makes Last the most recently inserted row.
            Dim reader As SqliteDataReader = New SqliteCommand("SELECT WorkDate, StartTime, EndTime, Activity, Site FROM tblHours ORDER BY rowid", conn).ExecuteReader()
            While reader.Read()
                rows.Add({reader.GetString(0), reader.GetString(1), reader.GetString(2), reader.GetString(3), reader.GetString(4)})
            End While
        End Using
        Return rows
    End Function

End Class
