Imports System.Data.Common
Imports System.IO
Imports Fennoren.Web.Help
Imports POPrintExample

''' <summary>
''' Runs the print job through the example's start on a site folder of its own, and sets up each
''' case in the stand-in database. Orders are dated 2026-11-20 in the series "TS".
''' </summary>
Friend Module PrintSite

    Public ReadOnly Site As String = CreateSite()

    Private Function CreateSite() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "poprint-site-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(folder, "bin"))
        For Each assembly As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
            If assembly.EndsWith(".dll") OrElse assembly.EndsWith(".exe") Then
                File.Copy(assembly, Path.Combine(folder, "bin", Path.GetFileName(assembly)))
            End If
        Next
        Return folder
    End Function

    Public Function Print(ByVal store As Integer, ByVal number As Integer) As String
        Return POPrintHost.Run(Site, {CStr(store), "2026-11-20", "TS", CStr(number)})
    End Function

    ''' <summary>Runs SQL whose values are bound as @p0, @p1, ...</summary>
    Public Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        Using con As DbConnection = Helper.GetConnection()
            con.Open()
            Helper.Scalar(con, Nothing, sql, values)
        End Using
    End Sub

    ''' <summary>A store with a precision of 3 and no options: brand, address 1 to 3, city, pincode, landline, mobile, TIN, CST.</summary>
    Public Sub AddStore(ByVal code As Integer, ByVal ParamArray fields() As String)
        Exec("DELETE FROM store WHERE storecode = @p0; DELETE FROM storeoption WHERE storecode = @p0", code)
        Exec("INSERT INTO store VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, 3)", {CObj(code)}.Concat(fields).ToArray())
    End Sub

    ''' <summary>A supplier: name, address 1 to 3, city, pincode, landline, mobile, TIN, CST.</summary>
    Public Sub AddSupplier(ByVal code As String, ByVal validityDays As Integer, ByVal leadTime As Object, ByVal ParamArray fields() As String)
        Exec("DELETE FROM supplier WHERE suppliercode = @p0", code)
        Exec("INSERT INTO supplier VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12)",
             {CObj(code)}.Concat(fields).Concat({CObj(validityDays), leadTime}).ToArray())
    End Sub

    ''' <summary>An order of three items: 2 x 10.00 at 5% VAT, 3 x 20.50 at 5% and 5 x 100.00 at 12.5%.</summary>
    Public Sub AddOrder(ByVal store As Integer, ByVal number As Integer, ByVal supplier As String, Optional ByVal valid As Boolean = False)
        Exec("DELETE FROM purchaseorder WHERE storecode = @p0 AND ponumber = @p1", store, number)
        Exec("INSERT INTO purchaseorder VALUES (@p0, '2026-11-20', 'TS', @p1, false, @p2, @p3, 'Call before delivery');" &
             " INSERT INTO poitem VALUES (@p0, '2026-11-20', 'TS', @p1, false, 1, 'EAN1', 'T1', 'Tea', 2, 'PKT', 10.5, 10, 5, 'VAT 5%', 12)," &
             " (@p0, '2026-11-20', 'TS', @p1, false, 2, 'EAN2', 'T2', 'Sugar', 3, 'KG', 21, 20.5, 5, 'VAT 5%', 25)," &
             " (@p0, '2026-11-20', 'TS', @p1, false, 3, 'EAN3', 'T3', 'Soap', 5, 'PCS', 101, 100, 12.5, 'VAT 12.5%', 120)",
             store, number, supplier, valid)
    End Sub

End Module
