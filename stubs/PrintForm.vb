' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which cannot be had here. It
' draws the form into a bitmap and prints that through a PrintDocument with these PrinterSettings
' and DocumentName, to a preview or to the printer, as PrintAction says.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Private m_PrinterSettings As New PrinterSettings

        Public Property Form As Form
        Public Property DocumentName As String
        Public Property PrintAction As PrintAction
        Public Property PrintFileName As String

        ''' <summary>
        ''' Nothing, as the designer hands it when its resource cannot be read, keeps the settings
        ''' already held.
        ''' </summary>
        Public Property PrinterSettings As PrinterSettings
            Get
                Return m_PrinterSettings
            End Get
            Set(ByVal value As PrinterSettings)
                If value IsNot Nothing Then m_PrinterSettings = value
            End Set
        End Property

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Print()
            Dim imagen As New Bitmap(Form.Width, Form.Height)
            Form.DrawToBitmap(imagen, New Rectangle(0, 0, Form.Width, Form.Height))
            Using documento As New PrintDocument
                documento.DocumentName = DocumentName
                documento.PrinterSettings = PrinterSettings
                documento.DefaultPageSettings = PrinterSettings.DefaultPageSettings
                AddHandler documento.PrintPage, Sub(s, e) e.Graphics.DrawImage(imagen, e.MarginBounds.Location)
                If PrintAction = PrintAction.PrintToPreview Then
                    Using vista As New PrintPreviewDialog
                        vista.Document = documento
                        vista.ShowDialog(Form)
                    End Using
                Else
                    documento.Print()
                End If
            End Using
        End Sub
    End Class

End Namespace
