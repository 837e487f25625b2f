' Stands in for the third-party FlexGrid control that the edit form's to-do list used (fgList),
' which cannot be had here. It has only what edit.vb uses: VertScrollBar with its Value, the
' default (row, col) indexer, and DoubleClick and Tag, which come from Control.

Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' A grid of cell values kept by (row, col). It draws no cells; only its vertical scroll bar
''' shows.
''' </summary>
Public Class FlexGrid
    Inherits Control

    Private ReadOnly cells As New Dictionary(Of Point, Object)

    Public ReadOnly VertScrollBar As New VScrollBar

    Public Sub New()
        VertScrollBar.Dock = DockStyle.Right
        Controls.Add(VertScrollBar)
    End Sub

    ''' <summary>
    ''' The value in a cell; Nothing for a cell never set.
    ''' </summary>
    Default Public Property Item(ByVal row As Integer, ByVal col As Integer) As Object
        Get
            Dim value As Object = Nothing
            cells.TryGetValue(New Point(col, row), value)
            Return value
        End Get
        Set(ByVal value As Object)
            cells(New Point(col, row)) = value
        End Set
    End Property

End Class
