Namespace ShopaidExceptions
    ''' <summary>
    ''' Thrown by Setup when no setup row matches its filter.
    ''' </summary>
    Public Class SetupNotFoundException
        Inherits ApplicationException
        Public Sub New(ByVal Filter As String)
            MyBase.New("No setup found for " + Filter)
        End Sub
    End Class
End Namespace
