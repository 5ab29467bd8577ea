' Stand-in for ADO's Recordset, of Windows' COM data library, which is not here: it loads the
' rows of a query through Mono.Data.Sqlite, and Update writes the rows added to it with the
' parameterized INSERT that a command builder makes from the query.
Public Class Recordset

    Private Adapter As SqliteDataAdapter
    Private Builder As SqliteCommandBuilder
    Private Table As DataTable
    Private NewRow As DataRow

    ' The SQLite table is read whole, so every cursor and lock type behaves alike here.
    Public Sub Open(ByVal Source As String, ByVal ActiveConnection As Connection, ByVal CursorType As CursorTypeEnum, ByVal LockType As LockTypeEnum)
        Adapter = New SqliteDataAdapter(Source, ActiveConnection.Database)
        Builder = New SqliteCommandBuilder(Adapter)
        Table = New DataTable()
        Adapter.Fill(Table)
    End Sub

    Public Sub AddNew()
        NewRow = Table.NewRow()
        Table.Rows.Add(NewRow)
    End Sub

    ' The fields of the row that AddNew started.
    Public ReadOnly Property Fields(ByVal Name As String) As Field
        Get
            Return New Field(NewRow, Name)
        End Get
    End Property

    Public Sub Update()
        Adapter.Update(Table)
    End Sub

    Public Sub Close()
        Builder.Dispose()
        Adapter.Dispose()
        Table = Nothing
        NewRow = Nothing
    End Sub

End Class

Public Class Field

    Private ReadOnly Row As DataRow
    Private ReadOnly Name As String

    Friend Sub New(ByVal Row As DataRow, ByVal Name As String)
        Me.Row = Row
        Me.Name = Name
    End Sub

    Public WriteOnly Property Value() As Object
        Set(ByVal Value As Object)
            Row(Name) = Value
        End Set
    End Property

End Class

Public Enum CursorTypeEnum
    adOpenDynamic = 2
End Enum

Public Enum LockTypeEnum
    adLockOptimistic = 3
End Enum
