' Stands in for DevExpress WinForms (v10.1) types of DevExpress.LookAndFeel, written from the program's
' calls. The stand-in draws plain WinForms controls, so a look and feel is kept without effect.

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat
    End Enum

    ''' <summary>
    ''' The look and feel of a control, an editor or a print preview; its settings are kept only.
    ''' </summary>
    Public Class UserLookAndFeel

        Public Sub New(ByVal owner As Object)
        End Sub

        Public Property Style As LookAndFeelStyle
        Public Property UseDefaultLookAndFeel As Boolean = True

    End Class

End Namespace
