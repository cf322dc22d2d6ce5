' Stands in for DevExpress WinForms (v10.1) types of DevExpress.Utils, DevExpress.Utils.Drawing and
' DevExpress.Utils.Menu, written from the program's calls: the appearance, text and format settings of
' grid columns, editors and lookup columns, and the row indicator's drawing arguments.

Namespace DevExpress.Utils

    Public Enum FormatType
        None
        DateTime
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum EditorShowMode
        MouseDown
    End Enum

    ''' <summary>
    ''' Alignment and wrapping of an appearance's text. The grid applies them when the appearance's
    ''' Options.UseTextOptions is set.
    ''' </summary>
    Public Class TextOptions
        Public Property WordWrap As WordWrap
        Public Property HAlignment As HorzAlignment
    End Class

    ''' <summary>
    ''' Which settings of an appearance are in force.
    ''' </summary>
    Public Class AppearanceOptions
        Public Property UseTextOptions As Boolean
        Public Property UseBackColor As Boolean
    End Class

    ''' <summary>
    ''' Colours and text options of a grid element. In CustomDrawCell the grid paints the cell with the
    ''' colours the handler leaves here.
    ''' </summary>
    Public Class AppearanceObject
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Property BackColor As Color
        ''' <summary>Second colour of a gradient; kept only, the stand-in paints plain colours.</summary>
        Public Property BackColor2 As Color
        Public Property ForeColor As Color
    End Class

    ''' <summary>
    ''' A display or edit format. The date editors show dates with FormatString.
    ''' </summary>
    Public Class FormatInfo
        Public Property FormatString As String = ""
        Public Property FormatType As FormatType
    End Class

End Namespace

Namespace DevExpress.Utils.Drawing

    ''' <summary>
    ''' What the row indicator shows: ImageIndex 0 is the focused-row arrow, -1 draws no image.
    ''' </summary>
    Public Class IndicatorObjectInfoArgs
        Public Property ImageIndex As Integer
    End Class

End Namespace

Namespace DevExpress.Utils.Menu

    ''' <summary>
    ''' Placeholder: the program imports this namespace but uses nothing from it.
    ''' </summary>
    Public Class DXMenuItem
    End Class

End Namespace
