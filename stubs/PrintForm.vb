' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which cannot be had here. It
' draws the form, as it stands on the screen, into a bitmap and prints that through a PrintDocument
' with these PrinterSettings and DocumentName, to a preview or to the printer, as PrintAction says.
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
            ' The form as it stands on the screen, which is why the callers repaint it first.
            Dim imagen As New Bitmap(Form.ClientSize.Width, Form.ClientSize.Height)
            Using g As Graphics = Graphics.FromImage(imagen)
                g.CopyFromScreen(Form.PointToScreen(Point.Empty), Point.Empty, Form.ClientSize)
            End Using
            Using documento As New PrintDocument
                documento.DocumentName = DocumentName
                documento.PrinterSettings = PrinterSettings
                documento.DefaultPageSettings = PrinterSettings.DefaultPageSettings
                ' Scaled down, in its proportions, where it is larger than the page within its margins.
                AddHandler documento.PrintPage, Sub(s, e)
                                                    Dim escala As Single = Math.Min(1, Math.Min(e.MarginBounds.Width / imagen.Width, e.MarginBounds.Height / imagen.Height))
                                                    e.Graphics.DrawImage(imagen, e.MarginBounds.X, e.MarginBounds.Y, imagen.Width * escala, imagen.Height * escala)
                                                End Sub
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
