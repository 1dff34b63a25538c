' Loads one transfer-in copy print, with fixed store, terminal, date, number and series values,
' into the page's report viewer on every page load. If anything fails, the page hides the viewer
' and its toolbar and shows the error text instead.
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Public Class ShowTI4SybeRel
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            Dim TIPrint As ITIPrint
            ' The factory chooses the ITIPrint implementation by the format name. All properties
            ' must be set before CreatePrint is called, because the print reads them while it
            ' builds.
            TIPrint = TIPrintFormatFactory.PlugFormat("Manix")
            TIPrint.StoreCode = 74
            TIPrint.TerminalNumber = 1
            TIPrint.TransactionDate = CDate("2017-12-08")
            TIPrint.TransactionNumber = 4
            TIPrint.TransactionSeries = "TI"
            TIPrint.FilePath = "E:\Projects\Web\Shared\eshopaid\shopaid\transferoutpages\transferouts\Wonder\1"
            TIPrint.Mode = ""
            TIPrint.Type = "Transfer In Copy"
            TIPrint.FromStoreCode = 27
            rptViewer.Report = TIPrint.CreatePrint

        Catch ex As Exception
            ' Any exception from the factory or CreatePrint ends up here, so the page never shows
            ' a half-built report.
            rptViewer.Visible = False
            ReportToolbar1.Visible = False
            lblResult.Visible = True
            ' The message is formatted as HTML, so the label must render markup.
            lblResult.Text = Helper.FormatErrorMessage(ex, ErrorMsgFormat.Html)
        End Try

    End Sub

End Class
