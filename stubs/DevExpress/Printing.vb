' Stands in for DevExpress WinForms (v10.1) XtraPrinting types (PrintingSystem, PrintableComponentLink, IPrintable,
' TextExportMode), written from the program's calls in frm_main.3.vb. The preview is WinForms' PrintPreviewDialog
' over a PrintDocument that draws the component on one page.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace DevExpress.XtraPrinting

    Public Enum TextExportMode
        Value
        Text
    End Enum

    ''' <summary>What a PrintableComponentLink can print: ChartControl.</summary>
    Public Interface IPrintable
        Sub Draw(ByVal graphics As Graphics, ByVal bounds As Rectangle)
    End Interface

    Public Class LinkCollection
        Inherits Collection(Of PrintableComponentLink)
    End Class

    Public Class PrintingSystem
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property Links As New LinkCollection
    End Class

    ''' <summary>Prints its Component on one page, fitted to the page's margins.</summary>
    Public Class PrintableComponentLink
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal printingSystem As PrintingSystem)
            Me.PrintingSystem = printingSystem
            printingSystem.Links.Add(Me)
        End Sub

        Public Property PrintingSystem As PrintingSystem
        Public Property Component As IPrintable
        Public Property Landscape As Boolean

        ''' <summary>Opens a print preview window (not modal), from which the page can be printed.</summary>
        Public Sub ShowPreview(ByVal lookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel)
            Dim document As New PrintDocument
            document.DocumentName = "Chart"
            document.DefaultPageSettings.Landscape = Landscape
            AddHandler document.PrintPage, AddressOf document_PrintPage
            Dim preview As New PrintPreviewDialog
            preview.Document = document
            preview.Width = 900
            preview.Height = 700
            AddHandler preview.FormClosed, Sub(sender As Object, e As FormClosedEventArgs) document.Dispose()
            preview.Show()
        End Sub

        Private Sub document_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            If Component IsNot Nothing Then Component.Draw(e.Graphics, e.MarginBounds)
            e.HasMorePages = False
        End Sub
    End Class

End Namespace
