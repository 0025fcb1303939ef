Partial Public Class frmConfigFormPg2_8x11
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    Friend WithEvents lblFaceVelocityFilterMurtha As System.Windows.Forms.Label
    Friend WithEvents lblAirflowVolumeFilterMurtha As System.Windows.Forms.Label
#End Region
End Class
