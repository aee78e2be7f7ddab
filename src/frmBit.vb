''' <summary>
''' Dialog that closes on OK and copies the address text to the clipboard, briefly showing a
''' confirmation tooltip.
''' </summary>
Public Class frmBit

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click

        Me.Close()

    End Sub

    Private Sub btnCopy_Click(sender As System.Object, e As System.EventArgs) Handles btnCopy.Click

        Clipboard.SetText(txtAddress.Text)

        'Mostrar Mensaje
        ttBit.Show("Copiado!", txtAddress, 3, 3)

        ' Busy-waits about one second while DoEvents keeps the form painting, so the tooltip stays
        ' visible before it is hidden.
        Dim Salir As Stopwatch = Stopwatch.StartNew()

        Do While Salir.ElapsedMilliseconds < 1000
            Application.DoEvents()
        Loop

        ttBit.Hide(txtAddress)

    End Sub

End Class
