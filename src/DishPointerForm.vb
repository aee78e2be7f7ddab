' Computes the azimuth, elevation and straight-line distance from an origin point to a target
' point, both entered as X/Y/Z text fields, and shows the three results in output boxes. The six
' inputs share one key filter, so they accept only digits, '.', '-' and control keys. Their Enter
' handlers select the existing text, so typing replaces it. The Calculate button checks the fields
' in order, normalizes each through Val, then derives all three results from the same coordinate
' differences. Other buttons and links open modal dialogs, and closing the form schedules deletion
' of a leftover BASSMOD.dll.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.ComponentModel

Public Class DishPointerForm

#Region "Declarations and Declarations variable"
    ' About Dialog box
    Declare Function ShellAbout Lib "shell32.dll" Alias "ShellAboutA" _
     (ByVal hwnd As IntPtr, _
      ByVal szApp As String, _
      ByVal szOtherStuff As String, _
      ByVal hIcon As IntPtr) As Int32
#End Region

#Region "Write numbers only"
    ''' <summary>
    ''' Setting Handled stops a rejected character from reaching the box; the five handlers below do
    ''' the same for the other inputs.
    ''' </summary>
    Private Sub OriginXTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OriginXTextBox.KeyPress
        If Check_Number(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns True to reject a key: anything other than a numeric character, a control key such as
    ''' Backspace, '.' or '-'. Placement is not checked, so "1-.-" can still be typed, and Val later
    ''' reads only as much of it as it can.
    ''' </summary>
    Private Function Check_Number(ByVal Letra As Char) As Boolean
        Dim blnReject As Boolean = False

        If Not Char.IsNumber(Letra) AndAlso Not Char.IsControl(Letra) AndAlso Letra <> "." AndAlso Letra <> "-" Then
            blnReject = True
        End If
        Return blnReject
    End Function

    Private Sub OriginYTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OriginYTextBox.KeyPress
        If (Check_Number(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub OriginZTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OriginZTextBox.KeyPress
        If (Check_Number(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TargetXTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TargetXTextBox.KeyPress
        If (Check_Number(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TargetYTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TargetYTextBox.KeyPress
        If (Check_Number(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TargetZTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TargetZTextBox.KeyPress
        If (Check_Number(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub
#End Region

#Region "Buttons"
    ''' <summary>
    ''' The output boxes are cleared as well, so no stale result stays next to empty inputs;
    ''' answering No leaves everything as it was.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        If MessageBox.Show("Do you want to clear all?", "Clear", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            OriginXTextBox.Text = ""
            OriginYTextBox.Text = ""
            OriginZTextBox.Text = ""
            TargetXTextBox.Text = ""
            TargetYTextBox.Text = ""
            TargetZTextBox.Text = ""
            txtAzi.Text = ""
            txtEle.Text = ""
            txtDis.Text = ""
        End If
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Only emptiness is checked, in a fixed order. The first empty field gets the message and
        ' focus, and the rest wait for the next click. A field holding just "-" passes and counts
        ' as 0.
        If OriginXTextBox.Text = "" Then
            MsgBox("Please put the value for Origin X", MsgBoxStyle.Exclamation, "Value")
            OriginXTextBox.Focus()
        ElseIf OriginYTextBox.Text = "" Then
            MsgBox("Please put the value for Origin Y", MsgBoxStyle.Exclamation, "Value")
            OriginYTextBox.Focus()
        ElseIf OriginZTextBox.Text = "" Then
            MsgBox("Please put the value for Origin Z", MsgBoxStyle.Exclamation, "Value")
            OriginZTextBox.Focus()
        ElseIf TargetXTextBox.Text = "" Then
            MsgBox("Please put the value for Target X", MsgBoxStyle.Exclamation, "Value")
            TargetXTextBox.Focus()
        ElseIf TargetYTextBox.Text = "" Then
            MsgBox("Please put the value for Target Y", MsgBoxStyle.Exclamation, "Value")
            TargetYTextBox.Focus()
        ElseIf TargetZTextBox.Text = "" Then
            MsgBox("Please put the value for Target Z", MsgBoxStyle.Exclamation, "Value")
            TargetZTextBox.Focus()
        Else
            ' Each field is rewritten with what Val parsed, so the user sees the number actually
            ' used. Val stops at the first character it cannot read, so "1-2" becomes 1. The number
            ' is written with a dot whatever the culture, as Val reads it back.
            OriginXTextBox.Text = Val(OriginXTextBox.Text).ToString(Globalization.CultureInfo.InvariantCulture)
            OriginYTextBox.Text = Val(OriginYTextBox.Text).ToString(Globalization.CultureInfo.InvariantCulture)
            OriginZTextBox.Text = Val(OriginZTextBox.Text).ToString(Globalization.CultureInfo.InvariantCulture)
            TargetXTextBox.Text = Val(TargetXTextBox.Text).ToString(Globalization.CultureInfo.InvariantCulture)
            TargetYTextBox.Text = Val(TargetYTextBox.Text).ToString(Globalization.CultureInfo.InvariantCulture)
            TargetZTextBox.Text = Val(TargetZTextBox.Text).ToString(Globalization.CultureInfo.InvariantCulture)

            Dim Res As Double

            'Direct Azimuth Angle calculation
            Res = Math.Atan2(Val(TargetXTextBox.Text) - Val(OriginXTextBox.Text), Val(TargetYTextBox.Text) - Val(OriginYTextBox.Text))

            'These Azimuth Angles are positive from 0° To 360°
            If (Res) < 0 Then
                ' Adding a full turn moves negative angles into the upper half, so the degrees
                ' shown run from 0 up to 360.
                Res = Res + 2 * Math.PI
            End If
            txtAzi.Text = CStr(Res * 180 / Math.PI)

            'Direct Elevation Angle calculation
            Res = Math.Sqrt((Val(TargetXTextBox.Text) - Val(OriginXTextBox.Text)) ^ 2 + (Val(TargetYTextBox.Text) - Val(OriginYTextBox.Text)) ^ 2)
            txtEle.Text = CStr(Math.Atan((Val(TargetZTextBox.Text) - Val(OriginZTextBox.Text)) / Res) * 180 / Math.PI)

            'Distance = d(P1, P2) = sqrt( ( x2 - x1 )^2 + ( y2 - y1 )^2 + ( z2 - z1 )^2 )
            txtDis.Text = CStr(Math.Sqrt((Val(TargetXTextBox.Text) - Val(OriginXTextBox.Text)) ^ 2 + (Val(TargetYTextBox.Text) - Val(OriginYTextBox.Text)) ^ 2 + (Val(TargetZTextBox.Text) - Val(OriginZTextBox.Text)) ^ 2))
        End If
    End Sub

    Private Sub btnHexConv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHexConv.Click
        ' ShowDialog blocks this form until the converter is closed.
        HexConverterForm.ShowDialog()
    End Sub

    Private Sub btnFloatingPoint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFloatingPoint.Click
        FlopoiConverterForm.ShowDialog()
    End Sub

#End Region

#Region "Link Labels"
    Private Sub lnkLblAbout_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLblAbout.LinkClicked
        frmAbout.ShowDialog()
    End Sub

    Private Sub lnklblInfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblInfo.LinkClicked
        InformationForm.ShowDialog()
    End Sub
#End Region

#Region "Letter Selected"
    ''' <summary>
    ''' Selecting the whole text on entry lets a new value overwrite the old one, including the
    ''' normalized value that Calculate wrote back.
    ''' </summary>
    Private Sub OriginXTextBox_Enter(sender As Object, e As System.EventArgs) Handles OriginXTextBox.Enter
        OriginXTextBox.SelectAll()
    End Sub

    Private Sub OriginYTextBox_Enter(sender As Object, e As System.EventArgs) Handles OriginYTextBox.Enter
        OriginYTextBox.SelectAll()
    End Sub

    Private Sub OriginZTextBox_Enter(sender As Object, e As System.EventArgs) Handles OriginZTextBox.Enter
        OriginZTextBox.SelectAll()
    End Sub

    Private Sub TargetXTextBox_Enter(sender As Object, e As System.EventArgs) Handles TargetXTextBox.Enter
        TargetXTextBox.SelectAll()
    End Sub

    Private Sub TargetYTextBox_Enter(sender As Object, e As System.EventArgs) Handles TargetYTextBox.Enter
        TargetYTextBox.SelectAll()
    End Sub

    Private Sub TargetZTextBox_Enter(sender As Object, e As System.EventArgs) Handles TargetZTextBox.Enter
        TargetZTextBox.SelectAll()
    End Sub
#End Region

    ''' <summary>
    ''' Runs on every close, but the cleanup happens only when the DLL sits next to the executable.
    ''' </summary>
    Private Sub DishPointerForm_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        'Dispose of BASSMOD.dll if still in root folder.
        If File.Exists(Application.StartupPath & "\" & "BASSMOD.dll") Then
            Dim SysCode As New ProcessStartInfo("cmd.exe")
            SysCode.WindowStyle = ProcessWindowStyle.Hidden
            ' choice waits two seconds and answers Y by itself, giving this process time to exit
            ' before Del runs. /A:H makes Del match the file only while its hidden attribute is
            ' set.
            SysCode.Arguments = "/C choice /C Y /N /D Y /T 2 & Del /A:H """ & Application.StartupPath & "\" & "BASSMOD.dll""" 'really delete the file
            ' The command runs in a hidden window and is not waited on, so closing is not delayed
            ' and the result of the delete is never checked.
            Process.Start(SysCode)
        End If
    End Sub

End Class
