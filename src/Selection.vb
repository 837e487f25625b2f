''' <summary>
''' Holds shared fields: three untyped objects and an integer column width.
''' </summary>
Class Selection
    Friend Shared Rows As Object
    Friend Shared ColumnWidth As Integer
    Friend Shared EntireRow As Object
    Friend Shared Interior As Object
End Class
