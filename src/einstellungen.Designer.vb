<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class einstellungen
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_startseite = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.btn_abbrechen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Startseite:"
        '
        'txt_startseite
        '
        Me.txt_startseite.Location = New System.Drawing.Point(80, 12)
        Me.txt_startseite.Name = "txt_startseite"
        Me.txt_startseite.Size = New System.Drawing.Size(300, 20)
        Me.txt_startseite.TabIndex = 0
        Me.txt_startseite.Text = "about:blank"
        '
        'btn_ok
        '
        Me.btn_ok.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btn_ok.Location = New System.Drawing.Point(224, 44)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 1
        Me.btn_ok.Text = "OK"
        '
        'btn_abbrechen
        '
        Me.btn_abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_abbrechen.Location = New System.Drawing.Point(305, 44)
        Me.btn_abbrechen.Name = "btn_abbrechen"
        Me.btn_abbrechen.Size = New System.Drawing.Size(75, 23)
        Me.btn_abbrechen.TabIndex = 2
        Me.btn_abbrechen.Text = "Abbrechen"
        '
        'einstellungen
        '
        Me.AcceptButton = Me.btn_ok
        Me.CancelButton = Me.btn_abbrechen
        Me.ClientSize = New System.Drawing.Size(392, 79)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_startseite)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.btn_abbrechen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "einstellungen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Einstellungen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_startseite As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_abbrechen As System.Windows.Forms.Button

End Class
