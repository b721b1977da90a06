Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpCryption As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rdbEncrypt As System.Windows.Forms.RadioButton
    Friend WithEvents rdbDecrypt As System.Windows.Forms.RadioButton
    Friend WithEvents txtOriginal As System.Windows.Forms.RichTextBox
    Friend WithEvents txtCrypted As System.Windows.Forms.RichTextBox
    Friend WithEvents cmdCrypt As System.Windows.Forms.Button
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents lblCrypted As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIClearScreen As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIOpen As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents mnuISave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCrypt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIEncrypt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIDecrypt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuISCHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIContact As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIInfo As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.grpCryption = New System.Windows.Forms.GroupBox
        Me.cmdCrypt = New System.Windows.Forms.Button
        Me.rdbDecrypt = New System.Windows.Forms.RadioButton
        Me.rdbEncrypt = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblText = New System.Windows.Forms.Label
        Me.txtOriginal = New System.Windows.Forms.RichTextBox
        Me.lblCrypted = New System.Windows.Forms.Label
        Me.txtCrypted = New System.Windows.Forms.RichTextBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuIClearScreen = New System.Windows.Forms.MenuItem
        Me.mnuIOpen = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuISave = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuIExit = New System.Windows.Forms.MenuItem
        Me.mnuCrypt = New System.Windows.Forms.MenuItem
        Me.mnuIEncrypt = New System.Windows.Forms.MenuItem
        Me.mnuIDecrypt = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuISCHelp = New System.Windows.Forms.MenuItem
        Me.mnuIContact = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuIInfo = New System.Windows.Forms.MenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.grpCryption.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpCryption
        '
        Me.grpCryption.Controls.Add(Me.cmdCrypt)
        Me.grpCryption.Controls.Add(Me.rdbDecrypt)
        Me.grpCryption.Controls.Add(Me.rdbEncrypt)
        Me.grpCryption.Controls.Add(Me.Label1)
        Me.grpCryption.Location = New System.Drawing.Point(8, 8)
        Me.grpCryption.Name = "grpCryption"
        Me.grpCryption.Size = New System.Drawing.Size(272, 80)
        Me.grpCryption.TabIndex = 0
        Me.grpCryption.TabStop = False
        Me.grpCryption.Text = "Encrypt/Decrypt"
        '
        'cmdCrypt
        '
        Me.cmdCrypt.Location = New System.Drawing.Point(168, 32)
        Me.cmdCrypt.Name = "cmdCrypt"
        Me.cmdCrypt.TabIndex = 3
        Me.cmdCrypt.Text = "Crypt"
        '
        'rdbDecrypt
        '
        Me.rdbDecrypt.Location = New System.Drawing.Point(80, 48)
        Me.rdbDecrypt.Name = "rdbDecrypt"
        Me.rdbDecrypt.Size = New System.Drawing.Size(64, 24)
        Me.rdbDecrypt.TabIndex = 2
        Me.rdbDecrypt.Text = "Decrypt"
        '
        'rdbEncrypt
        '
        Me.rdbEncrypt.Location = New System.Drawing.Point(16, 48)
        Me.rdbEncrypt.Name = "rdbEncrypt"
        Me.rdbEncrypt.Size = New System.Drawing.Size(64, 24)
        Me.rdbEncrypt.TabIndex = 1
        Me.rdbEncrypt.Text = "Encrypt"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Please make a choice"
        '
        'lblText
        '
        Me.lblText.Location = New System.Drawing.Point(8, 96)
        Me.lblText.Name = "lblText"
        Me.lblText.TabIndex = 1
        Me.lblText.Text = "Text"
        '
        'txtOriginal
        '
        Me.txtOriginal.Anchor = ((System.Windows.Forms.AnchorStyles.Top _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right)
        Me.txtOriginal.Location = New System.Drawing.Point(8, 120)
        Me.txtOriginal.Name = "txtOriginal"
        Me.txtOriginal.Size = New System.Drawing.Size(624, 136)
        Me.txtOriginal.TabIndex = 2
        Me.txtOriginal.Text = ""
        '
        'lblCrypted
        '
        Me.lblCrypted.Location = New System.Drawing.Point(8, 264)
        Me.lblCrypted.Name = "lblCrypted"
        Me.lblCrypted.TabIndex = 3
        Me.lblCrypted.Text = "Cryted"
        '
        'txtCrypted
        '
        Me.txtCrypted.Anchor = ((System.Windows.Forms.AnchorStyles.Top _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right)
        Me.txtCrypted.Location = New System.Drawing.Point(8, 288)
        Me.txtCrypted.Name = "txtCrypted"
        Me.txtCrypted.Size = New System.Drawing.Size(624, 136)
        Me.txtCrypted.TabIndex = 4
        Me.txtCrypted.Text = ""
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuCrypt, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuIClearScreen, Me.mnuIOpen, Me.MenuItem1, Me.mnuISave, Me.MenuItem2, Me.mnuIExit})
        Me.mnuFile.Text = "File"
        '
        'mnuIClearScreen
        '
        Me.mnuIClearScreen.Index = 0
        Me.mnuIClearScreen.Text = "Clear Screen"
        '
        'mnuIOpen
        '
        Me.mnuIOpen.Index = 1
        Me.mnuIOpen.Text = "Open"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 2
        Me.MenuItem1.Text = "-"
        '
        'mnuISave
        '
        Me.mnuISave.Index = 3
        Me.mnuISave.Text = "Save..."
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 4
        Me.MenuItem2.Text = "-"
        '
        'mnuIExit
        '
        Me.mnuIExit.Index = 5
        Me.mnuIExit.Text = "Exit"
        '
        'mnuCrypt
        '
        Me.mnuCrypt.Index = 1
        Me.mnuCrypt.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuIEncrypt, Me.mnuIDecrypt})
        Me.mnuCrypt.Text = "Crypt"
        '
        'mnuIEncrypt
        '
        Me.mnuIEncrypt.Index = 0
        Me.mnuIEncrypt.Text = "Encrypt"
        '
        'mnuIDecrypt
        '
        Me.mnuIDecrypt.Index = 1
        Me.mnuIDecrypt.Text = "Decrypt"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 2
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuISCHelp, Me.mnuIContact, Me.MenuItem3, Me.mnuIInfo})
        Me.mnuHelp.Text = "Help"
        '
        'mnuISCHelp
        '
        Me.mnuISCHelp.Index = 0
        Me.mnuISCHelp.Text = "SafeCrypt Help"
        '
        'mnuIContact
        '
        Me.mnuIContact.Index = 1
        Me.mnuIContact.Text = "Contact"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Text = "-"
        '
        'mnuIInfo
        '
        Me.mnuIInfo.Index = 3
        Me.mnuIInfo.Text = "Info"
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(640, 433)
        Me.Controls.Add(Me.txtCrypted)
        Me.Controls.Add(Me.lblCrypted)
        Me.Controls.Add(Me.txtOriginal)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.grpCryption)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.Text = "SafeCrypt 1"
        Me.grpCryption.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
