' Stands in for DevExpress WinForms (v10.1) editors of DevExpress.XtraEditors (DateEdit, SpinEdit,
' RadioGroup), written from the program's calls. DateEdit is a DateTimePicker showing its
' Properties.DisplayFormat; SpinEdit and RadioGroup are only declared by frm_main.

Imports System.Globalization
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' A date and time editor with a drop-down calendar.
    ''' </summary>
    Public Class DateEdit
        Inherits DateTimePicker

        Public Sub New()
            Properties.OwnerEdit = Me
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemDateEdit

        ''' <summary>
        ''' The edited date; Nothing leaves the shown date as it is.
        ''' </summary>
        Public WriteOnly Property EditValue As Object
            Set(ByVal value As Object)
                If value IsNot Nothing AndAlso Not IsDBNull(value) Then Me.Value = CDate(value)
            End Set
        End Property

        Public Property DateTime As Date
            Get
                Return Me.Value
            End Get
            Set(ByVal value As Date)
                Me.Value = value
            End Set
        End Property

        ''' <summary>
        ''' Shows dates as Properties.DisplayFormat says; a one-letter standard format such as "g" is
        ''' spelt out in the current culture, which the picker needs.
        ''' </summary>
        Friend Sub ApplyFormat()
            Dim pattern As String = Properties.DisplayFormat.FormatString
            If String.IsNullOrEmpty(pattern) Then Return
            If pattern.Length = 1 Then pattern = CultureInfo.CurrentCulture.DateTimeFormat.GetAllDateTimePatterns(pattern(0))(0)
            Format = DateTimePickerFormat.Custom
            CustomFormat = pattern
        End Sub

    End Class

    ''' <summary>
    ''' A numeric editor with spin buttons.
    ''' </summary>
    Public Class SpinEdit
        Inherits NumericUpDown
    End Class

    ''' <summary>
    ''' A group of radio buttons.
    ''' </summary>
    Public Class RadioGroup
        Inherits Panel
    End Class

End Namespace
