<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DishPointerForm
    Inherits System.Windows.Forms.Form

    'Form redefine Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DishPointerForm))
        Me.gboxDish = New System.Windows.Forms.GroupBox()
        Me.TargetZTextBox = New System.Windows.Forms.TextBox()
        Me.TargetYTextBox = New System.Windows.Forms.TextBox()
        Me.TargetXTextBox = New System.Windows.Forms.TextBox()
        Me.OriginZTextBox = New System.Windows.Forms.TextBox()
        Me.OriginYTextBox = New System.Windows.Forms.TextBox()
        Me.OriginXTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTarget = New System.Windows.Forms.Label()
        Me.lblOrigin = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtDis = New System.Windows.Forms.TextBox()
        Me.txtEle = New System.Windows.Forms.TextBox()
        Me.txtAzi = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.btnHexConv = New System.Windows.Forms.Button()
        Me.btnFloatingPoint = New System.Windows.Forms.Button()
        Me.ttipDish = New System.Windows.Forms.ToolTip(Me.components)
        Me.lnkLblAbout = New System.Windows.Forms.LinkLabel()
        Me.lnklblInfo = New System.Windows.Forms.LinkLabel()
        Me.gboxDish.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gboxDish
        '
        Me.gboxDish.Controls.Add(Me.TargetZTextBox)
        Me.gboxDish.Controls.Add(Me.TargetYTextBox)
        Me.gboxDish.Controls.Add(Me.TargetXTextBox)
        Me.gboxDish.Controls.Add(Me.OriginZTextBox)
        Me.gboxDish.Controls.Add(Me.OriginYTextBox)
        Me.gboxDish.Controls.Add(Me.OriginXTextBox)
        Me.gboxDish.Controls.Add(Me.Label6)
        Me.gboxDish.Controls.Add(Me.Label5)
        Me.gboxDish.Controls.Add(Me.Label4)
        Me.gboxDish.Controls.Add(Me.Label3)
        Me.gboxDish.Controls.Add(Me.Label2)
        Me.gboxDish.Controls.Add(Me.Label1)
        Me.gboxDish.Controls.Add(Me.lblTarget)
        Me.gboxDish.Controls.Add(Me.lblOrigin)
        Me.gboxDish.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxDish.Location = New System.Drawing.Point(12, 12)
        Me.gboxDish.Name = "gboxDish"
        Me.gboxDish.Size = New System.Drawing.Size(481, 213)
        Me.gboxDish.TabIndex = 0
        Me.gboxDish.TabStop = False
        Me.gboxDish.Text = "Coordinates"
        Me.ttipDish.SetToolTip(Me.gboxDish, "Coordinates of the satellites")
        '
        'TargetZTextBox
        '
        Me.TargetZTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TargetZTextBox.Location = New System.Drawing.Point(349, 153)
        Me.TargetZTextBox.Name = "TargetZTextBox"
        Me.TargetZTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TargetZTextBox.TabIndex = 13
        '
        'TargetYTextBox
        '
        Me.TargetYTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TargetYTextBox.Location = New System.Drawing.Point(195, 153)
        Me.TargetYTextBox.Name = "TargetYTextBox"
        Me.TargetYTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TargetYTextBox.TabIndex = 12
        '
        'TargetXTextBox
        '
        Me.TargetXTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TargetXTextBox.Location = New System.Drawing.Point(54, 152)
        Me.TargetXTextBox.Name = "TargetXTextBox"
        Me.TargetXTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TargetXTextBox.TabIndex = 11
        '
        'OriginZTextBox
        '
        Me.OriginZTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OriginZTextBox.Location = New System.Drawing.Point(349, 70)
        Me.OriginZTextBox.Name = "OriginZTextBox"
        Me.OriginZTextBox.Size = New System.Drawing.Size(100, 22)
        Me.OriginZTextBox.TabIndex = 10
        '
        'OriginYTextBox
        '
        Me.OriginYTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OriginYTextBox.Location = New System.Drawing.Point(195, 70)
        Me.OriginYTextBox.Name = "OriginYTextBox"
        Me.OriginYTextBox.Size = New System.Drawing.Size(100, 22)
        Me.OriginYTextBox.TabIndex = 9
        '
        'OriginXTextBox
        '
        Me.OriginXTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OriginXTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.OriginXTextBox.Location = New System.Drawing.Point(54, 67)
        Me.OriginXTextBox.Name = "OriginXTextBox"
        Me.OriginXTextBox.Size = New System.Drawing.Size(100, 22)
        Me.OriginXTextBox.TabIndex = 8
        Me.ttipDish.SetToolTip(Me.OriginXTextBox, "Value")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(323, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 16)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Z:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(168, 158)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Y:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(29, 158)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "X:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(323, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Z:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(168, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Y:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(29, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "X:"
        '
        'lblTarget
        '
        Me.lblTarget.AutoSize = True
        Me.lblTarget.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget.Location = New System.Drawing.Point(23, 124)
        Me.lblTarget.Name = "lblTarget"
        Me.lblTarget.Size = New System.Drawing.Size(61, 20)
        Me.lblTarget.TabIndex = 1
        Me.lblTarget.Text = "Target"
        '
        'lblOrigin
        '
        Me.lblOrigin.AutoSize = True
        Me.lblOrigin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrigin.Location = New System.Drawing.Point(28, 33)
        Me.lblOrigin.Name = "lblOrigin"
        Me.lblOrigin.Size = New System.Drawing.Size(56, 20)
        Me.lblOrigin.TabIndex = 0
        Me.lblOrigin.Text = "Origin"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtDis)
        Me.GroupBox1.Controls.Add(Me.txtEle)
        Me.GroupBox1.Controls.Add(Me.txtAzi)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 278)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(481, 156)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Results"
        Me.ttipDish.SetToolTip(Me.GroupBox1, "Results if you calculate")
        '
        'txtDis
        '
        Me.txtDis.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDis.Location = New System.Drawing.Point(102, 108)
        Me.txtDis.Name = "txtDis"
        Me.txtDis.ReadOnly = True
        Me.txtDis.Size = New System.Drawing.Size(347, 22)
        Me.txtDis.TabIndex = 5
        Me.ttipDish.SetToolTip(Me.txtDis, "Distance is a numerical description of how far apart objects are. In this case th" & _
        "e two dishes.")
        '
        'txtEle
        '
        Me.txtEle.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEle.Location = New System.Drawing.Point(102, 70)
        Me.txtEle.Name = "txtEle"
        Me.txtEle.ReadOnly = True
        Me.txtEle.Size = New System.Drawing.Size(347, 22)
        Me.txtEle.TabIndex = 4
        Me.ttipDish.SetToolTip(Me.txtEle, "Elevation refers to the angle between the beam pointing direction, directly towar" & _
        "ds the satellite, and the local horizontal plane.")
        '
        'txtAzi
        '
        Me.txtAzi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAzi.Location = New System.Drawing.Point(102, 30)
        Me.txtAzi.Name = "txtAzi"
        Me.txtAzi.ReadOnly = True
        Me.txtAzi.Size = New System.Drawing.Size(347, 22)
        Me.txtAzi.TabIndex = 3
        Me.ttipDish.SetToolTip(Me.txtAzi, "The azimuth is the angle between the north vector and the perpendicular projectio" & _
        "n of the satellite down onto the horizon.")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(17, 108)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 20)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Distance:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(17, 71)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 20)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Elevation:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 20)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Azimuth:"
        '
        'btnClear
        '
        Me.btnClear.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClear.Location = New System.Drawing.Point(12, 231)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(111, 23)
        Me.btnClear.TabIndex = 15
        Me.btnClear.Text = "C&lear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(383, 231)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(109, 23)
        Me.btnCalculate.TabIndex = 16
        Me.btnCalculate.Text = "&Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'btnHexConv
        '
        Me.btnHexConv.Location = New System.Drawing.Point(136, 231)
        Me.btnHexConv.Name = "btnHexConv"
        Me.btnHexConv.Size = New System.Drawing.Size(110, 23)
        Me.btnHexConv.TabIndex = 17
        Me.btnHexConv.Text = "&Hex Converter"
        Me.btnHexConv.UseVisualStyleBackColor = True
        '
        'btnFloatingPoint
        '
        Me.btnFloatingPoint.Location = New System.Drawing.Point(259, 231)
        Me.btnFloatingPoint.Name = "btnFloatingPoint"
        Me.btnFloatingPoint.Size = New System.Drawing.Size(111, 23)
        Me.btnFloatingPoint.TabIndex = 18
        Me.btnFloatingPoint.Text = "&Floating Point Conv."
        Me.btnFloatingPoint.UseVisualStyleBackColor = True
        '
        'ttipDish
        '
        Me.ttipDish.AutoPopDelay = 15000
        Me.ttipDish.InitialDelay = 500
        Me.ttipDish.ReshowDelay = 100
        '
        'lnkLblAbout
        '
        Me.lnkLblAbout.AutoSize = True
        Me.lnkLblAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkLblAbout.Location = New System.Drawing.Point(449, 441)
        Me.lnkLblAbout.Name = "lnkLblAbout"
        Me.lnkLblAbout.Size = New System.Drawing.Size(43, 16)
        Me.lnkLblAbout.TabIndex = 19
        Me.lnkLblAbout.TabStop = True
        Me.lnkLblAbout.Text = "About"
        '
        'lnklblInfo
        '
        Me.lnklblInfo.AutoSize = True
        Me.lnklblInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblInfo.Location = New System.Drawing.Point(13, 441)
        Me.lnklblInfo.Name = "lnklblInfo"
        Me.lnklblInfo.Size = New System.Drawing.Size(73, 16)
        Me.lnklblInfo.TabIndex = 20
        Me.lnklblInfo.TabStop = True
        Me.lnklblInfo.Text = "Information"
        '
        'DishPointerForm
        '
        Me.AcceptButton = Me.btnCalculate
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnClear
        Me.ClientSize = New System.Drawing.Size(513, 463)
        Me.Controls.Add(Me.lnklblInfo)
        Me.Controls.Add(Me.lnkLblAbout)
        Me.Controls.Add(Me.btnHexConv)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gboxDish)
        Me.Controls.Add(Me.btnFloatingPoint)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DishPointerForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dish Alignment Calculator for Satellites"
        Me.gboxDish.ResumeLayout(False)
        Me.gboxDish.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gboxDish As System.Windows.Forms.GroupBox
    Friend WithEvents TargetZTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TargetYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TargetXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OriginZTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OriginYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OriginXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTarget As System.Windows.Forms.Label
    Friend WithEvents lblOrigin As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDis As System.Windows.Forms.TextBox
    Friend WithEvents txtEle As System.Windows.Forms.TextBox
    Friend WithEvents txtAzi As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents btnHexConv As System.Windows.Forms.Button
    Friend WithEvents btnFloatingPoint As System.Windows.Forms.Button
    Friend WithEvents ttipDish As System.Windows.Forms.ToolTip
    Friend WithEvents lnkLblAbout As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblInfo As System.Windows.Forms.LinkLabel

End Class
