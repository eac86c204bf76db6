' On load, shows a connected or disconnected message in the splash text box, depending on whether
' any network connection is available.
Imports System.Net.NetworkInformation

Public Class SplashScreen
    Private Sub SplashScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' True when any network interface is up, even if no internet host is reachable.
        If NetworkInterface.GetIsNetworkAvailable = True Then
            TextBoxchck.Text = "You Are Connected To The Net"
        ElseIf NetworkInterface.GetIsNetworkAvailable = False Then
            TextBoxchck.Text = "You Are Disconnected From The Net"
        End If

    End Sub
End Class
