' Stands in for DevExpress WinForms (v10.1) types of DevExpress.XtraGrid and DevExpress.XtraGrid.Menu,
' written from the program's calls. GridControl is a control hosting a DataGridView; its MainView (a
' GridView) fills and drives that table from DataSource.

Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' Shows DataSource (a BindingSource or a DataTable) through MainView.
    ''' </summary>
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>The table the main view draws in; the view handles its events.</summary>
        Friend WithEvents Table As New DataGridView

        Private _data_source As Object
        Private _main_view As GridView
        ''' <summary>Between BeginInit and EndInit.</summary>
        Friend IsInitializing As Boolean

        Public Sub New()
            LookAndFeel = New UserLookAndFeel(Me)
            ' Tabbing passes into the table, as it does into DevExpress's grid.
            SetStyle(ControlStyles.Selectable, False)
            Table.Dock = DockStyle.Fill
            Table.VirtualMode = True
            Table.AllowUserToAddRows = False
            Table.AllowUserToDeleteRows = False
            Table.AllowUserToResizeRows = False
            Table.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            Table.MultiSelect = False
            Table.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            Table.BackgroundColor = SystemColors.Window
            Table.RowHeadersWidth = 20
            Table.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            Controls.Add(Table)
        End Sub

        Public ReadOnly Property LookAndFeel As UserLookAndFeel
        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)

        ''' <summary>
        ''' A key the user pressed in the grid while no cell editor had it.
        ''' </summary>
        Public Event ProcessGridKey As KeyEventHandler

        Public Property DataSource As Object
            Get
                Return _data_source
            End Get
            Set(ByVal value As Object)
                _data_source = value
                BindView()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return _main_view
            End Get
            Set(ByVal value As BaseView)
                If _main_view IsNot Nothing Then _main_view.Detach()
                _main_view = DirectCast(value, GridView)
                If _main_view IsNot Nothing Then _main_view.Attach(Me)
                BindView()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            IsInitializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            IsInitializing = False
            BindView()
        End Sub

        ''' <summary>
        ''' A DataTable source is bound through the form's BindingContext, which is known once the grid
        ''' is on the form.
        ''' </summary>
        Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            BindView()
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            BindView()
        End Sub

        Private Sub BindView()
            If Not IsInitializing AndAlso _main_view IsNot Nothing Then _main_view.Bind()
        End Sub

        Private Sub Table_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Table.KeyDown
            RaiseEvent ProcessGridKey(Me, e)
        End Sub

    End Class

End Namespace

Namespace DevExpress.XtraGrid.Menu

    ''' <summary>
    ''' Placeholder: the program imports this namespace but uses nothing from it.
    ''' </summary>
    Public Class GridViewMenu
    End Class

End Namespace
