' Stands in for the Visual Basic Power Packs PrintForm component (Microsoft.VisualBasic.PowerPacks.
' Printing): prints or previews an image of a form's client area, taken from the screen as Power
' Packs does, with System.Drawing.Printing.
Imports System.ComponentModel

Namespace Printing
    Public Class PrintForm
        Inherits Component

        Public Enum PrintOption
            ClientAreaOnly = 2
        End Enum

        Public Property DocumentName As String = "document"
        Public Property Form As Form
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter
        Private _printerSettings As New PrinterSettings
        ' A form's resources may hold no settings: the printer's defaults are used then.
        Public Property PrinterSettings As PrinterSettings
            Get
                Return _printerSettings
            End Get
            Set(ByVal value As PrinterSettings)
                _printerSettings = If(value, New PrinterSettings)
            End Set
        End Property
        Public Property PrintFileName As String

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Print(printForm As Form, printFormOption As PrintOption)
            Form = printForm
            Dim img As New Bitmap(Form.ClientSize.Width, Form.ClientSize.Height)
            Using g = Graphics.FromImage(img)
                g.CopyFromScreen(Form.PointToScreen(Point.Empty), Point.Empty, Form.ClientSize)
            End Using
            Using doc As New PrintDocument With {.DocumentName = DocumentName, .PrinterSettings = PrinterSettings}
                doc.DefaultPageSettings = PrinterSettings.DefaultPageSettings
                AddHandler doc.PrintPage, Sub(s, e) e.Graphics.DrawImage(img, e.MarginBounds.Location)
                If PrintAction = PrintAction.PrintToPreview Then
                    Using dlg As New PrintPreviewDialog With {.Document = doc}
                        dlg.ShowDialog(Form)
                    End Using
                Else
                    doc.Print()
                End If
            End Using
        End Sub
    End Class
End Namespace
