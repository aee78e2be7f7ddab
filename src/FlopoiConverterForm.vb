' Converts a single-precision number in txtFirst to its IEEE 754 bits as big-endian hex in
' txtSecond, and back. Each button clears its target box first, so bad input leaves that box
' empty.
Imports System.Globalization
Imports System.Text

Public Class FlopoiConverterForm
    Private Sub btnFloToHex_Click(sender As Object, e As EventArgs) Handles btnFloToHex.Click
        txtSecond.Text = ""
        Try
            Dim Bytes As Byte() = BitConverter.GetBytes(CSng(txtFirst.Text))
            ' GetBytes follows host byte order, so reversing on little-endian hosts puts the high
            ' byte first: 1 becomes 3F800000.
            If BitConverter.IsLittleEndian Then
                Array.Reverse(Bytes)
            End If
            Dim Hex As String = BitConverter.ToString(Bytes)
            Hex = Replace(Hex, "-", "")
            txtSecond.Text = Hex
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnHexToFlo_Click(sender As Object, e As EventArgs) Handles btnHexToFlo.Click
        txtFirst.Text = ""
        Dim num As String = txtSecond.Text
        num = Replace(num, " ", "")

        Try
            Dim i As Integer = 0
            Dim b As Integer = 0
            Dim byteArray(3) As Byte
            ' Digit pairs fill the four bytes; an odd count or more than eight digits throws.
            ' Fewer digits leave trailing zero bytes, so 3F80 reads as 1.
            For i = 0 To num.Length - 1 Step +2
                byteArray(b) = Byte.Parse(num(i) & num(i + 1), NumberStyles.HexNumber)
                b = b + 1
            Next
            ' Always reversed, turning the big-endian digits into the order ToSingle expects on a
            ' little-endian host.
            Array.Reverse(byteArray)
            num = BitConverter.ToSingle(byteArray, 0)
            txtFirst.Text = num
        Catch ex As Exception
            MsgBox("The supplied hex value is in an incorrect format. Use the following format: 00000000 (8 hexadecimal numbers)")
        End Try
    End Sub

    Private Sub FlopoiConverterForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtFirst.Text = ""
        txtSecond.Text = ""
    End Sub

    Private Sub txtFirst_Enter(sender As Object, e As EventArgs) Handles txtFirst.Enter
        ' Selecting everything lets typing replace the previous value.
        txtFirst.SelectAll()
    End Sub

    Private Sub txtSecond_Enter(sender As Object, e As EventArgs) Handles txtSecond.Enter
        txtSecond.SelectAll()
    End Sub
End Class
