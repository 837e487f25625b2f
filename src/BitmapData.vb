''' <summary>
''' Empty outer class wrapping a sealed, empty BitmapData class; neither declares members.
''' </summary>
Public Class BitmapData1
Public NotInheritable Class BitmapData
End Class
End Class
