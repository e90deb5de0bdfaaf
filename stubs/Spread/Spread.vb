' Stand-in for the commercial FarPoint Spread grid control, which no package registry here serves.
' It holds only the members that src/ uses: a grid that keeps its cells' values and paints its first
' sheet as text. The designer settings that change nothing on screen are plain properties.
Imports System.ComponentModel

Namespace FarPoint.Win

    Public Enum VisualStyles
        Auto
    End Enum

End Namespace

Namespace FarPoint.Win.Spread.Model

    Public Enum ReferenceStyle
        A1
        R1C1
    End Enum

    Public Enum SortIndicator
        Ascending
    End Enum

End Namespace

Namespace FarPoint.Win.Spread.CellType

    Public Class TextCellType
        Public Property MaxLength As Integer
        Public Property [ReadOnly] As Boolean
        Public Property [Static] As Boolean
    End Class

End Namespace

Namespace FarPoint.Win.Spread

    Public Enum CellHorizontalAlignment
        General
        Left
        Center
    End Enum

    Public Enum CellVerticalAlignment
        General
        Center
    End Enum

    Public Enum DefaultSkins
        Classic
    End Enum

    Public Enum InputMapMode
        WhenFocused
        WhenAncestorOfFocused
    End Enum

    Public Enum OperationMode
        Normal
        [ReadOnly]
        RowMode
    End Enum

    Public Enum ScrollBarPolicy
        Never
    End Enum

    Public Enum SpreadActions
        None
        StartEditing
        StopEditing
    End Enum

    Public Enum CursorType
        Normal
    End Enum

    Public Class StyleInfo
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property VerticalAlignment As CellVerticalAlignment
        Public Property Locked As Boolean
        Public Property Parent As String
        Public Property VisualStyles As VisualStyles
    End Class

    Public Class NamedStyle
        Inherits StyleInfo

        Public Sub New(name As String, Optional parent As String = Nothing)
            Me.Name = name
            Me.Parent = parent
        End Sub

        Public Property Name As String
        Public Property Font As Font
        Public Property CellType As Object
        Public Property Renderer As Object
    End Class

    Public Class TipAppearance
        Public Property BackColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color
    End Class

    ''' <summary>Keyboard editing is not stood in for: the keystrokes and their actions are taken and
    ''' left unused.</summary>
    Public Class Keystroke
        Public Sub New(keyCode As Keys, modifiers As Keys)
        End Sub
    End Class

    Public Class InputMap
        Public Sub Put(key As Keystroke, action As SpreadActions)
        End Sub
    End Class

    Public Class Cell
        Public Property Value As Object
    End Class

    Public Class Cells
        Private ReadOnly items As New Dictionary(Of (Integer, Integer), Cell)

        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                Dim found As Cell = Nothing
                If Not items.TryGetValue((row, column), found) Then
                    found = New Cell
                    items((row, column)) = found
                End If
                Return found
            End Get
        End Property

        Public Function [Get](row As Integer, column As Integer) As Cell
            Return Item(row, column)
        End Function

        Friend Sub DropRowsFrom(row As Integer)
            For Each key In items.Keys.Where(Function(k) k.Item1 >= row).ToList()
                items.Remove(key)
            Next
        End Sub
    End Class

    Public Class Column
        Public Sub New(index As Integer)
            Me.Index = index
        End Sub

        Public ReadOnly Property Index As Integer
        Public Property Label As String
        Public Property Tag As Object
        Public Property Width As Single = 60
        Public Property Visible As Boolean = True
        Public Property CellType As Object
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property VerticalAlignment As CellVerticalAlignment
        Public Property SortIndicator As Model.SortIndicator
        Public Property VisualStyles As VisualStyles
        Public Property Resizable As Boolean = True
    End Class

    Public Class Columns
        Private ReadOnly items As New List(Of Column)

        Public ReadOnly Property [Default] As New Column(-1)

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        ''' <summary>The first column whose Tag is tag, or Nothing where none is.</summary>
        Default Public ReadOnly Property Item(tag As String) As Column
            Get
                Return items.Find(Function(c) Object.Equals(c.Tag, tag))
            End Get
        End Property

        Public Function [Get](index As Integer) As Column
            Return items(index)
        End Function

        Friend Sub SetCount(count As Integer)
            If count < items.Count Then items.RemoveRange(count, items.Count - count)
            While items.Count < count
                items.Add(New Column(items.Count))
            End While
        End Sub
    End Class

    Public Class Row
        Public Property Height As Single = 20
        Public Property VisualStyles As VisualStyles
    End Class

    Public Class Rows
        Private ReadOnly items As New Dictionary(Of Integer, Row)

        Public ReadOnly Property [Default] As New Row

        Public Function [Get](index As Integer) As Row
            If Not items.ContainsKey(index) Then items(index) = New Row
            Return items(index)
        End Function
    End Class

    ''' <summary>A header or footer of a sheet.</summary>
    Public Class SheetArea
        Public Property ColumnCount As Integer
        Public Property Visible As Boolean = True
        Public ReadOnly Property Cells As New Cells
        Public ReadOnly Property Columns As New Columns
        Public ReadOnly Property Rows As New Rows
        Public ReadOnly Property DefaultStyle As New StyleInfo
    End Class

    Public Class SheetView
        Implements ISupportInitialize

        Private rowTotal As Integer

        Public Property SheetName As String
        Public Property ReferenceStyle As Model.ReferenceStyle
        Public Property ActiveColumnIndex As Integer
        Public Property ActiveRowIndex As Integer
        Public Property ActiveSkin As DefaultSkins
        Public Property OperationMode As OperationMode
        Public ReadOnly Property Cells As New Cells
        Public ReadOnly Property Columns As New Columns
        Public ReadOnly Property ColumnHeader As New SheetArea
        Public ReadOnly Property ColumnFooter As New SheetArea
        Public ReadOnly Property RowHeader As New SheetArea
        Public ReadOnly Property FilterBar As New SheetArea
        Public ReadOnly Property DefaultStyle As New StyleInfo
        Public ReadOnly Property SheetCornerStyle As New StyleInfo
        Public ReadOnly Property ColumnFooterSheetCornerStyle As New StyleInfo
        Public ReadOnly Property FilterBarHeaderStyle As New StyleInfo

        Public Property ColumnCount As Integer
            Get
                Return Columns.Count
            End Get
            Set(value As Integer)
                Columns.SetCount(value)
            End Set
        End Property

        ''' <summary>Lowering it drops the values of the rows it removes.</summary>
        Public Property RowCount As Integer
            Get
                Return rowTotal
            End Get
            Set(value As Integer)
                rowTotal = value
                Cells.DropRowsFrom(value)
            End Set
        End Property

        Public Sub Reset()
            RowCount = 0
            ColumnCount = 0
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The grid: paints its first sheet, a header row of the visible columns' labels and then
    ''' every row's values as text. Until SetCursor says otherwise, the pointer over the cells is a cross.</summary>
    Public Class FpSpread
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            Cursor = Cursors.Cross
            BackColor = Color.White
            DoubleBuffered = True
        End Sub

        Public Property EditModeReplace As Boolean
        Public Property HorizontalScrollBarPolicy As ScrollBarPolicy
        Public Property RetainSelectionBlock As Boolean
        Public Property TabStripRatio As Double
        Public Property TextTipAppearance As TipAppearance
        Public ReadOnly Property NamedStyles As New List(Of NamedStyle)
        Public ReadOnly Property Sheets As New List(Of SheetView)

        ''' <summary>
        ''' This stub ignores every argument, so no keystroke reaches an action. In Spread the map
        ''' becomes the one used for that input mode and operation mode.
        ''' </summary>
        Public Sub SetInputMap(mode As InputMapMode, operation As OperationMode, map As InputMap)
        End Sub

        ''' <summary>Sets the pointer shown over the cells.</summary>
        Public Sub SetCursor(type As CursorType, value As Cursor)
            ' The type argument is ignored in this stub, and the pointer is set for the whole
            ' control, headers included, whereas Spread sets it only for the area that the
            ' CursorType names.
            Cursor = value
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Sheets.Count = 0 Then Return
            Dim sheet As SheetView = Sheets(0)
            Dim headerHeight As Integer = CInt(sheet.ColumnHeader.Rows.Get(0).Height)
            ' Row heights are ignored here: each data row is drawn Font.Height + 6 pixels tall,
            ' whereas Spread lays each row out at its own Height. Only the header row's Height
            ' (row 0 of ColumnHeader, 20 unless changed) is used.
            Dim rowHeight As Integer = Font.Height + 6
            Dim x As Integer = 0
            For c = 0 To sheet.ColumnCount - 1
                Dim column As Column = sheet.Columns.Get(c)
                If Not column.Visible Then Continue For
                Dim width As Integer = CInt(column.Width)
                Dim header As New Rectangle(x, 0, width, headerHeight)
                e.Graphics.FillRectangle(SystemBrushes.Control, header)
                DrawCell(e.Graphics, column.Label, header, TextFormatFlags.HorizontalCenter)
                For r = 0 To sheet.RowCount - 1
                    DrawCell(e.Graphics, Convert.ToString(sheet.Cells(r, c).Value),
                             New Rectangle(x, headerHeight + r * rowHeight, width, rowHeight), TextFormatFlags.Left)
                Next
                x += width
            Next
        End Sub

        Private Sub DrawCell(g As Graphics, text As String, bounds As Rectangle, flags As TextFormatFlags)
            g.DrawRectangle(Pens.LightGray, bounds)
            TextRenderer.DrawText(g, text, Font, bounds, ForeColor,
                                  flags Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
