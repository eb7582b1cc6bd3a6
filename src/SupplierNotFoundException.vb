Namespace Global.Fennoren.ShopaidExceptions.Core

    ''' <summary>
    ''' The order's supplier is not known to the shop.
    ''' </summary>
    Public Class SupplierNotFoundException
        Inherits Exception
    End Class

End Namespace
