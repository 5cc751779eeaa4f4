<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VyberJazyka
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VyberJazyka))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.czechButton = New System.Windows.Forms.Button()
        Me.englishButton = New System.Windows.Forms.Button()
        Me.lblVyberJazykaUvod = New System.Windows.Forms.Label()
        Me.lblVyberJazykaUvodVitejte = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 8.1!)
        Me.Label1.Location = New System.Drawing.Point(12, 204)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "First," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "select your language:"
        '
        'czechButton
        '
        Me.czechButton.BackColor = System.Drawing.SystemColors.Control
        Me.czechButton.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.czechButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.czechButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.czechButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.czechButton.Font = New System.Drawing.Font("Corbel", 9.0!)
        Me.czechButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.czechButton.Location = New System.Drawing.Point(19, 251)
        Me.czechButton.Name = "czechButton"
        Me.czechButton.Size = New System.Drawing.Size(75, 23)
        Me.czechButton.TabIndex = 1
        Me.czechButton.Text = "Čeština"
        Me.czechButton.UseVisualStyleBackColor = False
        '
        'englishButton
        '
        Me.englishButton.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.englishButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.englishButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.englishButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.englishButton.Font = New System.Drawing.Font("Corbel", 9.0!)
        Me.englishButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.englishButton.Location = New System.Drawing.Point(19, 280)
        Me.englishButton.Name = "englishButton"
        Me.englishButton.Size = New System.Drawing.Size(75, 23)
        Me.englishButton.TabIndex = 1
        Me.englishButton.Text = "English"
        Me.englishButton.UseVisualStyleBackColor = True
        '
        'lblVyberJazykaUvod
        '
        Me.lblVyberJazykaUvod.AutoSize = True
        Me.lblVyberJazykaUvod.BackColor = System.Drawing.Color.Transparent
        Me.lblVyberJazykaUvod.Font = New System.Drawing.Font("Trebuchet MS", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVyberJazykaUvod.ForeColor = System.Drawing.Color.Lime
        Me.lblVyberJazykaUvod.Location = New System.Drawing.Point(13, 36)
        Me.lblVyberJazykaUvod.Name = "lblVyberJazykaUvod"
        Me.lblVyberJazykaUvod.Size = New System.Drawing.Size(257, 35)
        Me.lblVyberJazykaUvod.TabIndex = 2
        Me.lblVyberJazykaUvod.Text = "Photo Organizer Pro"
        '
        'lblVyberJazykaUvodVitejte
        '
        Me.lblVyberJazykaUvodVitejte.AutoSize = True
        Me.lblVyberJazykaUvodVitejte.BackColor = System.Drawing.Color.Transparent
        Me.lblVyberJazykaUvodVitejte.Font = New System.Drawing.Font("Trebuchet MS", 10.1!)
        Me.lblVyberJazykaUvodVitejte.ForeColor = System.Drawing.Color.Green
        Me.lblVyberJazykaUvodVitejte.Location = New System.Drawing.Point(16, 18)
        Me.lblVyberJazykaUvodVitejte.Name = "lblVyberJazykaUvodVitejte"
        Me.lblVyberJazykaUvodVitejte.Size = New System.Drawing.Size(80, 18)
        Me.lblVyberJazykaUvodVitejte.TabIndex = 3
        Me.lblVyberJazykaUvodVitejte.Text = "Welcome in"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 8.1!)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label2.Location = New System.Drawing.Point(22, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(210, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "— a free tool for sorting images by date."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 8.1!)
        Me.Label3.Location = New System.Drawing.Point(12, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(274, 48)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "To sort the photos, create two folders." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "One full with photos for sorting," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a second one empty, where will the" &
    " images be sorted."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 6.1!)
        Me.Label4.Location = New System.Drawing.Point(156, 206)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(157, 30)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "(can be changed in the settings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "by clicking the right mouse button)"
        '
        'VyberJazyka
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(325, 316)
        Me.Controls.Add(Me.lblVyberJazykaUvodVitejte)
        Me.Controls.Add(Me.lblVyberJazykaUvod)
        Me.Controls.Add(Me.englishButton)
        Me.Controls.Add(Me.czechButton)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "VyberJazyka"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Photo Organizer Pro"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents czechButton As Button
    Friend WithEvents englishButton As Button
    Friend WithEvents lblVyberJazykaUvod As Label
    Friend WithEvents lblVyberJazykaUvodVitejte As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
End Class
