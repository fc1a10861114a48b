Imports Npgsql

''' <summary>
''' The database of photos, as Form1 reaches it through acc: the operations of the database module.
''' </summary>
Public Class accessconnection
    Public Sub connect()
        database.connect()
    End Sub

    Public ReadOnly Property con() As NpgsqlConnection
        Get
            Return database.con
        End Get
    End Property

    Public Property data() As Byte()
        Get
            Return database.data
        End Get
        Set(ByVal value As Byte())
            database.data = value
        End Set
    End Property

    Public ReadOnly Property img() As Image
        Get
            Return database.img
        End Get
    End Property

    Public Sub del(ByVal sql As String)
        database.del(sql)
    End Sub

    Public Sub imag(ByVal sql As String, ByVal ParamArray values() As Object)
        database.imag(sql, values)
    End Sub

    Public Sub imagread(ByVal sql As String)
        database.imagread(sql)
    End Sub
End Class
