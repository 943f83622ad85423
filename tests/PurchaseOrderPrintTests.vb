Imports System.Drawing
Imports System.IO
Imports Xunit

Public Class PurchaseOrderPrintTests

    Private Shared ReadOnly NewLine As String = Environment.NewLine

    Shared Sub New()
        AddStore(201, "Shop", "1 Main St", "Area", "Town", "Madurai", "625001", "0452-111", "98400", "TIN1", "CST1")
        AddSupplier("T201", 10, Nothing, "Supplier Co", "4 Dock St", "Estate", "", "Chennai", "600020", "", "9500", "STIN", "SCST")
    End Sub

    <Fact>
    Public Sub PrintsTheOrderWithItsStoreSupplierTotalsAndItems()
        AddOrder(201, 5001, "T201")

        Dim output As String = Print(201, 5001)

        Assert.Contains("CellPONumber: TS5001" & NewLine, output)
        Assert.Contains("lblStoreAddress: Shop,1 Main St,Area,TownMadurai - 625001" & vbCrLf & "Phone No : 0452-111" & NewLine, output)
        Assert.Contains("CellStoreAdd: Shop," & vbCrLf & "1 Main St," & vbCrLf & "Area," & vbCrLf & "Town," & vbCrLf, output)
        Assert.Contains("XrCellToSuppAddress: Supplier Co, " & vbCrLf & "4 Dock St," & vbCrLf & "Estate," & vbCrLf &
                        "Chennai- 600020" & vbCrLf & " Phone No : 9500" & vbCrLf & NewLine, output)
        Assert.Contains("CellNoofItems: 3" & NewLine & "XrTotQty: 10" & NewLine, output)
        Assert.Contains("lblTotalvat: 66.580" & NewLine & "XrTotAmount: 581.500" & NewLine, output)
        Assert.EndsWith("1 | EAN1 | T1 | Tea | 2 | PKT | 10.00 | VAT 5% | 5 | 20.00 | 12.00 | 10.50" & NewLine &
                        "2 | EAN2 | T2 | Sugar | 3 | KG | 20.50 | VAT 5% | 5 | 61.50 | 25.00 | 21.00" & NewLine &
                        "3 | EAN3 | T3 | Soap | 5 | PCS | 100.00 | VAT 12.5% | 12.5 | 500.00 | 120.00 | 101.00" & NewLine, output)
    End Sub

    <Fact>
    Public Sub StoreBlockFollowsItsAddressRules()
        Exec("UPDATE setup SET clientname = @p0", "Client Co")
        ' No brand, Address1 alone, a pincode of "0", no landline, no TIN or CST.
        AddStore(212, "", "1 Main St", "", "", "Madurai", "0", "", "98400", "", "")
        AddOrder(212, 5012, "T201")
        Dim output As String = Print(212, 5012)
        Assert.Contains("lblStoreAddress: Client Co,1 Main St,Madurai,Phone No : 98400" & NewLine, output)
        Assert.Contains("CellStoreAdd: Client Co," & vbCrLf & "1 Main St," & vbCrLf & "Madurai," & vbCrLf & "Phone No : 98400" & vbCrLf & NewLine, output)
        Assert.DoesNotContain("CellstoreVatAndLST:", output)
        Assert.DoesNotContain("CellStoreCST:", output)

        ' Address2 alone, a pincode without a city, TIN without CST.
        AddStore(213, "Shop", "", "Area", "", "", "625001", "", "98400", "TIN1", "")
        AddOrder(213, 5013, "T201")
        output = Print(213, 5013)
        Assert.Contains("CellStoreAdd: Shop" & vbCrLf & vbCrLf & "Area," & vbCrLf & "625001," & vbCrLf & "Phone No : 98400" & vbCrLf & NewLine, output)
        Assert.Contains("CellstoreVatAndLST: TIN1" & NewLine, output)
        Assert.DoesNotContain("CellStoreCST:", output)

        ' Address3 alone; the landline wins over the mobile; CST without TIN.
        AddStore(214, "Shop", "", "", "Town", "Madurai", "625001", "0452-111", "98400", "", "CST1")
        AddOrder(214, 5014, "T201")
        output = Print(214, 5014)
        Assert.Contains("CellStoreAdd: Shop" & vbCrLf & vbCrLf & "Town," & vbCrLf & "Phone : 0452-111Madurai - 625001" & vbCrLf &
                        "Phone No : 0452-111" & vbCrLf & NewLine, output)
        Assert.DoesNotContain("98400", output)
        Assert.DoesNotContain("CellstoreVatAndLST:", output)
        Assert.Contains("CellStoreCST: CST1" & NewLine, output)

        ' Store code 0: no store details, so the store cells keep their design text.
        AddOrder(0, 5010, "T201")
        output = Print(0, 5010)
        Assert.Contains("CellPONumber: TS5010" & NewLine, output)
        Assert.DoesNotContain("CellStoreAdd:", output)
    End Sub

    <Fact>
    Public Sub SupplierBlockFollowsItsAddressValidityAndTermsRules()
        ' All three address lines, a landline, 10 validity days and no lead time.
        AddSupplier("T221", 10, Nothing, "Alpha", "A1", "A2", "A3", "", "600020", "044-1", "9500", "", "")
        AddOrder(201, 5021, "T221")
        Dim output As String = Print(201, 5021)
        Assert.Contains("XrCellToSuppAddress: Alpha, " & vbCrLf & "A1," & vbCrLf & "A2," & vbCrLf & "A3," & vbCrLf &
                        "044-1600020," & vbCrLf & " Phone No : 044-1" & vbCrLf & NewLine, output)
        Assert.Contains("CellPOValid: 30/11/2026" & NewLine, output)
        Assert.DoesNotContain("CellPaymentTerms:", output)
        Assert.DoesNotContain("CellDeliveryDate:", output)
        Assert.DoesNotContain("CellSupplVATANDLST:", output)

        ' Address2 alone, a city without a pincode, 0 validity days.
        AddSupplier("T222", 0, Nothing, "Beta", "", "B2", "", "Chennai", "", "", "", "STIN", "SCST")
        AddOrder(201, 5022, "T222")
        output = Print(201, 5022)
        Assert.Contains("XrCellToSuppAddress: Beta, " & vbCrLf & "B2," & vbCrLf & "Chennai," & vbCrLf & NewLine, output)
        Assert.DoesNotContain("CellPOValid:", output)
        Assert.Contains("CellSupplVATANDLST: STIN" & NewLine, output)
        Assert.Contains("CellsuppCST: SCST" & NewLine, output)

        ' With a lead time, the header's validity overwrites the computed one.
        AddSupplier("T223", 10, 7, "Gamma", "G1", "", "", "Chennai", "600020", "", "9500", "", "")
        AddOrder(201, 5023, "T223")
        output = Print(201, 5023)
        Assert.Contains("XrCellToSuppAddress: Gamma, " & vbCrLf & "G1," & vbCrLf & "Chennai- 600020" & vbCrLf & " Phone No : 9500" & vbCrLf & NewLine, output)
        Assert.Contains("CellPaymentTerms: 7 (Credit Days)" & NewLine, output)
        Assert.Contains("CellDeliveryDate: 27/11/2026" & NewLine & "CellDeliveryDay: ( Friday )" & NewLine, output)
        Assert.Contains("CellPOValid: 07/12/2026" & NewLine, output)

        ' No supplier code: no supplier details, so the supplier cells keep their design text.
        AddOrder(201, 5024, "")
        output = Print(201, 5024)
        Assert.Contains("CellPONumber: TS5024" & NewLine, output)
        Assert.DoesNotContain("XrCellToSuppAddress:", output)
    End Sub

    <Fact>
    Public Sub WatermarkNeedsAValidOrderTheOptionOnAndText()
        AddStore(231, "Shop", "1 Main St", "", "", "Madurai", "625001", "", "", "", "")
        AddOrder(231, 5031, "T201", valid:=True)
        AddOrder(231, 5032, "T201", valid:=False)
        Exec("INSERT INTO storeoption VALUES (1, 118, @p0, '1'), (1, 119, @p0, 'copy')", 231)
        Assert.Contains("Watermark: COPY" & NewLine, Print(231, 5031))
        Assert.DoesNotContain("Watermark:", Print(231, 5032))

        Exec("UPDATE storeoption SET optionvalue = '0' WHERE storecode = @p0 AND optioncode = 118", 231)
        Assert.DoesNotContain("Watermark:", Print(231, 5031))

        Exec("UPDATE storeoption SET optionvalue = CASE optioncode WHEN 118 THEN '1' ELSE '' END WHERE storecode = @p0", 231)
        Assert.DoesNotContain("Watermark:", Print(231, 5031))
    End Sub

    <Fact>
    Public Sub FooterTextAndLogoComeFromTheSiteFolder()
        AddOrder(201, 5041, "T201")
        Dim output As String = Print(201, 5041)
        Assert.DoesNotContain("XrLabelText:", output)
        Assert.DoesNotContain("XrPictureBox1:", output)

        Dim footer As String = Path.Combine(Site, "shopaid", "poprint", "print.txt")
        Dim logo As String = Path.Combine(Site, "Shopaid", "images", "PurchaseOrderLogo.jpg")
        Directory.CreateDirectory(Path.GetDirectoryName(footer))
        Directory.CreateDirectory(Path.GetDirectoryName(logo))
        File.WriteAllText(footer, "Goods once sold are not returned")
        Using image As New Bitmap(40, 20)
            image.Save(logo, Imaging.ImageFormat.Jpeg)
        End Using
        Try
            output = Print(201, 5041)
            Assert.Contains("XrLabelText: Goods once sold are not returned" & NewLine, output)
            Assert.Contains("XrPictureBox1: image 40x20" & NewLine, output)
        Finally
            File.Delete(footer)
            File.Delete(logo)
        End Try
    End Sub

    <Fact>
    Public Sub MissingDetailsGiveAnErrorAndAnUnknownOrderAMessage()
        Exec("DELETE FROM store WHERE storecode = @p0", 251)
        AddOrder(251, 5051, "T201")
        Dim output As String = Print(251, 5051)
        Assert.StartsWith("Error : ", output)
        Assert.EndsWith(" - ssp_GetStoreDetails4PrintOut", output)

        Exec("DELETE FROM supplier WHERE suppliercode = @p0", "T252")
        AddOrder(201, 5052, "T252")
        output = Print(201, 5052)
        Assert.StartsWith("Error : ", output)
        Assert.EndsWith(" - ssp_GetSupplierDetails4PrintOut", output)

        Assert.Equal(" No Records to Display", Print(201, 5999))
    End Sub

End Class
