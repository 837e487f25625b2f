Public Class Program

   Private Shared _storeDB As New StoreDB
   Public Shared ReadOnly Property StoreDB() As StoreDB
      Get
         Return _storeDB
      End Get
   End Property


End Class


Friend Class rdr
   ''' <summary>
   ''' p1 is ignored, so every key reads and writes this one shared value.
   ''' </summary>
   Public Shared Property Item(ByVal p1 As String) As Object
      Get
         Return _item
      End Get
      Set(ByVal value As Object)
         _item = value
      End Set
   End Property

   Private Shared _item As Object

End Class
