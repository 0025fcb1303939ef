' On load, queries WMI through a late-bound WinMgmts moniker for every Win32_BaseBoard instance
' and shows their serial numbers, concatenated, in one label.
Imports System.Management

Public Class FrmRevisions

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub FrmRevisions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objGetObject As Object = Nothing
        Dim result As Object
        Dim item As Object
        Dim i As String = Nothing

        result = Microsoft.VisualBasic.Interaction.GetObject("WinMgmts:")

        objGetObject = result.InstancesOf( _
    "Win32_BaseBoard")
        For Each item In objGetObject
            i += item.SerialNumber
            ' With more than one board, each serial is followed by a comma, for example "A,B,"; a
            ' single board shows its bare serial.
            If objGetObject.count > 1 Then
                i += ","
            End If
        Next

        lblComputerMicroSerialNumber.Text = i


    End Sub
End Class
