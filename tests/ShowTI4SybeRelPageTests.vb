Imports System.Configuration
Imports System.Net
Imports Fennoren.Web.Help
Imports Npgsql
Imports Xunit

''' <summary>Requests the page through nginx, as started by scripts/site.</summary>
Public Class ShowTI4SybeRelPageTests

    Private Shared Function GetPage() As String
        Using Client As New WebClient
            Return Client.DownloadString(ConfigurationManager.AppSettings("PageUrl"))
        End Using
    End Function

    ''' <summary>Moves the page's transfer to another number, lines and all.</summary>
    Private Shared Sub Renumber(ByVal fromNumber As Integer, ByVal toNumber As Integer)
        Using Con As NpgsqlConnection = Helper.GetConnection()
            Con.Open()
            Using Cmd As New NpgsqlCommand("UPDATE transferin SET transferinnumber = @toNumber WHERE storecode = @storeCode AND transferindate = @transferDate AND transferinnumber = @fromNumber", Con)
                Cmd.Parameters.AddWithValue("toNumber", toNumber)
                Cmd.Parameters.AddWithValue("storeCode", 74)
                Cmd.Parameters.AddWithValue("transferDate", New Date(2017, 12, 8))
                Cmd.Parameters.AddWithValue("fromNumber", fromNumber)
                Assert.Equal(1, Cmd.ExecuteNonQuery())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ShowsTheTransferPrintFromTheDatabase()
        Dim Page = GetPage()

        Assert.Contains("id=""rptViewer""", Page)
        For Each Expected In {"Fennoren Fresh<br />", "<div>Fennoren Central Warehouse<br />", "<div>Fennoren Koramangala </div>", "<div>2017-12-08 </div>", "<div>4 </div>",
                          "<span>Basmati Rice 5 kg </span>", "<span>Sunflower Oil 1 l </span>", "<span>Green Tea &amp; Lemon 25 bags </span>", "<span>3588.00 </span>",
                          "<div>40 </div>", "<div>9758.00 </div>"}
            Assert.Contains(Expected, Page)
        Next
        Assert.DoesNotContain("lblResult", Page)
    End Sub

    <Fact>
    Public Sub ShowsTheErrorInsteadWhenTheTransferIsNotThere()
        Renumber(4, -4)
        Try
            Dim Page = GetPage()
            Assert.Contains("<span id=""lblResult"">No Records</span>", Page)
            Assert.DoesNotContain("rptViewer", Page)
            Assert.DoesNotContain("ReportToolbar1", Page)
        Finally
            Renumber(-4, 4)
        End Try
    End Sub

End Class
