' Designer-generated part of a Windows form that holds state fields with default values and digit
' character sets, builds its controls in the constructor, and releases its component container on
' disposal.
Imports System.Data.OleDb
Imports System.Math
Imports System.Convert
Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConfigureAlarms
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim ValveDefaultSettings As String = "0,0,0,0"
    Dim SashModeSelect As String
    Dim ChangeInRow0 As Boolean = True
    Dim ChangeInRow1 As Boolean = True
    Dim ChangeInRow2 As Boolean = True
    Dim ChangeInRow3 As Boolean = True
    Dim PurgeCfgHowPurgeTemp As String
    Const AllowedCharactersInt As String = "0123456789"
    Const AllowedCharactersFloat As String = "0123456789."

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, and only if a container was
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is still disposed if releasing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
