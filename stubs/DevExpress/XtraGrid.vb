' Stand-in for the DevExpress XtraGrid and XtraEditors controls, which no registry here serves.
' It holds only the members that TaldaTix's forms call: a grid that draws its view's visible
' columns over the rows of its DataSource, lets boolean cells be ticked and shows a button in
' columns edited by a RepositoryItemButtonEdit.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum ToolTipAnchor
        [Default]
    End Enum

    Public Class KeyShortcut
        Public ReadOnly Key As Keys
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
    End Class

    Public Class AppearanceOptions
        Public Property UseForeColor As Boolean
    End Class

    Public Class SerializableAppearanceObject
        Public Property ForeColor As Color
        Public ReadOnly Property Options As New AppearanceOptions
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Glyph
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
    End Enum

    Public Class EditorButtonImageOptions
        Public Property Image As Image
    End Class

    Public Class EditorButton
        Public ReadOnly Kind As ButtonPredefines
        Public ReadOnly Caption As String
        Public ReadOnly ImageOptions As EditorButtonImageOptions
        ''' <summary>
        ''' Only kind, caption and image options are kept; width, enabled, visible, side, shortcut,
        ''' appearances, tool tips and tag are dropped, unlike the real EditorButton, which keeps
        ''' and applies them.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageOptions As EditorButtonImageOptions, shortcut As DevExpress.Utils.KeyShortcut,
                       appearance As DevExpress.Utils.SerializableAppearanceObject, appearanceHovered As DevExpress.Utils.SerializableAppearanceObject,
                       appearancePressed As DevExpress.Utils.SerializableAppearanceObject, appearanceDisabled As DevExpress.Utils.SerializableAppearanceObject,
                       toolTip As String, tag As Object, superTip As Object, toolTipAnchor As DevExpress.Utils.ToolTipAnchor)
            Me.Kind = kind
            Me.Caption = caption
            Me.ImageOptions = imageOptions
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As EditorButton
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property AutoHeight As Boolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItem
        Public ReadOnly Property Buttons As New List(Of DevExpress.XtraEditors.Controls.EditorButton)
        Public Property TextEditStyle As DevExpress.XtraEditors.Controls.TextEditStyles
        Public Event ButtonClick As DevExpress.XtraEditors.Controls.ButtonPressedEventHandler

        Friend Sub RaiseButtonClick(sender As Object)
            ' Always reports the first button, and raises nothing when there are none; the real
            ' ButtonClick reports whichever button was pressed.
            If Buttons.Count > 0 Then RaiseEvent ButtonClick(sender, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(Buttons(0)))
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property ShowInCustomizationForm As Boolean = True
    End Class

    Public Class GridColumn
        Private _visibleIndex As Integer = -1
        Friend View As DevExpress.XtraGrid.Views.Grid.GridView
        ''' <summary>
        ''' An empty Caption gives a blank header here; the real grid builds the header text from
        ''' FieldName.
        ''' </summary>
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property Name As String
        Public Property Width As Integer = 75
        Public Property MinWidth As Integer
        Public Property MaxWidth As Integer
        Public Property ToolTip As String
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property ShowButtonMode As DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum
        Public ReadOnly Property OptionsColumn As New OptionsColumn

        ''' <summary>
        ''' As in the real grid, showing a hidden column puts it after the last visible one, and a
        ''' VisibleIndex of -1 hides it.
        ''' </summary>
        Public Property Visible As Boolean
            Get
                Return _visibleIndex >= 0
            End Get
            Set(value As Boolean)
                If Not value Then
                    VisibleIndex = -1
                ElseIf _visibleIndex < 0 Then
                    VisibleIndex = If(View Is Nothing, 0, View.Columns.Max(Function(c) c._visibleIndex) + 1)
                End If
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                ' Other columns keep their indexes, so two may share one and VisibleColumns then
                ' keeps their collection order; the real grid shifts the other visible columns
                ' instead.
                _visibleIndex = value
                If View IsNot Nothing AndAlso View.GridControl IsNot Nothing Then View.GridControl.Invalidate()
            End Set
        End Property
    End Class

    Public Class GridColumnCollection
        Inherits List(Of GridColumn)
        Private ReadOnly _view As DevExpress.XtraGrid.Views.Grid.GridView
        Friend Sub New(view As DevExpress.XtraGrid.Views.Grid.GridView)
            _view = view
        End Sub
        ''' <summary>
        ''' Only AddRange links columns to the view; a column added by Add or Insert keeps View as
        ''' Nothing, so Visible puts it at 0 and it triggers no repaint, while the real collection
        ''' links every column it takes.
        ''' </summary>
        Public Overloads Sub AddRange(columns As GridColumn())
            For Each c In columns
                c.View = _view
            Next
            MyBase.AddRange(columns)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Enum ShowButtonModeEnum
        [Default]
        ShowAlways
    End Enum

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property GridControl As DevExpress.XtraGrid.GridControl
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class ViewAppearance
        Public ReadOnly Property FixedLine As New DevExpress.Utils.SerializableAppearanceObject
        Public ReadOnly Property HeaderPanel As New DevExpress.Utils.SerializableAppearanceObject
    End Class

    ''' <summary>
    ''' One class serves every option group and nothing here reads these flags, so the group panel,
    ''' indicator, find panel, filtering and column moving stay off whatever is set, unlike the real
    ''' view.
    ''' </summary>
    Public Class ViewOptions
        Public Property AllowColumnMoving As Boolean
        Public Property AllowFilter As Boolean
        Public Property AllowGroup As Boolean
        Public Property AllowFindPanel As Boolean
        Public Property UseIndicatorForSelection As Boolean
        Public Property ShowGroupPanel As Boolean
        Public Property ShowIndicator As Boolean
        Public Property ShowSummaryItemMode As DevExpress.Utils.DefaultBoolean
    End Class

    Public Class GridView
        Inherits DevExpress.XtraGrid.Views.Base.BaseView
        Public ReadOnly Property Columns As DevExpress.XtraGrid.Columns.GridColumnCollection
        Public ReadOnly Property Appearance As New ViewAppearance
        Public ReadOnly Property OptionsCustomization As New ViewOptions
        Public ReadOnly Property OptionsFind As New ViewOptions
        Public ReadOnly Property OptionsSelection As New ViewOptions
        Public ReadOnly Property OptionsView As New ViewOptions
        Public ReadOnly Property OptionsMenu As New ViewOptions
        Public Property FocusedRowHandle As Integer
        Public Property FocusedColumn As DevExpress.XtraGrid.Columns.GridColumn
        Public Event ShowingEditor As CancelEventHandler

        Public Sub New()
            Columns = New DevExpress.XtraGrid.Columns.GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property VisibleColumns As List(Of DevExpress.XtraGrid.Columns.GridColumn)
            Get
                Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
            End Get
        End Property

        Public Function GetRowCellValue(rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn) As Object
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim items = GridControl.Rows
            If rowHandle < 0 OrElse rowHandle >= items.Count Then Return Nothing
            Dim prop = GridControl.FieldProperty(fieldName)
            Return If(prop Is Nothing, Nothing, prop.GetValue(items(rowHandle)))
        End Function

        ''' <summary>
        ''' Focuses the cell and, unless ShowingEditor cancels, ticks a boolean cell or presses the
        ''' column's button.
        ''' </summary>
        Friend Sub ClickCell(rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn)
            FocusedRowHandle = rowHandle
            FocusedColumn = column
            Dim e As New CancelEventArgs()
            RaiseEvent ShowingEditor(Me, e)
            If e.Cancel Then Return
            Dim buttonEdit = TryCast(column.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)
            If buttonEdit IsNot Nothing Then
                buttonEdit.RaiseButtonClick(Me)
                Return
            End If
            Dim prop = GridControl.FieldProperty(column.FieldName)
            If prop IsNot Nothing AndAlso prop.PropertyType Is GetType(Boolean) AndAlso column.OptionsColumn.AllowEdit AndAlso Not column.OptionsColumn.ReadOnly Then
                Dim row = GridControl.Rows(rowHandle)
                prop.SetValue(row, Not CBool(If(TypeOf prop.GetValue(row) Is Boolean, prop.GetValue(row), False)))
            End If
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid
    Public Class GridControl
        Inherits ScrollableControl
        Implements ISupportInitialize
        Private Const RowHeight As Integer = 20
        Private _dataSource As Object
        Private _mainView As DevExpress.XtraGrid.Views.Grid.GridView
        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public ReadOnly Property ViewCollection As New List(Of DevExpress.XtraGrid.Views.Base.BaseView)

        Public Sub New()
            ResizeRedraw = True
            AutoScroll = True
            BackColor = SystemColors.Window
        End Sub

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                Dim oldList = TryCast(Rows, IBindingList)
                If oldList IsNot Nothing Then RemoveHandler oldList.ListChanged, AddressOf OnListChanged
                _dataSource = value
                Dim newList = TryCast(Rows, IBindingList)
                If newList IsNot Nothing Then AddHandler newList.ListChanged, AddressOf OnListChanged
                Invalidate()
            End Set
        End Property

        Public Property MainView As DevExpress.XtraGrid.Views.Base.BaseView
            Get
                Return _mainView
            End Get
            Set(value As DevExpress.XtraGrid.Views.Base.BaseView)
                ' A view other than a GridView throws InvalidCastException here; the real control
                ' accepts any BaseView.
                _mainView = CType(value, DevExpress.XtraGrid.Views.Grid.GridView)
                _mainView.GridControl = Me
            End Set
        End Property

        ''' <summary>
        ''' The rows the grid shows: a DataTable's default view, a BindingSource as it stands.
        ''' </summary>
        Friend ReadOnly Property Rows As IList
            Get
                If _dataSource Is Nothing Then Return New List(Of Object)
                Return ListBindingHelper.GetList(_dataSource)
            End Get
        End Property

        Friend Function FieldProperty(fieldName As String) As PropertyDescriptor
            Return ListBindingHelper.GetListItemProperties(Rows).Find(fieldName, True)
        End Function

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Invalidate))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _mainView Is Nothing Then Return
            Dim g = e.Graphics
            g.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            Dim cols = _mainView.VisibleColumns
            Dim items = Rows
            Dim x = 0
            For Each col In cols
                Dim header As New Rectangle(x, 0, col.Width, RowHeight)
                g.FillRectangle(SystemBrushes.Control, header)
                g.DrawRectangle(SystemPens.ControlDark, header)
                TextRenderer.DrawText(g, col.Caption, Font, header, SystemColors.ControlText, TextFormatFlags.EndEllipsis Or TextFormatFlags.VerticalCenter)
                Dim prop = FieldProperty(col.FieldName)
                For r = 0 To items.Count - 1
                    Dim cell As New Rectangle(x, (r + 1) * RowHeight, col.Width, RowHeight)
                    g.DrawRectangle(SystemPens.ControlLight, cell)
                    ' Button-edit cells show only a plain "..." button, ignoring ShowButtonMode,
                    ' TextEditStyle and the buttons' captions and images, and never the cell
                    ' value, which the real editor shows beside its buttons.
                    If TypeOf col.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit Then
                        ButtonRenderer.DrawButton(g, cell, "...", Font, False, VisualStyles.PushButtonState.Normal)
                    ElseIf prop IsNot Nothing Then
                        Dim value = prop.GetValue(items(r))
                        If TypeOf value Is Boolean Then
                            CheckBoxRenderer.DrawCheckBox(g, New Point(x + 4, cell.Y + 3), If(CBool(value), VisualStyles.CheckBoxState.CheckedNormal, VisualStyles.CheckBoxState.UncheckedNormal))
                        ElseIf value IsNot Nothing AndAlso Not IsDBNull(value) Then
                            TextRenderer.DrawText(g, value.ToString, Font, cell, SystemColors.WindowText, TextFormatFlags.EndEllipsis Or TextFormatFlags.VerticalCenter)
                        End If
                    End If
                Next
                x += col.Width
            Next
            AutoScrollMinSize = New Size(x, (items.Count + 1) * RowHeight)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If _mainView Is Nothing Then Return
            Dim px = e.X - AutoScrollPosition.X
            Dim row = (e.Y - AutoScrollPosition.Y) \ RowHeight - 1
            ' Clicks on the header row (row -1) are dropped, so a header click doesn't sort as it
            ' does in the real grid.
            If row < 0 OrElse row >= Rows.Count Then Return
            Dim x = 0
            For Each col In _mainView.VisibleColumns
                If px >= x AndAlso px < x + col.Width Then
                    _mainView.ClickCell(row, col)
                    Invalidate()
                    Return
                End If
                x += col.Width
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Menu
    ''' <summary>
    ''' Holds the namespace that FrmMain imports; nothing in it is called.
    ''' </summary>
    Public Class DXPopupMenu
    End Class
End Namespace
