<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAllerHelligste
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
        Me.lblAllerHelligste = New System.Windows.Forms.Label()
        Me.btnTilbake = New System.Windows.Forms.Button()
        Me.btnAvslutt = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'lblAllerHelligste
        '
        Me.lblAllerHelligste.AutoSize = True
        Me.lblAllerHelligste.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.lblAllerHelligste.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAllerHelligste.Location = New System.Drawing.Point(57, 47)
        Me.lblAllerHelligste.Name = "lblAllerHelligste"
        Me.lblAllerHelligste.Size = New System.Drawing.Size(245, 15)
        Me.lblAllerHelligste.TabIndex = 0
        Me.lblAllerHelligste.Text = "Gratulerer! Du er nå kommet inn i det aller helligste"
        '
        'btnTilbake
        '
        Me.btnTilbake.BackColor = System.Drawing.SystemColors.Control
        Me.btnTilbake.Location = New System.Drawing.Point(89, 105)
        Me.btnTilbake.Name = "btnTilbake"
        Me.btnTilbake.Size = New System.Drawing.Size(75, 23)
        Me.btnTilbake.TabIndex = 1
        Me.btnTilbake.Text = "Tilbake"
        Me.btnTilbake.UseVisualStyleBackColor = False
        '
        'btnAvslutt
        '
        Me.btnAvslutt.BackColor = System.Drawing.SystemColors.Control
        Me.btnAvslutt.Location = New System.Drawing.Point(181, 105)
        Me.btnAvslutt.Name = "btnAvslutt"
        Me.btnAvslutt.Size = New System.Drawing.Size(75, 23)
        Me.btnAvslutt.TabIndex = 2
        Me.btnAvslutt.Text = "Avslutt"
        Me.btnAvslutt.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(330, 154)
        Me.Panel1.TabIndex = 3
        '
        'frmAllerHelligste
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 178)
        Me.Controls.Add(Me.btnAvslutt)
        Me.Controls.Add(Me.btnTilbake)
        Me.Controls.Add(Me.lblAllerHelligste)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmAllerHelligste"
        Me.Text = "Aller Helligste"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblAllerHelligste As System.Windows.Forms.Label
    Friend WithEvents btnTilbake As System.Windows.Forms.Button
    Friend WithEvents btnAvslutt As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
