' Builds a filled purchase order report for one transaction and hands it back as an Object.
' CreatePrint opens a connection from the web helper and puts the transaction properties into a
' parameter table. It fetches the header and detail XML and loads both into DataSets. It then
' fetches store and supplier detail XML, composes address text from their attributes into report
' cells, binds the item rows to the detail band, and fills in totals, validity, watermark, logo
' and footer text. The properties only store values in private fields, so they and the shared
' Precision must be set before CreatePrint runs. The Finally block closes the connection on every
' exit from the Try block.
Imports Fennoren.PO.Report
Imports Fennoren.Web.Util4POPrint
Imports System.Data.Common
Imports Fennoren.Web.Help
Imports System.Net.Mail
Imports Fennoren.Shopaid
Imports System.Xml
Imports Fennoren.Shopaid.Interfaces
Imports DevExpress.XtraReports
Imports System.Math
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.PO.Transaction.BrareNor
Imports System.IO
Imports System.Text
Imports System.Drawing
''' <summary>
''' Builds the purchase order printout for one transaction. The transaction is identified by the
''' store code, date, number, series and pending flag set through the properties. CreatePrint
''' returns the filled RPO4BrareNor report, a plain message string, or a formatted error. Callers
''' must check the type of the result.
''' </summary>
Public Class BrareNor : Implements IPOPrint

