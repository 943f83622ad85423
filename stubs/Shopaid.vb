' Working replacement for the host application's Fennoren.Shopaid library (the web application
' that loads this plug-in is not to be had): the IPOPrint contract, Store and Setup, reading the
' PostgreSQL database of shopaid.sql. Only the members that src/ calls are here.
Imports System.Data.Common
Imports Fennoren.Web.Help

Namespace Fennoren.Shopaid.Interfaces

    Public Interface IPOPrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property IsPending() As Boolean
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Property ImagePath() As String
    End Interface

End Namespace

Namespace Fennoren.Shopaid

    Public Class Store
        Public Precision As Integer

        ''' <summary>Loads the store that a filter of the form "StoreCode=7" names.</summary>
        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Precision = CInt(Helper.Scalar(con, Nothing, "SELECT precision FROM store WHERE storecode = @p0", CInt(filter.Split("="c)(1))))
        End Sub
    End Class

End Namespace

Namespace Fennoren.Shopaid.Data4Sql

    Public Class Setup
        Public Shared Function GetClientName(ByVal con As DbConnection) As String
            Return CStr(Helper.Scalar(con, Nothing, "SELECT clientname FROM setup LIMIT 1"))
        End Function
    End Class

End Namespace
