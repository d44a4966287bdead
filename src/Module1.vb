' Stores timesheet entries in an Access file and fills the entry form's activity and site lists
' from it. Each routine sets the connection string, opens the shared connection, fills a table
' through the shared adapter, then closes it. PopulateActivity and EnterTime share one DataSet,
' and sites use their own. EnterTime writes whatever the form last put into TELSALIXTimeSheet.
Imports System.Data
Imports System.Data.OleDb
Module Module1
    ' Connect to the existing database.
    Dim conn As New System.Data.OleDb.OleDbConnection
    Dim DataAdapter As OleDbDataAdapter
    Dim DataSet As New DataSet
    Dim SiteDS As New DataSet
    Dim sql As String
    Dim MaxNumRows As Integer

    ''' <summary>
    ''' The one record the form fills field by field before calling EnterTime.
    ''' </summary>
    Public TELSALIXTimeSheet As New TimeSheet

    Public Sub EnterTime()

        ' Open the connection and have adapter populate data to local DataSet.
        conn.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source =" & Application.StartupPath & "\TSDB.mdb"
        conn.Open()
        sql = "SELECT * FROM tblHours"
        ' The adapter is rebuilt on tblHours here because the populate routines overwrite the
        ' shared variable, and Update below needs this SELECT.
        DataAdapter = New OleDbDataAdapter(sql, conn)
        DataAdapter.Fill(DataSet, "TimeSheet")
        conn.Close()

        '  Enter data to the database
        Dim cb As New OleDbCommandBuilder(DataAdapter)
        Dim TimeSheetRow As DataRow
        TimeSheetRow = DataSet.Tables("timesheet").NewRow()
        With TELSALIXTimeSheet
            TimeSheetRow.Item("StartTime") = .StartTime
            TimeSheetRow.Item("EndTime") = .EndTime
            TimeSheetRow.Item("WorkDate") = .WorkDate
            TimeSheetRow.Item("Site") = .Site
            TimeSheetRow.Item("Activity") = .Activity
        End With

        DataSet.Tables("timesheet").Rows.Add(TimeSheetRow)
        ' The command builder derives an INSERT from the SELECT, so the row added above is written
        ' to tblHours.
        DataAdapter.Update(DataSet, "timesheet")
    End Sub

    Public Sub PopulateActivity()
        'populate combo box from database.
        Dim sqlActivity As String
        conn.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source =" & Application.StartupPath & "\TSDB.mdb"
        conn.Open()

        sqlActivity = "SELECT Activity FROM tblActivity"
        DataAdapter = New OleDbDataAdapter(sqlActivity, conn)
        DataAdapter.Fill(DataSet, "Activity")
        EnterHours.cboActivity.DisplayMember = "Activity"
        ' The list shows each row's Activity column.
        EnterHours.cboActivity.DataSource = DataSet.Tables("Activity")
        conn.Close()
    End Sub

    Public Sub PopulateSites()
        'populate combo box from database.
        Dim sqlSite As String
        conn.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source =" & Application.StartupPath & "\TSDB.mdb"
        conn.Open()

        sqlSite = "SELECT site FROM tblSites"
        DataAdapter = New OleDbDataAdapter(sqlSite, conn)
        DataAdapter.Fill(SiteDS, "Sites")
        EnterHours.cboSite.DisplayMember = "Site"
        EnterHours.cboSite.DataSource = SiteDS.Tables("Sites")
        conn.Close()
    End Sub

End Module
