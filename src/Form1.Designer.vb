<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.KryptonCommand1 = New ComponentFactory.Krypton.Toolkit.KryptonCommand()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BearbeitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnsichtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LesezeichenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.strip_btn_back = New System.Windows.Forms.ToolStripButton()
        Me.strip_btn_forward = New System.Windows.Forms.ToolStripButton()
        Me.strip_btn_stop = New System.Windows.Forms.ToolStripButton()
        Me.strip_btn_refresh = New System.Windows.Forms.ToolStripButton()
        Me.strip_btn_home = New System.Windows.Forms.ToolStripButton()
        Me.strip_url_text = New System.Windows.Forms.ToolStripComboBox()
        Me.strip_btn_go = New System.Windows.Forms.ToolStripButton()
        Me.alnevik_browser = New Skybound.Gecko.GeckoWebBrowser()
        Me.fenstertitel = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonManager1
        '
        Me.KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.SparklePurple
        '
        'KryptonCommand1
        '
        Me.KryptonCommand1.Text = "KryptonCommand1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.BearbeitenToolStripMenuItem, Me.AnsichtToolStripMenuItem, Me.HilfeToolStripMenuItem, Me.LesezeichenToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HilfeToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1047, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EinstellungenToolStripMenuItem, Me.ToolStripSeparator1, Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "&Datei"
        '
        'EinstellungenToolStripMenuItem
        '
        Me.EinstellungenToolStripMenuItem.Name = "EinstellungenToolStripMenuItem"
        Me.EinstellungenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.EinstellungenToolStripMenuItem.Text = "Einstellungen"
        '
        'BearbeitenToolStripMenuItem
        '
        Me.BearbeitenToolStripMenuItem.Name = "BearbeitenToolStripMenuItem"
        Me.BearbeitenToolStripMenuItem.Size = New System.Drawing.Size(75, 20)
        Me.BearbeitenToolStripMenuItem.Text = "&Bearbeiten"
        '
        'AnsichtToolStripMenuItem
        '
        Me.AnsichtToolStripMenuItem.Name = "AnsichtToolStripMenuItem"
        Me.AnsichtToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.AnsichtToolStripMenuItem.Text = "&Ansicht"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.HilfeToolStripMenuItem.Text = "&Verlauf"
        '
        'LesezeichenToolStripMenuItem
        '
        Me.LesezeichenToolStripMenuItem.Name = "LesezeichenToolStripMenuItem"
        Me.LesezeichenToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.LesezeichenToolStripMenuItem.Text = "&Lesezeichen"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'HilfeToolStripMenuItem1
        '
        Me.HilfeToolStripMenuItem1.Name = "HilfeToolStripMenuItem1"
        Me.HilfeToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem1.Text = "&Hilfe"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.strip_btn_back, Me.strip_btn_forward, Me.strip_btn_stop, Me.strip_btn_refresh, Me.strip_btn_home, Me.strip_url_text, Me.strip_btn_go})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1047, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'strip_btn_back
        '
        Me.strip_btn_back.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_btn_back.Image = Global.Ribbon_TEST.My.Resources.Resources.back
        Me.strip_btn_back.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strip_btn_back.Name = "strip_btn_back"
        Me.strip_btn_back.Size = New System.Drawing.Size(23, 22)
        Me.strip_btn_back.Text = "Zurück"
        '
        'strip_btn_forward
        '
        Me.strip_btn_forward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_btn_forward.Image = Global.Ribbon_TEST.My.Resources.Resources.vor
        Me.strip_btn_forward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strip_btn_forward.Name = "strip_btn_forward"
        Me.strip_btn_forward.Size = New System.Drawing.Size(23, 22)
        Me.strip_btn_forward.Text = "ToolStripButton2"
        '
        'strip_btn_stop
        '
        Me.strip_btn_stop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_btn_stop.Image = Global.Ribbon_TEST.My.Resources.Resources.x
        Me.strip_btn_stop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strip_btn_stop.Name = "strip_btn_stop"
        Me.strip_btn_stop.Size = New System.Drawing.Size(23, 22)
        Me.strip_btn_stop.Text = "ToolStripButton3"
        '
        'strip_btn_refresh
        '
        Me.strip_btn_refresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_btn_refresh.Image = CType(resources.GetObject("strip_btn_refresh.Image"), System.Drawing.Image)
        Me.strip_btn_refresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strip_btn_refresh.Name = "strip_btn_refresh"
        Me.strip_btn_refresh.Size = New System.Drawing.Size(23, 22)
        Me.strip_btn_refresh.Text = "ToolStripButton4"
        '
        'strip_btn_home
        '
        Me.strip_btn_home.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_btn_home.Image = Global.Ribbon_TEST.My.Resources.Resources.home
        Me.strip_btn_home.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strip_btn_home.Name = "strip_btn_home"
        Me.strip_btn_home.Size = New System.Drawing.Size(23, 22)
        Me.strip_btn_home.Text = "ToolStripButton5"
        '
        'strip_url_text
        '
        Me.strip_url_text.Name = "strip_url_text"
        Me.strip_url_text.Size = New System.Drawing.Size(800, 25)
        '
        'strip_btn_go
        '
        Me.strip_btn_go.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_btn_go.Image = CType(resources.GetObject("strip_btn_go.Image"), System.Drawing.Image)
        Me.strip_btn_go.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strip_btn_go.Name = "strip_btn_go"
        Me.strip_btn_go.Size = New System.Drawing.Size(23, 22)
        Me.strip_btn_go.Text = "ToolStripButton1"
        '
        'alnevik_browser
        '
        Me.alnevik_browser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.alnevik_browser.Location = New System.Drawing.Point(0, 49)
        Me.alnevik_browser.Name = "alnevik_browser"
        Me.alnevik_browser.Size = New System.Drawing.Size(1047, 382)
        Me.alnevik_browser.TabIndex = 2
        '
        'fenstertitel
        '
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BeendenToolStripMenuItem.Text = "&Beenden"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1047, 431)
        Me.Controls.Add(Me.alnevik_browser)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonManager1 As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents KryptonCommand1 As ComponentFactory.Krypton.Toolkit.KryptonCommand
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BearbeitenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnsichtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LesezeichenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents strip_btn_back As System.Windows.Forms.ToolStripButton
    Friend WithEvents strip_btn_forward As System.Windows.Forms.ToolStripButton
    Friend WithEvents strip_btn_refresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents strip_btn_home As System.Windows.Forms.ToolStripButton
    Friend WithEvents strip_url_text As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents strip_btn_stop As System.Windows.Forms.ToolStripButton
    Friend WithEvents alnevik_browser As Skybound.Gecko.GeckoWebBrowser
    Friend WithEvents strip_btn_go As System.Windows.Forms.ToolStripButton
    Friend WithEvents fenstertitel As System.Windows.Forms.Timer
    Friend WithEvents EinstellungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
