Imports System.Data.Common
Imports System.Reflection
Imports Fennoren.Shopaid.Exceptions

Namespace Shopaid.Data4Sql
    ''' <summary>
    ''' Base of the generated data structure classes. It loads the one row of the table named as the
    ''' class that meets the condition, and copies its columns into the public fields of the same names.
    ''' The condition is SQL from the caller and goes in as it is. No row throws NotFound's exception.
    ''' </summary>
    Public MustInherit Class DataStructure
        Protected Sub New(ByVal condition As String, ByVal con As DbConnection)
            Dim table As New DataTable
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = "SELECT * FROM " & Me.GetType().Name & " WHERE " & condition
                Using reader As DbDataReader = cmd.ExecuteReader()
                    table.Load(reader)
                End Using
            End Using
            If table.Rows.Count = 0 Then Throw NotFound(Me.GetType().Name & " not found: " & condition)
            For Each field As FieldInfo In Me.GetType().GetFields()
                If Not IsDBNull(table.Rows(0)(field.Name)) Then field.SetValue(Me, table.Rows(0)(field.Name))
            Next
        End Sub

        Protected Overridable Function NotFound(ByVal message As String) As Exception
            Return New DataException(message)
        End Function
    End Class

    Public Class Store
        Inherits DataStructure
        Public StoreName, StoreBrandName, Address1, Address2, Address3, Pincode, LandLine, Fax, Email, CSTNumber, TINNumber As String
        Public City As Integer

        Public Sub New(ByVal condition As String, ByVal con As DbConnection)
            MyBase.New(condition, con)
        End Sub
    End Class

    Public Class City
        Inherits DataStructure
        Public CityName As String

        Public Sub New(ByVal condition As String, ByVal con As DbConnection)
            MyBase.New(condition, con)
        End Sub
    End Class

    Public Class Customer
        Inherits DataStructure
        Public CustomerName, CAAddress1, CAAddress2, CAAddress3, CAPincode, CALandLine, CAMobile, CSTNumber, TINNumber, DLNumber As String
        Public CACity As Integer

        Public Sub New(ByVal condition As String, ByVal con As DbConnection)
            MyBase.New(condition, con)
        End Sub
    End Class

    Public Class OptionGroup
        Inherits DataStructure

        Public Sub New(ByVal condition As String, ByVal con As DbConnection)
            MyBase.New(condition, con)
        End Sub
    End Class

    Public Class OptionParameter
        Inherits DataStructure
        Public ParameterValue As String

        Public Sub New(ByVal condition As String, ByVal con As DbConnection)
            MyBase.New(condition, con)
        End Sub
    End Class

    Public Class NumberSeries
        Inherits DataStructure

        Public Sub New(ByVal condition As String, ByVal con As DbConnection)
            MyBase.New(condition, con)
        End Sub
    End Class

    Public Class Option4Store
        Inherits DataStructure
        Public StoreSpecificValue As Boolean

        Public Sub New(ByVal condition As String, ByVal con As DbConnection)
            MyBase.New(condition, con)
        End Sub

        Protected Overrides Function NotFound(ByVal message As String) As Exception
            Return New Option4StoreNotFoundException(message)
        End Function
    End Class
End Namespace
