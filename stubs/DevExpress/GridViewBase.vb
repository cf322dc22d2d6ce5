' Stands in for DevExpress WinForms (v10.1) types of DevExpress.XtraGrid.Views.Base, written from the
' program's calls: the base of grid views and the arguments of the view events the forms handle.

Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>
    ''' A view of a GridControl; GridView is the one kind. Only the control's MainView shows data;
    ''' other views in its ViewCollection are kept.
    ''' </summary>
    Public Class BaseView
        Inherits Component
    End Class

    Public Class CellValueChangedEventArgs
        Inherits EventArgs

        Friend Sub New(ByVal column As GridColumn)
            Me.Column = column
        End Sub

        Public ReadOnly Property Column As GridColumn
    End Class

    ''' <summary>
    ''' Asks for (IsGetData) or hands over (IsSetData) the Value of an unbound column in a row.
    ''' </summary>
    Public Class CustomColumnDataEventArgs
        Inherits EventArgs

        Friend Sub New(ByVal column As GridColumn, ByVal rowHandle As Integer, ByVal isGetData As Boolean, ByVal value As Object)
            Me.Column = column
            Me.RowHandle = rowHandle
            Me.IsGetData = isGetData
            Me.Value = value
        End Sub

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property IsGetData As Boolean
        Public Property Value As Object

        Public ReadOnly Property IsSetData As Boolean
            Get
                Return Not IsGetData
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The view's FocusedRowHandle changed.
    ''' </summary>
    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' A cell about to be drawn; the cell takes the colours the handler sets on Appearance.
    ''' </summary>
    Public Class RowCellCustomDrawEventArgs
        Inherits EventArgs

        Friend Sub New(ByVal column As GridColumn, ByVal cellValue As Object, ByVal appearance As AppearanceObject)
            Me.Column = column
            Me.CellValue = cellValue
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As AppearanceObject
    End Class

End Namespace