#Region " Private Variables "
    ''' <summary>
    ''' These fields back the IPOPrint properties. CreatePrint reads only the store code, date,
    ''' number, series and pending flag. Terminal number, type, file path, mode and image path are
    ''' stored and returned but play no part in building the report.
    ''' </summary>
    Dim Print_StoreCode As Integer
    Dim Print_TerminalNumber As Integer
    Dim Print_TransactionDate As Date
    Dim Print_TransactionNumber As Integer
    Dim Print_TransactionSeries As String
    Dim Print_Type As String
    Dim Print_FilePath As String
    Dim Print_Mode As String
    Dim Print_IsPending As Boolean
    Dim Print_ImagePath As String
    ''' <summary>
    ''' The connection is a field rather than a local so that the Finally block in CreatePrint can
    ''' reach it after the Try block exits by either the normal or the exception path.
    ''' </summary>
    Dim Con As DbConnection
    Dim Cmd As DbCommand
    Dim ParentFolderName As String
    Dim ParamTable As Hashtable
    ''' <summary>
    ''' Holds whatever CreatePrint returns: the report, the no-records message, or the formatted
    ''' error text. Every path through the Try and Catch blocks assigns it before the Return.
    ''' </summary>
    Dim Result As Object
    ''' <summary>
    ''' Shared, so a single value serves every instance. CreatePrint passes whatever it holds at
    ''' call time unchanged to both the header query and the detail query.
    ''' </summary>
    Public Shared Precision As String
#End Region

#Region "Declaration"

    Dim Attach As Attachment

#End Region


#Region "Method"


#Region "Create Print"

    ''' <summary>
    ''' Exceptions raised inside the Try block are not propagated. They become a formatted message
    ''' string, so the caller tells success from failure only by checking whether the result is a
    ''' report or a string.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Interfaces.IPOPrint.CreatePrint
        Dim HeaderXml As String
        Dim SupplierName As String
        Dim StoreName As String
        Dim dtStore As XmlDocument
        Dim StoreXml As String

        Dim dtSupplier As XmlDocument
        Dim SupplierXml As String
        Dim ItemXml As String
        Dim sbStoreAddress As New StringBuilder
        Dim sbSupplierAddress As New StringBuilder
        Dim sbStoreAddressLabel As New StringBuilder
        Dim supplierCode As String
        Dim Xtrareport As RPO4BrareNor

        Dim dsItem As DataSet
        Dim ItemReader As StringReader
        Dim CurrentStore As Store
        Dim StoreNode As XmlNode
        Dim ItemsPrecision As String
        Dim CostPrecision As String
        Dim StrPrecision4Qty As String
        Try

            Con = Web.Help.Helper.GetConnection()

            ' The connection is opened only when it is not already open, since the helper may hand
            ' back a connection in either state. The Finally block closes it in both cases.
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If
            Dim data As Hashtable
            Xtrareport = New RPO4BrareNor()
            ' These five keys are the parameter names the print helper reads. The same table is
            ' passed to both the header and the detail call, so both describe the same
            ' transaction. IsPending travels under the key Status.
            data = New Hashtable
            data.Add("PODate", Print_TransactionDate)
            data.Add("PONumber", Print_TransactionNumber)
            data.Add("SCode", Print_StoreCode)
            data.Add("Status", Print_IsPending)
            data.Add("POSeries", Print_TransactionSeries)
            ' The printed PO number is the series and the number joined with no separator, so
            ' series "PO" and number 125 give "PO125". The same text later fills both CellPONumber
            ' and CelllPONumberAnddate.
            Dim dtPoNumber As String = Print_TransactionSeries & Print_TransactionNumber
            HeaderXml = Fennoren.Web.Util4POPrint.POPrintHelper.GetPOCopyHeader4Print(Con, data, Precision)
            ItemXml = Fennoren.Web.Util4POPrint.POPrintHelper.GetPOCopyDetail4Print(Con, data, Precision)
            StrPrecision4Qty = Fennoren.Web.Help.Helper.GetPrecision4FormatFnc(Helper.GetWebSettingsOptionValue("Precision4Quantity", Print_StoreCode, Con, Nothing))
            ItemsPrecision = Fennoren.Web.Help.Helper.GetPrecision4FormatFnc(Helper.GetWebSettingsOptionValue("Precision4Cost", Me.Print_StoreCode, Con, Nothing))
            ' The Store is built from a filter string. Store code 12 yields "StoreCode=12". Its
            ' Precision gives the cost format used for SubTotal and TotalVAT.
            CurrentStore = New Store("StoreCode=" & Print_StoreCode, Con)
            CostPrecision = Fennoren.Web.Help.Helper.GetPrecision4FormatFnc(CurrentStore.Precision)
            ' The header helper reports an empty result with this exact literal. Any other text is
            ' treated as XML, so an unexpected message would fail in ReadXml and end up in the
            ' Catch block.
            If HeaderXml <> "No Record Found" Then
                Dim POReader As StringReader = New StringReader(HeaderXml)


                Dim DsPO As DataSet = New DataSet()
                ' ReadXml infers tables from the XML. The header must arrive as Tables(0), and
                ' only its first row, Rows(0), is read throughout the method.
                DsPO.ReadXml(POReader)

                ItemReader = New StringReader(ItemXml)
                dsItem = New DataSet()
                dsItem.ReadXml(ItemReader)
                ' Renaming the first detail table to "Products" is what lets DataMember "Products"
                ' and binding paths such as "Products.SNo" resolve. It has to happen before the
                ' bindings are added further down.
                dsItem.Tables(0).TableName = "Products"
                ' Store code 0 skips the store lookup, which leaves dtStore as Nothing.
                If Print_StoreCode <> 0 Then
                    StoreXml = Fennoren.Web.Util4POPrint.POPrintHelper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
                    ' The presence of the StoreDetails root tag is the only test separating a
                    ' valid result from some other returned text. Without it, the exception ends
                    ' the print through the Catch block.
                    If StoreXml.Contains("<StoreDetails>") Then
                        dtStore = New XmlDocument()
                        dtStore.LoadXml(StoreXml)
                    Else
                        Throw New ApplicationException(HeaderXml & " - ssp_GetStoreDetails4PrintOut")
                    End If
                End If
                ' Without a store code there are no store details, and the store cells keep their
                ' design text.
                If dtStore IsNot Nothing Then
                    ' The XPath takes the first Store element. Every attribute read below is
                    ' indexed by name, so each one must be present on that element, or the access
                    ' fails and the Catch block takes over.
                    StoreNode = dtStore.DocumentElement.SelectSingleNode("//StoreDetails/Store")
                    ' A blank brand name falls back to the client name read from setup.
                    If StoreNode.Attributes("StoreBrandName").Value <> "" Then
                        StoreName = StoreNode.Attributes("StoreBrandName").Value
                    Else
                        StoreName = Fennoren.Shopaid.Data4Sql.Setup.GetClientName(Con)
                    End If

                    ' Two address forms are built side by side. sbStoreAddress is one part per line for
                    ' CellStoreAdd. sbStoreAddressLabel joins the parts with commas for lblStoreAddress.
                    If StoreName <> "" And StoreNode.Attributes("Address1").Value <> "" Then
                        sbStoreAddress.Append(StoreName & "," & vbCrLf)
                        sbStoreAddressLabel.Append(StoreName & ",")
                    Else
                        sbStoreAddress.Append(StoreName & vbCrLf)
                        sbStoreAddressLabel.Append(StoreName)
                    End If
                    ' In both forms Address1 gets a trailing comma whenever it is non-empty,
                    ' whether or not Address2 is filled. When both are blank, nothing is appended.
                    If StoreNode.Attributes("Address1").Value <> "" And StoreNode.Attributes("Address2").Value <> "" Then
                        sbStoreAddress.Append(StoreNode.Attributes("Address1").Value & "," & vbCrLf)
                        sbStoreAddressLabel.Append(StoreNode.Attributes("Address1").Value & ",")
                    ElseIf (StoreNode.Attributes("Address1").Value <> "") And (StoreNode.Attributes("Address2").Value = "") Then
                        sbStoreAddress.Append(StoreNode.Attributes("Address1").Value & "," & vbCrLf)
                        sbStoreAddressLabel.Append(StoreNode.Attributes("Address1").Value & ",")
                    ElseIf (StoreNode.Attributes("Address1").Value = "") And (StoreNode.Attributes("Address2").Value <> "") Then
                        sbStoreAddress.Append(StoreNode.Attributes("Address1").Value & vbCrLf)
                        sbStoreAddressLabel.Append(StoreNode.Attributes("Address1").Value)
                    End If

                    ' Address2 follows the same pattern as Address1: non-empty means a trailing
                    ' comma, even when Address3 is blank.
                    If StoreNode.Attributes("Address2").Value <> "" And StoreNode.Attributes("Address3").Value <> "" Then
                        sbStoreAddress.Append(StoreNode.Attributes("Address2").Value & "," & vbCrLf)
                        sbStoreAddressLabel.Append(StoreNode.Attributes("Address2").Value & ",")
                    ElseIf (StoreNode.Attributes("Address2").Value <> "") And (StoreNode.Attributes("Address3").Value = "") Then
                        sbStoreAddress.Append(StoreNode.Attributes("Address2").Value & "," & vbCrLf)
                        sbStoreAddressLabel.Append(StoreNode.Attributes("Address2").Value & ",")
                    ElseIf (StoreNode.Attributes("Address2").Value = "") And (StoreNode.Attributes("Address3").Value <> "") Then
                        sbStoreAddress.Append(StoreNode.Attributes("Address2").Value & vbCrLf)
                        sbStoreAddressLabel.Append(StoreNode.Attributes("Address2").Value)
                    End If

                    ' Address3 closes the label form without a comma, while the cell form still
                    ' gets a comma and a line break.
                    If StoreNode.Attributes("Address3").Value <> "" Then
                        sbStoreAddress.Append(StoreNode.Attributes("Address3").Value & "," & vbCrLf)
                        sbStoreAddressLabel.Append(StoreNode.Attributes("Address3").Value)
                    End If
                    If StoreNode.Attributes("LandLine").Value <> "" Then
                        sbStoreAddress.Append("Phone : " & StoreNode.Attributes("LandLine").Value)
                    End If

                    ' A pincode of "0" counts as absent, the same as a blank one. City X with
                    ' pincode 560001 gives "X - 560001", while city X with pincode "0" gives "X,".
                    If StoreNode.Attributes("CityName").Value <> "" And (StoreNode.Attributes("Pincode").Value <> "" And StoreNode.Attributes("Pincode").Value <> "0") Then
                        sbStoreAddress.Append(StoreNode.Attributes("CityName").Value & " - " & StoreNode.Attributes("Pincode").Value & vbCrLf)
                        sbStoreAddressLabel.Append(StoreNode.Attributes("CityName").Value & " - " & StoreNode.Attributes("Pincode").Value & vbCrLf)
                    ElseIf (StoreNode.Attributes("CityName").Value <> "") And (StoreNode.Attributes("Pincode").Value = "" Or StoreNode.Attributes("Pincode").Value = "0") Then
                        sbStoreAddress.Append(StoreNode.Attributes("CityName").Value & "," & vbCrLf)
                        sbStoreAddressLabel.Append(StoreNode.Attributes("CityName").Value & ",")
                    ElseIf (StoreNode.Attributes("CityName").Value = "") And (StoreNode.Attributes("Pincode").Value <> "" And StoreNode.Attributes("Pincode").Value <> "0") Then
                        sbStoreAddress.Append(StoreNode.Attributes("Pincode").Value & "," & vbCrLf)
                        sbStoreAddressLabel.Append(StoreNode.Attributes("Pincode").Value & ",")
                    End If

                    ' A landline number takes precedence over the mobile number, so at most one of
                    ' the two is printed in this step.
                    If StoreNode.Attributes("LandLine").Value <> "" Then
                        sbStoreAddress.Append("Phone No : " & StoreNode.Attributes("LandLine").Value & vbCrLf)
                        sbStoreAddressLabel.Append("Phone No : " & StoreNode.Attributes("LandLine").Value)
                    ElseIf StoreNode.Attributes("Mobile").Value <> "" Then
                        sbStoreAddress.Append("Phone No : " & StoreNode.Attributes("Mobile").Value & vbCrLf)
                        sbStoreAddressLabel.Append("Phone No : " & StoreNode.Attributes("Mobile").Value)
                    End If

                    ' The label receives the comma-joined single-run form and the cell receives
                    ' the one-part-per-line form.
                    Xtrareport.lblStoreAddress.Text = sbStoreAddressLabel.ToString()
                    Xtrareport.CellStoreAdd.Text = sbStoreAddress.ToString()

                    ' The tax number cells are overwritten only when the attribute is non-empty.
                    ' Otherwise their design text stays.
                    If StoreNode.Attributes("TINNumber").Value <> "" Then
                        Xtrareport.CellstoreVatAndLST.Text = StoreNode.Attributes("TINNumber").Value
                    End If
                    If StoreNode.Attributes("CSTNumber").Value <> "" Then
                        Xtrareport.CellStoreCST.Text = StoreNode.Attributes("CSTNumber").Value
                    End If
                End If

                ' Optional header columns are guarded with Columns.Contains. SupplierCode,
                ' TransactionValidity, TotalQty, TotalItems, SubTotal, Remarks and TotalVAT are
                ' read without a guard, so the header XML must always carry them.
                If DsPO.Tables(0).Columns.Contains("PoDay") Then
                    Xtrareport.CellPODay.Text = "( " & DsPO.Tables(0).Rows(0)("PoDay") & " )"
                End If
                If DsPO.Tables(0).Columns.Contains("PoStatusDesc") Then
                    Xtrareport.CellPoStatus.Text = DsPO.Tables(0).Rows(0)("PoStatusDesc")
                End If
                ' The supplier lookup runs only for a non-empty code. Otherwise dtSupplier stays
                ' Nothing.
                supplierCode = CStr(DsPO.Tables(0).Rows(0)("SupplierCode"))
                If supplierCode <> "" And supplierCode IsNot Nothing Then
                    SupplierXml = Fennoren.Web.Util4POPrint.POPrintHelper.GetResult4StoredProcedure("ssp_GetSupplierDetails4PrintOut", supplierCode)
                    ' As with the store lookup, only the presence of the SupplierDetails root tag
                    ' accepts the result. Anything else throws into the Catch block.
                    If SupplierXml.Contains("<SupplierDetails>") Then
                        dtSupplier = New XmlDocument()
                        dtSupplier.LoadXml(SupplierXml)
                    Else
                        Throw New ApplicationException(HeaderXml & " - ssp_GetSupplierDetails4PrintOut")
                    End If

                End If

                Dim SupplierNode As XmlNode
                Dim POValidityDate As Date

                Dim OrderDate As Date

                ' Without a supplier code there are no supplier details, and the supplier cells keep
                ' their design text.
                If dtSupplier IsNot Nothing Then
                    SupplierNode = dtSupplier.DocumentElement.SelectSingleNode("//SupplierDetails/Supplier")

                    If SupplierNode.Attributes("SupplierName").Value <> "" Or SupplierNode.Attributes("SupplierName").Value IsNot Nothing Then
                        SupplierName = SupplierNode.Attributes("SupplierName").Value
                    End If
                    Xtrareport.CellSupplierID.Text = SupplierNode.Attributes("SupplierCode").Value

                    ' The supplier address has only the one-part-per-line form, and every part
                    ' that is present ends with a comma and a line break.
                    If SupplierNode.Attributes("SupplierName").Value <> "" Then
                        sbSupplierAddress.Append(SupplierNode.Attributes("SupplierName").Value & ", " & vbCrLf)
                    End If
                    If SupplierNode.Attributes("SPAddress1").Value <> "" And SupplierNode.Attributes("SPAddress2").Value <> "" Then
                        sbSupplierAddress.Append(SupplierNode.Attributes("SPAddress1").Value & "," & vbCrLf)
                        sbSupplierAddress.Append(SupplierNode.Attributes("SPAddress2").Value & "," & vbCrLf)
                    ElseIf (SupplierNode.Attributes("SPAddress1").Value <> "") And (SupplierNode.Attributes("SPAddress2").Value = "") Then
                        sbSupplierAddress.Append(SupplierNode.Attributes("SPAddress1").Value & "," & vbCrLf)
                    ElseIf (SupplierNode.Attributes("SPAddress1").Value = "") And (SupplierNode.Attributes("SPAddress2").Value <> "") Then
                        sbSupplierAddress.Append(SupplierNode.Attributes("SPAddress2").Value & "," & vbCrLf)
                    End If

                    If SupplierNode.Attributes("SPAddress3").Value <> "" Then
                        sbSupplierAddress.Append(SupplierNode.Attributes("SPAddress3").Value & "," & vbCrLf)
                    End If
                    If SupplierNode.Attributes("SPLandLine").Value <> "" Then
                        sbSupplierAddress.Append(SupplierNode.Attributes("SPLandLine").Value)
                    End If

                    ' City and pincode are joined with "- ". Unlike the store block, the supplier
                    ' pincode has no "0" check here.
                    If SupplierNode.Attributes("SPCityName").Value <> "" And SupplierNode.Attributes("SPPinCode").Value <> "" Then
                        sbSupplierAddress.Append(SupplierNode.Attributes("SPCityName").Value & "- " & SupplierNode.Attributes("SPPinCode").Value & vbCrLf)
                    ElseIf (SupplierNode.Attributes("SPCityName").Value <> "") And (SupplierNode.Attributes("SPPinCode").Value = "") Then
                        sbSupplierAddress.Append(SupplierNode.Attributes("SPCityName").Value & "," & vbCrLf)
                    ElseIf (SupplierNode.Attributes("SPCityName").Value = "") And (SupplierNode.Attributes("SPPinCode").Value <> "") Then
                        sbSupplierAddress.Append(SupplierNode.Attributes("SPPinCode").Value & "," & vbCrLf)
                    End If

                    If SupplierNode.Attributes("SPLandLine").Value <> "" Then
                        sbSupplierAddress.Append(" Phone No : " & SupplierNode.Attributes("SPLandLine").Value & vbCrLf)
                    ElseIf SupplierNode.Attributes("SPMobile").Value <> "" Then
                        sbSupplierAddress.Append(" Phone No : " & SupplierNode.Attributes("SPMobile").Value & vbCrLf)
                    End If

                    ' The attribute string is compared with 0 through VB's late conversion. When
                    ' it is non-zero, the validity date is the header PODate plus that many days,
                    ' so an order on the 10th with 15 validity days prints the 25th as dd/MM/yyyy.
                    If SupplierNode.Attributes("POValidityDays").Value <> 0 Then
                        ' The header's PODate arrives as text and is turned into a Date by the
                        ' helper before the days are added.
                        OrderDate = Web.Help.Helper.DateFormat(CStr(DsPO.Tables(0).Rows(0)("PODate")))
                        POValidityDate = OrderDate.AddDays(SupplierNode.Attributes("POValidityDays").Value)
                        Xtrareport.CellPOValid.Text = Format(POValidityDate, "dd/MM/yyyy")

                    End If


                    If SupplierNode.Attributes("TDCSTNumber").Value <> "" Then
                        Xtrareport.CellsuppCST.Text = SupplierNode.Attributes("TDCSTNumber").Value
                    End If
                    If SupplierNode.Attributes("TDTINNumber").Value <> "" Then
                        Xtrareport.CellSupplVATANDLST.Text = SupplierNode.Attributes("TDTINNumber").Value
                    End If

                    Xtrareport.XrCellToSuppAddress.Text = sbSupplierAddress.ToString()
                End If

                Dim imgPath As String

                ' The logo path is resolved against the site root. If the file is absent, the
                ' picture box keeps whatever the report design holds.
                imgPath = System.Web.HttpContext.Current.Server.MapPath("/Shopaid/images/PurchaseOrderLogo.jpg")

                If System.IO.File.Exists(imgPath) Then
                    Xtrareport.XrPictureBox1.Image = System.Drawing.Bitmap.FromFile(imgPath)
                End If

                ' A watermark is drawn only when the header row's TransactionValidity is true and
                ' store option 118 equals 1. AndAlso skips the option lookup whenever the validity
                ' flag is false.
                If CBool(DsPO.Tables(0).Rows(0)("TransactionValidity")) AndAlso Web.Help.Helper.GetOptionValue(1, 118, Print_StoreCode, Con, Nothing) = 1 Then
                    Dim WaterMarkTxt As String
                    WaterMarkTxt = CStr(Web.Help.Helper.GetOptionValue(1, 119, Print_StoreCode, Con, Nothing))

                    ' Option 119 supplies the watermark text, which is upper-cased. A blank value
                    ' leaves the watermark unset even when option 118 is 1.
                    If WaterMarkTxt <> "" Then
                        Xtrareport.Watermark.Text = WaterMarkTxt.ToUpper()
                        Xtrareport.Watermark.TextDirection = DevExpress.XtraPrinting.Drawing.DirectionMode.ForwardDiagonal
                        Xtrareport.Watermark.ShowBehind = True
                        Xtrareport.Watermark.TextTransparency = 2
                        Xtrareport.Watermark.ForeColor = Color.Red
                    End If
                End If

                Xtrareport.CellPONumber.Text = dtPoNumber

                ' PoDateNew fills two cells, this one and CellpoDateNew further down, and both
                ' stay at their design text when the column is missing.
                If DsPO.Tables(0).Columns.Contains("PoDateNew") Then
                    Xtrareport.CellPoDate.Text = CStr(DsPO.Tables(0).Rows(0)("PoDateNew"))
                End If

                If DsPO.Tables(0).Columns.Contains("PODateANDLeadTime") Then
                    Xtrareport.CellDeliveryDate.Text = CStr(DsPO.Tables(0).Rows(0)("PODateANDLeadTime"))
                End If

                ' The guard checks the header column, but the value is taken from the supplier
                ' element's PODLeadTime attribute. A value of 30 prints "30 (Credit Days)".
                If DsPO.Tables(0).Columns.Contains("PODLeadTime") Then
                    Xtrareport.CellPaymentTerms.Text = SupplierNode.Attributes("PODLeadTime").Value & " (Credit Days)"
                End If

                ' When this header column exists, its text replaces any validity date computed
                ' from the supplier's POValidityDays, because this assignment runs later.
                If DsPO.Tables(0).Columns.Contains("POValidityANDLeadTime") Then
                    Xtrareport.CellPOValid.Text = CStr(DsPO.Tables(0).Rows(0)("POValidityANDLeadTime"))
                End If

                If DsPO.Tables(0).Columns.Contains("PODateANDLeadDay") Then
                    Xtrareport.CellDeliveryDay.Text = "( " & DsPO.Tables(0).Rows(0)("PODateANDLeadDay") & " )"
                End If

                ' The detail band repeats once per row of the Products table. Each binding below
                ' uses a "Products.column" path into the same DataSet, so those column names must
                ' exist in the detail XML.
                Xtrareport.DetailReport.DataSource = dsItem
                Xtrareport.DetailReport.DataMember = "Products"

                Xtrareport.CellSNo.DataBindings.Add("Text", dsItem, "Products.SNo")
                Xtrareport.CellEAN.DataBindings.Add("Text", dsItem, "Products.EANCode")
                Xtrareport.CellProductNo.DataBindings.Add("Text", dsItem, "Products.ProductCode")
                Xtrareport.CellProductname.DataBindings.Add("Text", dsItem, "Products.ProductName")
                Xtrareport.CellQty.DataBindings.Add("Text", dsItem, "Products.StockOrdered")
                Xtrareport.CellUm.DataBindings.Add("Text", dsItem, "Products.UnitDescription")
                Xtrareport.CellLandingRate.DataBindings.Add("Text", dsItem, "Products.LandingRate")
                Xtrareport.CellCostPrice.DataBindings.Add("Text", dsItem, "Products.PurchasePrice")
                Xtrareport.CellVat.DataBindings.Add("Text", dsItem, "Products.Vat")
                Xtrareport.celltax.DataBindings.Add("Text", dsItem, "Products.TaxDescription")
                Xtrareport.CellMRP.DataBindings.Add("Text", dsItem, "Products.MRP")
                Xtrareport.CellAmount.DataBindings.Add("Text", dsItem, "Products.NetAmount")

                ' The totals come from the single header row. SubTotal and TotalVAT pass through
                ' Val, which turns non-numeric text into 0, and are then formatted with the
                ' store's cost precision.
                Xtrareport.XrTotQty.Text = CStr(DsPO.Tables(0).Rows(0)("TotalQty"))
                Xtrareport.CellNoofItems.Text = CStr(DsPO.Tables(0).Rows(0)("TotalItems"))
                Xtrareport.XrTotAmount.Text = Format(Val(DsPO.Tables(0).Rows(0)("SubTotal")), CostPrecision)

                Xtrareport.CellRemarks.Text = CStr(DsPO.Tables(0).Rows(0)("Remarks"))
                Xtrareport.CelllPONumberAnddate.Text = dtPoNumber
                If DsPO.Tables(0).Columns.Contains("PoDateNew") Then
                    Xtrareport.CellpoDateNew.Text = CStr(DsPO.Tables(0).Rows(0)("PoDateNew"))
                End If
                Xtrareport.lblTotalvat.Text = Format(Val(DsPO.Tables(0).Rows(0)("TotalVAT")), CostPrecision)

                ' The path variable is reused for the footer text file. A missing file blanks the
                ' label, and an existing one is read whole into it.
                imgPath = System.Web.HttpContext.Current.Server.MapPath("/shopaid/poprint/print.txt")

                If Not System.IO.File.Exists(imgPath) Then
                    Xtrareport.XrLabelText.Text = ""
                Else
                    Dim file As System.IO.StreamReader

                    file = System.IO.File.OpenText(imgPath)
                    Xtrareport.XrLabelText.Text = file.ReadToEnd()
                    file.Close()
                End If

                ' Only a fully filled report reaches this assignment. Any failure before it leaves
                ' Result to the Catch block.
                Result = Xtrareport

            Else

                ' The leading space is part of the returned message.
                Result = " No Records to Display"

            End If


        Catch ex As Exception
            ' The exception is formatted for display in a label control, and this string is what
            ' the caller receives in place of a report.
            Result = Helper.FormatErrorMessage(ex, ErrorMsgFormat.LabelControl)
        Finally

            ' Closing is tested against Closed rather than Open, so a connection left in any other
            ' state is also closed.
            If (Con.State <> ConnectionState.Closed) Then
                Con.Close()
            End If
        End Try
        Return Result


    End Function
#End Region

#End Region


#Region "Property"

    ''' <summary>
    ''' Each property only stores into or returns its backing field. None of them validates input,
    ''' and a new value takes effect only the next time CreatePrint runs.
    ''' </summary>
    Public Property FilePath() As String Implements Interfaces.IPOPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    ''' <summary>
    ''' Passed to the print helper under the key "Status".
    ''' </summary>
    Public Property IsPending() As Boolean Implements Interfaces.IPOPrint.IsPending
        Get
            Return Print_IsPending
        End Get
        Set(ByVal value As Boolean)
            Print_IsPending = value
        End Set
    End Property

    Public Property Mode() As String Implements Interfaces.IPOPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    ''' <summary>
    ''' Zero skips the store details query, so the store address and tax cells keep their design
    ''' text.
    ''' </summary>
    Public Property StoreCode() As Integer Implements Interfaces.IPOPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Public Property TerminalNumber() As Integer Implements Interfaces.IPOPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Passed as PODate to select the transaction. The printed dates come from header columns and
    ''' the supplier's validity days, not from this value.
    ''' </summary>
    Public Property TransactionDate() As Date Implements Interfaces.IPOPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property
    Public Property TransactionNumber() As Integer Implements Interfaces.IPOPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Prefixed directly to the transaction number to form the printed PO number, and also passed
    ''' as POSeries to select the transaction.
    ''' </summary>
    Public Property TransactionSeries() As String Implements Interfaces.IPOPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    Public Property Type() As String Implements Interfaces.IPOPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

    Public Property ImagePath() As String Implements Interfaces.IPOPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property


#End Region

End Class
