<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBit))
        Me.gbDirecciones = New System.Windows.Forms.GroupBox()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.picAddress = New System.Windows.Forms.PictureBox()
        Me.ttBit = New System.Windows.Forms.ToolTip(Me.components)
        Me.gbDirecciones.SuspendLayout()
        CType(Me.picAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbDirecciones
        '
        Me.gbDirecciones.Controls.Add(Me.btnCopy)
        Me.gbDirecciones.Controls.Add(Me.btnOk)
        Me.gbDirecciones.Controls.Add(Me.txtAddress)
        Me.gbDirecciones.Controls.Add(Me.picAddress)
        Me.gbDirecciones.Location = New System.Drawing.Point(4, 1)
        Me.gbDirecciones.Name = "gbDirecciones"
        Me.gbDirecciones.Size = New System.Drawing.Size(320, 394)
        Me.gbDirecciones.TabIndex = 0
        Me.gbDirecciones.TabStop = False
        '
        'btnCopy
        '
        Me.btnCopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopy.Font = New System.Drawing.Font("Wingdings", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnCopy.Location = New System.Drawing.Point(10, 348)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(70, 40)
        Me.btnCopy.TabIndex = 15
        Me.btnCopy.Text = "4"
        Me.ttBit.SetToolTip(Me.btnCopy, "Copiar")
        Me.btnCopy.UseVisualStyleBackColor = False
        '
        'btnOk
        '
        Me.btnOk.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Font = New System.Drawing.Font("Webdings", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnOk.Location = New System.Drawing.Point(240, 348)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(70, 40)
        Me.btnOk.TabIndex = 14
        Me.btnOk.Text = "a"
        Me.ttBit.SetToolTip(Me.btnOk, "Aceptar")
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'txtAddress
        '
        Me.txtAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAddress.Font = New System.Drawing.Font("Lucida Console", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress.Location = New System.Drawing.Point(3, 320)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.ReadOnly = True
        Me.txtAddress.Size = New System.Drawing.Size(313, 22)
        Me.txtAddress.TabIndex = 3
        Me.txtAddress.Text = "1ExampleDonationAddressForDemoUse"
        Me.txtAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ttBit.SetToolTip(Me.txtAddress, "Direccion Publica Bitcoin")
        '
        'picAddress
        '
        Me.picAddress.Image = CType(resources.GetObject("picAddress.Image"), System.Drawing.Image)
        Me.picAddress.Location = New System.Drawing.Point(10, 14)
        Me.picAddress.Name = "picAddress"
        Me.picAddress.Size = New System.Drawing.Size(300, 300)
        Me.picAddress.TabIndex = 2
        Me.picAddress.TabStop = False
        '
        'ttBit
        '
        Me.ttBit.AutomaticDelay = 0
        Me.ttBit.AutoPopDelay = 5000
        Me.ttBit.InitialDelay = 0
        Me.ttBit.IsBalloon = True
        Me.ttBit.ReshowDelay = 100
        '
        'frmBit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(327, 404)
        Me.Controls.Add(Me.gbDirecciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Bitcoin Donation"
        Me.gbDirecciones.ResumeLayout(False)
        Me.gbDirecciones.PerformLayout()
        CType(Me.picAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbDirecciones As System.Windows.Forms.GroupBox
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents picAddress As System.Windows.Forms.PictureBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents ttBit As System.Windows.Forms.ToolTip
    Friend WithEvents btnCopy As System.Windows.Forms.Button
End Class
