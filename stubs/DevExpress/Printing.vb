' Stands in for DevExpress WinForms (v10.1) XtraPrinting types (PrintingSystem, PrintableComponentLink, IPrintable,
' TextExportMode), written from the program's calls in frm_main.Methods_and_events.vb. A PrintDocument draws the component on one
' page; the preview window shows that page and prints it.
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace DevExpress.XtraPrinting

    Public Enum TextExportMode
        Value
    End Enum

    ''' <summary>What a PrintableComponentLink can print: ChartControl.</summary>
    Public Interface IPrintable
        Sub Draw(ByVal graphics As Graphics, ByVal bounds As Rectangle)
    End Interface

    Public Class PrintingSystem
        Inherits Component

        Public ReadOnly Property Links As New List(Of PrintableComponentLink)
    End Class

    ''' <summary>Prints its Component on one page, fitted to the page's margins.</summary>
    Public Class PrintableComponentLink
        Inherits Component

        Public Sub New(ByVal printingSystem As PrintingSystem)
            printingSystem.Links.Add(Me)
        End Sub

        Public Property Component As IPrintable
        Public Property Landscape As Boolean

        ''' <summary>Opens a print preview window (not modal) showing the page, from which it can be printed.</summary>
        Public Sub ShowPreview(ByVal lookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel)
            Dim document As New PrintDocument
            document.DocumentName = "Chart"
            document.DefaultPageSettings.Landscape = Landscape
            AddHandler document.PrintPage, AddressOf document_PrintPage
            Dim preview As New PrintPreviewForm(document, DrawPage(document.DefaultPageSettings))
            preview.Show()
        End Sub

        Private Sub document_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            If Component IsNot Nothing Then Component.Draw(e.Graphics, e.MarginBounds)
            e.HasMorePages = False
        End Sub

        ''' <summary>
        ''' The page as an image at 100 pixels an inch, the unit of the page settings; Letter where no printer is
        ''' installed to give the paper size and margins.
        ''' </summary>
        Private Function DrawPage(ByVal settings As PageSettings) As Bitmap
            Dim paper As New PaperSize("Letter", 850, 1100)
            Dim margins As New Margins(100, 100, 100, 100)
            If settings.PrinterSettings.IsValid Then
                paper = settings.PaperSize
                margins = settings.Margins
            End If
            Dim width As Integer = If(Landscape, paper.Height, paper.Width)
            Dim height As Integer = If(Landscape, paper.Width, paper.Height)
            Dim page As New Bitmap(width, height)
            page.SetResolution(100, 100)
            Using g As Graphics = Graphics.FromImage(page)
                g.Clear(Color.White)
                If Component IsNot Nothing Then Component.Draw(g, New Rectangle(margins.Left, margins.Top, width - margins.Left - margins.Right, height - margins.Top - margins.Bottom))
            End Using
            Return page
        End Function
    End Class

    ''' <summary>
    ''' The preview window. WinForms' PrintPreviewDialog can't be used: under Mono it needs an installed printer
    ''' even to preview.
    ''' </summary>
    Friend Class PrintPreviewForm
        Inherits Form

        Private ReadOnly _document As PrintDocument

        Public Sub New(ByVal document As PrintDocument, ByVal page As Bitmap)
            _document = document
            Text = "Print Preview"
            Size = New Size(900, 700)
            StartPosition = FormStartPosition.CenterScreen
            Dim picture As New PictureBox
            picture.Dock = DockStyle.Fill
            picture.BackColor = Color.DarkGray
            picture.SizeMode = PictureBoxSizeMode.Zoom
            picture.Image = page
            Dim tools As New ToolStrip
            tools.Items.Add("Print...", Nothing, AddressOf print_Click)
            tools.Items.Add("Close", Nothing, Sub(sender As Object, e As EventArgs) Close())
            Controls.Add(picture)
            Controls.Add(tools)
        End Sub

        Private Sub print_Click(ByVal sender As Object, ByVal e As EventArgs)
            Try
                Using dialog As New PrintDialog
                    dialog.Document = _document
                    dialog.UseEXDialog = True
                    If dialog.ShowDialog(Me) = DialogResult.OK Then _document.Print()
                End Using
            Catch ex As Exception
                MessageBox.Show(Me, ex.Message, "Print")
            End Try
        End Sub

        Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
            _document.Dispose()
            MyBase.OnFormClosed(e)
        End Sub
    End Class

End Namespace
