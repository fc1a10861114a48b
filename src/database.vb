Imports System.IO
Imports Npgsql
Imports NpgsqlTypes

''' <summary>
''' The program's shared state and its database operations. PostgreSQL stands in both for the
''' Oracle database (GETCON, GETCOM, datatab) and for the Access database of photos (connect, con,
''' del, imag, imagread, data, img); My.Settings.ConnectionString points at it.
''' </summary>
Module database
    Dim cn As NpgsqlConnection
    Public datatab As New DataTable
    Public con As NpgsqlConnection
    Public data As Byte()
    Public img As Image
    Public qry As String
    ' The last accepted text of the boxes whose handlers put it back when too long.
    Public acceptedText As String
    Public acceptedMobile, acceptedTelephone As Double

    ''' <summary>
    ''' Opens the connection to the main database once. GETCOM calls it too, since it can run before
    ''' Form1_Load does.
    ''' </summary>
    Public Sub GETCON()
        If cn Is Nothing Then
            cn = New NpgsqlConnection(My.Settings.ConnectionString)
            cn.Open()
        End If
    End Sub

    ''' <summary>
    ''' Runs any statement: a select fills datatab, the rest just run. The values, if any, are the
    ''' statement's parameters @p0, @p1, ... in order. Errors reach the caller.
    ''' </summary>
    Public Sub GETCOM(ByVal sql As String, ByVal ParamArray values() As Object)
        GETCON()
        datatab = New DataTable
        Using adapter As New NpgsqlDataAdapter(sql, cn)
            AddValues(adapter.SelectCommand, values)
            adapter.Fill(datatab)
        End Using
    End Sub

    ''' <summary>
    ''' Adds the values as the parameters @p0, @p1, ... Text goes untyped, so that PostgreSQL reads it
    ''' as the column's type, as it read the text the statements were once built from; Nothing goes
    ''' as empty text, as it did there.
    ''' </summary>
    Sub AddValues(ByVal command As NpgsqlCommand, ByVal values() As Object)
        For i = 0 To values.Length - 1
            If values(i) Is Nothing OrElse TypeOf values(i) Is String Then
                command.Parameters.Add(New NpgsqlParameter("p" & i, NpgsqlDbType.Unknown) With {.Value = CStr(values(i)) & ""})
            Else
                command.Parameters.AddWithValue("p" & i, values(i))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Opens con, the connection to the photos, which the caller closes.
    ''' </summary>
    Public Sub connect()
        con = New NpgsqlConnection(My.Settings.ConnectionString)
        con.Open()
    End Sub

    Public Sub del(ByVal sql As String)
        Using command As New NpgsqlCommand(sql, con)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Runs the given insert, whose @img parameter takes data and @p0, @p1, ... the values.
    ''' </summary>
    Public Sub imag(ByVal sql As String, ByVal ParamArray values() As Object)
        Using command As New NpgsqlCommand(sql, con)
            command.Parameters.AddWithValue("img", data)
            AddValues(command, values)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Loads into img the IMG column of the row the query selects; Nothing when there is none.
    ''' </summary>
    Public Sub imagread(ByVal sql As String)
        img = Nothing
        Using command As New NpgsqlCommand(sql, con), reader = command.ExecuteReader()
            If reader.Read() Then img = Image.FromStream(New MemoryStream(CType(reader("img"), Byte())))
        End Using
    End Sub
End Module
