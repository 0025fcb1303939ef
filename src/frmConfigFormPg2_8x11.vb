Partial Public Class frmConfigFormPg2_8x11
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's cleanup still runs even if disposing the
        ' components throws.
        Try
            ' Components are released only on an explicit Dispose call, and only if the container
            ' was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' WithEvents lets handlers in this partial class bind to this label through Handles clauses.
    ''' </summary>
    Friend WithEvents lblFaceVelocityFilterMurtha As System.Windows.Forms.Label
    Friend WithEvents lblAirflowVolumeFilterMurtha As System.Windows.Forms.Label
#End Region
End Class
