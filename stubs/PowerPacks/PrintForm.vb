' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm (Visual Basic PowerPacks),
' which cannot be had here. Only the members the configuration sheets call are given; Print
' copies the form's client area from the screen onto one page of a PrintDocument.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Enum PrintOption
            CompatibleModeClientAreaOnly
        End Enum

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Private settings As PrinterSettings
        Public Property PrinterSettings As PrinterSettings
            Get
                Return settings
            End Get
            Set(ByVal value As PrinterSettings)
                settings = value
                ' Mono cannot serialize the printing back-end of a PrinterSettings, so one read
                ' from a .resx throws when used; one for the default printer takes its place.
                Try
                    Dim valid As Boolean = settings.IsValid
                Catch ex As NullReferenceException
                    settings = New PrinterSettings
                End Try
            End Set
        End Property
        Public Property PrintFileName As String

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>Prints the client area of printForm, at its screen size, at the top left margin of one page.</summary>
        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            ' Copied from the screen, because Mono's DrawToBitmap paints a control without its children
            ' and borders. The form and its children are repainted first, so that a dialog that has
            ' just closed over it is not copied.
            Using image As New Bitmap(printForm.ClientSize.Width, printForm.ClientSize.Height), document As New PrintDocument
                printForm.Refresh()
                Application.DoEvents()
                ' Only the part of the client area that is on the screen is copied; the rest stays blank.
                Dim area As New Rectangle(printForm.PointToScreen(Point.Empty), image.Size)
                Dim shown As Rectangle = Rectangle.Intersect(area, Screen.PrimaryScreen.Bounds)
                Using g As Graphics = Graphics.FromImage(image)
                    g.Clear(Color.White)
                    If Not shown.IsEmpty Then g.CopyFromScreen(shown.Location, shown.Location - New Size(area.Location), shown.Size)
                End Using
                document.PrinterSettings = PrinterSettings
                document.DefaultPageSettings = PrinterSettings.DefaultPageSettings
                document.DocumentName = DocumentName
                ' No caller previews: the page goes to the printer, or to PrintFileName.
                document.PrinterSettings.PrintToFile = (PrintAction = PrintAction.PrintToFile)
                If document.PrinterSettings.PrintToFile Then document.PrinterSettings.PrintFileName = PrintFileName
                AddHandler document.PrintPage, Sub(sender As Object, e As PrintPageEventArgs) e.Graphics.DrawImage(image, e.MarginBounds.Location)
                document.Print()
            End Using
        End Sub
    End Class
End Namespace
