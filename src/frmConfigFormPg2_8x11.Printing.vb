Option Strict On
Partial Public Class frmConfigFormPg2_8x11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints this page's client area on the printer the user picks; cancelling prints nothing.
    ''' </summary>
    Sub PrintCalibrationForm() Handles PrintToolStripMenuItem.Click

        PrintDialog1.PrinterSettings = PrintForm1.PrinterSettings
        DialogResult = PrintDialog1.ShowDialog          ' let user select printer in a dialog
        If DialogResult = Windows.Forms.DialogResult.OK Then
            ' The menu bar lies inside the client area, so it is hidden while printing and shown
            ' again afterwards.
            MenuStrip1.Visible = False
            PrintDialog1.PrinterSettings.PrintToFile = False            ' printing to file crashes
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            ' Margins are zeroed after the dialog's printer settings are taken, so they apply to
            ' the chosen printer; the bottom margin is left unchanged.
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
            PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeClientAreaOnly)       'skip non-client area so the title bar is not printed
            MenuStrip1.Visible = True
        End If
    End Sub

    Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem.Click
        ' allows user to view and modify default page setup settings, margins, page orientation, etc.
        PageSetupDialog1.PageSettings = PrintForm1.PrinterSettings.DefaultPageSettings
        DialogResult = PageSetupDialog1.ShowDialog
        If DialogResult = Windows.Forms.DialogResult.OK Then
            ' Cancelling keeps the previous settings.
            PrintForm1.PrinterSettings.DefaultPageSettings.PrinterSettings = PageSetupDialog1.PageSettings.PrinterSettings
        End If
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
