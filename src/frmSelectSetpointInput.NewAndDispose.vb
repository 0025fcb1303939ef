Partial Public Class frmSelectSetpointInput
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private ValveDefaultSettings As String = "0,0,0,0"

    ''' <summary>
    ''' All four rows start flagged as changed, so each is treated as modified until something
    ''' clears its flag.
    ''' </summary>
    Dim ChangeInRow0 As Boolean = True
    Dim ChangeInRow1 As Boolean = True
    Dim ChangeInRow2 As Boolean = True
    Dim ChangeInRow3 As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
