Imports System.Configuration
Imports System.IO
Imports System.Web
Imports Npgsql

Namespace Web.Help
    Public Enum ErrorMsgFormat
        Html
    End Enum

    ''' <summary>
    ''' Database and formatting helpers shared by the print formats. The procedures are database
    ''' functions that return their result as one text value.
    ''' </summary>
    Public Class Helper
        ''' <summary>A new, closed connection from the "Shopaid" connection string.</summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
        End Function

        ''' <summary>The format string for Format that shows a number with that many decimals.</summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal precision As Integer) As String
            If precision <= 0 Then
                Return "0"
            End If
            Return "0." & New String("0"c, precision)
        End Function

        ''' <summary>
        ''' The format string that report cells show the store's quantities with, from the store's
        ''' quantity precision. The flags and their values choose other lookups, which no print
        ''' format here asks for.
        ''' </summary>
        Public Shared Function GetPrecision4XtraReportQty(ByVal connection As DbConnection, ByVal byTerminal As Boolean, ByVal storeCode As Integer,
                                                          ByVal byProduct As Boolean, ByVal productCode As Object,
                                                          ByVal inTransaction As Boolean, ByVal transaction As DbTransaction) As String
            Using command As DbCommand = connection.CreateCommand()
                command.CommandText = "SELECT quantityprecision FROM store WHERE storecode = @storeCode"
                AddParameter(command, "storeCode", storeCode)
                Return "{0:" & GetPrecision4FormatFnc(CInt(command.ExecuteScalar())) & "}"
            End Using
        End Function

        ''' <summary>
        ''' Runs the procedure with one value on a connection of its own and returns its text; when
        ''' the procedure fails, returns the error's text instead.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal value As Object) As String
            Try
                Using connection As DbConnection = GetConnection()
                    connection.Open()
                    Using command As DbCommand = connection.CreateCommand()
                        command.CommandText = "SELECT " & procedureName & "(@value)"
                        AddParameter(command, "value", value)
                        Return Convert.ToString(command.ExecuteScalar())
                    End Using
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        ''' <summary>
        ''' Runs the procedure on the open connection with the table's entries as named parameters and
        ''' reads the XML it returns into the DataSet.
        ''' </summary>
        Public Shared Sub GetResult(ByVal connection As DbConnection, ByVal parameters As Hashtable, ByVal procedureName As String,
                                    ByVal resultIsXml As Boolean, ByVal transaction As DbTransaction, ByVal result As DataSet,
                                    ByVal tableName As String, ByVal schema As Object)
            result.ReadXml(New StringReader(RunProcedure(connection, procedureName, parameters)))
        End Sub

        ''' <summary>Runs the procedure with the table's entries as named parameters; returns its text.</summary>
        Friend Shared Function RunProcedure(ByVal connection As DbConnection, ByVal procedureName As String, ByVal parameters As Hashtable) As String
            Using command As DbCommand = connection.CreateCommand()
                Dim arguments As New List(Of String)
                For Each entry As DictionaryEntry In parameters
                    arguments.Add(entry.Key & " := @" & entry.Key)
                    AddParameter(command, entry.Key, entry.Value)
                Next
                command.CommandText = "SELECT " & procedureName & "(" & String.Join(", ", arguments) & ")"
                Return Convert.ToString(command.ExecuteScalar())
            End Using
        End Function

        Private Shared Sub AddParameter(ByVal command As DbCommand, ByVal name As String, ByVal value As Object)
            Dim parameter As DbParameter = command.CreateParameter()
            parameter.ParameterName = name
            parameter.Value = value
            command.Parameters.Add(parameter)
        End Sub

        ''' <summary>The exception's message as HTML-encoded text.</summary>
        Public Shared Function FormatErrorMessage(ByVal ex As Exception, ByVal format As ErrorMsgFormat) As String
            Return HttpUtility.HtmlEncode(ex.Message)
        End Function
    End Class
End Namespace
