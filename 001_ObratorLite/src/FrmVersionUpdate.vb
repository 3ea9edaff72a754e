Imports System.Deployment.Application

''' <summary>
''' Checks for a ClickOnce update, downloads it with progress and restarts.
''' </summary>
Public Class frmVersionUpdate

    ' An ApplicationDeployment, held as Object so that the form loads where System.Deployment has no ClickOnce (Mono).
    Private m_appDeployment As Object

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
        ' Without an application identity there is no ClickOnce deployment (IsNetworkDeployed is False), and
        ' System.Deployment is not touched.
        If AppDomain.CurrentDomain.ApplicationIdentity Is Nothing Then Return False
        Return pExistenActualizacionesClickOnce()
    End Function

    Private Function pExistenActualizacionesClickOnce() As Boolean
        Dim updateInfo As UpdateCheckInfo

        If ApplicationDeployment.IsNetworkDeployed Then
            Dim appDeployment As ApplicationDeployment = ApplicationDeployment.CurrentDeployment
            AddHandler appDeployment.UpdateCompleted, AddressOf ad_UpdateCompleted
            AddHandler appDeployment.UpdateProgressChanged, AddressOf ad_UpdateProgressChanged
            m_appDeployment = appDeployment

            updateInfo = appDeployment.CheckForDetailedUpdate()
            Return updateInfo.UpdateAvailable
        End If

        Return False
    End Function


    Private Sub ad_UpdateCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        Application.Restart()
    End Sub

    Private Sub ad_UpdateProgressChanged(ByVal sender As Object, ByVal e As DeploymentProgressChangedEventArgs)
        Me.ProgressBarControl1.Position = e.ProgressPercentage
    End Sub

End Class
