Imports System.Deployment.Application

''' <summary>
''' Checks for a ClickOnce update, downloads it with progress and restarts.
''' </summary>
Public Class frmVersionUpdate

    Private WithEvents m_appDeployment As ApplicationDeployment

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
    End Sub


    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' The check also sets m_appDeployment, which UpdateAsync needs; without network deployment
        ' it returns False and the form closes.
        If Me.existenActualizaciones Then
            Me.ProgressBarControl1.Focus()
            ' Disabled so the download cannot be started twice.
            btnOk.Enabled = False
            btnCancel.Enabled = False
            m_appDeployment.UpdateAsync()
        Else
            Me.Close()
        End If
    End Sub

    Public Function existenActualizaciones() As Boolean
        Dim updateInfo As UpdateCheckInfo

        If ApplicationDeployment.IsNetworkDeployed Then
            m_appDeployment = ApplicationDeployment.CurrentDeployment

            updateInfo = m_appDeployment.CheckForDetailedUpdate()
            Return updateInfo.UpdateAvailable
        End If

        Return False
    End Function


    Private Sub ad_UpdateCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles m_appDeployment.UpdateCompleted
        Application.Restart()
    End Sub

    Private Sub ad_UpdateProgressChanged(ByVal sender As Object, ByVal e As DeploymentProgressChangedEventArgs) Handles m_appDeployment.UpdateProgressChanged
        Me.ProgressBarControl1.Position = e.ProgressPercentage
    End Sub

End Class
