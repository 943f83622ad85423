Imports DevExpress.XtraReports.UI
Imports Xunit

Public Class RPrint4BrareNorTests

    <Fact>
    Public Sub NewReportHoldsItsLayoutWithTheRemarksFromItsResources()
        Dim report As New RPrint4BrareNor()

        Assert.Equal({"Detail", "PageHeader", "PageFooter", "DetailReport", "ReportFooter", "DetailReport1", "ReportHeader"},
                     report.Bands.Select(Function(b) b.Name))
        ' Bands(4) is the ReportFooter by the order asserted above, so reordering bands breaks
        ' this lookup; CType throws if its first control is not an XRTable.
        Dim footerCell As XRTableCell = CType(report.Bands(4).Controls(0), XRTable).Rows(0).Cells(0)
        ' Single fails if the cell holds zero or several rich-text controls.
        Dim remarks As XRRichText = footerCell.Controls.OfType(Of XRRichText)().Single()
        Assert.Equal("rtfremarks", remarks.Name)
        ' The string must begin with an RTF header, showing that content was loaded.
        Assert.StartsWith("{\rtf1", remarks.SerializableRtfString)
        Assert.Contains("Remarks", remarks.SerializableRtfString)
    End Sub

End Class
