Partial Class FindTheNumber
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents guessl As System.Windows.Forms.Label
    Friend WithEvents rightl As System.Windows.Forms.Label
    Friend WithEvents wrongl As System.Windows.Forms.Label
    Friend WithEvents nonel As System.Windows.Forms.Label
    Friend WithEvents guesst As System.Windows.Forms.TextBox
    Friend WithEvents guessb As System.Windows.Forms.Button
    Public WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents Game As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FindTheNumber))
        Me.guessl = New System.Windows.Forms.Label()
        Me.rightl = New System.Windows.Forms.Label()
        Me.wrongl = New System.Windows.Forms.Label()
        Me.nonel = New System.Windows.Forms.Label()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.Game = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.guesst = New System.Windows.Forms.TextBox()
        Me.guessb = New System.Windows.Forms.Button()
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        '
        'guessl
        '
        Me.guessl.Enabled = CType(resources.GetObject("guessl.Enabled"), Boolean)
        Me.guessl.Font = CType(resources.GetObject("guessl.Font"), System.Drawing.Font)
        Me.guessl.Location = CType(resources.GetObject("guessl.Location"), System.Drawing.Point)
        Me.guessl.Size = CType(resources.GetObject("guessl.Size"), System.Drawing.Size)
        Me.guessl.Text = resources.GetString("guessl.Text")
        Me.guessl.TextAlign = CType(resources.GetObject("guessl.TextAlign"), System.Drawing.ContentAlignment)
        Me.guessl.Visible = CType(resources.GetObject("guessl.Visible"), Boolean)
        '
        'rightl
        '
        Me.rightl.Enabled = CType(resources.GetObject("rightl.Enabled"), Boolean)
        Me.rightl.Font = CType(resources.GetObject("rightl.Font"), System.Drawing.Font)
        Me.rightl.Location = CType(resources.GetObject("rightl.Location"), System.Drawing.Point)
        Me.rightl.Size = CType(resources.GetObject("rightl.Size"), System.Drawing.Size)
        Me.rightl.Text = resources.GetString("rightl.Text")
        Me.rightl.TextAlign = CType(resources.GetObject("rightl.TextAlign"), System.Drawing.ContentAlignment)
        Me.rightl.Visible = CType(resources.GetObject("rightl.Visible"), Boolean)
        '
        'wrongl
        '
        Me.wrongl.Enabled = CType(resources.GetObject("wrongl.Enabled"), Boolean)
        Me.wrongl.Font = CType(resources.GetObject("wrongl.Font"), System.Drawing.Font)
        Me.wrongl.Location = CType(resources.GetObject("wrongl.Location"), System.Drawing.Point)
        Me.wrongl.Size = CType(resources.GetObject("wrongl.Size"), System.Drawing.Size)
        Me.wrongl.Text = resources.GetString("wrongl.Text")
        Me.wrongl.TextAlign = CType(resources.GetObject("wrongl.TextAlign"), System.Drawing.ContentAlignment)
        Me.wrongl.Visible = CType(resources.GetObject("wrongl.Visible"), Boolean)
        '
        'nonel
        '
        Me.nonel.Enabled = CType(resources.GetObject("nonel.Enabled"), Boolean)
        Me.nonel.Font = CType(resources.GetObject("nonel.Font"), System.Drawing.Font)
        Me.nonel.Location = CType(resources.GetObject("nonel.Location"), System.Drawing.Point)
        Me.nonel.Size = CType(resources.GetObject("nonel.Size"), System.Drawing.Size)
        Me.nonel.Text = resources.GetString("nonel.Text")
        Me.nonel.TextAlign = CType(resources.GetObject("nonel.TextAlign"), System.Drawing.ContentAlignment)
        Me.nonel.Visible = CType(resources.GetObject("nonel.Visible"), Boolean)
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.Game)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem3)
        '
        'Game
        '
        Me.Game.Enabled = CType(resources.GetObject("Game.Enabled"), Boolean)
        Me.Game.MenuItems.Add(Me.MenuItem6)
        Me.Game.MenuItems.Add(Me.MenuItem1)
        Me.Game.MenuItems.Add(Me.MenuItem2)
        Me.Game.Text = resources.GetString("Game.Text")
        '
        'MenuItem6
        '
        Me.MenuItem6.Enabled = CType(resources.GetObject("MenuItem6.Enabled"), Boolean)
        Me.MenuItem6.Text = resources.GetString("MenuItem6.Text")
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        '
        'MenuItem2
        '
        Me.MenuItem2.Enabled = CType(resources.GetObject("MenuItem2.Enabled"), Boolean)
        Me.MenuItem2.Text = resources.GetString("MenuItem2.Text")
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = CType(resources.GetObject("MenuItem3.Enabled"), Boolean)
        Me.MenuItem3.MenuItems.Add(Me.MenuItem5)
        Me.MenuItem3.MenuItems.Add(Me.MenuItem4)
        Me.MenuItem3.Text = resources.GetString("MenuItem3.Text")
        '
        'MenuItem5
        '
        Me.MenuItem5.Enabled = CType(resources.GetObject("MenuItem5.Enabled"), Boolean)
        Me.MenuItem5.Text = resources.GetString("MenuItem5.Text")
        '
        'MenuItem4
        '
        Me.MenuItem4.Enabled = CType(resources.GetObject("MenuItem4.Enabled"), Boolean)
        Me.MenuItem4.Text = resources.GetString("MenuItem4.Text")
        '
        'guesst
        '
        Me.guesst.Enabled = CType(resources.GetObject("guesst.Enabled"), Boolean)
        Me.guesst.Font = CType(resources.GetObject("guesst.Font"), System.Drawing.Font)
        Me.guesst.Location = CType(resources.GetObject("guesst.Location"), System.Drawing.Point)
        Me.guesst.MaxLength = CType(resources.GetObject("guesst.MaxLength"), Integer)
        Me.guesst.Multiline = CType(resources.GetObject("guesst.Multiline"), Boolean)
        Me.guesst.PasswordChar = CType(resources.GetObject("guesst.PasswordChar"), Char)
        Me.guesst.ScrollBars = CType(resources.GetObject("guesst.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.guesst.Size = CType(resources.GetObject("guesst.Size"), System.Drawing.Size)
        Me.guesst.Text = resources.GetString("guesst.Text")
        Me.guesst.TextAlign = CType(resources.GetObject("guesst.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.guesst.Visible = CType(resources.GetObject("guesst.Visible"), Boolean)
        Me.guesst.WordWrap = CType(resources.GetObject("guesst.WordWrap"), Boolean)
        '
        'guessb
        '
        Me.guessb.Enabled = CType(resources.GetObject("guessb.Enabled"), Boolean)
        Me.guessb.Font = CType(resources.GetObject("guessb.Font"), System.Drawing.Font)
        Me.guessb.Location = CType(resources.GetObject("guessb.Location"), System.Drawing.Point)
        Me.guessb.Size = CType(resources.GetObject("guessb.Size"), System.Drawing.Size)
        Me.guessb.Text = resources.GetString("guessb.Text")
        Me.guessb.Visible = CType(resources.GetObject("guessb.Visible"), Boolean)
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
        Me.PictureBox1.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
        Me.PictureBox1.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox1.Text = resources.GetString("PictureBox1.Text")
        Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = CType(resources.GetObject("PictureBox2.Location"), System.Drawing.Point)
        Me.PictureBox2.Size = CType(resources.GetObject("PictureBox2.Size"), System.Drawing.Size)
        Me.PictureBox2.SizeMode = CType(resources.GetObject("PictureBox2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox2.Text = resources.GetString("PictureBox2.Text")
        Me.PictureBox2.Visible = CType(resources.GetObject("PictureBox2.Visible"), Boolean)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = CType(resources.GetObject("PictureBox3.Location"), System.Drawing.Point)
        Me.PictureBox3.Size = CType(resources.GetObject("PictureBox3.Size"), System.Drawing.Size)
        Me.PictureBox3.SizeMode = CType(resources.GetObject("PictureBox3.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox3.Text = resources.GetString("PictureBox3.Text")
        Me.PictureBox3.Visible = CType(resources.GetObject("PictureBox3.Visible"), Boolean)
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = CType(resources.GetObject("PictureBox4.Location"), System.Drawing.Point)
        Me.PictureBox4.Size = CType(resources.GetObject("PictureBox4.Size"), System.Drawing.Size)
        Me.PictureBox4.SizeMode = CType(resources.GetObject("PictureBox4.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox4.Text = resources.GetString("PictureBox4.Text")
        Me.PictureBox4.Visible = CType(resources.GetObject("PictureBox4.Visible"), Boolean)
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = CType(resources.GetObject("PictureBox5.Location"), System.Drawing.Point)
        Me.PictureBox5.Size = CType(resources.GetObject("PictureBox5.Size"), System.Drawing.Size)
        Me.PictureBox5.SizeMode = CType(resources.GetObject("PictureBox5.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox5.Text = resources.GetString("PictureBox5.Text")
        Me.PictureBox5.Visible = CType(resources.GetObject("PictureBox5.Visible"), Boolean)
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = CType(resources.GetObject("PictureBox6.Location"), System.Drawing.Point)
        Me.PictureBox6.Size = CType(resources.GetObject("PictureBox6.Size"), System.Drawing.Size)
        Me.PictureBox6.SizeMode = CType(resources.GetObject("PictureBox6.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox6.Text = resources.GetString("PictureBox6.Text")
        Me.PictureBox6.Visible = CType(resources.GetObject("PictureBox6.Visible"), Boolean)
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = CType(resources.GetObject("PictureBox7.Location"), System.Drawing.Point)
        Me.PictureBox7.Size = CType(resources.GetObject("PictureBox7.Size"), System.Drawing.Size)
        Me.PictureBox7.SizeMode = CType(resources.GetObject("PictureBox7.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox7.Text = resources.GetString("PictureBox7.Text")
        Me.PictureBox7.Visible = CType(resources.GetObject("PictureBox7.Visible"), Boolean)
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = CType(resources.GetObject("PictureBox8.Location"), System.Drawing.Point)
        Me.PictureBox8.Size = CType(resources.GetObject("PictureBox8.Size"), System.Drawing.Size)
        Me.PictureBox8.SizeMode = CType(resources.GetObject("PictureBox8.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox8.Text = resources.GetString("PictureBox8.Text")
        Me.PictureBox8.Visible = CType(resources.GetObject("PictureBox8.Visible"), Boolean)
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = CType(resources.GetObject("PictureBox9.Location"), System.Drawing.Point)
        Me.PictureBox9.Size = CType(resources.GetObject("PictureBox9.Size"), System.Drawing.Size)
        Me.PictureBox9.SizeMode = CType(resources.GetObject("PictureBox9.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox9.Text = resources.GetString("PictureBox9.Text")
        Me.PictureBox9.Visible = CType(resources.GetObject("PictureBox9.Visible"), Boolean)
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = CType(resources.GetObject("PictureBox10.Location"), System.Drawing.Point)
        Me.PictureBox10.Size = CType(resources.GetObject("PictureBox10.Size"), System.Drawing.Size)
        Me.PictureBox10.SizeMode = CType(resources.GetObject("PictureBox10.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox10.Text = resources.GetString("PictureBox10.Text")
        Me.PictureBox10.Visible = CType(resources.GetObject("PictureBox10.Visible"), Boolean)
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = CType(resources.GetObject("PictureBox12.Location"), System.Drawing.Point)
        Me.PictureBox12.Size = CType(resources.GetObject("PictureBox12.Size"), System.Drawing.Size)
        Me.PictureBox12.SizeMode = CType(resources.GetObject("PictureBox12.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox12.Text = resources.GetString("PictureBox12.Text")
        Me.PictureBox12.Visible = CType(resources.GetObject("PictureBox12.Visible"), Boolean)
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = CType(resources.GetObject("PictureBox11.Location"), System.Drawing.Point)
        Me.PictureBox11.Size = CType(resources.GetObject("PictureBox11.Size"), System.Drawing.Size)
        Me.PictureBox11.SizeMode = CType(resources.GetObject("PictureBox11.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox11.Text = resources.GetString("PictureBox11.Text")
        Me.PictureBox11.Visible = CType(resources.GetObject("PictureBox11.Visible"), Boolean)
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = CType(resources.GetObject("PictureBox13.Location"), System.Drawing.Point)
        Me.PictureBox13.Size = CType(resources.GetObject("PictureBox13.Size"), System.Drawing.Size)
        Me.PictureBox13.SizeMode = CType(resources.GetObject("PictureBox13.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox13.Text = resources.GetString("PictureBox13.Text")
        Me.PictureBox13.Visible = CType(resources.GetObject("PictureBox13.Visible"), Boolean)
        '
        'FindTheNumber
        '
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.guessb)
        Me.Controls.Add(Me.guesst)
        Me.Controls.Add(Me.nonel)
        Me.Controls.Add(Me.wrongl)
        Me.Controls.Add(Me.rightl)
        Me.Controls.Add(Me.guessl)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Menu = Me.MainMenu1
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)

    End Sub

End Class
