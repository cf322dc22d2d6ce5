' Stands in for DevExpress WinForms (v10.1) types of DevExpress.XtraEditors.Repository, written from the
' program's calls: the settings of the grid's in-cell editors and of DateEdit. The grid turns a column
' whose ColumnEdit is a RepositoryItemCheckEdit into check boxes and one with a RepositoryItemLookUpEdit
' into a drop-down list of the lookup's DataSource (DisplayMember shown, ValueMember stored).

Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>
    ''' Settings of an editor, shared by the grid cells that use it.
    ''' </summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
            LookAndFeel = New UserLookAndFeel(Me)
        End Sub

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public ReadOnly Property LookAndFeel As UserLookAndFeel

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        ''' <summary>Kept only: the grid draws standard check boxes.</summary>
        Public Property CheckStyle As CheckStyles
        Public Property PictureChecked As Image
        Public Property PictureUnchecked As Image
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Public ReadOnly Property Mask As New MaskProperties
        Public Property NullText As String = ""
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Public ReadOnly Property Buttons As New List(Of EditorButton)
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        ''' <summary>The DateEdit these settings belong to, which takes up DisplayFormat at EndInit.</summary>
        Friend OwnerEdit As DateEdit

        Public ReadOnly Property VistaTimeProperties As New RepositoryItemTimeEdit

        Public Overrides Sub EndInit()
            If OwnerEdit IsNot Nothing Then OwnerEdit.ApplyFormat()
        End Sub

    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property Columns As New List(Of LookUpColumnInfo)
        Public Property DataSource As Object
        Public Property DisplayMember As String = ""
        Public Property ValueMember As String = ""
    End Class

End Namespace
