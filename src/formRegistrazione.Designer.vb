<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formRegistrazione
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCodice = New System.Windows.Forms.Label()
        Me.txtCodice = New System.Windows.Forms.TextBox()
        Me.cmdRegistra = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblCodice
        '
        Me.lblCodice.AutoSize = True
        Me.lblCodice.Location = New System.Drawing.Point(12, 20)
        Me.lblCodice.Name = "lblCodice"
        Me.lblCodice.Size = New System.Drawing.Size(160, 13)
        Me.lblCodice.TabIndex = 0
        Me.lblCodice.Text = "Inserire il codice di registrazione:"
        '
        'txtCodice
        '
        Me.txtCodice.Location = New System.Drawing.Point(12, 44)
        Me.txtCodice.Name = "txtCodice"
        Me.txtCodice.Size = New System.Drawing.Size(300, 20)
        Me.txtCodice.TabIndex = 1
        '
        'cmdRegistra
        '
        Me.cmdRegistra.Location = New System.Drawing.Point(122, 80)
        Me.cmdRegistra.Name = "cmdRegistra"
        Me.cmdRegistra.Size = New System.Drawing.Size(81, 32)
        Me.cmdRegistra.TabIndex = 2
        Me.cmdRegistra.Text = "Registra"
        Me.cmdRegistra.UseVisualStyleBackColor = True
        '
        'formRegistrazione
        '
        Me.AcceptButton = Me.cmdRegistra
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(324, 128)
        Me.Controls.Add(Me.lblCodice)
        Me.Controls.Add(Me.txtCodice)
        Me.Controls.Add(Me.cmdRegistra)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formRegistrazione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registrazione"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCodice As System.Windows.Forms.Label
    Friend WithEvents txtCodice As System.Windows.Forms.TextBox
    Friend WithEvents cmdRegistra As System.Windows.Forms.Button
End Class
