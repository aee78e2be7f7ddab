<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HexConverterForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HexConverterForm))
        Me.txtFirst = New System.Windows.Forms.TextBox()
        Me.txtSecond = New System.Windows.Forms.TextBox()
        Me.btnConvert = New System.Windows.Forms.Button()
        Me.lblHex = New System.Windows.Forms.Label()
        Me.lblAscii = New System.Windows.Forms.Label()
        Me.btnHextoAscii = New System.Windows.Forms.Button()
        Me.ttipHex = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'txtFirst
        '
        Me.txtFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirst.Location = New System.Drawing.Point(0, 28)
        Me.txtFirst.Multiline = True
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.Size = New System.Drawing.Size(326, 76)
        Me.txtFirst.TabIndex = 0
        Me.ttipHex.SetToolTip(Me.txtFirst, "Put the value in Hex format: 00 00 00 00 (With or without spaces)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can see th" & _
        "e result if you are converting from Ascii.")
        '
        'txtSecond
        '
        Me.txtSecond.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSecond.Location = New System.Drawing.Point(0, 165)
        Me.txtSecond.Multiline = True
        Me.txtSecond.Name = "txtSecond"
        Me.txtSecond.Size = New System.Drawing.Size(326, 76)
        Me.txtSecond.TabIndex = 1
        Me.ttipHex.SetToolTip(Me.txtSecond, "Put the Ascii characters to convert to Hex format." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can see the result if you ar" & _
        "e converting some Hexadecimal value.")
        '
        'btnConvert
        '
        Me.btnConvert.Location = New System.Drawing.Point(202, 110)
        Me.btnConvert.Name = "btnConvert"
        Me.btnConvert.Size = New System.Drawing.Size(113, 23)
        Me.btnConvert.TabIndex = 2
        Me.btnConvert.Text = "&Convert to ASCII"
        Me.ttipHex.SetToolTip(Me.btnConvert, "Convert Hex value to Ascii")
        Me.btnConvert.UseVisualStyleBackColor = True
        '
        'lblHex
        '
        Me.lblHex.AutoSize = True
        Me.lblHex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHex.Location = New System.Drawing.Point(3, 9)
        Me.lblHex.Name = "lblHex"
        Me.lblHex.Size = New System.Drawing.Size(70, 16)
        Me.lblHex.TabIndex = 4
        Me.lblHex.Text = "Hex Value"
        '
        'lblAscii
        '
        Me.lblAscii.AutoSize = True
        Me.lblAscii.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAscii.Location = New System.Drawing.Point(3, 146)
        Me.lblAscii.Name = "lblAscii"
        Me.lblAscii.Size = New System.Drawing.Size(75, 16)
        Me.lblAscii.TabIndex = 5
        Me.lblAscii.Text = "Ascii Value"
        '
        'btnHextoAscii
        '
        Me.btnHextoAscii.Location = New System.Drawing.Point(202, 247)
        Me.btnHextoAscii.Name = "btnHextoAscii"
        Me.btnHextoAscii.Size = New System.Drawing.Size(113, 23)
        Me.btnHextoAscii.TabIndex = 6
        Me.btnHextoAscii.Text = "&Convert to HEX"
        Me.ttipHex.SetToolTip(Me.btnHextoAscii, "Convert Ascii value to Hex")
        Me.btnHextoAscii.UseVisualStyleBackColor = True
        '
        'ttipHex
        '
        Me.ttipHex.AutoPopDelay = 15000
        Me.ttipHex.InitialDelay = 500
        Me.ttipHex.ReshowDelay = 100
        '
        'HexConverterForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(327, 280)
        Me.Controls.Add(Me.btnHextoAscii)
        Me.Controls.Add(Me.lblAscii)
        Me.Controls.Add(Me.lblHex)
        Me.Controls.Add(Me.btnConvert)
        Me.Controls.Add(Me.txtSecond)
        Me.Controls.Add(Me.txtFirst)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "HexConverterForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Hex Converter"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFirst As System.Windows.Forms.TextBox
    Friend WithEvents txtSecond As System.Windows.Forms.TextBox
    Friend WithEvents btnConvert As System.Windows.Forms.Button
    Friend WithEvents lblHex As System.Windows.Forms.Label
    Friend WithEvents lblAscii As System.Windows.Forms.Label
    Friend WithEvents btnHextoAscii As System.Windows.Forms.Button
    Friend WithEvents ttipHex As System.Windows.Forms.ToolTip
End Class
