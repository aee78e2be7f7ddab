''' <summary>
''' Opens the About, Information and donation dialogs the way a user would, and checks what they
''' show and what they do.
''' </summary>
Public Class DialogTests

    <Fact>
    Public Sub About_ShowsNameAndVersionAndOpensDonation()
        Using main As New DishPointerForm()
            main.Show()
            Dim product As String = Nothing, version As String = Nothing, donation As String = Nothing
            ' LinkLabel has no PerformClick, so Raise calls its protected OnLinkClicked with the
            ' label's first link to open About.
            Answer(Sub() Raise(main.lnkLblAbout, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(main.lnkLblAbout.Links(0))),
                   Sub(dialog)
                       Dim about As frmAbout = DirectCast(dialog, frmAbout)
                       product = about.lblProduct.Text
                       version = about.lblVersion.Text
                       ' The donation dialog opens modally from inside About, so a second Answer
                       ' runs within About's message loop and closes it before OK is clicked.
                       Answer(Sub() Raise(about.lnkLblDonation, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(about.lnkLblDonation.Links(0))),
                              Sub(bit)
                                  donation = bit.Text
                                  bit.Close()
                              End Sub)
                       about.btnOk.PerformClick()
                   End Sub)
            Assert.Equal("DishPointer", product)
            ' The expected text is rebuilt from the version of the assembly that holds frmAbout,
            ' which matches how the form reads it.
            Assert.Equal("Version " & GetType(frmAbout).Assembly.GetName().Version.ToString(), version)
            Assert.Equal("Bitcoin Donation", donation)
        End Using
    End Sub

    <Fact>
    Public Sub Information_ShowsHowToUseTheProgram()
        Using main As New DishPointerForm()
            main.Show()
            Dim text As String = Nothing
            Answer(Sub() Raise(main.lnklblInfo, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(main.lnklblInfo.Links(0))),
                   Sub(dialog)
                       Dim info As InformationForm = DirectCast(dialog, InformationForm)
                       text = info.txtInfo.Text
                       info.btnOk.PerformClick()
                   End Sub)
            Assert.Contains("Azimuth: 0 to 360 degrees", text)
        End Using
    End Sub

    <Fact>
    Public Sub Donation_CopiesTheAddressAndClosesOnOk()
        Using bit As New frmBit()
            Dim copied As String = Nothing
            ' The form under test is itself the modal dialog, so the handler uses bit directly and
            ' ignores its argument.
            Answer(Sub() bit.ShowDialog(),
                   Sub(dialog)
                       bit.btnCopy.PerformClick()
                       ' Clipboard calls throw unless the thread is STA, so the runner must run
                       ' this test on one.
                       copied = Clipboard.GetText()
                       bit.btnOk.PerformClick()
                   End Sub)
            Assert.Equal(bit.txtAddress.Text, copied)
        End Using
    End Sub

End Class
