Imports System.Data.Common

Namespace Web.Util4BillPrint
    Public Class BillPrintHelper
        Private Shared ReadOnly Units() As String = {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten",
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
        Private Shared ReadOnly Scales() As Long = {10000000, 100000, 1000, 100}
        Private Shared ReadOnly ScaleNames() As String = {"Crore", "Lakh", "Thousand", "Hundred"}

        ''' <summary>The stored bill's header as BillInfo XML, or the message of ssp_BillCopyHeader4Print.</summary>
        Public Shared Function GetBillCopyHeader4Print(ByVal con As DbConnection, ByVal params As Hashtable, ByVal ticketType As Integer) As String
            Return CallBillFunction("ssp_BillCopyHeader4Print", con, params, ticketType)
        End Function

        ''' <summary>The stored bill's products as BillInfo XML, or the message of ssp_BillCopyDetail4Print.</summary>
        Public Shared Function GetBillCopyDetail4Print(ByVal con As DbConnection, ByVal params As Hashtable, ByVal ticketType As Integer) As String
            Return CallBillFunction("ssp_BillCopyDetail4Print", con, params, ticketType)
        End Function

        ' Calls the database function with BDate, BSeries, BNumber, SCode and the ticket type as parameters.
        Private Shared Function CallBillFunction(ByVal name As String, ByVal con As DbConnection, ByVal params As Hashtable, ByVal ticketType As Integer) As String
            Dim values As New Hashtable(params)
            values("TicketType") = ticketType
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = "SELECT " & name & "(@BDate, @BSeries, @BNumber, @SCode, @TicketType)"
                For Each key As String In {"BDate", "BSeries", "BNumber", "SCode", "TicketType"}
                    Dim parameter As DbParameter = cmd.CreateParameter()
                    parameter.ParameterName = key
                    parameter.Value = values(key)
                    cmd.Parameters.Add(parameter)
                Next
                Return CStr(cmd.ExecuteScalar())
            End Using
        End Function

        ''' <summary>
        ''' The amount in rupees and paise in words, with Indian numbering: 123456.5 gives
        ''' "Rupees One Lakh Twenty Three Thousand Four Hundred Fifty Six and Fifty Paise Only".
        ''' </summary>
        Public Shared Function AmountInWords(ByVal amount As Decimal) As String
            Dim rupees As Long = Fix(amount)
            Dim paise As Integer = CInt((amount - rupees) * 100)
            Dim words As String = "Rupees " & InWords(rupees)
            If paise > 0 Then words &= " and " & InWords(paise) & " Paise"
            Return words & " Only"
        End Function

        ' A whole number in words: crore (10^7), lakh (10^5), thousand and hundred, each part in words.
        Private Shared Function InWords(ByVal number As Long) As String
            If number < 20 Then Return Units(number)
            If number < 100 Then Return Tens(number \ 10) & If(number Mod 10 > 0, " " & Units(number Mod 10), "")
            Dim i As Integer = Array.FindIndex(Scales, Function(scale) number >= scale)
            Dim words As String = InWords(number \ Scales(i)) & " " & ScaleNames(i)
            If number Mod Scales(i) > 0 Then words &= " " & InWords(number Mod Scales(i))
            Return words
        End Function
    End Class
End Namespace
