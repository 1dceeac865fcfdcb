' Stand-in for the DevExpress WinForms suite (see README): the stack and table layout panels,
' built on FlowLayoutPanel and TableLayoutPanel.

Imports System.ComponentModel

Namespace DevExpress.Utils.Layout

    Public Enum StackPanelLayoutDirection
        LeftToRight
        RightToLeft
        TopDown
    End Enum

    Public Enum TablePanelEntityStyle
        Absolute
        Relative
    End Enum

    ''' <summary>
    ''' Lays its children one after another in LayoutDirection, without wrapping. A stretched child
    ''' takes the room the others leave along that direction.
    ''' </summary>
    Public Class StackPanel
        Inherits FlowLayoutPanel
        Implements ISupportInitialize

        Private _direction As StackPanelLayoutDirection = StackPanelLayoutDirection.LeftToRight
        Private ReadOnly _stretched As New List(Of Control)
        Private _stretching As Boolean

        Public Sub New()
            WrapContents = False
        End Sub

        Public Property LayoutDirection As StackPanelLayoutDirection
            Get
                Return _direction
            End Get
            Set(value As StackPanelLayoutDirection)
                _direction = value
                Select Case value
                    Case StackPanelLayoutDirection.RightToLeft : FlowDirection = FlowDirection.RightToLeft
                    Case StackPanelLayoutDirection.TopDown : FlowDirection = FlowDirection.TopDown
                    Case Else : FlowDirection = FlowDirection.LeftToRight
                End Select
            End Set
        End Property

        Public Sub SetStretched(control As Control, value As Boolean)
            _stretched.Remove(control)
            If value Then _stretched.Add(control)
            PerformLayout()
        End Sub

        Private ReadOnly Property Horizontal As Boolean
            Get
                Return _direction = StackPanelLayoutDirection.LeftToRight OrElse _direction = StackPanelLayoutDirection.RightToLeft
            End Get
        End Property

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            If Not _stretching Then
                _stretching = True
                Try
                    Stretch()
                Finally
                    _stretching = False
                End Try
            End If
            MyBase.OnLayout(e)
        End Sub

        Private Sub Stretch()
            Dim shown = Controls.Cast(Of Control)().Where(Function(c) c.Visible OrElse Not IsHandleCreated).ToList()
            Dim grow = shown.Where(Function(c) _stretched.Contains(c)).ToList()
            If grow.Count = 0 Then Return
            Dim room As Integer = If(Horizontal, ClientSize.Width - Padding.Horizontal, ClientSize.Height - Padding.Vertical)
            For Each c In shown
                room -= If(Horizontal, c.Margin.Horizontal, c.Margin.Vertical)
                If Not grow.Contains(c) Then room -= If(Horizontal, c.Width, c.Height)
            Next
            Dim each1 = Math.Max(0, room \ grow.Count)
            For Each c In grow
                If Horizontal Then c.Width = each1 Else c.Height = each1
            Next
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub, so layout is not held back between them
        ''' as DevExpress does during initialization, and each change is laid out at once.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A column of a TablePanel: absolute pixels or a relative share of the free width.</summary>
    Public Class TablePanelColumn
        ''' <summary>
        ''' Changing Style or Width of a column already in Columns does not reach ColumnStyles in
        ''' this stub, because only adds, inserts, removes and clears call back into the table; in
        ''' DevExpress such a change re-lays out the table.
        ''' </summary>
        Public Property Style As TablePanelEntityStyle = TablePanelEntityStyle.Relative
        Public Property Width As Single = 1.0!

        Public Sub New(style As TablePanelEntityStyle, width As Single)
            Me.Style = style
            Me.Width = width
        End Sub
    End Class

    ''' <summary>A row of a TablePanel: absolute pixels or a relative share of the free height.</summary>
    Public Class TablePanelRow
        ''' <summary>
        ''' The same holds for rows here: a later change of Style or Height is not passed on to
        ''' RowStyles.
        ''' </summary>
        Public Property Style As TablePanelEntityStyle = TablePanelEntityStyle.Relative
        Public Property Height As Single = 1.0!

        Public Sub New(style As TablePanelEntityStyle, height As Single)
            Me.Style = style
            Me.Height = height
        End Sub
    End Class

    ''' <summary>The columns or rows of a TablePanel; every change is passed on to the table's styles.</summary>
    Public Class TablePanelEntityCollection(Of T)
        Inherits ObjectModel.Collection(Of T)

        Private ReadOnly _changed As Action

        Friend Sub New(changed As Action)
            _changed = changed
        End Sub

        Public Sub AddRange(range As T())
            For Each x In range
                Items.Add(x)
            Next
            _changed()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            _changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _changed()
        End Sub
    End Class

    ''' <summary>Places each child in the cell given by SetColumn/SetRow of a grid of Columns and Rows.</summary>
    Public Class TablePanel
        Inherits TableLayoutPanel
        Implements ISupportInitialize

        Private ReadOnly _columns As TablePanelEntityCollection(Of TablePanelColumn)
        Private ReadOnly _rows As TablePanelEntityCollection(Of TablePanelRow)

        Public Sub New()
            _columns = New TablePanelEntityCollection(Of TablePanelColumn)(AddressOf ColumnsChanged)
            _rows = New TablePanelEntityCollection(Of TablePanelRow)(AddressOf RowsChanged)
        End Sub

        Public Shadows ReadOnly Property Columns As TablePanelEntityCollection(Of TablePanelColumn)
            Get
                Return _columns
            End Get
        End Property

        Public Shadows ReadOnly Property Rows As TablePanelEntityCollection(Of TablePanelRow)
            Get
                Return _rows
            End Get
        End Property

        Private Shared Function ToSizeType(style As TablePanelEntityStyle) As SizeType
            Return If(style = TablePanelEntityStyle.Absolute, SizeType.Absolute, SizeType.Percent)
        End Function

        Private Sub ColumnsChanged()
            ColumnStyles.Clear()
            For Each c In _columns
                ColumnStyles.Add(New ColumnStyle(ToSizeType(c.Style), c.Width))
            Next
            ColumnCount = _columns.Count
        End Sub

        Private Sub RowsChanged()
            RowStyles.Clear()
            For Each r In _rows
                RowStyles.Add(New RowStyle(ToSizeType(r.Style), r.Height))
            Next
            RowCount = _rows.Count
        End Sub

        ''' <summary>
        ''' Both do nothing in this stub, unlike DevExpress, which holds back layout between
        ''' BeginInit and EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
