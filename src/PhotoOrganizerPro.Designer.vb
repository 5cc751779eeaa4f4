<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PhotoOrganizerPro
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PhotoOrganizerPro))
        Me.RoztriditFotkyBtn = New System.Windows.Forms.Button()
        Me.SlozkaSfotkamiDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.CilovaSlozkaDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.VybratSlozkuSfotkamiBtn = New System.Windows.Forms.Button()
        Me.VybratCilovouSlozkuBtn = New System.Windows.Forms.Button()
        Me.TextBoxVybratSlozkuSfotkami = New System.Windows.Forms.TextBox()
        Me.TextBoxVybratCilovouSlozku = New System.Windows.Forms.TextBox()
        Me.TextBoxInfo = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.BackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.NelzeRoztridit = New System.Windows.Forms.ListBox()
        Me.SeznamRoztridenych = New System.Windows.Forms.ListBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.HlavniNabidka = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.VycistitTextovaPoleMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.InfoAnastaveniMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.HlavniNabidka.SuspendLayout()
        Me.SuspendLayout()
        '
        'RoztriditFotkyBtn
        '
        Me.RoztriditFotkyBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RoztriditFotkyBtn.FlatAppearance.BorderSize = 0
        Me.RoztriditFotkyBtn.Location = New System.Drawing.Point(3, 63)
        Me.RoztriditFotkyBtn.Name = "RoztriditFotkyBtn"
        Me.RoztriditFotkyBtn.Size = New System.Drawing.Size(282, 23)
        Me.RoztriditFotkyBtn.TabIndex = 3
        Me.RoztriditFotkyBtn.Text = "Roztřídit fotky"
        '
        'SlozkaSfotkamiDialog
        '
        Me.SlozkaSfotkamiDialog.Description = "Vyberte složku s fotkami, které chcete roztřídit. Fotky v podsložkách nebudou ro" &
    "ztřízeny."
        Me.SlozkaSfotkamiDialog.ShowNewFolderButton = False
        '
        'CilovaSlozkaDialog
        '
        Me.CilovaSlozkaDialog.Description = "Vyberte složku, do které se mají roztřídit vybrané fotky."
        '
        'VybratSlozkuSfotkamiBtn
        '
        Me.VybratSlozkuSfotkamiBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VybratSlozkuSfotkamiBtn.Location = New System.Drawing.Point(3, 3)
        Me.VybratSlozkuSfotkamiBtn.Name = "VybratSlozkuSfotkamiBtn"
        Me.VybratSlozkuSfotkamiBtn.Size = New System.Drawing.Size(282, 23)
        Me.VybratSlozkuSfotkamiBtn.TabIndex = 1
        Me.VybratSlozkuSfotkamiBtn.Text = "Vybrat složku s fotkami na roztřídění"
        Me.VybratSlozkuSfotkamiBtn.UseVisualStyleBackColor = True
        '
        'VybratCilovouSlozkuBtn
        '
        Me.VybratCilovouSlozkuBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VybratCilovouSlozkuBtn.Location = New System.Drawing.Point(3, 33)
        Me.VybratCilovouSlozkuBtn.Name = "VybratCilovouSlozkuBtn"
        Me.VybratCilovouSlozkuBtn.Size = New System.Drawing.Size(282, 23)
        Me.VybratCilovouSlozkuBtn.TabIndex = 2
        Me.VybratCilovouSlozkuBtn.Text = "Vybrat cílovou složku"
        Me.VybratCilovouSlozkuBtn.UseVisualStyleBackColor = True
        '
        'TextBoxVybratSlozkuSfotkami
        '
        Me.TextBoxVybratSlozkuSfotkami.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxVybratSlozkuSfotkami.Location = New System.Drawing.Point(291, 5)
        Me.TextBoxVybratSlozkuSfotkami.Name = "TextBoxVybratSlozkuSfotkami"
        Me.TextBoxVybratSlozkuSfotkami.ReadOnly = True
        Me.TextBoxVybratSlozkuSfotkami.Size = New System.Drawing.Size(666, 20)
        Me.TextBoxVybratSlozkuSfotkami.TabIndex = 4
        Me.TextBoxVybratSlozkuSfotkami.TabStop = False
        Me.TextBoxVybratSlozkuSfotkami.Text = "Složka, ve které se nachazí fotky, které se mají roztřídit"
        '
        'TextBoxVybratCilovouSlozku
        '
        Me.TextBoxVybratCilovouSlozku.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxVybratCilovouSlozku.Location = New System.Drawing.Point(291, 35)
        Me.TextBoxVybratCilovouSlozku.Name = "TextBoxVybratCilovouSlozku"
        Me.TextBoxVybratCilovouSlozku.ReadOnly = True
        Me.TextBoxVybratCilovouSlozku.Size = New System.Drawing.Size(666, 20)
        Me.TextBoxVybratCilovouSlozku.TabIndex = 5
        Me.TextBoxVybratCilovouSlozku.TabStop = False
        Me.TextBoxVybratCilovouSlozku.Text = "Složka, do které se mají fotky roztřídit"
        '
        'TextBoxInfo
        '
        Me.TextBoxInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxInfo.Location = New System.Drawing.Point(291, 65)
        Me.TextBoxInfo.Name = "TextBoxInfo"
        Me.TextBoxInfo.ReadOnly = True
        Me.TextBoxInfo.Size = New System.Drawing.Size(666, 20)
        Me.TextBoxInfo.TabIndex = 9
        Me.TextBoxInfo.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.VybratCilovouSlozkuBtn, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBoxInfo, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.VybratSlozkuSfotkamiBtn, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RoztriditFotkyBtn, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBoxVybratSlozkuSfotkami, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBoxVybratCilovouSlozku, 1, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.TableLayoutPanel1.MinimumSize = New System.Drawing.Size(50, 90)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(960, 90)
        Me.TableLayoutPanel1.TabIndex = 10
        '
        'BackgroundWorker
        '
        Me.BackgroundWorker.WorkerSupportsCancellation = True
        '
        'NelzeRoztridit
        '
        Me.NelzeRoztridit.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NelzeRoztridit.FormattingEnabled = True
        Me.NelzeRoztridit.Location = New System.Drawing.Point(3, 178)
        Me.NelzeRoztridit.Name = "NelzeRoztridit"
        Me.NelzeRoztridit.Size = New System.Drawing.Size(954, 251)
        Me.NelzeRoztridit.TabIndex = 5
        '
        'SeznamRoztridenych
        '
        Me.SeznamRoztridenych.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeznamRoztridenych.FormattingEnabled = True
        Me.SeznamRoztridenych.HorizontalScrollbar = True
        Me.SeznamRoztridenych.Location = New System.Drawing.Point(3, 3)
        Me.SeznamRoztridenych.Name = "SeznamRoztridenych"
        Me.SeznamRoztridenych.Size = New System.Drawing.Size(954, 160)
        Me.SeznamRoztridenych.TabIndex = 4
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.NelzeRoztridit, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.SeznamRoztridenych, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(12, 110)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(960, 438)
        Me.TableLayoutPanel2.TabIndex = 11
        '
        'HlavniNabidka
        '
        Me.HlavniNabidka.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VycistitTextovaPoleMenuItem, Me.ToolStripSeparator1, Me.InfoAnastaveniMenuItem})
        Me.HlavniNabidka.Name = "HlavniNabidka"
        Me.HlavniNabidka.ShowImageMargin = False
        Me.HlavniNabidka.Size = New System.Drawing.Size(148, 54)
        '
        'VycistitTextovaPoleMenuItem
        '
        Me.VycistitTextovaPoleMenuItem.Name = "VycistitTextovaPoleMenuItem"
        Me.VycistitTextovaPoleMenuItem.ShowShortcutKeys = False
        Me.VycistitTextovaPoleMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.VycistitTextovaPoleMenuItem.Text = "Vyčistit textová pole"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(144, 6)
        '
        'InfoAnastaveniMenuItem
        '
        Me.InfoAnastaveniMenuItem.Name = "InfoAnastaveniMenuItem"
        Me.InfoAnastaveniMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.InfoAnastaveniMenuItem.ShowShortcutKeys = False
        Me.InfoAnastaveniMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.InfoAnastaveniMenuItem.Text = "Info a Nastavení"
        '
        'PhotoOrganizerPro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.ContextMenuStrip = Me.HlavniNabidka
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(700, 350)
        Me.Name = "PhotoOrganizerPro"
        Me.Text = "Photo Organizer Pro"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.HlavniNabidka.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents RoztriditFotkyBtn As Button
    Friend WithEvents SlozkaSfotkamiDialog As FolderBrowserDialog
    Friend WithEvents CilovaSlozkaDialog As FolderBrowserDialog
    Friend WithEvents VybratSlozkuSfotkamiBtn As Button
    Friend WithEvents VybratCilovouSlozkuBtn As Button
    Friend WithEvents TextBoxVybratSlozkuSfotkami As TextBox
    Friend WithEvents TextBoxVybratCilovouSlozku As TextBox
    Friend WithEvents TextBoxInfo As TextBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents BackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents NelzeRoztridit As ListBox
    Friend WithEvents SeznamRoztridenych As ListBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents HlavniNabidka As ContextMenuStrip
    Friend WithEvents InfoAnastaveniMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents VycistitTextovaPoleMenuItem As ToolStripMenuItem
End Class
