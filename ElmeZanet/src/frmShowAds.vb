''' <summary>
''' Shown on exit before the program ends. The advertising it showed is not rebuilt: a plain
''' dialog that closes.
''' </summary>
Public Class frmShowAds
    Inherits System.Windows.Forms.Form

    Private WithEvents cmdClose As New Button

    Public Sub New()
        Dim lblThanks As New Label
        lblThanks.Text = "Thank you for using EvraTix XE Lite."
        lblThanks.TextAlign = ContentAlignment.MiddleCenter
        lblThanks.Dock = DockStyle.Fill
        cmdClose.Text = "Close"
        cmdClose.Dock = DockStyle.Bottom
        Controls.Add(lblThanks)
        Controls.Add(cmdClose)
        AcceptButton = cmdClose
        CancelButton = cmdClose
        ClientSize = New Size(300, 120)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        Text = "EvraTix"
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
