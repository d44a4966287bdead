''' <summary>
''' One time sheet record: the form sets its fields on submit and EnterTime copies them into the
''' new tblHours row.
''' </summary>
Public Class TimeSheet
    Public Property WorkDate As String
    Public Property StartTime As String
    Public Property EndTime As String
    Public Property Activity As String
    Public Property Site As String
End Class
