Imports System.Text
Public Class HexConverterForm

    ''' <summary>
    ''' Reads txtFirst as pairs of hex digits, so "48 69" becomes "Hi".
    ''' </summary>
    Private Sub btnConvert_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnConvert.Click
        Dim sHex As String
        Dim sAscii As String

        sHex = txtFirst.Text
        sAscii = ""

        ' Cleared first, so an odd digit count or a non-hex pair, which throws below, leaves it
        ' empty.
        txtSecond.Text = ""

        Try
            'Remove whitespace
            sHex = Replace(sHex, " ", "")

            'This will loop through the transposition
            'of hexadecimals to their equivalent ASCII
            'value.
            For i As Integer = 0 To sHex.Length - 1 Step 2
                'Everytime it loops, we append the previous
                'result string to keep the continuity
                sAscii = sAscii & ChrW(("&H" & sHex.Substring(i, 2)))
            Next

            txtSecond.Text = sAscii
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnHextoAscii_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHextoAscii.Click
        Dim sAscii As String = txtSecond.Text
        Dim sHex As String

        txtFirst.Text = ""

        Try
            Dim sValues As New StringBuilder
            Dim aBytes() As Byte
            ' Characters outside ASCII come out as "?", byte 3F.
            aBytes = Encoding.ASCII.GetBytes(sAscii)
            For Counter As Integer = 0 To aBytes.Length - 1
                'You don't need to unicode the x to hex
                'You can add any character modifier instead of x
                sValues.Append(aBytes(Counter).ToString("x2"))
                sValues.Append(" ")
            Next

            sHex = sValues.ToString

            ' Trim drops the space after the last byte and UCase raises the digits, so "Hi" gives
            ' "48 69".
            txtFirst.Text = UCase(Trim(sHex))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub HexConverterForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        txtFirst.Text = ""
        txtSecond.Text = ""
    End Sub

    Private Sub txtFirst_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtFirst.Enter
        txtFirst.SelectAll()
    End Sub

    Private Sub txtSecond_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtSecond.Enter
        txtSecond.SelectAll()
    End Sub

End Class
