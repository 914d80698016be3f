' Stand-in for the maker's ObretroLib library, which is not available: Database.TableAdapterTransactor,
' which lets LordaNor's ZALDEZODB run the saves of many generated TableAdapters in one SqlTransaction.
Imports System.Data.SqlClient
Imports System.Reflection

Namespace Database

    ''' <summary>
    ''' Enlists generated TableAdapters in one transaction. The generated adapters keep their
    ''' commands in the non-public properties Adapter (a SqlDataAdapter) and CommandCollection
    ''' (SqlCommand()), so they are reached by reflection; BeginTransaction gives every such command
    ''' the transaction and its connection.
    ''' </summary>
    Public Class TableAdapterTransactor

        Private Const AdapterPropertyName As String = "Adapter"
        Private Const CommandCollectionPropertyName As String = "CommandCollection"
        Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

        Private ReadOnly _TableAdapters As New List(Of Object)
        Private _Transaction As SqlTransaction

        ''' <summary>
        ''' Enlists a generated TableAdapter. Adding one already enlisted does nothing.
        ''' </summary>
        Public Sub AddTableAdapter(ByVal TableAdapter As Object)
            If Not _TableAdapters.Contains(TableAdapter) Then _TableAdapters.Add(TableAdapter)
        End Sub

        ''' <summary>
        ''' Sets Transaction (and its Connection) on every command of every enlisted adapter. The
        ''' transaction is begun by the caller on an open connection.
        ''' </summary>
        Public Sub BeginTransaction(ByVal Transaction As SqlTransaction)
            _Transaction = Transaction
            For Each enlisted As Object In _TableAdapters
                Enlist(enlisted, Transaction)
            Next
        End Sub

        ''' <summary>Commits the transaction and takes it off the adapters' commands.</summary>
        Public Sub Commit()
            _Transaction.Commit()
            Release()
        End Sub

        ''' <summary>
        ''' Rolls the transaction back and takes it off the adapters' commands. A transaction that
        ''' has already ended (committed, rolled back or ended by the server) is only released.
        ''' </summary>
        Public Sub Rollback()
            If _Transaction Is Nothing Then Return
            Try
                If _Transaction.Connection IsNot Nothing Then _Transaction.Rollback()
            Finally
                Release()
            End Try
        End Sub

        Private Sub Release()
            _Transaction = Nothing
            For Each enlisted As Object In _TableAdapters
                For Each command As SqlCommand In CommandsOf(enlisted)
                    command.Transaction = Nothing
                Next
            Next
        End Sub

        Private Shared Sub Enlist(ByVal TableAdapter As Object, ByVal Transaction As SqlTransaction)
            For Each command As SqlCommand In CommandsOf(TableAdapter)
                command.Connection = Transaction.Connection
                command.Transaction = Transaction
            Next
        End Sub

        ''' <summary>The select, insert, update and delete commands of Adapter and those of CommandCollection.</summary>
        Private Shared Function CommandsOf(ByVal TableAdapter As Object) As List(Of SqlCommand)
            Dim commands As New List(Of SqlCommand)
            Dim adapterProperty As PropertyInfo = FindProperty(TableAdapter.GetType, AdapterPropertyName)
            If adapterProperty IsNot Nothing Then
                Dim dataAdapter As SqlDataAdapter = TryCast(adapterProperty.GetValue(TableAdapter, Nothing), SqlDataAdapter)
                If dataAdapter IsNot Nothing Then
                    AddCommand(commands, dataAdapter.SelectCommand)
                    AddCommand(commands, dataAdapter.InsertCommand)
                    AddCommand(commands, dataAdapter.UpdateCommand)
                    AddCommand(commands, dataAdapter.DeleteCommand)
                End If
            End If
            Dim collectionProperty As PropertyInfo = FindProperty(TableAdapter.GetType, CommandCollectionPropertyName)
            If collectionProperty IsNot Nothing Then
                Dim collection() As SqlCommand = TryCast(collectionProperty.GetValue(TableAdapter, Nothing), SqlCommand())
                If collection IsNot Nothing Then
                    For Each command As SqlCommand In collection
                        AddCommand(commands, command)
                    Next
                End If
            End If
            Return commands
        End Function

        Private Shared Sub AddCommand(ByVal Commands As List(Of SqlCommand), ByVal Command As SqlCommand)
            If Command IsNot Nothing AndAlso Not Commands.Contains(Command) Then Commands.Add(Command)
        End Sub

        ''' <summary>The named instance property without parameters, looked for up the class chain.</summary>
        Private Shared Function FindProperty(ByVal AdapterType As Type, ByVal Name As String) As PropertyInfo
            Dim current As Type = AdapterType
            While current IsNot Nothing
                Dim found As PropertyInfo = current.GetProperty(Name, Flags Or BindingFlags.DeclaredOnly, Nothing, Nothing, Type.EmptyTypes, Nothing)
                If found IsNot Nothing AndAlso found.CanRead Then Return found
                current = current.BaseType
            End While
            Return Nothing
        End Function

    End Class

End Namespace
