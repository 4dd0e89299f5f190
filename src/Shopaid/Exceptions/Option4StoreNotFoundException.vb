Namespace Shopaid.Exceptions
    ''' <summary>
    ''' No store-specific option row meets the condition; the option's general value applies.
    ''' </summary>
    Public Class Option4StoreNotFoundException
        Inherits ApplicationException

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class
End Namespace
