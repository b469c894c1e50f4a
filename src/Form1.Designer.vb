Partial Class Form1

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' 必要なデザイナ変数です。
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileNew As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileOpen As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileClose As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileQuit As System.Windows.Forms.MenuItem
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.mnuFile = New System.Windows.Forms.MenuItem()
        Me.mnuFileNew = New System.Windows.Forms.MenuItem()
        Me.mnuFileOpen = New System.Windows.Forms.MenuItem()
        Me.mnuFileClose = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.mnuFileQuit = New System.Windows.Forms.MenuItem()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox1.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
        Me.PictureBox1.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox1.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox1.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
        Me.PictureBox1.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox1.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Text = resources.GetString("PictureBox1.Text")
        Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
        '
        'PictureBox2
        '
        Me.PictureBox2.AccessibleDescription = resources.GetString("PictureBox2.AccessibleDescription")
        Me.PictureBox2.AccessibleName = resources.GetString("PictureBox2.AccessibleName")
        Me.PictureBox2.Anchor = CType(resources.GetObject("PictureBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Dock = CType(resources.GetObject("PictureBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox2.Enabled = CType(resources.GetObject("PictureBox2.Enabled"), Boolean)
        Me.PictureBox2.Font = CType(resources.GetObject("PictureBox2.Font"), System.Drawing.Font)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.ImeMode = CType(resources.GetObject("PictureBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox2.Location = CType(resources.GetObject("PictureBox2.Location"), System.Drawing.Point)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.RightToLeft = CType(resources.GetObject("PictureBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox2.Size = CType(resources.GetObject("PictureBox2.Size"), System.Drawing.Size)
        Me.PictureBox2.SizeMode = CType(resources.GetObject("PictureBox2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox2.TabIndex = CType(resources.GetObject("PictureBox2.TabIndex"), Integer)
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Text = resources.GetString("PictureBox2.Text")
        Me.PictureBox2.Visible = CType(resources.GetObject("PictureBox2.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile})
        Me.MainMenu1.RightToLeft = CType(resources.GetObject("MainMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnuFile
        '
        Me.mnuFile.Enabled = CType(resources.GetObject("mnuFile.Enabled"), Boolean)
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFileNew, Me.mnuFileOpen, Me.mnuFileClose, Me.MenuItem5, Me.mnuFileQuit})
        Me.mnuFile.Shortcut = CType(resources.GetObject("mnuFile.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuFile.ShowShortcut = CType(resources.GetObject("mnuFile.ShowShortcut"), Boolean)
        Me.mnuFile.Text = resources.GetString("mnuFile.Text")
        Me.mnuFile.Visible = CType(resources.GetObject("mnuFile.Visible"), Boolean)
        '
        'mnuFileNew
        '
        Me.mnuFileNew.Enabled = CType(resources.GetObject("mnuFileNew.Enabled"), Boolean)
        Me.mnuFileNew.Index = 0
        Me.mnuFileNew.Shortcut = CType(resources.GetObject("mnuFileNew.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuFileNew.ShowShortcut = CType(resources.GetObject("mnuFileNew.ShowShortcut"), Boolean)
        Me.mnuFileNew.Text = resources.GetString("mnuFileNew.Text")
        Me.mnuFileNew.Visible = CType(resources.GetObject("mnuFileNew.Visible"), Boolean)
        '
        'mnuFileOpen
        '
        Me.mnuFileOpen.Enabled = CType(resources.GetObject("mnuFileOpen.Enabled"), Boolean)
        Me.mnuFileOpen.Index = 1
        Me.mnuFileOpen.Shortcut = CType(resources.GetObject("mnuFileOpen.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuFileOpen.ShowShortcut = CType(resources.GetObject("mnuFileOpen.ShowShortcut"), Boolean)
        Me.mnuFileOpen.Text = resources.GetString("mnuFileOpen.Text")
        Me.mnuFileOpen.Visible = CType(resources.GetObject("mnuFileOpen.Visible"), Boolean)
        '
        'mnuFileClose
        '
        Me.mnuFileClose.Enabled = CType(resources.GetObject("mnuFileClose.Enabled"), Boolean)
        Me.mnuFileClose.Index = 2
        Me.mnuFileClose.Shortcut = CType(resources.GetObject("mnuFileClose.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuFileClose.ShowShortcut = CType(resources.GetObject("mnuFileClose.ShowShortcut"), Boolean)
        Me.mnuFileClose.Text = resources.GetString("mnuFileClose.Text")
        Me.mnuFileClose.Visible = CType(resources.GetObject("mnuFileClose.Visible"), Boolean)
        '
        'MenuItem5
        '
        Me.MenuItem5.Enabled = CType(resources.GetObject("MenuItem5.Enabled"), Boolean)
        Me.MenuItem5.Index = 3
        Me.MenuItem5.Shortcut = CType(resources.GetObject("MenuItem5.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem5.ShowShortcut = CType(resources.GetObject("MenuItem5.ShowShortcut"), Boolean)
        Me.MenuItem5.Text = resources.GetString("MenuItem5.Text")
        Me.MenuItem5.Visible = CType(resources.GetObject("MenuItem5.Visible"), Boolean)
        '
        'mnuFileQuit
        '
        Me.mnuFileQuit.Enabled = CType(resources.GetObject("mnuFileQuit.Enabled"), Boolean)
        Me.mnuFileQuit.Index = 4
        Me.mnuFileQuit.Shortcut = CType(resources.GetObject("mnuFileQuit.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuFileQuit.ShowShortcut = CType(resources.GetObject("mnuFileQuit.ShowShortcut"), Boolean)
        Me.mnuFileQuit.Text = resources.GetString("mnuFileQuit.Text")
        Me.mnuFileQuit.Visible = CType(resources.GetObject("mnuFileQuit.Visible"), Boolean)
        '
        'RadioButton1
        '
        Me.RadioButton1.AccessibleDescription = resources.GetString("RadioButton1.AccessibleDescription")
        Me.RadioButton1.AccessibleName = resources.GetString("RadioButton1.AccessibleName")
        Me.RadioButton1.Anchor = CType(resources.GetObject("RadioButton1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1.Appearance = CType(resources.GetObject("RadioButton1.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton1.BackgroundImage = CType(resources.GetObject("RadioButton1.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton1.CheckAlign = CType(resources.GetObject("RadioButton1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Dock = CType(resources.GetObject("RadioButton1.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton1.Enabled = CType(resources.GetObject("RadioButton1.Enabled"), Boolean)
        Me.RadioButton1.FlatStyle = CType(resources.GetObject("RadioButton1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton1.Font = CType(resources.GetObject("RadioButton1.Font"), System.Drawing.Font)
        Me.RadioButton1.Image = CType(resources.GetObject("RadioButton1.Image"), System.Drawing.Image)
        Me.RadioButton1.ImageAlign = CType(resources.GetObject("RadioButton1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton1.ImageIndex = CType(resources.GetObject("RadioButton1.ImageIndex"), Integer)
        Me.RadioButton1.ImeMode = CType(resources.GetObject("RadioButton1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton1.Location = CType(resources.GetObject("RadioButton1.Location"), System.Drawing.Point)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.RightToLeft = CType(resources.GetObject("RadioButton1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton1.Size = CType(resources.GetObject("RadioButton1.Size"), System.Drawing.Size)
        Me.RadioButton1.TabIndex = CType(resources.GetObject("RadioButton1.TabIndex"), Integer)
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = resources.GetString("RadioButton1.Text")
        Me.RadioButton1.TextAlign = CType(resources.GetObject("RadioButton1.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton1.Visible = CType(resources.GetObject("RadioButton1.Visible"), Boolean)
        '
        'RadioButton2
        '
        Me.RadioButton2.AccessibleDescription = resources.GetString("RadioButton2.AccessibleDescription")
        Me.RadioButton2.AccessibleName = resources.GetString("RadioButton2.AccessibleName")
        Me.RadioButton2.Anchor = CType(resources.GetObject("RadioButton2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton2.Appearance = CType(resources.GetObject("RadioButton2.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton2.BackgroundImage = CType(resources.GetObject("RadioButton2.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton2.CheckAlign = CType(resources.GetObject("RadioButton2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton2.Dock = CType(resources.GetObject("RadioButton2.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton2.Enabled = CType(resources.GetObject("RadioButton2.Enabled"), Boolean)
        Me.RadioButton2.FlatStyle = CType(resources.GetObject("RadioButton2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton2.Font = CType(resources.GetObject("RadioButton2.Font"), System.Drawing.Font)
        Me.RadioButton2.Image = CType(resources.GetObject("RadioButton2.Image"), System.Drawing.Image)
        Me.RadioButton2.ImageAlign = CType(resources.GetObject("RadioButton2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton2.ImageIndex = CType(resources.GetObject("RadioButton2.ImageIndex"), Integer)
        Me.RadioButton2.ImeMode = CType(resources.GetObject("RadioButton2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton2.Location = CType(resources.GetObject("RadioButton2.Location"), System.Drawing.Point)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.RightToLeft = CType(resources.GetObject("RadioButton2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton2.Size = CType(resources.GetObject("RadioButton2.Size"), System.Drawing.Size)
        Me.RadioButton2.TabIndex = CType(resources.GetObject("RadioButton2.TabIndex"), Integer)
        Me.RadioButton2.Text = resources.GetString("RadioButton2.Text")
        Me.RadioButton2.TextAlign = CType(resources.GetObject("RadioButton2.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton2.Visible = CType(resources.GetObject("RadioButton2.Visible"), Boolean)
        '
        'RadioButton3
        '
        Me.RadioButton3.AccessibleDescription = resources.GetString("RadioButton3.AccessibleDescription")
        Me.RadioButton3.AccessibleName = resources.GetString("RadioButton3.AccessibleName")
        Me.RadioButton3.Anchor = CType(resources.GetObject("RadioButton3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton3.Appearance = CType(resources.GetObject("RadioButton3.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton3.BackgroundImage = CType(resources.GetObject("RadioButton3.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton3.CheckAlign = CType(resources.GetObject("RadioButton3.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton3.Dock = CType(resources.GetObject("RadioButton3.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton3.Enabled = CType(resources.GetObject("RadioButton3.Enabled"), Boolean)
        Me.RadioButton3.FlatStyle = CType(resources.GetObject("RadioButton3.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton3.Font = CType(resources.GetObject("RadioButton3.Font"), System.Drawing.Font)
        Me.RadioButton3.Image = CType(resources.GetObject("RadioButton3.Image"), System.Drawing.Image)
        Me.RadioButton3.ImageAlign = CType(resources.GetObject("RadioButton3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton3.ImageIndex = CType(resources.GetObject("RadioButton3.ImageIndex"), Integer)
        Me.RadioButton3.ImeMode = CType(resources.GetObject("RadioButton3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton3.Location = CType(resources.GetObject("RadioButton3.Location"), System.Drawing.Point)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.RightToLeft = CType(resources.GetObject("RadioButton3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton3.Size = CType(resources.GetObject("RadioButton3.Size"), System.Drawing.Size)
        Me.RadioButton3.TabIndex = CType(resources.GetObject("RadioButton3.TabIndex"), Integer)
        Me.RadioButton3.Text = resources.GetString("RadioButton3.Text")
        Me.RadioButton3.TextAlign = CType(resources.GetObject("RadioButton3.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton3.Visible = CType(resources.GetObject("RadioButton3.Visible"), Boolean)
        '
        'Form1
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "Form1"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
