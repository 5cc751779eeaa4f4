<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class info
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(info))
        Me.text1 = New System.Windows.Forms.Label()
        Me.text2 = New System.Windows.Forms.Label()
        Me.text3 = New System.Windows.Forms.Label()
        Me.text4 = New System.Windows.Forms.Label()
        Me.text6 = New System.Windows.Forms.Label()
        Me.jazykNabidka = New System.Windows.Forms.ComboBox()
        Me.jazykNastavitBtn = New System.Windows.Forms.Button()
        Me.text5 = New System.Windows.Forms.Label()
        Me.chTriditPodslozky = New System.Windows.Forms.CheckBox()
        Me.text9 = New System.Windows.Forms.Label()
        Me.NumericMonthsRadio = New System.Windows.Forms.RadioButton()
        Me.SystemLanguageRadio = New System.Windows.Forms.RadioButton()
        Me.ProgramLanguageRadio = New System.Windows.Forms.RadioButton()
        Me.text7 = New System.Windows.Forms.Label()
        Me.nazevSouboruNabidka = New System.Windows.Forms.ComboBox()
        Me.chDuplicates = New System.Windows.Forms.CheckBox()
        Me.textURL = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'text1
        '
        Me.text1.AutoSize = True
        Me.text1.BackColor = System.Drawing.Color.Transparent
        Me.text1.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.text1.ForeColor = System.Drawing.Color.Blue
        Me.text1.Location = New System.Drawing.Point(13, 13)
        Me.text1.Name = "text1"
        Me.text1.Size = New System.Drawing.Size(44, 21)
        Me.text1.TabIndex = 0
        Me.text1.Text = "text1"
        '
        'text2
        '
        Me.text2.AutoSize = True
        Me.text2.BackColor = System.Drawing.Color.Transparent
        Me.text2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.text2.ForeColor = System.Drawing.Color.Blue
        Me.text2.Location = New System.Drawing.Point(14, 34)
        Me.text2.Name = "text2"
        Me.text2.Size = New System.Drawing.Size(32, 15)
        Me.text2.TabIndex = 1
        Me.text2.Text = "text2"
        '
        'text3
        '
        Me.text3.AutoSize = True
        Me.text3.BackColor = System.Drawing.Color.Transparent
        Me.text3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.text3.ForeColor = System.Drawing.Color.Blue
        Me.text3.Location = New System.Drawing.Point(14, 49)
        Me.text3.Name = "text3"
        Me.text3.Size = New System.Drawing.Size(32, 15)
        Me.text3.TabIndex = 2
        Me.text3.Text = "text3"
        '
        'text4
        '
        Me.text4.AutoSize = True
        Me.text4.BackColor = System.Drawing.Color.Transparent
        Me.text4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.text4.ForeColor = System.Drawing.Color.Blue
        Me.text4.Location = New System.Drawing.Point(14, 64)
        Me.text4.Name = "text4"
        Me.text4.Size = New System.Drawing.Size(32, 15)
        Me.text4.TabIndex = 3
        Me.text4.Text = "text4"
        '
        'text6
        '
        Me.text6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.text6.AutoSize = True
        Me.text6.BackColor = System.Drawing.Color.Transparent
        Me.text6.Cursor = System.Windows.Forms.Cursors.Default
        Me.text6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.text6.ForeColor = System.Drawing.Color.Blue
        Me.text6.Location = New System.Drawing.Point(12, 364)
        Me.text6.Name = "text6"
        Me.text6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.text6.Size = New System.Drawing.Size(37, 15)
        Me.text6.TabIndex = 13
        Me.text6.Text = "Jazyk:"
        Me.text6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'jazykNabidka
        '
        Me.jazykNabidka.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.jazykNabidka.Font = New System.Drawing.Font("Corbel", 9.0!)
        Me.jazykNabidka.ForeColor = System.Drawing.Color.Lime
        Me.jazykNabidka.FormattingEnabled = True
        Me.jazykNabidka.Items.AddRange(New Object() {"Čeština", "English", "<none>"})
        Me.jazykNabidka.Location = New System.Drawing.Point(80, 362)
        Me.jazykNabidka.Name = "jazykNabidka"
        Me.jazykNabidka.Size = New System.Drawing.Size(134, 22)
        Me.jazykNabidka.TabIndex = 14
        '
        'jazykNastavitBtn
        '
        Me.jazykNastavitBtn.BackColor = System.Drawing.Color.Transparent
        Me.jazykNastavitBtn.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.jazykNastavitBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.jazykNastavitBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.jazykNastavitBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.jazykNastavitBtn.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.jazykNastavitBtn.ForeColor = System.Drawing.Color.Blue
        Me.jazykNastavitBtn.Location = New System.Drawing.Point(220, 362)
        Me.jazykNastavitBtn.Name = "jazykNastavitBtn"
        Me.jazykNastavitBtn.Size = New System.Drawing.Size(75, 22)
        Me.jazykNastavitBtn.TabIndex = 15
        Me.jazykNastavitBtn.Text = "Nastavit"
        Me.jazykNastavitBtn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.jazykNastavitBtn.UseVisualStyleBackColor = False
        '
        'text5
        '
        Me.text5.AutoSize = True
        Me.text5.BackColor = System.Drawing.Color.Transparent
        Me.text5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.text5.ForeColor = System.Drawing.Color.Blue
        Me.text5.Location = New System.Drawing.Point(14, 79)
        Me.text5.Name = "text5"
        Me.text5.Size = New System.Drawing.Size(32, 15)
        Me.text5.TabIndex = 4
        Me.text5.Text = "text5"
        '
        'chTriditPodslozky
        '
        Me.chTriditPodslozky.AutoSize = True
        Me.chTriditPodslozky.BackColor = System.Drawing.Color.Transparent
        Me.chTriditPodslozky.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.chTriditPodslozky.ForeColor = System.Drawing.Color.Blue
        Me.chTriditPodslozky.Location = New System.Drawing.Point(12, 310)
        Me.chTriditPodslozky.Name = "chTriditPodslozky"
        Me.chTriditPodslozky.Size = New System.Drawing.Size(185, 19)
        Me.chTriditPodslozky.TabIndex = 11
        Me.chTriditPodslozky.Text = "Zahrnout podsložky při třídění"
        Me.chTriditPodslozky.UseVisualStyleBackColor = False
        '
        'text9
        '
        Me.text9.AutoSize = True
        Me.text9.BackColor = System.Drawing.Color.Transparent
        Me.text9.Cursor = System.Windows.Forms.Cursors.Default
        Me.text9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.text9.ForeColor = System.Drawing.Color.Blue
        Me.text9.Location = New System.Drawing.Point(12, 220)
        Me.text9.Name = "text9"
        Me.text9.Size = New System.Drawing.Size(83, 15)
        Me.text9.TabIndex = 7
        Me.text9.Text = "Názvy měsíců:"
        Me.text9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericMonthsRadio
        '
        Me.NumericMonthsRadio.AutoSize = True
        Me.NumericMonthsRadio.BackColor = System.Drawing.Color.Transparent
        Me.NumericMonthsRadio.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.NumericMonthsRadio.ForeColor = System.Drawing.Color.Blue
        Me.NumericMonthsRadio.Location = New System.Drawing.Point(17, 238)
        Me.NumericMonthsRadio.Name = "NumericMonthsRadio"
        Me.NumericMonthsRadio.Size = New System.Drawing.Size(62, 17)
        Me.NumericMonthsRadio.TabIndex = 8
        Me.NumericMonthsRadio.TabStop = True
        Me.NumericMonthsRadio.Text = "Číselně"
        Me.NumericMonthsRadio.UseVisualStyleBackColor = False
        '
        'SystemLanguageRadio
        '
        Me.SystemLanguageRadio.AutoSize = True
        Me.SystemLanguageRadio.BackColor = System.Drawing.Color.Transparent
        Me.SystemLanguageRadio.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.SystemLanguageRadio.ForeColor = System.Drawing.Color.Blue
        Me.SystemLanguageRadio.Location = New System.Drawing.Point(17, 261)
        Me.SystemLanguageRadio.Name = "SystemLanguageRadio"
        Me.SystemLanguageRadio.Size = New System.Drawing.Size(120, 17)
        Me.SystemLanguageRadio.TabIndex = 9
        Me.SystemLanguageRadio.TabStop = True
        Me.SystemLanguageRadio.Text = "Dle jazyka systému"
        Me.SystemLanguageRadio.UseVisualStyleBackColor = False
        '
        'ProgramLanguageRadio
        '
        Me.ProgramLanguageRadio.AutoSize = True
        Me.ProgramLanguageRadio.BackColor = System.Drawing.Color.Transparent
        Me.ProgramLanguageRadio.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ProgramLanguageRadio.ForeColor = System.Drawing.Color.Blue
        Me.ProgramLanguageRadio.Location = New System.Drawing.Point(17, 284)
        Me.ProgramLanguageRadio.Name = "ProgramLanguageRadio"
        Me.ProgramLanguageRadio.Size = New System.Drawing.Size(130, 17)
        Me.ProgramLanguageRadio.TabIndex = 10
        Me.ProgramLanguageRadio.TabStop = True
        Me.ProgramLanguageRadio.Text = "Dle jazyka programu"
        Me.ProgramLanguageRadio.UseVisualStyleBackColor = False
        '
        'text7
        '
        Me.text7.AutoSize = True
        Me.text7.BackColor = System.Drawing.Color.Transparent
        Me.text7.Cursor = System.Windows.Forms.Cursors.Default
        Me.text7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.text7.ForeColor = System.Drawing.Color.Blue
        Me.text7.Location = New System.Drawing.Point(9, 167)
        Me.text7.Name = "text7"
        Me.text7.Size = New System.Drawing.Size(89, 15)
        Me.text7.TabIndex = 5
        Me.text7.Text = "Název souboru:"
        Me.text7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nazevSouboruNabidka
        '
        Me.nazevSouboruNabidka.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.nazevSouboruNabidka.Font = New System.Drawing.Font("Corbel", 9.0!)
        Me.nazevSouboruNabidka.ForeColor = System.Drawing.Color.Lime
        Me.nazevSouboruNabidka.FormattingEnabled = True
        Me.nazevSouboruNabidka.Items.AddRange(New Object() {"Originální", "den-hodina-minuta", "den-hodina-minuta-sekunda", "denHodinaMinutaSekunda", "Číslo", "den-měsíc-rok hodina-minuta-sekunda"})
        Me.nazevSouboruNabidka.Location = New System.Drawing.Point(12, 185)
        Me.nazevSouboruNabidka.Name = "nazevSouboruNabidka"
        Me.nazevSouboruNabidka.Size = New System.Drawing.Size(134, 22)
        Me.nazevSouboruNabidka.TabIndex = 6
        '
        'chDuplicates
        '
        Me.chDuplicates.AutoSize = True
        Me.chDuplicates.BackColor = System.Drawing.Color.Transparent
        Me.chDuplicates.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.chDuplicates.ForeColor = System.Drawing.Color.Blue
        Me.chDuplicates.Location = New System.Drawing.Point(12, 335)
        Me.chDuplicates.Name = "chDuplicates"
        Me.chDuplicates.Size = New System.Drawing.Size(198, 19)
        Me.chDuplicates.TabIndex = 12
        Me.chDuplicates.Text = "Duplicitní fotografie nekopírovat"
        Me.chDuplicates.UseVisualStyleBackColor = False
        '
        'textURL
        '
        Me.textURL.AutoSize = True
        Me.textURL.BackColor = System.Drawing.Color.Transparent
        Me.textURL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.textURL.ForeColor = System.Drawing.Color.Blue
        Me.textURL.Location = New System.Drawing.Point(14, 94)
        Me.textURL.Name = "textURL"
        Me.textURL.Size = New System.Drawing.Size(93, 15)
        Me.textURL.TabIndex = 4
        Me.textURL.Text = "author.example"
        '
        'info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(584, 391)
        Me.Controls.Add(Me.ProgramLanguageRadio)
        Me.Controls.Add(Me.SystemLanguageRadio)
        Me.Controls.Add(Me.NumericMonthsRadio)
        Me.Controls.Add(Me.chDuplicates)
        Me.Controls.Add(Me.chTriditPodslozky)
        Me.Controls.Add(Me.jazykNastavitBtn)
        Me.Controls.Add(Me.nazevSouboruNabidka)
        Me.Controls.Add(Me.jazykNabidka)
        Me.Controls.Add(Me.text7)
        Me.Controls.Add(Me.text9)
        Me.Controls.Add(Me.text6)
        Me.Controls.Add(Me.textURL)
        Me.Controls.Add(Me.text5)
        Me.Controls.Add(Me.text4)
        Me.Controls.Add(Me.text3)
        Me.Controls.Add(Me.text2)
        Me.Controls.Add(Me.text1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "info"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "info"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents text1 As Label
    Friend WithEvents text2 As Label
    Friend WithEvents text3 As Label
    Friend WithEvents text4 As Label
    Friend WithEvents text6 As Label
    Friend WithEvents jazykNabidka As ComboBox
    Friend WithEvents jazykNastavitBtn As Button
    Friend WithEvents text5 As Label
    Friend WithEvents chTriditPodslozky As CheckBox
    Friend WithEvents text9 As Label
    Friend WithEvents NumericMonthsRadio As RadioButton
    Friend WithEvents SystemLanguageRadio As RadioButton
    Friend WithEvents ProgramLanguageRadio As RadioButton
    Friend WithEvents text7 As Label
    Friend WithEvents nazevSouboruNabidka As ComboBox
    Friend WithEvents chDuplicates As CheckBox
    Friend WithEvents textURL As Label
End Class
