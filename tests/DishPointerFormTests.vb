''' <summary>
''' Tests the main form's pointing calculation, its checks on missing and non-numeric input, and the
''' Clear confirmation. Each test creates and shows a fresh form, fills the six coordinate boxes
''' through Fill, and drives the buttons with PerformClick. It uses Answer and Press from the Modal
''' module whenever a message box appears.
''' </summary>
Public Class DishPointerFormTests

    ''' <summary>
    ''' The order is origin X, Y, Z, then target X, Y, Z, and Fill depends on it.
    ''' </summary>
    Private Shared Function Coordinates(ByVal main As DishPointerForm) As TextBox()
        Return {main.OriginXTextBox, main.OriginYTextBox, main.OriginZTextBox, main.TargetXTextBox, main.TargetYTextBox, main.TargetZTextBox}
    End Function

    ''' <summary>
    ''' Needs at least six values, one per box in Coordinates order, or the indexing throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private Shared Sub Fill(ByVal main As DishPointerForm, ByVal ParamArray values() As String)
        For i As Integer = 0 To 5
            Coordinates(main)(i).Text = values(i)
        Next
    End Sub

    <Fact>
    Public Sub Calculate_ShowsAzimuthElevationAndDistance()
        Using main As New DishPointerForm()
            main.Show()
            ' Target minus origin is (1, 0, 1). An X offset with no Y offset is expected at
            ' azimuth 90, the elevation is atan(1/1) = 45, and the distance is sqrt(1 + 0 + 1).
            Fill(main, "0", "0", "0", "1", "0", "1")
            main.btnCalculate.PerformClick()
            Assert.Equal(90.0, CDbl(main.txtAzi.Text), 6)
            Assert.Equal(45.0, CDbl(main.txtEle.Text), 6)
            Assert.Equal(Math.Sqrt(2), CDbl(main.txtDis.Text), 6)

            ' A negative X difference puts the azimuth past 180.
            Fill(main, "0", "0", "0", "-1", "0", "0")
            main.btnCalculate.PerformClick()
            Assert.Equal(270.0, CDbl(main.txtAzi.Text), 6)

            ' Under a comma culture the boxes keep a dot, so Val still reads the fraction.
            Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
            ' The culture is changed on the thread itself and restored in Finally, so later tests
            ' keep the original one.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            Try
                Fill(main, "0", "0", "0", "1.5", "0", "0")
                main.btnCalculate.PerformClick()
                Assert.Equal("1.5", main.TargetXTextBox.Text)
                Assert.Equal(1.5, CDbl(main.txtDis.Text), 6)
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Calculate_AsksForTheFirstEmptyField()
        Using main As New DishPointerForm()
            main.Show()
            ' Only Target Y is blank, so the message must name it, focus must move to that box,
            ' and no azimuth may be written.
            Fill(main, "0", "0", "0", "1", "", "1")
            Dim message As String = Nothing
            Answer(Sub() main.btnCalculate.PerformClick(), Sub(box) message = Press(box, "OK"))
            Assert.Equal("Please put the value for Target Y", message)
            Assert.Same(main.TargetYTextBox, main.ActiveControl)
            Assert.Equal("", main.txtAzi.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CoordinateBoxes_RefuseLetters()
        Using main As New DishPointerForm()
            main.Show()
            For Each box As TextBox In Coordinates(main)
                For Each key As Char In "5.-" & ControlChars.Back
                    Dim e As New KeyPressEventArgs(key)
                    ' Raise sends the key through the box's protected OnKeyPress, and Handled
                    ' staying False means the box let the key through.
                    Raise(box, "OnKeyPress", e)
                    Assert.False(e.Handled, box.Name & " refused " & key)
                Next
                Dim letter As New KeyPressEventArgs("a"c)
                Raise(box, "OnKeyPress", letter)
                Assert.True(letter.Handled, box.Name & " took a letter")
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Clear_EmptiesAllBoxesOnlyOnYes()
        Using main As New DishPointerForm()
            main.Show()
            ' Calculating first fills the three result boxes, so all nine boxes start with text
            ' and the check after No tests something.
            Fill(main, "0", "0", "0", "1", "0", "1")
            main.btnCalculate.PerformClick()
            Dim all() As TextBox = Coordinates(main).Concat({main.txtAzi, main.txtEle, main.txtDis}).ToArray()

            Answer(Sub() main.btnClear.PerformClick(), Sub(box) Press(box, "No"))
            Assert.DoesNotContain(all, Function(b) b.Text = "")

            Answer(Sub() main.btnClear.PerformClick(), Sub(box) Press(box, "Yes"))
            Assert.All(all, Sub(b) Assert.Equal("", b.Text))
        End Using
    End Sub

End Class
