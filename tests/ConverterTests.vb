''' <summary>
''' Opens each converter dialog through the main form's buttons, works it with Answer while it is
''' still modal, and checks conversions in both directions as well as bad input.
''' </summary>
Public Class ConverterTests

    <Fact>
    Public Sub HexConverter_ConvertsBothWays()
        Using main As New DishPointerForm()
            main.Show()
            Dim ascii As String = Nothing, hex As String = Nothing, odd As String = Nothing
            Answer(Sub() main.btnHexConv.PerformClick(),
                   Sub(dialog)
                       Dim converter As HexConverterForm = DirectCast(dialog, HexConverterForm)
                       ' The space-separated pairs 48 and 69 are the ASCII codes of H and i, so
                       ' the forward conversion should give Hi.
                       converter.txtFirst.Text = "48 69"
                       converter.btnConvert.PerformClick()
                       ascii = converter.txtSecond.Text
                       converter.btnHextoAscii.PerformClick()
                       hex = converter.txtFirst.Text
                       ' Three digits do not make whole byte pairs, and the expected result is an
                       ' empty box.
                       converter.txtFirst.Text = "486"
                       converter.btnConvert.PerformClick()
                       odd = converter.txtSecond.Text
                       converter.Close()
                   End Sub)
            Assert.Equal("Hi", ascii)
            Assert.Equal("48 69", hex)
            Assert.Equal("", odd)
        End Using
    End Sub

    <Fact>
    Public Sub FloatingPointConverter_ConvertsBothWaysAndRefusesBadHex()
        Using main As New DishPointerForm()
            main.Show()
            Dim hex As String = Nothing, float As String = Nothing, message As String = Nothing
            Answer(Sub() main.btnFloatingPoint.PerformClick(),
                   Sub(dialog)
                       Dim converter As FlopoiConverterForm = DirectCast(dialog, FlopoiConverterForm)
                       ' As a single, 1.5 is sign 0, exponent 127 (7F) and fraction .5, which
                       ' packs to 3FC00000, written with no spaces.
                       converter.txtFirst.Text = "1.5"
                       converter.btnFloToHex.PerformClick()
                       hex = converter.txtSecond.Text
                       ' C0200000 has the sign bit set, exponent 128 and fraction .25, which is
                       ' -2.5.
                       converter.txtSecond.Text = "C0 20 00 00"
                       converter.btnHexToFlo.PerformClick()
                       float = converter.txtFirst.Text
                       converter.txtSecond.Text = "3FC"
                       ' This bad value opens a message box inside the converter's own modal loop,
                       ' so a nested Answer presses OK and keeps the message text.
                       Answer(Sub() converter.btnHexToFlo.PerformClick(), Sub(box) message = Press(box, "OK"))
                       converter.Close()
                   End Sub)
            Assert.Equal("3FC00000", hex)
            Assert.Equal(-2.5, CDbl(float))
            Assert.StartsWith("The supplied hex value is in an incorrect format.", message)
        End Using
    End Sub

End Class
