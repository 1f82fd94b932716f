' Stand-in for DevExpress.XtraGrid (DevExpress WinForms), which no registry serves here: a
' DataGridView bound to a DataTable, with the GridView members the form calls. Written from the
' form's calls; the options the designer sets are kept as plain values.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace Global.DevExpress.XtraGrid

    Public Class GridLevelNode
        Public Property RelationName As String
        Public ReadOnly Property Nodes As New List(Of GridLevelNode)
    End Class

    Public Class GridControl
        Inherits DataGridView

        ''' <summary>
        ''' Setting MainView here only stores the view and does not link it to this grid, unlike
        ''' DevExpress; GridView.GridControl must be set on its own.
        ''' </summary>
        Public Property MainView As GridView
        Public Property UseEmbeddedNavigator As Boolean
        Public ReadOnly Property LevelTree As New GridLevelNode
        Public ReadOnly Property ViewCollection As New List(Of BaseView)

        ''' <summary>Kept only: a DataTable source has no member to choose.</summary>
        Public Shadows Property DataMember As String

        Public Sub New()
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            MultiSelect = False
            RowHeadersVisible = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Private ReadOnly Column As DataGridViewColumn

        Public Sub New(column As DataGridViewColumn)
            Me.Column = column
        End Sub

        Public Property [ReadOnly] As Boolean
            Get
                Return Column.ReadOnly
            End Get
            Set(value As Boolean)
                Column.ReadOnly = value
            End Set
        End Property
    End Class

    ''' <summary>One column of the grid.</summary>
    Public Class GridColumn
        Private ReadOnly Column As DataGridViewColumn
        Public ReadOnly Property OptionsColumn As OptionsColumn

        Public Sub New(column As DataGridViewColumn)
            Me.Column = column
            OptionsColumn = New OptionsColumn(column)
        End Sub

        Public Property Visible As Boolean
            Get
                Return Column.Visible
            End Get
            Set(value As Boolean)
                Column.Visible = value
            End Set
        End Property

        Public Property Caption As String
            Get
                Return Column.HeaderText
            End Get
            Set(value As String)
                Column.HeaderText = value
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return Column.Width
            End Get
            Set(value As Integer)
                Column.Width = value
            End Set
        End Property
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Views.Base

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String

        ''' <summary>
        ''' Both bodies are empty, so nothing is held back between BeginInit and EndInit, unlike
        ''' DevExpress, where updates wait until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' The arguments carry only the new handle; DevExpress also gives PrevFocusedRowHandle,
        ''' which this stub has no member for.
        ''' </summary>
        Public ReadOnly Property FocusedRowHandle As Integer

        Public Sub New(focusedRowHandle As Integer)
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
    End Class

    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)

End Namespace

Namespace Global.DevExpress.XtraGrid.Views.Grid

    Public Enum DrawFocusRectStyle
        None
    End Enum

    Public Enum NewItemRowPosition
        None
    End Enum

    ''' <summary>The values the designer sets on the view's option groups.</summary>
    Public Class ViewOptions
        Public Property KeepGroupExpandedOnSorting As Boolean
        Public Property AllowColumnMoving As Boolean
        Public Property AllowColumnResizing As Boolean
        Public Property AllowFilter As Boolean
        Public Property AllowGroup As Boolean
        Public Property AllowQuickHideColumns As Boolean
        Public Property AllowSort As Boolean
        Public Property EditFormColumnCount As Integer
        Public Property ShowUpdateCancelPanel As DefaultBoolean
        Public Property AlwaysVisible As Boolean
        Public Property ShowCloseButton As Boolean
        Public Property AddNewColumns As Boolean
        Public Property RemoveOldColumns As Boolean
        Public Property ShowGroupSortSummaryItems As Boolean
        Public Property PrintPreview As Boolean
        Public Property EnableAppearanceFocusedCell As Boolean
        Public Property ShowGroupPanel As Boolean
        Public Property NewItemRowPosition As NewItemRowPosition
        Public ReadOnly Property Columns As ViewOptions
            Get
                Return Me
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The grid's main view. FocusedRowChanged is raised whenever the current row of the grid moves,
    ''' by the user or by the code.
    ''' </summary>
    Public Class GridView
        Inherits BaseView

        Private WithEvents Grid As GridControl
        Private LastRowHandle As Integer = -1
        Public Property ActiveFilterEnabled As Boolean
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property NewItemRowText As String
        Public ReadOnly Property OptionsBehavior As New ViewOptions
        Public ReadOnly Property OptionsCustomization As New ViewOptions
        Public ReadOnly Property OptionsEditForm As New ViewOptions
        Public ReadOnly Property OptionsFind As New ViewOptions
        Public ReadOnly Property OptionsLayout As New ViewOptions
        Public ReadOnly Property OptionsMenu As New ViewOptions
        Public ReadOnly Property OptionsPrint As New ViewOptions
        Public ReadOnly Property OptionsSelection As New ViewOptions
        Public ReadOnly Property OptionsView As New ViewOptions
        Public Event FocusedRowChanged As FocusedRowChangedEventHandler

        Public Property GridControl As GridControl
            Get
                Return Grid
            End Get
            Set(value As GridControl)
                Grid = value
            End Set
        End Property

        Public ReadOnly Property Columns(index As Integer) As Global.DevExpress.XtraGrid.Columns.GridColumn
            Get
                Return New Global.DevExpress.XtraGrid.Columns.GridColumn(Grid.Columns(index))
            End Get
        End Property

        Public Property FocusedRowHandle As Integer
            Get
                Return If(Grid.CurrentCell Is Nothing, -1, Grid.CurrentCell.RowIndex)
            End Get
            Set(value As Integer)
                For Each Column As DataGridViewColumn In Grid.Columns
                    If Column.Visible Then
                        Grid.CurrentCell = Grid.Rows(value).Cells(Column.Index)
                        Exit Property
                    End If
                Next
            End Set
        End Property

        Public Sub SelectRow(rowHandle As Integer)
            Grid.Rows(rowHandle).Selected = True
        End Sub

        Private Sub Grid_CurrentCellChanged(sender As Object, e As EventArgs) Handles Grid.CurrentCellChanged
            Dim RowHandle As Integer = FocusedRowHandle
            If RowHandle = LastRowHandle Then Exit Sub
            LastRowHandle = RowHandle
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(RowHandle))
        End Sub
    End Class

End Namespace
