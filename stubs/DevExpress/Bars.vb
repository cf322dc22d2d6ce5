' Stands in for DevExpress WinForms (v10.1) XtraBars types, written from the program's calls: frm_main declares
' an XtraBars.Docking.AutoHideContainer and imports DevExpress.XtraBars.

Namespace DevExpress.XtraBars

    ''' <summary>Placeholder: frm_main.Properties_and_helpers.vb imports this namespace but uses nothing from it.</summary>
    Public NotInheritable Class BarManager
        Private Sub New()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Docking

    ''' <summary>The container frm_main declares (hideContainerRight); a plain control.</summary>
    Public Class AutoHideContainer
        Inherits Control
    End Class

End Namespace
