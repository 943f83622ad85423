Imports System.IO
Imports System.Text
Imports System.Web
Imports System.Web.Hosting
Imports DevExpress.XtraReports.UI
Imports Fennoren.PO.Transaction

''' <summary>
''' Does the host application's part around the plug-in: inside an ASP.NET application host for a
''' site folder, it sets BrareNor's keys, calls CreatePrint in a web request and writes out what
''' comes back: a message as it is, or the report's texts, its logo's size, its watermark and its item rows.
''' </summary>
Public Class POPrintHost
    Inherits MarshalByRefObject

    ''' <summary>Prints one order in a new ASP.NET host for the site folder, whose bin/ holds the assemblies.</summary>
    ''' <param name="args">store code, date as yyyy-MM-dd, series, number and an optional word "pending"</param>
    Public Shared Function Run(ByVal sitePath As String, ByVal args() As String) As String
        Dim host As POPrintHost = CType(ApplicationHost.CreateApplicationHost(GetType(POPrintHost), "/", sitePath), POPrintHost)
        Return host.Print(args)
    End Function

    Public Function Print(ByVal args() As String) As String
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("", "", New StringWriter()))
        Dim po As New BrareNor()
        po.StoreCode = CInt(args(0))
        po.TransactionDate = Date.ParseExact(args(1), "yyyy-MM-dd", Nothing)
        po.TransactionSeries = args(2)
        po.TransactionNumber = CInt(args(3))
        po.IsPending = args.Length > 4 AndAlso args(4) = "pending"
        BrareNor.Precision = "2"
        Dim result As Object = po.CreatePrint()
        If TypeOf result Is String Then Return CStr(result)

        Dim report As XtraReport = CType(result, XtraReport)
        Dim text As New StringBuilder()
        Dim boundCells As New List(Of XRControl)
        For Each band As Band In report.Bands
            WriteControl(band, text, boundCells)
        Next
        If report.Watermark.Text <> "" Then text.AppendLine("Watermark: " & report.Watermark.Text)
        Dim items As DetailReportBand = report.Bands.OfType(Of DetailReportBand)().Single()
        For Each row As DataRow In CType(items.DataSource, DataSet).Tables(items.DataMember).Rows
            Dim values As New List(Of String)
            For Each cell As XRControl In boundCells
                Dim column As String = cell.DataBindings(0).DataMember.Split("."c)(1)
                values.Add(If(row.Table.Columns.Contains(column), CStr(row(column)), ""))
            Next
            text.AppendLine(String.Join(" | ", values))
        Next
        Return text.ToString()
    End Function

    Private Shared Sub WriteControl(ByVal control As XRControl, ByVal text As StringBuilder, ByVal boundCells As List(Of XRControl))
        If control.Text <> "" Then text.AppendLine(control.Name & ": " & control.Text)
        Dim picture As XRPictureBox = TryCast(control, XRPictureBox)
        If picture IsNot Nothing AndAlso picture.Image IsNot Nothing Then
            text.AppendLine(control.Name & ": image " & picture.Image.Width & "x" & picture.Image.Height)
        End If
        If control.DataBindings.Count > 0 Then boundCells.Add(control)
        For Each child As XRControl In control.Controls
            WriteControl(child, text, boundCells)
        Next
        If TypeOf control Is DetailReportBand Then
            For Each inner As Band In CType(control, DetailReportBand).Bands
                WriteControl(inner, text, boundCells)
            Next
        End If
        If TypeOf control Is XRTable Then
            For Each row As XRTableRow In CType(control, XRTable).Rows
                For Each cell As XRTableCell In row.Cells
                    WriteControl(cell, text, boundCells)
                Next
            Next
        End If
    End Sub

End Class
