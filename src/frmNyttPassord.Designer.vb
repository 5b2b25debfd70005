<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNyttPassord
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
        Me.lblBrukerPass = New System.Windows.Forms.Label()
        Me.lblNyttBrukernavn = New System.Windows.Forms.Label()
        Me.lblNyttPassord = New System.Windows.Forms.Label()
        Me.txtNyttBrukernavn = New System.Windows.Forms.TextBox()
        Me.txtNyttPassord = New System.Windows.Forms.TextBox()
        Me.btnLoggInn = New System.Windows.Forms.Button()
        Me.btnTilbake = New System.Windows.Forms.Button()
        Me.btnAvslutt = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblBrukerPass
        '
        Me.lblBrukerPass.AutoSize = True
        Me.lblBrukerPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrukerPass.Location = New System.Drawing.Point(27, 29)
        Me.lblBrukerPass.Name = "lblBrukerPass"
        Me.lblBrukerPass.Size = New System.Drawing.Size(185, 13)
        Me.lblBrukerPass.TabIndex = 0
        Me.lblBrukerPass.Text = "Logg inn med Brukernavn og Passord"
        '
        'lblNyttBrukernavn
        '
        Me.lblNyttBrukernavn.AutoSize = True
        Me.lblNyttBrukernavn.Location = New System.Drawing.Point(27, 70)
        Me.lblNyttBrukernavn.Name = "lblNyttBrukernavn"
        Me.lblNyttBrukernavn.Size = New System.Drawing.Size(62, 13)
        Me.lblNyttBrukernavn.TabIndex = 1
        Me.lblNyttBrukernavn.Text = "Brukernavn"
        '
        'lblNyttPassord
        '
        Me.lblNyttPassord.AutoSize = True
        Me.lblNyttPassord.Location = New System.Drawing.Point(27, 108)
        Me.lblNyttPassord.Name = "lblNyttPassord"
        Me.lblNyttPassord.Size = New System.Drawing.Size(45, 13)
        Me.lblNyttPassord.TabIndex = 2
        Me.lblNyttPassord.Text = "Passord"
        '
        'txtNyttBrukernavn
        '
        Me.txtNyttBrukernavn.Location = New System.Drawing.Point(112, 67)
        Me.txtNyttBrukernavn.Name = "txtNyttBrukernavn"
        Me.txtNyttBrukernavn.Size = New System.Drawing.Size(100, 20)
        Me.txtNyttBrukernavn.TabIndex = 3
        '
        'txtNyttPassord
        '
        Me.txtNyttPassord.Location = New System.Drawing.Point(112, 105)
        Me.txtNyttPassord.Name = "txtNyttPassord"
        Me.txtNyttPassord.Size = New System.Drawing.Size(100, 20)
        Me.txtNyttPassord.TabIndex = 4
        '
        'btnLoggInn
        '
        Me.btnLoggInn.Location = New System.Drawing.Point(137, 144)
        Me.btnLoggInn.Name = "btnLoggInn"
        Me.btnLoggInn.Size = New System.Drawing.Size(75, 23)
        Me.btnLoggInn.TabIndex = 5
        Me.btnLoggInn.Text = "Logg Inn"
        Me.btnLoggInn.UseVisualStyleBackColor = True
        '
        'btnTilbake
        '
        Me.btnTilbake.Location = New System.Drawing.Point(18, 220)
        Me.btnTilbake.Name = "btnTilbake"
        Me.btnTilbake.Size = New System.Drawing.Size(75, 23)
        Me.btnTilbake.TabIndex = 6
        Me.btnTilbake.Text = "Tilbake"
        Me.btnTilbake.UseVisualStyleBackColor = True
        '
        'btnAvslutt
        '
        Me.btnAvslutt.Location = New System.Drawing.Point(125, 220)
        Me.btnAvslutt.Name = "btnAvslutt"
        Me.btnAvslutt.Size = New System.Drawing.Size(75, 23)
        Me.btnAvslutt.TabIndex = 7
        Me.btnAvslutt.Text = "Avslutt"
        Me.btnAvslutt.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.btnTilbake)
        Me.Panel1.Controls.Add(Me.btnAvslutt)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(225, 251)
        Me.Panel1.TabIndex = 8
        '
        'frmNyttPassord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(249, 275)
        Me.Controls.Add(Me.btnLoggInn)
        Me.Controls.Add(Me.txtNyttPassord)
        Me.Controls.Add(Me.txtNyttBrukernavn)
        Me.Controls.Add(Me.lblNyttPassord)
        Me.Controls.Add(Me.lblNyttBrukernavn)
        Me.Controls.Add(Me.lblBrukerPass)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmNyttPassord"
        Me.Text = "Logg Inn"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblBrukerPass As Label
    Friend WithEvents lblNyttBrukernavn As Label
    Friend WithEvents lblNyttPassord As Label
    Friend WithEvents txtNyttBrukernavn As TextBox
    Friend WithEvents txtNyttPassord As TextBox
    Friend WithEvents btnLoggInn As Button
    Friend WithEvents btnTilbake As Button
    Friend WithEvents btnAvslutt As Button
    Friend WithEvents Panel1 As Panel
End Class
