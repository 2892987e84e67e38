' The mailing list as Email.getAllMail hands it to the grid: one row per address.
Partial Public Class DataSet1
    Inherits DataSet

    Public Class DataTable1DataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("DataTable1")
            Columns.Add("id")
            Columns.Add("designation")
        End Sub

        Public Sub AddDataTable1Row(ByVal id As String, ByVal designation As String)
            Rows.Add(id, designation)
        End Sub
    End Class
End Class
