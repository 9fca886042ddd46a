' Stand-in for System.Data.OleDb (Jet/ACE), which doesn't exist here: the program's Access databases are
' SQLite files at the same paths, and these classes hand every call on to Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Private mConnectionString As String = ""
        Friend ReadOnly Inner As New SqliteConnection()

        ' "Provider=...;data Source= D:\path\file.mdb": the provider part is ignored.
        Public Property ConnectionString As String
            Get
                Return mConnectionString
            End Get
            Set(ByVal value As String)
                mConnectionString = value
                Dim path As String = ""
                For Each part As String In value.Split(";"c)
                    Dim pair() As String = part.Split(New Char() {"="c}, 2)
                    If pair.Length = 2 AndAlso pair(0).Trim().ToLowerInvariant() = "data source" Then path = pair(1).Trim()
                Next
                Inner.ConnectionString = "Data Source=" & path.Replace("\", "/")
            End Set
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Inner As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Inner = New SqliteDataAdapter(selectCommandText, selectConnection.Inner)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Inner.Fill(dataSet, srcTable)
        End Function

        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Inner.Update(dataSet, srcTable)
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Private Shared ReadOnly Builders As New Runtime.CompilerServices.ConditionalWeakTable(Of SqliteDataAdapter, SqliteCommandBuilder)

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Builders.GetValue(adapter.Inner, Function(a) New SqliteCommandBuilder(a))
        End Sub
    End Class
End Namespace
