' Working replacement for the host application's Fennoren.Web.Util4POPrint library (the web
' application that loads this plug-in is not to be had): it reads the purchase order from the
' PostgreSQL database of shopaid.sql and hands it on as DataSet XML.
Imports System.Data.Common
Imports Fennoren.Web.Help
Imports Npgsql

Namespace Fennoren.Web.Util4POPrint

    Public Class POPrintHelper

        Private Const OrderKeys As String = "storecode = @store AND podate = @date AND poseries = @series AND ponumber = @number AND ispending = @pending"

        ''' <summary>The order's header as DataSet XML, or "No Record Found" for an unknown order.</summary>
        Public Shared Function GetPOCopyHeader4Print(ByVal con As DbConnection, ByVal data As Hashtable, ByVal precision As String) As String
            Dim ds As DataSet = Fill(con, data, precision, "POHeader",
                "SELECT o.suppliercode AS ""SupplierCode"", to_char(o.podate, 'DD/MM/YYYY') AS ""PODate""," &
                " to_char(o.podate, 'DD/MM/YYYY') AS ""PoDateNew"", to_char(o.podate, 'FMDay') AS ""PoDay""," &
                " CASE WHEN o.ispending THEN 'Pending' ELSE 'Approved' END AS ""PoStatusDesc""," &
                " o.transactionvalidity AS ""TransactionValidity"", s.podleadtime AS ""PODLeadTime""," &
                " to_char(o.podate + s.podleadtime, 'DD/MM/YYYY') AS ""PODateANDLeadTime""," &
                " to_char(o.podate + s.podleadtime, 'FMDay') AS ""PODateANDLeadDay""," &
                " to_char(o.podate + s.podleadtime + s.povaliditydays, 'DD/MM/YYYY') AS ""POValidityANDLeadTime""," &
                " o.remarks AS ""Remarks"", coalesce(sum(i.stockordered), 0) AS ""TotalQty"", count(i.sno) AS ""TotalItems""," &
                " round(coalesce(sum(i.stockordered * i.purchaseprice), 0), @precision) AS ""SubTotal""," &
                " round(coalesce(sum(i.stockordered * i.purchaseprice * i.vat / 100), 0), @precision) AS ""TotalVAT""" &
                " FROM purchaseorder o LEFT JOIN supplier s ON s.suppliercode = o.suppliercode" &
                " LEFT JOIN poitem i ON (i.storecode, i.podate, i.poseries, i.ponumber, i.ispending) = (o.storecode, o.podate, o.poseries, o.ponumber, o.ispending)" &
                " WHERE o." & OrderKeys.Replace(" AND ", " AND o.") &
                " GROUP BY o.storecode, o.podate, o.poseries, o.ponumber, o.ispending, s.suppliercode")
            If ds.Tables(0).Rows.Count = 0 Then Return "No Record Found"
            Return ds.GetXml()
        End Function

        ''' <summary>The order's items as DataSet XML, one row per item.</summary>
        Public Shared Function GetPOCopyDetail4Print(ByVal con As DbConnection, ByVal data As Hashtable, ByVal precision As String) As String
            Return Fill(con, data, precision, "POItem",
                "SELECT sno AS ""SNo"", eancode AS ""EANCode"", productcode AS ""ProductCode"", productname AS ""ProductName""," &
                " stockordered AS ""StockOrdered"", unitdescription AS ""UnitDescription"", round(landingrate, @precision) AS ""LandingRate""," &
                " round(purchaseprice, @precision) AS ""PurchasePrice"", vat AS ""Vat"", taxdescription AS ""TaxDescription""," &
                " round(mrp, @precision) AS ""MRP"", round(stockordered * purchaseprice, @precision) AS ""NetAmount""" &
                " FROM poitem WHERE " & OrderKeys & " ORDER BY sno").GetXml()
        End Function

        ''' <summary>Calls the named database function with one value and returns the XML text it gives.</summary>
        Public Shared Function GetResult4StoredProcedure(ByVal name As String, ByVal value As Object) As String
            Using con As DbConnection = Helper.GetConnection()
                con.Open()
                Using cmd As DbCommand = con.CreateCommand()
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.CommandText = name
                    Dim param As DbParameter = cmd.CreateParameter()
                    param.Value = value
                    cmd.Parameters.Add(param)
                    Return CStr(cmd.ExecuteScalar())
                End Using
            End Using
        End Function

        Private Shared Function Fill(ByVal con As DbConnection, ByVal data As Hashtable, ByVal precision As String, ByVal tableName As String, ByVal sql As String) As DataSet
            Using cmd As New NpgsqlCommand(sql, CType(con, NpgsqlConnection))
                cmd.Parameters.AddWithValue("store", data("SCode"))
                cmd.Parameters.AddWithValue("date", CDate(data("PODate")).Date)
                cmd.Parameters.AddWithValue("series", data("POSeries"))
                cmd.Parameters.AddWithValue("number", data("PONumber"))
                cmd.Parameters.AddWithValue("pending", data("Status"))
                cmd.Parameters.AddWithValue("precision", CInt(Val(precision)))
                Dim ds As New DataSet()
                Call New NpgsqlDataAdapter(cmd).Fill(ds, tableName)
                Return ds
            End Using
        End Function

    End Class

End Namespace
