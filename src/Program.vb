''' <summary>
''' Keeps one shared StoreDB instance, exposed to all callers through a read-only property.
''' </summary>
Public Class Program

   Private Shared _storeDB As New StoreDB
   Public Shared ReadOnly Property StoreDB() As StoreDB
      Get
         Return _storeDB
      End Get
   End Property


End Class
