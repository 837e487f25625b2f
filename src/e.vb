''' <summary>
''' Holds one row index shared by all code in the assembly.
''' </summary>
Friend Class e
    ''' <summary>
    ''' Shared, so it holds one value for the whole program, and it stays zero until something
    ''' assigns it.
    ''' </summary>
    Friend Shared RowIndex As Integer
End Class
