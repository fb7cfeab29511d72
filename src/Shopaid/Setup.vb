Imports System.Data.Common
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.ShopaidExceptions
Namespace Shopaid
    ''' <summary>
    ''' The setup row that the filter selects; SetupNotFoundException when there is none.
    ''' </summary>
    Public Class Setup
        Private SetupRow As DataRow

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            SetupRow = LoadRow("Setup", Filter, Con)
            If SetupRow Is Nothing Then Throw New SetupNotFoundException(Filter)
        End Sub

        Public ReadOnly Property Information() As String
            Get
                Return SetupRow("Information").ToString
            End Get
        End Property
    End Class
End Namespace
