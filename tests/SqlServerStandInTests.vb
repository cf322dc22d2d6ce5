Imports System.Data.SqlClient
Imports DorsaVel.dset_vsc_presentationTableAdapters

''' <summary>
''' The program's own adapters through the SQL Server stand-in: fill, update, procedures, transactions, errors.
''' </summary>
Public Class SqlServerStandInTests

    Public Sub New()
        TestDatabase.Fresh()
    End Sub

    <Fact>
    Public Sub A_typed_table_fills_with_the_reference_rows()
        Dim data As New dset_vsc_presentation
        Call New qvsca_tester_typeTableAdapter().Fill(data.qvsca_tester_type)
        Assert.Contains(data.qvsca_tester_type.Rows.Cast(Of dset_vsc_presentation.qvsca_tester_typeRow)(), Function(r) r.tester_type_code = "BASE")
    End Sub
End Class
