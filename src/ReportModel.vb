' Report model whose day-transaction method ignores the date and returns an empty, column-less
' table.
Namespace CoursE
Public Class ReportModel
    Inherits BaseModel

    Public Function GetDayTransaction(ByVal DateStart As Date) As DataTable
        Dim table As New DataTable

        Return table
    End Function

    Public Sub New()

    End Sub
End Class
End Namespace
