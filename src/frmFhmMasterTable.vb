' Partial Windows Forms window that holds a few per-form setting and row-change fields, and
' releases its designer-created components when disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFhmMasterTable
    Inherits System.Windows.Forms.Form

    Private ValveDefaultSettings As String = "0,0,0,0"
    Private SashModeSelect As String
    ''' <summary>
    ''' The four row flags each start True, so every row begins marked as changed.
    ''' </summary>
    Private ChangeInRow0 As Boolean = True
    Private ChangeInRow1 As Boolean = True
    Private ChangeInRow2 As Boolean = True
    Private ChangeInRow3 As Boolean = True
    Private PurgeCfgHowPurgeTemp As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal and only when the designer created
            ' a container; during finalization they are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is always disposed, even if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
