' Stands in for DevExpress WinForms (v10.1) types of DevExpress.XtraEditors.Controls and
' DevExpress.XtraEditors.Mask, written from the program's calls: the editor buttons, lookup columns,
' check styles and masks the designers set on repository items. The stand-in's editors draw their own
' buttons and show the lookup's DisplayMember, so these settings are kept only.

Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Enum CheckStyles
        UserDefined
    End Enum

    ''' <summary>
    ''' A button of a button editor.
    ''' </summary>
    Public Class EditorButton

        Public Sub New()
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
        End Sub

    End Class

    ''' <summary>
    ''' A column of a lookup editor's drop-down list.
    ''' </summary>
    Public Class LookUpColumnInfo

        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer, ByVal formatType As FormatType,
                       ByVal formatString As String, ByVal visible As Boolean, ByVal alignment As HorzAlignment)
        End Sub

    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Class MaskProperties
        Public Property EditMask As String = ""
    End Class

End Namespace
