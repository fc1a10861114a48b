''' <summary>
''' The main database, as Form1 reaches it through CMD: the operations of the database module.
''' </summary>
Public Class dbconnection
    Public Sub GETCOM(ByVal sql As String, ByVal ParamArray values() As Object)
        database.GETCOM(sql, values)
    End Sub

    Public ReadOnly Property datatab() As DataTable
        Get
            Return database.datatab
        End Get
    End Property
End Class
