''' <summary>
''' Asks which data EmptyOrdersDB deletes; it reads the three check boxes when this returns OK.
''' </summary>
Public Class DataDelete
End Class
