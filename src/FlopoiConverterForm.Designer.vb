<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FlopoiConverterForm
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FlopoiConverterForm))
        Me.lblFloPon = New System.Windows.Forms.Label()
        Me.lblHex = New System.Windows.Forms.Label()
        Me.txtFirst = New System.Windows.Forms.TextBox()
        Me.txtSecond = New System.Windows.Forms.TextBox()
        Me.btnFloToHex = New System.Windows.Forms.Button()
        Me.btnHexToFlo = New System.Windows.Forms.Button()
        Me.ttipFloating = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'lblFloPon
        '
        Me.lblFloPon.AutoSize = True
        Me.lblFloPon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFloPon.Location = New System.Drawing.Point(3, 9)
        Me.lblFloPon.Name = "lblFloPon"
        Me.lblFloPon.Size = New System.Drawing.Size(177, 16)
        Me.lblFloPon.TabIndex = 0
        Me.lblFloPon.Text = "Floating Point Value (32 Bits)"
        '
        'lblHex
        '
        Me.lblHex.AutoSize = True
        Me.lblHex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHex.Location = New System.Drawing.Point(3, 146)
        Me.lblHex.Name = "lblHex"
        Me.lblHex.Size = New System.Drawing.Size(70, 16)
        Me.lblHex.TabIndex = 1
        Me.lblHex.Text = "Hex Value"
        '
        'txtFirst
        '
        Me.txtFirst.Location = New System.Drawing.Point(0, 28)
        Me.txtFirst.Multiline = True
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.Size = New System.Drawing.Size(326, 76)
        Me.txtFirst.TabIndex = 2
        Me.ttipFloating.SetToolTip(Me.txtFirst, "You can put a number to see the Hexadecimal value." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can see the result if you a" & _
                "re converting Hexadecimal value to Floating Point number.")
        '
        'txtSecond
        '
        Me.txtSecond.Location = New System.Drawing.Point(0, 165)
        Me.txtSecond.Multiline = True
        Me.txtSecond.Name = "txtSecond"
        Me.txtSecond.Size = New System.Drawing.Size(326, 76)
        Me.txtSecond.TabIndex = 3
        Me.ttipFloating.SetToolTip(Me.txtSecond, "Put the Hexadecimal value to convert in Floating Point, format: 00 00 00 00 (With" & _
                " or without spaces)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can see the result if you are con" & _
                "verting from Floating Point numbers.")
        '
        'btnFloToHex
        '
        Me.btnFloToHex.Location = New System.Drawing.Point(202, 110)
        Me.btnFloToHex.Name = "btnFloToHex"
        Me.btnFloToHex.Size = New System.Drawing.Size(113, 23)
        Me.btnFloToHex.TabIndex = 4
        Me.btnFloToHex.Text = "Convert to HEX"
        Me.ttipFloating.SetToolTip(Me.btnFloToHex, "Convert from Floating Point value to Hexadecimal value.")
        Me.btnFloToHex.UseVisualStyleBackColor = True
        '
        'btnHexToFlo
        '
        Me.btnHexToFlo.Location = New System.Drawing.Point(202, 245)
        Me.btnHexToFlo.Name = "btnHexToFlo"
        Me.btnHexToFlo.Size = New System.Drawing.Size(113, 23)
        Me.btnHexToFlo.TabIndex = 5
        Me.btnHexToFlo.Text = "Convert to Floating"
        Me.ttipFloating.SetToolTip(Me.btnHexToFlo, "Convert Hexadecimal value to Floating Point value")
        Me.btnHexToFlo.UseVisualStyleBackColor = True
        '
        'ttipFloating
        '
        Me.ttipFloating.AutoPopDelay = 15000
        Me.ttipFloating.InitialDelay = 500
        Me.ttipFloating.ReshowDelay = 100
        '
        'FlopoiConverterForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(327, 280)
        Me.Controls.Add(Me.btnHexToFlo)
        Me.Controls.Add(Me.btnFloToHex)
        Me.Controls.Add(Me.txtSecond)
        Me.Controls.Add(Me.txtFirst)
        Me.Controls.Add(Me.lblHex)
        Me.Controls.Add(Me.lblFloPon)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FlopoiConverterForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Floating Point Converter"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFloPon As System.Windows.Forms.Label
    Friend WithEvents lblHex As System.Windows.Forms.Label
    Friend WithEvents txtFirst As System.Windows.Forms.TextBox
    Friend WithEvents txtSecond As System.Windows.Forms.TextBox
    Friend WithEvents btnFloToHex As System.Windows.Forms.Button
    Friend WithEvents btnHexToFlo As System.Windows.Forms.Button
    Friend WithEvents ttipFloating As System.Windows.Forms.ToolTip
End Class
