''' <summary>
''' A dialog that closes itself when its OK button is clicked.
''' </summary>
Public Class InformationForm

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

End Class
