' Stand-in for OLE DB (Provider=SQLOLEDB.1), which Mono does not implement: OleDbConnection and
' OleDbCommand hand on to System.Data.SqlClient with the same connection values less Provider.

Namespace OleDb
    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Sql As New SqlClient.SqlConnection

        Public Property ConnectionString As String
            Get
                ' ConnectionString reads back in its SqlClient form without Provider, whereas a
                ' real OleDbConnection returns the string with its Provider.
                Return Sql.ConnectionString
            End Get
            Set(value As String)
                Dim values As New Common.DbConnectionStringBuilder With {.ConnectionString = value}
                values.Remove("Provider")
                Sql.ConnectionString = values.ConnectionString
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sql.State
            End Get
        End Property

        Public Sub Open()
            Sql.Open()
        End Sub

        Public Sub Close()
            Sql.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Sql.Dispose()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Private ReadOnly m_Command As New SqlClient.SqlCommand
        Private m_Connection As OleDbConnection

        Public Property Connection As OleDbConnection
            Get
                Return m_Connection
            End Get
            Set(value As OleDbConnection)
                m_Connection = value
                m_Command.Connection = value.Sql
            End Set
        End Property

        Public Property CommandText As String
            Get
                Return m_Command.CommandText
            End Get
            Set(value As String)
                m_Command.CommandText = value
            End Set
        End Property

        Public Property CommandTimeout As Integer
            Get
                Return m_Command.CommandTimeout
            End Get
            Set(value As Integer)
                m_Command.CommandTimeout = value
            End Set
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return m_Command.ExecuteNonQuery()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            m_Command.Dispose()
        End Sub
    End Class
End Namespace
