''' <summary>
''' Maximizes this form on load when the netbook-mode setting is on.
''' </summary>
Public Class Module_zoom_wb

    Private Sub Module_zoom_wb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When the setting is off, the window state is left unchanged.
        If My.Settings.ZENRETIX_SM_Netbook_mode = True Then
            Me.WindowState = FormWindowState.Maximized
        Else
        End If
    End Sub
End Class
