Namespace Shopaid.Data4Sql
    ''' <summary>
    ''' One row of the store table, selected by a filter text such as "StoreCode = 74".
    ''' </summary>
    Public Class Store
        Dim Store_Precision As Integer

        Public Sub New(ByVal filter As String, ByVal connection As DbConnection)
            Using command As DbCommand = connection.CreateCommand()
                command.CommandText = "SELECT precision FROM store WHERE " & filter
                Store_Precision = CInt(command.ExecuteScalar())
            End Using
        End Sub

        ''' <summary>The number of decimals the store prints amounts with.</summary>
        Public ReadOnly Property Precision() As Integer
            Get
                Return Store_Precision
            End Get
        End Property
    End Class
End Namespace
