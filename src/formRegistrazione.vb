Public Class formRegistrazione

    Private Sub cmdRegistra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRegistra.Click

        ' The next start reads this value and checks it against the Windows ProductID.
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Ellevex Software\Syslog Teldavan Server", "ProductID", txtCodice.Text)
        Me.Close()

    End Sub

End Class
