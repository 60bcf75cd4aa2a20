' Stand-in for ComponentOne's C1FlexGridClassic (FlexGrid Classic), which no registry here serves.
' It holds and shows its cells in a DataGridView; row 0 is the fixed header row.

Namespace C1.Win.C1FlexGrid
    Public Enum VisualStyle
        Office2010Blue
    End Enum
End Namespace

Namespace C1.Win.C1FlexGrid.Classic
    Public Enum SelModeSettings
        flexSelectionByRow
    End Enum

    Public Class C1FlexGridClassic
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True,
            .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}
        Private mSelectionMode As SelModeSettings

        Public Sub New()
            Controls.Add(grid)
        End Sub

        ''' <summary>
        ''' ColumnInfo, StyleInfo, GridColorFixed, OutlineCol, the tree pictures and colour and
        ''' VisualStyle are only stored in this stub and never drawn, unlike C1FlexGridClassic,
        ''' which applies them.
        ''' </summary>
        Public Property ColumnInfo As String
        ''' <summary>The last column fills the grid's width, and is never narrower than its ColWidth.</summary>
        Public Property ExtendLastCol As Boolean
        Public Property GridColorFixed As Color
        Public Property NodeClosedPicture As Image
        Public Property NodeOpenPicture As Image
        Public Property OutlineCol As Integer
        Public Property StyleInfo As String
        Public Property TreeColor As Color
        Public Property VisualStyle As C1.Win.C1FlexGrid.VisualStyle

        ''' <summary>Rows counts the header row too: Rows = 1 keeps the header alone.</summary>
        Public Property Rows As Integer
            Get
                Return grid.RowCount + 1
            End Get
            Set(ByVal value As Integer)
                grid.RowCount = value - 1
            End Set
        End Property

        Public Property Cols As Integer
            Get
                Return grid.ColumnCount
            End Get
            Set(ByVal value As Integer)
                grid.ColumnCount = value
            End Set
        End Property

        ''' <summary>A cell's text; row 0 is the header.</summary>
        Public Property Item(ByVal row As Integer, ByVal col As Integer) As String
            Get
                If row = 0 Then Return grid.Columns(col).HeaderText
                Return CStr(grid.Rows(row - 1).Cells(col).Value)
            End Get
            Set(ByVal value As String)
                If row = 0 Then
                    grid.Columns(col).HeaderText = value
                Else
                    grid.Rows(row - 1).Cells(col).Value = value
                End If
            End Set
        End Property

        Public Property ColWidth(ByVal col As Integer) As Integer
            Get
                Return grid.Columns(col).Width
            End Get
            Set(ByVal value As Integer)
                grid.Columns(col).Width = value
                If ExtendLastCol AndAlso col = grid.ColumnCount - 1 Then
                    grid.Columns(col).MinimumWidth = value
                    grid.Columns(col).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                End If
            End Set
        End Property

        Public Property FixedCols As Integer
            Get
                Return If(grid.RowHeadersVisible, 1, 0)
            End Get
            Set(ByVal value As Integer)
                ' Any positive count just shows one row-header strip outside Cols and Item, unlike
                ' C1FlexGridClassic, where fixed columns are cells counted in Cols.
                grid.RowHeadersVisible = value > 0
            End Set
        End Property

        Public Property RowHeightMin As Integer
            Get
                Return grid.RowTemplate.Height
            End Get
            Set(ByVal value As Integer)
                grid.RowTemplate.Height = value
            End Set
        End Property

        Public Property SelectionMode As SelModeSettings
            Get
                Return mSelectionMode
            End Get
            Set(ByVal value As SelModeSettings)
                mSelectionMode = value
                ' Every value gives full-row selection here, unlike C1FlexGridClassic, which
                ' follows the mode set.
                grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            End Set
        End Property

        ''' <summary>Appends a row; tabs split the text into the columns.</summary>
        Public Sub AddItem(ByVal psItem As String)
            grid.Rows.Add(psItem.Split(ControlChars.Tab))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            CType(grid, ISupportInitialize).BeginInit()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            CType(grid, ISupportInitialize).EndInit()
        End Sub
    End Class
End Namespace
