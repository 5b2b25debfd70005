<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.pnlQuestion1 = New System.Windows.Forms.Panel()
        Me.btnQuestion1 = New System.Windows.Forms.Button()
        Me.txtQuestion1 = New System.Windows.Forms.TextBox()
        Me.lblQuestion1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pnlQuestion2 = New System.Windows.Forms.Panel()
        Me.btnQuestion2 = New System.Windows.Forms.Button()
        Me.lblQuestion2 = New System.Windows.Forms.Label()
        Me.optAnswer3 = New System.Windows.Forms.RadioButton()
        Me.optAnswer2 = New System.Windows.Forms.RadioButton()
        Me.optAnswer1 = New System.Windows.Forms.RadioButton()
        Me.pnlBrukerPass = New System.Windows.Forms.Panel()
        Me.btnLoggInn = New System.Windows.Forms.Button()
        Me.lblLoginHer = New System.Windows.Forms.Label()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.lblOk = New System.Windows.Forms.Label()
        Me.txtPassord = New System.Windows.Forms.TextBox()
        Me.txtBrukernavn = New System.Windows.Forms.TextBox()
        Me.lblPassord = New System.Windows.Forms.Label()
        Me.lblBrukernavn = New System.Windows.Forms.Label()
        Me.lblBrukerPass = New System.Windows.Forms.Label()
        Me.btnAvslutt = New System.Windows.Forms.Button()
        Me.pnlQuestion1.SuspendLayout()
        Me.pnlQuestion2.SuspendLayout()
        Me.pnlBrukerPass.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlQuestion1
        '
        Me.pnlQuestion1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.pnlQuestion1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlQuestion1.Controls.Add(Me.btnQuestion1)
        Me.pnlQuestion1.Controls.Add(Me.txtQuestion1)
        Me.pnlQuestion1.Controls.Add(Me.lblQuestion1)
        Me.pnlQuestion1.Location = New System.Drawing.Point(12, 12)
        Me.pnlQuestion1.Name = "pnlQuestion1"
        Me.pnlQuestion1.Size = New System.Drawing.Size(250, 101)
        Me.pnlQuestion1.TabIndex = 0
        '
        'btnQuestion1
        '
        Me.btnQuestion1.Location = New System.Drawing.Point(157, 50)
        Me.btnQuestion1.Name = "btnQuestion1"
        Me.btnQuestion1.Size = New System.Drawing.Size(75, 23)
        Me.btnQuestion1.TabIndex = 2
        Me.btnQuestion1.Text = "Sjekk"
        Me.btnQuestion1.UseVisualStyleBackColor = True
        '
        'txtQuestion1
        '
        Me.txtQuestion1.Location = New System.Drawing.Point(21, 52)
        Me.txtQuestion1.Name = "txtQuestion1"
        Me.txtQuestion1.Size = New System.Drawing.Size(100, 20)
        Me.txtQuestion1.TabIndex = 1
        '
        'lblQuestion1
        '
        Me.lblQuestion1.AutoSize = True
        Me.lblQuestion1.Font = New System.Drawing.Font("Bahnschrift", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion1.Location = New System.Drawing.Point(18, 16)
        Me.lblQuestion1.Name = "lblQuestion1"
        Me.lblQuestion1.Size = New System.Drawing.Size(173, 16)
        Me.lblQuestion1.TabIndex = 0
        Me.lblQuestion1.Text = "Hvor mye er 1 U i millimeter?"
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(34, 158)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 100)
        Me.Panel2.TabIndex = 1
        '
        'pnlQuestion2
        '
        Me.pnlQuestion2.BackColor = System.Drawing.SystemColors.Info
        Me.pnlQuestion2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlQuestion2.Controls.Add(Me.btnQuestion2)
        Me.pnlQuestion2.Controls.Add(Me.lblQuestion2)
        Me.pnlQuestion2.Controls.Add(Me.optAnswer3)
        Me.pnlQuestion2.Controls.Add(Me.optAnswer2)
        Me.pnlQuestion2.Controls.Add(Me.optAnswer1)
        Me.pnlQuestion2.Location = New System.Drawing.Point(12, 123)
        Me.pnlQuestion2.Name = "pnlQuestion2"
        Me.pnlQuestion2.Size = New System.Drawing.Size(250, 154)
        Me.pnlQuestion2.TabIndex = 0
        '
        'btnQuestion2
        '
        Me.btnQuestion2.Location = New System.Drawing.Point(158, 107)
        Me.btnQuestion2.Name = "btnQuestion2"
        Me.btnQuestion2.Size = New System.Drawing.Size(75, 23)
        Me.btnQuestion2.TabIndex = 4
        Me.btnQuestion2.Text = "Sjekk"
        Me.btnQuestion2.UseVisualStyleBackColor = True
        '
        'lblQuestion2
        '
        Me.lblQuestion2.AutoSize = True
        Me.lblQuestion2.Font = New System.Drawing.Font("Bahnschrift", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion2.Location = New System.Drawing.Point(19, 27)
        Me.lblQuestion2.Name = "lblQuestion2"
        Me.lblQuestion2.Size = New System.Drawing.Size(164, 16)
        Me.lblQuestion2.TabIndex = 3
        Me.lblQuestion2.Text = "Hvor mange km² er Norge?"
        '
        'optAnswer3
        '
        Me.optAnswer3.AutoSize = True
        Me.optAnswer3.Location = New System.Drawing.Point(22, 110)
        Me.optAnswer3.Name = "optAnswer3"
        Me.optAnswer3.Size = New System.Drawing.Size(84, 17)
        Me.optAnswer3.TabIndex = 2
        Me.optAnswer3.TabStop = True
        Me.optAnswer3.Text = "385 302 km²"
        Me.optAnswer3.UseVisualStyleBackColor = True
        '
        'optAnswer2
        '
        Me.optAnswer2.AutoSize = True
        Me.optAnswer2.Location = New System.Drawing.Point(22, 86)
        Me.optAnswer2.Name = "optAnswer2"
        Me.optAnswer2.Size = New System.Drawing.Size(84, 17)
        Me.optAnswer2.TabIndex = 1
        Me.optAnswer2.TabStop = True
        Me.optAnswer2.Text = "385 180 km²"
        Me.optAnswer2.UseVisualStyleBackColor = True
        '
        'optAnswer1
        '
        Me.optAnswer1.AutoSize = True
        Me.optAnswer1.Location = New System.Drawing.Point(22, 63)
        Me.optAnswer1.Name = "optAnswer1"
        Me.optAnswer1.Size = New System.Drawing.Size(84, 17)
        Me.optAnswer1.TabIndex = 0
        Me.optAnswer1.TabStop = True
        Me.optAnswer1.Text = "385 203 km²"
        Me.optAnswer1.UseVisualStyleBackColor = True
        '
        'pnlBrukerPass
        '
        Me.pnlBrukerPass.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.pnlBrukerPass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBrukerPass.Controls.Add(Me.btnLoggInn)
        Me.pnlBrukerPass.Controls.Add(Me.lblLoginHer)
        Me.pnlBrukerPass.Controls.Add(Me.btnOk)
        Me.pnlBrukerPass.Controls.Add(Me.lblOk)
        Me.pnlBrukerPass.Controls.Add(Me.txtPassord)
        Me.pnlBrukerPass.Controls.Add(Me.txtBrukernavn)
        Me.pnlBrukerPass.Controls.Add(Me.lblPassord)
        Me.pnlBrukerPass.Controls.Add(Me.lblBrukernavn)
        Me.pnlBrukerPass.Controls.Add(Me.lblBrukerPass)
        Me.pnlBrukerPass.Location = New System.Drawing.Point(12, 288)
        Me.pnlBrukerPass.Name = "pnlBrukerPass"
        Me.pnlBrukerPass.Size = New System.Drawing.Size(250, 219)
        Me.pnlBrukerPass.TabIndex = 2
        '
        'btnLoggInn
        '
        Me.btnLoggInn.Location = New System.Drawing.Point(158, 185)
        Me.btnLoggInn.Name = "btnLoggInn"
        Me.btnLoggInn.Size = New System.Drawing.Size(75, 23)
        Me.btnLoggInn.TabIndex = 8
        Me.btnLoggInn.Text = "Logg Inn"
        Me.btnLoggInn.UseVisualStyleBackColor = True
        '
        'lblLoginHer
        '
        Me.lblLoginHer.AutoSize = True
        Me.lblLoginHer.Location = New System.Drawing.Point(19, 190)
        Me.lblLoginHer.Name = "lblLoginHer"
        Me.lblLoginHer.Size = New System.Drawing.Size(81, 13)
        Me.lblLoginHer.TabIndex = 7
        Me.lblLoginHer.Text = "Logg inn her -->"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(201, 146)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(32, 23)
        Me.btnOk.TabIndex = 6
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'lblOk
        '
        Me.lblOk.Location = New System.Drawing.Point(19, 146)
        Me.lblOk.Name = "lblOk"
        Me.lblOk.Size = New System.Drawing.Size(121, 31)
        Me.lblOk.TabIndex = 5
        Me.lblOk.Text = "Trykk OK for å lagre Brukernavn og Passord"
        '
        'txtPassord
        '
        Me.txtPassord.Location = New System.Drawing.Point(86, 106)
        Me.txtPassord.Name = "txtPassord"
        Me.txtPassord.Size = New System.Drawing.Size(100, 20)
        Me.txtPassord.TabIndex = 4
        '
        'txtBrukernavn
        '
        Me.txtBrukernavn.Location = New System.Drawing.Point(86, 74)
        Me.txtBrukernavn.Name = "txtBrukernavn"
        Me.txtBrukernavn.Size = New System.Drawing.Size(100, 20)
        Me.txtBrukernavn.TabIndex = 3
        '
        'lblPassord
        '
        Me.lblPassord.AutoSize = True
        Me.lblPassord.Location = New System.Drawing.Point(19, 109)
        Me.lblPassord.Name = "lblPassord"
        Me.lblPassord.Size = New System.Drawing.Size(45, 13)
        Me.lblPassord.TabIndex = 2
        Me.lblPassord.Text = "Passord"
        '
        'lblBrukernavn
        '
        Me.lblBrukernavn.AutoSize = True
        Me.lblBrukernavn.Location = New System.Drawing.Point(19, 77)
        Me.lblBrukernavn.Name = "lblBrukernavn"
        Me.lblBrukernavn.Size = New System.Drawing.Size(62, 13)
        Me.lblBrukernavn.TabIndex = 1
        Me.lblBrukernavn.Text = "Brukernavn"
        '
        'lblBrukerPass
        '
        Me.lblBrukerPass.AutoSize = True
        Me.lblBrukerPass.Font = New System.Drawing.Font("Bahnschrift", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrukerPass.Location = New System.Drawing.Point(19, 28)
        Me.lblBrukerPass.Name = "lblBrukerPass"
        Me.lblBrukerPass.Size = New System.Drawing.Size(183, 16)
        Me.lblBrukerPass.TabIndex = 0
        Me.lblBrukerPass.Text = "Lag et Brukernavn og Passord"
        '
        'btnAvslutt
        '
        Me.btnAvslutt.Location = New System.Drawing.Point(187, 515)
        Me.btnAvslutt.Name = "btnAvslutt"
        Me.btnAvslutt.Size = New System.Drawing.Size(75, 23)
        Me.btnAvslutt.TabIndex = 3
        Me.btnAvslutt.Text = "Avslutt"
        Me.btnAvslutt.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(274, 546)
        Me.Controls.Add(Me.pnlQuestion2)
        Me.Controls.Add(Me.btnAvslutt)
        Me.Controls.Add(Me.pnlBrukerPass)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pnlQuestion1)
        Me.Name = "Form1"
        Me.Text = "Testutgave_2022"
        Me.pnlQuestion1.ResumeLayout(False)
        Me.pnlQuestion1.PerformLayout()
        Me.pnlQuestion2.ResumeLayout(False)
        Me.pnlQuestion2.PerformLayout()
        Me.pnlBrukerPass.ResumeLayout(False)
        Me.pnlBrukerPass.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlQuestion1 As Panel
    Friend WithEvents lblQuestion1 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents pnlQuestion2 As Panel
    Friend WithEvents optAnswer3 As RadioButton
    Friend WithEvents optAnswer2 As RadioButton
    Friend WithEvents optAnswer1 As RadioButton
    Friend WithEvents pnlBrukerPass As Panel
    Friend WithEvents btnAvslutt As Button
    Friend WithEvents btnQuestion2 As Button
    Friend WithEvents lblQuestion2 As Label
    Friend WithEvents btnQuestion1 As Button
    Friend WithEvents txtQuestion1 As TextBox
    Friend WithEvents btnLoggInn As Button
    Friend WithEvents lblLoginHer As Label
    Friend WithEvents btnOk As Button
    Friend WithEvents lblOk As Label
    Friend WithEvents txtPassord As TextBox
    Friend WithEvents txtBrukernavn As TextBox
    Friend WithEvents lblPassord As Label
    Friend WithEvents lblBrukernavn As Label
    Friend WithEvents lblBrukerPass As Label
End Class
