Imports Fennoren.Web.Help

Namespace Web.Util4TIPrint
    Public Class TIPrintHelper
        ''' <summary>
        ''' The transfer's header as XML (TransferInCopy root, one TransferIn element), or text
        ''' without that root when no transfer matches the parameters (fDate, gNumber, FSCode, SCode).
        ''' </summary>
        Public Shared Function GetTransferInCopyHeader4Print(ByVal connection As DbConnection, ByVal parameters As Hashtable) As String
            Return Helper.RunProcedure(connection, "ssp_GetTransferInCopyHeader4Print", parameters)
        End Function
    End Class
End Namespace
