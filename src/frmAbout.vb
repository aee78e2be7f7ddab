''' <summary>
''' Fills the About labels from the application's product name and assembly version when loaded,
''' closes on OK, and opens frmBit as a modal dialog from the donation link.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblProduct.Text = My.Application.Info.ProductName
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

    Private Sub lnkLblDonation_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkLblDonation.LinkClicked
        frmBit.ShowDialog()
    End Sub

End Class
