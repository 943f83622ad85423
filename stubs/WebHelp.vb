' Working replacement for the host application's Fennoren.Web.Help library (the web application
' that loads this plug-in is not to be had): connection, settings, options and formatting helpers
' over the PostgreSQL database of shopaid.sql. Only the members that src/ calls are here.
Imports System.Data.Common
Imports System.Globalization
Imports Npgsql

Namespace Fennoren.Web.Help

    Public Enum ErrorMsgFormat
        LabelControl
    End Enum

    Public Class Helper

        ''' <summary>A new, closed connection to the database that the SHOPAID_DB setting names.</summary>
        Public Shared Function GetConnection() As DbConnection
            Dim setting As String = Environment.GetEnvironmentVariable("SHOPAID_DB")
            If String.IsNullOrEmpty(setting) Then
                setting = "Host=localhost;Username=shopaid;Password=shopaid;Database=shopaid"
            End If
            Return New NpgsqlConnection(setting)
        End Function

        ''' <summary>Runs a query whose values are bound as @p0, @p1, ... and returns its first value.</summary>
        Friend Shared Function Scalar(ByVal con As DbConnection, ByVal tran As DbTransaction, ByVal sql As String, ByVal ParamArray values() As Object) As Object
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = sql
                cmd.Transaction = tran
                For i As Integer = 0 To values.Length - 1
                    Dim param As DbParameter = cmd.CreateParameter()
                    param.ParameterName = "p" & i
                    param.Value = If(values(i), DBNull.Value)
                    cmd.Parameters.Add(param)
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Public Shared Function GetWebSettingsOptionValue(ByVal optionName As String, ByVal storeCode As Integer, ByVal con As DbConnection, ByVal tran As DbTransaction) As String
            Return CStr(Scalar(con, tran, "SELECT optionvalue FROM websetting WHERE optionname = @p0 AND storecode = @p1", optionName, storeCode))
        End Function

        ''' <summary>The store's value of an option, or Nothing when the store has none.</summary>
        Public Shared Function GetOptionValue(ByVal groupCode As Integer, ByVal optionCode As Integer, ByVal storeCode As Integer, ByVal con As DbConnection, ByVal tran As DbTransaction) As Object
            Return Scalar(con, tran, "SELECT optionvalue FROM storeoption WHERE groupcode = @p0 AND optioncode = @p1 AND storecode = @p2", groupCode, optionCode, storeCode)
        End Function

        ''' <summary>A Format string for a number of decimals: 2 gives "0.00", 0 gives "0".</summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal precision As Object) As String
            Dim digits As Integer = CInt(Val(CStr(precision)))
            If digits <= 0 Then Return "0"
            Return "0." & New String("0"c, digits)
        End Function

        ''' <summary>Reads a date printed as dd/MM/yyyy.</summary>
        Public Shared Function DateFormat(ByVal text As String) As Date
            Return Date.ParseExact(text, "dd/MM/yyyy", CultureInfo.InvariantCulture)
        End Function

        Public Shared Function FormatErrorMessage(ByVal ex As Exception, ByVal msgFormat As ErrorMsgFormat) As String
            Return "Error : " & ex.Message
        End Function

    End Class

End Namespace
