' Stand-in for System.Data.SqlServerCe (SQL Server Compact): that engine runs only on Windows and no
' registry serves it here. Each class hands its work on to SQLite through Mono.Data.Sqlite; only the
' members that JalreNo calls are here.
Imports System.Collections.Generic
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Implements IDisposable

        Friend ReadOnly Inner As New SqliteConnection()

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Inner.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String
            Get
                Return Inner.ConnectionString
            End Get
            Set(value As String)
                Inner.ConnectionString = value
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    ''' <summary>A type only: nothing in JalreNo begins a transaction, so commands never carry one.</summary>
    Public Class SqlCeTransaction
    End Class

    Public Class SqlCeParameter
        Public Property ParameterName As String
        Public Property Value As Object
        Public Property SourceColumn As String
        Public Property SourceVersion As DataRowVersion = DataRowVersion.Current

        Public Sub New(parameterName As String, value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
        End Sub

        ''' <summary>
        ''' The type, size, direction, nullability, precision and scale arguments are dropped here,
        ''' while the real SqlCeParameter keeps each of them.
        ''' </summary>
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            Me.New(parameterName, value)
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
        End Sub

        Friend Function ToSqlite() As SqliteParameter
            Return New SqliteParameter(ParameterName, Value) With {.SourceColumn = SourceColumn, .SourceVersion = SourceVersion}
        End Function
    End Class

    Public Class SqlCeParameterCollection
        Inherits List(Of SqlCeParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As SqlCeParameter
            Dim p As New SqlCeParameter(parameterName, value)
            Add(p)
            Return p
        End Function
    End Class

    Public Class SqlCeCommand
        Implements IDisposable
        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Connection As SqlCeConnection
        Public Property Transaction As SqlCeTransaction
        Public ReadOnly Property Parameters As New SqlCeParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(commandText As String, connection As SqlCeConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using c = ToSqlite()
                Return c.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using c = ToSqlite()
                Return c.ExecuteScalar()
            End Using
        End Function

        ''' <summary>Holds nothing to release: each call above disposes its own SqliteCommand.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Friend Function ToSqlite() As SqliteCommand
            ' The command's Transaction is not handed on to SQLite, while the real SqlCeCommand
            ' runs inside the transaction it is given.
            Dim c As New SqliteCommand(CommandText, Connection.Inner) With {.CommandType = CommandType}
            For Each p In Parameters
                c.Parameters.Add(p.ToSqlite())
            Next
            Return c
        End Function
    End Class

    Public Class SqlCeDataAdapter
        Public Property SelectCommand As SqlCeCommand
        Public Property InsertCommand As SqlCeCommand
        Public Property UpdateCommand As SqlCeCommand
        Public Property DeleteCommand As SqlCeCommand
        Public ReadOnly Property TableMappings As New DataTableMappingCollection()

        Public Sub New()
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As SqlCeConnection)
            SelectCommand = New SqlCeCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Using a = ToSqlite()
                Return a.Fill(dataTable)
            End Using
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Using a = ToSqlite()
                Return a.Update(dataTable)
            End Using
        End Function

        Public Function Update(dataSet As DataSet, srcTable As String) As Integer
            Using a = ToSqlite()
                Return a.Update(dataSet, srcTable)
            End Using
        End Function

        Public Function Update(dataRows() As DataRow) As Integer
            Using a = ToSqlite()
                Return a.Update(dataRows)
            End Using
        End Function

        ' The commands' parameter values are read when the SQLite adapter is made, so it is made anew
        ' for each call.
        Private Function ToSqlite() As SqliteDataAdapter
            Dim a As New SqliteDataAdapter()
            If SelectCommand IsNot Nothing Then a.SelectCommand = SelectCommand.ToSqlite()
            If InsertCommand IsNot Nothing Then a.InsertCommand = InsertCommand.ToSqlite()
            If UpdateCommand IsNot Nothing Then a.UpdateCommand = UpdateCommand.ToSqlite()
            If DeleteCommand IsNot Nothing Then a.DeleteCommand = DeleteCommand.ToSqlite()
            For Each m As DataTableMapping In TableMappings
                a.TableMappings.Add(CType(CType(m, ICloneable).Clone(), DataTableMapping))
            Next
            Return a
        End Function
    End Class

End Namespace
