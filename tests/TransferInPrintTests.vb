Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.TI.Transaction
Imports Fennoren.Web.Help
Imports Npgsql
Imports Xunit

' Some tests change the sample data for a while, so no two tests run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class TransferInPrintTests

    ''' <summary>Chooses and fills the print format as the page does.</summary>
    Private Shared Function CreatePrint(ByVal storeCode As Integer, ByVal fromStoreCode As Integer, ByVal transactionDate As String, ByVal transactionNumber As Integer) As TIPrint4SybeRel
        Dim TIPrint As ITIPrint = TIPrintFormatFactory.PlugFormat("Manix")
        TIPrint.StoreCode = storeCode
        TIPrint.TerminalNumber = 1
        TIPrint.TransactionDate = CDate(transactionDate)
        TIPrint.TransactionNumber = transactionNumber
        TIPrint.TransactionSeries = "TI"
        TIPrint.Type = "Transfer In Copy"
        TIPrint.FromStoreCode = fromStoreCode
        Return TIPrint.CreatePrint()
    End Function

    ''' <summary>Gives store 27 this brand name; Nothing leaves it with none, as in the sample data.</summary>
    Private Shared Sub SetBrandName(ByVal brandName As String)
        Using Con As NpgsqlConnection = Helper.GetConnection()
            Con.Open()
            Using Cmd As New NpgsqlCommand("UPDATE store SET storebrandname = @brandName WHERE storecode = 27", Con)
                Cmd.Parameters.AddWithValue("brandName", If(brandName, CObj(DBNull.Value)))
                Assert.Equal(1, Cmd.ExecuteNonQuery())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub PrintsTheTransferFromTheDatabase()
        Dim Rpt As TIPrint4SybeRel = CreatePrint(74, 27, "2017-12-08", 4)

        Assert.Equal("Fennoren Fresh" & vbCrLf & "12 Market Road," & vbCrLf & "Koramangala," & vbCrLf & "Bengaluru - 560034" & vbCrLf &
                     "E-mail : koramangala@fennoren.example" & vbCrLf & "Phone : 080-4110 2274" & vbCrLf & "VAT TIN : 29AAACF1274K1Z5" & vbCrLf &
                     vbCrLf & "Transfer In Copy" & vbCrLf, Rpt.cellStore.Text)
        Assert.Equal("Fennoren Koramangala", Rpt.cellToStore.Text)
        Assert.Equal("Fennoren Central Warehouse" & vbCrLf & "Plot 7, Industrial Area," & vbCrLf & "Hosur - 635126" & vbCrLf, Rpt.cellFromStore.Text)
        Assert.Equal("2017-12-08", Rpt.cellDate.Text)
        Assert.Equal("4", Rpt.cellTONumber.Text)
        Assert.Equal("40", Rpt.cellTotalQuantity.Text)
        Assert.Equal("9758.00", Rpt.cellTotalMRP.Text)

        Dim Lines As DataTable = CType(Rpt.DataSource, DataSet).Tables(Rpt.DataMember)
        Assert.Equal(3, Lines.Rows.Count)
        Dim Cells = Rpt.XrTableRow3.Cells
        Assert.Equal(8, Cells.Count)
        Dim Printed As New List(Of String)
        For Each Cell In Cells
            Dim Binding = Assert.Single(Cell.DataBindings)
            Assert.Same(Rpt.DataSource, Binding.DataSource)
            Printed.Add(Convert.ToString(Lines.Rows(1)(Binding.DataMember.Substring(Rpt.DataMember.Length + 1))))
        Next
        Assert.Equal({"2", "Sunflower Oil 1 l", "P1002", "8901234510024", "BTL", "24", "149.50", "3588.00"}, Printed)
    End Sub

    <Fact>
    Public Sub HeadsWithTheStoreNameWhenTheStoreHasNoBrandAndLeavesBlankLinesOut()
        Dim Rpt As TIPrint4SybeRel = CreatePrint(27, 74, "2017-12-09", 5)
        Dim Heading = "Fennoren Central Warehouse" & vbCrLf & "Plot 7, Industrial Area," & vbCrLf & "Hosur - 635126" & vbCrLf &
                      vbCrLf & "Transfer In Copy" & vbCrLf

        Assert.Equal(Heading, Rpt.cellStore.Text)
        Assert.Equal("Fennoren Koramangala" & vbCrLf & "12 Market Road," & vbCrLf & "Koramangala," & vbCrLf & "Bengaluru - 560034" & vbCrLf, Rpt.cellFromStore.Text)

        SetBrandName("")
        Try
            Assert.Equal(Heading, CreatePrint(27, 74, "2017-12-09", 5).cellStore.Text)
        Finally
            SetBrandName(Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub ClosesItsConnectionWhetherThePrintIsBuiltOrNot()
        For Attempt = 0 To New NpgsqlConnectionStringBuilder(Helper.GetConnection().ConnectionString).MaxPoolSize
            CreatePrint(74, 27, "2017-12-08", 4)
            Assert.Throws(Of ApplicationException)(Function() CreatePrint(74, 27, "2017-12-08", 5))
        Next
    End Sub

    <Fact>
    Public Sub ReportsNoRecordsWhenNoTransferMatches()
        Dim ex = Assert.Throws(Of ApplicationException)(Function() CreatePrint(74, 27, "2017-12-08", 5))
        Assert.Equal("No Records", ex.Message)
    End Sub

    <Fact>
    Public Sub RaisesTheStoreDetailsTextWithTheProcedureName()
        Dim ex = Assert.Throws(Of ApplicationException)(Function() CreatePrint(74, 999, "2017-12-08", 4))
        Assert.Equal(" - ssp_GetStoreDetails4PrintOut", ex.Message)
    End Sub

End Class
