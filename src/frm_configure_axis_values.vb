''' <summary>
''' A dialog for editing the chart's axis bounds. The constructor fills the date pickers and text
''' boxes from the current bounds. The OK handler validates the entries and, only if they pass,
''' hands them to the linked main form's apply_axis_values and closes. When a check fails, a message
''' box explains why and the dialog stays open.
''' </summary>
Public Class frm_configure_axis_values

    'To maintain linkage betwen this and frm_main.
    Private _frm_main As frm_main

    Public Sub New(ByVal frm_main As frm_main, ByVal min_date As Date, ByVal max_date As Date, ByVal min_value As Integer, ByVal max_value As Integer)
        InitializeComponent()

        _frm_main = frm_main
        de_min_date.DateTime = min_date
        de_max_date.DateTime = max_date
        tbox_min_value.Text = min_value
        tbox_max_value.Text = max_value
    End Sub

 
    Private Function do_values_pass_validation() As Boolean

        'If one of these values is not numeric
        If Not IsNumeric(tbox_min_value.Text) Or Not IsNumeric(tbox_max_value.Text) Then
            MsgBox("Y Axis values must be numeric.")
            Return False
        End If

        ' CDbl relies on the numeric check above having returned first, and equal values such as 5
        ' and 5 pass.
        If CDbl(tbox_min_value.Text) > CDbl(tbox_max_value.Text) Then
            MsgBox("The minimum value must be less than the maximum value.")
            Return False
        End If

        'If a value will not fit in a whole number once rounded
        If Math.Round(CDbl(tbox_min_value.Text)) < Integer.MinValue Or Math.Round(CDbl(tbox_max_value.Text)) > Integer.MaxValue Then
            MsgBox("Y Axis values must be between " & Integer.MinValue & " and " & Integer.MaxValue & ".")
            Return False
        End If

        'If max date is before min date
        If DateDiff(DateInterval.Second, de_min_date.DateTime, de_max_date.DateTime) < 0 Then
            MsgBox("The minimum date must be prior to the maximum date.")
            Return False
        End If

        Return True
    End Function


    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click

        If do_values_pass_validation() Then
            ' CInt rounds halves to even, so "2.5" becomes 2.
            _frm_main.apply_axis_values(de_min_date.DateTime, de_max_date.DateTime, CInt(tbox_min_value.Text), CInt(tbox_max_value.Text))
            Me.Close()
        End If

    End Sub

End Class
