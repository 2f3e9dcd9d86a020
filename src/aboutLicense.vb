''' <summary>
''' Enables the close button only while the license checkbox is checked, updating on every change.
''' </summary>
Public Class aboutLicense

    Private Sub chckLicense_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chckLicense.CheckedChanged
        If chckLicense.Checked = True Then
            btnClose.Enabled = True
        Else
            btnClose.Enabled = False
        End If
    End Sub
End Class
