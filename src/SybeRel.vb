' Builds a printable transfer-in copy report for one transfer, identified by the store code, the
' from-store code, the transaction date and the transaction number that a caller sets through the
' ITIPrint properties before calling CreatePrint. CreatePrint opens a shared connection, fetches
' the header XML and creates the TIPrint4SybeRel report. It then runs GetStoreDetails,
' GetHeaderInformation and GetDetailsInformation in that order to fill the report's cells. The
' three Get methods are public but read the Con, Header and RptTI fields that CreatePrint sets
' first, so calling them on their own fails. Every method rethrows any exception to its caller.
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Web.Util4TIPrint
Imports System.Data.Common
Imports Fennoren.Web.Help
Imports System.Xml
Imports System.IO
Imports System.Text

Public Class SybeRel
    Implements ITIPrint
    ''' <summary>
    ''' Shared connection, set and opened only in CreatePrint and closed in its Finally block.
    ''' GetDetailsInformation passes it on, so it relies on being called from inside CreatePrint.
    ''' </summary>
    Dim Con As DbConnection
    ''' <summary>
    ''' Backing fields for the ITIPrint properties. The store codes, date and number become query
    ''' parameters, and Print_Type becomes the last line of the receiving store's address block.
    ''' </summary>
    Dim Print_FilePath As String
    Dim Print_ImagePath As String
    Dim Print_Mode As String
    Dim Print_StoreCode As Integer
    Dim Print_TerminalNumber As Integer
    Dim Print_TransactionDate As Date
    Dim Print_TransactionNumber As Integer
    Dim Print_TransactionSeries As String
    Dim Print_Type As String
    Dim Print_FromStoreCode As Integer
    ''' <summary>
    ''' Query parameters, rebuilt twice per print: CreatePrint puts the date under fDate for the
    ''' header query, and GetDetailsInformation replaces the table with one that uses gDate.
    ''' </summary>
    Dim ParamTable As Hashtable
    ''' <summary>
    ''' Raw XML text of the transfer-in header, filled by CreatePrint and parsed by
    ''' GetHeaderInformation.
    ''' </summary>
    Dim Header As String

    Dim Detail As String
    Dim HeaderXML As XmlDocument
    Dim TOHeaderNode As XmlNode

    Dim StoreAddress As StringBuilder
    Dim FromStoreAddress As StringBuilder
    Dim SR As StringReader
    Dim DS As DataSet
    ''' <summary>
    ''' Report under construction. It is created in CreatePrint before any Get method runs, and
    ''' CreatePrint returns it.
    ''' </summary>
    Dim RptTI As TIPrint4SybeRel
    Dim CurBrandStoreName As String
    Dim StoreXML As XmlDocument
    Dim StoreNode As XmlNode
    Dim StoreDetails As String
    Dim FromStoreXML As XmlDocument
    Dim FromStoreNode As XmlNode
    Dim FromStoreDetails As String
    Dim Precision As String
    Dim Precision4Qty As String
    Dim CurStore As Store

    ''' <summary>
    ''' Builds and returns the filled TIPrint4SybeRel report. The order matters: the report object
    ''' must exist before the three Get methods write into its cells, and Header must be loaded
    ''' before GetHeaderInformation parses it.
    ''' </summary>
    Public Function CreatePrint() As Object Implements ITIPrint.CreatePrint
        Try
            ' The connection is opened here and kept open until the print is built, because
            ' GetDetailsInformation runs its query on the same connection; it is closed at the end,
            ' whether the print is built or not.
            Con = Helper.GetConnection
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If
            ' The store is looked up with a filter string built from the code. For example, store
            ' code 74 gives "StoreCode = 74".
            CurStore = New Store("StoreCode = " & Print_StoreCode, Con)
            Precision = Helper.GetPrecision4FormatFnc(CurStore.Precision)
            Precision4Qty = Helper.GetPrecision4XtraReportQty(Con, False, Print_StoreCode, False, Nothing, False, Nothing)

            ' The header query gets the date (fDate), the transaction number, the from-store code
            ' and the receiving store code.
            ParamTable = New Hashtable
            ParamTable.Add("fDate", Print_TransactionDate)
            ParamTable.Add("gNumber", Print_TransactionNumber)
            ParamTable.Add("FSCode", Print_FromStoreCode)
            ParamTable.Add("SCode", Print_StoreCode)

            Header = TIPrintHelper.GetTransferInCopyHeader4Print(Con, ParamTable)
            RptTI = New TIPrint4SybeRel
            GetStoreDetails()
            GetHeaderInformation()
            GetDetailsInformation()
        Catch ex As Exception
            Throw ex
        Finally
            If Not Con Is Nothing Then
                Con.Close()
            End If
        End Try
        ' Reached only when no exception was thrown, so the caller receives a fully filled report
        ' or an exception, never a partial one.
        Return RptTI
    End Function

    Public Property FilePath() As String Implements ITIPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Public Property ImagePath() As String Implements ITIPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property

    Public Property Mode() As String Implements ITIPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    Public Property StoreCode() As Integer Implements ITIPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Public Property TerminalNumber() As Integer Implements ITIPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    Public Property TransactionDate() As Date Implements ITIPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    Public Property TransactionNumber() As Integer Implements ITIPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    Public Property TransactionSeries() As String Implements ITIPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    Public Property FromStoreCode() As Integer Implements ITIPrint.FromStoreCode
        Get
            Return Print_FromStoreCode
        End Get
        Set(ByVal value As Integer)
            Print_FromStoreCode = value
        End Set
    End Property

    Public Property Type() As String Implements ITIPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

    ''' <summary>
    ''' Fills the receiving-store and from-store cells from two calls to the same stored procedure,
    ''' one per store code. Each call's text must hold a StoreDetails element and is parsed as XML.
    ''' </summary>
    Public Sub GetStoreDetails()
        Try
            StoreDetails = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
            ' A result without the StoreDetails tag is taken as an error text, which is thrown
            ' with the procedure name appended.
            If StoreDetails.Contains("<StoreDetails>") Then
                StoreXML = New XmlDocument
                StoreXML.LoadXml(StoreDetails)
            Else
                Throw New ApplicationException(StoreDetails & " - ssp_GetStoreDetails4PrintOut")
            End If
            ' Takes the first Store element under StoreDetails. If there is none, StoreNode is
            ' Nothing and the next attribute read throws.
            StoreNode = StoreXML.DocumentElement.SelectSingleNode("//StoreDetails/Store")
            ' StoreBrandName is used for the heading. StoreName is used only when the store has no
            ' StoreBrandName attribute, or an empty one.
            If Not StoreNode.Attributes("StoreBrandName") Is Nothing AndAlso StoreNode.Attributes("StoreBrandName").Value <> "" Then
                CurBrandStoreName = StoreNode.Attributes("StoreBrandName").Value
            Else
                CurBrandStoreName = StoreNode.Attributes("StoreName").Value
            End If

            StoreAddress = New StringBuilder
            StoreAddress.Append(CurBrandStoreName & vbCrLf)
            ' Each address line is added only when it is non-empty, and ends with a comma and a
            ' line break. Address1 to Address3, CityName, Pincode, Email, LandLine and TINNumber
            ' are read without a null check, so every one of those attributes must be present.
            If StoreNode.Attributes("Address1").Value <> "" Then
                StoreAddress.Append(StoreNode.Attributes("Address1").Value & "," & vbCrLf)
            End If
            If StoreNode.Attributes("Address2").Value <> "" Then
                StoreAddress.Append(StoreNode.Attributes("Address2").Value & "," & vbCrLf)
            End If
            If StoreNode.Attributes("Address3").Value <> "" Then
                StoreAddress.Append(StoreNode.Attributes("Address3").Value & "," & vbCrLf)
            End If
            ' City and pincode are always written, even when empty. For example, CityName "Pune"
            ' with an empty Pincode gives "Pune - ".
            StoreAddress.Append(StoreNode.Attributes("CityName").Value & " - " & StoreNode.Attributes("Pincode").Value & vbCrLf)
            If StoreNode.Attributes("Email").Value <> "" Then
                StoreAddress.Append("E-mail : " & StoreNode.Attributes("Email").Value & vbCrLf)
            End If
            If StoreNode.Attributes("LandLine").Value <> "" Then
                StoreAddress.Append("Phone : " & StoreNode.Attributes("LandLine").Value & vbCrLf)
            End If
            If StoreNode.Attributes("TINNumber").Value <> "" Then
                StoreAddress.Append("VAT TIN : " & StoreNode.Attributes("TINNumber").Value & vbCrLf)
            End If
            ' A blank line and then the print type close the receiving-store block, so the type
            ' shows as the block's title line.
            StoreAddress.Append(vbCrLf & Print_Type & vbCrLf)
                RptTI.cellStore.Text = StoreAddress.ToString
            ' The To Store cell shows the plain StoreName, even when the heading above used the
            ' brand name.
            RptTI.cellToStore.Text = StoreNode.Attributes("StoreName").Value

            ' The from-store block is built the same way but uses StoreName only, and it leaves
            ' out e-mail, phone, TIN and the type line.
            FromStoreDetails = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_FromStoreCode)
            If FromStoreDetails.Contains("<StoreDetails>") Then
                FromStoreXML = New XmlDocument
                FromStoreXML.LoadXml(FromStoreDetails)
            Else
                Throw New ApplicationException(FromStoreDetails & " - ssp_GetStoreDetails4PrintOut")
            End If
            FromStoreAddress = New StringBuilder
            FromStoreNode = FromStoreXML.DocumentElement.SelectSingleNode("//StoreDetails/Store")
            FromStoreAddress.Append(FromStoreNode.Attributes("StoreName").Value & vbCrLf)
            If FromStoreNode.Attributes("Address1").Value <> "" Then
                FromStoreAddress.Append(FromStoreNode.Attributes("Address1").Value & "," & vbCrLf)
            End If
            If FromStoreNode.Attributes("Address2").Value <> "" Then
                FromStoreAddress.Append(FromStoreNode.Attributes("Address2").Value & "," & vbCrLf)
            End If
            If FromStoreNode.Attributes("Address3").Value <> "" Then
                FromStoreAddress.Append(FromStoreNode.Attributes("Address3").Value & "," & vbCrLf)
            End If
            FromStoreAddress.Append(FromStoreNode.Attributes("CityName").Value & " - " & FromStoreNode.Attributes("Pincode").Value & vbCrLf)
                RptTI.cellFromStore.Text = FromStoreAddress.ToString
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub GetHeaderInformation()
        Try

            ' A header without the TransferInCopy tag is reported as "No Records", whatever text
            ' it holds.
            If Header.Contains("<TransferInCopy>") Then
                HeaderXML = New XmlDocument
                HeaderXML.LoadXml(Header)
            Else
                Throw New ApplicationException("No Records")
            End If
            ' Each header cell is set only when its attribute exists. A missing attribute leaves
            ' that cell with whatever text the report already had.
            TOHeaderNode = HeaderXML.DocumentElement.SelectSingleNode("//TransferInCopy/TransferIn")
            If Not TOHeaderNode.Attributes("TransferInDate") Is Nothing Then
                RptTI.cellDate.Text = TOHeaderNode.Attributes("TransferInDate").Value
            End If
            If Not TOHeaderNode.Attributes("TransferInNumber") Is Nothing Then
                RptTI.cellTONumber.Text = TOHeaderNode.Attributes("TransferInNumber").Value
            End If
            If Not TOHeaderNode.Attributes("NetQuantity") Is Nothing Then
                RptTI.cellTotalQuantity.Text = TOHeaderNode.Attributes("NetQuantity").Value
            End If
            If Not TOHeaderNode.Attributes("MRPValue") Is Nothing Then
                RptTI.cellTotalMRP.Text = TOHeaderNode.Attributes("MRPValue").Value
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub GetDetailsInformation()
        Try
            ' A new table replaces the header parameters. The keys match the header's except that
            ' the date is passed as gDate instead of fDate.
            ParamTable = New Hashtable
            ParamTable.Add("gDate", Print_TransactionDate)
            ParamTable.Add("gNumber", Print_TransactionNumber)
            ParamTable.Add("FSCode", Print_FromStoreCode)
            ParamTable.Add("SCode", Print_StoreCode)
            DS = New DataSet
            ' Fills DS on the still-open shared connection. The bindings below need a table named
            ' ProductDetail with the columns SNo, ProductName, ProductCode, EANCode,
            ' UnitDescription, Quantity, MRP and NetAmount.
            Helper.GetResult(Con, ParamTable, "ssp_TransferInCopyDetailXML", True, Nothing, DS, vbNullString, Nothing)
            ' Setting DataMember to ProductDetail repeats the detail cells once per row of that
            ' table. Each binding path has the form "ProductDetail.Column".
            RptTI.DataSource = DS
            RptTI.DataMember = "ProductDetail"
            RptTI.cellSerialNumber.DataBindings.Add("Text", DS, "ProductDetail.SNo")
            RptTI.cellItemName.DataBindings.Add("Text", DS, "ProductDetail.ProductName")

            RptTI.cellItemCode.DataBindings.Add("Text", DS, "ProductDetail.ProductCode")
            RptTI.cellEANCode.DataBindings.Add("Text", DS, "ProductDetail.EANCode")

            RptTI.cellUnitDescription.DataBindings.Add("Text", DS, "ProductDetail.UnitDescription")
            RptTI.cellQuantity.DataBindings.Add("Text", DS, "ProductDetail.Quantity")

            ' The line total is taken from the NetAmount column as returned. Nothing here computes
            ' it from quantity and MRP.
            RptTI.cellMRP.DataBindings.Add("Text", DS, "ProductDetail.MRP")
            RptTI.cellMRPTotal.DataBindings.Add("Text", DS, "ProductDetail.NetAmount")
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

  
End Class
