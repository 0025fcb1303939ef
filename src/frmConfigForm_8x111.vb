<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConfigForm_8x111
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click

        PrintDialog1.PrinterSettings = PrintForm1.PrinterSettings
        DialogResult = PrintDialog1.ShowDialog          ' let user select printer in a dialog
        If DialogResult = Windows.Forms.DialogResult.OK Then
            ' The menu bar lies inside the client area, so it is hidden while printing.
            MenuStrip1.Visible = False
            PrintDialog1.PrinterSettings.PrintToFile = False            ' printing to file crashes
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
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
            PrintForm1.PrinterSettings.DefaultPageSettings.PrinterSettings = PageSetupDialog1.PageSettings.PrinterSettings
        End If
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
