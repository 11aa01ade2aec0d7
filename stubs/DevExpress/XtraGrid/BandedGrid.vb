' Stand-in for the DevExpress WinForms library: banded grid views. The grid shows a band's columns side by
' side, band after band. It holds only what TouchFNB calls; it is not the vendor's code.
Imports System.Collections.ObjectModel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.BandedGrid

    Public Class BandedGridColumn
        Inherits GridColumn
        ''' <summary>
        ''' AutoFillDown is stored but never read, unlike DevExpress, where it stretches the column
        ''' down to the bottom of the band.
        ''' </summary>
        Public Property AutoFillDown As Boolean
        Public Property RowIndex As Integer
    End Class

    Public Class OptionsBand
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property FixedWidth As Boolean
    End Class

    Public Class GridBand
        Inherits Component
        Friend _view As BandedGridView
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 75
        Public Property Visible As Boolean = True
        Public Property VisibleIndex As Integer = -1
        Public Property Fixed As FixedStyle
        Public ReadOnly Property OptionsBand As New OptionsBand
        Public ReadOnly Property AppearanceHeader As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Columns As New GridBandColumnCollection(Me)
    End Class

    Public Class GridBandColumnCollection
        Inherits Collection(Of BandedGridColumn)
        Private ReadOnly _band As GridBand
        Public Sub New(band As GridBand)
            _band = band
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BandedGridColumn)
            MyBase.InsertItem(index, item)
            _band._view?.LayoutChanged()
        End Sub
    End Class

    Public Class GridBandCollection
        Inherits Collection(Of GridBand)
        Private ReadOnly _view As BandedGridView
        Public Sub New(view As BandedGridView)
            _view = view
        End Sub
        Public Sub AddRange(bands As GridBand())
            For Each b In bands
                Add(b)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As GridBand)
            item._view = _view
            MyBase.InsertItem(index, item)
            _view.LayoutChanged()
        End Sub
    End Class

    Public Class BandedGridView
        Inherits GridView

        Public ReadOnly Property Bands As GridBandCollection

        Public Sub New()
            Bands = New GridBandCollection(Me)
        End Sub

        ''' <summary>With bands, the visible bands' visible columns, band by band and line by line; without, as a plain grid.</summary>
        Protected Overrides Function ShownColumns() As IEnumerable(Of GridColumn)
            If Bands.Count = 0 Then Return MyBase.ShownColumns()
            Dim order = Bands.Where(Function(b) b.Visible).Select(Function(b, i) New With {b, .Key = If(b.VisibleIndex >= 0, b.VisibleIndex, i)}).OrderBy(Function(x) x.Key)
            ' A band's columns go side by side in one line, ordered by RowIndex. DevExpress
            ' instead stacks columns with different RowIndex values as separate lines within the
            ' band.
            Return order.SelectMany(Function(x) x.b.Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.RowIndex)).Cast(Of GridColumn)()
        End Function
    End Class

    Public Class AdvBandedGridView
        Inherits BandedGridView
    End Class
End Namespace
