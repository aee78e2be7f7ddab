Public Class frmBit

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click

        Me.Close()

    End Sub

    Private Sub btnCopy_Click(sender As System.Object, e As System.EventArgs) Handles btnCopy.Click

        Clipboard.SetText(txtAddress.Text)

        'Mostrar Mensaje
        ttBit.Show("Copiado!", txtAddress, 3, 3)

        Dim Salir As Single = Microsoft.VisualBasic.DateAndTime.Timer

        ' Pumps messages for about one second, so the tooltip shows and the form stays responsive
        ' before it is hidden.
        Do While Microsoft.VisualBasic.DateAndTime.Timer < Salir + 1
            Application.DoEvents()
        Loop

        ttBit.Hide(txtAddress)

    End Sub

End Class
