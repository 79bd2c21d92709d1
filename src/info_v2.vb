''' <summary>
''' Info window opened by but_info: program name, version and copyright on the infoscreen_bg
''' background.
''' </summary>
Public Class info_v2

    Private Sub info_v2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LabelVersion.Text = System.String.Format("Version {0}.{1}{2}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build)
    End Sub

    Private Sub info_v2_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' A window manager may place a new window under the focused main window.
        Me.Activate()
    End Sub

End Class
