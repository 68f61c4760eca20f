' Stand-in for the MSFlexGrid ActiveX control (AxMSFlexGridLib.AxMSFlexGrid), which can't be had
' here: a read-only grid of text cells on a DataGridView. Row 0 and column 0 are headers, the
' current cell is chosen by Row and Col, and column widths are in twips (15 per pixel).
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace AxMSFlexGridLib

    Public Class AxMSFlexGrid
        Inherits UserControl
        Implements ISupportInitialize

        Private Const TwipsPerPixel As Integer = 15
        Private Const DefaultWidth As Integer = 64 * TwipsPerPixel

        Private ReadOnly view As New DataGridView
        Private cells(1, 1) As String
        Private ReadOnly widths As New List(Of Integer)
        Private rowCount As Integer = 2
        Private colCount As Integer = 2

        Public Property Row As Integer
        Public Property Col As Integer
        Public Property ContainingControl As ContainerControl
        ''' <summary>
        ''' OcxState is only stored: the real AxHost wrapper restores designer-saved control
        ''' settings from it, but this stub never reads it.
        ''' </summary>
        Public Property OcxState As AxHost.State

        Public Sub New()
            view.Dock = DockStyle.Fill
            view.ReadOnly = True
            view.VirtualMode = True
            view.AllowUserToAddRows = False
            view.AllowUserToDeleteRows = False
            view.AllowUserToResizeRows = False
            view.RowHeadersVisible = False
            view.ColumnHeadersVisible = False
            view.ScrollBars = ScrollBars.Both
            view.BackgroundColor = SystemColors.Window
            AddHandler view.CellValueNeeded, AddressOf CellValueNeeded
            AddHandler view.CellFormatting, AddressOf CellFormatting
            Controls.Add(view)
            Layout_View()
        End Sub

        Public Property Rows As Integer
            Get
                Return rowCount
            End Get
            Set(ByVal value As Integer)
                Resize_Cells(value, colCount)
            End Set
        End Property

        Public Property Cols As Integer
            Get
                Return colCount
            End Get
            Set(ByVal value As Integer)
                Resize_Cells(rowCount, value)
            End Set
        End Property

        ''' <summary>The text of the current cell (Row, Col).</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Overrides Property Text As String
            Get
                Return If(cells(Row, Col), "")
            End Get
            Set(ByVal value As String)
                cells(Row, Col) = value
                If view.RowCount > Row AndAlso view.ColumnCount > Col Then view.InvalidateCell(Col, Row)
            End Set
        End Property

        Public Function get_ColWidth(ByVal index As Integer) As Integer
            ' An out-of-range column index gives the default width here and is silently ignored by
            ' set_ColWidth below, whereas the real MSFlexGrid raises a run-time error for an
            ' invalid column.
            If index < 0 OrElse index >= widths.Count Then Return DefaultWidth
            Return widths(index)
        End Function

        Public Sub set_ColWidth(ByVal index As Integer, ByVal twips As Integer)
            If index < 0 OrElse index >= widths.Count Then Return
            widths(index) = If(twips < 0, DefaultWidth, twips)
            view.Columns(index).Width = Math.Max(2, widths(index) \ TwipsPerPixel)
        End Sub

        Private Sub Resize_Cells(ByVal newRows As Integer, ByVal newCols As Integer)
            newRows = Math.Max(1, newRows)
            newCols = Math.Max(1, newCols)
            Dim kept(newRows - 1, newCols - 1) As String
            For r As Integer = 0 To Math.Min(rowCount, newRows) - 1
                For c As Integer = 0 To Math.Min(colCount, newCols) - 1
                    kept(r, c) = cells(r, c)
                Next
            Next
            cells = kept
            rowCount = newRows
            colCount = newCols
            Do While widths.Count < colCount
                widths.Add(DefaultWidth)
            Loop
            If widths.Count > colCount Then widths.RemoveRange(colCount, widths.Count - colCount)
            Layout_View()
        End Sub

        Private Sub Layout_View()
            view.RowCount = 0
            view.ColumnCount = colCount
            For c As Integer = 0 To colCount - 1
                view.Columns(c).SortMode = DataGridViewColumnSortMode.NotSortable
                view.Columns(c).Width = Math.Max(2, get_ColWidth(c) \ TwipsPerPixel)
            Next
            view.RowCount = rowCount
        End Sub

        Private Sub CellValueNeeded(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs)
            If e.RowIndex < rowCount AndAlso e.ColumnIndex < colCount Then e.Value = cells(e.RowIndex, e.ColumnIndex)
        End Sub

        Private Sub CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex = 0 OrElse e.ColumnIndex = 0 Then e.CellStyle.BackColor = SystemColors.Control
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
