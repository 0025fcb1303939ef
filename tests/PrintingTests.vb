''' <summary>
''' The configuration sheets print on the PDF printer (stubs/pdf-printer.sh), whose cups-pdf
''' writes each job into ~/PDF of the printing user.
''' </summary>
Public Class PrintingTests

    <Fact>
    Public Sub PrintMenuPutsTheSheetOnAPage()
        Dim folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before As String() = If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder, "*.pdf"), {})
        ' Ui's dialog timer answers the PrintDialog with OK.
        Ui.Run(Sub()
                   ' The sheet runs past the bottom of the screen, as Pg2 does where ShowUiWindow puts it
                   ' on a screen 1000 px high.
                   ShowUiWindow("frmConfigFormPg2_8x11", 0, 0)
                   frmConfigFormPg2_8x11.Top = Screen.PrimaryScreen.Bounds.Height - 500
                   frmConfigFormPg2_8x11.PrintToolStripMenuItem.PerformClick()
                   frmConfigFormPg2_8x11.Close()
               End Sub)

        ' The job is written a few seconds later; its first page is rendered once the file is whole.
        Dim png As String = IO.Path.Combine(IO.Path.GetTempPath(), "sheet")
        Dim rendered As Boolean = False
        For i = 1 To 60
            Dim pdf As String = If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder, "*.pdf").Except(before).FirstOrDefault(), Nothing)
            If pdf IsNot Nothing Then
                Using p As Process = Process.Start(New ProcessStartInfo("pdftoppm", "-r 50 -png -singlefile """ & pdf & """ """ & png & """") With {.UseShellExecute = False})
                    p.WaitForExit()
                    rendered = p.ExitCode = 0
                End Using
            End If
            If rendered Then Exit For
            Threading.Thread.Sleep(1000)
        Next
        Assert.True(rendered, "no new PDF in " & folder)

        ' The page holds the sheet: mostly light (form and paper) with dark text and boxes, neither
        ' blank nor a dark grab of the screen.
        Dim light, dark As Integer
        Using page As New Bitmap(png & ".png")
            For x = 0 To page.Width - 1
                For y = 0 To page.Height - 1
                    Dim b As Single = page.GetPixel(x, y).GetBrightness()
                    If b < 0.5 Then dark += 1 Else If b > 0.8 Then light += 1
                Next
            Next
        End Using
        Assert.InRange(dark, 1000, light \ 5)
    End Sub
End Class
