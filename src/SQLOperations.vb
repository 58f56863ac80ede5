Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Text

Namespace Global.SQLOperations

    ''' <summary>
    ''' Data access shared by every screen: Conect runs the SQL it is given on the MIBENIA database,
    ''' SetMessage shows a modal message.
    ''' </summary>
    Public Class My_Data
        ''' <summary>
        ''' Holds no open connection. Each DatosSqlClient call opens and closes its own.
        ''' </summary>
        Public ReadOnly Conect As New DatosSqlClient

        Public ReadOnly Property OldDataConnect As String
            Get
                Return DatosSqlClient.ConnectionString
            End Get
        End Property

        ''' <summary>
        ''' Always shows an OK button with the Information icon.
        ''' </summary>
        Public Sub SetMessage(ByVal Mensaje As String, ByVal Informacion As Object, ByVal Titulo As String)
            MessageBox.Show(Mensaje, Titulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Sub

        Public Class Encrypt
            ' The stored form of a password: SHA-256 of its text, in hexadecimal.
            Public Function encryptMe(ByVal Texto As String) As String
                Using sha As SHA256 = SHA256.Create()
                    Dim hash() As Byte = sha.ComputeHash(Encoding.UTF8.GetBytes(Texto))
                    ' Bytes AB and 01 give "AB-01", which becomes "AB01". The result is always 64
                    ' uppercase hex characters.
                    Return BitConverter.ToString(hash).Replace("-", "")
                End Using
            End Function
        End Class
    End Class

    Public Class DatosSqlClient
        Public Shared ReadOnly Property ConnectionString As String
            Get
                Return Global.MIBENIA.My.MySettings.Default.MIBENIAConnectionString
            End Get
        End Property

        Private Shared Function Comando(ByVal cn As SqlConnection, ByVal Sql As String) As SqlCommand
            ' The connection is opened here, and the caller's Using closes it.
            cn.Open()
            Return New SqlCommand(Sql, cn)
        End Function

        Public Function SQLDataTable(ByVal Sql As String) As DataTable
            Dim dt As New DataTable
            Try
                ' On error, a message is shown and an empty table is returned, so callers cannot
                ' tell a failure from no rows.
                Using cn As New SqlConnection(ConnectionString), da As New SqlDataAdapter(Comando(cn, Sql))
                    da.Fill(dt)
                End Using
            Catch ex As Exception
                Mensaje(ex)
            End Try
            Return dt
        End Function

        ''' <summary>
        ''' Returns True on success, or False after showing the error.
        ''' </summary>
        Public Function SQLCommand(ByVal Sql As String) As Boolean
            Try
                Using cn As New SqlConnection(ConnectionString)
                    Comando(cn, Sql).ExecuteNonQuery()
                End Using
                Return True
            Catch ex As Exception
                Mensaje(ex)
                Return False
            End Try
        End Function

        Public Function SQLDlookup(ByVal Campo As String, ByVal Tabla As String, ByVal Criterio As String) As Object
            ' An empty Criterio omits WHERE. All parts are joined as given.
            Return Escalar("SELECT " & Campo & " FROM " & Tabla & If(Criterio = "", "", " WHERE " & Criterio))
        End Function

        Public Function SQLCount(ByVal Campo As String, ByVal Tabla As String, ByVal Criterio As String) As Object
            Return Escalar("SELECT COUNT(" & Campo & ") FROM " & Tabla & If(Criterio = "", "", " WHERE " & Criterio))
        End Function

        ' New SQL: its values go as the parameters @p0, @p1... (Nothing is NULL); an error reaches the caller.
        Public Function Consultar(ByVal Sql As String, ParamArray Valores() As Object) As DataTable
            Dim dt As New DataTable
            Using cn As New SqlConnection(ConnectionString), da As New SqlDataAdapter(Sql, cn)
                For i As Integer = 0 To Valores.Length - 1
                    ' Values are named by position: the first is @p0, the second @p1, and Nothing
                    ' becomes DBNull.
                    da.SelectCommand.Parameters.AddWithValue("@p" & i, If(Valores(i), DBNull.Value))
                Next
                ' There is no catch, so an error reaches the caller. Fill also runs statements
                ' that return no rows.
                da.Fill(dt)
            End Using
            Return dt
        End Function

        Private Function Escalar(ByVal Sql As String) As Object
            Try
                Using cn As New SqlConnection(ConnectionString)
                    ' Gives the first column of the first row, or Nothing when there are no rows.
                    ' The connection is disposed on return.
                    Return Comando(cn, Sql).ExecuteScalar()
                End Using
            Catch ex As Exception
                Mensaje(ex)
                Return Nothing
            End Try
        End Function

        Private Shared Sub Mensaje(ByVal ex As Exception)
            MessageBox.Show(ex.Message, "MIBENIA", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub
    End Class
End Namespace
